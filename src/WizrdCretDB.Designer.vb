<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class WizrdCretDB
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TLPanl = New System.Windows.Forms.TableLayoutPanel()
        Me.ButPrv = New System.Windows.Forms.Button()
        Me.ButNext = New System.Windows.Forms.Button()
        Me.Cancel_But = New System.Windows.Forms.Button()
        Me.TLayoutP_Home = New System.Windows.Forms.TableLayoutPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PanelServr = New System.Windows.Forms.Panel()
        Me.ServerNamCB = New System.Windows.Forms.ComboBox()
        Me.ServerNamTx = New System.Windows.Forms.TextBox()
        Me.DBnameL = New System.Windows.Forms.Label()
        Me.DBname = New System.Windows.Forms.TextBox()
        Me.ServerNamLb = New System.Windows.Forms.Label()
        Me.RB_TCP = New System.Windows.Forms.RadioButton()
        Me.LoginNamTx = New System.Windows.Forms.TextBox()
        Me.PasswordLB = New System.Windows.Forms.Label()
        Me.LoginNam = New System.Windows.Forms.Label()
        Me.UsrPasswordTx = New System.Windows.Forms.TextBox()
        Me.RB_SQLAuth = New System.Windows.Forms.RadioButton()
        Me.RB_WindowsAuth = New System.Windows.Forms.RadioButton()
        Me.Exmpl = New System.Windows.Forms.Label()
        Me.PanelDBNam = New System.Windows.Forms.Panel()
        Me.Example_CB = New System.Windows.Forms.CheckBox()
        Me.db_Com_Box = New System.Windows.Forms.ComboBox()
        Me.BrosPatch = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PatchFile = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CustomMasar = New System.Windows.Forms.RadioButton()
        Me.DefltMasar = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.CheckBox_Type = New System.Windows.Forms.CheckBox()
        Me.Panel_Fornt = New System.Windows.Forms.Panel()
        Me.But_Sql_Net = New System.Windows.Forms.Button()
        Me.But_Sql_Local = New System.Windows.Forms.Button()
        Me.load_img = New System.Windows.Forms.PictureBox()
        Me.ImagMsg = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TLPanl.SuspendLayout()
        Me.TLayoutP_Home.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PanelServr.SuspendLayout()
        Me.PanelDBNam.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel_Fornt.SuspendLayout()
        CType(Me.load_img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagMsg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TLPanl
        '
        Me.TLPanl.ColumnCount = 6
        Me.TLPanl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 107.0!))
        Me.TLPanl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 102.0!))
        Me.TLPanl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 126.0!))
        Me.TLPanl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 106.0!))
        Me.TLPanl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 106.0!))
        Me.TLPanl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TLPanl.Controls.Add(Me.ButPrv, 3, 0)
        Me.TLPanl.Controls.Add(Me.ButNext, 4, 0)
        Me.TLPanl.Controls.Add(Me.Cancel_But, 1, 0)
        Me.TLPanl.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TLPanl.Location = New System.Drawing.Point(0, 284)
        Me.TLPanl.Name = "TLPanl"
        Me.TLPanl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TLPanl.RowCount = 1
        Me.TLPanl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLPanl.Size = New System.Drawing.Size(593, 37)
        Me.TLPanl.TabIndex = 0
        Me.TLPanl.Visible = False
        '
        'ButPrv
        '
        Me.ButPrv.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButPrv.BackColor = NavBCol
        Me.ButPrv.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButPrv.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButPrv.ForeColor = NavFCol
        Me.ButPrv.Location = New System.Drawing.Point(338, 3)
        Me.ButPrv.Name = "ButPrv"
        Me.ButPrv.Size = New System.Drawing.Size(100, 31)
        Me.ButPrv.TabIndex = 9
        Me.ButPrv.Text = "<=  السابق"
        Me.ButPrv.UseVisualStyleBackColor = False
        '
        'ButNext
        '
        Me.ButNext.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButNext.BackColor = NavBCol
        Me.ButNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButNext.ForeColor = NavFCol
        Me.ButNext.Location = New System.Drawing.Point(444, 3)
        Me.ButNext.Name = "ButNext"
        Me.ButNext.Size = New System.Drawing.Size(100, 31)
        Me.ButNext.TabIndex = 8
        Me.ButNext.Text = "التالي  =>"
        Me.ButNext.UseVisualStyleBackColor = False
        '
        'Cancel_But
        '
        Me.Cancel_But.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_But.BackColor = NavBCol
        Me.Cancel_But.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_But.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cancel_But.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Cancel_But.ForeColor = NavFCol
        Me.Cancel_But.Location = New System.Drawing.Point(110, 3)
        Me.Cancel_But.Name = "Cancel_But"
        Me.Cancel_But.Size = New System.Drawing.Size(96, 31)
        Me.Cancel_But.TabIndex = 10
        Me.Cancel_But.Text = "الغاء"
        Me.Cancel_But.UseVisualStyleBackColor = False
        '
        'TLayoutP_Home
        '
        Me.TLayoutP_Home.ColumnCount = 2
        Me.TLayoutP_Home.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLayoutP_Home.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 116.0!))
        Me.TLayoutP_Home.Controls.Add(Me.Label3, 0, 0)
        Me.TLayoutP_Home.Controls.Add(Me.Panel1, 0, 1)
        Me.TLayoutP_Home.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TLayoutP_Home.Location = New System.Drawing.Point(0, 0)
        Me.TLayoutP_Home.Name = "TLayoutP_Home"
        Me.TLayoutP_Home.RowCount = 2
        Me.TLayoutP_Home.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TLayoutP_Home.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TLayoutP_Home.Size = New System.Drawing.Size(593, 280)
        Me.TLayoutP_Home.TabIndex = 1
        Me.TLayoutP_Home.Visible = False
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(119, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(471, 26)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "استرجاع قاعده بيانات"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PanelServr)
        Me.Panel1.Controls.Add(Me.PanelDBNam)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(119, 29)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(471, 248)
        Me.Panel1.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Location = New System.Drawing.Point(321, 194)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "انتظر لحظات . . . .  "
        '
        'PanelServr
        '
        Me.PanelServr.Controls.Add(Me.ServerNamCB)
        Me.PanelServr.Controls.Add(Me.ServerNamTx)
        Me.PanelServr.Controls.Add(Me.DBnameL)
        Me.PanelServr.Controls.Add(Me.DBname)
        Me.PanelServr.Controls.Add(Me.ServerNamLb)
        Me.PanelServr.Controls.Add(Me.RB_TCP)
        Me.PanelServr.Controls.Add(Me.LoginNamTx)
        Me.PanelServr.Controls.Add(Me.PasswordLB)
        Me.PanelServr.Controls.Add(Me.LoginNam)
        Me.PanelServr.Controls.Add(Me.UsrPasswordTx)
        Me.PanelServr.Controls.Add(Me.RB_SQLAuth)
        Me.PanelServr.Controls.Add(Me.RB_WindowsAuth)
        Me.PanelServr.Controls.Add(Me.Exmpl)
        Me.PanelServr.Location = New System.Drawing.Point(27, 9)
        Me.PanelServr.Name = "PanelServr"
        Me.PanelServr.Size = New System.Drawing.Size(409, 182)
        Me.PanelServr.TabIndex = 2
        '
        'ServerNamCB
        '
        Me.ServerNamCB.BackColor = WinBCol
        Me.ServerNamCB.DisplayMember = "0"
        Me.ServerNamCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ServerNamCB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ServerNamCB.FormattingEnabled = True
        Me.ServerNamCB.Location = New System.Drawing.Point(86, 7)
        Me.ServerNamCB.Name = "ServerNamCB"
        Me.ServerNamCB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ServerNamCB.Size = New System.Drawing.Size(309, 23)
        Me.ServerNamCB.TabIndex = 4
        Me.ServerNamCB.ValueMember = "0"
        '
        'ServerNamTx
        '
        Me.ServerNamTx.BackColor = System.Drawing.Color.White
        Me.ServerNamTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ServerNamTx.Enabled = False
        Me.ServerNamTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.0!)
        Me.ServerNamTx.Location = New System.Drawing.Point(387, 14)
        Me.ServerNamTx.MaxLength = 50
        Me.ServerNamTx.Name = "ServerNamTx"
        Me.ServerNamTx.Size = New System.Drawing.Size(0, 9)
        Me.ServerNamTx.TabIndex = 159
        Me.ServerNamTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DBnameL
        '
        Me.DBnameL.AutoSize = True
        Me.DBnameL.Location = New System.Drawing.Point(183, 105)
        Me.DBnameL.Name = "DBnameL"
        Me.DBnameL.Size = New System.Drawing.Size(86, 13)
        Me.DBnameL.TabIndex = 157
        Me.DBnameL.Text = "اسم قاعده البيانات"
        Me.DBnameL.Visible = False
        '
        'DBname
        '
        Me.DBname.BackColor = System.Drawing.Color.White
        Me.DBname.Location = New System.Drawing.Point(272, 102)
        Me.DBname.MaxLength = 0
        Me.DBname.Name = "DBname"
        Me.DBname.Size = New System.Drawing.Size(123, 20)
        Me.DBname.TabIndex = 5
        Me.DBname.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DBname.Visible = False
        '
        'ServerNamLb
        '
        Me.ServerNamLb.AutoSize = True
        Me.ServerNamLb.Location = New System.Drawing.Point(13, 11)
        Me.ServerNamLb.Name = "ServerNamLb"
        Me.ServerNamLb.Size = New System.Drawing.Size(69, 13)
        Me.ServerNamLb.TabIndex = 155
        Me.ServerNamLb.Text = "اسم الخادم :"
        '
        'RB_TCP
        '
        Me.RB_TCP.AutoSize = True
        Me.RB_TCP.Location = New System.Drawing.Point(86, 102)
        Me.RB_TCP.Name = "RB_TCP"
        Me.RB_TCP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RB_TCP.Size = New System.Drawing.Size(58, 17)
        Me.RB_TCP.TabIndex = 3
        Me.RB_TCP.Text = "TCP/IP"
        Me.RB_TCP.UseVisualStyleBackColor = True
        '
        'LoginNamTx
        '
        Me.LoginNamTx.BackColor = System.Drawing.Color.White
        Me.LoginNamTx.Enabled = False
        Me.LoginNamTx.Location = New System.Drawing.Point(86, 129)
        Me.LoginNamTx.MaxLength = 0
        Me.LoginNamTx.Name = "LoginNamTx"
        Me.LoginNamTx.Size = New System.Drawing.Size(309, 20)
        Me.LoginNamTx.TabIndex = 6
        Me.LoginNamTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PasswordLB
        '
        Me.PasswordLB.AutoSize = True
        Me.PasswordLB.Enabled = False
        Me.PasswordLB.Location = New System.Drawing.Point(22, 156)
        Me.PasswordLB.Name = "PasswordLB"
        Me.PasswordLB.Size = New System.Drawing.Size(53, 13)
        Me.PasswordLB.TabIndex = 153
        Me.PasswordLB.Text = "كلمه السر"
        '
        'LoginNam
        '
        Me.LoginNam.AutoSize = True
        Me.LoginNam.Enabled = False
        Me.LoginNam.Location = New System.Drawing.Point(20, 132)
        Me.LoginNam.Name = "LoginNam"
        Me.LoginNam.Size = New System.Drawing.Size(62, 13)
        Me.LoginNam.TabIndex = 152
        Me.LoginNam.Text = "اسم المستخدم"
        '
        'UsrPasswordTx
        '
        Me.UsrPasswordTx.BackColor = System.Drawing.Color.White
        Me.UsrPasswordTx.Enabled = False
        Me.UsrPasswordTx.Location = New System.Drawing.Point(86, 153)
        Me.UsrPasswordTx.MaxLength = 0
        Me.UsrPasswordTx.Name = "UsrPasswordTx"
        Me.UsrPasswordTx.Size = New System.Drawing.Size(309, 20)
        Me.UsrPasswordTx.TabIndex = 7
        Me.UsrPasswordTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UsrPasswordTx.UseSystemPasswordChar = True
        '
        'RB_SQLAuth
        '
        Me.RB_SQLAuth.AutoSize = True
        Me.RB_SQLAuth.Location = New System.Drawing.Point(86, 76)
        Me.RB_SQLAuth.Name = "RB_SQLAuth"
        Me.RB_SQLAuth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RB_SQLAuth.Size = New System.Drawing.Size(152, 17)
        Me.RB_SQLAuth.TabIndex = 2
        Me.RB_SQLAuth.Text = "SQL server   Authetication"
        Me.RB_SQLAuth.UseVisualStyleBackColor = True
        '
        'RB_WindowsAuth
        '
        Me.RB_WindowsAuth.AutoSize = True
        Me.RB_WindowsAuth.Checked = True
        Me.RB_WindowsAuth.Location = New System.Drawing.Point(86, 50)
        Me.RB_WindowsAuth.Name = "RB_WindowsAuth"
        Me.RB_WindowsAuth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RB_WindowsAuth.Size = New System.Drawing.Size(141, 17)
        Me.RB_WindowsAuth.TabIndex = 1
        Me.RB_WindowsAuth.TabStop = True
        Me.RB_WindowsAuth.Text = "Windows   Authetication"
        Me.RB_WindowsAuth.UseVisualStyleBackColor = True
        '
        'Exmpl
        '
        Me.Exmpl.AutoSize = True
        Me.Exmpl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Exmpl.Location = New System.Drawing.Point(90, 33)
        Me.Exmpl.Name = "Exmpl"
        Me.Exmpl.Size = New System.Drawing.Size(10, 13)
        Me.Exmpl.TabIndex = 158
        Me.Exmpl.Tag = ""
        Me.Exmpl.Text = "."
        Me.Exmpl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelDBNam
        '
        Me.PanelDBNam.Controls.Add(Me.Example_CB)
        Me.PanelDBNam.Controls.Add(Me.db_Com_Box)
        Me.PanelDBNam.Controls.Add(Me.BrosPatch)
        Me.PanelDBNam.Controls.Add(Me.Label4)
        Me.PanelDBNam.Controls.Add(Me.PatchFile)
        Me.PanelDBNam.Controls.Add(Me.Label6)
        Me.PanelDBNam.Controls.Add(Me.CustomMasar)
        Me.PanelDBNam.Controls.Add(Me.DefltMasar)
        Me.PanelDBNam.Location = New System.Drawing.Point(27, 9)
        Me.PanelDBNam.Name = "PanelDBNam"
        Me.PanelDBNam.Size = New System.Drawing.Size(409, 182)
        Me.PanelDBNam.TabIndex = 156
        Me.PanelDBNam.Visible = False
        '
        'Example_CB
        '
        Me.Example_CB.AutoSize = True
        Me.Example_CB.Checked = True
        Me.Example_CB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Example_CB.Location = New System.Drawing.Point(13, 59)
        Me.Example_CB.Name = "Example_CB"
        Me.Example_CB.Size = New System.Drawing.Size(144, 17)
        Me.Example_CB.TabIndex = 157
        Me.Example_CB.Text = "اضافه نسخة مع الاسم الحالي"
        Me.Example_CB.UseVisualStyleBackColor = True
        '
        'db_Com_Box
        '
        Me.db_Com_Box.BackColor = WinBCol
        Me.db_Com_Box.DisplayMember = "0"
        Me.db_Com_Box.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.db_Com_Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.db_Com_Box.FormattingEnabled = True
        Me.db_Com_Box.Location = New System.Drawing.Point(13, 24)
        Me.db_Com_Box.Name = "db_Com_Box"
        Me.db_Com_Box.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.db_Com_Box.Size = New System.Drawing.Size(245, 23)
        Me.db_Com_Box.TabIndex = 156
        Me.db_Com_Box.ValueMember = "0"
        '
        'BrosPatch
        '
        Me.BrosPatch.BackColor = NavBCol
        Me.BrosPatch.Enabled = False
        Me.BrosPatch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BrosPatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BrosPatch.ForeColor = NavFCol
        Me.BrosPatch.Image = Global.ZenmeRix.My.Resources.Resources.Bros
        Me.BrosPatch.Location = New System.Drawing.Point(13, 123)
        Me.BrosPatch.Name = "BrosPatch"
        Me.BrosPatch.Size = New System.Drawing.Size(30, 21)
        Me.BrosPatch.TabIndex = 15
        Me.BrosPatch.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(264, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(118, 13)
        Me.Label4.TabIndex = 155
        Me.Label4.Text = "اختر مكان حفظ النسخة"
        '
        'PatchFile
        '
        Me.PatchFile.BackColor = System.Drawing.Color.White
        Me.PatchFile.Enabled = False
        Me.PatchFile.Location = New System.Drawing.Point(44, 124)
        Me.PatchFile.Name = "PatchFile"
        Me.PatchFile.ReadOnly = True
        Me.PatchFile.Size = New System.Drawing.Size(295, 20)
        Me.PatchFile.TabIndex = 14
        Me.PatchFile.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Enabled = False
        Me.Label6.Location = New System.Drawing.Point(343, 127)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 152
        Me.Label6.Text = "مسار :"
        '
        'CustomMasar
        '
        Me.CustomMasar.AutoSize = True
        Me.CustomMasar.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CustomMasar.Location = New System.Drawing.Point(243, 85)
        Me.CustomMasar.Name = "CustomMasar"
        Me.CustomMasar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CustomMasar.Size = New System.Drawing.Size(96, 17)
        Me.CustomMasar.TabIndex = 13
        Me.CustomMasar.Text = "مسار الاختيارى"
        Me.CustomMasar.UseVisualStyleBackColor = True
        '
        'DefltMasar
        '
        Me.DefltMasar.AutoSize = True
        Me.DefltMasar.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DefltMasar.Checked = True
        Me.DefltMasar.Location = New System.Drawing.Point(232, 59)
        Me.DefltMasar.Name = "DefltMasar"
        Me.DefltMasar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DefltMasar.Size = New System.Drawing.Size(107, 17)
        Me.DefltMasar.TabIndex = 12
        Me.DefltMasar.TabStop = True
        Me.DefltMasar.Text = "مسار الاولى الاقتراحى"
        Me.DefltMasar.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 280)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(593, 4)
        Me.Panel2.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label2.Location = New System.Drawing.Point(0, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(593, 2)
        Me.Label2.TabIndex = 0
        '
        'Timer1
        '
        '
        'Timer2
        '
        '
        'CheckBox_Type
        '
        Me.CheckBox_Type.AutoSize = True
        Me.CheckBox_Type.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CheckBox_Type.ForeColor = System.Drawing.Color.Red
        Me.CheckBox_Type.Location = New System.Drawing.Point(268, 290)
        Me.CheckBox_Type.Name = "CheckBox_Type"
        Me.CheckBox_Type.Size = New System.Drawing.Size(287, 25)
        Me.CheckBox_Type.TabIndex = 15
        Me.CheckBox_Type.Text = "( تفعيل اضافه الاتصال اليدوى   Manual Connection  )"
        Me.CheckBox_Type.UseVisualStyleBackColor = True
        '
        'Panel_Fornt
        '
        Me.Panel_Fornt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel_Fornt.Controls.Add(Me.CheckBox_Type)
        Me.Panel_Fornt.Controls.Add(Me.But_Sql_Net)
        Me.Panel_Fornt.Controls.Add(Me.But_Sql_Local)
        Me.Panel_Fornt.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Fornt.Name = "Panel_Fornt"
        Me.Panel_Fornt.Size = New System.Drawing.Size(593, 318)
        Me.Panel_Fornt.TabIndex = 162
        '
        'But_Sql_Net
        '
        Me.But_Sql_Net.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.But_Sql_Net.AutoSize = True
        Me.But_Sql_Net.BackColor = System.Drawing.Color.Red
        Me.But_Sql_Net.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_Sql_Net.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.But_Sql_Net.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.But_Sql_Net.ForeColor = NavFCol
        Me.But_Sql_Net.Image = Global.ZenmeRix.My.Resources.Resources.Sql
        Me.But_Sql_Net.Location = New System.Drawing.Point(30, 13)
        Me.But_Sql_Net.Name = "But_Sql_Net"
        Me.But_Sql_Net.Size = New System.Drawing.Size(530, 61)
        Me.But_Sql_Net.TabIndex = 13
        Me.But_Sql_Net.UseVisualStyleBackColor = False
        '
        'But_Sql_Local
        '
        Me.But_Sql_Local.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.But_Sql_Local.AutoSize = True
        Me.But_Sql_Local.BackColor = System.Drawing.Color.LimeGreen
        Me.But_Sql_Local.Cursor = System.Windows.Forms.Cursors.Hand
        Me.But_Sql_Local.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.But_Sql_Local.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.But_Sql_Local.ForeColor = NavFCol
        Me.But_Sql_Local.Image = Global.ZenmeRix.My.Resources.Resources.Access
        Me.But_Sql_Local.Location = New System.Drawing.Point(30, 81)
        Me.But_Sql_Local.Name = "But_Sql_Local"
        Me.But_Sql_Local.Size = New System.Drawing.Size(530, 204)
        Me.But_Sql_Local.TabIndex = 14
        Me.But_Sql_Local.UseVisualStyleBackColor = False
        '
        'load_img
        '
        Me.load_img.Image = Global.ZenmeRix.My.Resources.Resources.ling_load100
        Me.load_img.Location = New System.Drawing.Point(246, 98)
        Me.load_img.Name = "load_img"
        Me.load_img.Size = New System.Drawing.Size(100, 100)
        Me.load_img.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.load_img.TabIndex = 161
        Me.load_img.TabStop = False
        Me.load_img.Visible = False
        '
        'ImagMsg
        '
        Me.ImagMsg.Image = Global.ZenmeRix.My.Resources.Resources.ins_msgimg
        Me.ImagMsg.Location = New System.Drawing.Point(437, 26)
        Me.ImagMsg.Margin = New System.Windows.Forms.Padding(0)
        Me.ImagMsg.Name = "ImagMsg"
        Me.ImagMsg.Size = New System.Drawing.Size(147, 210)
        Me.ImagMsg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ImagMsg.TabIndex = 6
        Me.ImagMsg.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 2.0!)
        Me.Panel3.Location = New System.Drawing.Point(42, 244)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(500, 2)
        Me.Panel3.TabIndex = 163
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "ارشادات"
        '
        'WizrdCretDB
        '
        Me.AcceptButton = Me.ButNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Cancel_But
        Me.ClientSize = New System.Drawing.Size(593, 321)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel_Fornt)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.load_img)
        Me.Controls.Add(Me.ImagMsg)
        Me.Controls.Add(Me.TLayoutP_Home)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TLPanl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WizrdCretDB"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "معالج انشاء قاعدة بيانات"
        Me.TLPanl.ResumeLayout(False)
        Me.TLayoutP_Home.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.PanelServr.ResumeLayout(False)
        Me.PanelServr.PerformLayout()
        Me.PanelDBNam.ResumeLayout(False)
        Me.PanelDBNam.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel_Fornt.ResumeLayout(False)
        Me.Panel_Fornt.PerformLayout()
        CType(Me.load_img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagMsg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TLPanl As TableLayoutPanel
    Friend WithEvents ButNext As Button
    Friend WithEvents Cancel_But As Button
    Friend WithEvents TLayoutP_Home As TableLayoutPanel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents ButPrv As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents PanelServr As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents PanelDBNam As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents PatchFile As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents CustomMasar As RadioButton
    Friend WithEvents DefltMasar As RadioButton
    Friend WithEvents ServerNamLb As Label
    Friend WithEvents RB_TCP As RadioButton
    Friend WithEvents LoginNamTx As TextBox
    Friend WithEvents PasswordLB As Label
    Friend WithEvents LoginNam As Label
    Friend WithEvents UsrPasswordTx As TextBox
    Friend WithEvents RB_SQLAuth As RadioButton
    Friend WithEvents RB_WindowsAuth As RadioButton
    Friend WithEvents BrosPatch As Button
    Friend WithEvents ImagMsg As PictureBox
    Friend WithEvents DBnameL As Label
    Friend WithEvents DBname As TextBox
    Friend WithEvents Exmpl As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Timer2 As Timer
    Friend WithEvents ServerNamCB As ComboBox
    Friend WithEvents ServerNamTx As TextBox
    Friend WithEvents load_img As PictureBox
    Friend WithEvents db_Com_Box As ComboBox
    Friend WithEvents Example_CB As CheckBox
    Friend WithEvents But_Sql_Net As Button
    Friend WithEvents But_Sql_Local As Button
    Friend WithEvents CheckBox_Type As CheckBox
    Friend WithEvents Panel_Fornt As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents ToolTip1 As ToolTip
End Class
