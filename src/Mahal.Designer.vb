Partial Class Mahal
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label12 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label
        Dim Label33 As System.Windows.Forms.Label
        Dim Label34 As System.Windows.Forms.Label
        Dim Label35 As System.Windows.Forms.Label
        Dim Label36 As System.Windows.Forms.Label
        Dim Label37 As System.Windows.Forms.Label
        Dim Label38 As System.Windows.Forms.Label
        Dim Label39 As System.Windows.Forms.Label
        Dim Label40 As System.Windows.Forms.Label
        Dim Label41 As System.Windows.Forms.Label
        Dim Label43 As System.Windows.Forms.Label
        Dim Label44 As System.Windows.Forms.Label
        Dim Label45 As System.Windows.Forms.Label
        Dim Label46 As System.Windows.Forms.Label
        Dim Label47 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mahal))
        Me.Tol_Btn = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.MahalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AqarElecDataSet = New ZenmeRix.ZenmeRixDataSet()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BNew = New System.Windows.Forms.ToolStripButton()
        Me.BSav = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BEdt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BDelt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BFind = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.BPrnt = New System.Windows.Forms.ToolStripButton()
        Me.BExt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.BReport = New System.Windows.Forms.ToolStripDropDownButton()
        Me.RB_Mstagry = New System.Windows.Forms.ToolStripMenuItem()
        Me.RB_Mosafat = New System.Windows.Forms.ToolStripMenuItem()
        Me.Add_New = New System.Windows.Forms.ToolStripLabel()
        Me.Tnql = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MovFrst = New System.Windows.Forms.ToolStripButton()
        Me.Movprv = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.MovNxt = New System.Windows.Forms.ToolStripButton()
        Me.MovLast = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.TSDViowRow = New System.Windows.Forms.ToolStripDropDownButton()
        Me.TSMAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM1000 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM500 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM100 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM50 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViowRowLbl = New System.Windows.Forms.ToolStripLabel()
        Me.AqarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TashtebTypCB = New System.Windows.Forms.ComboBox()
        Me.NshatMahalCB = New System.Windows.Forms.ComboBox()
        Me.NshatMahalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AqarElecDataSet1 = New ZenmeRix.ZenmeRixDataSet()
        Me.WaghhCB = New System.Windows.Forms.ComboBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.AqarStatCB = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.VatTaxTx = New System.Windows.Forms.TextBox()
        Me.EgarPricTx = New System.Windows.Forms.TextBox()
        Me.TaxEgarLb = New System.Windows.Forms.Label()
        Me.EgarNoTaxTx = New System.Windows.Forms.TextBox()
        Me.RomAddTx = New System.Windows.Forms.NumericUpDown()
        Me.HamamatTx = New System.Windows.Forms.NumericUpDown()
        Me.KahrbaadadTx = New System.Windows.Forms.ComboBox()
        Me.NotsTx = New System.Windows.Forms.TextBox()
        Me.MdakhlAddTx = New System.Windows.Forms.NumericUpDown()
        Me.SomPricTx = New System.Windows.Forms.TextBox()
        Me.TakeefCB = New System.Windows.Forms.CheckBox()
        Me.MesahTx = New System.Windows.Forms.TextBox()
        Me.AqarNoTx = New System.Windows.Forms.TextBox()
        Me.AdresATx = New System.Windows.Forms.TextBox()
        Me.CityCb = New System.Windows.Forms.ComboBox()
        Me.CitiesTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BLoction1 = New System.Windows.Forms.Button()
        Me.CountryCb = New System.Windows.Forms.ComboBox()
        Me.CountryTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BLoction = New System.Windows.Forms.Button()
        Me.LoctionTx = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.AmarNamTx = New System.Windows.Forms.Label()
        Me.AmarNoTx = New System.Windows.Forms.Label()
        Me.MalkNamATx = New System.Windows.Forms.Label()
        Me.MalkNoTx = New System.Windows.Forms.Label()
        Me.MalkBros = New System.Windows.Forms.Button()
        Me.MalkNew = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.MasadCB = New System.Windows.Forms.CheckBox()
        Me.AqarGhrdTX = New System.Windows.Forms.TextBox()
        Me.AqarIDTx = New System.Windows.Forms.TextBox()
        Me.MalkIDTx = New System.Windows.Forms.TextBox()
        Me.AmaerIDTx = New System.Windows.Forms.TextBox()
        Me.DeleteCommand10 = New System.Data.OleDb.OleDbCommand()
        Me.InsertCommand10 = New System.Data.OleDb.OleDbCommand()
        Me.SelectCommand9 = New System.Data.OleDb.OleDbCommand()
        Me.UpdateCommand10 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter11 = New System.Data.OleDb.OleDbDataAdapter()
        Me.InsertCommand8 = New System.Data.OleDb.OleDbCommand()
        Me.SelectCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.DeleteCommand8 = New System.Data.OleDb.OleDbCommand()
        Me.UpdateCommand8 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter7 = New System.Data.OleDb.OleDbDataAdapter()
        Me.DeleteCommand29 = New System.Data.OleDb.OleDbCommand()
        Me.InsertCommand18 = New System.Data.OleDb.OleDbCommand()
        Me.SelectCommand21 = New System.Data.OleDb.OleDbCommand()
        Me.UpdateCommand12 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter13 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDataAdapter14 = New System.Data.OleDb.OleDbDataAdapter()
        Me.InsertCommand17 = New System.Data.OleDb.OleDbCommand()
        Me.SelectCommand36 = New System.Data.OleDb.OleDbCommand()
        Me.UpdateCommand38 = New System.Data.OleDb.OleDbCommand()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.AkdNoTx = New System.Windows.Forms.LinkLabel()
        Me.AqdEgar = New System.Windows.Forms.Button()
        Me.RaqmTx = New System.Windows.Forms.Label()
        Me.MoagrahCB = New System.Windows.Forms.CheckBox()
        Me.OleDbDataAdapter15 = New System.Data.OleDb.OleDbDataAdapter()
        Me.DeleteCommand30 = New System.Data.OleDb.OleDbCommand()
        Me.InsertCommand27 = New System.Data.OleDb.OleDbCommand()
        Me.SelectCommand24 = New System.Data.OleDb.OleDbCommand()
        Me.UpdateCommand17 = New System.Data.OleDb.OleDbCommand()
        Me.DeleteCommand37 = New System.Data.OleDb.OleDbCommand()
        Label12 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label24 = New System.Windows.Forms.Label()
        Label25 = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label27 = New System.Windows.Forms.Label()
        Label28 = New System.Windows.Forms.Label()
        Label29 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        Label31 = New System.Windows.Forms.Label()
        Label32 = New System.Windows.Forms.Label()
        Label33 = New System.Windows.Forms.Label()
        Label34 = New System.Windows.Forms.Label()
        Label35 = New System.Windows.Forms.Label()
        Label36 = New System.Windows.Forms.Label()
        Label37 = New System.Windows.Forms.Label()
        Label38 = New System.Windows.Forms.Label()
        Label39 = New System.Windows.Forms.Label()
        Label40 = New System.Windows.Forms.Label()
        Label41 = New System.Windows.Forms.Label()
        Label43 = New System.Windows.Forms.Label()
        Label44 = New System.Windows.Forms.Label()
        Label45 = New System.Windows.Forms.Label()
        Label46 = New System.Windows.Forms.Label()
        Label47 = New System.Windows.Forms.Label()
        CType(Me.Tol_Btn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tol_Btn.SuspendLayout()
        CType(Me.MahalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AqarElecDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tnql.SuspendLayout()
        CType(Me.AqarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NshatMahalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AqarElecDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.RomAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HamamatTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MdakhlAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CitiesTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountryTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(67, 16)
        Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(62, 19)
        Label12.TabIndex = 8
        Label12.Text = "نوع المحل"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(115, 157)
        Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(50, 19)
        Label2.TabIndex = 20
        Label2.Text = "الوغهة"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(297, 14)
        Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(73, 19)
        Label3.TabIndex = 42
        Label3.Text = "نوع التشطيب"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(86, 85)
        Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(86, 19)
        Label5.TabIndex = 42
        Label5.Text = "امبارح مستقلة"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(86, 114)
        Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(82, 19)
        Label6.TabIndex = 44
        Label6.Text = "عدد الامبارح"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(86, 147)
        Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(81, 19)
        Label7.TabIndex = 46
        Label7.Text = "صالة/ سفرة"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(87, 178)
        Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(73, 19)
        Label9.TabIndex = 48
        Label9.Text = "عدد الحمامات"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(85, 208)
        Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(100, 19)
        Label10.TabIndex = 50
        Label10.Text = "عدد الغرف الخدم"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Label11.ForeColor = System.Drawing.Color.Blue
        Label11.Location = New System.Drawing.Point(307, 178)
        Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(56, 17)
        Label11.TabIndex = 52
        Label11.Text = "شي داخله"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(466, 236)
        Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(55, 19)
        Label17.TabIndex = 54
        Label17.Text = "الملاحظات"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(91, 128)
        Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(58, 19)
        Label18.TabIndex = 52
        Label18.Text = "نظر خارجي"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(294, 92)
        Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(60, 19)
        Label19.TabIndex = 69
        Label19.Text = "اسم المالك"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(289, 67)
        Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(89, 19)
        Label20.TabIndex = 72
        Label20.Text = "كود اسم العميل"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(469, 206)
        Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(53, 19)
        Label24.TabIndex = 66
        Label24.Text = "صور الخارج"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Location = New System.Drawing.Point(290, 40)
        Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(83, 19)
        Label25.TabIndex = 73
        Label25.Text = "اسم العميل"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(293, 155)
        Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(74, 19)
        Label26.TabIndex = 68
        Label26.Text = "العنوان الفعلي"
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.ForeColor = System.Drawing.Color.Blue
        Label27.Location = New System.Drawing.Point(599, 38)
        Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(87, 19)
        Label27.TabIndex = 80
        Label27.Text = "جزء من شقة"
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Location = New System.Drawing.Point(282, 174)
        Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(55, 19)
        Label28.TabIndex = 121
        Label28.Text = "صور G.S"
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Location = New System.Drawing.Point(465, 173)
        Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(49, 19)
        Label29.TabIndex = 120
        Label29.Text = "صور H.S"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Location = New System.Drawing.Point(405, 143)
        Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(109, 19)
        Label30.TabIndex = 84
        Label30.Text = "صور شقة تجريبية"
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Location = New System.Drawing.Point(404, 114)
        Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(85, 19)
        Label31.TabIndex = 56
        Label31.Text = "مساحة الغرفة"
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Location = New System.Drawing.Point(249, 83)
        Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(79, 19)
        Label32.TabIndex = 50
        Label32.Text = "بدروم الأرض"
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Location = New System.Drawing.Point(250, 114)
        Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(74, 19)
        Label33.TabIndex = 53
        Label33.Text = "ملكيات أرضي"
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Location = New System.Drawing.Point(63, 98)
        Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(86, 19)
        Label34.TabIndex = 78
        Label34.Text = "س0100001234"
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.Location = New System.Drawing.Point(425, 84)
        Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(57, 19)
        Label35.TabIndex = 86
        Label35.Text = "مباشرة"
        '
        'Label36
        '
        Label36.ForeColor = System.Drawing.Color.Blue
        Label36.Location = New System.Drawing.Point(466, 260)
        Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(68, 51)
        Label36.TabIndex = 87
        Label36.Text = "اقرار المالك"
        Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Location = New System.Drawing.Point(287, 120)
        Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(89, 19)
        Label37.TabIndex = 84
        Label37.Text = "حالة القضية"
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Location = New System.Drawing.Point(65, 44)
        Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(91, 19)
        Label38.TabIndex = 86
        Label38.Text = "كود الوكالات"
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.Location = New System.Drawing.Point(65, 71)
        Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(74, 19)
        Label39.TabIndex = 88
        Label39.Text = "ملكيات أرضي"
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.BackColor = Global.ZenmeRix.My.Resources.Resources.Bottom_BackClr
        Label40.Dock = System.Windows.Forms.DockStyle.Fill
        Label40.Location = New System.Drawing.Point(1, 1)
        Label40.Margin = New System.Windows.Forms.Padding(1)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(138, 50)
        Label40.TabIndex = 2
        Label40.Text = "شروط الدفع بالقيمة"
        Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.BackColor = Global.ZenmeRix.My.Resources.Resources.Bottom_BackClr
        Label41.Dock = System.Windows.Forms.DockStyle.Fill
        Label41.Location = New System.Drawing.Point(246, 1)
        Label41.Margin = New System.Windows.Forms.Padding(1)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(129, 50)
        Label41.TabIndex = 0
        Label41.Text = "شروط الدفع بالقيمة"
        Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.Location = New System.Drawing.Point(450, 48)
        Label43.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(76, 19)
        Label43.TabIndex = 123
        Label43.Text = "اسم المستأجر"
        Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.Location = New System.Drawing.Point(283, 49)
        Label44.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(78, 19)
        Label44.TabIndex = 125
        Label44.Text = ""
        Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Location = New System.Drawing.Point(286, 16)
        Label45.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(84, 19)
        Label45.TabIndex = 125
        Label45.Text = ""
        Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.Location = New System.Drawing.Point(452, 17)
        Label46.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(82, 19)
        Label46.TabIndex = 123
        Label46.Text = ""
        Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.ForeColor = System.Drawing.Color.Blue
        Label47.Location = New System.Drawing.Point(171, 38)
        Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(72, 19)
        Label47.TabIndex = 80
        Label47.Text = ""
        '
        'Tol_Btn
        '
        Me.Tol_Btn.AddNewItem = Nothing
        Me.Tol_Btn.AutoSize = False
        Me.Tol_Btn.BackColor = Global.ZenmeRix.My.Resources.Resources.Tol_Bottnav_BackClr
        Me.Tol_Btn.BindingSource = Me.MahalBindingSource
        Me.Tol_Btn.CountItem = Nothing
        Me.Tol_Btn.DeleteItem = Nothing
        Me.Tol_Btn.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tol_Btn.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Tol_Btn.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tol_Btn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1, Me.BNew, Me.BSav, Me.ToolStripSeparator2, Me.BEdt, Me.ToolStripSeparator3, Me.BDelt, Me.ToolStripSeparator4, Me.BFind, Me.ToolStripSeparator5, Me.BPrnt, Me.BExt, Me.ToolStripSeparator6, Me.ToolStripSeparator9, Me.BReport})
        Me.Tol_Btn.Location = New System.Drawing.Point(0, 399)
        Me.Tol_Btn.MoveFirstItem = Nothing
        Me.Tol_Btn.MoveLastItem = Nothing
        Me.Tol_Btn.MoveNextItem = Nothing
        Me.Tol_Btn.MovePreviousItem = Nothing
        Me.Tol_Btn.Name = "Tol_Btn"
        Me.Tol_Btn.PositionItem = Nothing
        Me.Tol_Btn.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tol_Btn.Size = New System.Drawing.Size(924, 52)
        Me.Tol_Btn.TabIndex = 3
        Me.Tol_Btn.TabStop = True
        Me.Tol_Btn.Text = "BindingNavigator1"
        '
        'MahalBindingSource
        '
        Me.MahalBindingSource.DataMember = "Mahal"
        Me.MahalBindingSource.DataSource = Me.AqarElecDataSet
        '
        'AqarElecDataSet
        '
        Me.AqarElecDataSet.DataSetName = "ZenmeRixDataSet"
        Me.AqarElecDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 52)
        '
        'BNew
        '
        Me.BNew.Enabled = False
        Me.BNew.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.BNew.Image = CType(resources.GetObject("BNew.Image"), System.Drawing.Image)
        Me.BNew.Name = "BNew"
        Me.BNew.RightToLeftAutoMirrorImage = True
        Me.BNew.Size = New System.Drawing.Size(84, 49)
        Me.BNew.Text = "&جديد"
        '
        'BSav
        '
        Me.BSav.Enabled = False
        Me.BSav.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.BSav.Image = CType(resources.GetObject("BSav.Image"), System.Drawing.Image)
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(82, 49)
        Me.BSav.Text = "حفظ"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 52)
        '
        'BEdt
        '
        Me.BEdt.Enabled = False
        Me.BEdt.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.BEdt.Image = CType(resources.GetObject("BEdt.Image"), System.Drawing.Image)
        Me.BEdt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(91, 49)
        Me.BEdt.Text = "تعديل"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 52)
        '
        'BDelt
        '
        Me.BDelt.Enabled = False
        Me.BDelt.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.BDelt.Image = CType(resources.GetObject("BDelt.Image"), System.Drawing.Image)
        Me.BDelt.Name = "BDelt"
        Me.BDelt.RightToLeftAutoMirrorImage = True
        Me.BDelt.Size = New System.Drawing.Size(85, 49)
        Me.BDelt.Text = "مسح"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 52)
        '
        'BFind
        '
        Me.BFind.Enabled = False
        Me.BFind.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.BFind.Image = CType(resources.GetObject("BFind.Image"), System.Drawing.Image)
        Me.BFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BFind.Name = "BFind"
        Me.BFind.Size = New System.Drawing.Size(78, 49)
        Me.BFind.Text = "بحث"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 52)
        '
        'BPrnt
        '
        Me.BPrnt.Enabled = False
        Me.BPrnt.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.BPrnt.Image = CType(resources.GetObject("BPrnt.Image"), System.Drawing.Image)
        Me.BPrnt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.Size = New System.Drawing.Size(113, 49)
        Me.BPrnt.Text = "طباعة نموذج"
        '
        'BExt
        '
        Me.BExt.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExt.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.BExt.Image = CType(resources.GetObject("BExt.Image"), System.Drawing.Image)
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(93, 49)
        Me.BExt.Text = "خروج"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 52)
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 52)
        '
        'BReport
        '
        Me.BReport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RB_Mstagry, Me.RB_Mosafat})
        Me.BReport.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.BReport.Image = Global.ZenmeRix.My.Resources.Resources.Common_File_icon
        Me.BReport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BReport.Name = "BReport"
        Me.BReport.Size = New System.Drawing.Size(85, 49)
        Me.BReport.Text = "تقارير"
        '
        'RB_Mstagry
        '
        Me.RB_Mstagry.Name = "RB_Mstagry"
        Me.RB_Mstagry.Size = New System.Drawing.Size(196, 24)
        Me.RB_Mstagry.Text = "دفعات المستاجر"
        '
        'RB_Mosafat
        '
        Me.RB_Mosafat.Name = "RB_Mosafat"
        Me.RB_Mosafat.Size = New System.Drawing.Size(196, 24)
        Me.RB_Mosafat.Text = "مستاجرى المصادر"
        '
        'Add_New
        '
        Me.Add_New.AutoSize = False
        Me.Add_New.Enabled = False
        Me.Add_New.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Add_New.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.Add_New.Name = "Add_New"
        Me.Add_New.Size = New System.Drawing.Size(100, 22)
        '
        'Tnql
        '
        Me.Tnql.AddNewItem = Nothing
        Me.Tnql.BackColor = Global.ZenmeRix.My.Resources.Resources.Tol_Bottnav_BackClr
        Me.Tnql.BindingSource = Me.MahalBindingSource
        Me.Tnql.CountItem = Me.ToolStripLabel1
        Me.Tnql.CountItemFormat = "من {0}"
        Me.Tnql.DeleteItem = Nothing
        Me.Tnql.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tnql.Enabled = False
        Me.Tnql.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Tnql.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tnql.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Add_New, Me.MovFrst, Me.Movprv, Me.ToolStripSeparator7, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator8, Me.MovNxt, Me.MovLast, Me.ToolStripLabel2, Me.TSDViowRow, Me.ViowRowLbl})
        Me.Tnql.Location = New System.Drawing.Point(0, 451)
        Me.Tnql.MoveFirstItem = Me.MovFrst
        Me.Tnql.MoveLastItem = Me.MovLast
        Me.Tnql.MoveNextItem = Me.MovNxt
        Me.Tnql.MovePreviousItem = Me.Movprv
        Me.Tnql.Name = "Tnql"
        Me.Tnql.PositionItem = Me.ToolStripTextBox1
        Me.Tnql.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tnql.Size = New System.Drawing.Size(924, 25)
        Me.Tnql.TabIndex = 4
        Me.Tnql.Text = "BindingNavigator1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripLabel1.Text = "من {0}"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripLabel1.ToolTipText = "من الاجمالى"
        '
        'MovFrst
        '
        Me.MovFrst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovFrst.Image = CType(resources.GetObject("MovFrst.Image"), System.Drawing.Image)
        Me.MovFrst.Name = "MovFrst"
        Me.MovFrst.RightToLeftAutoMirrorImage = True
        Me.MovFrst.Size = New System.Drawing.Size(23, 22)
        Me.MovFrst.Text = "نقل للاول"
        '
        'Movprv
        '
        Me.Movprv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Movprv.Image = CType(resources.GetObject("Movprv.Image"), System.Drawing.Image)
        Me.Movprv.Name = "Movprv"
        Me.Movprv.RightToLeftAutoMirrorImage = True
        Me.Movprv.Size = New System.Drawing.Size(23, 22)
        Me.Movprv.Text = "نقل للسابق"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Place"
        Me.ToolStripTextBox1.BackColor = Global.ZenmeRix.My.Resources.Resources.Tol_Bottnav_BackClr
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox1.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(115, 25)
        Me.ToolStripTextBox1.Text = " "
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolStripTextBox1.ToolTipText = "مكان السجل"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'MovNxt
        '
        Me.MovNxt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovNxt.Image = CType(resources.GetObject("MovNxt.Image"), System.Drawing.Image)
        Me.MovNxt.Name = "MovNxt"
        Me.MovNxt.RightToLeftAutoMirrorImage = True
        Me.MovNxt.Size = New System.Drawing.Size(23, 22)
        Me.MovNxt.Text = "نقل للتالى"
        '
        'MovLast
        '
        Me.MovLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovLast.Image = CType(resources.GetObject("MovLast.Image"), System.Drawing.Image)
        Me.MovLast.Name = "MovLast"
        Me.MovLast.RightToLeftAutoMirrorImage = True
        Me.MovLast.Size = New System.Drawing.Size(23, 22)
        Me.MovLast.Text = "نقل للاخير"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(84, 22)
        Me.ToolStripLabel2.Text = "عدد السجلات :"
        '
        'TSDViowRow
        '
        Me.TSDViowRow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSDViowRow.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMAll, Me.TSM1000, Me.TSM500, Me.TSM100, Me.TSM50, Me.TSM25, Me.TSM10, Me.TSM5, Me.TSM1})
        Me.TSDViowRow.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.TSDViowRow.Image = CType(resources.GetObject("TSDViowRow.Image"), System.Drawing.Image)
        Me.TSDViowRow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSDViowRow.Name = "TSDViowRow"
        Me.TSDViowRow.Size = New System.Drawing.Size(99, 22)
        Me.TSDViowRow.Text = "ارقام العرض"
        Me.TSDViowRow.ToolTipText = "التحكم في عدد الارقام المعروضة داخل المعرض"
        '
        'TSMAll
        '
        Me.TSMAll.Name = "TSMAll"
        Me.TSMAll.Size = New System.Drawing.Size(161, 22)
        Me.TSMAll.Text = "االكل"
        '
        'TSM1000
        '
        Me.TSM1000.Name = "TSM1000"
        Me.TSM1000.Size = New System.Drawing.Size(161, 22)
        Me.TSM1000.Text = "1000 رقم"
        '
        'TSM500
        '
        Me.TSM500.Name = "TSM500"
        Me.TSM500.Size = New System.Drawing.Size(161, 22)
        Me.TSM500.Text = "500 رقم"
        '
        'TSM100
        '
        Me.TSM100.Name = "TSM100"
        Me.TSM100.Size = New System.Drawing.Size(161, 22)
        Me.TSM100.Text = "100 رقم"
        '
        'TSM50
        '
        Me.TSM50.Name = "TSM50"
        Me.TSM50.Size = New System.Drawing.Size(161, 22)
        Me.TSM50.Text = "50 رقم"
        '
        'TSM25
        '
        Me.TSM25.Name = "TSM25"
        Me.TSM25.Size = New System.Drawing.Size(161, 22)
        Me.TSM25.Text = "25 رقم"
        '
        'TSM10
        '
        Me.TSM10.Name = "TSM10"
        Me.TSM10.Size = New System.Drawing.Size(161, 22)
        Me.TSM10.Text = "10 رقم"
        '
        'TSM5
        '
        Me.TSM5.Name = "TSM5"
        Me.TSM5.Size = New System.Drawing.Size(161, 22)
        Me.TSM5.Text = "5 رقم"
        '
        'TSM1
        '
        Me.TSM1.Name = "TSM1"
        Me.TSM1.Size = New System.Drawing.Size(161, 22)
        Me.TSM1.Text = "رقم واحد"
        '
        'ViowRowLbl
        '
        Me.ViowRowLbl.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.ViowRowLbl.Name = "ViowRowLbl"
        Me.ViowRowLbl.Size = New System.Drawing.Size(16, 22)
        Me.ViowRowLbl.Text = " "
        '
        'AqarBindingSource
        '
        Me.AqarBindingSource.DataMember = "Amaer"
        Me.AqarBindingSource.DataSource = Me.AqarElecDataSet
        '
        'TashtebTypCB
        '
        Me.TashtebTypCB.BackColor = Global.ZenmeRix.My.Resources.Resources.Bottom_BackClr
        Me.TashtebTypCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MahalBindingSource, "TypTshtib", True))
        Me.TashtebTypCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TashtebTypCB.FormattingEnabled = True
        Me.TashtebTypCB.Items.AddRange(New Object() {"تكييف مركزي ", "تكييف شباك ", "سبلت"})
        Me.TashtebTypCB.Location = New System.Drawing.Point(164, 61)
        Me.TashtebTypCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TashtebTypCB.MaxLength = 10
        Me.TashtebTypCB.Name = "TashtebTypCB"
        Me.TashtebTypCB.Size = New System.Drawing.Size(130, 26)
        Me.TashtebTypCB.TabIndex = 3
        '
        'NshatMahalCB
        '
        Me.NshatMahalCB.BackColor = Global.ZenmeRix.My.Resources.Resources.Bottom_BackClr
        Me.NshatMahalCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MahalBindingSource, "NshatMahalR", True))
        Me.NshatMahalCB.DataSource = Me.NshatMahalBindingSource
        Me.NshatMahalCB.DisplayMember = "NshatMahalR"
        Me.NshatMahalCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NshatMahalCB.FormattingEnabled = True
        Me.NshatMahalCB.Location = New System.Drawing.Point(164, 35)
        Me.NshatMahalCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.NshatMahalCB.MaxLength = 15
        Me.NshatMahalCB.Name = "NshatMahalCB"
        Me.NshatMahalCB.Size = New System.Drawing.Size(130, 26)
        Me.NshatMahalCB.TabIndex = 2
        Me.NshatMahalCB.ValueMember = "NshatMahalR"
        '
        'NshatMahalBindingSource
        '
        Me.NshatMahalBindingSource.DataMember = "Mahal"
        Me.NshatMahalBindingSource.DataSource = Me.AqarElecDataSet1
        '
        'AqarElecDataSet1
        '
        Me.AqarElecDataSet1.DataSetName = "ZenmeRixDataSet"
        Me.AqarElecDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'WaghhCB
        '
        Me.WaghhCB.BackColor = Global.ZenmeRix.My.Resources.Resources.Bottom_BackClr
        Me.WaghhCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MahalBindingSource, "Waghah", True))
        Me.WaghhCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WaghhCB.FormattingEnabled = True
        Me.WaghhCB.Items.AddRange(New Object() {"شرقية", "غربية", "قبلية", "بحرية"})
        Me.WaghhCB.Location = New System.Drawing.Point(164, 87)
        Me.WaghhCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.WaghhCB.MaxLength = 20
        Me.WaghhCB.Name = "WaghhCB"
        Me.WaghhCB.Size = New System.Drawing.Size(130, 26)
        Me.WaghhCB.TabIndex = 4
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.AqarStatCB)
        Me.Panel3.Controls.Add(Me.TashtebTypCB)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel3.Controls.Add(Me.RomAddTx)
        Me.Panel3.Controls.Add(Me.NshatMahalCB)
        Me.Panel3.Controls.Add(Label20)
        Me.Panel3.Controls.Add(Me.WaghhCB)
        Me.Panel3.Controls.Add(Label39)
        Me.Panel3.Controls.Add(Label25)
        Me.Panel3.Controls.Add(Me.HamamatTx)
        Me.Panel3.Controls.Add(Label11)
        Me.Panel3.Controls.Add(Me.KahrbaadadTx)
        Me.Panel3.Controls.Add(Label37)
        Me.Panel3.Controls.Add(Me.NotsTx)
        Me.Panel3.Controls.Add(Me.MdakhlAddTx)
        Me.Panel3.Controls.Add(Label38)
        Me.Panel3.Controls.Add(Label34)
        Me.Panel3.Controls.Add(Me.SomPricTx)
        Me.Panel3.Controls.Add(Label19)
        Me.Panel3.Controls.Add(Me.TakeefCB)
        Me.Panel3.Controls.Add(Label18)
        Me.Panel3.Controls.Add(Label26)
        Me.Panel3.Controls.Add(Me.MesahTx)
        Me.Panel3.Controls.Add(Label3)
        Me.Panel3.Controls.Add(Me.AqarNoTx)
        Me.Panel3.Controls.Add(Label12)
        Me.Panel3.Controls.Add(Label2)
        Me.Panel3.Location = New System.Drawing.Point(4, 53)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(378, 335)
        Me.Panel3.TabIndex = 1
        '
        'AqarStatCB
        '
        Me.AqarStatCB.BackColor = Global.ZenmeRix.My.Resources.Resources.Bottom_BackClr
        Me.AqarStatCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MahalBindingSource, "AqarStat", True))
        Me.AqarStatCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AqarStatCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AqarStatCB.FormattingEnabled = True
        Me.AqarStatCB.Items.AddRange(New Object() {"مكمل", "فرش", "على الهيكل"})
        Me.AqarStatCB.Location = New System.Drawing.Point(164, 151)
        Me.AqarStatCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.AqarStatCB.Name = "AqarStatCB"
        Me.AqarStatCB.Size = New System.Drawing.Size(130, 26)
        Me.AqarStatCB.TabIndex = 6
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.VatTaxTx, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.EgarPricTx, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Label40, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TaxEgarLb, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Label41, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.EgarNoTaxTx, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 253)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(376, 80)
        Me.TableLayoutPanel1.TabIndex = 89
        '
        'VatTaxTx
        '
        Me.VatTaxTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VatTaxTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MahalBindingSource, "Vatktax", True))
        Me.VatTaxTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VatTaxTx.Location = New System.Drawing.Point(141, 53)
        Me.VatTaxTx.Margin = New System.Windows.Forms.Padding(1)
        Me.VatTaxTx.MaxLength = 12
        Me.VatTaxTx.Name = "VatTaxTx"
        Me.VatTaxTx.Size = New System.Drawing.Size(103, 26)
        Me.VatTaxTx.TabIndex = 4
        Me.VatTaxTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EgarPricTx
        '
        Me.EgarPricTx.BackColor = Global.ZenmeRix.My.Resources.Resources.Bottom_BackClr
        Me.EgarPricTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MahalBindingSource, "Egar", True))
        Me.EgarPricTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EgarPricTx.Location = New System.Drawing.Point(1, 53)
        Me.EgarPricTx.Margin = New System.Windows.Forms.Padding(1)
        Me.EgarPricTx.MaxLength = 12
        Me.EgarPricTx.Name = "EgarPricTx"
        Me.EgarPricTx.ReadOnly = True
        Me.EgarPricTx.Size = New System.Drawing.Size(138, 26)
        Me.EgarPricTx.TabIndex = 5
        Me.EgarPricTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TaxEgarLb
        '
        Me.TaxEgarLb.AutoSize = True
        Me.TaxEgarLb.BackColor = Global.ZenmeRix.My.Resources.Resources.Bottom_BackClr
        Me.TaxEgarLb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxEgarLb.Location = New System.Drawing.Point(141, 1)
        Me.TaxEgarLb.Margin = New System.Windows.Forms.Padding(1)
        Me.TaxEgarLb.Name = "TaxEgarLb"
        Me.TaxEgarLb.Size = New System.Drawing.Size(103, 50)
        Me.TaxEgarLb.TabIndex = 1
        Me.TaxEgarLb.Text = "ضريبة القيمة المضافة"
        Me.TaxEgarLb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EgarNoTaxTx
        '
        Me.EgarNoTaxTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EgarNoTaxTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EgarNoTaxTx.Location = New System.Drawing.Point(246, 53)
        Me.EgarNoTaxTx.Margin = New System.Windows.Forms.Padding(1)
        Me.EgarNoTaxTx.Name = "EgarNoTaxTx"
        Me.EgarNoTaxTx.Size = New System.Drawing.Size(129, 26)
        Me.EgarNoTaxTx.TabIndex = 3
        Me.EgarNoTaxTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RomAddTx
        '
        Me.RomAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MahalBindingSource, "RomAdd", True))
        Me.RomAddTx.Location = New System.Drawing.Point(3, 69)
        Me.RomAddTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RomAddTx.Name = "RomAddTx"
        Me.RomAddTx.Size = New System.Drawing.Size(61, 26)
        Me.RomAddTx.TabIndex = 8
        Me.RomAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HamamatTx
        '
        Me.HamamatTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MahalBindingSource, "HamamatAdd", True))
        Me.HamamatTx.Location = New System.Drawing.Point(3, 40)
        Me.HamamatTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.HamamatTx.Name = "HamamatTx"
        Me.HamamatTx.Size = New System.Drawing.Size(61, 26)
        Me.HamamatTx.TabIndex = 7
        Me.HamamatTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KahrbaadadTx
        '
        Me.KahrbaadadTx.BackColor = Global.ZenmeRix.My.Resources.Resources.Bottom_BackClr
        Me.KahrbaadadTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MahalBindingSource, "KhardAdd", True))
        Me.KahrbaadadTx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KahrbaadadTx.FormattingEnabled = True
        Me.KahrbaadadTx.Items.AddRange(New Object() {"فى الشقة", "فى الامبارح"})
        Me.KahrbaadadTx.Location = New System.Drawing.Point(164, 114)
        Me.KahrbaadadTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.KahrbaadadTx.Name = "KahrbaadadTx"
        Me.KahrbaadadTx.Size = New System.Drawing.Size(130, 26)
        Me.KahrbaadadTx.TabIndex = 5
        '
        'NotsTx
        '
        Me.NotsTx.BackColor = System.Drawing.Color.White
        Me.NotsTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MahalBindingSource, "Notes", True))
        Me.NotsTx.Location = New System.Drawing.Point(3, 192)
        Me.NotsTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.NotsTx.Multiline = True
        Me.NotsTx.Name = "NotsTx"
        Me.NotsTx.ReadOnly = True
        Me.NotsTx.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotsTx.Size = New System.Drawing.Size(367, 45)
        Me.NotsTx.TabIndex = 12
        '
        'MdakhlAddTx
        '
        Me.MdakhlAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MahalBindingSource, "MdakhlAdd", True))
        Me.MdakhlAddTx.Location = New System.Drawing.Point(3, 96)
        Me.MdakhlAddTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MdakhlAddTx.Name = "MdakhlAddTx"
        Me.MdakhlAddTx.Size = New System.Drawing.Size(61, 26)
        Me.MdakhlAddTx.TabIndex = 9
        Me.MdakhlAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SomPricTx
        '
        Me.SomPricTx.BackColor = System.Drawing.Color.White
        Me.SomPricTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MahalBindingSource, "SomPrice", True))
        Me.SomPricTx.Location = New System.Drawing.Point(1, 153)
        Me.SomPricTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.SomPricTx.MaxLength = 12
        Me.SomPricTx.Name = "SomPricTx"
        Me.SomPricTx.ReadOnly = True
        Me.SomPricTx.Size = New System.Drawing.Size(116, 26)
        Me.SomPricTx.TabIndex = 11
        Me.SomPricTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TakeefCB
        '
        Me.TakeefCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TakeefCB.AutoSize = True
        Me.TakeefCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MahalBindingSource, "ChTakif", True))
        Me.TakeefCB.ForeColor = System.Drawing.Color.Blue
        Me.TakeefCB.Location = New System.Drawing.Point(4, 128)
        Me.TakeefCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TakeefCB.Name = "TakeefCB"
        Me.TakeefCB.Size = New System.Drawing.Size(83, 23)
        Me.TakeefCB.TabIndex = 10
        Me.TakeefCB.Text = "س0100001234"
        Me.TakeefCB.UseVisualStyleBackColor = True
        '
        'MesahTx
        '
        Me.MesahTx.BackColor = System.Drawing.Color.White
        Me.MesahTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MahalBindingSource, "Mesah", True))
        Me.MesahTx.Location = New System.Drawing.Point(3, 11)
        Me.MesahTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MesahTx.MaxLength = 15
        Me.MesahTx.Name = "MesahTx"
        Me.MesahTx.ReadOnly = True
        Me.MesahTx.Size = New System.Drawing.Size(61, 26)
        Me.MesahTx.TabIndex = 1
        Me.MesahTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AqarNoTx
        '
        Me.AqarNoTx.BackColor = System.Drawing.Color.White
        Me.AqarNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MahalBindingSource, "AqarNo", True))
        Me.AqarNoTx.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AqarNoTx.ForeColor = System.Drawing.Color.Red
        Me.AqarNoTx.Location = New System.Drawing.Point(164, 9)
        Me.AqarNoTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.AqarNoTx.MaxLength = 20
        Me.AqarNoTx.Name = "AqarNoTx"
        Me.AqarNoTx.ReadOnly = True
        Me.AqarNoTx.Size = New System.Drawing.Size(129, 26)
        Me.AqarNoTx.TabIndex = 0
        Me.AqarNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AdresATx
        '
        Me.AdresATx.BackColor = System.Drawing.Color.White
        Me.AdresATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "Adres", True))
        Me.AdresATx.Location = New System.Drawing.Point(4, 234)
        Me.AdresATx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.AdresATx.MaxLength = 100
        Me.AdresATx.Name = "AdresATx"
        Me.AdresATx.ReadOnly = True
        Me.AdresATx.Size = New System.Drawing.Size(462, 26)
        Me.AdresATx.TabIndex = 23
        '
        'CityCb
        '
        Me.CityCb.BackColor = Global.ZenmeRix.My.Resources.Resources.Bottom_BackClr
        Me.CityCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.AqarBindingSource, "CityName", True))
        Me.CityCb.DataSource = Me.CitiesTableBindingSource
        Me.CityCb.DisplayMember = "CityName"
        Me.CityCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CityCb.Enabled = False
        Me.CityCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CityCb.FormattingEnabled = True
        Me.CityCb.Location = New System.Drawing.Point(182, 171)
        Me.CityCb.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.CityCb.Name = "CityCb"
        Me.CityCb.Size = New System.Drawing.Size(106, 26)
        Me.CityCb.TabIndex = 15
        Me.CityCb.ValueMember = "CityName"
        '
        'CitiesTableBindingSource
        '
        Me.CitiesTableBindingSource.DataMember = "Cities"
        Me.CitiesTableBindingSource.DataSource = Me.AqarElecDataSet
        '
        'BLoction1
        '
        Me.BLoction1.BackColor = Global.ZenmeRix.My.Resources.Resources.Tol_Bottnav_BackClr
        Me.BLoction1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BLoction1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BLoction1.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.BLoction1.Image = CType(resources.GetObject("BLoction1.Image"), System.Drawing.Image)
        Me.BLoction1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BLoction1.Location = New System.Drawing.Point(183, 203)
        Me.BLoction1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BLoction1.Name = "BLoction1"
        Me.BLoction1.Size = New System.Drawing.Size(27, 26)
        Me.BLoction1.TabIndex = 22
        Me.BLoction1.Text = "last"
        Me.BLoction1.UseVisualStyleBackColor = False
        '
        'CountryCb
        '
        Me.CountryCb.BackColor = Global.ZenmeRix.My.Resources.Resources.Bottom_BackClr
        Me.CountryCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.AqarBindingSource, "Country", True))
        Me.CountryCb.DataSource = Me.CountryTableBindingSource
        Me.CountryCb.DisplayMember = "CountryName"
        Me.CountryCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CountryCb.Enabled = False
        Me.CountryCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CountryCb.FormattingEnabled = True
        Me.CountryCb.Location = New System.Drawing.Point(337, 170)
        Me.CountryCb.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.CountryCb.Name = "CountryCb"
        Me.CountryCb.Size = New System.Drawing.Size(129, 26)
        Me.CountryCb.TabIndex = 14
        Me.CountryCb.ValueMember = "CountryName"
        '
        'CountryTableBindingSource
        '
        Me.CountryTableBindingSource.DataMember = "Countries"
        Me.CountryTableBindingSource.DataSource = Me.AqarElecDataSet
        '
        'BLoction
        '
        Me.BLoction.BackColor = Global.ZenmeRix.My.Resources.Resources.Tol_Bottnav_BackClr
        Me.BLoction.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BLoction.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BLoction.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.BLoction.Image = CType(resources.GetObject("BLoction.Image"), System.Drawing.Image)
        Me.BLoction.Location = New System.Drawing.Point(207, 203)
        Me.BLoction.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BLoction.Name = "BLoction"
        Me.BLoction.Size = New System.Drawing.Size(29, 26)
        Me.BLoction.TabIndex = 21
        Me.BLoction.UseVisualStyleBackColor = False
        '
        'LoctionTx
        '
        Me.LoctionTx.BackColor = System.Drawing.Color.White
        Me.LoctionTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "Loction", True))
        Me.LoctionTx.Location = New System.Drawing.Point(237, 203)
        Me.LoctionTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.LoctionTx.Name = "LoctionTx"
        Me.LoctionTx.ReadOnly = True
        Me.LoctionTx.Size = New System.Drawing.Size(229, 26)
        Me.LoctionTx.TabIndex = 20
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.AmarNamTx)
        Me.Panel1.Controls.Add(Me.AmarNoTx)
        Me.Panel1.Controls.Add(Me.MalkNamATx)
        Me.Panel1.Controls.Add(Label46)
        Me.Panel1.Controls.Add(Me.MalkNoTx)
        Me.Panel1.Controls.Add(Label45)
        Me.Panel1.Controls.Add(Label43)
        Me.Panel1.Controls.Add(Label44)
        Me.Panel1.Controls.Add(Me.MalkBros)
        Me.Panel1.Controls.Add(Me.MalkNew)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.BLoction1)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.BLoction)
        Me.Panel1.Controls.Add(Label36)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.MasadCB)
        Me.Panel1.Controls.Add(Me.LoctionTx)
        Me.Panel1.Controls.Add(Me.AdresATx)
        Me.Panel1.Controls.Add(Label10)
        Me.Panel1.Controls.Add(Label5)
        Me.Panel1.Controls.Add(Label35)
        Me.Panel1.Controls.Add(Label9)
        Me.Panel1.Controls.Add(Me.CityCb)
        Me.Panel1.Controls.Add(Label6)
        Me.Panel1.Controls.Add(Me.AqarGhrdTX)
        Me.Panel1.Controls.Add(Label7)
        Me.Panel1.Controls.Add(Label30)
        Me.Panel1.Controls.Add(Me.CountryCb)
        Me.Panel1.Controls.Add(Label32)
        Me.Panel1.Controls.Add(Label33)
        Me.Panel1.Controls.Add(Label24)
        Me.Panel1.Controls.Add(Label31)
        Me.Panel1.Controls.Add(Label28)
        Me.Panel1.Controls.Add(Label29)
        Me.Panel1.Controls.Add(Label17)
        Me.Panel1.Location = New System.Drawing.Point(385, 53)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(534, 335)
        Me.Panel1.TabIndex = 2
        '
        'AmarNamTx
        '
        Me.AmarNamTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmarNamTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "amarName", True))
        Me.AmarNamTx.Location = New System.Drawing.Point(53, 11)
        Me.AmarNamTx.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.AmarNamTx.Name = "AmarNamTx"
        Me.AmarNamTx.Size = New System.Drawing.Size(233, 29)
        Me.AmarNamTx.TabIndex = 1
        Me.AmarNamTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AmarNoTx
        '
        Me.AmarNoTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmarNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "AqarNo", True))
        Me.AmarNoTx.Location = New System.Drawing.Point(362, 11)
        Me.AmarNoTx.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.AmarNoTx.Name = "AmarNoTx"
        Me.AmarNoTx.Size = New System.Drawing.Size(91, 29)
        Me.AmarNoTx.TabIndex = 0
        Me.AmarNoTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MalkNamATx
        '
        Me.MalkNamATx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MalkNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "MalkName", True))
        Me.MalkNamATx.Location = New System.Drawing.Point(3, 43)
        Me.MalkNamATx.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.MalkNamATx.Name = "MalkNamATx"
        Me.MalkNamATx.Size = New System.Drawing.Size(283, 29)
        Me.MalkNamATx.TabIndex = 5
        Me.MalkNamATx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MalkNoTx
        '
        Me.MalkNoTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MalkNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "MalkNo", True))
        Me.MalkNoTx.Location = New System.Drawing.Point(362, 43)
        Me.MalkNoTx.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.MalkNoTx.Name = "MalkNoTx"
        Me.MalkNoTx.Size = New System.Drawing.Size(91, 29)
        Me.MalkNoTx.TabIndex = 4
        Me.MalkNoTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MalkBros
        '
        Me.MalkBros.BackColor = Global.ZenmeRix.My.Resources.Resources.Tol_Bottnav_BackClr
        Me.MalkBros.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MalkBros.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MalkBros.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.MalkBros.Image = CType(resources.GetObject("MalkBros.Image"), System.Drawing.Image)
        Me.MalkBros.Location = New System.Drawing.Point(28, 11)
        Me.MalkBros.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.MalkBros.Name = "MalkBros"
        Me.MalkBros.Size = New System.Drawing.Size(25, 29)
        Me.MalkBros.TabIndex = 2
        Me.MalkBros.UseVisualStyleBackColor = False
        '
        'MalkNew
        '
        Me.MalkNew.BackColor = Global.ZenmeRix.My.Resources.Resources.Tol_Bottnav_BackClr
        Me.MalkNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MalkNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MalkNew.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.MalkNew.Location = New System.Drawing.Point(3, 11)
        Me.MalkNew.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.MalkNew.Name = "MalkNew"
        Me.MalkNew.Size = New System.Drawing.Size(25, 29)
        Me.MalkNew.TabIndex = 3
        Me.MalkNew.Text = "جديد"
        Me.MalkNew.UseVisualStyleBackColor = False
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "AqarPricm", True))
        Me.Label23.Location = New System.Drawing.Point(337, 109)
        Me.Label23.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(68, 29)
        Me.Label23.TabIndex = 9
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "RomAdd", True))
        Me.Label22.Location = New System.Drawing.Point(182, 109)
        Me.Label22.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(68, 29)
        Me.Label22.TabIndex = 10
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "WKDAK", True))
        Me.Label21.Location = New System.Drawing.Point(182, 78)
        Me.Label21.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(68, 29)
        Me.Label21.TabIndex = 7
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "Mesah", True))
        Me.Label16.Location = New System.Drawing.Point(4, 203)
        Me.Label16.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(82, 29)
        Me.Label16.TabIndex = 17
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "RakmMelkiatAr", True))
        Me.Label15.Location = New System.Drawing.Point(4, 172)
        Me.Label15.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(82, 29)
        Me.Label15.TabIndex = 16
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "RakmTot", True))
        Me.Label14.Location = New System.Drawing.Point(4, 141)
        Me.Label14.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(82, 29)
        Me.Label14.TabIndex = 13
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "RakmSt3", True))
        Me.Label13.Location = New System.Drawing.Point(4, 110)
        Me.Label13.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 29)
        Me.Label13.TabIndex = 11
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "RakmSf", True))
        Me.Label8.Location = New System.Drawing.Point(4, 79)
        Me.Label8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(82, 29)
        Me.Label8.TabIndex = 8
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "Notes", True))
        Me.TextBox2.Location = New System.Drawing.Point(4, 262)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(462, 64)
        Me.TextBox2.TabIndex = 24
        '
        'MasadCB
        '
        Me.MasadCB.AutoSize = True
        Me.MasadCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.AqarBindingSource, "Masad", True))
        Me.MasadCB.Enabled = False
        Me.MasadCB.ForeColor = System.Drawing.Color.Blue
        Me.MasadCB.Location = New System.Drawing.Point(338, 80)
        Me.MasadCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MasadCB.Name = "MasadCB"
        Me.MasadCB.Size = New System.Drawing.Size(83, 23)
        Me.MasadCB.TabIndex = 6
        Me.MasadCB.Text = "س0100001234"
        Me.MasadCB.UseVisualStyleBackColor = True
        '
        'AqarGhrdTX
        '
        Me.AqarGhrdTX.BackColor = System.Drawing.Color.White
        Me.AqarGhrdTX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "AqarGhrdt", True))
        Me.AqarGhrdTX.Location = New System.Drawing.Point(182, 141)
        Me.AqarGhrdTX.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.AqarGhrdTX.Name = "AqarGhrdTX"
        Me.AqarGhrdTX.ReadOnly = True
        Me.AqarGhrdTX.Size = New System.Drawing.Size(223, 26)
        Me.AqarGhrdTX.TabIndex = 12
        '
        'AqarIDTx
        '
        Me.AqarIDTx.BackColor = System.Drawing.Color.White
        Me.AqarIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AqarIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MahalBindingSource, "AqarID", True))
        Me.AqarIDTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.AqarIDTx.Location = New System.Drawing.Point(0, 0)
        Me.AqarIDTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.AqarIDTx.Name = "AqarIDTx"
        Me.AqarIDTx.Size = New System.Drawing.Size(23, 10)
        Me.AqarIDTx.TabIndex = 63
        '
        'MalkIDTx
        '
        Me.MalkIDTx.BackColor = System.Drawing.Color.White
        Me.MalkIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MalkIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "MalkID", True))
        Me.MalkIDTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.MalkIDTx.Location = New System.Drawing.Point(0, 0)
        Me.MalkIDTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MalkIDTx.Name = "MalkIDTx"
        Me.MalkIDTx.Size = New System.Drawing.Size(23, 10)
        Me.MalkIDTx.TabIndex = 62
        '
        'AmaerIDTx
        '
        Me.AmaerIDTx.BackColor = System.Drawing.Color.White
        Me.AmaerIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AmaerIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MahalBindingSource, "AmaerID", True))
        Me.AmaerIDTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.AmaerIDTx.Location = New System.Drawing.Point(0, 0)
        Me.AmaerIDTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.AmaerIDTx.MaxLength = 12
        Me.AmaerIDTx.Name = "AmaerIDTx"
        Me.AmaerIDTx.Size = New System.Drawing.Size(23, 10)
        Me.AmaerIDTx.TabIndex = 85
        Me.AmaerIDTx.TabStop = False
        Me.AmaerIDTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OleDbDataAdapter11
        '
        Me.OleDbDataAdapter11.DeleteCommand = Me.DeleteCommand10
        Me.OleDbDataAdapter11.InsertCommand = Me.InsertCommand10
        Me.OleDbDataAdapter11.SelectCommand = Me.SelectCommand9
        Me.OleDbDataAdapter11.UpdateCommand = Me.UpdateCommand10
        '
        'OleDbDataAdapter7
        '
        Me.OleDbDataAdapter7.DeleteCommand = Me.DeleteCommand8
        Me.OleDbDataAdapter7.InsertCommand = Me.InsertCommand8
        Me.OleDbDataAdapter7.SelectCommand = Me.SelectCommand3
        Me.OleDbDataAdapter7.UpdateCommand = Me.UpdateCommand8
        '
        'OleDbDataAdapter13
        '
        Me.OleDbDataAdapter13.DeleteCommand = Me.DeleteCommand29
        Me.OleDbDataAdapter13.InsertCommand = Me.InsertCommand18
        Me.OleDbDataAdapter13.SelectCommand = Me.SelectCommand21
        Me.OleDbDataAdapter13.UpdateCommand = Me.UpdateCommand12
        '
        'OleDbDataAdapter14
        '
        Me.OleDbDataAdapter14.InsertCommand = Me.InsertCommand17
        Me.OleDbDataAdapter14.SelectCommand = Me.SelectCommand36
        Me.OleDbDataAdapter14.UpdateCommand = Me.UpdateCommand38
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.AkdNoTx, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.AqdEgar, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.RaqmTx, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.MoagrahCB, 3, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(924, 33)
        Me.TableLayoutPanel2.TabIndex = 104
        '
        'AkdNoTx
        '
        Me.AkdNoTx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AkdNoTx.AutoSize = True
        Me.AkdNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MahalBindingSource, "Akd", True))
        Me.AkdNoTx.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.AkdNoTx.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.AkdNoTx.Location = New System.Drawing.Point(723, 3)
        Me.AkdNoTx.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.AkdNoTx.Name = "AkdNoTx"
        Me.AkdNoTx.Size = New System.Drawing.Size(24, 27)
        Me.AkdNoTx.TabIndex = 98
        Me.AkdNoTx.TabStop = True
        Me.AkdNoTx.Text = " "
        Me.AkdNoTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AqdEgar
        '
        Me.AqdEgar.BackColor = Global.ZenmeRix.My.Resources.Resources.Tol_Bottnav_BackClr
        Me.AqdEgar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AqdEgar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AqdEgar.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AqdEgar.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.AqdEgar.Location = New System.Drawing.Point(788, 1)
        Me.AqdEgar.Margin = New System.Windows.Forms.Padding(5, 1, 1, 1)
        Me.AqdEgar.Name = "AqdEgar"
        Me.AqdEgar.Size = New System.Drawing.Size(131, 31)
        Me.AqdEgar.TabIndex = 0
        Me.AqdEgar.Text = "إلغاء عقد الإيجار"
        Me.AqdEgar.UseVisualStyleBackColor = False
        '
        'RaqmTx
        '
        Me.RaqmTx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RaqmTx.AutoSize = True
        Me.RaqmTx.Location = New System.Drawing.Point(747, 3)
        Me.RaqmTx.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.RaqmTx.Name = "RaqmTx"
        Me.RaqmTx.Size = New System.Drawing.Size(40, 27)
        Me.RaqmTx.TabIndex = 97
        Me.RaqmTx.Text = "الرقم:"
        Me.RaqmTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MoagrahCB
        '
        Me.MoagrahCB.BackColor = System.Drawing.Color.LightCoral
        Me.MoagrahCB.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MoagrahCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MahalBindingSource, "Moagrah", True))
        Me.MoagrahCB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MoagrahCB.Enabled = False
        Me.MoagrahCB.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.MoagrahCB.ForeColor = System.Drawing.Color.Red
        Me.MoagrahCB.Location = New System.Drawing.Point(3, 3)
        Me.MoagrahCB.Name = "MoagrahCB"
        Me.MoagrahCB.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.MoagrahCB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MoagrahCB.Size = New System.Drawing.Size(717, 27)
        Me.MoagrahCB.TabIndex = 96
        Me.MoagrahCB.Text = "معجرة"
        Me.MoagrahCB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MoagrahCB.UseVisualStyleBackColor = True
        '
        'OleDbDataAdapter15
        '
        Me.OleDbDataAdapter15.DeleteCommand = Me.DeleteCommand30
        Me.OleDbDataAdapter15.InsertCommand = Me.InsertCommand27
        Me.OleDbDataAdapter15.SelectCommand = Me.SelectCommand24
        Me.OleDbDataAdapter15.UpdateCommand = Me.UpdateCommand17
        '
        'Mahal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(924, 476)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Label47)
        Me.Controls.Add(Label27)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Tol_Btn)
        Me.Controls.Add(Me.Tnql)
        Me.Controls.Add(Me.AmaerIDTx)
        Me.Controls.Add(Me.MalkIDTx)
        Me.Controls.Add(Me.AqarIDTx)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Mahal"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "بيانات عن المحل"
        CType(Me.Tol_Btn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tol_Btn.ResumeLayout(False)
        Me.Tol_Btn.PerformLayout()
        CType(Me.MahalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AqarElecDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tnql.ResumeLayout(False)
        Me.Tnql.PerformLayout()
        CType(Me.AqarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NshatMahalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AqarElecDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.RomAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HamamatTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MdakhlAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CitiesTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountryTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
