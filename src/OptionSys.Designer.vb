Partial Class OptionSys
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New ComponentModel.Container()
        Dim ComNamALab As Label
        Dim DofatLab As Label
        Dim MaxHourLab As Label
        Dim CommissLab As Label
        Dim DatFormatLab As Label
        Dim BuckpLab As Label
        Dim PirodLab As Label
        Dim MalkSandLab As Label
        Dim DataComLab As Label
        Dim MaxRepoLab As Label
        Dim MaxSandLab As Label
        Me.MobilLabel = New Label()
        Me.BoxLabel1 = New Label()
        Me.AdresLabel = New Label()
        Me.PBoxLabel = New Label()
        Me.HomTelLabel = New Label()
        Me.Cancel_Button = New Button()
        Me.TableLayoutPanel2 = New TableLayoutPanel()
        Me.TabControl1 = New TabControl()
        Me.TabPage1 = New TabPage()
        Me.QR_Sa = New CheckBox()
        Me.QR_lb = New Label()
        Me.QR_Img = New PictureBox()
        Me.GroupBox8 = New GroupBox()
        Me.delet_footer = New Button()
        Me.uplod_footer = New Button()
        Me.footer_img = New PictureBox()
        Me.GroupBox1 = New GroupBox()
        Me.delet_header = New Button()
        Me.uplod_header = New Button()
        Me.header_img = New PictureBox()
        Me.BoxTx = New TextBox()
        Me.IddB1BindingSource = New BindingSource(Me.components)
        Me.ZenmeRixDataSet = New ZenmeRixDataSet()
        Me.PBoxTx = New TextBox()
        Me.QR_Tx = New TextBox()
        Me.AdresTx = New TextBox()
        Me.MobilTx = New TextBox()
        Me.Tel1Tx = New TextBox()
        Me.ComNamAlb = New Label()
        Me.ComNamATx = New TextBox()
        Me.IDTx = New TextBox()
        Me.Label17 = New Label()
        Me.TabPage2 = New TabPage()
        Me.SecWaTx = New NumericUpDown()
        Me.GroupBox2 = New GroupBox()
        Me.DofatInt = New NumericUpDown()
        Me.AkodEndInt = New NumericUpDown()
        Me.DofatCB = New CheckBox()
        Me.AkodEndCB = New CheckBox()
        Me.TaxTx = New NumericUpDown()
        Me.Panel5 = New Panel()
        Me.DatFormatCB = New ComboBox()
        Me.RadioButton2 = New RadioButton()
        Me.HigryRB = New RadioButton()
        Me.Panel3 = New Panel()
        Me.UpdateAppCB = New CheckBox()
        Me.path_album = New TextBox()
        Me.bros_album = New Button()
        Me.Response_no = New CheckBox()
        Me.PatchSound = New TextBox()
        Me.BrosSound = New Button()
        Me.SoundCB = New CheckBox()
        Me.Comssion = New CheckBox()
        Me.Panel1 = New Panel()
        Me.Label23 = New Label()
        Me.Currency2 = New TextBox()
        Me.NumM = New NumericUpDown()
        Me.CodD = New TextBox()
        Me.Label24 = New Label()
        Me.Currency1 = New TextBox()
        Me.MySubCb = New CheckBox()
        Me.CurCbox = New ComboBox()
        Me.GroupBox4 = New GroupBox()
        Me.PirodCopy = New NumericUpDown()
        Me.PatchBukbTx = New TextBox()
        Me.BuckpCB = New CheckBox()
        Me.BrosCopy = New Button()
        Me.GroupBox3 = New GroupBox()
        Me.MalkSandCB = New CheckBox()
        Me.DataComCB = New CheckBox()
        Me.TabPage3 = New TabPage()
        Me.GroupBox7 = New GroupBox()
        Me.Label22 = New Label()
        Me.PrintReportCB = New ComboBox()
        Me.ButPrinterReports = New Button()
        Me.GroupBox6 = New GroupBox()
        Me.Label19 = New Label()
        Me.PrintSandCB = New ComboBox()
        Me.SandRolerCB = New CheckBox()
        Me.ButPrinterSand = New Button()
        Me.GroupBox9 = New GroupBox()
        Me.Label4 = New Label()
        Me.Label3 = New Label()
        Me.EsalNoteTx = New TextBox()
        Me.EsalTitlTx = New TextBox()
        Me.GroupBox5 = New GroupBox()
        Me.Label14 = New Label()
        Me.PrintAkodCB = New ComboBox()
        Me.AkodRolerCB = New CheckBox()
        Me.ButPrinterAkod = New Button()
        Me.Panel2 = New Panel()
        Me.Label2 = New Label()
        Me.PrintDocument1 = New Printing.PrintDocument()
        Me.AskClose = New CheckBox()
        Me.Panel6 = New Panel()
        Me.ButSavClos = New Button()
        Me.OleDbDeleteCommand1 = New OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New OleDb.OleDbCommand()
        Me.OleDbSelectCommand1 = New OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New OleDb.OleDbCommand()
        Me.OleDbDataAdapter1 = New OleDb.OleDbDataAdapter()
        Me.ToolTip1 = New ToolTip(Me.components)
        Me.Label7 = New Label()
        Me.Tel2Tx = New TextBox()
        ComNamALab = New Label()
        DofatLab = New Label()
        MaxHourLab = New Label()
        CommissLab = New Label()
        DatFormatLab = New Label()
        BuckpLab = New Label()
        PirodLab = New Label()
        MalkSandLab = New Label()
        DataComLab = New Label()
        MaxRepoLab = New Label()
        MaxSandLab = New Label()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.QR_Img, ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.footer_img, ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.header_img, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IddB1BindingSource, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDataSet, ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.SecWaTx, ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DofatInt, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AkodEndInt, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxTx, ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.NumM, ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PirodCopy, ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComNamALab
        '
        ComNamALab.AutoSize = True
        ComNamALab.Location = New Point(472, 25)
        ComNamALab.Name = "ComNamALab"
        ComNamALab.Size = New Size(34, 19)
        ComNamALab.TabIndex = 144
        ComNamALab.Text = "اسم"
        '
        'DofatLab
        '
        DofatLab.AutoSize = True
        DofatLab.Location = New Point(7, 24)
        DofatLab.Name = "DofatLab"
        DofatLab.Size = New Size(34, 19)
        DofatLab.TabIndex = 147
        DofatLab.Text = "اسم"
        '
        'MaxHourLab
        '
        MaxHourLab.AutoSize = True
        MaxHourLab.Location = New Point(720, 8)
        MaxHourLab.Name = "MaxHourLab"
        MaxHourLab.Size = New Size(114, 19)
        MaxHourLab.TabIndex = 147
        MaxHourLab.Text = "اسم ملف الصوت"
        '
        'CommissLab
        '
        CommissLab.AutoSize = True
        CommissLab.Location = New Point(730, 7)
        CommissLab.Name = "CommissLab"
        CommissLab.Size = New Size(84, 19)
        CommissLab.TabIndex = 148
        CommissLab.Text = "عمولة المكتب"
        '
        'DatFormatLab
        '
        DatFormatLab.AutoSize = True
        DatFormatLab.Location = New Point(413, 7)
        DatFormatLab.Name = "DatFormatLab"
        DatFormatLab.Size = New Size(93, 19)
        DatFormatLab.TabIndex = 151
        DatFormatLab.Text = "شكل التاريخ "
        '
        'BuckpLab
        '
        BuckpLab.AutoSize = True
        BuckpLab.Location = New Point(475, 30)
        BuckpLab.Name = "BuckpLab"
        BuckpLab.Size = New Size(34, 19)
        BuckpLab.TabIndex = 152
        BuckpLab.Text = "اسم"
        '
        'PirodLab
        '
        PirodLab.AutoSize = True
        PirodLab.Location = New Point(675, 42)
        PirodLab.Name = "PirodLab"
        PirodLab.Size = New Size(126, 19)
        PirodLab.TabIndex = 152
        PirodLab.Text = " تكرار النسخ الاحتياطي "
        '
        'MalkSandLab
        '
        MalkSandLab.AutoSize = True
        MalkSandLab.Location = New Point(17, 118)
        MalkSandLab.Name = "MalkSandLab"
        MalkSandLab.Size = New Size(21, 19)
        MalkSandLab.TabIndex = 147
        MalkSandLab.Text = "اسم"
        '
        'DataComLab
        '
        DataComLab.AutoSize = True
        DataComLab.Location = New Point(129, 119)
        DataComLab.Name = "DataComLab"
        DataComLab.Size = New Size(175, 19)
        DataComLab.TabIndex = 152
        DataComLab.Text = "ظهور شريط معلومات المكتب"
        '
        'MaxRepoLab
        '
        MaxRepoLab.AutoSize = True
        MaxRepoLab.Location = New Point(14, 174)
        MaxRepoLab.Name = "MaxRepoLab"
        MaxRepoLab.Size = New Size(34, 19)
        MaxRepoLab.TabIndex = 175
        MaxRepoLab.Text = "اسم"
        MaxRepoLab.UseMnemonic = False
        '
        'MaxSandLab
        '
        MaxSandLab.Location = New Point(113, 173)
        MaxSandLab.Name = "MaxSandLab"
        MaxSandLab.Size = New Size(192, 19)
        MaxSandLab.TabIndex = 174
        MaxSandLab.Text = "اشعار تجديد تاريخ انتهاء الاشتراك :"
        '
        'MobilLabel
        '
        Me.MobilLabel.AutoSize = True
        Me.MobilLabel.Font = New Font("Sakkal Majalla", 10.0!)
        Me.MobilLabel.Location = New Point(812, 215)
        Me.MobilLabel.Name = "MobilLabel"
        Me.MobilLabel.Size = New Size(50, 19)
        Me.MobilLabel.TabIndex = 142
        Me.MobilLabel.Text = "محمول :"
        '
        'BoxLabel1
        '
        Me.BoxLabel1.AutoSize = True
        Me.BoxLabel1.Font = New Font("Sakkal Majalla", 10.0!)
        Me.BoxLabel1.Location = New Point(418, 216)
        Me.BoxLabel1.Name = "BoxLabel1"
        Me.BoxLabel1.Size = New Size(53, 19)
        Me.BoxLabel1.TabIndex = 148
        Me.BoxLabel1.Text = "صندوق :"
        '
        'AdresLabel
        '
        Me.AdresLabel.AutoSize = True
        Me.AdresLabel.Font = New Font("Sakkal Majalla", 10.0!)
        Me.AdresLabel.Location = New Point(808, 245)
        Me.AdresLabel.Name = "AdresLabel"
        Me.AdresLabel.Size = New Size(55, 19)
        Me.AdresLabel.TabIndex = 149
        Me.AdresLabel.Text = "العنوان :"
        '
        'PBoxLabel
        '
        Me.PBoxLabel.AutoSize = True
        Me.PBoxLabel.Font = New Font("Sakkal Majalla", 10.0!)
        Me.PBoxLabel.Location = New Point(280, 216)
        Me.PBoxLabel.Name = "PBoxLabel"
        Me.PBoxLabel.Size = New Size(39, 19)
        Me.PBoxLabel.TabIndex = 150
        Me.PBoxLabel.Text = "برید:"
        '
        'HomTelLabel
        '
        Me.HomTelLabel.AutoSize = True
        Me.HomTelLabel.Font = New Font("Sakkal Majalla", 10.0!)
        Me.HomTelLabel.Location = New Point(627, 216)
        Me.HomTelLabel.Name = "HomTelLabel"
        Me.HomTelLabel.Size = New Size(54, 19)
        Me.HomTelLabel.TabIndex = 141
        Me.HomTelLabel.Text = "عاملـــي:"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = AnchorStyles.None
        Me.Cancel_Button.BackColor = SystemColors.HotTrack
        Me.Cancel_Button.DialogResult = DialogResult.Cancel
        Me.Cancel_Button.FlatStyle = FlatStyle.Flat
        Me.Cancel_Button.Font = New Font("Sakkal Majalla", 10.0!, FontStyle.Bold)
        Me.Cancel_Button.ForeColor = Color.White
        Me.Cancel_Button.Location = New Point(355, 8)
        Me.Cancel_Button.Margin = New Padding(3, 4, 3, 4)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New Size(143, 38)
        Me.Cancel_Button.TabIndex = 20
        Me.Cancel_Button.Text = "إلغاء الامر[Esc]"
        Me.Cancel_Button.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TabControl1, 0, 0)
        Me.TableLayoutPanel2.Location = New Point(0, 0)
        Me.TableLayoutPanel2.Margin = New Padding(3, 4, 3, 4)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New RowStyle(SizeType.Absolute, 440.0!))
        Me.TableLayoutPanel2.Size = New Size(883, 440)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = DockStyle.Fill
        Me.TabControl1.Location = New Point(3, 4)
        Me.TabControl1.Margin = New Padding(3, 4, 3, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.RightToLeftLayout = True
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New Size(877, 432)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Tel2Tx)
        Me.TabPage1.Controls.Add(Me.QR_Sa)
        Me.TabPage1.Controls.Add(Me.QR_lb)
        Me.TabPage1.Controls.Add(Me.QR_Img)
        Me.TabPage1.Controls.Add(Me.GroupBox8)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.BoxLabel1)
        Me.TabPage1.Controls.Add(Me.BoxTx)
        Me.TabPage1.Controls.Add(Me.PBoxTx)
        Me.TabPage1.Controls.Add(Me.QR_Tx)
        Me.TabPage1.Controls.Add(Me.AdresTx)
        Me.TabPage1.Controls.Add(Me.PBoxLabel)
        Me.TabPage1.Controls.Add(Me.MobilTx)
        Me.TabPage1.Controls.Add(Me.Tel1Tx)
        Me.TabPage1.Controls.Add(Me.HomTelLabel)
        Me.TabPage1.Controls.Add(Me.ComNamAlb)
        Me.TabPage1.Controls.Add(Me.ComNamATx)
        Me.TabPage1.Controls.Add(Me.AdresLabel)
        Me.TabPage1.Controls.Add(Me.MobilLabel)
        Me.TabPage1.Controls.Add(Me.IDTx)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Location = New Point(4, 27)
        Me.TabPage1.Margin = New Padding(3, 4, 3, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New Padding(3, 4, 3, 4)
        Me.TabPage1.Size = New Size(869, 401)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "معلومات المكتب"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'QR_Sa
        '
        Me.QR_Sa.Font = New Font("Sakkal Majalla", 9.0!, FontStyle.Bold)
        Me.QR_Sa.Location = New Point(161, 137)
        Me.QR_Sa.Margin = New Padding(3, 4, 3, 4)
        Me.QR_Sa.Name = "QR_Sa"
        Me.QR_Sa.Padding = New Padding(0, 0, 3, 0)
        Me.QR_Sa.Size = New Size(161, 67)
        Me.QR_Sa.TabIndex = 162
        Me.QR_Sa.Text = "اضافة رمز أستجابة سريعة" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(عند وجود صورة)"
        Me.QR_Sa.UseVisualStyleBackColor = False
        '
        'QR_lb
        '
        Me.QR_lb.Font = New Font("Sakkal Majalla", 10.0!)
        Me.QR_lb.Location = New Point(750, 157)
        Me.QR_lb.Name = "QR_lb"
        Me.QR_lb.Size = New Size(105, 19)
        Me.QR_lb.TabIndex = 161
        Me.QR_lb.Text = "رمز أستجابة سريعة"
        '
        'QR_Img
        '
        Me.QR_Img.Location = New Point(11, 137)
        Me.QR_Img.Name = "QR_Img"
        Me.QR_Img.Size = New Size(150, 142)
        Me.QR_Img.SizeMode = PictureBoxSizeMode.StretchImage
        Me.QR_Img.TabIndex = 160
        Me.QR_Img.TabStop = False
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = Color.WhiteSmoke
        Me.GroupBox8.Controls.Add(Me.delet_footer)
        Me.GroupBox8.Controls.Add(Me.uplod_footer)
        Me.GroupBox8.Controls.Add(Me.footer_img)
        Me.GroupBox8.Location = New Point(7, 287)
        Me.GroupBox8.Margin = New Padding(3, 4, 3, 4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New Padding(3, 4, 3, 4)
        Me.GroupBox8.Size = New Size(855, 105)
        Me.GroupBox8.TabIndex = 159
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "صورة تذييل المكتب :"
        '
        'delet_footer
        '
        Me.delet_footer.BackColor = SystemColors.HotTrack
        Me.delet_footer.FlatStyle = FlatStyle.Flat
        Me.delet_footer.Font = New Font("Sakkal Majalla", 10.0!, FontStyle.Bold)
        Me.delet_footer.ForeColor = Color.White
        Me.delet_footer.Image = My.Resources.Resources.Delt
        Me.delet_footer.ImageAlign = ContentAlignment.MiddleRight
        Me.delet_footer.Location = New Point(8, 62)
        Me.delet_footer.Margin = New Padding(3, 4, 3, 4)
        Me.delet_footer.Name = "delet_footer"
        Me.delet_footer.Size = New Size(90, 33)
        Me.delet_footer.TabIndex = 17
        Me.delet_footer.Text = "مسح الصورة"
        Me.delet_footer.TextAlign = ContentAlignment.MiddleLeft
        Me.delet_footer.UseVisualStyleBackColor = False
        '
        'uplod_footer
        '
        Me.uplod_footer.BackColor = SystemColors.HotTrack
        Me.uplod_footer.FlatStyle = FlatStyle.Flat
        Me.uplod_footer.Font = New Font("Sakkal Majalla", 10.0!, FontStyle.Bold)
        Me.uplod_footer.ForeColor = Color.White
        Me.uplod_footer.Image = My.Resources.Resources.Upload
        Me.uplod_footer.ImageAlign = ContentAlignment.MiddleRight
        Me.uplod_footer.Location = New Point(8, 26)
        Me.uplod_footer.Margin = New Padding(3, 4, 3, 4)
        Me.uplod_footer.Name = "uplod_footer"
        Me.uplod_footer.Size = New Size(90, 33)
        Me.uplod_footer.TabIndex = 15
        Me.uplod_footer.Text = "رفع الصورة"
        Me.uplod_footer.TextAlign = ContentAlignment.MiddleLeft
        Me.uplod_footer.UseVisualStyleBackColor = False
        '
        'footer_img
        '
        Me.footer_img.Dock = DockStyle.Fill
        Me.footer_img.Location = New Point(3, 23)
        Me.footer_img.Margin = New Padding(3, 4, 3, 4)
        Me.footer_img.Name = "footer_img"
        Me.footer_img.Size = New Size(849, 78)
        Me.footer_img.SizeMode = PictureBoxSizeMode.StretchImage
        Me.footer_img.TabIndex = 158
        Me.footer_img.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = Color.WhiteSmoke
        Me.GroupBox1.Controls.Add(Me.delet_header)
        Me.GroupBox1.Controls.Add(Me.uplod_header)
        Me.GroupBox1.Controls.Add(Me.header_img)
        Me.GroupBox1.Location = New Point(7, 8)
        Me.GroupBox1.Margin = New Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New Size(855, 108)
        Me.GroupBox1.TabIndex = 157
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ترويسة المكتب :"
        '
        'delet_header
        '
        Me.delet_header.BackColor = SystemColors.HotTrack
        Me.delet_header.FlatStyle = FlatStyle.Flat
        Me.delet_header.Font = New Font("Sakkal Majalla", 10.0!, FontStyle.Bold)
        Me.delet_header.ForeColor = Color.White
        Me.delet_header.Image = My.Resources.Resources.Delt
        Me.delet_header.ImageAlign = ContentAlignment.MiddleRight
        Me.delet_header.Location = New Point(8, 63)
        Me.delet_header.Margin = New Padding(3, 4, 3, 4)
        Me.delet_header.Name = "delet_header"
        Me.delet_header.Size = New Size(90, 33)
        Me.delet_header.TabIndex = 17
        Me.delet_header.Text = "مسح الصورة"
        Me.delet_header.TextAlign = ContentAlignment.MiddleLeft
        Me.delet_header.UseVisualStyleBackColor = False
        '
        'uplod_header
        '
        Me.uplod_header.BackColor = SystemColors.HotTrack
        Me.uplod_header.FlatStyle = FlatStyle.Flat
        Me.uplod_header.Font = New Font("Sakkal Majalla", 10.0!, FontStyle.Bold)
        Me.uplod_header.ForeColor = Color.White
        Me.uplod_header.Image = My.Resources.Resources.Upload
        Me.uplod_header.ImageAlign = ContentAlignment.MiddleRight
        Me.uplod_header.Location = New Point(8, 27)
        Me.uplod_header.Margin = New Padding(3, 4, 3, 4)
        Me.uplod_header.Name = "uplod_header"
        Me.uplod_header.Size = New Size(90, 33)
        Me.uplod_header.TabIndex = 15
        Me.uplod_header.Text = "رفع الصورة"
        Me.uplod_header.TextAlign = ContentAlignment.MiddleLeft
        Me.uplod_header.UseVisualStyleBackColor = False
        '
        'header_img
        '
        Me.header_img.Dock = DockStyle.Fill
        Me.header_img.Location = New Point(3, 23)
        Me.header_img.Margin = New Padding(3, 4, 3, 4)
        Me.header_img.Name = "header_img"
        Me.header_img.Size = New Size(849, 81)
        Me.header_img.SizeMode = PictureBoxSizeMode.StretchImage
        Me.header_img.TabIndex = 158
        Me.header_img.TabStop = False
        '
        'BoxTx
        '
        Me.BoxTx.BackColor = Color.White
        Me.BoxTx.DataBindings.Add(New Binding("Text", Me.IddB1BindingSource, "Box", True))
        Me.BoxTx.Font = New Font("Sakkal Majalla", 10.0!)
        Me.BoxTx.Location = New Point(334, 212)
        Me.BoxTx.Margin = New Padding(3, 4, 3, 4)
        Me.BoxTx.MaxLength = 8
        Me.BoxTx.Name = "BoxTx"
        Me.BoxTx.Size = New Size(82, 26)
        Me.BoxTx.TabIndex = 9
        '
        'IddB1BindingSource
        '
        Me.IddB1BindingSource.DataMember = "IddB1"
        Me.IddB1BindingSource.DataSource = Me.ZenmeRixDataSet
        '
        'ZenmeRixDataSet
        '
        Me.ZenmeRixDataSet.DataSetName = "ZenmeRixDataSet"
        Me.ZenmeRixDataSet.SchemaSerializationMode = Data.SchemaSerializationMode.IncludeSchema
        '
        'PBoxTx
        '
        Me.PBoxTx.BackColor = Color.White
        Me.PBoxTx.DataBindings.Add(New Binding("Text", Me.IddB1BindingSource, "PostBox", True))
        Me.PBoxTx.Font = New Font("Sakkal Majalla", 10.0!)
        Me.PBoxTx.Location = New Point(167, 212)
        Me.PBoxTx.Margin = New Padding(3, 4, 3, 4)
        Me.PBoxTx.MaxLength = 8
        Me.PBoxTx.Name = "PBoxTx"
        Me.PBoxTx.Size = New Size(111, 26)
        Me.PBoxTx.TabIndex = 11
        '
        'QR_Tx
        '
        Me.QR_Tx.AcceptsReturn = True
        Me.QR_Tx.AllowDrop = True
        Me.QR_Tx.BackColor = Color.White
        Me.QR_Tx.DataBindings.Add(New Binding("Text", Me.IddB1BindingSource, "Qr", True))
        Me.QR_Tx.Font = New Font("Sakkal Majalla", 10.0!)
        Me.QR_Tx.Location = New Point(559, 154)
        Me.QR_Tx.Margin = New Padding(3, 4, 3, 4)
        Me.QR_Tx.MaxLength = 200
        Me.QR_Tx.Name = "QR_Tx"
        Me.QR_Tx.ScrollBars = ScrollBars.Vertical
        Me.QR_Tx.Size = New Size(189, 26)
        Me.QR_Tx.TabIndex = 10
        '
        'AdresTx
        '
        Me.AdresTx.BackColor = Color.White
        Me.AdresTx.DataBindings.Add(New Binding("Text", Me.IddB1BindingSource, "Adres", True))
        Me.AdresTx.Font = New Font("Sakkal Majalla", 10.0!)
        Me.AdresTx.Location = New Point(167, 242)
        Me.AdresTx.Margin = New Padding(3, 4, 3, 4)
        Me.AdresTx.MaxLength = 100
        Me.AdresTx.Name = "AdresTx"
        Me.AdresTx.Size = New Size(642, 26)
        Me.AdresTx.TabIndex = 10
        '
        'MobilTx
        '
        Me.MobilTx.BackColor = Color.White
        Me.MobilTx.DataBindings.Add(New Binding("Text", Me.IddB1BindingSource, "Mobil", True))
        Me.MobilTx.Font = New Font("Sakkal Majalla", 10.0!)
        Me.MobilTx.Location = New Point(688, 212)
        Me.MobilTx.Margin = New Padding(3, 4, 3, 4)
        Me.MobilTx.MaxLength = 20
        Me.MobilTx.Name = "MobilTx"
        Me.MobilTx.Size = New Size(121, 26)
        Me.MobilTx.TabIndex = 4
        '
        'Tel1Tx
        '
        Me.Tel1Tx.BackColor = Color.White
        Me.Tel1Tx.DataBindings.Add(New Binding("Text", Me.IddB1BindingSource, "Tel1", True))
        Me.Tel1Tx.Font = New Font("Sakkal Majalla", 10.0!)
        Me.Tel1Tx.Location = New Point(480, 212)
        Me.Tel1Tx.Margin = New Padding(3, 4, 3, 4)
        Me.Tel1Tx.MaxLength = 20
        Me.Tel1Tx.Name = "Tel1Tx"
        Me.Tel1Tx.Size = New Size(144, 26)
        Me.Tel1Tx.TabIndex = 3
        '
        'ComNamAlb
        '
        Me.ComNamAlb.Font = New Font("Sakkal Majalla", 10.0!)
        Me.ComNamAlb.Location = New Point(750, 123)
        Me.ComNamAlb.Name = "ComNamAlb"
        Me.ComNamAlb.Size = New Size(88, 19)
        Me.ComNamAlb.TabIndex = 85
        Me.ComNamAlb.Text = "اسم المكتب (عربي):"
        '
        'ComNamATx
        '
        Me.ComNamATx.BackColor = Color.White
        Me.ComNamATx.DataBindings.Add(New Binding("Text", Me.IddB1BindingSource, "ComNamA", True))
        Me.ComNamATx.Font = New Font("Sakkal Majalla", 10.0!)
        Me.ComNamATx.Location = New Point(324, 120)
        Me.ComNamATx.Margin = New Padding(3, 4, 3, 4)
        Me.ComNamATx.MaxLength = 90
        Me.ComNamATx.Name = "ComNamATx"
        Me.ComNamATx.Size = New Size(423, 26)
        Me.ComNamATx.TabIndex = 1
        '
        'IDTx
        '
        Me.IDTx.BorderStyle = BorderStyle.None
        Me.IDTx.DataBindings.Add(New Binding("Text", Me.IddB1BindingSource, "ID", True))
        Me.IDTx.Enabled = False
        Me.IDTx.Font = New Font("Sakkal Majalla", 6.0!)
        Me.IDTx.Location = New Point(207, 20)
        Me.IDTx.Margin = New Padding(3, 6, 3, 6)
        Me.IDTx.Name = "IDTx"
        Me.IDTx.ReadOnly = True
        Me.IDTx.Size = New Size(26, 10)
        Me.IDTx.TabIndex = 158
        '
        'Label17
        '
        Me.Label17.BackColor = Color.WhiteSmoke
        Me.Label17.Font = New Font("Sakkal Majalla", 10.0!, FontStyle.Bold)
        Me.Label17.ForeColor = Color.Black
        Me.Label17.Location = New Point(7, 115)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New Size(855, 73)
        Me.Label17.TabIndex = 149
        Me.Label17.Text = "معلومات المكتب : "
        Me.Label17.TextAlign = ContentAlignment.TopRight
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(MaxRepoLab)
        Me.TabPage2.Controls.Add(Me.SecWaTx)
        Me.TabPage2.Controls.Add(MaxSandLab)
        Me.TabPage2.Controls.Add(DataComLab)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.TaxTx)
        Me.TabPage2.Controls.Add(Me.Panel5)
        Me.TabPage2.Controls.Add(Me.Panel3)
        Me.TabPage2.Controls.Add(Me.Comssion)
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(MalkSandLab)
        Me.TabPage2.Location = New Point(4, 27)
        Me.TabPage2.Margin = New Padding(3, 4, 3, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New Padding(3, 4, 3, 4)
        Me.TabPage2.Size = New Size(869, 401)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "إعدادات البرنامج"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'SecWaTx
        '
        Me.SecWaTx.DecimalPlaces = 1
        Me.SecWaTx.Font = New Font("Sakkal Majalla", 10.0!, FontStyle.Bold)
        Me.SecWaTx.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.SecWaTx.Location = New Point(50, 170)
        Me.SecWaTx.Margin = New Padding(3, 4, 3, 4)
        Me.SecWaTx.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.SecWaTx.Name = "SecWaTx"
        Me.SecWaTx.Size = New Size(58, 24)
        Me.SecWaTx.TabIndex = 173
        Me.SecWaTx.TextAlign = HorizontalAlignment.Center
        Me.SecWaTx.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DofatInt)
        Me.GroupBox2.Controls.Add(Me.AkodEndInt)
        Me.GroupBox2.Controls.Add(Me.DofatCB)
        Me.GroupBox2.Controls.Add(Me.AkodEndCB)
        Me.GroupBox2.Controls.Add(DofatLab)
        Me.GroupBox2.Controls.Add(ComNamALab)
        Me.GroupBox2.Location = New Point(15, 50)
        Me.GroupBox2.Margin = New Padding(3, 4, 3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New Padding(3, 4, 3, 4)
        Me.GroupBox2.Size = New Size(838, 61)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "المواعيد :"
        '
        'DofatInt
        '
        Me.DofatInt.Location = New Point(41, 20)
        Me.DofatInt.Margin = New Padding(3, 4, 3, 4)
        Me.DofatInt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.DofatInt.Name = "DofatInt"
        Me.DofatInt.Size = New Size(79, 26)
        Me.DofatInt.TabIndex = 6
        Me.DofatInt.TextAlign = HorizontalAlignment.Center
        Me.DofatInt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'AkodEndInt
        '
        Me.AkodEndInt.Location = New Point(511, 21)
        Me.AkodEndInt.Margin = New Padding(3, 4, 3, 4)
        Me.AkodEndInt.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.AkodEndInt.Name = "AkodEndInt"
        Me.AkodEndInt.Size = New Size(64, 26)
        Me.AkodEndInt.TabIndex = 4
        Me.AkodEndInt.TextAlign = HorizontalAlignment.Center
        Me.AkodEndInt.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DofatCB
        '
        Me.DofatCB.AutoSize = True
        Me.DofatCB.Location = New Point(123, 22)
        Me.DofatCB.Margin = New Padding(3, 4, 3, 4)
        Me.DofatCB.Name = "DofatCB"
        Me.DofatCB.Size = New Size(252, 23)
        Me.DofatCB.TabIndex = 5
        Me.DofatCB.Text = "عدد مواعيد الوعد بالدفع شهرياً"
        Me.DofatCB.UseVisualStyleBackColor = True
        '
        'AkodEndCB
        '
        Me.AkodEndCB.AutoSize = True
        Me.AkodEndCB.Location = New Point(574, 22)
        Me.AkodEndCB.Margin = New Padding(3, 4, 3, 4)
        Me.AkodEndCB.Name = "AkodEndCB"
        Me.AkodEndCB.Size = New Size(196, 23)
        Me.AkodEndCB.TabIndex = 3
        Me.AkodEndCB.Text = "عدد ايام قبل تاريخ عقد السماح"
        Me.AkodEndCB.UseVisualStyleBackColor = True
        '
        'TaxTx
        '
        Me.TaxTx.DecimalPlaces = 2
        Me.TaxTx.Font = New Font("Sakkal Majalla", 10.0!, FontStyle.Bold)
        Me.TaxTx.Location = New Point(46, 114)
        Me.TaxTx.Margin = New Padding(3, 4, 3, 4)
        Me.TaxTx.Name = "TaxTx"
        Me.TaxTx.Size = New Size(78, 24)
        Me.TaxTx.TabIndex = 14
        Me.TaxTx.TextAlign = HorizontalAlignment.Center
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) _
            Or AnchorStyles.Right), AnchorStyles)
        Me.Panel5.BackColor = Color.WhiteSmoke
        Me.Panel5.Controls.Add(Me.DatFormatCB)
        Me.Panel5.Controls.Add(DatFormatLab)
        Me.Panel5.Controls.Add(Me.RadioButton2)
        Me.Panel5.Controls.Add(Me.HigryRB)
        Me.Panel5.Controls.Add(CommissLab)
        Me.Panel5.Location = New Point(15, 199)
        Me.Panel5.Margin = New Padding(3, 4, 3, 4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Size(837, 35)
        Me.Panel5.TabIndex = 132
        '
        'DatFormatCB
        '
        Me.DatFormatCB.BackColor = Color.SkyBlue
        Me.DatFormatCB.DisplayMember = "ID"
        Me.DatFormatCB.DropDownStyle = ComboBoxStyle.DropDownList
        Me.DatFormatCB.FlatStyle = FlatStyle.Popup
        Me.DatFormatCB.FormattingEnabled = True
        Me.DatFormatCB.Items.AddRange(New Object() {"dd/MMM/yyyy", "yyyy-dd-MM", "dd-MM-yyyy", "MM/dd/yyyy"})
        Me.DatFormatCB.Location = New Point(259, 3)
        Me.DatFormatCB.Margin = New Padding(3, 4, 3, 4)
        Me.DatFormatCB.Name = "DatFormatCB"
        Me.DatFormatCB.Size = New Size(149, 26)
        Me.DatFormatCB.TabIndex = 11
        Me.DatFormatCB.ValueMember = "ID"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New Point(558, 6)
        Me.RadioButton2.Margin = New Padding(3, 4, 3, 4)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New Size(71, 23)
        Me.RadioButton2.TabIndex = 10
        Me.RadioButton2.Text = "نسبة%"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'HigryRB
        '
        Me.HigryRB.AutoSize = True
        Me.HigryRB.Checked = True
        Me.HigryRB.Location = New Point(649, 7)
        Me.HigryRB.Margin = New Padding(3, 4, 3, 4)
        Me.HigryRB.Name = "HigryRB"
        Me.HigryRB.Size = New Size(65, 23)
        Me.HigryRB.TabIndex = 9
        Me.HigryRB.TabStop = True
        Me.HigryRB.Text = "مبلغ"
        Me.HigryRB.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) _
            Or AnchorStyles.Right), AnchorStyles)
        Me.Panel3.BackColor = Color.WhiteSmoke
        Me.Panel3.Controls.Add(Me.UpdateAppCB)
        Me.Panel3.Controls.Add(PirodLab)
        Me.Panel3.Controls.Add(Me.path_album)
        Me.Panel3.Controls.Add(Me.bros_album)
        Me.Panel3.Controls.Add(Me.Response_no)
        Me.Panel3.Controls.Add(Me.PatchSound)
        Me.Panel3.Controls.Add(Me.BrosSound)
        Me.Panel3.Controls.Add(Me.SoundCB)
        Me.Panel3.Location = New Point(15, 314)
        Me.Panel3.Margin = New Padding(3, 4, 3, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Size(837, 72)
        Me.Panel3.TabIndex = 131
        '
        'UpdateAppCB
        '
        Me.UpdateAppCB.AutoSize = True
        Me.UpdateAppCB.BackColor = Color.White
        Me.UpdateAppCB.Location = New Point(11, 10)
        Me.UpdateAppCB.Margin = New Padding(3, 4, 3, 4)
        Me.UpdateAppCB.Name = "UpdateAppCB"
        Me.UpdateAppCB.Size = New Size(171, 23)
        Me.UpdateAppCB.TabIndex = 153
        Me.UpdateAppCB.Text = "تلقائي تحديث البرنامج"
        Me.UpdateAppCB.UseVisualStyleBackColor = False
        '
        'path_album
        '
        Me.path_album.BackColor = Color.White
        Me.path_album.Location = New Point(265, 38)
        Me.path_album.Margin = New Padding(3, 4, 3, 4)
        Me.path_album.MaxLength = 1000
        Me.path_album.Name = "path_album"
        Me.path_album.ReadOnly = True
        Me.path_album.Size = New Size(405, 26)
        Me.path_album.TabIndex = 23
        Me.path_album.TextAlign = HorizontalAlignment.Right
        '
        'bros_album
        '
        Me.bros_album.BackColor = SystemColors.HotTrack
        Me.bros_album.FlatStyle = FlatStyle.Flat
        Me.bros_album.Font = New Font("Sakkal Majalla", 10.0!, FontStyle.Bold)
        Me.bros_album.ForeColor = Color.White
        Me.bros_album.Image = My.Resources.Resources.Bros
        Me.bros_album.Location = New Point(234, 37)
        Me.bros_album.Margin = New Padding(3, 4, 3, 4)
        Me.bros_album.Name = "bros_album"
        Me.bros_album.Size = New Size(30, 27)
        Me.bros_album.TabIndex = 24
        Me.bros_album.UseVisualStyleBackColor = False
        '
        'Response_no
        '
        Me.Response_no.AutoSize = True
        Me.Response_no.BackColor = Color.White
        Me.Response_no.Location = New Point(6, 42)
        Me.Response_no.Margin = New Padding(3, 4, 3, 4)
        Me.Response_no.Name = "Response_no"
        Me.Response_no.Size = New Size(176, 23)
        Me.Response_no.TabIndex = 21
        Me.Response_no.Text = "عدم الأستجابة لشاشة النوم"
        Me.Response_no.UseVisualStyleBackColor = False
        '
        'PatchSound
        '
        Me.PatchSound.BackColor = Color.White
        Me.PatchSound.Location = New Point(265, 7)
        Me.PatchSound.Margin = New Padding(3, 4, 3, 4)
        Me.PatchSound.MaxLength = 1000
        Me.PatchSound.Name = "PatchSound"
        Me.PatchSound.ReadOnly = True
        Me.PatchSound.Size = New Size(405, 26)
        Me.PatchSound.TabIndex = 18
        Me.PatchSound.TextAlign = HorizontalAlignment.Right
        '
        'BrosSound
        '
        Me.BrosSound.BackColor = SystemColors.HotTrack
        Me.BrosSound.FlatStyle = FlatStyle.Flat
        Me.BrosSound.Font = New Font("Sakkal Majalla", 10.0!, FontStyle.Bold)
        Me.BrosSound.ForeColor = Color.White
        Me.BrosSound.Image = My.Resources.Resources.Bros
        Me.BrosSound.Location = New Point(234, 6)
        Me.BrosSound.Margin = New Padding(3, 4, 3, 4)
        Me.BrosSound.Name = "BrosSound"
        Me.BrosSound.Size = New Size(30, 26)
        Me.BrosSound.TabIndex = 19
        Me.BrosSound.UseVisualStyleBackColor = False
        '
        'SoundCB
        '
        Me.SoundCB.AutoSize = True
        Me.SoundCB.Location = New Point(671, 8)
        Me.SoundCB.Margin = New Padding(3, 4, 3, 4)
        Me.SoundCB.Name = "SoundCB"
        Me.SoundCB.Size = New Size(139, 23)
        Me.SoundCB.TabIndex = 17
        Me.SoundCB.Text = "تشغيل ملف صوتي"
        Me.SoundCB.UseVisualStyleBackColor = True
        '
        'Comssion
        '
        Me.Comssion.AutoSize = True
        Me.Comssion.Location = New Point(35, 143)
        Me.Comssion.Margin = New Padding(3, 4, 3, 4)
        Me.Comssion.Name = "Comssion"
        Me.Comssion.Size = New Size(267, 23)
        Me.Comssion.TabIndex = 8
        Me.Comssion.Text = "نسبة عمولة المكتب من صفقات الأراضي"
        Me.Comssion.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((AnchorStyles.Top Or AnchorStyles.Left) _
            Or AnchorStyles.Right), AnchorStyles)
        Me.Panel1.BackColor = Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Currency2)
        Me.Panel1.Controls.Add(Me.NumM)
        Me.Panel1.Controls.Add(Me.CodD)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Currency1)
        Me.Panel1.Controls.Add(Me.MySubCb)
        Me.Panel1.Controls.Add(Me.CurCbox)
        Me.Panel1.Controls.Add(MaxHourLab)
        Me.Panel1.Location = New Point(15, 12)
        Me.Panel1.Margin = New Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Size(837, 35)
        Me.Panel1.TabIndex = 130
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New Font("Sakkal Majalla", 10.0!)
        Me.Label23.Location = New Point(114, 8)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New Size(107, 19)
        Me.Label23.TabIndex = 166
        Me.Label23.Text = "شكل العملة الثانية"
        Me.Label23.TextAlign = ContentAlignment.MiddleRight
        '
        'Currency2
        '
        Me.Currency2.BackColor = Color.White
        Me.Currency2.Location = New Point(382, 4)
        Me.Currency2.MaxLength = 30
        Me.Currency2.Name = "Currency2"
        Me.Currency2.Size = New Size(73, 26)
        Me.Currency2.TabIndex = 153
        Me.Currency2.TextAlign = HorizontalAlignment.Center
        '
        'NumM
        '
        Me.NumM.Font = New Font("Sakkal Majalla", 10.0!)
        Me.NumM.Location = New Point(49, 4)
        Me.NumM.Margin = New Padding(3, 4, 3, 4)
        Me.NumM.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumM.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumM.Name = "NumM"
        Me.NumM.Size = New Size(63, 26)
        Me.NumM.TabIndex = 2
        Me.NumM.TextAlign = HorizontalAlignment.Center
        Me.NumM.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CodD
        '
        Me.CodD.BackColor = Color.White
        Me.CodD.Font = New Font("Sakkal Majalla", 10.0!)
        Me.CodD.Location = New Point(234, 4)
        Me.CodD.Margin = New Padding(3, 4, 3, 4)
        Me.CodD.MaxLength = 30
        Me.CodD.Name = "CodD"
        Me.CodD.Size = New Size(63, 26)
        Me.CodD.TabIndex = 153
        Me.CodD.TextAlign = HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New Font("Sakkal Majalla", 10.0!)
        Me.Label24.Location = New Point(296, 8)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New Size(80, 19)
        Me.Label24.TabIndex = 165
        Me.Label24.Text = "العملة الوطنية"
        Me.Label24.TextAlign = ContentAlignment.MiddleRight
        '
        'Currency1
        '
        Me.Currency1.BackColor = Color.White
        Me.Currency1.Location = New Point(457, 4)
        Me.Currency1.MaxLength = 30
        Me.Currency1.Name = "Currency1"
        Me.Currency1.Size = New Size(95, 26)
        Me.Currency1.TabIndex = 152
        Me.Currency1.TextAlign = HorizontalAlignment.Center
        '
        'MySubCb
        '
        Me.MySubCb.AutoSize = True
        Me.MySubCb.Location = New Point(406, 13)
        Me.MySubCb.Margin = New Padding(3, 4, 3, 4)
        Me.MySubCb.Name = "MySubCb"
        Me.MySubCb.Size = New Size(15, 14)
        Me.MySubCb.TabIndex = 154
        Me.MySubCb.UseVisualStyleBackColor = True
        '
        'CurCbox
        '
        Me.CurCbox.BackColor = Color.Khaki
        Me.CurCbox.DisplayMember = "ID"
        Me.CurCbox.DropDownStyle = ComboBoxStyle.DropDownList
        Me.CurCbox.FlatStyle = FlatStyle.Popup
        Me.CurCbox.Font = New Font("Sakkal Majalla", 10.0!)
        Me.CurCbox.FormattingEnabled = True
        Me.CurCbox.Items.AddRange(New Object() {"ر.س", "د.إ", "د.ك", "د.ب", "د.أ", "د.ق", "ر.ع", "ر.أ", "ج.م", "KWD", "TND", "MAD"})
        Me.CurCbox.Location = New Point(558, 4)
        Me.CurCbox.Margin = New Padding(3, 4, 3, 4)
        Me.CurCbox.Name = "CurCbox"
        Me.CurCbox.Size = New Size(160, 26)
        Me.CurCbox.TabIndex = 151
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.PirodCopy)
        Me.GroupBox4.Controls.Add(BuckpLab)
        Me.GroupBox4.Controls.Add(Me.PatchBukbTx)
        Me.GroupBox4.Controls.Add(Me.BuckpCB)
        Me.GroupBox4.Controls.Add(Me.BrosCopy)
        Me.GroupBox4.Location = New Point(14, 240)
        Me.GroupBox4.Margin = New Padding(3, 4, 3, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New Padding(3, 4, 3, 4)
        Me.GroupBox4.Size = New Size(838, 68)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "النسخ الاحتياطي :"
        '
        'PirodCopy
        '
        Me.PirodCopy.Location = New Point(512, 26)
        Me.PirodCopy.Margin = New Padding(3, 4, 3, 4)
        Me.PirodCopy.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PirodCopy.Name = "PirodCopy"
        Me.PirodCopy.Size = New Size(64, 26)
        Me.PirodCopy.TabIndex = 14
        Me.PirodCopy.TextAlign = HorizontalAlignment.Center
        Me.PirodCopy.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'PatchBukbTx
        '
        Me.PatchBukbTx.BackColor = Color.White
        Me.PatchBukbTx.Location = New Point(43, 26)
        Me.PatchBukbTx.Margin = New Padding(3, 4, 3, 4)
        Me.PatchBukbTx.MaxLength = 1000
        Me.PatchBukbTx.Name = "PatchBukbTx"
        Me.PatchBukbTx.ReadOnly = True
        Me.PatchBukbTx.Size = New Size(430, 26)
        Me.PatchBukbTx.TabIndex = 15
        Me.PatchBukbTx.TextAlign = HorizontalAlignment.Right
        '
        'BuckpCB
        '
        Me.BuckpCB.AutoSize = True
        Me.BuckpCB.Location = New Point(574, 28)
        Me.BuckpCB.Margin = New Padding(3, 4, 3, 4)
        Me.BuckpCB.Name = "BuckpCB"
        Me.BuckpCB.Size = New Size(214, 23)
        Me.BuckpCB.TabIndex = 13
        Me.BuckpCB.Text = "عمل نسخ احتياطي للبرنامج تلقائياً"
        Me.BuckpCB.UseVisualStyleBackColor = True
        '
        'BrosCopy
        '
        Me.BrosCopy.BackColor = SystemColors.HotTrack
        Me.BrosCopy.FlatStyle = FlatStyle.Flat
        Me.BrosCopy.Font = New Font("Sakkal Majalla", 10.0!, FontStyle.Bold)
        Me.BrosCopy.ForeColor = Color.White
        Me.BrosCopy.Image = My.Resources.Resources.Bros
        Me.BrosCopy.Location = New Point(14, 25)
        Me.BrosCopy.Margin = New Padding(3, 4, 3, 4)
        Me.BrosCopy.Name = "BrosCopy"
        Me.BrosCopy.Size = New Size(30, 29)
        Me.BrosCopy.TabIndex = 16
        Me.BrosCopy.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.MalkSandCB)
        Me.GroupBox3.Controls.Add(Me.DataComCB)
        Me.GroupBox3.Location = New Point(588, 109)
        Me.GroupBox3.Margin = New Padding(3, 4, 3, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New Padding(3, 4, 3, 4)
        Me.GroupBox3.Size = New Size(264, 82)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "الشاشة الرئيسية :"
        '
        'MalkSandCB
        '
        Me.MalkSandCB.AutoSize = True
        Me.MalkSandCB.Location = New Point(33, 51)
        Me.MalkSandCB.Margin = New Padding(3, 4, 3, 4)
        Me.MalkSandCB.Name = "MalkSandCB"
        Me.MalkSandCB.Size = New Size(192, 23)
        Me.MalkSandCB.TabIndex = 8
        Me.MalkSandCB.Text = "عدد الصفقات حسب مبلغ الصندوق"
        Me.MalkSandCB.UseVisualStyleBackColor = True
        '
        'DataComCB
        '
        Me.DataComCB.AutoSize = True
        Me.DataComCB.Location = New Point(3, 23)
        Me.DataComCB.Margin = New Padding(3, 4, 3, 4)
        Me.DataComCB.Name = "DataComCB"
        Me.DataComCB.Size = New Size(222, 23)
        Me.DataComCB.TabIndex = 7
        Me.DataComCB.Text = "ظهور شريط معلومات التاريخ واسم المكتب"
        Me.DataComCB.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Controls.Add(Me.GroupBox6)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Location = New Point(4, 27)
        Me.TabPage3.Margin = New Padding(3, 4, 3, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New Padding(3, 4, 3, 4)
        Me.TabPage3.Size = New Size(869, 401)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "إعدادات الطباعة"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label22)
        Me.GroupBox7.Controls.Add(Me.PrintReportCB)
        Me.GroupBox7.Controls.Add(Me.ButPrinterReports)
        Me.GroupBox7.Location = New Point(14, 280)
        Me.GroupBox7.Margin = New Padding(3, 4, 3, 4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New Padding(3, 4, 3, 4)
        Me.GroupBox7.Size = New Size(838, 64)
        Me.GroupBox7.TabIndex = 7
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "تقرير كشف الحساب"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New Point(743, 25)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New Size(60, 19)
        Me.Label22.TabIndex = 152
        Me.Label22.Text = "اسم الطابعة"
        '
        'PrintReportCB
        '
        Me.PrintReportCB.BackColor = Color.SkyBlue
        Me.PrintReportCB.DisplayMember = "ID"
        Me.PrintReportCB.DropDownStyle = ComboBoxStyle.DropDownList
        Me.PrintReportCB.FlatStyle = FlatStyle.Popup
        Me.PrintReportCB.FormattingEnabled = True
        Me.PrintReportCB.Location = New Point(367, 19)
        Me.PrintReportCB.Margin = New Padding(3, 4, 3, 4)
        Me.PrintReportCB.Name = "PrintReportCB"
        Me.PrintReportCB.Size = New Size(370, 26)
        Me.PrintReportCB.TabIndex = 7
        Me.PrintReportCB.ValueMember = "ID"
        '
        'ButPrinterReports
        '
        Me.ButPrinterReports.Anchor = AnchorStyles.None
        Me.ButPrinterReports.BackColor = SystemColors.HotTrack
        Me.ButPrinterReports.FlatStyle = FlatStyle.Flat
        Me.ButPrinterReports.Font = New Font("Sakkal Majalla", 10.0!, FontStyle.Bold)
        Me.ButPrinterReports.ForeColor = Color.White
        Me.ButPrinterReports.Image = My.Resources.Resources.Delt
        Me.ButPrinterReports.ImageAlign = ContentAlignment.MiddleRight
        Me.ButPrinterReports.Location = New Point(7, 16)
        Me.ButPrinterReports.Margin = New Padding(3, 4, 3, 4)
        Me.ButPrinterReports.Name = "ButPrinterReports"
        Me.ButPrinterReports.Size = New Size(155, 36)
        Me.ButPrinterReports.TabIndex = 8
        Me.ButPrinterReports.Text = "اختيار"
        Me.ButPrinterReports.TextAlign = ContentAlignment.MiddleLeft
        Me.ButPrinterReports.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = Color.WhiteSmoke
        Me.GroupBox6.Controls.Add(Me.Label19)
        Me.GroupBox6.Controls.Add(Me.PrintSandCB)
        Me.GroupBox6.Controls.Add(Me.SandRolerCB)
        Me.GroupBox6.Controls.Add(Me.ButPrinterSand)
        Me.GroupBox6.Controls.Add(Me.GroupBox9)
        Me.GroupBox6.Location = New Point(14, 98)
        Me.GroupBox6.Margin = New Padding(3, 4, 3, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New Padding(3, 4, 3, 4)
        Me.GroupBox6.Size = New Size(838, 173)
        Me.GroupBox6.TabIndex = 4
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "الوعد بالدفع"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New Point(743, 25)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New Size(60, 19)
        Me.Label19.TabIndex = 152
        Me.Label19.Text = "اسم الطابعة"
        '
        'PrintSandCB
        '
        Me.PrintSandCB.BackColor = Color.SkyBlue
        Me.PrintSandCB.DisplayMember = "ID"
        Me.PrintSandCB.DropDownStyle = ComboBoxStyle.DropDownList
        Me.PrintSandCB.FlatStyle = FlatStyle.Popup
        Me.PrintSandCB.FormattingEnabled = True
        Me.PrintSandCB.Location = New Point(367, 19)
        Me.PrintSandCB.Margin = New Padding(3, 4, 3, 4)
        Me.PrintSandCB.Name = "PrintSandCB"
        Me.PrintSandCB.Size = New Size(370, 26)
        Me.PrintSandCB.TabIndex = 4
        Me.PrintSandCB.ValueMember = "ID"
        '
        'SandRolerCB
        '
        Me.SandRolerCB.AutoSize = True
        Me.SandRolerCB.Location = New Point(203, 24)
        Me.SandRolerCB.Margin = New Padding(3, 4, 3, 4)
        Me.SandRolerCB.Name = "SandRolerCB"
        Me.SandRolerCB.Size = New Size(117, 23)
        Me.SandRolerCB.TabIndex = 5
        Me.SandRolerCB.Text = "رول الطباعة ضيق"
        Me.SandRolerCB.UseVisualStyleBackColor = True
        '
        'ButPrinterSand
        '
        Me.ButPrinterSand.Anchor = AnchorStyles.None
        Me.ButPrinterSand.BackColor = SystemColors.HotTrack
        Me.ButPrinterSand.FlatStyle = FlatStyle.Flat
        Me.ButPrinterSand.Font = New Font("Sakkal Majalla", 10.0!, FontStyle.Bold)
        Me.ButPrinterSand.ForeColor = Color.White
        Me.ButPrinterSand.Image = My.Resources.Resources.Delt
        Me.ButPrinterSand.ImageAlign = ContentAlignment.MiddleRight
        Me.ButPrinterSand.Location = New Point(10, 19)
        Me.ButPrinterSand.Margin = New Padding(3, 4, 3, 4)
        Me.ButPrinterSand.Name = "ButPrinterSand"
        Me.ButPrinterSand.Size = New Size(155, 36)
        Me.ButPrinterSand.TabIndex = 6
        Me.ButPrinterSand.Text = "اختيار"
        Me.ButPrinterSand.TextAlign = ContentAlignment.MiddleLeft
        Me.ButPrinterSand.UseVisualStyleBackColor = False
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label4)
        Me.GroupBox9.Controls.Add(Me.Label3)
        Me.GroupBox9.Controls.Add(Me.EsalNoteTx)
        Me.GroupBox9.Controls.Add(Me.EsalTitlTx)
        Me.GroupBox9.Dock = DockStyle.Bottom
        Me.GroupBox9.Location = New Point(3, 77)
        Me.GroupBox9.Margin = New Padding(3, 4, 3, 4)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New Padding(3, 4, 3, 4)
        Me.GroupBox9.Size = New Size(832, 92)
        Me.GroupBox9.TabIndex = 7
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "الأشعار :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New Point(739, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New Size(59, 19)
        Me.Label4.TabIndex = 152
        Me.Label4.Text = "عنوان الاشعار"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New Point(739, 61)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New Size(62, 19)
        Me.Label3.TabIndex = 154
        Me.Label3.Text = "نص الاشعار"
        '
        'EsalNoteTx
        '
        Me.EsalNoteTx.BackColor = Color.White
        Me.EsalNoteTx.Location = New Point(7, 57)
        Me.EsalNoteTx.Margin = New Padding(3, 4, 3, 4)
        Me.EsalNoteTx.MaxLength = 1000
        Me.EsalNoteTx.Name = "EsalNoteTx"
        Me.EsalNoteTx.Size = New Size(726, 26)
        Me.EsalNoteTx.TabIndex = 153
        '
        'EsalTitlTx
        '
        Me.EsalTitlTx.BackColor = Color.White
        Me.EsalTitlTx.Location = New Point(582, 27)
        Me.EsalTitlTx.Margin = New Padding(3, 4, 3, 4)
        Me.EsalTitlTx.MaxLength = 150
        Me.EsalTitlTx.Name = "EsalTitlTx"
        Me.EsalTitlTx.Size = New Size(151, 26)
        Me.EsalTitlTx.TabIndex = 153
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.PrintAkodCB)
        Me.GroupBox5.Controls.Add(Me.AkodRolerCB)
        Me.GroupBox5.Controls.Add(Me.ButPrinterAkod)
        Me.GroupBox5.Location = New Point(14, 25)
        Me.GroupBox5.Margin = New Padding(3, 4, 3, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New Padding(3, 4, 3, 4)
        Me.GroupBox5.Size = New Size(838, 64)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "إقرار الخدمات"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New Point(743, 25)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New Size(60, 19)
        Me.Label14.TabIndex = 152
        Me.Label14.Text = "اسم الطابعة"
        '
        'PrintAkodCB
        '
        Me.PrintAkodCB.BackColor = Color.SkyBlue
        Me.PrintAkodCB.DisplayMember = "ID"
        Me.PrintAkodCB.DropDownStyle = ComboBoxStyle.DropDownList
        Me.PrintAkodCB.FlatStyle = FlatStyle.Popup
        Me.PrintAkodCB.FormattingEnabled = True
        Me.PrintAkodCB.Location = New Point(367, 19)
        Me.PrintAkodCB.Margin = New Padding(3, 4, 3, 4)
        Me.PrintAkodCB.Name = "PrintAkodCB"
        Me.PrintAkodCB.Size = New Size(370, 26)
        Me.PrintAkodCB.TabIndex = 1
        Me.PrintAkodCB.ValueMember = "ID"
        '
        'AkodRolerCB
        '
        Me.AkodRolerCB.AutoSize = True
        Me.AkodRolerCB.Location = New Point(219, 24)
        Me.AkodRolerCB.Margin = New Padding(3, 4, 3, 4)
        Me.AkodRolerCB.Name = "AkodRolerCB"
        Me.AkodRolerCB.Size = New Size(108, 23)
        Me.AkodRolerCB.TabIndex = 2
        Me.AkodRolerCB.Text = "رول الطباعة أ4"
        Me.AkodRolerCB.UseVisualStyleBackColor = True
        '
        'ButPrinterAkod
        '
        Me.ButPrinterAkod.Anchor = AnchorStyles.None
        Me.ButPrinterAkod.BackColor = SystemColors.HotTrack
        Me.ButPrinterAkod.FlatStyle = FlatStyle.Flat
        Me.ButPrinterAkod.Font = New Font("Sakkal Majalla", 10.0!, FontStyle.Bold)
        Me.ButPrinterAkod.ForeColor = Color.White
        Me.ButPrinterAkod.Image = My.Resources.Resources.Delt
        Me.ButPrinterAkod.ImageAlign = ContentAlignment.MiddleRight
        Me.ButPrinterAkod.Location = New Point(7, 16)
        Me.ButPrinterAkod.Margin = New Padding(3, 4, 3, 4)
        Me.ButPrinterAkod.Name = "ButPrinterAkod"
        Me.ButPrinterAkod.Size = New Size(155, 36)
        Me.ButPrinterAkod.TabIndex = 3
        Me.ButPrinterAkod.Text = "اختيار"
        Me.ButPrinterAkod.TextAlign = ContentAlignment.MiddleLeft
        Me.ButPrinterAkod.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Location = New Point(0, 440)
        Me.Panel2.Margin = New Padding(3, 4, 3, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Size(883, 6)
        Me.Panel2.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.BackColor = Color.Black
        Me.Label2.BorderStyle = BorderStyle.Fixed3D
        Me.Label2.Dock = DockStyle.Top
        Me.Label2.Font = New Font("Sakkal Majalla", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New Size(883, 6)
        Me.Label2.TabIndex = 0
        '
        'AskClose
        '
        Me.AskClose.AutoSize = True
        Me.AskClose.BackColor = SystemColors.HotTrack
        Me.AskClose.Font = New Font("Sakkal Majalla", 10.0!, FontStyle.Bold)
        Me.AskClose.ForeColor = Color.White
        Me.AskClose.Location = New Point(24, 15)
        Me.AskClose.Margin = New Padding(3, 4, 3, 4)
        Me.AskClose.Name = "AskClose"
        Me.AskClose.Size = New Size(205, 23)
        Me.AskClose.TabIndex = 20
        Me.AskClose.Text = "اسأل عند الخروج من النافذة"
        Me.AskClose.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.ButSavClos)
        Me.Panel6.Controls.Add(Me.AskClose)
        Me.Panel6.Controls.Add(Me.Cancel_Button)
        Me.Panel6.Controls.Add(Me.Label2)
        Me.Panel6.Dock = DockStyle.Bottom
        Me.Panel6.Location = New Point(0, 444)
        Me.Panel6.Margin = New Padding(3, 4, 3, 4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New Size(883, 53)
        Me.Panel6.TabIndex = 10
        '
        'ButSavClos
        '
        Me.ButSavClos.Anchor = AnchorStyles.None
        Me.ButSavClos.BackColor = SystemColors.HotTrack
        Me.ButSavClos.FlatStyle = FlatStyle.Flat
        Me.ButSavClos.Font = New Font("Sakkal Majalla", 10.0!, FontStyle.Bold)
        Me.ButSavClos.ForeColor = Color.White
        Me.ButSavClos.Location = New Point(500, 8)
        Me.ButSavClos.Margin = New Padding(3, 4, 3, 4)
        Me.ButSavClos.Name = "ButSavClos"
        Me.ButSavClos.Size = New Size(161, 38)
        Me.ButSavClos.TabIndex = 21
        Me.ButSavClos.Text = "موافق & إغلاق"
        Me.ButSavClos.UseVisualStyleBackColor = False
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'ToolTip1
        '
        Me.ToolTip1.ToolTipTitle = "مثال"
        '
        'Label7
        '
        Me.Label7.Font = New Font("Sakkal Majalla", 10.0!)
        Me.Label7.Location = New Point(473, 156)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New Size(83, 19)
        Me.Label7.TabIndex = 164
        Me.Label7.Text = "الرقم الثاني :"
        '
        'Tel2Tx
        '
        Me.Tel2Tx.AcceptsReturn = True
        Me.Tel2Tx.AllowDrop = True
        Me.Tel2Tx.BackColor = Color.White
        Me.Tel2Tx.DataBindings.Add(New Binding("Text", Me.IddB1BindingSource, "Tel2", True))
        Me.Tel2Tx.Font = New Font("Sakkal Majalla", 10.0!)
        Me.Tel2Tx.Location = New Point(324, 153)
        Me.Tel2Tx.Margin = New Padding(3, 4, 3, 4)
        Me.Tel2Tx.MaxLength = 200
        Me.Tel2Tx.Name = "Tel2Tx"
        Me.Tel2Tx.ScrollBars = ScrollBars.Vertical
        Me.Tel2Tx.Size = New Size(147, 26)
        Me.Tel2Tx.TabIndex = 163
        '
        'OptionSys
        '
        Me.AutoScaleDimensions = New SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.BackColor = Color.White
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New Size(883, 497)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel6)
        Me.Font = New Font("Sakkal Majalla", 10.0!)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.Margin = New Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "OptionSys"
        Me.RightToLeft = RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Text = "إعدادات & تفضيلات"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.QR_Img, ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.footer_img, ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.header_img, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IddB1BindingSource, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenmeRixDataSet, ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.SecWaTx, ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DofatInt, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AkodEndInt, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxTx, ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.NumM, ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PirodCopy, ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.ResumeLayout(False)
    End Sub

End Class
