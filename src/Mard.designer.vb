Partial Class Mard
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim AqarStatLabel As System.Windows.Forms.Label
        Dim TashtebTypLabel As System.Windows.Forms.Label
        Dim EgarTaxNo As System.Windows.Forms.Label
        Dim SomPricLabel As System.Windows.Forms.Label
        Dim VatTaxLabel As System.Windows.Forms.Label
        Dim CostantLbl As System.Windows.Forms.Label
        Dim RomAddLabel As System.Windows.Forms.Label
        Dim NshatMardLabel As System.Windows.Forms.Label
        Dim AqarNoLabel As System.Windows.Forms.Label
        Dim HamamatLabel As System.Windows.Forms.Label
        Dim WaghhLabel As System.Windows.Forms.Label
        Dim MdakhlAddLabel As System.Windows.Forms.Label
        Dim KahrbaadadLabel As System.Windows.Forms.Label
        Dim MesahLabel As System.Windows.Forms.Label
        Dim AqarIDLabel As System.Windows.Forms.Label
        Dim MalkNameLabel As System.Windows.Forms.Label
        Dim AmarNoLabel As System.Windows.Forms.Label
        Dim AmarNamLabel As System.Windows.Forms.Label
        Dim MalkNoLabel As System.Windows.Forms.Label
        Dim CountryLabel As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim LoctiLabel As System.Windows.Forms.Label
        Dim AdresALabel As System.Windows.Forms.Label
        Dim NotsLabel As System.Windows.Forms.Label
        Dim LocXLabel As System.Windows.Forms.Label
        Dim AqarGhrdLabel As System.Windows.Forms.Label
        Dim LocYLabel As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mard))
        Me.Tol_Btn = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.AqarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AqarElecDataSet = New ZenmeRix.ZenmeRixDataSet()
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
        Me.GnwanalatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MwakaleinBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EmlakTypesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QqlasBindingSource = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.QqlasTableAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand6 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand7 = New System.Data.OleDb.OleDbCommand()
        Me.EmlakTypesTableAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbCommand8 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand9 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand10 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand11 = New System.Data.OleDb.OleDbCommand()
        Me.NqlATableAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.MwakaleinTableAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbCommand12 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand13 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand14 = New System.Data.OleDb.OleDbCommand()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.AqarStatCB = New System.Windows.Forms.ComboBox()
        Me.TashtebTypCB = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.VatTaxTx = New System.Windows.Forms.TextBox()
        Me.EgarPricTx = New System.Windows.Forms.TextBox()
        Me.TaxEgarLb = New System.Windows.Forms.Label()
        Me.EgarNoTaxTx = New System.Windows.Forms.TextBox()
        Me.RomAddTx = New System.Windows.Forms.NumericUpDown()
        Me.NshatMardCB = New System.Windows.Forms.ComboBox()
        Me.RomAddTable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RomAddTable1BindingSource1 = New ZenmeRix.ZenmeRixDataSet()
        Me.WaghhCB = New System.Windows.Forms.ComboBox()
        Me.HamamatTx = New System.Windows.Forms.NumericUpDown()
        Me.KahrbaadadTx = New System.Windows.Forms.ComboBox()
        Me.NotsTx = New System.Windows.Forms.TextBox()
        Me.MdakhlAddTx = New System.Windows.Forms.NumericUpDown()
        Me.SomPricTx = New System.Windows.Forms.TextBox()
        Me.TakeefCB = New System.Windows.Forms.CheckBox()
        Me.MesahTx = New System.Windows.Forms.TextBox()
        Me.AqarNoTx = New System.Windows.Forms.TextBox()
        Me.MrakezIDTx = New System.Windows.Forms.TextBox()
        Me.MalkIDTx = New System.Windows.Forms.TextBox()
        Me.AqarIDTx = New System.Windows.Forms.TextBox()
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
        Me.BLoction1 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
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
        Me.AqdEgar = New System.Windows.Forms.Button()
        Me.RaqmTx = New System.Windows.Forms.Label()
        Me.MoagrahCB = New System.Windows.Forms.CheckBox()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbCommand15 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand16 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand17 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand18 = New System.Data.OleDb.OleDbCommand()
        Me.ArabyDataTableAdapter = New System.Data.OleDb.OleDbCommand()
        AqarStatLabel = New System.Windows.Forms.Label()
        TashtebTypLabel = New System.Windows.Forms.Label()
        EgarTaxNo = New System.Windows.Forms.Label()
        SomPricLabel = New System.Windows.Forms.Label()
        VatTaxLabel = New System.Windows.Forms.Label()
        CostantLbl = New System.Windows.Forms.Label()
        RomAddLabel = New System.Windows.Forms.Label()
        NshatMardLabel = New System.Windows.Forms.Label()
        AqarNoLabel = New System.Windows.Forms.Label()
        HamamatLabel = New System.Windows.Forms.Label()
        WaghhLabel = New System.Windows.Forms.Label()
        MdakhlAddLabel = New System.Windows.Forms.Label()
        KahrbaadadLabel = New System.Windows.Forms.Label()
        MesahLabel = New System.Windows.Forms.Label()
        AqarIDLabel = New System.Windows.Forms.Label()
        MalkNameLabel = New System.Windows.Forms.Label()
        AmarNoLabel = New System.Windows.Forms.Label()
        AmarNamLabel = New System.Windows.Forms.Label()
        MalkNoLabel = New System.Windows.Forms.Label()
        CountryLabel = New System.Windows.Forms.Label()
        CityLabel = New System.Windows.Forms.Label()
        LoctiLabel = New System.Windows.Forms.Label()
        AdresALabel = New System.Windows.Forms.Label()
        NotsLabel = New System.Windows.Forms.Label()
        LocXLabel = New System.Windows.Forms.Label()
        AqarGhrdLabel = New System.Windows.Forms.Label()
        LocYLabel = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        CType(Me.Tol_Btn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tol_Btn.SuspendLayout()
        CType(Me.AqarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AqarElecDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tnql.SuspendLayout()
        CType(Me.GnwanalatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MwakaleinBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmlakTypesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.RomAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RomAddTable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RomAddTable1BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HamamatTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MdakhlAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'AqarStatLabel
        '
        AqarStatLabel.AutoSize = True
        AqarStatLabel.ForeColor = System.Drawing.Color.Blue
        AqarStatLabel.Location = New System.Drawing.Point(172, 40)
        AqarStatLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        AqarStatLabel.Name = "AqarStatLabel"
        AqarStatLabel.Size = New System.Drawing.Size(72, 19)
        AqarStatLabel.TabIndex = 92
        AqarStatLabel.Text = "حالة العقار"
        '
        'TashtebTypLabel
        '
        TashtebTypLabel.AutoSize = True
        TashtebTypLabel.ForeColor = System.Drawing.Color.Blue
        TashtebTypLabel.Location = New System.Drawing.Point(600, 40)
        TashtebTypLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        TashtebTypLabel.Name = "TashtebTypLabel"
        TashtebTypLabel.Size = New System.Drawing.Size(80, 19)
        TashtebTypLabel.TabIndex = 93
        TashtebTypLabel.Text = "تشطيب العقار"
        '
        'EgarTaxNo
        '
        EgarTaxNo.AutoSize = True
        EgarTaxNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(253, Byte), Integer))
        EgarTaxNo.Dock = System.Windows.Forms.DockStyle.Fill
        EgarTaxNo.Location = New System.Drawing.Point(1, 1)
        EgarTaxNo.Margin = New System.Windows.Forms.Padding(1)
        EgarTaxNo.Name = "EgarTaxNo"
        EgarTaxNo.Size = New System.Drawing.Size(138, 50)
        EgarTaxNo.TabIndex = 2
        EgarTaxNo.Text = "ايجار غير خاضع"
        EgarTaxNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SomPricLabel
        '
        SomPricLabel.AutoSize = True
        SomPricLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(253, Byte), Integer))
        SomPricLabel.Dock = System.Windows.Forms.DockStyle.Fill
        SomPricLabel.Location = New System.Drawing.Point(246, 1)
        SomPricLabel.Margin = New System.Windows.Forms.Padding(1)
        SomPricLabel.Name = "SomPricLabel"
        SomPricLabel.Size = New System.Drawing.Size(129, 50)
        SomPricLabel.TabIndex = 0
        SomPricLabel.Text = "سعر المتر   (ريال)"
        SomPricLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'VatTaxLabel
        '
        VatTaxLabel.AutoSize = True
        VatTaxLabel.Location = New System.Drawing.Point(289, 67)
        VatTaxLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        VatTaxLabel.Name = "VatTaxLabel"
        VatTaxLabel.Size = New System.Drawing.Size(89, 19)
        VatTaxLabel.TabIndex = 72
        VatTaxLabel.Text = "ضريبة القيمة " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'CostantLbl
        '
        CostantLbl.AutoSize = True
        CostantLbl.Location = New System.Drawing.Point(65, 71)
        CostantLbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CostantLbl.Name = "CostantLbl"
        CostantLbl.Size = New System.Drawing.Size(74, 19)
        CostantLbl.TabIndex = 88
        CostantLbl.Text = "ثابت الرقم"
        '
        'RomAddLabel
        '
        RomAddLabel.AutoSize = True
        RomAddLabel.Location = New System.Drawing.Point(290, 40)
        RomAddLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        RomAddLabel.Name = "RomAddLabel"
        RomAddLabel.Size = New System.Drawing.Size(81, 19)
        RomAddLabel.TabIndex = 73
        RomAddLabel.Text = "رقم المبنى  "
        '
        'NshatMardLabel
        '
        NshatMardLabel.AutoSize = True
        NshatMardLabel.Font = New System.Drawing.Font("Verdana", 9.0!)
        NshatMardLabel.ForeColor = System.Drawing.Color.Blue
        NshatMardLabel.Location = New System.Drawing.Point(307, 178)
        NshatMardLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        NshatMardLabel.Name = "NshatMardLabel"
        NshatMardLabel.Size = New System.Drawing.Size(56, 17)
        NshatMardLabel.TabIndex = 52
        NshatMardLabel.Text = "نشاط المرد"
        '
        'AqarNoLabel
        '
        AqarNoLabel.AutoSize = True
        AqarNoLabel.Location = New System.Drawing.Point(287, 120)
        AqarNoLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        AqarNoLabel.Name = "AqarNoLabel"
        AqarNoLabel.Size = New System.Drawing.Size(89, 19)
        AqarNoLabel.TabIndex = 84
        AqarNoLabel.Text = "رقم العقار               "
        '
        'HamamatLabel
        '
        HamamatLabel.AutoSize = True
        HamamatLabel.Location = New System.Drawing.Point(65, 44)
        HamamatLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        HamamatLabel.Name = "HamamatLabel"
        HamamatLabel.Size = New System.Drawing.Size(91, 19)
        HamamatLabel.TabIndex = 86
        HamamatLabel.Text = "عدد الحمامات "
        '
        'WaghhLabel
        '
        WaghhLabel.AutoSize = True
        WaghhLabel.Location = New System.Drawing.Point(63, 98)
        WaghhLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        WaghhLabel.Name = "WaghhLabel"
        WaghhLabel.Size = New System.Drawing.Size(86, 19)
        WaghhLabel.TabIndex = 78
        WaghhLabel.Text = "وجهة العقار  "
        '
        'MdakhlAddLabel
        '
        MdakhlAddLabel.AutoSize = True
        MdakhlAddLabel.Location = New System.Drawing.Point(294, 92)
        MdakhlAddLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        MdakhlAddLabel.Name = "MdakhlAddLabel"
        MdakhlAddLabel.Size = New System.Drawing.Size(60, 19)
        MdakhlAddLabel.TabIndex = 69
        MdakhlAddLabel.Text = "عدد المداخل"
        '
        'KahrbaadadLabel
        '
        KahrbaadadLabel.AutoSize = True
        KahrbaadadLabel.Location = New System.Drawing.Point(91, 128)
        KahrbaadadLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        KahrbaadadLabel.Name = "KahrbaadadLabel"
        KahrbaadadLabel.Size = New System.Drawing.Size(58, 19)
        KahrbaadadLabel.TabIndex = 52
        KahrbaadadLabel.Text = "كهرباءعدد"
        '
        'MesahLabel
        '
        MesahLabel.AutoSize = True
        MesahLabel.Location = New System.Drawing.Point(293, 155)
        MesahLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        MesahLabel.Name = "MesahLabel"
        MesahLabel.Size = New System.Drawing.Size(74, 19)
        MesahLabel.TabIndex = 68
        MesahLabel.Text = "المساحة    "
        '
        'AqarIDLabel
        '
        AqarIDLabel.AutoSize = True
        AqarIDLabel.Location = New System.Drawing.Point(297, 14)
        AqarIDLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        AqarIDLabel.Name = "AqarIDLabel"
        AqarIDLabel.Size = New System.Drawing.Size(73, 19)
        AqarIDLabel.TabIndex = 42
        AqarIDLabel.Text = "كود العقار "
        '
        'MalkNameLabel
        '
        MalkNameLabel.AutoSize = True
        MalkNameLabel.Location = New System.Drawing.Point(67, 16)
        MalkNameLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        MalkNameLabel.Name = "MalkNameLabel"
        MalkNameLabel.Size = New System.Drawing.Size(62, 19)
        MalkNameLabel.TabIndex = 8
        MalkNameLabel.Text = "اسم مالك"
        '
        'AmarNoLabel
        '
        AmarNoLabel.AutoSize = True
        AmarNoLabel.Location = New System.Drawing.Point(115, 157)
        AmarNoLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        AmarNoLabel.Name = "AmarNoLabel"
        AmarNoLabel.Size = New System.Drawing.Size(50, 19)
        AmarNoLabel.TabIndex = 20
        AmarNoLabel.Text = "رقم عمار"
        '
        'AmarNamLabel
        '
        AmarNamLabel.AutoSize = True
        AmarNamLabel.Location = New System.Drawing.Point(452, 17)
        AmarNamLabel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        AmarNamLabel.Name = "AmarNamLabel"
        AmarNamLabel.Size = New System.Drawing.Size(75, 19)
        AmarNamLabel.TabIndex = 123
        AmarNamLabel.Text = "اسم العمار"
        AmarNamLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MalkNoLabel
        '
        MalkNoLabel.AutoSize = True
        MalkNoLabel.Location = New System.Drawing.Point(286, 16)
        MalkNoLabel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        MalkNoLabel.Name = "MalkNoLabel"
        MalkNoLabel.Size = New System.Drawing.Size(77, 19)
        MalkNoLabel.TabIndex = 125
        MalkNoLabel.Text = "كود المالك"
        MalkNoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CountryLabel
        '
        CountryLabel.AutoSize = True
        CountryLabel.Location = New System.Drawing.Point(450, 48)
        CountryLabel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        CountryLabel.Name = "CountryLabel"
        CountryLabel.Size = New System.Drawing.Size(76, 19)
        CountryLabel.TabIndex = 123
        CountryLabel.Text = "المحافظة  "
        CountryLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CityLabel
        '
        CityLabel.AutoSize = True
        CityLabel.Location = New System.Drawing.Point(283, 49)
        CityLabel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        CityLabel.Name = "CityLabel"
        CityLabel.Size = New System.Drawing.Size(78, 19)
        CityLabel.TabIndex = 125
        CityLabel.Text = "المدينة   "
        CityLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LoctiLabel
        '
        LoctiLabel.ForeColor = System.Drawing.Color.Blue
        LoctiLabel.Location = New System.Drawing.Point(466, 260)
        LoctiLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        LoctiLabel.Name = "LoctiLabel"
        LoctiLabel.Size = New System.Drawing.Size(68, 51)
        LoctiLabel.TabIndex = 87
        LoctiLabel.Text = "الموقع الجغرافى"
        LoctiLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AdresALabel
        '
        AdresALabel.AutoSize = True
        AdresALabel.Location = New System.Drawing.Point(85, 208)
        AdresALabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        AdresALabel.Name = "AdresALabel"
        AdresALabel.Size = New System.Drawing.Size(100, 19)
        AdresALabel.TabIndex = 50
        AdresALabel.Text = "العنوان التفصيلي"
        '
        'NotsLabel
        '
        NotsLabel.AutoSize = True
        NotsLabel.Location = New System.Drawing.Point(86, 85)
        NotsLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        NotsLabel.Name = "NotsLabel"
        NotsLabel.Size = New System.Drawing.Size(86, 19)
        NotsLabel.TabIndex = 42
        NotsLabel.Text = "ملاحظات مهمة"
        '
        'LocXLabel
        '
        LocXLabel.AutoSize = True
        LocXLabel.Location = New System.Drawing.Point(425, 84)
        LocXLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        LocXLabel.Name = "LocXLabel"
        LocXLabel.Size = New System.Drawing.Size(57, 19)
        LocXLabel.TabIndex = 86
        LocXLabel.Text = "الموقع 1  "
        '
        'AqarGhrdLabel
        '
        AqarGhrdLabel.AutoSize = True
        AqarGhrdLabel.Location = New System.Drawing.Point(87, 178)
        AqarGhrdLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        AqarGhrdLabel.Name = "AqarGhrdLabel"
        AqarGhrdLabel.Size = New System.Drawing.Size(73, 19)
        AqarGhrdLabel.TabIndex = 48
        AqarGhrdLabel.Text = "غرض العقار"
        '
        'LocYLabel
        '
        LocYLabel.AutoSize = True
        LocYLabel.Location = New System.Drawing.Point(86, 114)
        LocYLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        LocYLabel.Name = "LocYLabel"
        LocYLabel.Size = New System.Drawing.Size(82, 19)
        LocYLabel.TabIndex = 44
        LocYLabel.Text = "الموقع 1      "
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(86, 147)
        Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(81, 19)
        Label9.TabIndex = 46
        Label9.Text = "مسعر العقار  "
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(405, 143)
        Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(109, 19)
        Label17.TabIndex = 84
        Label17.Text = "سعر المتر المسعر"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(249, 83)
        Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(71, 19)
        Label1.TabIndex = 50
        Label1.Text = "حالة العقار    "
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(250, 114)
        Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(83, 19)
        Label2.TabIndex = 53
        Label2.Text = ""
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(469, 206)
        Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(53, 19)
        Label3.TabIndex = 66
        Label3.Text = ""
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(404, 114)
        Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(89, 19)
        Label4.TabIndex = 56
        Label4.Text = ""
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(282, 174)
        Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(55, 19)
        Label5.TabIndex = 121
        Label5.Text = ""
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(465, 173)
        Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(49, 19)
        Label6.TabIndex = 120
        Label6.Text = ""
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(466, 236)
        Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(55, 19)
        Label7.TabIndex = 54
        Label7.Text = ""
        '
        'Tol_Btn
        '
        Me.Tol_Btn.AddNewItem = Nothing
        Me.Tol_Btn.AutoSize = False
        Me.Tol_Btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.Tol_Btn.BindingSource = Me.AqarBindingSource
        Me.Tol_Btn.CountItem = Nothing
        Me.Tol_Btn.DeleteItem = Nothing
        Me.Tol_Btn.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tol_Btn.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Tol_Btn.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tol_Btn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BNew, Me.ToolStripSeparator1, Me.BSav, Me.ToolStripSeparator2, Me.BEdt, Me.ToolStripSeparator3, Me.BDelt, Me.ToolStripSeparator4, Me.BFind, Me.ToolStripSeparator5, Me.BPrnt, Me.BExt, Me.ToolStripSeparator6, Me.ToolStripSeparator9, Me.BReport})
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
        'AqarBindingSource
        '
        Me.AqarBindingSource.DataMember = "Mard"
        Me.AqarBindingSource.DataSource = Me.AqarElecDataSet
        '
        'AqarElecDataSet
        '
        Me.AqarElecDataSet.DataSetName = "ZenmeRixDataSet"
        Me.AqarElecDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BNew
        '
        Me.BNew.Enabled = False
        Me.BNew.ForeColor = System.Drawing.Color.Black
        Me.BNew.Image = CType(resources.GetObject("BNew.Image"), System.Drawing.Image)
        Me.BNew.Name = "BNew"
        Me.BNew.RightToLeftAutoMirrorImage = True
        Me.BNew.Size = New System.Drawing.Size(84, 49)
        Me.BNew.Text = "سجل جديد"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 52)
        '
        'BSav
        '
        Me.BSav.Enabled = False
        Me.BSav.ForeColor = System.Drawing.Color.Black
        Me.BSav.Image = CType(resources.GetObject("BSav.Image"), System.Drawing.Image)
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(82, 49)
        Me.BSav.Text = "حفظ حالـى"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 52)
        '
        'BEdt
        '
        Me.BEdt.Enabled = False
        Me.BEdt.ForeColor = System.Drawing.Color.Black
        Me.BEdt.Image = CType(resources.GetObject("BEdt.Image"), System.Drawing.Image)
        Me.BEdt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(91, 49)
        Me.BEdt.Text = "تعديل حالى "
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 52)
        '
        'BDelt
        '
        Me.BDelt.Enabled = False
        Me.BDelt.ForeColor = System.Drawing.Color.Black
        Me.BDelt.Image = CType(resources.GetObject("BDelt.Image"), System.Drawing.Image)
        Me.BDelt.Name = "BDelt"
        Me.BDelt.RightToLeftAutoMirrorImage = True
        Me.BDelt.Size = New System.Drawing.Size(85, 49)
        Me.BDelt.Text = "حذف حالـى "
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 52)
        '
        'BFind
        '
        Me.BFind.Enabled = False
        Me.BFind.ForeColor = System.Drawing.Color.Black
        Me.BFind.Image = CType(resources.GetObject("BFind.Image"), System.Drawing.Image)
        Me.BFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BFind.Name = "BFind"
        Me.BFind.Size = New System.Drawing.Size(78, 49)
        Me.BFind.Text = "بحث سريع"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 52)
        '
        'BPrnt
        '
        Me.BPrnt.Enabled = False
        Me.BPrnt.ForeColor = System.Drawing.Color.Black
        Me.BPrnt.Image = CType(resources.GetObject("BPrnt.Image"), System.Drawing.Image)
        Me.BPrnt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.Size = New System.Drawing.Size(113, 49)
        Me.BPrnt.Text = "عرض وطباعة"
        '
        'BExt
        '
        Me.BExt.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExt.ForeColor = System.Drawing.Color.Black
        Me.BExt.Image = CType(resources.GetObject("BExt.Image"), System.Drawing.Image)
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(93, 49)
        Me.BExt.Text = "خروج     "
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
        Me.BReport.ForeColor = System.Drawing.Color.Black
        Me.BReport.Image = Global.ZenmeRix.My.Resources.Resources.Images
        Me.BReport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BReport.Name = "BReport"
        Me.BReport.Size = New System.Drawing.Size(85, 49)
        Me.BReport.Text = "تقارير    "
        '
        'RB_Mstagry
        '
        Me.RB_Mstagry.Name = "RB_Mstagry"
        Me.RB_Mstagry.Size = New System.Drawing.Size(201, 24)
        Me.RB_Mstagry.Text = "تقرير المستاجر "
        '
        'RB_Mosafat
        '
        Me.RB_Mosafat.Name = "RB_Mosafat"
        Me.RB_Mosafat.Size = New System.Drawing.Size(201, 24)
        Me.RB_Mosafat.Text = "تقرير المصروفات  "
        '
        'Add_New
        '
        Me.Add_New.AutoSize = False
        Me.Add_New.Enabled = False
        Me.Add_New.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Add_New.ForeColor = System.Drawing.Color.Black
        Me.Add_New.Name = "Add_New"
        Me.Add_New.Size = New System.Drawing.Size(100, 22)
        '
        'Tnql
        '
        Me.Tnql.AddNewItem = Nothing
        Me.Tnql.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.Tnql.BindingSource = Me.AqarBindingSource
        Me.Tnql.CountItem = Me.ToolStripLabel1
        Me.Tnql.CountItemFormat = ""
        Me.Tnql.DeleteItem = Nothing
        Me.Tnql.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tnql.Enabled = False
        Me.Tnql.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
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
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripLabel1.Text = ""
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripLabel1.ToolTipText = "عدد السجلات"
        '
        'MovFrst
        '
        Me.MovFrst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovFrst.Image = CType(resources.GetObject("MovFrst.Image"), System.Drawing.Image)
        Me.MovFrst.Name = "MovFrst"
        Me.MovFrst.RightToLeftAutoMirrorImage = True
        Me.MovFrst.Size = New System.Drawing.Size(23, 22)
        Me.MovFrst.Text = "تحريك للاول"
        '
        'Movprv
        '
        Me.Movprv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Movprv.Image = CType(resources.GetObject("Movprv.Image"), System.Drawing.Image)
        Me.Movprv.Name = "Movprv"
        Me.Movprv.RightToLeftAutoMirrorImage = True
        Me.Movprv.Size = New System.Drawing.Size(23, 22)
        Me.Movprv.Text = "تحريك الى اقل"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(115, 25)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolStripTextBox1.ToolTipText = "موضع حالى"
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
        Me.MovNxt.Text = "تحريك الى اعلى"
        '
        'MovLast
        '
        Me.MovLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovLast.Image = CType(resources.GetObject("MovLast.Image"), System.Drawing.Image)
        Me.MovLast.Name = "MovLast"
        Me.MovLast.RightToLeftAutoMirrorImage = True
        Me.MovLast.Size = New System.Drawing.Size(23, 22)
        Me.MovLast.Text = "تحريك للاخير"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.ForeColor = System.Drawing.Color.Black
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(84, 22)
        Me.ToolStripLabel2.Text = "عرض السجلات"
        '
        'TSDViowRow
        '
        Me.TSDViowRow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSDViowRow.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMAll, Me.TSM1000, Me.TSM500, Me.TSM100, Me.TSM50, Me.TSM25, Me.TSM10, Me.TSM5, Me.TSM1})
        Me.TSDViowRow.ForeColor = System.Drawing.Color.Black
        Me.TSDViowRow.Image = CType(resources.GetObject("TSDViowRow.Image"), System.Drawing.Image)
        Me.TSDViowRow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSDViowRow.Name = "TSDViowRow"
        Me.TSDViowRow.Size = New System.Drawing.Size(99, 22)
        Me.TSDViowRow.Text = "مستوي العرض"
        Me.TSDViowRow.ToolTipText = "اختار عدد المشاهدة"
        '
        'TSMAll
        '
        Me.TSMAll.Name = "TSMAll"
        Me.TSMAll.Size = New System.Drawing.Size(161, 22)
        Me.TSMAll.Text = "الكل"
        '
        'TSM1000
        '
        Me.TSM1000.Name = "TSM1000"
        Me.TSM1000.Size = New System.Drawing.Size(161, 22)
        Me.TSM1000.Text = "الاف سجلات"
        '
        'TSM500
        '
        Me.TSM500.Name = "TSM500"
        Me.TSM500.Size = New System.Drawing.Size(161, 22)
        Me.TSM500.Text = "خمسمائة سجل"
        '
        'TSM100
        '
        Me.TSM100.Name = "TSM100"
        Me.TSM100.Size = New System.Drawing.Size(161, 22)
        Me.TSM100.Text = "مائة سجل"
        '
        'TSM50
        '
        Me.TSM50.Name = "TSM50"
        Me.TSM50.Size = New System.Drawing.Size(161, 22)
        Me.TSM50.Text = "خمسين سجل"
        '
        'TSM25
        '
        Me.TSM25.Name = "TSM25"
        Me.TSM25.Size = New System.Drawing.Size(161, 22)
        Me.TSM25.Text = "خمسة وعشرين سجل"
        '
        'TSM10
        '
        Me.TSM10.Name = "TSM10"
        Me.TSM10.Size = New System.Drawing.Size(161, 22)
        Me.TSM10.Text = "عشرة سجلات"
        '
        'TSM5
        '
        Me.TSM5.Name = "TSM5"
        Me.TSM5.Size = New System.Drawing.Size(161, 22)
        Me.TSM5.Text = "خمسة سجلات"
        '
        'TSM1
        '
        Me.TSM1.Name = "TSM1"
        Me.TSM1.Size = New System.Drawing.Size(161, 22)
        Me.TSM1.Text = "سجل واحد"
        '
        'ViowRowLbl
        '
        Me.ViowRowLbl.ForeColor = System.Drawing.Color.Black
        Me.ViowRowLbl.Name = "ViowRowLbl"
        Me.ViowRowLbl.Size = New System.Drawing.Size(16, 22)
        Me.ViowRowLbl.Text = "0"
        '
        'GnwanalatBindingSource
        '
        Me.GnwanalatBindingSource.DataMember = "Mrakez"
        Me.GnwanalatBindingSource.DataSource = Me.AqarElecDataSet
        '
        'MwakaleinBindingSource
        '
        Me.MwakaleinBindingSource.DataMember = "Cities"
        Me.MwakaleinBindingSource.DataSource = Me.AqarElecDataSet
        '
        'EmlakTypesBindingSource
        '
        Me.EmlakTypesBindingSource.DataMember = "Countries"
        Me.EmlakTypesBindingSource.DataSource = Me.AqarElecDataSet
        '
        'QqlasTableAdapter
        '
        Me.QqlasTableAdapter.DeleteCommand = Me.OleDbCommand3
        Me.QqlasTableAdapter.InsertCommand = Me.OleDbCommand1
        Me.QqlasTableAdapter.SelectCommand = Me.QqlasBindingSource
        Me.QqlasTableAdapter.UpdateCommand = Me.OleDbCommand2
        '
        'EmlakTypesTableAdapter
        '
        Me.EmlakTypesTableAdapter.DeleteCommand = Me.OleDbCommand7
        Me.EmlakTypesTableAdapter.InsertCommand = Me.OleDbCommand5
        Me.EmlakTypesTableAdapter.SelectCommand = Me.OleDbCommand4
        Me.EmlakTypesTableAdapter.UpdateCommand = Me.OleDbCommand6
        '
        'NqlATableAdapter1
        '
        Me.NqlATableAdapter1.DeleteCommand = Me.OleDbCommand11
        Me.NqlATableAdapter1.InsertCommand = Me.OleDbCommand9
        Me.NqlATableAdapter1.SelectCommand = Me.OleDbCommand8
        Me.NqlATableAdapter1.UpdateCommand = Me.OleDbCommand10
        '
        'MwakaleinTableAdapter
        '
        Me.MwakaleinTableAdapter.InsertCommand = Me.OleDbCommand13
        Me.MwakaleinTableAdapter.SelectCommand = Me.OleDbCommand12
        Me.MwakaleinTableAdapter.UpdateCommand = Me.OleDbCommand14
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.AqarStatCB)
        Me.Panel3.Controls.Add(Me.TashtebTypCB)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel3.Controls.Add(Me.RomAddTx)
        Me.Panel3.Controls.Add(Me.NshatMardCB)
        Me.Panel3.Controls.Add(VatTaxLabel)
        Me.Panel3.Controls.Add(Me.WaghhCB)
        Me.Panel3.Controls.Add(CostantLbl)
        Me.Panel3.Controls.Add(RomAddLabel)
        Me.Panel3.Controls.Add(Me.HamamatTx)
        Me.Panel3.Controls.Add(NshatMardLabel)
        Me.Panel3.Controls.Add(Me.KahrbaadadTx)
        Me.Panel3.Controls.Add(AqarNoLabel)
        Me.Panel3.Controls.Add(Me.NotsTx)
        Me.Panel3.Controls.Add(Me.MdakhlAddTx)
        Me.Panel3.Controls.Add(HamamatLabel)
        Me.Panel3.Controls.Add(WaghhLabel)
        Me.Panel3.Controls.Add(Me.SomPricTx)
        Me.Panel3.Controls.Add(MdakhlAddLabel)
        Me.Panel3.Controls.Add(Me.TakeefCB)
        Me.Panel3.Controls.Add(KahrbaadadLabel)
        Me.Panel3.Controls.Add(MesahLabel)
        Me.Panel3.Controls.Add(Me.MesahTx)
        Me.Panel3.Controls.Add(AqarIDLabel)
        Me.Panel3.Controls.Add(Me.AqarNoTx)
        Me.Panel3.Controls.Add(MalkNameLabel)
        Me.Panel3.Controls.Add(AmarNoLabel)
        Me.Panel3.Location = New System.Drawing.Point(5, 55)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(378, 335)
        Me.Panel3.TabIndex = 1
        '
        'AqarStatCB
        '
        Me.AqarStatCB.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.AqarStatCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "AqarStat", True))
        Me.AqarStatCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AqarStatCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AqarStatCB.FormattingEnabled = True
        Me.AqarStatCB.Items.AddRange(New Object() {"شاغر", "مشغول", "تحت الصيانة"})
        Me.AqarStatCB.Location = New System.Drawing.Point(164, 151)
        Me.AqarStatCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.AqarStatCB.Name = "AqarStatCB"
        Me.AqarStatCB.Size = New System.Drawing.Size(130, 26)
        Me.AqarStatCB.TabIndex = 6
        '
        'TashtebTypCB
        '
        Me.TashtebTypCB.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.TashtebTypCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "TashtebTyp", True))
        Me.TashtebTypCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TashtebTypCB.FormattingEnabled = True
        Me.TashtebTypCB.Items.AddRange(New Object() {"سوبر لوكس", "لوكس", "نصف تشطيب"})
        Me.TashtebTypCB.Location = New System.Drawing.Point(164, 61)
        Me.TashtebTypCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TashtebTypCB.MaxLength = 10
        Me.TashtebTypCB.Name = "TashtebTypCB"
        Me.TashtebTypCB.Size = New System.Drawing.Size(130, 26)
        Me.TashtebTypCB.TabIndex = 3
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.VatTaxTx, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.EgarPricTx, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(EgarTaxNo, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TaxEgarLb, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(SomPricLabel, 0, 0)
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
        Me.VatTaxTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "VatTax", True))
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
        Me.EgarPricTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.EgarPricTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "EgarPric", True))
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
        Me.TaxEgarLb.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.TaxEgarLb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxEgarLb.Location = New System.Drawing.Point(141, 1)
        Me.TaxEgarLb.Margin = New System.Windows.Forms.Padding(1)
        Me.TaxEgarLb.Name = "TaxEgarLb"
        Me.TaxEgarLb.Size = New System.Drawing.Size(103, 50)
        Me.TaxEgarLb.TabIndex = 1
        Me.TaxEgarLb.Text = "ايجار خاضع للضريبة"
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
        Me.RomAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AqarBindingSource, "RomAdd", True))
        Me.RomAddTx.Location = New System.Drawing.Point(3, 69)
        Me.RomAddTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RomAddTx.Name = "RomAddTx"
        Me.RomAddTx.Size = New System.Drawing.Size(61, 26)
        Me.RomAddTx.TabIndex = 8
        Me.RomAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NshatMardCB
        '
        Me.NshatMardCB.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.NshatMardCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "NshatMard", True))
        Me.NshatMardCB.DataSource = Me.RomAddTable1BindingSource
        Me.NshatMardCB.DisplayMember = "NshatMard"
        Me.NshatMardCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NshatMardCB.FormattingEnabled = True
        Me.NshatMardCB.Location = New System.Drawing.Point(164, 35)
        Me.NshatMardCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.NshatMardCB.MaxLength = 15
        Me.NshatMardCB.Name = "NshatMardCB"
        Me.NshatMardCB.Size = New System.Drawing.Size(130, 26)
        Me.NshatMardCB.TabIndex = 2
        Me.NshatMardCB.ValueMember = "NshatMard"
        '
        'RomAddTable1BindingSource
        '
        Me.RomAddTable1BindingSource.DataMember = "Mard"
        Me.RomAddTable1BindingSource.DataSource = Me.RomAddTable1BindingSource1
        '
        'RomAddTable1BindingSource1
        '
        Me.RomAddTable1BindingSource1.DataSetName = "ZenmeRixDataSet"
        Me.RomAddTable1BindingSource1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'WaghhCB
        '
        Me.WaghhCB.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.WaghhCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "Waghh", True))
        Me.WaghhCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WaghhCB.FormattingEnabled = True
        Me.WaghhCB.Items.AddRange(New Object() {"بحرى", "قبلى", "شمالى", "غربى"})
        Me.WaghhCB.Location = New System.Drawing.Point(164, 87)
        Me.WaghhCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.WaghhCB.MaxLength = 20
        Me.WaghhCB.Name = "WaghhCB"
        Me.WaghhCB.Size = New System.Drawing.Size(130, 26)
        Me.WaghhCB.TabIndex = 4
        '
        'HamamatTx
        '
        Me.HamamatTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AqarBindingSource, "Haka", True))
        Me.HamamatTx.Location = New System.Drawing.Point(3, 40)
        Me.HamamatTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.HamamatTx.Name = "HamamatTx"
        Me.HamamatTx.Size = New System.Drawing.Size(61, 26)
        Me.HamamatTx.TabIndex = 7
        Me.HamamatTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KahrbaadadTx
        '
        Me.KahrbaadadTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.KahrbaadadTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "Kahrbaa", True))
        Me.KahrbaadadTx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KahrbaadadTx.FormattingEnabled = True
        Me.KahrbaadadTx.Items.AddRange(New Object() {"سبق عدادها", "جاري عدادها"})
        Me.KahrbaadadTx.Location = New System.Drawing.Point(164, 114)
        Me.KahrbaadadTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.KahrbaadadTx.Name = "KahrbaadadTx"
        Me.KahrbaadadTx.Size = New System.Drawing.Size(130, 26)
        Me.KahrbaadadTx.TabIndex = 5
        '
        'NotsTx
        '
        Me.NotsTx.BackColor = System.Drawing.Color.White
        Me.NotsTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "Nots", True))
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
        Me.MdakhlAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AqarBindingSource, "MdakhlAdd", True))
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
        Me.SomPricTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "SomPric", True))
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
        Me.TakeefCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.AqarBindingSource, "IsTakeef", True))
        Me.TakeefCB.ForeColor = System.Drawing.Color.Blue
        Me.TakeefCB.Location = New System.Drawing.Point(4, 128)
        Me.TakeefCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TakeefCB.Name = "TakeefCB"
        Me.TakeefCB.Size = New System.Drawing.Size(83, 23)
        Me.TakeefCB.TabIndex = 10
        Me.TakeefCB.Text = "تقفيل عقار "
        Me.TakeefCB.UseVisualStyleBackColor = True
        '
        'MesahTx
        '
        Me.MesahTx.BackColor = System.Drawing.Color.White
        Me.MesahTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "Mesah", True))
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
        Me.AqarNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "AmarNo", True))
        Me.AqarNoTx.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold)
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
        'MrakezIDTx
        '
        Me.MrakezIDTx.BackColor = System.Drawing.Color.White
        Me.MrakezIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MrakezIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "Marakez", True))
        Me.MrakezIDTx.Font = New System.Drawing.Font("Verdana", 6.0!)
        Me.MrakezIDTx.Location = New System.Drawing.Point(1, 2)
        Me.MrakezIDTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MrakezIDTx.MaxLength = 12
        Me.MrakezIDTx.Name = "MrakezIDTx"
        Me.MrakezIDTx.Size = New System.Drawing.Size(23, 10)
        Me.MrakezIDTx.TabIndex = 94
        Me.MrakezIDTx.TabStop = False
        Me.MrakezIDTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MalkIDTx
        '
        Me.MalkIDTx.BackColor = System.Drawing.Color.White
        Me.MalkIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MalkIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GnwanalatBindingSource, "IDAqar", True))
        Me.MalkIDTx.Font = New System.Drawing.Font("Verdana", 6.0!)
        Me.MalkIDTx.Location = New System.Drawing.Point(1, 2)
        Me.MalkIDTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MalkIDTx.Name = "MalkIDTx"
        Me.MalkIDTx.Size = New System.Drawing.Size(23, 10)
        Me.MalkIDTx.TabIndex = 89
        '
        'AqarIDTx
        '
        Me.AqarIDTx.BackColor = System.Drawing.Color.White
        Me.AqarIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AqarIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "AqarID", True))
        Me.AqarIDTx.Font = New System.Drawing.Font("Verdana", 6.0!)
        Me.AqarIDTx.Location = New System.Drawing.Point(1, 2)
        Me.AqarIDTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.AqarIDTx.Name = "AqarIDTx"
        Me.AqarIDTx.Size = New System.Drawing.Size(23, 10)
        Me.AqarIDTx.TabIndex = 90
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.AmarNamTx)
        Me.Panel1.Controls.Add(Me.AmarNoTx)
        Me.Panel1.Controls.Add(Me.MalkNamATx)
        Me.Panel1.Controls.Add(AmarNamLabel)
        Me.Panel1.Controls.Add(Me.MalkNoTx)
        Me.Panel1.Controls.Add(MalkNoLabel)
        Me.Panel1.Controls.Add(CountryLabel)
        Me.Panel1.Controls.Add(CityLabel)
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
        Me.Panel1.Controls.Add(LoctiLabel)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.MasadCB)
        Me.Panel1.Controls.Add(Me.LoctionTx)
        Me.Panel1.Controls.Add(Me.AdresATx)
        Me.Panel1.Controls.Add(AdresALabel)
        Me.Panel1.Controls.Add(NotsLabel)
        Me.Panel1.Controls.Add(LocXLabel)
        Me.Panel1.Controls.Add(AqarGhrdLabel)
        Me.Panel1.Controls.Add(Me.CityCb)
        Me.Panel1.Controls.Add(LocYLabel)
        Me.Panel1.Controls.Add(Me.AqarGhrdTX)
        Me.Panel1.Controls.Add(Label9)
        Me.Panel1.Controls.Add(Label17)
        Me.Panel1.Controls.Add(Me.CountryCb)
        Me.Panel1.Controls.Add(Label1)
        Me.Panel1.Controls.Add(Label2)
        Me.Panel1.Controls.Add(Label3)
        Me.Panel1.Controls.Add(Label4)
        Me.Panel1.Controls.Add(Label5)
        Me.Panel1.Controls.Add(Label6)
        Me.Panel1.Controls.Add(Label7)
        Me.Panel1.Location = New System.Drawing.Point(386, 55)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(534, 335)
        Me.Panel1.TabIndex = 2
        '
        'AmarNamTx
        '
        Me.AmarNamTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmarNamTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GnwanalatBindingSource, "AmarNam", True))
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
        Me.AmarNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GnwanalatBindingSource, "AmarNo", True))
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
        Me.MalkNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GnwanalatBindingSource, "MalkNam", True))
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
        Me.MalkNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GnwanalatBindingSource, "MalkNo", True))
        Me.MalkNoTx.Location = New System.Drawing.Point(362, 43)
        Me.MalkNoTx.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.MalkNoTx.Name = "MalkNoTx"
        Me.MalkNoTx.Size = New System.Drawing.Size(91, 29)
        Me.MalkNoTx.TabIndex = 4
        Me.MalkNoTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MalkBros
        '
        Me.MalkBros.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.MalkBros.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MalkBros.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MalkBros.ForeColor = System.Drawing.Color.Black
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
        Me.MalkNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.MalkNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MalkNew.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MalkNew.ForeColor = System.Drawing.Color.Black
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
        Me.Label23.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GnwanalatBindingSource, "Dowr3", True))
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
        Me.Label22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GnwanalatBindingSource, "Dowr2", True))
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
        Me.Label21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GnwanalatBindingSource, "Dowr1", True))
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
        Me.Label16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GnwanalatBindingSource, "Mesah", True))
        Me.Label16.Location = New System.Drawing.Point(4, 203)
        Me.Label16.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(82, 29)
        Me.Label16.TabIndex = 22
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GnwanalatBindingSource, "Qota", True))
        Me.Label15.Location = New System.Drawing.Point(4, 172)
        Me.Label15.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(82, 29)
        Me.Label15.TabIndex = 21
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BLoction1
        '
        Me.BLoction1.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.BLoction1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BLoction1.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BLoction1.ForeColor = System.Drawing.Color.Black
        Me.BLoction1.Image = CType(resources.GetObject("BLoction1.Image"), System.Drawing.Image)
        Me.BLoction1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BLoction1.Location = New System.Drawing.Point(183, 203)
        Me.BLoction1.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BLoction1.Name = "BLoction1"
        Me.BLoction1.Size = New System.Drawing.Size(27, 26)
        Me.BLoction1.TabIndex = 16
        Me.BLoction1.Text = "و"
        Me.BLoction1.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GnwanalatBindingSource, "TashtebAmmar", True))
        Me.Label14.Location = New System.Drawing.Point(4, 141)
        Me.Label14.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(82, 29)
        Me.Label14.TabIndex = 20
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GnwanalatBindingSource, "MosahEmlak", True))
        Me.Label13.Location = New System.Drawing.Point(4, 110)
        Me.Label13.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(82, 29)
        Me.Label13.TabIndex = 19
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GnwanalatBindingSource, "GrdEmlak", True))
        Me.Label8.Location = New System.Drawing.Point(4, 79)
        Me.Label8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(82, 29)
        Me.Label8.TabIndex = 8
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BLoction
        '
        Me.BLoction.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.BLoction.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BLoction.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BLoction.ForeColor = System.Drawing.Color.Black
        Me.BLoction.Image = CType(resources.GetObject("BLoction.Image"), System.Drawing.Image)
        Me.BLoction.Location = New System.Drawing.Point(207, 203)
        Me.BLoction.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BLoction.Name = "BLoction"
        Me.BLoction.Size = New System.Drawing.Size(29, 26)
        Me.BLoction.TabIndex = 15
        Me.BLoction.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GnwanalatBindingSource, "Nots", True))
        Me.TextBox2.Location = New System.Drawing.Point(4, 262)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(462, 64)
        Me.TextBox2.TabIndex = 18
        '
        'MasadCB
        '
        Me.MasadCB.AutoSize = True
        Me.MasadCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.GnwanalatBindingSource, "Masad", True))
        Me.MasadCB.Enabled = False
        Me.MasadCB.ForeColor = System.Drawing.Color.Blue
        Me.MasadCB.Location = New System.Drawing.Point(338, 80)
        Me.MasadCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MasadCB.Name = "MasadCB"
        Me.MasadCB.Size = New System.Drawing.Size(83, 23)
        Me.MasadCB.TabIndex = 6
        Me.MasadCB.Text = "تقفيل عقار "
        Me.MasadCB.UseVisualStyleBackColor = True
        '
        'LoctionTx
        '
        Me.LoctionTx.BackColor = System.Drawing.Color.White
        Me.LoctionTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GnwanalatBindingSource, "Loction", True))
        Me.LoctionTx.Location = New System.Drawing.Point(237, 203)
        Me.LoctionTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.LoctionTx.Name = "LoctionTx"
        Me.LoctionTx.ReadOnly = True
        Me.LoctionTx.Size = New System.Drawing.Size(229, 26)
        Me.LoctionTx.TabIndex = 14
        '
        'AdresATx
        '
        Me.AdresATx.BackColor = System.Drawing.Color.White
        Me.AdresATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GnwanalatBindingSource, "AdresA", True))
        Me.AdresATx.Location = New System.Drawing.Point(4, 234)
        Me.AdresATx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.AdresATx.MaxLength = 100
        Me.AdresATx.Name = "AdresATx"
        Me.AdresATx.ReadOnly = True
        Me.AdresATx.Size = New System.Drawing.Size(462, 26)
        Me.AdresATx.TabIndex = 17
        '
        'CityCb
        '
        Me.CityCb.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.CityCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.GnwanalatBindingSource, "City", True))
        Me.CityCb.DataSource = Me.MwakaleinBindingSource
        Me.CityCb.DisplayMember = "Emlak"
        Me.CityCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CityCb.Enabled = False
        Me.CityCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CityCb.FormattingEnabled = True
        Me.CityCb.Location = New System.Drawing.Point(182, 171)
        Me.CityCb.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.CityCb.Name = "CityCb"
        Me.CityCb.Size = New System.Drawing.Size(106, 26)
        Me.CityCb.TabIndex = 13
        Me.CityCb.ValueMember = "Emlak"
        '
        'AqarGhrdTX
        '
        Me.AqarGhrdTX.BackColor = System.Drawing.Color.White
        Me.AqarGhrdTX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GnwanalatBindingSource, "AqarGhrd", True))
        Me.AqarGhrdTX.Location = New System.Drawing.Point(182, 141)
        Me.AqarGhrdTX.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.AqarGhrdTX.Name = "AqarGhrdTX"
        Me.AqarGhrdTX.ReadOnly = True
        Me.AqarGhrdTX.Size = New System.Drawing.Size(223, 26)
        Me.AqarGhrdTX.TabIndex = 11
        '
        'CountryCb
        '
        Me.CountryCb.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.CountryCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.GnwanalatBindingSource, "Country", True))
        Me.CountryCb.DataSource = Me.EmlakTypesBindingSource
        Me.CountryCb.DisplayMember = "Emlak"
        Me.CountryCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CountryCb.Enabled = False
        Me.CountryCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CountryCb.FormattingEnabled = True
        Me.CountryCb.Location = New System.Drawing.Point(337, 170)
        Me.CountryCb.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.CountryCb.Name = "CountryCb"
        Me.CountryCb.Size = New System.Drawing.Size(129, 26)
        Me.CountryCb.TabIndex = 12
        Me.CountryCb.ValueMember = "Emlak"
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
        Me.TableLayoutPanel2.TabIndex = 98
        '
        'AkdNoTx
        '
        Me.AkdNoTx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AkdNoTx.AutoSize = True
        Me.AkdNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarBindingSource, "AkdNo", True))
        Me.AkdNoTx.Font = New System.Drawing.Font("Verdana", 14.0!, System.Drawing.FontStyle.Bold)
        Me.AkdNoTx.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.AkdNoTx.Location = New System.Drawing.Point(723, 3)
        Me.AkdNoTx.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.AkdNoTx.Name = "AkdNoTx"
        Me.AkdNoTx.Size = New System.Drawing.Size(24, 27)
        Me.AkdNoTx.TabIndex = 98
        Me.AkdNoTx.TabStop = True
        Me.AkdNoTx.Text = "0"
        Me.AkdNoTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AqdEgar
        '
        Me.AqdEgar.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.AqdEgar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AqdEgar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AqdEgar.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AqdEgar.ForeColor = System.Drawing.Color.Black
        Me.AqdEgar.Location = New System.Drawing.Point(788, 1)
        Me.AqdEgar.Margin = New System.Windows.Forms.Padding(5, 1, 1, 1)
        Me.AqdEgar.Name = "AqdEgar"
        Me.AqdEgar.Size = New System.Drawing.Size(131, 31)
        Me.AqdEgar.TabIndex = 0
        Me.AqdEgar.Text = "ادخال عقد ايجار"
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
        Me.RaqmTx.Text = "20200"
        Me.RaqmTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MoagrahCB
        '
        Me.MoagrahCB.BackColor = System.Drawing.Color.LightCoral
        Me.MoagrahCB.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MoagrahCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.AqarBindingSource, "IsMoagrah", True))
        Me.MoagrahCB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MoagrahCB.Enabled = False
        Me.MoagrahCB.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold)
        Me.MoagrahCB.ForeColor = System.Drawing.Color.Red
        Me.MoagrahCB.Location = New System.Drawing.Point(3, 3)
        Me.MoagrahCB.Name = "MoagrahCB"
        Me.MoagrahCB.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.MoagrahCB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MoagrahCB.Size = New System.Drawing.Size(717, 27)
        Me.MoagrahCB.TabIndex = 96
        Me.MoagrahCB.Text = "عقار مؤجر"
        Me.MoagrahCB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MoagrahCB.UseVisualStyleBackColor = True
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbCommand18
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbCommand16
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbCommand15
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbCommand17
        '
        'Mard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(924, 476)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(AqarStatLabel)
        Me.Controls.Add(TashtebTypLabel)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.MrakezIDTx)
        Me.Controls.Add(Me.MalkIDTx)
        Me.Controls.Add(Me.AqarIDTx)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Tol_Btn)
        Me.Controls.Add(Me.Tnql)
        Me.Font = New System.Drawing.Font("Verdana", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Mard"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "الشئ "
        CType(Me.Tol_Btn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tol_Btn.ResumeLayout(False)
        Me.Tol_Btn.PerformLayout()
        CType(Me.AqarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AqarElecDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tnql.ResumeLayout(False)
        Me.Tnql.PerformLayout()
        CType(Me.GnwanalatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MwakaleinBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmlakTypesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.RomAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RomAddTable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RomAddTable1BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HamamatTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MdakhlAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
