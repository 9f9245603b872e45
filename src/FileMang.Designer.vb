<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FileMang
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
        Dim Label8 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Me.TabPag = New System.Windows.Forms.TabControl()
        Me.PagConct = New System.Windows.Forms.TabPage()
        Me.ButConct = New System.Windows.Forms.Button()
        Me.GroupBoxConct = New System.Windows.Forms.GroupBox()
        Me.ServerNamLb = New System.Windows.Forms.Label()
        Me.ServerNamTx = New System.Windows.Forms.TextBox()
        Me.RB_TCP = New System.Windows.Forms.RadioButton()
        Me.RB_WindowsAuth = New System.Windows.Forms.RadioButton()
        Me.LoginNamTx = New System.Windows.Forms.TextBox()
        Me.RB_SQLAuth = New System.Windows.Forms.RadioButton()
        Me.UsrPasswordTx = New System.Windows.Forms.TextBox()
        Me.PasswordLB = New System.Windows.Forms.Label()
        Me.LoginNam = New System.Windows.Forms.Label()
        Me.PagCreat = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.BrnchTx = New System.Windows.Forms.TextBox()
        Me.PassWrdTx = New System.Windows.Forms.TextBox()
        Me.UsrNamTx = New System.Windows.Forms.TextBox()
        Me.FilNamTx = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.DeltFil = New System.Windows.Forms.Button()
        Me.OpenFil = New System.Windows.Forms.Button()
        Me.ButCreatDataBas = New System.Windows.Forms.Button()
        Me.PagBackub = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.BrosCopy = New System.Windows.Forms.Button()
        Me.ButCopy = New System.Windows.Forms.Button()
        Me.DirListCopy = New Microsoft.VisualBasic.Compatibility.VB6.DirListBox()
        Me.DriveListCopy = New Microsoft.VisualBasic.Compatibility.VB6.DriveListBox()
        Me.PatchBukbTx = New System.Windows.Forms.TextBox()
        Me.DataBasCopyCb = New System.Windows.Forms.ComboBox()
        Me.PagRestor = New System.Windows.Forms.TabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PatchRestor = New System.Windows.Forms.TextBox()
        Me.FileListRestor = New Microsoft.VisualBasic.Compatibility.VB6.FileListBox()
        Me.ButRestor = New System.Windows.Forms.Button()
        Me.DirListRestor = New Microsoft.VisualBasic.Compatibility.VB6.DirListBox()
        Me.DriveListRestor = New Microsoft.VisualBasic.Compatibility.VB6.DriveListBox()
        Me.DataBasRestorCb = New System.Windows.Forms.ComboBox()
        Me.LastPatch = New System.Windows.Forms.Label()
        Me.BrosRestor = New System.Windows.Forms.Button()
        Me.PagSql = New System.Windows.Forms.TabPage()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.but_run_query = New System.Windows.Forms.Button()
        Me.text_query = New System.Windows.Forms.TextBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Label8 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Me.TabPag.SuspendLayout()
        Me.PagConct.SuspendLayout()
        Me.GroupBoxConct.SuspendLayout()
        Me.PagCreat.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.PagBackub.SuspendLayout()
        Me.PagRestor.SuspendLayout()
        Me.PagSql.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(451, 21)
        Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(106, 25)
        Label8.TabIndex = 122
        Label8.Text = "مســار النســخ"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(453, 398)
        Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(90, 25)
        Label13.TabIndex = 124
        Label13.Text = "مسار النسخة"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(445, 376)
        Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(119, 25)
        Label14.TabIndex = 137
        Label14.Text = "إسترجاع قاعــــدة"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(449, 15)
        Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(106, 25)
        Label11.TabIndex = 129
        Label11.Text = "مســار النســخ"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Sakkal Majalla", 10.0!)
        Label6.Location = New System.Drawing.Point(405, 86)
        Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(103, 25)
        Label6.TabIndex = 141
        Label6.Text = "إســم المستخدم"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Font = New System.Drawing.Font("Sakkal Majalla", 10.0!)
        Label17.Location = New System.Drawing.Point(405, 55)
        Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(56, 25)
        Label17.TabIndex = 140
        Label17.Text = "المستخدم"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Font = New System.Drawing.Font("Sakkal Majalla", 10.0!)
        Label18.Location = New System.Drawing.Point(405, 27)
        Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(126, 25)
        Label18.TabIndex = 139
        Label18.Text = "كلمة مرور السيرفر"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(405, 15)
        Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(100, 25)
        Label19.TabIndex = 135
        Label19.Text = "إسم مــــوقع"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(15, 7)
        Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(109, 25)
        Label20.TabIndex = 143
        Label20.Text = "اســـــم الفرع"
        '
        'TabPag
        '
        Me.TabPag.Controls.Add(Me.PagConct)
        Me.TabPag.Controls.Add(Me.PagCreat)
        Me.TabPag.Controls.Add(Me.PagBackub)
        Me.TabPag.Controls.Add(Me.PagRestor)
        Me.TabPag.Controls.Add(Me.PagSql)
        Me.TabPag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPag.Location = New System.Drawing.Point(0, 0)
        Me.TabPag.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPag.Name = "TabPag"
        Me.TabPag.RightToLeftLayout = True
        Me.TabPag.SelectedIndex = 0
        Me.TabPag.Size = New System.Drawing.Size(555, 511)
        Me.TabPag.TabIndex = 2
        '
        'PagConct
        '
        Me.PagConct.Controls.Add(Me.ButConct)
        Me.PagConct.Controls.Add(Me.GroupBoxConct)
        Me.PagConct.Location = New System.Drawing.Point(4, 34)
        Me.PagConct.Margin = New System.Windows.Forms.Padding(4)
        Me.PagConct.Name = "PagConct"
        Me.PagConct.Padding = New System.Windows.Forms.Padding(4)
        Me.PagConct.Size = New System.Drawing.Size(547, 473)
        Me.PagConct.TabIndex = 2
        Me.PagConct.Text = "الاتصــال"
        Me.PagConct.UseVisualStyleBackColor = True
        '
        'ButConct
        '
        Me.ButConct.BackColor = NavBCol
        Me.ButConct.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButConct.Font = New System.Drawing.Font("Sakkal Majalla", 12.0!, System.Drawing.FontStyle.Bold)
        Me.ButConct.ForeColor = NavFCol
        Me.ButConct.Location = New System.Drawing.Point(170, 339)
        Me.ButConct.Margin = New System.Windows.Forms.Padding(4)
        Me.ButConct.Name = "ButConct"
        Me.ButConct.Size = New System.Drawing.Size(257, 35)
        Me.ButConct.TabIndex = 8
        Me.ButConct.Text = "اتصـــال بالسيرفر"
        Me.ButConct.UseVisualStyleBackColor = False
        '
        'GroupBoxConct
        '
        Me.GroupBoxConct.Controls.Add(Me.ServerNamLb)
        Me.GroupBoxConct.Controls.Add(Me.ServerNamTx)
        Me.GroupBoxConct.Controls.Add(Me.RB_TCP)
        Me.GroupBoxConct.Controls.Add(Me.RB_WindowsAuth)
        Me.GroupBoxConct.Controls.Add(Me.LoginNamTx)
        Me.GroupBoxConct.Controls.Add(Me.RB_SQLAuth)
        Me.GroupBoxConct.Controls.Add(Me.UsrPasswordTx)
        Me.GroupBoxConct.Controls.Add(Me.PasswordLB)
        Me.GroupBoxConct.Controls.Add(Me.LoginNam)
        Me.GroupBoxConct.Location = New System.Drawing.Point(13, 13)
        Me.GroupBoxConct.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBoxConct.Name = "GroupBoxConct"
        Me.GroupBoxConct.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBoxConct.Size = New System.Drawing.Size(525, 318)
        Me.GroupBoxConct.TabIndex = 1
        Me.GroupBoxConct.TabStop = False
        Me.GroupBoxConct.Text = "معلومات الاتصال"
        '
        'ServerNamLb
        '
        Me.ServerNamLb.AutoSize = True
        Me.ServerNamLb.Location = New System.Drawing.Point(5, 67)
        Me.ServerNamLb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ServerNamLb.Name = "ServerNamLb"
        Me.ServerNamLb.Size = New System.Drawing.Size(126, 25)
        Me.ServerNamLb.TabIndex = 146
        Me.ServerNamLb.Text = "اسم السيرفر"
        '
        'ServerNamTx
        '
        Me.ServerNamTx.BackColor = System.Drawing.Color.White
        Me.ServerNamTx.Location = New System.Drawing.Point(102, 63)
        Me.ServerNamTx.Margin = New System.Windows.Forms.Padding(4)
        Me.ServerNamTx.MaxLength = 1000
        Me.ServerNamTx.Name = "ServerNamTx"
        Me.ServerNamTx.Size = New System.Drawing.Size(411, 31)
        Me.ServerNamTx.TabIndex = 2
        Me.ServerNamTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RB_TCP
        '
        Me.RB_TCP.AutoSize = True
        Me.RB_TCP.Location = New System.Drawing.Point(102, 178)
        Me.RB_TCP.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_TCP.Name = "RB_TCP"
        Me.RB_TCP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RB_TCP.Size = New System.Drawing.Size(98, 29)
        Me.RB_TCP.TabIndex = 5
        Me.RB_TCP.Text = "TP/IP"
        Me.RB_TCP.UseVisualStyleBackColor = True
        '
        'RB_WindowsAuth
        '
        Me.RB_WindowsAuth.AutoSize = True
        Me.RB_WindowsAuth.Checked = True
        Me.RB_WindowsAuth.Location = New System.Drawing.Point(102, 106)
        Me.RB_WindowsAuth.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_WindowsAuth.Name = "RB_WindowsAuth"
        Me.RB_WindowsAuth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RB_WindowsAuth.Size = New System.Drawing.Size(242, 29)
        Me.RB_WindowsAuth.TabIndex = 3
        Me.RB_WindowsAuth.TabStop = True
        Me.RB_WindowsAuth.Text = "فتح الاتصال السيرفر"
        Me.RB_WindowsAuth.UseVisualStyleBackColor = True
        '
        'LoginNamTx
        '
        Me.LoginNamTx.BackColor = System.Drawing.Color.White
        Me.LoginNamTx.Enabled = False
        Me.LoginNamTx.Location = New System.Drawing.Point(102, 238)
        Me.LoginNamTx.Margin = New System.Windows.Forms.Padding(4)
        Me.LoginNamTx.MaxLength = 50
        Me.LoginNamTx.Name = "LoginNamTx"
        Me.LoginNamTx.Size = New System.Drawing.Size(411, 31)
        Me.LoginNamTx.TabIndex = 6
        Me.LoginNamTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RB_SQLAuth
        '
        Me.RB_SQLAuth.AutoSize = True
        Me.RB_SQLAuth.Location = New System.Drawing.Point(102, 142)
        Me.RB_SQLAuth.Margin = New System.Windows.Forms.Padding(4)
        Me.RB_SQLAuth.Name = "RB_SQLAuth"
        Me.RB_SQLAuth.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RB_SQLAuth.Size = New System.Drawing.Size(264, 29)
        Me.RB_SQLAuth.TabIndex = 4
        Me.RB_SQLAuth.Text = "فتح اتصال SQL Server"
        Me.RB_SQLAuth.UseVisualStyleBackColor = True
        '
        'UsrPasswordTx
        '
        Me.UsrPasswordTx.BackColor = System.Drawing.Color.White
        Me.UsrPasswordTx.Enabled = False
        Me.UsrPasswordTx.Location = New System.Drawing.Point(102, 274)
        Me.UsrPasswordTx.Margin = New System.Windows.Forms.Padding(4)
        Me.UsrPasswordTx.MaxLength = 50
        Me.UsrPasswordTx.Name = "UsrPasswordTx"
        Me.UsrPasswordTx.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.UsrPasswordTx.Size = New System.Drawing.Size(411, 31)
        Me.UsrPasswordTx.TabIndex = 7
        Me.UsrPasswordTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PasswordLB
        '
        Me.PasswordLB.AutoSize = True
        Me.PasswordLB.Enabled = False
        Me.PasswordLB.Location = New System.Drawing.Point(17, 278)
        Me.PasswordLB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.PasswordLB.Name = "PasswordLB"
        Me.PasswordLB.Size = New System.Drawing.Size(98, 25)
        Me.PasswordLB.TabIndex = 144
        Me.PasswordLB.Text = "كــلمة المرور"
        '
        'LoginNam
        '
        Me.LoginNam.AutoSize = True
        Me.LoginNam.Enabled = False
        Me.LoginNam.Location = New System.Drawing.Point(14, 242)
        Me.LoginNam.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LoginNam.Name = "LoginNam"
        Me.LoginNam.Size = New System.Drawing.Size(116, 25)
        Me.LoginNam.TabIndex = 143
        Me.LoginNam.Text = "إســم الدخــول"
        '
        'PagCreat
        '
        Me.PagCreat.Controls.Add(Me.Panel1)
        Me.PagCreat.Controls.Add(Me.Panel2)
        Me.PagCreat.Controls.Add(Me.GroupBox2)
        Me.PagCreat.Controls.Add(Me.DeltFil)
        Me.PagCreat.Controls.Add(Me.OpenFil)
        Me.PagCreat.Controls.Add(Me.ButCreatDataBas)
        Me.PagCreat.Location = New System.Drawing.Point(4, 34)
        Me.PagCreat.Margin = New System.Windows.Forms.Padding(4)
        Me.PagCreat.Name = "PagCreat"
        Me.PagCreat.Padding = New System.Windows.Forms.Padding(4)
        Me.PagCreat.Size = New System.Drawing.Size(547, 473)
        Me.PagCreat.TabIndex = 3
        Me.PagCreat.Text = "إنشاء قاعدة"
        Me.PagCreat.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.FilNamTx)
        Me.Panel1.Controls.Add(Label19)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(4, 239)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(539, 161)
        Me.Panel1.TabIndex = 3
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.BrnchTx)
        Me.GroupBox1.Controls.Add(Me.PassWrdTx)
        Me.GroupBox1.Controls.Add(Me.UsrNamTx)
        Me.GroupBox1.Controls.Add(Label18)
        Me.GroupBox1.Controls.Add(Label17)
        Me.GroupBox1.Controls.Add(Label6)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(0, 45)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(539, 116)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "معلومات المرور التلقائية"
        '
        'BrnchTx
        '
        Me.BrnchTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BrnchTx.Enabled = False
        Me.BrnchTx.Font = New System.Drawing.Font("Sakkal Majalla", 10.0!)
        Me.BrnchTx.Location = New System.Drawing.Point(15, 51)
        Me.BrnchTx.Margin = New System.Windows.Forms.Padding(4)
        Me.BrnchTx.MaxLength = 9
        Me.BrnchTx.Name = "BrnchTx"
        Me.BrnchTx.Size = New System.Drawing.Size(385, 31)
        Me.BrnchTx.TabIndex = 7
        Me.BrnchTx.Text = "evvovia"
        Me.BrnchTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PassWrdTx
        '
        Me.PassWrdTx.BackColor = System.Drawing.Color.White
        Me.PassWrdTx.Enabled = False
        Me.PassWrdTx.Font = New System.Drawing.Font("Sakkal Majalla", 10.0!)
        Me.PassWrdTx.Location = New System.Drawing.Point(15, 81)
        Me.PassWrdTx.Margin = New System.Windows.Forms.Padding(4)
        Me.PassWrdTx.MaxLength = 25
        Me.PassWrdTx.Name = "PassWrdTx"
        Me.PassWrdTx.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PassWrdTx.Size = New System.Drawing.Size(385, 31)
        Me.PassWrdTx.TabIndex = 8
        Me.PassWrdTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UsrNamTx
        '
        Me.UsrNamTx.BackColor = WinBCol
        Me.UsrNamTx.Enabled = False
        Me.UsrNamTx.Font = New System.Drawing.Font("Sakkal Majalla", 10.0!, System.Drawing.FontStyle.Bold)
        Me.UsrNamTx.Location = New System.Drawing.Point(15, 21)
        Me.UsrNamTx.Margin = New System.Windows.Forms.Padding(4)
        Me.UsrNamTx.MaxLength = 25
        Me.UsrNamTx.Name = "UsrNamTx"
        Me.UsrNamTx.Size = New System.Drawing.Size(385, 31)
        Me.UsrNamTx.TabIndex = 6
        Me.UsrNamTx.Text = "; sa"
        Me.UsrNamTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FilNamTx
        '
        Me.FilNamTx.BackColor = System.Drawing.Color.White
        Me.FilNamTx.Location = New System.Drawing.Point(15, 11)
        Me.FilNamTx.Margin = New System.Windows.Forms.Padding(4)
        Me.FilNamTx.MaxLength = 25
        Me.FilNamTx.Name = "FilNamTx"
        Me.FilNamTx.Size = New System.Drawing.Size(385, 31)
        Me.FilNamTx.TabIndex = 4
        Me.FilNamTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(3, 428)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(586, 2)
        Me.Panel2.TabIndex = 12
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ListBox1)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(539, 235)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "القواعد"
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = WinBCol
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 25
        Me.ListBox1.Location = New System.Drawing.Point(4, 28)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(531, 203)
        Me.ListBox1.TabIndex = 2
        '
        'DeltFil
        '
        Me.DeltFil.BackColor = NavBCol
        Me.DeltFil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeltFil.Font = New System.Drawing.Font("Sakkal Majalla", 10.0!, System.Drawing.FontStyle.Bold)
        Me.DeltFil.ForeColor = NavFCol
        Me.DeltFil.Location = New System.Drawing.Point(36, 435)
        Me.DeltFil.Margin = New System.Windows.Forms.Padding(4)
        Me.DeltFil.Name = "DeltFil"
        Me.DeltFil.Size = New System.Drawing.Size(125, 39)
        Me.DeltFil.TabIndex = 11
        Me.DeltFil.Text = "حذف"
        Me.DeltFil.UseVisualStyleBackColor = False
        '
        'OpenFil
        '
        Me.OpenFil.BackColor = NavBCol
        Me.OpenFil.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpenFil.Font = New System.Drawing.Font("Sakkal Majalla", 10.0!, System.Drawing.FontStyle.Bold)
        Me.OpenFil.ForeColor = NavFCol
        Me.OpenFil.Location = New System.Drawing.Point(169, 435)
        Me.OpenFil.Margin = New System.Windows.Forms.Padding(4)
        Me.OpenFil.Name = "OpenFil"
        Me.OpenFil.Size = New System.Drawing.Size(125, 39)
        Me.OpenFil.TabIndex = 10
        Me.OpenFil.Text = "فتح موقع"
        Me.OpenFil.UseVisualStyleBackColor = False
        '
        'ButCreatDataBas
        '
        Me.ButCreatDataBas.BackColor = NavBCol
        Me.ButCreatDataBas.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButCreatDataBas.Font = New System.Drawing.Font("Sakkal Majalla", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButCreatDataBas.ForeColor = NavFCol
        Me.ButCreatDataBas.Location = New System.Drawing.Point(343, 435)
        Me.ButCreatDataBas.Margin = New System.Windows.Forms.Padding(4)
        Me.ButCreatDataBas.Name = "ButCreatDataBas"
        Me.ButCreatDataBas.Size = New System.Drawing.Size(167, 39)
        Me.ButCreatDataBas.TabIndex = 9
        Me.ButCreatDataBas.Text = "أنشاء قاعدة"
        Me.ButCreatDataBas.UseVisualStyleBackColor = False
        '
        'PagBackub
        '
        Me.PagBackub.Controls.Add(Me.Panel3)
        Me.PagBackub.Controls.Add(Me.BrosCopy)
        Me.PagBackub.Controls.Add(Me.ButCopy)
        Me.PagBackub.Controls.Add(Me.DirListCopy)
        Me.PagBackub.Controls.Add(Me.DriveListCopy)
        Me.PagBackub.Controls.Add(Me.PatchBukbTx)
        Me.PagBackub.Controls.Add(Label13)
        Me.PagBackub.Controls.Add(Label8)
        Me.PagBackub.Controls.Add(Me.DataBasCopyCb)
        Me.PagBackub.Location = New System.Drawing.Point(4, 34)
        Me.PagBackub.Margin = New System.Windows.Forms.Padding(4)
        Me.PagBackub.Name = "PagBackub"
        Me.PagBackub.Padding = New System.Windows.Forms.Padding(4)
        Me.PagBackub.Size = New System.Drawing.Size(547, 473)
        Me.PagBackub.TabIndex = 0
        Me.PagBackub.Text = "النسخ الإحتياطى"
        Me.PagBackub.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(3, 428)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(540, 2)
        Me.Panel3.TabIndex = 125
        '
        'BrosCopy
        '
        Me.BrosCopy.BackColor = NavBCol
        Me.BrosCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BrosCopy.Font = New System.Drawing.Font("Mangal", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BrosCopy.ForeColor = NavFCol
        Me.BrosCopy.Image = Global.ZenmeRix.My.Resources.Resources.Bros
        Me.BrosCopy.Location = New System.Drawing.Point(7, 392)
        Me.BrosCopy.Margin = New System.Windows.Forms.Padding(4)
        Me.BrosCopy.Name = "BrosCopy"
        Me.BrosCopy.Size = New System.Drawing.Size(29, 29)
        Me.BrosCopy.TabIndex = 5
        Me.BrosCopy.UseVisualStyleBackColor = False
        '
        'ButCopy
        '
        Me.ButCopy.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButCopy.BackColor = NavBCol
        Me.ButCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButCopy.Font = New System.Drawing.Font("Sakkal Majalla", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButCopy.ForeColor = NavFCol
        Me.ButCopy.Location = New System.Drawing.Point(165, 435)
        Me.ButCopy.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.ButCopy.Name = "ButCopy"
        Me.ButCopy.Size = New System.Drawing.Size(185, 42)
        Me.ButCopy.TabIndex = 6
        Me.ButCopy.Text = "أخذ نسخة إحتياطية"
        Me.ButCopy.UseVisualStyleBackColor = False
        '
        'DirListCopy
        '
        Me.DirListCopy.BackColor = WinBCol
        Me.DirListCopy.FormattingEnabled = True
        Me.DirListCopy.IntegralHeight = False
        Me.DirListCopy.Location = New System.Drawing.Point(9, 93)
        Me.DirListCopy.Margin = New System.Windows.Forms.Padding(4)
        Me.DirListCopy.Name = "DirListCopy"
        Me.DirListCopy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DirListCopy.Size = New System.Drawing.Size(435, 294)
        Me.DirListCopy.TabIndex = 3
        '
        'DriveListCopy
        '
        Me.DriveListCopy.BackColor = NavBCol
        Me.DriveListCopy.ForeColor = NavFCol
        Me.DriveListCopy.FormattingEnabled = True
        Me.DriveListCopy.Location = New System.Drawing.Point(9, 63)
        Me.DriveListCopy.Margin = New System.Windows.Forms.Padding(4)
        Me.DriveListCopy.Name = "DriveListCopy"
        Me.DriveListCopy.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DriveListCopy.Size = New System.Drawing.Size(435, 32)
        Me.DriveListCopy.TabIndex = 2
        '
        'PatchBukbTx
        '
        Me.PatchBukbTx.BackColor = System.Drawing.Color.White
        Me.PatchBukbTx.Location = New System.Drawing.Point(38, 394)
        Me.PatchBukbTx.Margin = New System.Windows.Forms.Padding(4)
        Me.PatchBukbTx.MaxLength = 1000
        Me.PatchBukbTx.Name = "PatchBukbTx"
        Me.PatchBukbTx.ReadOnly = True
        Me.PatchBukbTx.Size = New System.Drawing.Size(407, 31)
        Me.PatchBukbTx.TabIndex = 4
        Me.PatchBukbTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DataBasCopyCb
        '
        Me.DataBasCopyCb.BackColor = WinBCol
        Me.DataBasCopyCb.DisplayMember = "0"
        Me.DataBasCopyCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataBasCopyCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DataBasCopyCb.FormattingEnabled = True
        Me.DataBasCopyCb.Location = New System.Drawing.Point(9, 16)
        Me.DataBasCopyCb.Margin = New System.Windows.Forms.Padding(4)
        Me.DataBasCopyCb.Name = "DataBasCopyCb"
        Me.DataBasCopyCb.Size = New System.Drawing.Size(435, 33)
        Me.DataBasCopyCb.TabIndex = 1
        Me.DataBasCopyCb.ValueMember = "0"
        '
        'PagRestor
        '
        Me.PagRestor.Controls.Add(Me.Panel4)
        Me.PagRestor.Controls.Add(Me.PatchRestor)
        Me.PagRestor.Controls.Add(Label14)
        Me.PagRestor.Controls.Add(Me.FileListRestor)
        Me.PagRestor.Controls.Add(Me.ButRestor)
        Me.PagRestor.Controls.Add(Me.DirListRestor)
        Me.PagRestor.Controls.Add(Me.DriveListRestor)
        Me.PagRestor.Controls.Add(Label11)
        Me.PagRestor.Controls.Add(Me.DataBasRestorCb)
        Me.PagRestor.Controls.Add(Me.LastPatch)
        Me.PagRestor.Controls.Add(Me.BrosRestor)
        Me.PagRestor.Location = New System.Drawing.Point(4, 34)
        Me.PagRestor.Margin = New System.Windows.Forms.Padding(4)
        Me.PagRestor.Name = "PagRestor"
        Me.PagRestor.Padding = New System.Windows.Forms.Padding(4)
        Me.PagRestor.Size = New System.Drawing.Size(547, 473)
        Me.PagRestor.TabIndex = 1
        Me.PagRestor.Text = "الاستعادة"
        Me.PagRestor.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Location = New System.Drawing.Point(3, 431)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(540, 2)
        Me.Panel4.TabIndex = 140
        '
        'PatchRestor
        '
        Me.PatchRestor.BackColor = System.Drawing.Color.White
        Me.PatchRestor.Location = New System.Drawing.Point(36, 372)
        Me.PatchRestor.Margin = New System.Windows.Forms.Padding(4)
        Me.PatchRestor.MaxLength = 1000
        Me.PatchRestor.Name = "PatchRestor"
        Me.PatchRestor.ReadOnly = True
        Me.PatchRestor.Size = New System.Drawing.Size(405, 31)
        Me.PatchRestor.TabIndex = 5
        Me.PatchRestor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FileListRestor
        '
        Me.FileListRestor.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FileListRestor.FormattingEnabled = True
        Me.FileListRestor.Location = New System.Drawing.Point(306, 73)
        Me.FileListRestor.Margin = New System.Windows.Forms.Padding(4)
        Me.FileListRestor.Name = "FileListRestor"
        Me.FileListRestor.Pattern = "*.bak"
        Me.FileListRestor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FileListRestor.Size = New System.Drawing.Size(232, 279)
        Me.FileListRestor.TabIndex = 4
        '
        'ButRestor
        '
        Me.ButRestor.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButRestor.BackColor = NavBCol
        Me.ButRestor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButRestor.Font = New System.Drawing.Font("Sakkal Majalla", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButRestor.ForeColor = NavFCol
        Me.ButRestor.Location = New System.Drawing.Point(180, 435)
        Me.ButRestor.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.ButRestor.Name = "ButRestor"
        Me.ButRestor.Size = New System.Drawing.Size(191, 42)
        Me.ButRestor.TabIndex = 7
        Me.ButRestor.Text = "استعادة إحتياطي"
        Me.ButRestor.UseVisualStyleBackColor = False
        '
        'DirListRestor
        '
        Me.DirListRestor.BackColor = WinBCol
        Me.DirListRestor.FormattingEnabled = True
        Me.DirListRestor.IntegralHeight = False
        Me.DirListRestor.Location = New System.Drawing.Point(6, 72)
        Me.DirListRestor.Margin = New System.Windows.Forms.Padding(4)
        Me.DirListRestor.Name = "DirListRestor"
        Me.DirListRestor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DirListRestor.Size = New System.Drawing.Size(295, 293)
        Me.DirListRestor.TabIndex = 3
        '
        'DriveListRestor
        '
        Me.DriveListRestor.BackColor = NavBCol
        Me.DriveListRestor.ForeColor = NavFCol
        Me.DriveListRestor.FormattingEnabled = True
        Me.DriveListRestor.Location = New System.Drawing.Point(6, 43)
        Me.DriveListRestor.Margin = New System.Windows.Forms.Padding(4)
        Me.DriveListRestor.Name = "DriveListRestor"
        Me.DriveListRestor.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DriveListRestor.Size = New System.Drawing.Size(532, 32)
        Me.DriveListRestor.TabIndex = 2
        '
        'DataBasRestorCb
        '
        Me.DataBasRestorCb.BackColor = WinBCol
        Me.DataBasRestorCb.DisplayMember = "0"
        Me.DataBasRestorCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DataBasRestorCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.DataBasRestorCb.FormattingEnabled = True
        Me.DataBasRestorCb.Location = New System.Drawing.Point(6, 10)
        Me.DataBasRestorCb.Margin = New System.Windows.Forms.Padding(4)
        Me.DataBasRestorCb.Name = "DataBasRestorCb"
        Me.DataBasRestorCb.Size = New System.Drawing.Size(435, 33)
        Me.DataBasRestorCb.TabIndex = 1
        Me.DataBasRestorCb.ValueMember = "0"
        '
        'LastPatch
        '
        Me.LastPatch.AutoSize = True
        Me.LastPatch.Location = New System.Drawing.Point(36, 402)
        Me.LastPatch.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LastPatch.Name = "LastPatch"
        Me.LastPatch.Size = New System.Drawing.Size(27, 25)
        Me.LastPatch.TabIndex = 139
        Me.LastPatch.Text = "..."
        '
        'BrosRestor
        '
        Me.BrosRestor.BackColor = NavBCol
        Me.BrosRestor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BrosRestor.Font = New System.Drawing.Font("Mangal", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BrosRestor.ForeColor = NavFCol
        Me.BrosRestor.Image = Global.ZenmeRix.My.Resources.Resources.Bros
        Me.BrosRestor.Location = New System.Drawing.Point(6, 370)
        Me.BrosRestor.Margin = New System.Windows.Forms.Padding(4)
        Me.BrosRestor.Name = "BrosRestor"
        Me.BrosRestor.Size = New System.Drawing.Size(29, 29)
        Me.BrosRestor.TabIndex = 6
        Me.BrosRestor.UseVisualStyleBackColor = False
        '
        'PagSql
        '
        Me.PagSql.Controls.Add(Label20)
        Me.PagSql.Controls.Add(Me.Panel5)
        Me.PagSql.Controls.Add(Me.but_run_query)
        Me.PagSql.Controls.Add(Me.text_query)
        Me.PagSql.Location = New System.Drawing.Point(4, 34)
        Me.PagSql.Margin = New System.Windows.Forms.Padding(4)
        Me.PagSql.Name = "PagSql"
        Me.PagSql.Size = New System.Drawing.Size(547, 473)
        Me.PagSql.TabIndex = 4
        Me.PagSql.Text = "أوامر SQL"
        Me.PagSql.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Location = New System.Drawing.Point(6, 429)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(540, 2)
        Me.Panel5.TabIndex = 142
        '
        'but_run_query
        '
        Me.but_run_query.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.but_run_query.BackColor = NavBCol
        Me.but_run_query.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.but_run_query.Font = New System.Drawing.Font("Sakkal Majalla", 10.0!, System.Drawing.FontStyle.Bold)
        Me.but_run_query.ForeColor = NavFCol
        Me.but_run_query.Location = New System.Drawing.Point(173, 434)
        Me.but_run_query.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.but_run_query.Name = "but_run_query"
        Me.but_run_query.Size = New System.Drawing.Size(191, 42)
        Me.but_run_query.TabIndex = 141
        Me.but_run_query.Text = "تنفيذ"
        Me.but_run_query.UseVisualStyleBackColor = False
        '
        'text_query
        '
        Me.text_query.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.text_query.ForeColor = System.Drawing.Color.Red
        Me.text_query.Location = New System.Drawing.Point(11, 33)
        Me.text_query.Margin = New System.Windows.Forms.Padding(4)
        Me.text_query.Multiline = True
        Me.text_query.Name = "text_query"
        Me.text_query.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.text_query.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.text_query.Size = New System.Drawing.Size(527, 388)
        Me.text_query.TabIndex = 0
        '
        'FileMang
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(555, 511)
        Me.Controls.Add(Me.TabPag)
        Me.Font = New System.Drawing.Font("Sakkal Majalla", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FileMang"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "إدارة الملفات"
        Me.TabPag.ResumeLayout(False)
        Me.PagConct.ResumeLayout(False)
        Me.GroupBoxConct.ResumeLayout(False)
        Me.GroupBoxConct.PerformLayout()
        Me.PagCreat.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.PagBackub.ResumeLayout(False)
        Me.PagBackub.PerformLayout()
        Me.PagRestor.ResumeLayout(False)
        Me.PagRestor.PerformLayout()
        Me.PagSql.ResumeLayout(False)
        Me.PagSql.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabPag As TabControl
    Friend WithEvents PagBackub As TabPage
    Friend WithEvents PagRestor As TabPage
    Friend WithEvents DataBasCopyCb As ComboBox
    Friend WithEvents PatchBukbTx As TextBox
    Friend WithEvents DirListCopy As Microsoft.VisualBasic.Compatibility.VB6.DirListBox
    Friend WithEvents DriveListCopy As Microsoft.VisualBasic.Compatibility.VB6.DriveListBox
    Friend WithEvents ButCopy As Button
    Friend WithEvents PagConct As TabPage
    Friend WithEvents ButConct As Button
    Friend WithEvents ServerNamTx As TextBox
    Friend WithEvents LoginNamTx As TextBox
    Friend WithEvents UsrPasswordTx As TextBox
    Friend WithEvents ButRestor As Button
    Friend WithEvents DirListRestor As Microsoft.VisualBasic.Compatibility.VB6.DirListBox
    Friend WithEvents DriveListRestor As Microsoft.VisualBasic.Compatibility.VB6.DriveListBox
    Friend WithEvents FileListRestor As Microsoft.VisualBasic.Compatibility.VB6.FileListBox
    Friend WithEvents PatchRestor As TextBox
    Friend WithEvents DataBasRestorCb As ComboBox
    Friend WithEvents RB_SQLAuth As RadioButton
    Friend WithEvents RB_WindowsAuth As RadioButton
    Friend WithEvents PagCreat As TabPage
    Friend WithEvents Panel1 As Panel
    Friend WithEvents BrnchTx As TextBox
    Friend WithEvents UsrNamTx As TextBox
    Friend WithEvents PassWrdTx As TextBox
    Friend WithEvents FilNamTx As TextBox
    Friend WithEvents ButCreatDataBas As Button
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents PasswordLB As Label
    Friend WithEvents LoginNam As Label
    Friend WithEvents DeltFil As Button
    Friend WithEvents OpenFil As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents RB_TCP As RadioButton
    Friend WithEvents ServerNamLb As Label
    Friend WithEvents BrosCopy As Button
    Friend WithEvents BrosRestor As Button
    Friend WithEvents LastPatch As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBoxConct As GroupBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Timer2 As Timer
    Friend WithEvents PagSql As TabPage
    Friend WithEvents Panel5 As Panel
    Friend WithEvents but_run_query As Button
    Friend WithEvents text_query As TextBox
End Class
