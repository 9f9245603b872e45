Partial Class Shaqaqe
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label20 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim RahnAqarLbl As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim AmarNamLbl As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label41 As System.Windows.Forms.Label
        Dim Label40 As System.Windows.Forms.Label
        Dim Label38 As System.Windows.Forms.Label
        Dim Label39 As System.Windows.Forms.Label
        Dim Label33 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label42 As System.Windows.Forms.Label
        Dim Label48 As System.Windows.Forms.Label
        Dim Label36 As System.Windows.Forms.Label
        Dim Label43 As System.Windows.Forms.Label
        Dim Label44 As System.Windows.Forms.Label
        Dim Label45 As System.Windows.Forms.Label
        Dim Label46 As System.Windows.Forms.Label
        Dim Label47 As System.Windows.Forms.Label
        Dim Label49 As System.Windows.Forms.Label
        Dim Label50 As System.Windows.Forms.Label
        Dim Label51 As System.Windows.Forms.Label
        Dim Label52 As System.Windows.Forms.Label
        Dim Label53 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Shaqaqe))
        Me.Tol_Btn = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.TasgelAqarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenmeRixDataSet = New ZenmeRix.ZenmeRixDataSet()
        Me.BNew = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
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
        Me.MalkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AsasCB = New System.Windows.Forms.ComboBox()
        Me.TasgelAqarBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenmeRixDataSet1 = New ZenmeRix.ZenmeRixDataSet()
        Me.TabeqNoTx = New System.Windows.Forms.NumericUpDown()
        Me.MatabkhRofofCB = New System.Windows.Forms.CheckBox()
        Me.GrafSumTx = New System.Windows.Forms.NumericUpDown()
        Me.MagalsAddTx = New System.Windows.Forms.NumericUpDown()
        Me.MatabkhAddTx = New System.Windows.Forms.NumericUpDown()
        Me.HamamatAddTx = New System.Windows.Forms.NumericUpDown()
        Me.SharfatAddTx = New System.Windows.Forms.NumericUpDown()
        Me.MaishaAddTx = New System.Windows.Forms.NumericUpDown()
        Me.NomAddTx = New System.Windows.Forms.NumericUpDown()
        Me.GazeCB = New System.Windows.Forms.CheckBox()
        Me.CityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CountryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter2 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter3 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDataAdapter4 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.AqarStatCB = New System.Windows.Forms.ComboBox()
        Me.TashtebTypCB = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.VatTaxTx = New System.Windows.Forms.TextBox()
        Me.EgarPricTx = New System.Windows.Forms.TextBox()
        Me.TaxEgarLb = New System.Windows.Forms.Label()
        Me.EgarNoTaxTx = New System.Windows.Forms.TextBox()
        Me.WaghhCB = New System.Windows.Forms.ComboBox()
        Me.KahrbaadadTx = New System.Windows.Forms.ComboBox()
        Me.NotsTx = New System.Windows.Forms.TextBox()
        Me.SomPricTx = New System.Windows.Forms.TextBox()
        Me.TakeefCB = New System.Windows.Forms.CheckBox()
        Me.MesahTx = New System.Windows.Forms.TextBox()
        Me.AqarNoTx = New System.Windows.Forms.TextBox()
        Me.AqdEgar = New System.Windows.Forms.Button()
        Me.MoagrahCB = New System.Windows.Forms.CheckBox()
        Me.AmaerIDTx = New System.Windows.Forms.TextBox()
        Me.MalkIDTx = New System.Windows.Forms.TextBox()
        Me.AqarIDTx = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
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
        Me.BLoction1 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.BLoction = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.MasadCB = New System.Windows.Forms.CheckBox()
        Me.LoctionTx = New System.Windows.Forms.TextBox()
        Me.AdresATx = New System.Windows.Forms.TextBox()
        Me.CityCb = New System.Windows.Forms.ComboBox()
        Me.AqarGhrdTX = New System.Windows.Forms.TextBox()
        Me.CountryCb = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.AkdNoTx = New System.Windows.Forms.LinkLabel()
        Me.RaqmTx = New System.Windows.Forms.Label()
        Me.OleDbDataAdapter5 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand5 = New System.Data.OleDb.OleDbCommand()
        Label20 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        RahnAqarLbl = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label24 = New System.Windows.Forms.Label()
        Label25 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        AmarNamLbl = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label28 = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label29 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label27 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        Label41 = New System.Windows.Forms.Label()
        Label40 = New System.Windows.Forms.Label()
        Label38 = New System.Windows.Forms.Label()
        Label39 = New System.Windows.Forms.Label()
        Label33 = New System.Windows.Forms.Label()
        Label31 = New System.Windows.Forms.Label()
        Label42 = New System.Windows.Forms.Label()
        Label48 = New System.Windows.Forms.Label()
        Label36 = New System.Windows.Forms.Label()
        Label43 = New System.Windows.Forms.Label()
        Label44 = New System.Windows.Forms.Label()
        Label45 = New System.Windows.Forms.Label()
        Label46 = New System.Windows.Forms.Label()
        Label47 = New System.Windows.Forms.Label()
        Label49 = New System.Windows.Forms.Label()
        Label50 = New System.Windows.Forms.Label()
        Label51 = New System.Windows.Forms.Label()
        Label52 = New System.Windows.Forms.Label()
        Label53 = New System.Windows.Forms.Label()
        CType(Me.Tol_Btn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tol_Btn.SuspendLayout()
        CType(Me.TasgelAqarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tnql.SuspendLayout()
        CType(Me.MalkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TasgelAqarBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabeqNoTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrafSumTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MagalsAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MatabkhAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HamamatAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SharfatAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaishaAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NomAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(62, 147)
        Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(87, 19)
        Label20.TabIndex = 56
        Label20.Text = "التسلسل   :"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(64, 59)
        Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(93, 19)
        Label19.TabIndex = 58
        Label19.Text = "نوع التشطيب :"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(63, 175)
        Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(91, 19)
        Label18.TabIndex = 60
        Label18.Text = "الحالة   :"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(64, 87)
        Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(89, 19)
        Label4.TabIndex = 62
        Label4.Text = "الواجهة   :"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(63, 204)
        Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(92, 19)
        Label17.TabIndex = 64
        Label17.Text = "رقم الطابق   :"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(65, 115)
        Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(93, 19)
        Label7.TabIndex = 66
        Label7.Text = "عدد الواجهات :"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(290, 38)
        Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(86, 19)
        Label3.TabIndex = 4
        Label3.Text = "اسم المشروع   :"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(272, 159)
        Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(38, 19)
        Label1.TabIndex = 70
        Label1.Text = "غاز"
        '
        'RahnAqarLbl
        '
        RahnAqarLbl.AutoSize = True
        RahnAqarLbl.Location = New System.Drawing.Point(268, 178)
        RahnAqarLbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        RahnAqarLbl.Name = "RahnAqarLbl"
        RahnAqarLbl.Size = New System.Drawing.Size(93, 19)
        RahnAqarLbl.TabIndex = 76
        RahnAqarLbl.Text = "تم الرهن على العقار"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(64, 33)
        Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(99, 19)
        Label6.TabIndex = 54
        Label6.Text = "رقم الشقة         : "
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(273, 201)
        Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(79, 19)
        Label5.TabIndex = 78
        Label5.Text = "عدد المعايير"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.ForeColor = System.Drawing.Color.Blue
        Label10.Location = New System.Drawing.Point(174, 33)
        Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(72, 19)
        Label10.TabIndex = 92
        Label10.Text = "الوصف   :"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.ForeColor = System.Drawing.Color.Blue
        Label24.Location = New System.Drawing.Point(602, 33)
        Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(87, 19)
        Label24.TabIndex = 93
        Label24.Text = "بيانات العقار"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.BackColor = System.Drawing.SystemColors.Window
        Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Label25.Location = New System.Drawing.Point(1, 1)
        Label25.Margin = New System.Windows.Forms.Padding(1)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(138, 50)
        Label25.TabIndex = 2
        Label25.Text = "السعر + الضريبة"
        Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.BackColor = System.Drawing.SystemColors.Window
        Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Label2.Location = New System.Drawing.Point(246, 1)
        Label2.Margin = New System.Windows.Forms.Padding(1)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(129, 50)
        Label2.TabIndex = 0
        Label2.Text = "بدون الضريبة"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AmarNamLbl
        '
        AmarNamLbl.AutoSize = True
        AmarNamLbl.Location = New System.Drawing.Point(289, 67)
        AmarNamLbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        AmarNamLbl.Name = "AmarNamLbl"
        AmarNamLbl.Size = New System.Drawing.Size(89, 19)
        AmarNamLbl.TabIndex = 6
        AmarNamLbl.Text = "اسم العمارة"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Arial", 9.0!)
        Label8.ForeColor = System.Drawing.Color.Blue
        Label8.Location = New System.Drawing.Point(309, 246)
        Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(56, 17)
        Label8.TabIndex = 27
        Label8.Text = "العنوان"
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Location = New System.Drawing.Point(287, 120)
        Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(89, 19)
        Label28.TabIndex = 10
        Label28.Text = "الإحداثيات ص"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(294, 92)
        Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(60, 19)
        Label26.TabIndex = 8
        Label26.Text = "المتبقي"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(272, 140)
        Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(58, 19)
        Label12.TabIndex = 12
        Label12.Text = "الرخص"
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Location = New System.Drawing.Point(297, 231)
        Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(74, 19)
        Label29.TabIndex = 68
        Label29.Text = "اسم المباع له"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(297, 14)
        Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(73, 19)
        Label11.TabIndex = 0
        Label11.Text = "اسم العقار"
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Location = New System.Drawing.Point(67, 8)
        Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(62, 19)
        Label27.TabIndex = 2
        Label27.Text = "المساحة"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Location = New System.Drawing.Point(119, 236)
        Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(50, 19)
        Label30.TabIndex = 20
        Label30.Text = "الموقع "
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.Location = New System.Drawing.Point(452, 17)
        Label41.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(82, 19)
        Label41.TabIndex = 123
        Label41.Text = "الشهر القادم"
        Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.Location = New System.Drawing.Point(286, 16)
        Label40.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(84, 19)
        Label40.TabIndex = 125
        Label40.Text = "الشهر الماضي"
        Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Location = New System.Drawing.Point(450, 48)
        Label38.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(76, 19)
        Label38.TabIndex = 123
        Label38.Text = "بعد بكرة"
        Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.Location = New System.Drawing.Point(283, 49)
        Label39.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(78, 19)
        Label39.TabIndex = 125
        Label39.Text = "أمس الأول"
        Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Label33.ForeColor = System.Drawing.Color.Blue
        Label33.Location = New System.Drawing.Point(466, 260)
        Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(68, 51)
        Label33.TabIndex = 87
        Label33.Text = "تفاصيل العقار"
        Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Location = New System.Drawing.Point(85, 208)
        Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(100, 19)
        Label31.TabIndex = 50
        Label31.Text = "الدولة           :"
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.Location = New System.Drawing.Point(86, 85)
        Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(86, 19)
        Label42.TabIndex = 42
        Label42.Text = "المساحة  :"
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.Location = New System.Drawing.Point(425, 84)
        Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(57, 19)
        Label48.TabIndex = 86
        Label48.Text = "القسم "
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Location = New System.Drawing.Point(87, 178)
        Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(73, 19)
        Label36.TabIndex = 48
        Label36.Text = "المدينة   :"
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.Location = New System.Drawing.Point(86, 114)
        Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(82, 19)
        Label43.TabIndex = 44
        Label43.Text = ""
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.Location = New System.Drawing.Point(86, 147)
        Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(81, 19)
        Label44.TabIndex = 46
        Label44.Text = ""
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Location = New System.Drawing.Point(405, 143)
        Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(109, 19)
        Label45.TabIndex = 84
        Label45.Text = ""
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.Location = New System.Drawing.Point(249, 83)
        Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(79, 19)
        Label46.TabIndex = 50
        Label46.Text = ""
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.Location = New System.Drawing.Point(250, 114)
        Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(74, 19)
        Label47.TabIndex = 53
        Label47.Text = ""
        '
        'Label49
        '
        Label49.AutoSize = True
        Label49.Location = New System.Drawing.Point(469, 206)
        Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(53, 19)
        Label49.TabIndex = 66
        Label49.Text = ""
        '
        'Label50
        '
        Label50.AutoSize = True
        Label50.Location = New System.Drawing.Point(404, 114)
        Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(85, 19)
        Label50.TabIndex = 56
        Label50.Text = ""
        '
        'Label51
        '
        Label51.AutoSize = True
        Label51.Location = New System.Drawing.Point(282, 174)
        Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(55, 19)
        Label51.TabIndex = 121
        Label51.Text = ""
        '
        'Label52
        '
        Label52.AutoSize = True
        Label52.Location = New System.Drawing.Point(465, 173)
        Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(49, 19)
        Label52.TabIndex = 120
        Label52.Text = ""
        '
        'Label53
        '
        Label53.AutoSize = True
        Label53.Location = New System.Drawing.Point(466, 236)
        Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(55, 19)
        Label53.TabIndex = 54
        Label53.Text = ""
        '
        'Tol_Btn
        '
        Me.Tol_Btn.AddNewItem = Nothing
        Me.Tol_Btn.AutoSize = False
        Me.Tol_Btn.BackColor = System.Drawing.Color.DarkCyan
        Me.Tol_Btn.BindingSource = Me.TasgelAqarBindingSource
        Me.Tol_Btn.CountItem = Nothing
        Me.Tol_Btn.DeleteItem = Nothing
        Me.Tol_Btn.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tol_Btn.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Tol_Btn.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tol_Btn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BNew, Me.ToolStripSeparator1, Me.BSav, Me.ToolStripSeparator2, Me.BEdt, Me.ToolStripSeparator3, Me.BDelt, Me.ToolStripSeparator4, Me.BFind, Me.ToolStripSeparator5, Me.BPrnt, Me.BExt, Me.ToolStripSeparator6, Me.ToolStripSeparator9, Me.BReport})
        Me.Tol_Btn.Location = New System.Drawing.Point(0, 424)
        Me.Tol_Btn.MoveFirstItem = Nothing
        Me.Tol_Btn.MoveLastItem = Nothing
        Me.Tol_Btn.MoveNextItem = Nothing
        Me.Tol_Btn.MovePreviousItem = Nothing
        Me.Tol_Btn.Name = "Tol_Btn"
        Me.Tol_Btn.PositionItem = Nothing
        Me.Tol_Btn.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tol_Btn.Size = New System.Drawing.Size(928, 52)
        Me.Tol_Btn.TabIndex = 3
        Me.Tol_Btn.TabStop = True
        Me.Tol_Btn.Text = "Zzzzzzzzzzzzz"
        '
        'TasgelAqarBindingSource
        '
        Me.TasgelAqarBindingSource.DataMember = "Shaqaqe"
        Me.TasgelAqarBindingSource.DataSource = Me.ZenmeRixDataSet
        '
        'ZenmeRixDataSet
        '
        Me.ZenmeRixDataSet.DataSetName = "ZenmeRixDataSet"
        Me.ZenmeRixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BNew
        '
        Me.BNew.Enabled = False
        Me.BNew.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.BNew.Image = CType(resources.GetObject("BNew.Image"), System.Drawing.Image)
        Me.BNew.Name = "BNew"
        Me.BNew.RightToLeftAutoMirrorImage = True
        Me.BNew.Size = New System.Drawing.Size(84, 49)
        Me.BNew.Text = "إضافة جديد"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 52)
        '
        'BSav
        '
        Me.BSav.Enabled = False
        Me.BSav.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.BSav.Image = CType(resources.GetObject("BSav.Image"), System.Drawing.Image)
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(82, 49)
        Me.BSav.Text = "ترحيل / حفظ"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 52)
        '
        'BEdt
        '
        Me.BEdt.Enabled = False
        Me.BEdt.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.BEdt.Image = CType(resources.GetObject("BEdt.Image"), System.Drawing.Image)
        Me.BEdt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(91, 49)
        Me.BEdt.Text = "تعديل / رجوع"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 52)
        '
        'BDelt
        '
        Me.BDelt.Enabled = False
        Me.BDelt.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.BDelt.Image = CType(resources.GetObject("BDelt.Image"), System.Drawing.Image)
        Me.BDelt.Name = "BDelt"
        Me.BDelt.RightToLeftAutoMirrorImage = True
        Me.BDelt.Size = New System.Drawing.Size(85, 49)
        Me.BDelt.Text = "حذف / غاء"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 52)
        '
        'BFind
        '
        Me.BFind.Enabled = False
        Me.BFind.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.BFind.Image = CType(resources.GetObject("BFind.Image"), System.Drawing.Image)
        Me.BFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BFind.Name = "BFind"
        Me.BFind.Size = New System.Drawing.Size(78, 49)
        Me.BFind.Text = "بحث / عرض"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 52)
        '
        'BPrnt
        '
        Me.BPrnt.Enabled = False
        Me.BPrnt.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.BPrnt.Image = CType(resources.GetObject("BPrnt.Image"), System.Drawing.Image)
        Me.BPrnt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.Size = New System.Drawing.Size(113, 49)
        Me.BPrnt.Text = "الطبــــــاعه"
        '
        'BExt
        '
        Me.BExt.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExt.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.BExt.Image = CType(resources.GetObject("BExt.Image"), System.Drawing.Image)
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(93, 49)
        Me.BExt.Text = "خـــــــــروج"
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
        Me.BReport.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.BReport.Image = My.Resources.Print_32x32
        Me.BReport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BReport.Name = "BReport"
        Me.BReport.Size = New System.Drawing.Size(85, 49)
        Me.BReport.Text = "طباعة الشيك"
        '
        'RB_Mstagry
        '
        Me.RB_Mstagry.Name = "RB_Mstagry"
        Me.RB_Mstagry.Size = New System.Drawing.Size(189, 24)
        Me.RB_Mstagry.Text = "مستأجرين رهن الشقة"
        '
        'RB_Mosafat
        '
        Me.RB_Mosafat.Name = "RB_Mosafat"
        Me.RB_Mosafat.Size = New System.Drawing.Size(189, 24)
        Me.RB_Mosafat.Text = "الملحقات المضافة للعقار"
        '
        'Add_New
        '
        Me.Add_New.AutoSize = False
        Me.Add_New.Enabled = False
        Me.Add_New.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Add_New.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Add_New.Name = "Add_New"
        Me.Add_New.Size = New System.Drawing.Size(100, 22)
        '
        'Tnql
        '
        Me.Tnql.AddNewItem = Nothing
        Me.Tnql.BackColor = System.Drawing.Color.DarkCyan
        Me.Tnql.BindingSource = Me.TasgelAqarBindingSource
        Me.Tnql.CountItem = Me.ToolStripLabel1
        Me.Tnql.CountItemFormat = "من {0}"
        Me.Tnql.DeleteItem = Nothing
        Me.Tnql.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tnql.Enabled = False
        Me.Tnql.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Tnql.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tnql.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Add_New, Me.MovFrst, Me.Movprv, Me.ToolStripSeparator7, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator8, Me.MovNxt, Me.MovLast, Me.ToolStripLabel2, Me.TSDViowRow, Me.ViowRowLbl})
        Me.Tnql.Location = New System.Drawing.Point(0, 476)
        Me.Tnql.MoveFirstItem = Me.MovFrst
        Me.Tnql.MoveLastItem = Me.MovLast
        Me.Tnql.MoveNextItem = Me.MovNxt
        Me.Tnql.MovePreviousItem = Me.Movprv
        Me.Tnql.Name = "Tnql"
        Me.Tnql.PositionItem = Me.ToolStripTextBox1
        Me.Tnql.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tnql.Size = New System.Drawing.Size(928, 25)
        Me.Tnql.TabIndex = 4
        Me.Tnql.Text = "Zzzzzzzzzzzzz"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripLabel1.Text = "من {0}"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripLabel1.ToolTipText = "العدد الكلي"
        '
        'MovFrst
        '
        Me.MovFrst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovFrst.Image = CType(resources.GetObject("MovFrst.Image"), System.Drawing.Image)
        Me.MovFrst.Name = "MovFrst"
        Me.MovFrst.RightToLeftAutoMirrorImage = True
        Me.MovFrst.Size = New System.Drawing.Size(23, 22)
        Me.MovFrst.Text = "الأول"
        '
        'Movprv
        '
        Me.Movprv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Movprv.Image = CType(resources.GetObject("Movprv.Image"), System.Drawing.Image)
        Me.Movprv.Name = "Movprv"
        Me.Movprv.RightToLeftAutoMirrorImage = True
        Me.Movprv.Size = New System.Drawing.Size(23, 22)
        Me.Movprv.Text = "السابق"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "رقم السجل"
        Me.ToolStripTextBox1.BackColor = System.Drawing.Color.DarkCyan
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox1.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(115, 25)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolStripTextBox1.ToolTipText = "مكان التسجيل"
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
        Me.MovNxt.Text = "التالي"
        '
        'MovLast
        '
        Me.MovLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovLast.Image = CType(resources.GetObject("MovLast.Image"), System.Drawing.Image)
        Me.MovLast.Name = "MovLast"
        Me.MovLast.RightToLeftAutoMirrorImage = True
        Me.MovLast.Size = New System.Drawing.Size(23, 22)
        Me.MovLast.Text = "الأخير"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(84, 22)
        Me.ToolStripLabel2.Text = "عدد السجلات "
        '
        'TSDViowRow
        '
        Me.TSDViowRow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSDViowRow.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMAll, Me.TSM1000, Me.TSM500, Me.TSM100, Me.TSM50, Me.TSM25, Me.TSM10, Me.TSM5, Me.TSM1})
        Me.TSDViowRow.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.TSDViowRow.Image = CType(resources.GetObject("TSDViowRow.Image"), System.Drawing.Image)
        Me.TSDViowRow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSDViowRow.Name = "TSDViowRow"
        Me.TSDViowRow.Size = New System.Drawing.Size(99, 22)
        Me.TSDViowRow.Text = "عدد  الظاهر"
        Me.TSDViowRow.ToolTipText = "عدد الظاهر في القائمة"
        '
        'TSMAll
        '
        Me.TSMAll.Name = "TSMAll"
        Me.TSMAll.Size = New System.Drawing.Size(161, 22)
        Me.TSMAll.Text = "الجميع"
        '
        'TSM1000
        '
        Me.TSM1000.Name = "TSM1000"
        Me.TSM1000.Size = New System.Drawing.Size(161, 22)
        Me.TSM1000.Text = "الاول 1000 سجل"
        '
        'TSM500
        '
        Me.TSM500.Name = "TSM500"
        Me.TSM500.Size = New System.Drawing.Size(161, 22)
        Me.TSM500.Text = "الاول 500 سجل"
        '
        'TSM100
        '
        Me.TSM100.Name = "TSM100"
        Me.TSM100.Size = New System.Drawing.Size(161, 22)
        Me.TSM100.Text = "الاول 100 سجل"
        '
        'TSM50
        '
        Me.TSM50.Name = "TSM50"
        Me.TSM50.Size = New System.Drawing.Size(161, 22)
        Me.TSM50.Text = "الاول 50 سجل"
        '
        'TSM25
        '
        Me.TSM25.Name = "TSM25"
        Me.TSM25.Size = New System.Drawing.Size(161, 22)
        Me.TSM25.Text = "الاول 25 سجل"
        '
        'TSM10
        '
        Me.TSM10.Name = "TSM10"
        Me.TSM10.Size = New System.Drawing.Size(161, 22)
        Me.TSM10.Text = "الاول 10 سجل"
        '
        'TSM5
        '
        Me.TSM5.Name = "TSM5"
        Me.TSM5.Size = New System.Drawing.Size(161, 22)
        Me.TSM5.Text = "الاول 5 سجل"
        '
        'TSM1
        '
        Me.TSM1.Name = "TSM1"
        Me.TSM1.Size = New System.Drawing.Size(161, 22)
        Me.TSM1.Text = "الاول 1 سجل"
        '
        'ViowRowLbl
        '
        Me.ViowRowLbl.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ViowRowLbl.Name = "ViowRowLbl"
        Me.ViowRowLbl.Size = New System.Drawing.Size(16, 22)
        Me.ViowRowLbl.Text = "0"
        '
        'MalkBindingSource
        '
        Me.MalkBindingSource.DataMember = "Amaer"
        Me.MalkBindingSource.DataSource = Me.ZenmeRixDataSet
        '
        'AsasCB
        '
        Me.AsasCB.BackColor = System.Drawing.SystemColors.Window
        Me.AsasCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasgelAqarBindingSource, "نوع_التسجيل", True))
        Me.AsasCB.DataSource = Me.TasgelAqarBindingSource1
        Me.AsasCB.DisplayMember = "نوع_التسجيل"
        Me.AsasCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AsasCB.FormattingEnabled = True
        Me.AsasCB.Location = New System.Drawing.Point(164, 36)
        Me.AsasCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.AsasCB.MaxLength = 15
        Me.AsasCB.Name = "AsasCB"
        Me.AsasCB.Size = New System.Drawing.Size(130, 26)
        Me.AsasCB.TabIndex = 5
        Me.AsasCB.ValueMember = "نوع_التسجيل"
        '
        'TasgelAqarBindingSource1
        '
        Me.TasgelAqarBindingSource1.DataMember = "تسجيل_عقار"
        Me.TasgelAqarBindingSource1.DataSource = Me.ZenmeRixDataSet1
        '
        'ZenmeRixDataSet1
        '
        Me.ZenmeRixDataSet1.DataSetName = "ZenmeRixDataSet"
        Me.ZenmeRixDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabeqNoTx
        '
        Me.TabeqNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TasgelAqarBindingSource, "نوع_الملحق", True))
        Me.TabeqNoTx.Location = New System.Drawing.Point(211, 199)
        Me.TabeqNoTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TabeqNoTx.Name = "TabeqNoTx"
        Me.TabeqNoTx.Size = New System.Drawing.Size(59, 26)
        Me.TabeqNoTx.TabIndex = 16
        Me.TabeqNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MatabkhRofofCB
        '
        Me.MatabkhRofofCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MatabkhRofofCB.AutoSize = True
        Me.MatabkhRofofCB.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TasgelAqarBindingSource, "عدد_الملحق", True))
        Me.MatabkhRofofCB.ForeColor = System.Drawing.Color.Blue
        Me.MatabkhRofofCB.Location = New System.Drawing.Point(187, 178)
        Me.MatabkhRofofCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MatabkhRofofCB.Name = "MatabkhRofofCB"
        Me.MatabkhRofofCB.Size = New System.Drawing.Size(83, 23)
        Me.MatabkhRofofCB.TabIndex = 15
        Me.MatabkhRofofCB.Text = "موافق عليه"
        Me.MatabkhRofofCB.UseVisualStyleBackColor = True
        '
        'GrafSumTx
        '
        Me.GrafSumTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TasgelAqarBindingSource, "عداد_الملحقات", True))
        Me.GrafSumTx.Location = New System.Drawing.Point(4, 114)
        Me.GrafSumTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.GrafSumTx.Name = "GrafSumTx"
        Me.GrafSumTx.Size = New System.Drawing.Size(61, 26)
        Me.GrafSumTx.TabIndex = 21
        Me.GrafSumTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MagalsAddTx
        '
        Me.MagalsAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TasgelAqarBindingSource, "مغاسل", True))
        Me.MagalsAddTx.Location = New System.Drawing.Point(3, 85)
        Me.MagalsAddTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MagalsAddTx.Name = "MagalsAddTx"
        Me.MagalsAddTx.Size = New System.Drawing.Size(61, 26)
        Me.MagalsAddTx.TabIndex = 20
        Me.MagalsAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MatabkhAddTx
        '
        Me.MatabkhAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TasgelAqarBindingSource, "مطبخ", True))
        Me.MatabkhAddTx.Location = New System.Drawing.Point(4, 143)
        Me.MatabkhAddTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MatabkhAddTx.Name = "MatabkhAddTx"
        Me.MatabkhAddTx.Size = New System.Drawing.Size(61, 26)
        Me.MatabkhAddTx.TabIndex = 22
        Me.MatabkhAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HamamatAddTx
        '
        Me.HamamatAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TasgelAqarBindingSource, "حمامات", True))
        Me.HamamatAddTx.Location = New System.Drawing.Point(5, 172)
        Me.HamamatAddTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.HamamatAddTx.Name = "HamamatAddTx"
        Me.HamamatAddTx.Size = New System.Drawing.Size(59, 26)
        Me.HamamatAddTx.TabIndex = 23
        Me.HamamatAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SharfatAddTx
        '
        Me.SharfatAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TasgelAqarBindingSource, "شرفات", True))
        Me.SharfatAddTx.Location = New System.Drawing.Point(5, 202)
        Me.SharfatAddTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.SharfatAddTx.Name = "SharfatAddTx"
        Me.SharfatAddTx.Size = New System.Drawing.Size(59, 26)
        Me.SharfatAddTx.TabIndex = 24
        Me.SharfatAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MaishaAddTx
        '
        Me.MaishaAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TasgelAqarBindingSource, "معيشة", True))
        Me.MaishaAddTx.Location = New System.Drawing.Point(3, 56)
        Me.MaishaAddTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MaishaAddTx.Name = "MaishaAddTx"
        Me.MaishaAddTx.Size = New System.Drawing.Size(61, 26)
        Me.MaishaAddTx.TabIndex = 19
        Me.MaishaAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NomAddTx
        '
        Me.NomAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TasgelAqarBindingSource, "غرف_النوم", True))
        Me.NomAddTx.Location = New System.Drawing.Point(3, 29)
        Me.NomAddTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.NomAddTx.Name = "NomAddTx"
        Me.NomAddTx.Size = New System.Drawing.Size(61, 26)
        Me.NomAddTx.TabIndex = 18
        Me.NomAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GazeCB
        '
        Me.GazeCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GazeCB.AutoSize = True
        Me.GazeCB.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TasgelAqarBindingSource, "غاز", True))
        Me.GazeCB.ForeColor = System.Drawing.Color.Blue
        Me.GazeCB.Location = New System.Drawing.Point(187, 159)
        Me.GazeCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.GazeCB.Name = "GazeCB"
        Me.GazeCB.Size = New System.Drawing.Size(83, 23)
        Me.GazeCB.TabIndex = 14
        Me.GazeCB.Text = "موافق عليه"
        Me.GazeCB.UseVisualStyleBackColor = True
        '
        'CityBindingSource
        '
        Me.CityBindingSource.DataMember = "Cities"
        Me.CityBindingSource.DataSource = Me.ZenmeRixDataSet
        '
        'CountryBindingSource
        '
        Me.CountryBindingSource.DataMember = "Countries"
        Me.CountryBindingSource.DataSource = Me.ZenmeRixDataSet
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDataAdapter2
        '
        Me.OleDbDataAdapter2.DeleteCommand = Me.OleDbDeleteCommand2
        Me.OleDbDataAdapter2.InsertCommand = Me.OleDbInsertCommand2
        Me.OleDbDataAdapter2.SelectCommand = Me.OleDbSelectCommand2
        Me.OleDbDataAdapter2.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbDataAdapter3
        '
        Me.OleDbDataAdapter3.DeleteCommand = Me.OleDbDeleteCommand3
        Me.OleDbDataAdapter3.InsertCommand = Me.OleDbInsertCommand3
        Me.OleDbDataAdapter3.SelectCommand = Me.OleDbSelectCommand3
        Me.OleDbDataAdapter3.UpdateCommand = Me.OleDbUpdateCommand3
        '
        'OleDbDataAdapter4
        '
        Me.OleDbDataAdapter4.DeleteCommand = Me.OleDbDeleteCommand4
        Me.OleDbDataAdapter4.InsertCommand = Me.OleDbInsertCommand4
        Me.OleDbDataAdapter4.SelectCommand = Me.OleDbSelectCommand4
        Me.OleDbDataAdapter4.UpdateCommand = Me.OleDbUpdateCommand4
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TabeqNoTx)
        Me.Panel1.Controls.Add(Label5)
        Me.Panel1.Controls.Add(Me.AqarStatCB)
        Me.Panel1.Controls.Add(Me.TashtebTypCB)
        Me.Panel1.Controls.Add(Me.SharfatAddTx)
        Me.Panel1.Controls.Add(Label17)
        Me.Panel1.Controls.Add(Me.MatabkhRofofCB)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Controls.Add(Me.MatabkhAddTx)
        Me.Panel1.Controls.Add(RahnAqarLbl)
        Me.Panel1.Controls.Add(Me.GrafSumTx)
        Me.Panel1.Controls.Add(Me.GazeCB)
        Me.Panel1.Controls.Add(Label1)
        Me.Panel1.Controls.Add(Me.HamamatAddTx)
        Me.Panel1.Controls.Add(Me.MagalsAddTx)
        Me.Panel1.Controls.Add(Me.AsasCB)
        Me.Panel1.Controls.Add(Label18)
        Me.Panel1.Controls.Add(AmarNamLbl)
        Me.Panel1.Controls.Add(Label20)
        Me.Panel1.Controls.Add(Me.WaghhCB)
        Me.Panel1.Controls.Add(Label8)
        Me.Panel1.Controls.Add(Me.MaishaAddTx)
        Me.Panel1.Controls.Add(Me.KahrbaadadTx)
        Me.Panel1.Controls.Add(Me.NomAddTx)
        Me.Panel1.Controls.Add(Label28)
        Me.Panel1.Controls.Add(Label4)
        Me.Panel1.Controls.Add(Me.NotsTx)
        Me.Panel1.Controls.Add(Label7)
        Me.Panel1.Controls.Add(Me.SomPricTx)
        Me.Panel1.Controls.Add(Label19)
        Me.Panel1.Controls.Add(Label26)
        Me.Panel1.Controls.Add(Label6)
        Me.Panel1.Controls.Add(Me.TakeefCB)
        Me.Panel1.Controls.Add(Label12)
        Me.Panel1.Controls.Add(Label29)
        Me.Panel1.Controls.Add(Me.MesahTx)
        Me.Panel1.Controls.Add(Label11)
        Me.Panel1.Controls.Add(Me.AqarNoTx)
        Me.Panel1.Controls.Add(Label27)
        Me.Panel1.Controls.Add(Label30)
        Me.Panel1.Controls.Add(Label3)
        Me.Panel1.Location = New System.Drawing.Point(7, 48)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(378, 371)
        Me.Panel1.TabIndex = 1
        '
        'AqarStatCB
        '
        Me.AqarStatCB.BackColor = System.Drawing.SystemColors.Window
        Me.AqarStatCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasgelAqarBindingSource, "حالة_العقار", True))
        Me.AqarStatCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AqarStatCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AqarStatCB.FormattingEnabled = True
        Me.AqarStatCB.Items.AddRange(New Object() {"جاهز", "جاري العمل", "مخطط"})
        Me.AqarStatCB.Location = New System.Drawing.Point(168, 229)
        Me.AqarStatCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.AqarStatCB.Name = "AqarStatCB"
        Me.AqarStatCB.Size = New System.Drawing.Size(130, 26)
        Me.AqarStatCB.TabIndex = 17
        '
        'TashtebTypCB
        '
        Me.TashtebTypCB.BackColor = System.Drawing.SystemColors.Window
        Me.TashtebTypCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasgelAqarBindingSource, "نوع_التشطيب", True))
        Me.TashtebTypCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TashtebTypCB.FormattingEnabled = True
        Me.TashtebTypCB.Items.AddRange(New Object() {"ممتاز", "جيد جداً", "جيد"})
        Me.TashtebTypCB.Location = New System.Drawing.Point(164, 61)
        Me.TashtebTypCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TashtebTypCB.MaxLength = 10
        Me.TashtebTypCB.Name = "TashtebTypCB"
        Me.TashtebTypCB.Size = New System.Drawing.Size(130, 26)
        Me.TashtebTypCB.TabIndex = 7
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.VatTaxTx, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.EgarPricTx, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Label25, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TaxEgarLb, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Label2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.EgarNoTaxTx, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 289)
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
        Me.VatTaxTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasgelAqarBindingSource, "الضريبة", True))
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
        Me.EgarPricTx.BackColor = System.Drawing.SystemColors.Window
        Me.EgarPricTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasgelAqarBindingSource, "سعر_الشراء", True))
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
        Me.TaxEgarLb.BackColor = System.Drawing.SystemColors.Window
        Me.TaxEgarLb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxEgarLb.Location = New System.Drawing.Point(141, 1)
        Me.TaxEgarLb.Margin = New System.Windows.Forms.Padding(1)
        Me.TaxEgarLb.Name = "TaxEgarLb"
        Me.TaxEgarLb.Size = New System.Drawing.Size(103, 50)
        Me.TaxEgarLb.TabIndex = 1
        Me.TaxEgarLb.Text = "ضريبة العقار"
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
        'WaghhCB
        '
        Me.WaghhCB.BackColor = System.Drawing.SystemColors.Window
        Me.WaghhCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasgelAqarBindingSource, "واجهة_العمارة", True))
        Me.WaghhCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WaghhCB.FormattingEnabled = True
        Me.WaghhCB.Items.AddRange(New Object() {"شمال", "جنوب", "شرق", "غرب"})
        Me.WaghhCB.Location = New System.Drawing.Point(164, 87)
        Me.WaghhCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.WaghhCB.MaxLength = 20
        Me.WaghhCB.Name = "WaghhCB"
        Me.WaghhCB.Size = New System.Drawing.Size(130, 26)
        Me.WaghhCB.TabIndex = 9
        '
        'KahrbaadadTx
        '
        Me.KahrbaadadTx.BackColor = System.Drawing.SystemColors.Window
        Me.KahrbaadadTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasgelAqarBindingSource, "واجهات_إضافية", True))
        Me.KahrbaadadTx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KahrbaadadTx.FormattingEnabled = True
        Me.KahrbaadadTx.Items.AddRange(New Object() {"0", "1"})
        Me.KahrbaadadTx.Location = New System.Drawing.Point(164, 114)
        Me.KahrbaadadTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.KahrbaadadTx.Name = "KahrbaadadTx"
        Me.KahrbaadadTx.Size = New System.Drawing.Size(130, 26)
        Me.KahrbaadadTx.TabIndex = 11
        '
        'NotsTx
        '
        Me.NotsTx.BackColor = System.Drawing.Color.White
        Me.NotsTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasgelAqarBindingSource, "ملاحظات", True))
        Me.NotsTx.Location = New System.Drawing.Point(5, 260)
        Me.NotsTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.NotsTx.Multiline = True
        Me.NotsTx.Name = "NotsTx"
        Me.NotsTx.ReadOnly = True
        Me.NotsTx.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotsTx.Size = New System.Drawing.Size(367, 26)
        Me.NotsTx.TabIndex = 26
        '
        'SomPricTx
        '
        Me.SomPricTx.BackColor = System.Drawing.Color.White
        Me.SomPricTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasgelAqarBindingSource, "السعر_المطلوب", True))
        Me.SomPricTx.Location = New System.Drawing.Point(5, 232)
        Me.SomPricTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.SomPricTx.MaxLength = 12
        Me.SomPricTx.Name = "SomPricTx"
        Me.SomPricTx.ReadOnly = True
        Me.SomPricTx.Size = New System.Drawing.Size(116, 26)
        Me.SomPricTx.TabIndex = 25
        Me.SomPricTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TakeefCB
        '
        Me.TakeefCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TakeefCB.AutoSize = True
        Me.TakeefCB.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TasgelAqarBindingSource, "تكييف", True))
        Me.TakeefCB.ForeColor = System.Drawing.Color.Blue
        Me.TakeefCB.Location = New System.Drawing.Point(187, 140)
        Me.TakeefCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TakeefCB.Name = "TakeefCB"
        Me.TakeefCB.Size = New System.Drawing.Size(83, 23)
        Me.TakeefCB.TabIndex = 13
        Me.TakeefCB.Text = "موافق عليه"
        Me.TakeefCB.UseVisualStyleBackColor = True
        '
        'MesahTx
        '
        Me.MesahTx.BackColor = System.Drawing.Color.White
        Me.MesahTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasgelAqarBindingSource, "المساحة", True))
        Me.MesahTx.Location = New System.Drawing.Point(3, 3)
        Me.MesahTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MesahTx.MaxLength = 15
        Me.MesahTx.Name = "MesahTx"
        Me.MesahTx.ReadOnly = True
        Me.MesahTx.Size = New System.Drawing.Size(61, 26)
        Me.MesahTx.TabIndex = 3
        Me.MesahTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AqarNoTx
        '
        Me.AqarNoTx.BackColor = System.Drawing.Color.White
        Me.AqarNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasgelAqarBindingSource, "العقار", True))
        Me.AqarNoTx.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AqarNoTx.ForeColor = System.Drawing.Color.Red
        Me.AqarNoTx.Location = New System.Drawing.Point(164, 9)
        Me.AqarNoTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.AqarNoTx.MaxLength = 20
        Me.AqarNoTx.Name = "AqarNoTx"
        Me.AqarNoTx.ReadOnly = True
        Me.AqarNoTx.Size = New System.Drawing.Size(129, 26)
        Me.AqarNoTx.TabIndex = 1
        Me.AqarNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AqdEgar
        '
        Me.AqdEgar.BackColor = System.Drawing.Color.DarkCyan
        Me.AqdEgar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AqdEgar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AqdEgar.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AqdEgar.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.AqdEgar.Location = New System.Drawing.Point(792, 1)
        Me.AqdEgar.Margin = New System.Windows.Forms.Padding(5, 1, 1, 1)
        Me.AqdEgar.Name = "AqdEgar"
        Me.AqdEgar.Size = New System.Drawing.Size(131, 31)
        Me.AqdEgar.TabIndex = 0
        Me.AqdEgar.Text = "عقـــد ايجار"
        Me.AqdEgar.UseVisualStyleBackColor = False
        '
        'MoagrahCB
        '
        Me.MoagrahCB.BackColor = System.Drawing.Color.LightCoral
        Me.MoagrahCB.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MoagrahCB.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.TasgelAqarBindingSource, "مؤجرة", True))
        Me.MoagrahCB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MoagrahCB.Enabled = False
        Me.MoagrahCB.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.MoagrahCB.ForeColor = System.Drawing.Color.Red
        Me.MoagrahCB.Location = New System.Drawing.Point(3, 3)
        Me.MoagrahCB.Name = "MoagrahCB"
        Me.MoagrahCB.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.MoagrahCB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MoagrahCB.Size = New System.Drawing.Size(721, 27)
        Me.MoagrahCB.TabIndex = 96
        Me.MoagrahCB.Text = "مؤجـــــــرة"
        Me.MoagrahCB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MoagrahCB.UseVisualStyleBackColor = True
        '
        'AmaerIDTx
        '
        Me.AmaerIDTx.BackColor = System.Drawing.Color.White
        Me.AmaerIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AmaerIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasgelAqarBindingSource, "مهندس", True))
        Me.AmaerIDTx.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.AmaerIDTx.Location = New System.Drawing.Point(0, 0)
        Me.AmaerIDTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.AmaerIDTx.MaxLength = 12
        Me.AmaerIDTx.Name = "AmaerIDTx"
        Me.AmaerIDTx.Size = New System.Drawing.Size(5, 10)
        Me.AmaerIDTx.TabIndex = 94
        Me.AmaerIDTx.TabStop = False
        Me.AmaerIDTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MalkIDTx
        '
        Me.MalkIDTx.BackColor = System.Drawing.Color.White
        Me.MalkIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MalkIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindingSource, "رقم_المالك", True))
        Me.MalkIDTx.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.MalkIDTx.Location = New System.Drawing.Point(0, 0)
        Me.MalkIDTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MalkIDTx.Name = "MalkIDTx"
        Me.MalkIDTx.Size = New System.Drawing.Size(5, 10)
        Me.MalkIDTx.TabIndex = 89
        '
        'AqarIDTx
        '
        Me.AqarIDTx.BackColor = System.Drawing.Color.White
        Me.AqarIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AqarIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasgelAqarBindingSource, "العمارة", True))
        Me.AqarIDTx.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.AqarIDTx.Location = New System.Drawing.Point(0, 0)
        Me.AqarIDTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.AqarIDTx.Name = "AqarIDTx"
        Me.AqarIDTx.Size = New System.Drawing.Size(5, 10)
        Me.AqarIDTx.TabIndex = 90
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.AmarNamTx)
        Me.Panel2.Controls.Add(Me.AmarNoTx)
        Me.Panel2.Controls.Add(Me.MalkNamATx)
        Me.Panel2.Controls.Add(Label41)
        Me.Panel2.Controls.Add(Me.MalkNoTx)
        Me.Panel2.Controls.Add(Label40)
        Me.Panel2.Controls.Add(Label38)
        Me.Panel2.Controls.Add(Label39)
        Me.Panel2.Controls.Add(Me.MalkBros)
        Me.Panel2.Controls.Add(Me.MalkNew)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.BLoction1)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.BLoction)
        Me.Panel2.Controls.Add(Label33)
        Me.Panel2.Controls.Add(Me.TextBox2)
        Me.Panel2.Controls.Add(Me.MasadCB)
        Me.Panel2.Controls.Add(Me.LoctionTx)
        Me.Panel2.Controls.Add(Me.AdresATx)
        Me.Panel2.Controls.Add(Label31)
        Me.Panel2.Controls.Add(Label42)
        Me.Panel2.Controls.Add(Label48)
        Me.Panel2.Controls.Add(Label36)
        Me.Panel2.Controls.Add(Me.CityCb)
        Me.Panel2.Controls.Add(Label43)
        Me.Panel2.Controls.Add(Me.AqarGhrdTX)
        Me.Panel2.Controls.Add(Label44)
        Me.Panel2.Controls.Add(Label45)
        Me.Panel2.Controls.Add(Me.CountryCb)
        Me.Panel2.Controls.Add(Label46)
        Me.Panel2.Controls.Add(Label47)
        Me.Panel2.Controls.Add(Label49)
        Me.Panel2.Controls.Add(Label50)
        Me.Panel2.Controls.Add(Label51)
        Me.Panel2.Controls.Add(Label52)
        Me.Panel2.Controls.Add(Label53)
        Me.Panel2.Location = New System.Drawing.Point(388, 48)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(534, 371)
        Me.Panel2.TabIndex = 2
        '
        'AmarNamTx
        '
        Me.AmarNamTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmarNamTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindingSource, "المالك", True))
        Me.AmarNamTx.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.AmarNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindingSource, "العقار", True))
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
        Me.MalkNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindingSource, "اسم_المالك", True))
        Me.MalkNamATx.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.MalkNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindingSource, "الرقم", True))
        Me.MalkNoTx.Location = New System.Drawing.Point(362, 43)
        Me.MalkNoTx.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.MalkNoTx.Name = "MalkNoTx"
        Me.MalkNoTx.Size = New System.Drawing.Size(91, 29)
        Me.MalkNoTx.TabIndex = 4
        Me.MalkNoTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MalkBros
        '
        Me.MalkBros.BackColor = System.Drawing.Color.DarkCyan
        Me.MalkBros.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MalkBros.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MalkBros.ForeColor = System.Drawing.SystemColors.HighlightText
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
        Me.MalkNew.BackColor = System.Drawing.Color.DarkCyan
        Me.MalkNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MalkNew.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MalkNew.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.MalkNew.Location = New System.Drawing.Point(3, 11)
        Me.MalkNew.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.MalkNew.Name = "MalkNew"
        Me.MalkNew.Size = New System.Drawing.Size(25, 29)
        Me.MalkNew.TabIndex = 3
        Me.MalkNew.Text = "+"
        Me.MalkNew.UseVisualStyleBackColor = False
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindingSource, "صندوق_بريد", True))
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
        Me.Label22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindingSource, "تلفون_عمل", True))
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
        Me.Label21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindingSource, "تلفون_محمول", True))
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
        Me.Label16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindingSource, "المساحة", True))
        Me.Label16.Location = New System.Drawing.Point(4, 203)
        Me.Label16.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(82, 29)
        Me.Label16.TabIndex = 20
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindingSource, "بطاقة", True))
        Me.Label15.Location = New System.Drawing.Point(4, 172)
        Me.Label15.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(82, 29)
        Me.Label15.TabIndex = 16
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BLoction1
        '
        Me.BLoction1.BackColor = System.Drawing.Color.DarkCyan
        Me.BLoction1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BLoction1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BLoction1.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.BLoction1.Image = CType(resources.GetObject("BLoction1.Image"), System.Drawing.Image)
        Me.BLoction1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BLoction1.Location = New System.Drawing.Point(183, 203)
        Me.BLoction1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BLoction1.Name = "BLoction1"
        Me.BLoction1.Size = New System.Drawing.Size(27, 26)
        Me.BLoction1.TabIndex = 19
        Me.BLoction1.Text = "لتسليم"
        Me.BLoction1.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindingSource, "تاريخ_انتهاء_الهوية", True))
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
        Me.Label13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindingSource, "تاريخ_اصدار_الهوية", True))
        Me.Label13.Location = New System.Drawing.Point(4, 110)
        Me.Label13.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 29)
        Me.Label13.TabIndex = 11
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindingSource, "رقم_الهوية", True))
        Me.Label9.Location = New System.Drawing.Point(4, 79)
        Me.Label9.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(82, 29)
        Me.Label9.TabIndex = 8
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BLoction
        '
        Me.BLoction.BackColor = System.Drawing.Color.DarkCyan
        Me.BLoction.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BLoction.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BLoction.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.BLoction.Image = CType(resources.GetObject("BLoction.Image"), System.Drawing.Image)
        Me.BLoction.Location = New System.Drawing.Point(207, 203)
        Me.BLoction.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BLoction.Name = "BLoction"
        Me.BLoction.Size = New System.Drawing.Size(29, 26)
        Me.BLoction.TabIndex = 18
        Me.BLoction.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindingSource, "ملاحظات", True))
        Me.TextBox2.Location = New System.Drawing.Point(4, 262)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(462, 93)
        Me.TextBox2.TabIndex = 22
        '
        'MasadCB
        '
        Me.MasadCB.AutoSize = True
        Me.MasadCB.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MalkBindingSource, "مصادر_اخرى", True))
        Me.MasadCB.Enabled = False
        Me.MasadCB.ForeColor = System.Drawing.Color.Blue
        Me.MasadCB.Location = New System.Drawing.Point(338, 80)
        Me.MasadCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MasadCB.Name = "MasadCB"
        Me.MasadCB.Size = New System.Drawing.Size(83, 23)
        Me.MasadCB.TabIndex = 6
        Me.MasadCB.Text = "موافق عليه"
        Me.MasadCB.UseVisualStyleBackColor = True
        '
        'LoctionTx
        '
        Me.LoctionTx.BackColor = System.Drawing.Color.White
        Me.LoctionTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindingSource, "موقع_التسليم", True))
        Me.LoctionTx.Location = New System.Drawing.Point(237, 203)
        Me.LoctionTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.LoctionTx.Name = "LoctionTx"
        Me.LoctionTx.ReadOnly = True
        Me.LoctionTx.Size = New System.Drawing.Size(229, 26)
        Me.LoctionTx.TabIndex = 17
        '
        'AdresATx
        '
        Me.AdresATx.BackColor = System.Drawing.Color.White
        Me.AdresATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindingSource, "عنوان", True))
        Me.AdresATx.Location = New System.Drawing.Point(4, 234)
        Me.AdresATx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.AdresATx.MaxLength = 100
        Me.AdresATx.Name = "AdresATx"
        Me.AdresATx.ReadOnly = True
        Me.AdresATx.Size = New System.Drawing.Size(462, 26)
        Me.AdresATx.TabIndex = 21
        '
        'CityCb
        '
        Me.CityCb.BackColor = System.Drawing.SystemColors.Window
        Me.CityCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MalkBindingSource, "مدينة_دولة", True))
        Me.CityCb.DataSource = Me.CityBindingSource
        Me.CityCb.DisplayMember = "name"
        Me.CityCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CityCb.Enabled = False
        Me.CityCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CityCb.FormattingEnabled = True
        Me.CityCb.Location = New System.Drawing.Point(182, 171)
        Me.CityCb.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.CityCb.Name = "CityCb"
        Me.CityCb.Size = New System.Drawing.Size(106, 26)
        Me.CityCb.TabIndex = 15
        Me.CityCb.ValueMember = "code"
        '
        'AqarGhrdTX
        '
        Me.AqarGhrdTX.BackColor = System.Drawing.Color.White
        Me.AqarGhrdTX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalkBindingSource, "غرض_التكليف", True))
        Me.AqarGhrdTX.Location = New System.Drawing.Point(182, 141)
        Me.AqarGhrdTX.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.AqarGhrdTX.Name = "AqarGhrdTX"
        Me.AqarGhrdTX.ReadOnly = True
        Me.AqarGhrdTX.Size = New System.Drawing.Size(223, 26)
        Me.AqarGhrdTX.TabIndex = 12
        '
        'CountryCb
        '
        Me.CountryCb.BackColor = System.Drawing.SystemColors.Window
        Me.CountryCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MalkBindingSource, "مدينة_دولة", True))
        Me.CountryCb.DataSource = Me.CountryBindingSource
        Me.CountryCb.DisplayMember = "name"
        Me.CountryCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CountryCb.Enabled = False
        Me.CountryCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CountryCb.FormattingEnabled = True
        Me.CountryCb.Location = New System.Drawing.Point(337, 170)
        Me.CountryCb.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.CountryCb.Name = "CountryCb"
        Me.CountryCb.Size = New System.Drawing.Size(129, 26)
        Me.CountryCb.TabIndex = 14
        Me.CountryCb.ValueMember = "code"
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
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(928, 33)
        Me.TableLayoutPanel2.TabIndex = 97
        '
        'AkdNoTx
        '
        Me.AkdNoTx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AkdNoTx.AutoSize = True
        Me.AkdNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasgelAqarBindingSource, "العقد", True))
        Me.AkdNoTx.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.AkdNoTx.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.AkdNoTx.Location = New System.Drawing.Point(727, 3)
        Me.AkdNoTx.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.AkdNoTx.Name = "AkdNoTx"
        Me.AkdNoTx.Size = New System.Drawing.Size(24, 27)
        Me.AkdNoTx.TabIndex = 98
        Me.AkdNoTx.TabStop = True
        Me.AkdNoTx.Text = "0"
        Me.AkdNoTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RaqmTx
        '
        Me.RaqmTx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RaqmTx.AutoSize = True
        Me.RaqmTx.Location = New System.Drawing.Point(751, 3)
        Me.RaqmTx.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.RaqmTx.Name = "RaqmTx"
        Me.RaqmTx.Size = New System.Drawing.Size(40, 27)
        Me.RaqmTx.TabIndex = 97
        Me.RaqmTx.Text = " رقم العقد :"
        Me.RaqmTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OleDbDataAdapter5
        '
        Me.OleDbDataAdapter5.DeleteCommand = Me.OleDbDeleteCommand5
        Me.OleDbDataAdapter5.InsertCommand = Me.OleDbInsertCommand5
        Me.OleDbDataAdapter5.SelectCommand = Me.OleDbSelectCommand5
        Me.OleDbDataAdapter5.UpdateCommand = Me.OleDbUpdateCommand5
        '
        'Shaqaqe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(928, 501)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Label10)
        Me.Controls.Add(Label24)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Tol_Btn)
        Me.Controls.Add(Me.Tnql)
        Me.Controls.Add(Me.AmaerIDTx)
        Me.Controls.Add(Me.MalkIDTx)
        Me.Controls.Add(Me.AqarIDTx)
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "تسجيل_عقار"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "شقق / غرف"
        CType(Me.Tol_Btn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tol_Btn.ResumeLayout(False)
        Me.Tol_Btn.PerformLayout()
        CType(Me.TasgelAqarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tnql.ResumeLayout(False)
        Me.Tnql.PerformLayout()
        CType(Me.MalkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TasgelAqarBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenmeRixDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabeqNoTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrafSumTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MagalsAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MatabkhAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HamamatAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SharfatAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaishaAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NomAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
