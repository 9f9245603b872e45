Partial Class Customers
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim JobLabel As System.Windows.Forms.Label
        Dim MobileLabel As System.Windows.Forms.Label
        Dim URLLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim JLabel8 As System.Windows.Forms.Label
        Dim AdresLabel As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim AmanaLabel As System.Windows.Forms.Label
        Dim CodeLabel As System.Windows.Forms.Label
        Dim HomeTelLabel As System.Windows.Forms.Label
        Dim ContractDateLabel As System.Windows.Forms.Label
        Dim WorkPlaceLabel As System.Windows.Forms.Label
        Dim NationLabel As System.Windows.Forms.Label
        Dim CountryLabel As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim SearchLabel As System.Windows.Forms.Label
        Dim KafilTel1Label As System.Windows.Forms.Label
        Dim KafilTel2Label As System.Windows.Forms.Label
        Dim KafilFax1Label As System.Windows.Forms.Label
        Dim KafilFax2Label As System.Windows.Forms.Label
        Dim KafilWorkLabel As System.Windows.Forms.Label
        Dim KafilEmailLabel As System.Windows.Forms.Label
        Dim KafilHomeTelLabel As System.Windows.Forms.Label
        Dim TenantTypeLabel As System.Windows.Forms.Label
        Dim KafilTypeLabel As System.Windows.Forms.Label
        Dim CustomerTypeLabel As System.Windows.Forms.Label
        Dim PinLabel As System.Windows.Forms.Label
        Dim CurrencyLabel As System.Windows.Forms.Label
        Dim NotesLabel As System.Windows.Forms.Label
        Dim AmelTypLabel As System.Windows.Forms.Label
        Dim KafilDocLabel As System.Windows.Forms.Label
        Dim IDTypLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Customers))
        Me.IqamaNoLabel = New System.Windows.Forms.Label()
        Me.AmelNamALabel = New System.Windows.Forms.Label()
        Me.AmelNoLabel = New System.Windows.Forms.Label()
        Me.TolBtn = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.BImag = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.BPrnt = New System.Windows.Forms.ToolStripButton()
        Me.BExt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tnql = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.CustomersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenmeRixDataSet = New ZenmeRix.ZenmeRixDataSet()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Add_New = New System.Windows.Forms.ToolStripLabel()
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
        Me.AmelIDTx = New System.Windows.Forms.TextBox()
        Me.Customers_Images_Cities_DataSet1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabArab_Countris_ByCodeksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Customers_IDS_TableAdapter1 = New System.Data.OleDb.OleDbCommand()
        Me.Tab_Customers_Images_TableAdapter1 = New System.Data.OleDb.OleDbCommand()
        Me.Tab_Arab_CountriesTableAdapter1 = New System.Data.OleDb.OleDbCommand()
        Me.Customers_Images_Cities_TableAdapter1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter2 = New System.Data.OleDb.OleDbDataAdapter()
        Me.Cities_ByCodeksTableAdapter1 = New System.Data.OleDb.OleDbCommand()
        Me.Tab_Abo_Amel_Kafel_TableAdapter1 = New System.Data.OleDb.OleDbCommand()
        Me.Tab_Money_Company_TableAdapter1 = New System.Data.OleDb.OleDbCommand()
        Me.Tab_Loks_TableAdapter1 = New System.Data.OleDb.OleDbCommand()
        Me.Tab_Abo_Amel_KafelTableAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.Tab_Loka_Amlak_UnitsTableAdapter1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.NationCb = New System.Windows.Forms.ComboBox()
        Me.TabArab_Countris_ByCodeksBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MasdrhaTx = New System.Windows.Forms.TextBox()
        Me.IDCopy = New System.Windows.Forms.NumericUpDown()
        Me.IDTypTx = New System.Windows.Forms.ComboBox()
        Me.AmelTypTx = New System.Windows.Forms.ComboBox()
        Me.ImpMalk = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.NotsTx = New System.Windows.Forms.TextBox()
        Me.CityCb = New System.Windows.Forms.ComboBox()
        Me.MobilTx = New System.Windows.Forms.TextBox()
        Me.AdresTx = New System.Windows.Forms.TextBox()
        Me.URLTx = New System.Windows.Forms.TextBox()
        Me.CountryCb = New System.Windows.Forms.ComboBox()
        Me.WorkTelTx = New System.Windows.Forms.TextBox()
        Me.HomTelTx = New System.Windows.Forms.TextBox()
        Me.EmilTx = New System.Windows.Forms.TextBox()
        Me.JobTx = New System.Windows.Forms.TextBox()
        Me.FaxNoTx = New System.Windows.Forms.TextBox()
        Me.ButDiale1 = New System.Windows.Forms.Button()
        Me.ButDiale3 = New System.Windows.Forms.Button()
        Me.ButDiale2 = New System.Windows.Forms.Button()
        Me.ButDiale4 = New System.Windows.Forms.Button()
        Me.Mrafqeen = New System.Windows.Forms.TabPage()
        Me.ButDiale5 = New System.Windows.Forms.Button()
        Me.KafilMasdrTx = New System.Windows.Forms.TextBox()
        Me.KafilMobilTx = New System.Windows.Forms.TextBox()
        Me.KafilAdresATx = New System.Windows.Forms.TextBox()
        Me.KafilNamATx = New System.Windows.Forms.TextBox()
        Me.KafilNoTx = New System.Windows.Forms.TextBox()
        Me.KafilNationalIDCb = New System.Windows.Forms.ComboBox()
        Me.Tab_Abo_Amel_KafelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KafilDatDP = New System.Windows.Forms.DateTimePicker()
        Me.KafilDatTx = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.BankNew = New System.Windows.Forms.Button()
        Me.PayWayCB = New System.Windows.Forms.ComboBox()
        Me.BankNamCB = New System.Windows.Forms.ComboBox()
        Me.Tab_Money_CompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BankAccNoTx = New System.Windows.Forms.TextBox()
        Me.ComisionTx = New System.Windows.Forms.TextBox()
        Me.IqamaNoTx = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BoxTx = New System.Windows.Forms.TextBox()
        Me.DatTx = New System.Windows.Forms.TextBox()
        Me.AmelNoTx = New System.Windows.Forms.TextBox()
        Me.AmelNamATx = New System.Windows.Forms.TextBox()
        Me.DatDP = New System.Windows.Forms.DateTimePicker()
        Me.PBoxTx = New System.Windows.Forms.TextBox()
        Me.Teltx1 = New System.Windows.Forms.TextBox()
        Me.Teltx0 = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.TypSerch = New System.Windows.Forms.CheckBox()
        Me.SerchTx = New System.Windows.Forms.TextBox()
        Me.TypFld = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.FRec = New System.Windows.Forms.Label()
        Me.Tab_Loks_TableAdapter = New System.Data.OleDb.OleDbCommand()
        Me.Customers_Images_Cities_TableAdapter = New System.Data.OleDb.OleDbCommand()
        Me.Tab_Loka_Amlak_Units_TableAdapter = New System.Data.OleDb.OleDbCommand()
        Me.Cities_ByCodeksTableAdapter = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter3 = New System.Data.OleDb.OleDbDataAdapter()
        JobLabel = New System.Windows.Forms.Label()
        MobileLabel = New System.Windows.Forms.Label()
        URLLabel = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        JLabel8 = New System.Windows.Forms.Label()
        AdresLabel = New System.Windows.Forms.Label()
        FaxLabel = New System.Windows.Forms.Label()
        AmanaLabel = New System.Windows.Forms.Label()
        CodeLabel = New System.Windows.Forms.Label()
        HomeTelLabel = New System.Windows.Forms.Label()
        ContractDateLabel = New System.Windows.Forms.Label()
        WorkPlaceLabel = New System.Windows.Forms.Label()
        NationLabel = New System.Windows.Forms.Label()
        CountryLabel = New System.Windows.Forms.Label()
        CityLabel = New System.Windows.Forms.Label()
        SearchLabel = New System.Windows.Forms.Label()
        KafilTel1Label = New System.Windows.Forms.Label()
        KafilTel2Label = New System.Windows.Forms.Label()
        KafilFax1Label = New System.Windows.Forms.Label()
        KafilFax2Label = New System.Windows.Forms.Label()
        KafilWorkLabel = New System.Windows.Forms.Label()
        KafilEmailLabel = New System.Windows.Forms.Label()
        KafilHomeTelLabel = New System.Windows.Forms.Label()
        TenantTypeLabel = New System.Windows.Forms.Label()
        KafilTypeLabel = New System.Windows.Forms.Label()
        CustomerTypeLabel = New System.Windows.Forms.Label()
        PinLabel = New System.Windows.Forms.Label()
        CurrencyLabel = New System.Windows.Forms.Label()
        NotesLabel = New System.Windows.Forms.Label()
        AmelTypLabel = New System.Windows.Forms.Label()
        KafilDocLabel = New System.Windows.Forms.Label()
        IDTypLabel = New System.Windows.Forms.Label()
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TolBtn.SuspendLayout()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tnql.SuspendLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Customers_Images_Cities_DataSet1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabArab_Countris_ByCodeksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.TabArab_Countris_ByCodeksBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDCopy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Mrafqeen.SuspendLayout()
        CType(Me.Tab_Abo_Amel_KafelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.Tab_Money_CompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'JobLabel
        '
        JobLabel.AutoSize = True
        JobLabel.Location = New System.Drawing.Point(434, 71)
        JobLabel.Name = "JobLabel"
        JobLabel.Size = New System.Drawing.Size(53, 19)
        JobLabel.TabIndex = 119
        JobLabel.Text = "الوظيفة"
        '
        'MobileLabel
        '
        MobileLabel.AutoSize = True
        MobileLabel.Location = New System.Drawing.Point(741, 97)
        MobileLabel.Name = "MobileLabel"
        MobileLabel.Size = New System.Drawing.Size(63, 19)
        MobileLabel.TabIndex = 99
        MobileLabel.Text = "الموبايل"
        '
        'URLLabel
        '
        URLLabel.AutoSize = True
        URLLabel.Location = New System.Drawing.Point(741, 70)
        URLLabel.Name = "URLLabel"
        URLLabel.Size = New System.Drawing.Size(64, 19)
        URLLabel.TabIndex = 101
        URLLabel.Text = "الموقع نET"
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(741, 40)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(50, 19)
        EmailLabel.TabIndex = 103
        EmailLabel.Text = "الإيميل"
        '
        'JLabel8
        '
        JLabel8.AutoSize = True
        JLabel8.Location = New System.Drawing.Point(434, 42)
        JLabel8.Name = "JLabel8"
        JLabel8.Size = New System.Drawing.Size(54, 19)
        JLabel8.TabIndex = 85
        JLabel8.Text = "jLabel8"
        '
        'AdresLabel
        '
        AdresLabel.AutoSize = True
        AdresLabel.Location = New System.Drawing.Point(200, 10)
        AdresLabel.Name = "AdresLabel"
        AdresLabel.Size = New System.Drawing.Size(61, 19)
        AdresLabel.TabIndex = 97
        AdresLabel.Text = "العنوان"
        '
        'FaxLabel
        '
        FaxLabel.AutoSize = True
        FaxLabel.Location = New System.Drawing.Point(741, 129)
        FaxLabel.Name = "FaxLabel"
        FaxLabel.Size = New System.Drawing.Size(58, 19)
        FaxLabel.TabIndex = 105
        FaxLabel.Text = "الفاكس"
        '
        'AmanaLabel
        '
        AmanaLabel.AutoSize = True
        AmanaLabel.Location = New System.Drawing.Point(219, 115)
        AmanaLabel.Name = "AmanaLabel"
        AmanaLabel.Size = New System.Drawing.Size(95, 19)
        AmanaLabel.TabIndex = 92
        AmanaLabel.Text = "ايصال الامانه"
        '
        'CodeLabel
        '
        CodeLabel.AutoSize = True
        CodeLabel.Location = New System.Drawing.Point(225, 144)
        CodeLabel.Name = "CodeLabel"
        CodeLabel.Size = New System.Drawing.Size(39, 19)
        CodeLabel.TabIndex = 115
        CodeLabel.Text = "الرمز"
        '
        'HomeTelLabel
        '
        HomeTelLabel.AutoSize = True
        HomeTelLabel.Location = New System.Drawing.Point(434, 101)
        HomeTelLabel.Name = "HomeTelLabel"
        HomeTelLabel.Size = New System.Drawing.Size(55, 19)
        HomeTelLabel.TabIndex = 107
        HomeTelLabel.Text = "هاتف منزل"
        '
        'ContractDateLabel
        '
        ContractDateLabel.AutoSize = True
        ContractDateLabel.Location = New System.Drawing.Point(473, 115)
        ContractDateLabel.Name = "ContractDateLabel"
        ContractDateLabel.Size = New System.Drawing.Size(85, 19)
        ContractDateLabel.TabIndex = 91
        ContractDateLabel.Text = "تاريج العقد"
        '
        'WorkPlaceLabel
        '
        WorkPlaceLabel.AutoSize = True
        WorkPlaceLabel.Location = New System.Drawing.Point(470, 83)
        WorkPlaceLabel.Name = "WorkPlaceLabel"
        WorkPlaceLabel.Size = New System.Drawing.Size(59, 19)
        WorkPlaceLabel.TabIndex = 94
        WorkPlaceLabel.Text = "جهه العمل"
        '
        'NationLabel
        '
        NationLabel.AutoSize = True
        NationLabel.Location = New System.Drawing.Point(474, 144)
        NationLabel.Name = "NationLabel"
        NationLabel.Size = New System.Drawing.Size(53, 19)
        NationLabel.TabIndex = 95
        NationLabel.Text = "الجنسية"
        '
        'CountryLabel
        '
        CountryLabel.AutoSize = True
        CountryLabel.Location = New System.Drawing.Point(746, 10)
        CountryLabel.Name = "CountryLabel"
        CountryLabel.Size = New System.Drawing.Size(49, 19)
        CountryLabel.TabIndex = 116
        CountryLabel.Text = "الدوله"
        '
        'CityLabel
        '
        CityLabel.AutoSize = True
        CityLabel.Location = New System.Drawing.Point(439, 10)
        CityLabel.Name = "CityLabel"
        CityLabel.Size = New System.Drawing.Size(55, 19)
        CityLabel.TabIndex = 117
        CityLabel.Text = "المدينة"
        '
        'SearchLabel
        '
        SearchLabel.AutoSize = True
        SearchLabel.Location = New System.Drawing.Point(714, 11)
        SearchLabel.Name = "SearchLabel"
        SearchLabel.Size = New System.Drawing.Size(75, 19)
        SearchLabel.TabIndex = 130
        SearchLabel.Text = "بحث برقم"
        '
        'KafilTel1Label
        '
        KafilTel1Label.AutoSize = True
        KafilTel1Label.Location = New System.Drawing.Point(721, 65)
        KafilTel1Label.Name = "KafilTel1Label"
        KafilTel1Label.Size = New System.Drawing.Size(79, 19)
        KafilTel1Label.TabIndex = 139
        KafilTel1Label.Text = "هاتف دوله 1"
        '
        'KafilTel2Label
        '
        KafilTel2Label.AutoSize = True
        KafilTel2Label.Location = New System.Drawing.Point(721, 36)
        KafilTel2Label.Name = "KafilTel2Label"
        KafilTel2Label.Size = New System.Drawing.Size(81, 19)
        KafilTel2Label.TabIndex = 136
        KafilTel2Label.Text = "هاتف دوله 2"
        '
        'KafilFax1Label
        '
        KafilFax1Label.AutoSize = True
        KafilFax1Label.Location = New System.Drawing.Point(463, 68)
        KafilFax1Label.Name = "KafilFax1Label"
        KafilFax1Label.Size = New System.Drawing.Size(53, 19)
        KafilFax1Label.TabIndex = 137
        KafilFax1Label.Text = "فاكس 1"
        '
        'KafilFax2Label
        '
        KafilFax2Label.AutoSize = True
        KafilFax2Label.Location = New System.Drawing.Point(237, 66)
        KafilFax2Label.Name = "KafilFax2Label"
        KafilFax2Label.Size = New System.Drawing.Size(60, 19)
        KafilFax2Label.TabIndex = 138
        KafilFax2Label.Text = "فاكس 2"
        '
        'KafilWorkLabel
        '
        KafilWorkLabel.AutoSize = True
        KafilWorkLabel.Location = New System.Drawing.Point(237, 36)
        KafilWorkLabel.Name = "KafilWorkLabel"
        KafilWorkLabel.Size = New System.Drawing.Size(59, 19)
        KafilWorkLabel.TabIndex = 142
        KafilWorkLabel.Text = "جهه العمل"
        '
        'KafilEmailLabel
        '
        KafilEmailLabel.AutoSize = True
        KafilEmailLabel.Location = New System.Drawing.Point(721, 94)
        KafilEmailLabel.Name = "KafilEmailLabel"
        KafilEmailLabel.Size = New System.Drawing.Size(50, 19)
        KafilEmailLabel.TabIndex = 145
        KafilEmailLabel.Text = "الإيميل"
        '
        'KafilHomeTelLabel
        '
        KafilHomeTelLabel.AutoSize = True
        KafilHomeTelLabel.Location = New System.Drawing.Point(462, 94)
        KafilHomeTelLabel.Name = "KafilHomeTelLabel"
        KafilHomeTelLabel.Size = New System.Drawing.Size(55, 19)
        KafilHomeTelLabel.TabIndex = 147
        KafilHomeTelLabel.Text = "هاتف منزل"
        '
        'TenantTypeLabel
        '
        TenantTypeLabel.AutoSize = True
        TenantTypeLabel.Location = New System.Drawing.Point(651, 97)
        TenantTypeLabel.Name = "TenantTypeLabel"
        TenantTypeLabel.Size = New System.Drawing.Size(92, 19)
        TenantTypeLabel.TabIndex = 103
        TenantTypeLabel.Text = "نوع المستأجر"
        '
        'KafilTypeLabel
        '
        KafilTypeLabel.AutoSize = True
        KafilTypeLabel.Location = New System.Drawing.Point(651, 68)
        KafilTypeLabel.Name = "KafilTypeLabel"
        KafilTypeLabel.Size = New System.Drawing.Size(83, 19)
        KafilTypeLabel.TabIndex = 101
        KafilTypeLabel.Text = "نوع الكفيل"
        '
        'CustomerTypeLabel
        '
        CustomerTypeLabel.AutoSize = True
        CustomerTypeLabel.Location = New System.Drawing.Point(651, 38)
        CustomerTypeLabel.Name = "CustomerTypeLabel"
        CustomerTypeLabel.Size = New System.Drawing.Size(71, 19)
        CustomerTypeLabel.TabIndex = 99
        CustomerTypeLabel.Text = "نوع العميل"
        '
        'PinLabel
        '
        PinLabel.AutoSize = True
        PinLabel.Location = New System.Drawing.Point(649, 128)
        PinLabel.Name = "PinLabel"
        PinLabel.Size = New System.Drawing.Size(94, 19)
        PinLabel.TabIndex = 108
        PinLabel.Text = "الرقم السري"
        '
        'CurrencyLabel
        '
        CurrencyLabel.AutoSize = True
        CurrencyLabel.Location = New System.Drawing.Point(554, 129)
        CurrencyLabel.Name = "CurrencyLabel"
        CurrencyLabel.Size = New System.Drawing.Size(21, 19)
        CurrencyLabel.TabIndex = 109
        CurrencyLabel.Text = ".ر.س"
        '
        'NotesLabel
        '
        NotesLabel.AutoSize = True
        NotesLabel.Location = New System.Drawing.Point(744, 177)
        NotesLabel.Name = "NotesLabel"
        NotesLabel.Size = New System.Drawing.Size(65, 19)
        NotesLabel.TabIndex = 123
        NotesLabel.Text = "الملاحظات"
        '
        'AmelTypLabel
        '
        AmelTypLabel.AutoSize = True
        AmelTypLabel.Location = New System.Drawing.Point(743, 83)
        AmelTypLabel.Name = "AmelTypLabel"
        AmelTypLabel.Size = New System.Drawing.Size(81, 19)
        AmelTypLabel.TabIndex = 152
        AmelTypLabel.Text = "نوع الموكل"
        AmelTypLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'KafilDocLabel
        '
        KafilDocLabel.AutoSize = True
        KafilDocLabel.Location = New System.Drawing.Point(224, 85)
        KafilDocLabel.Name = "KafilDocLabel"
        KafilDocLabel.Size = New System.Drawing.Size(78, 19)
        KafilDocLabel.TabIndex = 154
        KafilDocLabel.Text = "وثاقة الكفيل"
        KafilDocLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'IDTypLabel
        '
        IDTypLabel.AutoSize = True
        IDTypLabel.Location = New System.Drawing.Point(745, 144)
        IDTypLabel.Name = "IDTypLabel"
        IDTypLabel.Size = New System.Drawing.Size(93, 19)
        IDTypLabel.TabIndex = 157
        IDTypLabel.Text = "نوع البطاقه"
        '
        'IqamaNoLabel
        '
        Me.IqamaNoLabel.AutoSize = True
        Me.IqamaNoLabel.Location = New System.Drawing.Point(745, 114)
        Me.IqamaNoLabel.Name = "IqamaNoLabel"
        Me.IqamaNoLabel.Size = New System.Drawing.Size(48, 19)
        Me.IqamaNoLabel.TabIndex = 93
        Me.IqamaNoLabel.Text = "الاقامه"
        '
        'AmelNamALabel
        '
        Me.AmelNamALabel.AutoSize = True
        Me.AmelNamALabel.Location = New System.Drawing.Point(473, 54)
        Me.AmelNamALabel.Name = "AmelNamALabel"
        Me.AmelNamALabel.Size = New System.Drawing.Size(82, 19)
        Me.AmelNamALabel.TabIndex = 83
        Me.AmelNamALabel.Text = "بالعربي نأ"
        '
        'AmelNoLabel
        '
        Me.AmelNoLabel.AutoSize = True
        Me.AmelNoLabel.Location = New System.Drawing.Point(745, 54)
        Me.AmelNoLabel.Name = "AmelNoLabel"
        Me.AmelNoLabel.Size = New System.Drawing.Size(80, 19)
        Me.AmelNoLabel.TabIndex = 81
        Me.AmelNoLabel.Text = "رقم العميل"
        '
        'TolBtn
        '
        Me.TolBtn.AddNewItem = Nothing
        Me.TolBtn.AutoSize = False
        Me.TolBtn.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TolBtn.CountItem = Nothing
        Me.TolBtn.DeleteItem = Nothing
        Me.TolBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TolBtn.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TolBtn.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TolBtn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BNew, Me.ToolStripSeparator1, Me.BSav, Me.ToolStripSeparator2, Me.BEdt, Me.ToolStripSeparator3, Me.BDelt, Me.ToolStripSeparator4, Me.BFind, Me.ToolStripSeparator5, Me.BImag, Me.ToolStripSeparator9, Me.BPrnt, Me.BExt, Me.ToolStripSeparator6})
        Me.TolBtn.Location = New System.Drawing.Point(0, 494)
        Me.TolBtn.MoveFirstItem = Nothing
        Me.TolBtn.MoveLastItem = Nothing
        Me.TolBtn.MoveNextItem = Nothing
        Me.TolBtn.MovePreviousItem = Nothing
        Me.TolBtn.Name = "TolBtn"
        Me.TolBtn.PositionItem = Nothing
        Me.TolBtn.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.TolBtn.Size = New System.Drawing.Size(874, 51)
        Me.TolBtn.TabIndex = 23
        Me.TolBtn.TabStop = True
        Me.TolBtn.Text = "Tahoma"
        '
        'BNew
        '
        Me.BNew.Enabled = False
        Me.BNew.ForeColor = System.Drawing.Color.White
        Me.BNew.Image = Global.ZenmeRix.My.Resources.Resources.add
        Me.BNew.Name = "BNew"
        Me.BNew.RightToLeftAutoMirrorImage = True
        Me.BNew.Size = New System.Drawing.Size(84, 48)
        Me.BNew.Text = "جديد"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 51)
        '
        'BSav
        '
        Me.BSav.Enabled = False
        Me.BSav.ForeColor = System.Drawing.Color.White
        Me.BSav.Image = Global.ZenmeRix.My.Resources.Resources.picon
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(82, 48)
        Me.BSav.Text = "حفظ"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 51)
        '
        'BEdt
        '
        Me.BEdt.Enabled = False
        Me.BEdt.ForeColor = System.Drawing.Color.White
        Me.BEdt.Image = Global.ZenmeRix.My.Resources.Resources.equ
        Me.BEdt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(91, 48)
        Me.BEdt.Text = "تعديل"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 51)
        '
        'BDelt
        '
        Me.BDelt.Enabled = False
        Me.BDelt.ForeColor = System.Drawing.Color.White
        Me.BDelt.Image = Global.ZenmeRix.My.Resources.Resources.Delt
        Me.BDelt.Name = "BDelt"
        Me.BDelt.RightToLeftAutoMirrorImage = True
        Me.BDelt.Size = New System.Drawing.Size(85, 48)
        Me.BDelt.Text = "ازاله"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 51)
        '
        'BFind
        '
        Me.BFind.Enabled = False
        Me.BFind.ForeColor = System.Drawing.Color.White
        Me.BFind.Image = Global.ZenmeRix.My.Resources.Resources.serch
        Me.BFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BFind.Name = "BFind"
        Me.BFind.Size = New System.Drawing.Size(78, 48)
        Me.BFind.Text = "بحث"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 51)
        '
        'BImag
        '
        Me.BImag.Enabled = False
        Me.BImag.ForeColor = System.Drawing.Color.White
        Me.BImag.Image = Global.ZenmeRix.My.Resources.Resources.Image10
        Me.BImag.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BImag.Name = "BImag"
        Me.BImag.Size = New System.Drawing.Size(113, 48)
        Me.BImag.Text = "الصور"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 51)
        '
        'BPrnt
        '
        Me.BPrnt.Enabled = False
        Me.BPrnt.ForeColor = System.Drawing.Color.White
        Me.BPrnt.Image = Global.ZenmeRix.My.Resources.Resources.Print
        Me.BPrnt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.Size = New System.Drawing.Size(101, 48)
        Me.BPrnt.Text = "طباعه"
        '
        'BExt
        '
        Me.BExt.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExt.ForeColor = System.Drawing.Color.White
        Me.BExt.Image = Global.ZenmeRix.My.Resources.Resources.Close__2_
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(93, 48)
        Me.BExt.Text = "خروج"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 51)
        '
        'Tnql
        '
        Me.Tnql.AddNewItem = Nothing
        Me.Tnql.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Tnql.BindingSource = Me.CustomersBindingSource
        Me.Tnql.CountItem = Me.ToolStripLabel1
        Me.Tnql.CountItemFormat = "{0}"
        Me.Tnql.DeleteItem = Nothing
        Me.Tnql.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tnql.Enabled = False
        Me.Tnql.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Tnql.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tnql.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Add_New, Me.MovFrst, Me.Movprv, Me.ToolStripSeparator7, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator8, Me.MovNxt, Me.MovLast, Me.ToolStripLabel2, Me.TSDViowRow, Me.ViowRowLbl})
        Me.Tnql.Location = New System.Drawing.Point(0, 545)
        Me.Tnql.MoveFirstItem = Me.MovFrst
        Me.Tnql.MoveLastItem = Me.MovLast
        Me.Tnql.MoveNextItem = Me.MovNxt
        Me.Tnql.MovePreviousItem = Me.Movprv
        Me.Tnql.Name = "Tnql"
        Me.Tnql.PositionItem = Me.ToolStripTextBox1
        Me.Tnql.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tnql.Size = New System.Drawing.Size(874, 25)
        Me.Tnql.TabIndex = 79
        Me.Tnql.Text = "Tahoma"
        '
        'CustomersBindingSource
        '
        Me.CustomersBindingSource.DataMember = "Customers"
        Me.CustomersBindingSource.DataSource = Me.ZenmeRixDataSet
        Me.CustomersBindingSource.Sort = ""
        '
        'ZenmeRixDataSet
        '
        Me.ZenmeRixDataSet.DataSetName = "ZenmeRixDataSet"
        Me.ZenmeRixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(50, 22)
        Me.ToolStripLabel1.Text = "{0}"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripLabel1.ToolTipText = "عدد السجلات"
        '
        'Add_New
        '
        Me.Add_New.AutoSize = False
        Me.Add_New.Enabled = False
        Me.Add_New.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Add_New.ForeColor = System.Drawing.Color.White
        Me.Add_New.Name = "Add_New"
        Me.Add_New.Size = New System.Drawing.Size(100, 22)
        '
        'MovFrst
        '
        Me.MovFrst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovFrst.Image = Global.ZenmeRix.My.Resources.Resources.Key_Last_icon
        Me.MovFrst.Name = "MovFrst"
        Me.MovFrst.RightToLeftAutoMirrorImage = True
        Me.MovFrst.Size = New System.Drawing.Size(23, 22)
        Me.MovFrst.Text = "انتقال الى الاول"
        '
        'Movprv
        '
        Me.Movprv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Movprv.Image = Global.ZenmeRix.My.Resources.Resources.H_Padm
        Me.Movprv.Name = "Movprv"
        Me.Movprv.RightToLeftAutoMirrorImage = True
        Me.Movprv.Size = New System.Drawing.Size(23, 22)
        Me.Movprv.Text = "انتقال الى السابق"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "رقم السجل"
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox1.ForeColor = System.Drawing.Color.White
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(114, 25)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolStripTextBox1.ToolTipText = "رقم السجل"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'MovNxt
        '
        Me.MovNxt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovNxt.Image = Global.ZenmeRix.My.Resources.Resources.P
        Me.MovNxt.Name = "MovNxt"
        Me.MovNxt.RightToLeftAutoMirrorImage = True
        Me.MovNxt.Size = New System.Drawing.Size(23, 22)
        Me.MovNxt.Text = "انتقال التالى"
        '
        'MovLast
        '
        Me.MovLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovLast.Image = Global.ZenmeRix.My.Resources.Resources.Key_Frst_icon
        Me.MovLast.Name = "MovLast"
        Me.MovLast.RightToLeftAutoMirrorImage = True
        Me.MovLast.Size = New System.Drawing.Size(23, 22)
        Me.MovLast.Text = "انتقال الى الاخير"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(84, 22)
        Me.ToolStripLabel2.Text = "عدد الصفوف"
        '
        'TSDViowRow
        '
        Me.TSDViowRow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSDViowRow.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMAll, Me.TSM1000, Me.TSM500, Me.TSM100, Me.TSM50, Me.TSM25, Me.TSM10, Me.TSM5, Me.TSM1})
        Me.TSDViowRow.ForeColor = System.Drawing.Color.White
        Me.TSDViowRow.Image = CType(resources.GetObject("TSDViowRow.Image"), System.Drawing.Image)
        Me.TSDViowRow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSDViowRow.Name = "TSDViowRow"
        Me.TSDViowRow.Size = New System.Drawing.Size(99, 22)
        Me.TSDViowRow.Text = "1000 سجل"
        Me.TSDViowRow.ToolTipText = "اقصى عدد سجلات للمشاهدة"
        '
        'TSMAll
        '
        Me.TSMAll.Name = "TSMAll"
        Me.TSMAll.Size = New System.Drawing.Size(161, 22)
        Me.TSMAll.Text = "مشاهده الكل"
        '
        'TSM1000
        '
        Me.TSM1000.Name = "TSM1000"
        Me.TSM1000.Size = New System.Drawing.Size(161, 22)
        Me.TSM1000.Text = "1000 سجل"
        '
        'TSM500
        '
        Me.TSM500.Name = "TSM500"
        Me.TSM500.Size = New System.Drawing.Size(161, 22)
        Me.TSM500.Text = "500 سجل"
        '
        'TSM100
        '
        Me.TSM100.Name = "TSM100"
        Me.TSM100.Size = New System.Drawing.Size(161, 22)
        Me.TSM100.Text = "100 سجل"
        '
        'TSM50
        '
        Me.TSM50.Name = "TSM50"
        Me.TSM50.Size = New System.Drawing.Size(161, 22)
        Me.TSM50.Text = "50 سجل"
        '
        'TSM25
        '
        Me.TSM25.Name = "TSM25"
        Me.TSM25.Size = New System.Drawing.Size(161, 22)
        Me.TSM25.Text = "25 سجل"
        '
        'TSM10
        '
        Me.TSM10.Name = "TSM10"
        Me.TSM10.Size = New System.Drawing.Size(161, 22)
        Me.TSM10.Text = "10 سجل"
        '
        'TSM5
        '
        Me.TSM5.Name = "TSM5"
        Me.TSM5.Size = New System.Drawing.Size(161, 22)
        Me.TSM5.Text = "5 سجلات"
        '
        'TSM1
        '
        Me.TSM1.Name = "TSM1"
        Me.TSM1.Size = New System.Drawing.Size(161, 22)
        Me.TSM1.Text = "سجل واحد"
        '
        'ViowRowLbl
        '
        Me.ViowRowLbl.ForeColor = System.Drawing.Color.White
        Me.ViowRowLbl.Name = "ViowRowLbl"
        Me.ViowRowLbl.Size = New System.Drawing.Size(16, 22)
        Me.ViowRowLbl.Text = "0"
        '
        'AmelIDTx
        '
        Me.AmelIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AmelIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "AmelID", True))
        Me.AmelIDTx.Enabled = False
        Me.AmelIDTx.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.AmelIDTx.Location = New System.Drawing.Point(19, 21)
        Me.AmelIDTx.Name = "AmelIDTx"
        Me.AmelIDTx.Size = New System.Drawing.Size(11, 10)
        Me.AmelIDTx.TabIndex = 80
        '
        'Customers_Images_Cities_DataSet1BindingSource
        '
        Me.Customers_Images_Cities_DataSet1BindingSource.DataMember = "Cities"
        Me.Customers_Images_Cities_DataSet1BindingSource.DataSource = Me.ZenmeRixDataSet
        '
        'TabArab_Countris_ByCodeksBindingSource
        '
        Me.TabArab_Countris_ByCodeksBindingSource.DataMember = "Countries"
        Me.TabArab_Countris_ByCodeksBindingSource.DataSource = Me.ZenmeRixDataSet
        '
        'OleDbDataAdapter2
        '
        Me.OleDbDataAdapter2.DeleteCommand = Me.Customers_Images_Cities_TableAdapter1
        Me.OleDbDataAdapter2.InsertCommand = Me.Tab_Customers_Images_TableAdapter1
        Me.OleDbDataAdapter2.SelectCommand = Me.Customers_IDS_TableAdapter1
        Me.OleDbDataAdapter2.UpdateCommand = Me.Tab_Arab_CountriesTableAdapter1
        '
        'Tab_Abo_Amel_KafelTableAdapter1
        '
        Me.Tab_Abo_Amel_KafelTableAdapter1.DeleteCommand = Me.Tab_Loks_TableAdapter1
        Me.Tab_Abo_Amel_KafelTableAdapter1.InsertCommand = Me.Tab_Abo_Amel_Kafel_TableAdapter1
        Me.Tab_Abo_Amel_KafelTableAdapter1.SelectCommand = Me.Cities_ByCodeksTableAdapter1
        Me.Tab_Abo_Amel_KafelTableAdapter1.UpdateCommand = Me.Tab_Money_Company_TableAdapter1
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbCommand3
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.Tab_Loka_Amlak_UnitsTableAdapter1
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbCommand2
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.SkyBlue
        Me.Panel4.Location = New System.Drawing.Point(14, 184)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(844, 11)
        Me.Panel4.TabIndex = 128
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(IDTypLabel)
        Me.Panel2.Controls.Add(Me.NationCb)
        Me.Panel2.Controls.Add(WorkPlaceLabel)
        Me.Panel2.Controls.Add(Me.MasdrhaTx)
        Me.Panel2.Controls.Add(Me.IDCopy)
        Me.Panel2.Controls.Add(Me.IDTypTx)
        Me.Panel2.Controls.Add(KafilDocLabel)
        Me.Panel2.Controls.Add(Me.AmelTypTx)
        Me.Panel2.Controls.Add(AmelTypLabel)
        Me.Panel2.Controls.Add(Me.ImpMalk)
        Me.Panel2.Controls.Add(Me.TabControl1)
        Me.Panel2.Controls.Add(Me.IqamaNoTx)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.BoxTx)
        Me.Panel2.Controls.Add(Me.DatTx)
        Me.Panel2.Controls.Add(Me.IqamaNoLabel)
        Me.Panel2.Controls.Add(Me.AmelNoTx)
        Me.Panel2.Controls.Add(Me.AmelNoLabel)
        Me.Panel2.Controls.Add(Me.AmelNamATx)
        Me.Panel2.Controls.Add(Me.DatDP)
        Me.Panel2.Controls.Add(Me.PBoxTx)
        Me.Panel2.Controls.Add(CodeLabel)
        Me.Panel2.Controls.Add(AmanaLabel)
        Me.Panel2.Controls.Add(Me.AmelIDTx)
        Me.Panel2.Controls.Add(ContractDateLabel)
        Me.Panel2.Controls.Add(Me.AmelNamALabel)
        Me.Panel2.Controls.Add(NationLabel)
        Me.Panel2.Controls.Add(Me.Teltx1)
        Me.Panel2.Controls.Add(Me.Teltx0)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 52)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(868, 439)
        Me.Panel2.TabIndex = 124
        '
        'NationCb
        '
        Me.NationCb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NationCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CustomersBindingSource, "Customers_Nationality_ID", True))
        Me.NationCb.DataSource = Me.TabArab_Countris_ByCodeksBindingSource1
        Me.NationCb.DisplayMember = "CountrY_NamE"
        Me.NationCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NationCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NationCb.FormattingEnabled = True
        Me.NationCb.Location = New System.Drawing.Point(333, 80)
        Me.NationCb.Name = "NationCb"
        Me.NationCb.Size = New System.Drawing.Size(138, 26)
        Me.NationCb.TabIndex = 10
        Me.NationCb.ValueMember = "CountrY_ID"
        '
        'TabArab_Countris_ByCodeksBindingSource1
        '
        Me.TabArab_Countris_ByCodeksBindingSource1.DataMember = "Countries"
        Me.TabArab_Countris_ByCodeksBindingSource1.DataSource = Me.ZenmeRixDataSet
        '
        'MasdrhaTx
        '
        Me.MasdrhaTx.BackColor = System.Drawing.Color.White
        Me.MasdrhaTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, Me.ZenmeRixDataSet.Customers.MasdrhaColumn.ColumnName, True))
        Me.MasdrhaTx.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.MasdrhaTx.ForeColor = System.Drawing.Color.Black
        Me.MasdrhaTx.Location = New System.Drawing.Point(49, 111)
        Me.MasdrhaTx.MaxLength = 50
        Me.MasdrhaTx.Multiline = True
        Me.MasdrhaTx.Name = "MasdrhaTx"
        Me.MasdrhaTx.ReadOnly = True
        Me.MasdrhaTx.Size = New System.Drawing.Size(171, 26)
        Me.MasdrhaTx.TabIndex = 9
        Me.MasdrhaTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IDCopy
        '
        Me.IDCopy.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomersBindingSource, "Customers_ID_Copy", True))
        Me.IDCopy.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.IDCopy.Location = New System.Drawing.Point(654, 141)
        Me.IDCopy.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.IDCopy.Name = "Customers_ID_Copy"
        Me.IDCopy.Size = New System.Drawing.Size(90, 24)
        Me.IDCopy.TabIndex = 156
        Me.IDCopy.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IDCopy.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'IDTypTx
        '
        Me.IDTypTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.IDTypTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Customers_IDType", True))
        Me.IDTypTx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IDTypTx.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.IDTypTx.FormattingEnabled = True
        Me.IDTypTx.Items.AddRange(New Object() {"رقم الهويه", "رقم الجواز", "سجل تجارى", "رقم الاقامه", "بطاقه عسكريه", "اخري"})
        Me.IDTypTx.Location = New System.Drawing.Point(49, 83)
        Me.IDTypTx.Name = "IDTypTx"
        Me.IDTypTx.Size = New System.Drawing.Size(171, 24)
        Me.IDTypTx.TabIndex = 155
        '
        'AmelTypTx
        '
        Me.AmelTypTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.AmelTypTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Customers_Type", True))
        Me.AmelTypTx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AmelTypTx.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AmelTypTx.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.AmelTypTx.FormattingEnabled = True
        Me.AmelTypTx.Items.AddRange(New Object() {"المستأجر", "الموكل", "مستأجر بدون عقد", "مشتري", "زبون"})
        Me.AmelTypTx.Location = New System.Drawing.Point(573, 81)
        Me.AmelTypTx.Name = "AmelTypTx"
        Me.AmelTypTx.Size = New System.Drawing.Size(171, 24)
        Me.AmelTypTx.TabIndex = 153
        '
        'ImpMalk
        '
        Me.ImpMalk.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ImpMalk.Enabled = False
        Me.ImpMalk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImpMalk.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ImpMalk.ForeColor = System.Drawing.Color.White
        Me.ImpMalk.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ImpMalk.Location = New System.Drawing.Point(49, 51)
        Me.ImpMalk.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ImpMalk.Name = "ImpMalk"
        Me.ImpMalk.Size = New System.Drawing.Size(91, 27)
        Me.ImpMalk.TabIndex = 148
        Me.ImpMalk.Text = "اسم صاحب اللوحه"
        Me.ImpMalk.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImpMalk.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.Mrafqeen)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(14, 189)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.RightToLeftLayout = True
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(844, 250)
        Me.TabControl1.TabIndex = 133
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.NotsTx)
        Me.TabPage1.Controls.Add(NotesLabel)
        Me.TabPage1.Controls.Add(Me.CityCb)
        Me.TabPage1.Controls.Add(Me.MobilTx)
        Me.TabPage1.Controls.Add(JobLabel)
        Me.TabPage1.Controls.Add(Me.AdresTx)
        Me.TabPage1.Controls.Add(HomeTelLabel)
        Me.TabPage1.Controls.Add(Me.URLTx)
        Me.TabPage1.Controls.Add(MobileLabel)
        Me.TabPage1.Controls.Add(Me.CountryCb)
        Me.TabPage1.Controls.Add(Me.WorkTelTx)
        Me.TabPage1.Controls.Add(URLLabel)
        Me.TabPage1.Controls.Add(CountryLabel)
        Me.TabPage1.Controls.Add(Me.HomTelTx)
        Me.TabPage1.Controls.Add(Me.EmilTx)
        Me.TabPage1.Controls.Add(CityLabel)
        Me.TabPage1.Controls.Add(EmailLabel)
        Me.TabPage1.Controls.Add(Me.JobTx)
        Me.TabPage1.Controls.Add(JLabel8)
        Me.TabPage1.Controls.Add(AdresLabel)
        Me.TabPage1.Controls.Add(FaxLabel)
        Me.TabPage1.Controls.Add(Me.FaxNoTx)
        Me.TabPage1.Controls.Add(Me.ButDiale1)
        Me.TabPage1.Controls.Add(Me.ButDiale3)
        Me.TabPage1.Controls.Add(Me.ButDiale2)
        Me.TabPage1.Controls.Add(Me.ButDiale4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(836, 219)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "رقم العميل"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'NotsTx
        '
        Me.NotsTx.BackColor = System.Drawing.Color.White
        Me.NotsTx.Location = New System.Drawing.Point(7, 159)
        Me.NotsTx.MaxLength = 5000
        Me.NotsTx.Multiline = True
        Me.NotsTx.Name = "NotsTx"
        Me.NotsTx.ReadOnly = True
        Me.NotsTx.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotsTx.Size = New System.Drawing.Size(732, 52)
        Me.NotsTx.TabIndex = 122
        '
        'CityCb
        '
        Me.CityCb.BackColor = System.Drawing.Color.SkyBlue
        Me.CityCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CustomersBindingSource, "Customers_City_ID", True))
        Me.CityCb.DataSource = Me.Customers_Images_Cities_DataSet1BindingSource
        Me.CityCb.DisplayMember = "Money_Name"
        Me.CityCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CityCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CityCb.FormattingEnabled = True
        Me.CityCb.Location = New System.Drawing.Point(261, 7)
        Me.CityCb.Name = "CityCb"
        Me.CityCb.Size = New System.Drawing.Size(171, 26)
        Me.CityCb.TabIndex = 14
        Me.CityCb.ValueMember = "CountrY_ID"
        '
        'MobilTx
        '
        Me.MobilTx.BackColor = System.Drawing.Color.White
        Me.MobilTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Mobile", True))
        Me.MobilTx.Location = New System.Drawing.Point(568, 37)
        Me.MobilTx.MaxLength = 20
        Me.MobilTx.Name = "MobilTx"
        Me.MobilTx.ReadOnly = True
        Me.MobilTx.Size = New System.Drawing.Size(171, 26)
        Me.MobilTx.TabIndex = 18
        '
        'AdresTx
        '
        Me.AdresTx.BackColor = System.Drawing.Color.White
        Me.AdresTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Adres", True))
        Me.AdresTx.Location = New System.Drawing.Point(7, 99)
        Me.AdresTx.MaxLength = 100
        Me.AdresTx.Multiline = True
        Me.AdresTx.Name = "AdresTx"
        Me.AdresTx.ReadOnly = True
        Me.AdresTx.Size = New System.Drawing.Size(426, 55)
        Me.AdresTx.TabIndex = 15
        '
        'URLTx
        '
        Me.URLTx.BackColor = System.Drawing.Color.White
        Me.URLTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "URL", True))
        Me.URLTx.Location = New System.Drawing.Point(7, 68)
        Me.URLTx.Name = "URLTx"
        Me.URLTx.ReadOnly = True
        Me.URLTx.Size = New System.Drawing.Size(426, 26)
        Me.URLTx.TabIndex = 26
        '
        'CountryCb
        '
        Me.CountryCb.BackColor = System.Drawing.Color.SkyBlue
        Me.CountryCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CustomersBindingSource, Me.ZenmeRixDataSet.Customers.CountryIDColumn.ColumnName, True))
        Me.CountryCb.DataSource = Me.TabArab_Countris_ByCodeksBindingSource
        Me.CountryCb.DisplayMember = "Money_Name"
        Me.CountryCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CountryCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CountryCb.FormattingEnabled = True
        Me.CountryCb.Location = New System.Drawing.Point(536, 7)
        Me.CountryCb.Name = "CountryCb"
        Me.CountryCb.Size = New System.Drawing.Size(203, 26)
        Me.CountryCb.TabIndex = 13
        Me.CountryCb.ValueMember = "CountrY_ID"
        '
        'WorkTelTx
        '
        Me.WorkTelTx.BackColor = System.Drawing.Color.White
        Me.WorkTelTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Tel4", True))
        Me.WorkTelTx.Location = New System.Drawing.Point(568, 97)
        Me.WorkTelTx.MaxLength = 20
        Me.WorkTelTx.Name = "WorkTelTx"
        Me.WorkTelTx.ReadOnly = True
        Me.WorkTelTx.Size = New System.Drawing.Size(171, 26)
        Me.WorkTelTx.TabIndex = 21
        '
        'HomTelTx
        '
        Me.HomTelTx.BackColor = System.Drawing.Color.White
        Me.HomTelTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Tel3", True))
        Me.HomTelTx.Location = New System.Drawing.Point(568, 66)
        Me.HomTelTx.MaxLength = 20
        Me.HomTelTx.Name = "HomTelTx"
        Me.HomTelTx.ReadOnly = True
        Me.HomTelTx.Size = New System.Drawing.Size(171, 26)
        Me.HomTelTx.TabIndex = 16
        '
        'EmilTx
        '
        Me.EmilTx.BackColor = System.Drawing.Color.White
        Me.EmilTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Email", True))
        Me.EmilTx.Location = New System.Drawing.Point(7, 37)
        Me.EmilTx.MaxLength = 100
        Me.EmilTx.Name = "EmilTx"
        Me.EmilTx.ReadOnly = True
        Me.EmilTx.Size = New System.Drawing.Size(426, 26)
        Me.EmilTx.TabIndex = 23
        '
        'JobTx
        '
        Me.JobTx.BackColor = System.Drawing.Color.White
        Me.JobTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Job", True))
        Me.JobTx.Location = New System.Drawing.Point(7, 7)
        Me.JobTx.MaxLength = 30
        Me.JobTx.Name = "JobTx"
        Me.JobTx.ReadOnly = True
        Me.JobTx.Size = New System.Drawing.Size(190, 26)
        Me.JobTx.TabIndex = 20
        '
        'FaxNoTx
        '
        Me.FaxNoTx.BackColor = System.Drawing.Color.White
        Me.FaxNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Fax_No", True))
        Me.FaxNoTx.Location = New System.Drawing.Point(568, 126)
        Me.FaxNoTx.MaxLength = 20
        Me.FaxNoTx.Name = "FaxNoTx"
        Me.FaxNoTx.ReadOnly = True
        Me.FaxNoTx.Size = New System.Drawing.Size(171, 26)
        Me.FaxNoTx.TabIndex = 24
        '
        'ButDiale1
        '
        Me.ButDiale1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ButDiale1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButDiale1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButDiale1.ForeColor = System.Drawing.Color.White
        Me.ButDiale1.Image = CType(resources.GetObject("ButDiale1.Image"), System.Drawing.Image)
        Me.ButDiale1.Location = New System.Drawing.Point(536, 66)
        Me.ButDiale1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButDiale1.Name = "ButDiale1"
        Me.ButDiale1.Size = New System.Drawing.Size(30, 27)
        Me.ButDiale1.TabIndex = 17
        Me.ButDiale1.UseVisualStyleBackColor = False
        '
        'ButDiale3
        '
        Me.ButDiale3.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ButDiale3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButDiale3.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButDiale3.ForeColor = System.Drawing.Color.White
        Me.ButDiale3.Image = CType(resources.GetObject("ButDiale3.Image"), System.Drawing.Image)
        Me.ButDiale3.Location = New System.Drawing.Point(536, 126)
        Me.ButDiale3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButDiale3.Name = "ButDiale3"
        Me.ButDiale3.Size = New System.Drawing.Size(30, 27)
        Me.ButDiale3.TabIndex = 25
        Me.ButDiale3.UseVisualStyleBackColor = False
        '
        'ButDiale2
        '
        Me.ButDiale2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ButDiale2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButDiale2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButDiale2.ForeColor = System.Drawing.Color.White
        Me.ButDiale2.Image = CType(resources.GetObject("ButDiale2.Image"), System.Drawing.Image)
        Me.ButDiale2.Location = New System.Drawing.Point(536, 97)
        Me.ButDiale2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButDiale2.Name = "ButDiale2"
        Me.ButDiale2.Size = New System.Drawing.Size(30, 27)
        Me.ButDiale2.TabIndex = 22
        Me.ButDiale2.UseVisualStyleBackColor = False
        '
        'ButDiale4
        '
        Me.ButDiale4.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ButDiale4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButDiale4.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButDiale4.ForeColor = System.Drawing.Color.White
        Me.ButDiale4.Image = CType(resources.GetObject("ButDiale4.Image"), System.Drawing.Image)
        Me.ButDiale4.Location = New System.Drawing.Point(536, 37)
        Me.ButDiale4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButDiale4.Name = "ButDiale4"
        Me.ButDiale4.Size = New System.Drawing.Size(30, 27)
        Me.ButDiale4.TabIndex = 19
        Me.ButDiale4.UseVisualStyleBackColor = False
        '
        'Mrafqeen
        '
        Me.Mrafqeen.Controls.Add(Me.ButDiale5)
        Me.Mrafqeen.Controls.Add(Me.KafilMasdrTx)
        Me.Mrafqeen.Controls.Add(Me.KafilMobilTx)
        Me.Mrafqeen.Controls.Add(Me.KafilAdresATx)
        Me.Mrafqeen.Controls.Add(Me.KafilNamATx)
        Me.Mrafqeen.Controls.Add(KafilTel2Label)
        Me.Mrafqeen.Controls.Add(KafilFax2Label)
        Me.Mrafqeen.Controls.Add(Me.KafilNoTx)
        Me.Mrafqeen.Controls.Add(KafilEmailLabel)
        Me.Mrafqeen.Controls.Add(Me.KafilNationalIDCb)
        Me.Mrafqeen.Controls.Add(KafilWorkLabel)
        Me.Mrafqeen.Controls.Add(KafilTel1Label)
        Me.Mrafqeen.Controls.Add(Me.KafilDatDP)
        Me.Mrafqeen.Controls.Add(KafilFax1Label)
        Me.Mrafqeen.Controls.Add(Me.KafilDatTx)
        Me.Mrafqeen.Controls.Add(KafilHomeTelLabel)
        Me.Mrafqeen.Location = New System.Drawing.Point(4, 27)
        Me.Mrafqeen.Name = "Mrafqeen"
        Me.Mrafqeen.Padding = New System.Windows.Forms.Padding(3)
        Me.Mrafqeen.Size = New System.Drawing.Size(836, 219)
        Me.Mrafqeen.TabIndex = 2
        Me.Mrafqeen.Text = "الكفيل"
        Me.Mrafqeen.UseVisualStyleBackColor = True
        '
        'ButDiale5
        '
        Me.ButDiale5.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ButDiale5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButDiale5.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButDiale5.ForeColor = System.Drawing.Color.White
        Me.ButDiale5.Image = CType(resources.GetObject("ButDiale5.Image"), System.Drawing.Image)
        Me.ButDiale5.Location = New System.Drawing.Point(523, 91)
        Me.ButDiale5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButDiale5.Name = "ButDiale5"
        Me.ButDiale5.Size = New System.Drawing.Size(27, 26)
        Me.ButDiale5.TabIndex = 149
        Me.ButDiale5.UseVisualStyleBackColor = False
        '
        'KafilMasdrTx
        '
        Me.KafilMasdrTx.BackColor = System.Drawing.Color.White
        Me.KafilMasdrTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Kafel_Masdr", True))
        Me.KafilMasdrTx.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.KafilMasdrTx.ForeColor = System.Drawing.Color.Black
        Me.KafilMasdrTx.Location = New System.Drawing.Point(47, 63)
        Me.KafilMasdrTx.MaxLength = 50
        Me.KafilMasdrTx.Multiline = True
        Me.KafilMasdrTx.Name = "KafilMasdrTx"
        Me.KafilMasdrTx.ReadOnly = True
        Me.KafilMasdrTx.Size = New System.Drawing.Size(182, 26)
        Me.KafilMasdrTx.TabIndex = 148
        Me.KafilMasdrTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KafilMobilTx
        '
        Me.KafilMobilTx.BackColor = System.Drawing.Color.White
        Me.KafilMobilTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Kafil_Mobile", True))
        Me.KafilMobilTx.Location = New System.Drawing.Point(551, 91)
        Me.KafilMobilTx.MaxLength = 20
        Me.KafilMobilTx.Name = "KafilMobilTx"
        Me.KafilMobilTx.ReadOnly = True
        Me.KafilMobilTx.Size = New System.Drawing.Size(171, 26)
        Me.KafilMobilTx.TabIndex = 33
        '
        'KafilAdresATx
        '
        Me.KafilAdresATx.BackColor = System.Drawing.Color.White
        Me.KafilAdresATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Kafil_Adres_Amel", True))
        Me.KafilAdresATx.Location = New System.Drawing.Point(47, 93)
        Me.KafilAdresATx.MaxLength = 100
        Me.KafilAdresATx.Multiline = True
        Me.KafilAdresATx.Name = "KafilAdresATx"
        Me.KafilAdresATx.ReadOnly = True
        Me.KafilAdresATx.Size = New System.Drawing.Size(409, 64)
        Me.KafilAdresATx.TabIndex = 34
        '
        'KafilNamATx
        '
        Me.KafilNamATx.BackColor = System.Drawing.Color.White
        Me.KafilNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Kafel_Name_A", True))
        Me.KafilNamATx.Location = New System.Drawing.Point(318, 33)
        Me.KafilNamATx.MaxLength = 50
        Me.KafilNamATx.Name = "KafilNamATx"
        Me.KafilNamATx.ReadOnly = True
        Me.KafilNamATx.Size = New System.Drawing.Size(404, 26)
        Me.KafilNamATx.TabIndex = 27
        '
        'KafilNoTx
        '
        Me.KafilNoTx.BackColor = System.Drawing.Color.White
        Me.KafilNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Kafel_No", True))
        Me.KafilNoTx.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.KafilNoTx.ForeColor = System.Drawing.Color.Black
        Me.KafilNoTx.Location = New System.Drawing.Point(551, 62)
        Me.KafilNoTx.MaxLength = 15
        Me.KafilNoTx.Multiline = True
        Me.KafilNoTx.Name = "KafilNoTx"
        Me.KafilNoTx.ReadOnly = True
        Me.KafilNoTx.Size = New System.Drawing.Size(171, 26)
        Me.KafilNoTx.TabIndex = 29
        Me.KafilNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KafilNationalIDCb
        '
        Me.KafilNationalIDCb.BackColor = System.Drawing.Color.SkyBlue
        Me.KafilNationalIDCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CustomersBindingSource, "Kafil_Nationalty_ID", True))
        Me.KafilNationalIDCb.DataSource = Me.Tab_Abo_Amel_KafelBindingSource
        Me.KafilNationalIDCb.DisplayMember = "CountrY_NamE"
        Me.KafilNationalIDCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KafilNationalIDCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.KafilNationalIDCb.FormattingEnabled = True
        Me.KafilNationalIDCb.Location = New System.Drawing.Point(47, 32)
        Me.KafilNationalIDCb.Name = "KafilNationalIDCb"
        Me.KafilNationalIDCb.Size = New System.Drawing.Size(182, 26)
        Me.KafilNationalIDCb.TabIndex = 28
        Me.KafilNationalIDCb.ValueMember = "CountrY_ID"
        '
        'Tab_Abo_Amel_KafelBindingSource
        '
        Me.Tab_Abo_Amel_KafelBindingSource.DataMember = "Countries"
        Me.Tab_Abo_Amel_KafelBindingSource.DataSource = Me.ZenmeRixDataSet
        '
        'KafilDatDP
        '
        Me.KafilDatDP.CalendarForeColor = System.Drawing.Color.Red
        Me.KafilDatDP.CustomFormat = "dd/MM/yyyy"
        Me.KafilDatDP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomersBindingSource, "Kafel_Dat", True))
        Me.KafilDatDP.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.KafilDatDP.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.KafilDatDP.Location = New System.Drawing.Point(318, 63)
        Me.KafilDatDP.Name = "KafilDatDP"
        Me.KafilDatDP.RightToLeftLayout = True
        Me.KafilDatDP.ShowCheckBox = True
        Me.KafilDatDP.Size = New System.Drawing.Size(138, 26)
        Me.KafilDatDP.TabIndex = 31
        '
        'KafilDatTx
        '
        Me.KafilDatTx.BackColor = System.Drawing.Color.White
        Me.KafilDatTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KafilDatTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Kafel_Dat", True))
        Me.KafilDatTx.Location = New System.Drawing.Point(349, 66)
        Me.KafilDatTx.Name = "Kafel_Dat"
        Me.KafilDatTx.ReadOnly = True
        Me.KafilDatTx.Size = New System.Drawing.Size(105, 19)
        Me.KafilDatTx.TabIndex = 30
        Me.KafilDatTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.BankNew)
        Me.TabPage2.Controls.Add(PinLabel)
        Me.TabPage2.Controls.Add(CurrencyLabel)
        Me.TabPage2.Controls.Add(Me.PayWayCB)
        Me.TabPage2.Controls.Add(Me.BankNamCB)
        Me.TabPage2.Controls.Add(TenantTypeLabel)
        Me.TabPage2.Controls.Add(Me.BankAccNoTx)
        Me.TabPage2.Controls.Add(KafilTypeLabel)
        Me.TabPage2.Controls.Add(CustomerTypeLabel)
        Me.TabPage2.Controls.Add(Me.ComisionTx)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(836, 219)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "الحساب البنكى"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'BankNew
        '
        Me.BankNew.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BankNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BankNew.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BankNew.ForeColor = System.Drawing.Color.White
        Me.BankNew.Location = New System.Drawing.Point(307, 35)
        Me.BankNew.Name = "BankNew"
        Me.BankNew.Size = New System.Drawing.Size(36, 26)
        Me.BankNew.TabIndex = 144
        Me.BankNew.Text = "..."
        Me.BankNew.UseVisualStyleBackColor = False
        '
        'PayWayCB
        '
        Me.PayWayCB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PayWayCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Title", True))
        Me.PayWayCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PayWayCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PayWayCB.FormattingEnabled = True
        Me.PayWayCB.Items.AddRange(New Object() {"شيك", "بنك", "كاش", "أخري"})
        Me.PayWayCB.Location = New System.Drawing.Point(509, 93)
        Me.PayWayCB.MaxLength = 50
        Me.PayWayCB.Name = "PayWayCB"
        Me.PayWayCB.Size = New System.Drawing.Size(138, 26)
        Me.PayWayCB.TabIndex = 24
        '
        'BankNamCB
        '
        Me.BankNamCB.BackColor = System.Drawing.Color.SkyBlue
        Me.BankNamCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Bank_Name", True))
        Me.BankNamCB.DataSource = Me.Tab_Money_CompanyBindingSource
        Me.BankNamCB.DisplayMember = "Money_Name"
        Me.BankNamCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BankNamCB.FormattingEnabled = True
        Me.BankNamCB.Location = New System.Drawing.Point(344, 35)
        Me.BankNamCB.MaxLength = 99
        Me.BankNamCB.Name = "BankNamCB"
        Me.BankNamCB.Size = New System.Drawing.Size(302, 26)
        Me.BankNamCB.TabIndex = 22
        Me.BankNamCB.ValueMember = "Money_Name"
        '
        'Tab_Money_CompanyBindingSource
        '
        Me.Tab_Money_CompanyBindingSource.DataMember = "Bank"
        Me.Tab_Money_CompanyBindingSource.DataSource = Me.ZenmeRixDataSet
        '
        'BankAccNoTx
        '
        Me.BankAccNoTx.BackColor = System.Drawing.Color.White
        Me.BankAccNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "bank_acc_no", True))
        Me.BankAccNoTx.Location = New System.Drawing.Point(344, 64)
        Me.BankAccNoTx.MaxLength = 50
        Me.BankAccNoTx.Name = "BankAccNoTx"
        Me.BankAccNoTx.ReadOnly = True
        Me.BankAccNoTx.Size = New System.Drawing.Size(302, 26)
        Me.BankAccNoTx.TabIndex = 23
        '
        'ComisionTx
        '
        Me.ComisionTx.BackColor = System.Drawing.Color.White
        Me.ComisionTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Comision", True))
        Me.ComisionTx.Location = New System.Drawing.Point(581, 125)
        Me.ComisionTx.MaxLength = 15
        Me.ComisionTx.Name = "ComisionTx"
        Me.ComisionTx.ReadOnly = True
        Me.ComisionTx.Size = New System.Drawing.Size(66, 26)
        Me.ComisionTx.TabIndex = 147
        Me.ComisionTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IqamaNoTx
        '
        Me.IqamaNoTx.BackColor = System.Drawing.Color.White
        Me.IqamaNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Iqama_No", True))
        Me.IqamaNoTx.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.IqamaNoTx.ForeColor = System.Drawing.Color.Black
        Me.IqamaNoTx.Location = New System.Drawing.Point(573, 110)
        Me.IqamaNoTx.MaxLength = 15
        Me.IqamaNoTx.Multiline = True
        Me.IqamaNoTx.Name = "IqamaNoTx"
        Me.IqamaNoTx.ReadOnly = True
        Me.IqamaNoTx.Size = New System.Drawing.Size(171, 26)
        Me.IqamaNoTx.TabIndex = 6
        Me.IqamaNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.SkyBlue
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Location = New System.Drawing.Point(14, 15)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(844, 24)
        Me.Panel3.TabIndex = 127
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(735, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(109, 17)
        Me.Label3.TabIndex = 127
        Me.Label3.Text = "بيانات العميل"
        '
        'BoxTx
        '
        Me.BoxTx.BackColor = System.Drawing.Color.White
        Me.BoxTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Kafel_Pox_NO", True))
        Me.BoxTx.Location = New System.Drawing.Point(333, 141)
        Me.BoxTx.MaxLength = 8
        Me.BoxTx.Name = "BoxTx"
        Me.BoxTx.ReadOnly = True
        Me.BoxTx.Size = New System.Drawing.Size(138, 26)
        Me.BoxTx.TabIndex = 11
        '
        'DatTx
        '
        Me.DatTx.BackColor = System.Drawing.Color.White
        Me.DatTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DatTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Dat", True))
        Me.DatTx.Location = New System.Drawing.Point(363, 114)
        Me.DatTx.Name = "Dat"
        Me.DatTx.ReadOnly = True
        Me.DatTx.Size = New System.Drawing.Size(105, 19)
        Me.DatTx.TabIndex = 7
        Me.DatTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AmelNoTx
        '
        Me.AmelNoTx.BackColor = System.Drawing.Color.White
        Me.AmelNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Customers_IDS", True))
        Me.AmelNoTx.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.AmelNoTx.ForeColor = System.Drawing.Color.Red
        Me.AmelNoTx.Location = New System.Drawing.Point(573, 51)
        Me.AmelNoTx.MaxLength = 12
        Me.AmelNoTx.Multiline = True
        Me.AmelNoTx.Name = "AmelNoTx"
        Me.AmelNoTx.ReadOnly = True
        Me.AmelNoTx.Size = New System.Drawing.Size(171, 26)
        Me.AmelNoTx.TabIndex = 4
        Me.AmelNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AmelNamATx
        '
        Me.AmelNamATx.BackColor = System.Drawing.Color.White
        Me.AmelNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Customers_Name_A", True))
        Me.AmelNamATx.Location = New System.Drawing.Point(146, 51)
        Me.AmelNamATx.MaxLength = 50
        Me.AmelNamATx.Name = "AmelNamATx"
        Me.AmelNamATx.ReadOnly = True
        Me.AmelNamATx.Size = New System.Drawing.Size(324, 26)
        Me.AmelNamATx.TabIndex = 5
        '
        'DatDP
        '
        Me.DatDP.CalendarForeColor = System.Drawing.Color.Red
        Me.DatDP.CustomFormat = "dd/MM/yyyy"
        Me.DatDP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.CustomersBindingSource, "Dat", True))
        Me.DatDP.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.DatDP.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatDP.Location = New System.Drawing.Point(333, 110)
        Me.DatDP.Name = "DatDP"
        Me.DatDP.RightToLeftLayout = True
        Me.DatDP.ShowCheckBox = True
        Me.DatDP.Size = New System.Drawing.Size(138, 26)
        Me.DatDP.TabIndex = 8
        '
        'PBoxTx
        '
        Me.PBoxTx.BackColor = System.Drawing.Color.White
        Me.PBoxTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CustomersBindingSource, "Box_No", True))
        Me.PBoxTx.Location = New System.Drawing.Point(49, 141)
        Me.PBoxTx.MaxLength = 8
        Me.PBoxTx.Name = "PBoxTx"
        Me.PBoxTx.ReadOnly = True
        Me.PBoxTx.Size = New System.Drawing.Size(171, 26)
        Me.PBoxTx.TabIndex = 12
        '
        'Teltx1
        '
        Me.Teltx1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Teltx1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Customers_Images_Cities_DataSet1BindingSource, "Tel_Code", True))
        Me.Teltx1.Enabled = False
        Me.Teltx1.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.Teltx1.Location = New System.Drawing.Point(65, 21)
        Me.Teltx1.Name = "Teltx1"
        Me.Teltx1.Size = New System.Drawing.Size(16, 10)
        Me.Teltx1.TabIndex = 133
        '
        'Teltx0
        '
        Me.Teltx0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Teltx0.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TabArab_Countris_ByCodeksBindingSource, "Tel_Code", True))
        Me.Teltx0.Enabled = False
        Me.Teltx0.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.Teltx0.Location = New System.Drawing.Point(65, 21)
        Me.Teltx0.Name = "Teltx0"
        Me.Teltx0.Size = New System.Drawing.Size(16, 10)
        Me.Teltx0.TabIndex = 132
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.SkyBlue
        Me.Panel5.Controls.Add(Me.TypSerch)
        Me.Panel5.Controls.Add(Me.SerchTx)
        Me.Panel5.Controls.Add(Me.TypFld)
        Me.Panel5.Controls.Add(SearchLabel)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(3, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(868, 43)
        Me.Panel5.TabIndex = 130
        Me.Panel5.Visible = False
        '
        'TypSerch
        '
        Me.TypSerch.AutoSize = True
        Me.TypSerch.Checked = True
        Me.TypSerch.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TypSerch.Location = New System.Drawing.Point(386, 9)
        Me.TypSerch.Name = "TypSerch"
        Me.TypSerch.Size = New System.Drawing.Size(146, 23)
        Me.TypSerch.TabIndex = 2
        Me.TypSerch.Text = "بحث عن تطابق تام"
        Me.TypSerch.UseVisualStyleBackColor = True
        '
        'SerchTx
        '
        Me.SerchTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SerchTx.Location = New System.Drawing.Point(14, 9)
        Me.SerchTx.Multiline = True
        Me.SerchTx.Name = "SerchTx"
        Me.SerchTx.Size = New System.Drawing.Size(369, 26)
        Me.SerchTx.TabIndex = 3
        '
        'TypFld
        '
        Me.TypFld.BackColor = System.Drawing.Color.SkyBlue
        Me.TypFld.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.CustomersBindingSource, "Customers_Name_A", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TypFld.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TypFld.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TypFld.FormattingEnabled = True
        Me.TypFld.Items.AddRange(New Object() {"رقم العميل", "بالعربي", "بالانجليزي", "رقم الهويه", "الاقامه", "رقم الجوال", "المنطقه", "المدينه", "الجنسية", "الوظيفة", "رقم الحساب", "ملاحظات هامه", "رقم العقد"})
        Me.TypFld.Location = New System.Drawing.Point(576, 8)
        Me.TypFld.Name = "TypFld"
        Me.TypFld.Size = New System.Drawing.Size(132, 26)
        Me.TypFld.TabIndex = 1
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Tnql, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TolBtn, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel5, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(874, 524)
        Me.TableLayoutPanel1.TabIndex = 131
        '
        'FRec
        '
        Me.FRec.AutoSize = True
        Me.FRec.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.FRec.ForeColor = System.Drawing.Color.Red
        Me.FRec.Location = New System.Drawing.Point(625, 39)
        Me.FRec.Name = "FRec"
        Me.FRec.Size = New System.Drawing.Size(12, 17)
        Me.FRec.TabIndex = 132
        Me.FRec.Text = "0"
        Me.FRec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OleDbDataAdapter3
        '
        Me.OleDbDataAdapter3.DeleteCommand = Me.Cities_ByCodeksTableAdapter
        Me.OleDbDataAdapter3.InsertCommand = Me.Customers_Images_Cities_TableAdapter
        Me.OleDbDataAdapter3.SelectCommand = Me.Tab_Loks_TableAdapter
        Me.OleDbDataAdapter3.UpdateCommand = Me.Tab_Loka_Amlak_Units_TableAdapter
        '
        'Customers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(874, 524)
        Me.Controls.Add(Me.FRec)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Customers"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "بيانات العملاء"
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TolBtn.ResumeLayout(False)
        Me.TolBtn.PerformLayout()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tnql.ResumeLayout(False)
        Me.Tnql.PerformLayout()
        CType(Me.CustomersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Customers_Images_Cities_DataSet1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabArab_Countris_ByCodeksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.TabArab_Countris_ByCodeksBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDCopy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Mrafqeen.ResumeLayout(False)
        Me.Mrafqeen.PerformLayout()
        CType(Me.Tab_Abo_Amel_KafelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.Tab_Money_CompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
