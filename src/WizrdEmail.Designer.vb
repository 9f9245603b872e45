<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WizrdEmail
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TLPanl = New System.Windows.Forms.TableLayoutPanel()
        Me.ButNext = New System.Windows.Forms.Button()
        Me.But_delt = New System.Windows.Forms.Button()
        Me.Cancel_But = New System.Windows.Forms.Button()
        Me.TLayoutP_Home = New System.Windows.Forms.TableLayoutPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.alow_login = New System.Windows.Forms.LinkLabel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextName = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SSLChekd = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SMTPPortTx = New System.Windows.Forms.TextBox()
        Me.ProtocolSTMP = New System.Windows.Forms.TextBox()
        Me.cboPortName = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.EmailPass = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.EMailFrom = New System.Windows.Forms.TextBox()
        Me.login_labl = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tabSMSapplication = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.EmilSubDof = New System.Windows.Forms.TextBox()
        Me.EmilMalkDof = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.EmilEndDof = New System.Windows.Forms.TextBox()
        Me.Butcopy = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LstColm = New System.Windows.Forms.ListBox()
        Me.Butsav = New System.Windows.Forms.Button()
        Me.EmilContinDof = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.EmilMalkAkd = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.EmilEndAkd = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.EmilSubAkd = New System.Windows.Forms.TextBox()
        Me.ButcopyAkd = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.LstColmAkd = New System.Windows.Forms.ListBox()
        Me.ButsavAkd = New System.Windows.Forms.Button()
        Me.EmilContinAkd = New System.Windows.Forms.TextBox()
        Me.CMStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BCancl = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmilLangDof = New System.Windows.Forms.CheckBox()
        Me.EmilLangAkd = New System.Windows.Forms.CheckBox()
        Me.TLPanl.SuspendLayout()
        Me.TLayoutP_Home.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.tabSMSapplication.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.CMStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'TLPanl
        '
        Me.TLPanl.ColumnCount = 5
        Me.TLPanl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLPanl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLPanl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLPanl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TLPanl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLPanl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TLPanl.Controls.Add(Me.ButNext, 3, 0)
        Me.TLPanl.Controls.Add(Me.But_delt, 1, 0)
        Me.TLPanl.Controls.Add(Me.Cancel_But, 0, 0)
        Me.TLPanl.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TLPanl.Location = New System.Drawing.Point(0, 268)
        Me.TLPanl.Name = "TLPanl"
        Me.TLPanl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TLPanl.RowCount = 1
        Me.TLPanl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPanl.Size = New System.Drawing.Size(439, 37)
        Me.TLPanl.TabIndex = 0
        '
        'ButNext
        '
        Me.ButNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButNext.BackColor = NavBCol
        Me.ButNext.Enabled = False
        Me.ButNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButNext.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.ButNext.ForeColor = NavFCol
        Me.ButNext.Location = New System.Drawing.Point(222, 3)
        Me.ButNext.Name = "ButNext"
        Me.ButNext.Size = New System.Drawing.Size(211, 31)
        Me.ButNext.TabIndex = 8
        Me.ButNext.Text = "Ã€ÌÍ ÇáÊÇáì"
        Me.ButNext.UseVisualStyleBackColor = False
        '
        'But_delt
        '
        Me.But_delt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.But_delt.BackColor = NavBCol
        Me.But_delt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.But_delt.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.But_delt.ForeColor = NavFCol
        Me.But_delt.Location = New System.Drawing.Point(77, 3)
        Me.But_delt.Name = "But_delt"
        Me.But_delt.Size = New System.Drawing.Size(139, 31)
        Me.But_delt.TabIndex = 9
        Me.But_delt.Text = "مسح البيانات"
        Me.But_delt.UseVisualStyleBackColor = False
        '
        'Cancel_But
        '
        Me.Cancel_But.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_But.BackColor = NavBCol
        Me.Cancel_But.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_But.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cancel_But.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Cancel_But.ForeColor = NavFCol
        Me.Cancel_But.Location = New System.Drawing.Point(3, 3)
        Me.Cancel_But.Name = "Cancel_But"
        Me.Cancel_But.Size = New System.Drawing.Size(68, 31)
        Me.Cancel_But.TabIndex = 10
        Me.Cancel_But.Text = ">> إلغاء"
        Me.Cancel_But.UseVisualStyleBackColor = False
        '
        'TLayoutP_Home
        '
        Me.TLayoutP_Home.ColumnCount = 1
        Me.TLayoutP_Home.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLayoutP_Home.Controls.Add(Me.Label3, 0, 0)
        Me.TLayoutP_Home.Controls.Add(Me.Panel1, 0, 1)
        Me.TLayoutP_Home.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLayoutP_Home.Location = New System.Drawing.Point(3, 3)
        Me.TLayoutP_Home.Name = "TLayoutP_Home"
        Me.TLayoutP_Home.RowCount = 2
        Me.TLayoutP_Home.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TLayoutP_Home.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLayoutP_Home.Size = New System.Drawing.Size(445, 361)
        Me.TLayoutP_Home.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.BackColor = NavBCol
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Calibri", 14.0!)
        Me.Label3.ForeColor = NavFCol
        Me.Label3.Location = New System.Drawing.Point(3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(439, 50)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "قواعد البيانات"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.alow_login)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.TLPanl)
        Me.Panel1.Controls.Add(Me.TextName)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.SSLChekd)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.SMTPPortTx)
        Me.Panel1.Controls.Add(Me.ProtocolSTMP)
        Me.Panel1.Controls.Add(Me.cboPortName)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.EmailPass)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.EMailFrom)
        Me.Panel1.Controls.Add(Me.login_labl)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 53)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(439, 305)
        Me.Panel1.TabIndex = 6
        '
        'alow_login
        '
        Me.alow_login.AutoSize = True
        Me.alow_login.Location = New System.Drawing.Point(7, 21)
        Me.alow_login.Name = "alow_login"
        Me.alow_login.Size = New System.Drawing.Size(10, 13)
        Me.alow_login.TabIndex = 168
        Me.alow_login.TabStop = True
        Me.alow_login.Text = "."
        Me.alow_login.Visible = False
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(312, 184)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(36, 13)
        Me.Label9.TabIndex = 167
        Me.Label9.Text = "الاسم"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextName
        '
        Me.TextName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextName.Location = New System.Drawing.Point(53, 180)
        Me.TextName.Name = "TextName"
        Me.TextName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextName.Size = New System.Drawing.Size(255, 20)
        Me.TextName.TabIndex = 5
        Me.TextName.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label8.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label8.Location = New System.Drawing.Point(307, 150)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(126, 20)
        Me.Label8.TabIndex = 165
        Me.Label8.Text = "بيانات مصادقة"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label1.Location = New System.Drawing.Point(351, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 20)
        Me.Label1.TabIndex = 164
        Me.Label1.Text = "بيانات البريد"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SSLChekd
        '
        Me.SSLChekd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SSLChekd.AutoSize = True
        Me.SSLChekd.Checked = True
        Me.SSLChekd.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SSLChekd.Location = New System.Drawing.Point(133, 122)
        Me.SSLChekd.Name = "SSLChekd"
        Me.SSLChekd.Size = New System.Drawing.Size(175, 17)
        Me.SSLChekd.TabIndex = 4
        Me.SSLChekd.Text = "اتصال قإئم بال(SSL Required)"
        Me.SSLChekd.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(312, 101)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(100, 13)
        Me.Label4.TabIndex = 63
        Me.Label4.Text = "المتر الموصل النهائي"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(314, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(69, 13)
        Me.Label5.TabIndex = 62
        Me.Label5.Text = "نوع البرتوكول"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(312, 74)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(120, 13)
        Me.Label7.TabIndex = 61
        Me.Label7.Text = "رقم البورت للبرتوكول"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SMTPPortTx
        '
        Me.SMTPPortTx.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SMTPPortTx.Location = New System.Drawing.Point(227, 96)
        Me.SMTPPortTx.Name = "SMTPPortTx"
        Me.SMTPPortTx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SMTPPortTx.Size = New System.Drawing.Size(81, 20)
        Me.SMTPPortTx.TabIndex = 3
        Me.SMTPPortTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ProtocolSTMP
        '
        Me.ProtocolSTMP.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProtocolSTMP.Location = New System.Drawing.Point(53, 70)
        Me.ProtocolSTMP.Name = "ProtocolSTMP"
        Me.ProtocolSTMP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ProtocolSTMP.Size = New System.Drawing.Size(255, 20)
        Me.ProtocolSTMP.TabIndex = 2
        Me.ProtocolSTMP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboPortName
        '
        Me.cboPortName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboPortName.BackColor = WinBCol
        Me.cboPortName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.cboPortName.ForeColor = System.Drawing.Color.Black
        Me.cboPortName.FormattingEnabled = True
        Me.cboPortName.Items.AddRange(New Object() {"Hotmail.com", "Gmail.com", "Yahoo.com", "Other"})
        Me.cboPortName.Location = New System.Drawing.Point(53, 43)
        Me.cboPortName.Name = "cboPortName"
        Me.cboPortName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cboPortName.Size = New System.Drawing.Size(255, 21)
        Me.cboPortName.TabIndex = 1
        Me.cboPortName.Text = "Hotmail.com"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(312, 233)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 13)
        Me.Label6.TabIndex = 56
        Me.Label6.Text = "كلمه السر"
        '
        'EmailPass
        '
        Me.EmailPass.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmailPass.BackColor = System.Drawing.Color.White
        Me.EmailPass.Location = New System.Drawing.Point(53, 230)
        Me.EmailPass.MaxLength = 32767
        Me.EmailPass.Name = "EmailPass"
        Me.EmailPass.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EmailPass.Size = New System.Drawing.Size(255, 20)
        Me.EmailPass.TabIndex = 7
        Me.EmailPass.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.EmailPass.UseSystemPasswordChar = True
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(312, 209)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(88, 13)
        Me.Label13.TabIndex = 55
        Me.Label13.Text = "البريد الإلكتروني"
        '
        'EMailFrom
        '
        Me.EMailFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EMailFrom.BackColor = WinBCol
        Me.EMailFrom.Location = New System.Drawing.Point(53, 206)
        Me.EMailFrom.MaxLength = 100
        Me.EMailFrom.Name = "EMailFrom"
        Me.EMailFrom.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EMailFrom.Size = New System.Drawing.Size(255, 20)
        Me.EMailFrom.TabIndex = 6
        Me.EMailFrom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'login_labl
        '
        Me.login_labl.Location = New System.Drawing.Point(7, 5)
        Me.login_labl.Name = "login_labl"
        Me.login_labl.Size = New System.Drawing.Size(315, 30)
        Me.login_labl.TabIndex = 169
        Me.login_labl.Text = "Plz login to your gmail account and turn on your security option according to yo" & _
            "ur mail to sending messages."
        Me.login_labl.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 393)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(459, 4)
        Me.Panel2.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label2.Location = New System.Drawing.Point(0, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(459, 2)
        Me.Label2.TabIndex = 0
        '
        'tabSMSapplication
        '
        Me.tabSMSapplication.Controls.Add(Me.TabPage1)
        Me.tabSMSapplication.Controls.Add(Me.TabPage2)
        Me.tabSMSapplication.Controls.Add(Me.TabPage3)
        Me.tabSMSapplication.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabSMSapplication.Location = New System.Drawing.Point(0, 0)
        Me.tabSMSapplication.Name = "tabSMSapplication"
        Me.tabSMSapplication.RightToLeftLayout = True
        Me.tabSMSapplication.SelectedIndex = 0
        Me.tabSMSapplication.Size = New System.Drawing.Size(459, 393)
        Me.tabSMSapplication.TabIndex = 4
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TLayoutP_Home)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(451, 367)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "معلومات البريد"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.EmilLangDof)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.EmilSubDof)
        Me.TabPage2.Controls.Add(Me.EmilMalkDof)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.EmilEndDof)
        Me.TabPage2.Controls.Add(Me.Butcopy)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.LstColm)
        Me.TabPage2.Controls.Add(Me.Butsav)
        Me.TabPage2.Controls.Add(Me.EmilContinDof)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(451, 367)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "رسالة مغلقة للادخال"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(359, 18)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label16.Size = New System.Drawing.Size(83, 13)
        Me.Label16.TabIndex = 177
        Me.Label16.Text = "عنوان الرسالة"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EmilSubDof
        '
        Me.EmilSubDof.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmilSubDof.Location = New System.Drawing.Point(8, 15)
        Me.EmilSubDof.Name = "EmilSubDof"
        Me.EmilSubDof.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EmilSubDof.Size = New System.Drawing.Size(347, 20)
        Me.EmilSubDof.TabIndex = 11
        '
        'EmilMalkDof
        '
        Me.EmilMalkDof.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmilMalkDof.AutoSize = True
        Me.EmilMalkDof.Checked = True
        Me.EmilMalkDof.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EmilMalkDof.Location = New System.Drawing.Point(37, 229)
        Me.EmilMalkDof.Name = "EmilMalkDof"
        Me.EmilMalkDof.Size = New System.Drawing.Size(105, 17)
        Me.EmilMalkDof.TabIndex = 16
        Me.EmilMalkDof.Text = "رسالة ملكيه"
        Me.EmilMalkDof.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(368, 258)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label15.Size = New System.Drawing.Size(72, 13)
        Me.Label15.TabIndex = 174
        Me.Label15.Text = "منتهى الرسالة"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EmilEndDof
        '
        Me.EmilEndDof.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmilEndDof.Location = New System.Drawing.Point(6, 275)
        Me.EmilEndDof.Multiline = True
        Me.EmilEndDof.Name = "EmilEndDof"
        Me.EmilEndDof.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EmilEndDof.Size = New System.Drawing.Size(437, 40)
        Me.EmilEndDof.TabIndex = 13
        '
        'Butcopy
        '
        Me.Butcopy.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Butcopy.BackColor = NavBCol
        Me.Butcopy.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Butcopy.ForeColor = NavFCol
        Me.Butcopy.Location = New System.Drawing.Point(8, 192)
        Me.Butcopy.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Butcopy.Name = "Butcopy"
        Me.Butcopy.Size = New System.Drawing.Size(140, 30)
        Me.Butcopy.TabIndex = 15
        Me.Butcopy.Text = "نسخ"
        Me.Butcopy.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(96, 42)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(49, 13)
        Me.Label12.TabIndex = 51
        Me.Label12.Text = "عنصر خط"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(357, 42)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(83, 13)
        Me.Label10.TabIndex = 50
        Me.Label10.Text = "عنوان الحقل"
        '
        'LstColm
        '
        Me.LstColm.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.LstColm.FormattingEnabled = True
        Me.LstColm.ItemHeight = 16
        Me.LstColm.Items.AddRange(New Object() {"رقم المثيل", "Çáß÷æÏ", "ÇÓã ÇáÚãíá ÇáË÷ÇÇÑ", "اسم العميل الحالى", "اسم العميل الصادر", "رقم اكقودة دليل العميل الحالى"})
        Me.LstColm.Location = New System.Drawing.Point(8, 59)
        Me.LstColm.Name = "LstColm"
        Me.LstColm.Size = New System.Drawing.Size(140, 132)
        Me.LstColm.TabIndex = 14
        '
        'Butsav
        '
        Me.Butsav.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Butsav.BackColor = NavBCol
        Me.Butsav.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Butsav.ForeColor = NavFCol
        Me.Butsav.Location = New System.Drawing.Point(357, 325)
        Me.Butsav.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Butsav.Name = "Butsav"
        Me.Butsav.Size = New System.Drawing.Size(86, 39)
        Me.Butsav.TabIndex = 17
        Me.Butsav.Text = "حفظ"
        Me.Butsav.UseVisualStyleBackColor = False
        '
        'EmilContinDof
        '
        Me.EmilContinDof.BackColor = WinBCol
        Me.EmilContinDof.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.EmilContinDof.Location = New System.Drawing.Point(154, 59)
        Me.EmilContinDof.MaxLength = 2048
        Me.EmilContinDof.Multiline = True
        Me.EmilContinDof.Name = "EmilContinDof"
        Me.EmilContinDof.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.EmilContinDof.Size = New System.Drawing.Size(289, 196)
        Me.EmilContinDof.TabIndex = 12
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.EmilLangAkd)
        Me.TabPage3.Controls.Add(Me.EmilMalkAkd)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.EmilEndAkd)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.EmilSubAkd)
        Me.TabPage3.Controls.Add(Me.ButcopyAkd)
        Me.TabPage3.Controls.Add(Me.Label21)
        Me.TabPage3.Controls.Add(Me.Label22)
        Me.TabPage3.Controls.Add(Me.LstColmAkd)
        Me.TabPage3.Controls.Add(Me.ButsavAkd)
        Me.TabPage3.Controls.Add(Me.EmilContinAkd)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(451, 367)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "رسالة تأكيد العمليه"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'EmilMalkAkd
        '
        Me.EmilMalkAkd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmilMalkAkd.AutoSize = True
        Me.EmilMalkAkd.Checked = True
        Me.EmilMalkAkd.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EmilMalkAkd.Location = New System.Drawing.Point(41, 239)
        Me.EmilMalkAkd.Name = "EmilMalkAkd"
        Me.EmilMalkAkd.Size = New System.Drawing.Size(105, 17)
        Me.EmilMalkAkd.TabIndex = 24
        Me.EmilMalkAkd.Text = "رسالة ملكيه"
        Me.EmilMalkAkd.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(368, 259)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label14.Size = New System.Drawing.Size(72, 13)
        Me.Label14.TabIndex = 171
        Me.Label14.Text = "منتهى الرسالة"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EmilEndAkd
        '
        Me.EmilEndAkd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmilEndAkd.Location = New System.Drawing.Point(8, 277)
        Me.EmilEndAkd.Multiline = True
        Me.EmilEndAkd.Name = "EmilEndAkd"
        Me.EmilEndAkd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EmilEndAkd.Size = New System.Drawing.Size(437, 40)
        Me.EmilEndAkd.TabIndex = 21
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(359, 19)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(83, 13)
        Me.Label11.TabIndex = 169
        Me.Label11.Text = "عنوان الرسالة"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EmilSubAkd
        '
        Me.EmilSubAkd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmilSubAkd.Location = New System.Drawing.Point(8, 16)
        Me.EmilSubAkd.Name = "EmilSubAkd"
        Me.EmilSubAkd.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EmilSubAkd.Size = New System.Drawing.Size(347, 20)
        Me.EmilSubAkd.TabIndex = 19
        '
        'ButcopyAkd
        '
        Me.ButcopyAkd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButcopyAkd.BackColor = NavBCol
        Me.ButcopyAkd.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.ButcopyAkd.ForeColor = NavFCol
        Me.ButcopyAkd.Location = New System.Drawing.Point(6, 190)
        Me.ButcopyAkd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButcopyAkd.Name = "ButcopyAkd"
        Me.ButcopyAkd.Size = New System.Drawing.Size(140, 30)
        Me.ButcopyAkd.TabIndex = 23
        Me.ButcopyAkd.Text = "نسخ"
        Me.ButcopyAkd.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(94, 48)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(49, 13)
        Me.Label21.TabIndex = 57
        Me.Label21.Text = "عنصر خط"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(359, 48)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(83, 13)
        Me.Label22.TabIndex = 56
        Me.Label22.Text = "عنوان الحقل"
        '
        'LstColmAkd
        '
        Me.LstColmAkd.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.LstColmAkd.FormattingEnabled = True
        Me.LstColmAkd.ItemHeight = 16
        Me.LstColmAkd.Items.AddRange(New Object() {"رقم المثيل", "Çáß÷æÏ", "ÇÓã ÇáÚãíá ÇáË÷ÇÇÑ", "اسم العميل الحالى", "رقم اكقودة دليل العميل"})
        Me.LstColmAkd.Location = New System.Drawing.Point(6, 65)
        Me.LstColmAkd.Name = "LstColmAkd"
        Me.LstColmAkd.Size = New System.Drawing.Size(140, 116)
        Me.LstColmAkd.TabIndex = 22
        '
        'ButsavAkd
        '
        Me.ButsavAkd.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButsavAkd.BackColor = NavBCol
        Me.ButsavAkd.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.ButsavAkd.ForeColor = NavFCol
        Me.ButsavAkd.Location = New System.Drawing.Point(355, 325)
        Me.ButsavAkd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButsavAkd.Name = "ButsavAkd"
        Me.ButsavAkd.Size = New System.Drawing.Size(93, 39)
        Me.ButsavAkd.TabIndex = 25
        Me.ButsavAkd.Text = "تخزين"
        Me.ButsavAkd.UseVisualStyleBackColor = False
        '
        'EmilContinAkd
        '
        Me.EmilContinAkd.BackColor = WinBCol
        Me.EmilContinAkd.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.EmilContinAkd.Location = New System.Drawing.Point(152, 65)
        Me.EmilContinAkd.MaxLength = 2048
        Me.EmilContinAkd.Multiline = True
        Me.EmilContinAkd.Name = "EmilContinAkd"
        Me.EmilContinAkd.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.EmilContinAkd.Size = New System.Drawing.Size(293, 191)
        Me.EmilContinAkd.TabIndex = 20
        '
        'CMStrip
        '
        Me.CMStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TCopy, Me.ToolStripMenuItem1, Me.BCancl})
        Me.CMStrip.Name = "CMStrip"
        Me.CMStrip.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CMStrip.Size = New System.Drawing.Size(150, 54)
        '
        'TCopy
        '
        Me.TCopy.Name = "TCopy"
        Me.TCopy.Size = New System.Drawing.Size(149, 22)
        Me.TCopy.Text = "نسخ"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(146, 6)
        '
        'BCancl
        '
        Me.BCancl.Name = "BCancl"
        Me.BCancl.Size = New System.Drawing.Size(149, 22)
        Me.BCancl.Text = "إلغاء الامر"
        '
        'EmilLangDof
        '
        Me.EmilLangDof.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmilLangDof.AutoSize = True
        Me.EmilLangDof.Location = New System.Drawing.Point(9, 335)
        Me.EmilLangDof.Name = "EmilLangDof"
        Me.EmilLangDof.Size = New System.Drawing.Size(136, 17)
        Me.EmilLangDof.TabIndex = 178
        Me.EmilLangDof.Text = "رسالة باللغه العربيه"
        Me.EmilLangDof.UseVisualStyleBackColor = True
        '
        'EmilLangAkd
        '
        Me.EmilLangAkd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EmilLangAkd.AutoSize = True
        Me.EmilLangAkd.Location = New System.Drawing.Point(10, 335)
        Me.EmilLangAkd.Name = "EmilLangAkd"
        Me.EmilLangAkd.Size = New System.Drawing.Size(136, 17)
        Me.EmilLangAkd.TabIndex = 179
        Me.EmilLangAkd.Text = "رسالة باللغه العربيه"
        Me.EmilLangAkd.UseVisualStyleBackColor = True
        '
        'WizrdEmail
        '
        Me.AcceptButton = Me.ButNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Cancel_But
        Me.ClientSize = New System.Drawing.Size(459, 397)
        Me.Controls.Add(Me.tabSMSapplication)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WizrdEmail"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "اسميمير اثنينموماعيل بالبريد الإلكتروني"
        Me.TLPanl.ResumeLayout(False)
        Me.TLayoutP_Home.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.tabSMSapplication.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.CMStrip.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TLPanl As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel_But As System.Windows.Forms.Button
    Friend WithEvents TLayoutP_Home As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents EmailPass As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents EMailFrom As System.Windows.Forms.TextBox
    Friend WithEvents ButNext As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SSLChekd As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents SMTPPortTx As System.Windows.Forms.TextBox
    Friend WithEvents ProtocolSTMP As System.Windows.Forms.TextBox
    Friend WithEvents cboPortName As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextName As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents But_delt As System.Windows.Forms.Button
    Friend WithEvents tabSMSapplication As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents ButcopyAkd As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents LstColmAkd As System.Windows.Forms.ListBox
    Friend WithEvents ButsavAkd As System.Windows.Forms.Button
    Friend WithEvents EmilContinAkd As System.Windows.Forms.TextBox
    Friend WithEvents Butcopy As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LstColm As System.Windows.Forms.ListBox
    Friend WithEvents Butsav As System.Windows.Forms.Button
    Friend WithEvents EmilContinDof As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents EmilEndAkd As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents EmilSubAkd As System.Windows.Forms.TextBox
    Friend WithEvents EmilMalkAkd As System.Windows.Forms.CheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents EmilSubDof As System.Windows.Forms.TextBox
    Friend WithEvents EmilMalkDof As System.Windows.Forms.CheckBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents EmilEndDof As System.Windows.Forms.TextBox
    Friend WithEvents CMStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BCancl As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents alow_login As System.Windows.Forms.LinkLabel
    Friend WithEvents login_labl As System.Windows.Forms.Label
    Friend WithEvents EmilLangDof As System.Windows.Forms.CheckBox
    Friend WithEvents EmilLangAkd As System.Windows.Forms.CheckBox
End Class
