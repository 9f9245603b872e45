Partial Class Mrakez
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DatLabel As System.Windows.Forms.Label
        Dim SomPricLabel As System.Windows.Forms.Label
        Dim AddNoLabel As System.Windows.Forms.Label
        Dim HamsNoTxLabel As System.Windows.Forms.Label
        Dim MaklNoTOLbl As System.Windows.Forms.Label
        Dim MosahmNoTOLbl As System.Windows.Forms.Label
        Dim RedNoTOLbl As System.Windows.Forms.Label
        Dim SharLbl As System.Windows.Forms.Label
        Dim NBSShmTOLbl As System.Windows.Forms.Label
        Dim DatElsnadLabel As System.Windows.Forms.Label
        Dim AqarAgeLabel As System.Windows.Forms.Label
        Dim LabelBResel As System.Windows.Forms.Label
        Dim AqarNameALbl As System.Windows.Forms.Label
        Dim AdresLbl As System.Windows.Forms.Label
        Dim AqarNoALbl As System.Windows.Forms.Label
        Dim AqarNoLbl As System.Windows.Forms.Label
        Dim MalkNameALbl As System.Windows.Forms.Label
        Dim AalmNoLbl As System.Windows.Forms.Label
        Dim BrdLbl As System.Windows.Forms.Label
        Dim LocLbl As System.Windows.Forms.Label
        Dim CountryLbl As System.Windows.Forms.Label
        Dim MdinLbl As System.Windows.Forms.Label
        Dim WaghhLbl As System.Windows.Forms.Label
        Dim TashtebLbl As System.Windows.Forms.Label
        Dim CarStopLbl As System.Windows.Forms.Label
        Dim ArbAqarLbl As System.Windows.Forms.Label
        Dim VatTaxLabel As System.Windows.Forms.Label
        Dim EgarPricLabel As System.Windows.Forms.Label
        Dim AqarStatLBl As System.Windows.Forms.Label
        Dim TakeefLbl As System.Windows.Forms.Label
        Dim MasdulLbl As System.Windows.Forms.Label
        Dim NotesLBL As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mrakez))
        Me.Tol_Btn = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.MrakezBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AqarElecDataSet = New ZenmeRixDataSet()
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
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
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
        Me.MardAddTx = New System.Windows.Forms.NumericUpDown()
        Me.TawbkAddTx = New System.Windows.Forms.NumericUpDown()
        Me.MoolAddTx = New System.Windows.Forms.NumericUpDown()
        Me.MasadCB = New System.Windows.Forms.CheckBox()
        Me.TakeefCB = New System.Windows.Forms.CheckBox()
        Me.Mrakez_CityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Mrakez_CountryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDataAdapter2 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter3 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.AqarGhrdTX = New System.Windows.Forms.TextBox()
        Me.BLoction1 = New System.Windows.Forms.Button()
        Me.BLoction = New System.Windows.Forms.Button()
        Me.LoctionTx = New System.Windows.Forms.TextBox()
        Me.NotsTx = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.MesahTx = New System.Windows.Forms.TextBox()
        Me.GrbTolTx = New System.Windows.Forms.TextBox()
        Me.ShmalTolTx = New System.Windows.Forms.TextBox()
        Me.ShrqTolTx = New System.Windows.Forms.TextBox()
        Me.GnobTolTx = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.AqarNoTx = New System.Windows.Forms.TextBox()
        Me.AqarNamATx = New System.Windows.Forms.TextBox()
        Me.AdresATx = New System.Windows.Forms.TextBox()
        Me.DatTx = New System.Windows.Forms.TextBox()
        Me.CityCb = New System.Windows.Forms.ComboBox()
        Me.CountryCb = New System.Windows.Forms.ComboBox()
        Me.MalkNamATx = New System.Windows.Forms.Label()
        Me.MalkNoTx = New System.Windows.Forms.Label()
        Me.TashtebTypCB = New System.Windows.Forms.ComboBox()
        Me.MalkBros = New System.Windows.Forms.Button()
        Me.MalkNew = New System.Windows.Forms.Button()
        Me.SakNoTx = New System.Windows.Forms.TextBox()
        Me.DatDP = New System.Windows.Forms.DateTimePicker()
        Me.AqarAgeTx = New System.Windows.Forms.TextBox()
        Me.CarStopCB = New System.Windows.Forms.ComboBox()
        Me.WaghhCB = New System.Windows.Forms.ComboBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.VatTaxTx = New System.Windows.Forms.TextBox()
        Me.EgarPricTx = New System.Windows.Forms.TextBox()
        Me.SomPricTx = New System.Windows.Forms.TextBox()
        Me.TaxEgarLb = New System.Windows.Forms.Label()
        Me.EgarNoTaxTx = New System.Windows.Forms.TextBox()
        Me.AqarStatCB = New System.Windows.Forms.ComboBox()
        Me.MalkIDTx = New System.Windows.Forms.TextBox()
        Me.AqarIDTx = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.AkdNoTx = New System.Windows.Forms.LinkLabel()
        Me.AqdEgar = New System.Windows.Forms.Button()
        Me.RaqmTx = New System.Windows.Forms.Label()
        Me.MoagrahCB = New System.Windows.Forms.CheckBox()
        DatLabel = New System.Windows.Forms.Label()
        SomPricLabel = New System.Windows.Forms.Label()
        AddNoLabel = New System.Windows.Forms.Label()
        HamsNoTxLabel = New System.Windows.Forms.Label()
        MaklNoTOLbl = New System.Windows.Forms.Label()
        MosahmNoTOLbl = New System.Windows.Forms.Label()
        RedNoTOLbl = New System.Windows.Forms.Label()
        SharLbl = New System.Windows.Forms.Label()
        NBSShmTOLbl = New System.Windows.Forms.Label()
        DatElsnadLabel = New System.Windows.Forms.Label()
        AqarAgeLabel = New System.Windows.Forms.Label()
        LabelBResel = New System.Windows.Forms.Label()
        AqarNameALbl = New System.Windows.Forms.Label()
        AdresLbl = New System.Windows.Forms.Label()
        AqarNoALbl = New System.Windows.Forms.Label()
        AqarNoLbl = New System.Windows.Forms.Label()
        MalkNameALbl = New System.Windows.Forms.Label()
        AalmNoLbl = New System.Windows.Forms.Label()
        BrdLbl = New System.Windows.Forms.Label()
        LocLbl = New System.Windows.Forms.Label()
        CountryLbl = New System.Windows.Forms.Label()
        MdinLbl = New System.Windows.Forms.Label()
        WaghhLbl = New System.Windows.Forms.Label()
        TashtebLbl = New System.Windows.Forms.Label()
        CarStopLbl = New System.Windows.Forms.Label()
        ArbAqarLbl = New System.Windows.Forms.Label()
        VatTaxLabel = New System.Windows.Forms.Label()
        EgarPricLabel = New System.Windows.Forms.Label()
        AqarStatLBl = New System.Windows.Forms.Label()
        TakeefLbl = New System.Windows.Forms.Label()
        MasdulLbl = New System.Windows.Forms.Label()
        NotesLBL = New System.Windows.Forms.Label()
        CType(Me.Tol_Btn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tol_Btn.SuspendLayout()
        CType(Me.MrakezBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AqarElecDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tnql.SuspendLayout()
        CType(Me.MardAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TawbkAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MoolAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mrakez_CityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mrakez_CountryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'DatLabel
        '
        DatLabel.AutoSize = True
        DatLabel.Location = New System.Drawing.Point(286, 77)
        DatLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        DatLabel.Name = "DatLabel"
        DatLabel.Size = New System.Drawing.Size(89, 19)
        DatLabel.TabIndex = 4
        DatLabel.Text = "تاريخ الاضافة :"
        '
        'SomPricLabel
        '
        SomPricLabel.AutoSize = True
        SomPricLabel.Location = New System.Drawing.Point(286, 45)
        SomPricLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        SomPricLabel.Name = "SomPricLabel"
        SomPricLabel.Size = New System.Drawing.Size(83, 19)
        SomPricLabel.TabIndex = 2
        SomPricLabel.Text = "اسم الاضافة :"
        '
        'AddNoLabel
        '
        AddNoLabel.AutoSize = True
        AddNoLabel.Location = New System.Drawing.Point(286, 15)
        AddNoLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        AddNoLabel.Name = "AddNoLabel"
        AddNoLabel.Size = New System.Drawing.Size(86, 19)
        AddNoLabel.TabIndex = 0
        AddNoLabel.Text = "رقم الاضافة :"
        '
        'HamsNoTxLabel
        '
        HamsNoTxLabel.AutoSize = True
        HamsNoTxLabel.Location = New System.Drawing.Point(286, 138)
        HamsNoTxLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        HamsNoTxLabel.Name = "HamsNoTxLabel"
        HamsNoTxLabel.Size = New System.Drawing.Size(57, 19)
        HamsNoTxLabel.TabIndex = 8
        HamsNoTxLabel.Text = "حمائي :"
        '
        'MaklNoTOLbl
        '
        MaklNoTOLbl.AutoSize = True
        MaklNoTOLbl.Location = New System.Drawing.Point(286, 109)
        MaklNoTOLbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        MaklNoTOLbl.Name = "MaklNoTOLbl"
        MaklNoTOLbl.Size = New System.Drawing.Size(58, 19)
        MaklNoTOLbl.TabIndex = 6
        MaklNoTOLbl.Text = "مكلف :"
        '
        'MosahmNoTOLbl
        '
        MosahmNoTOLbl.AutoSize = True
        MosahmNoTOLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        MosahmNoTOLbl.Location = New System.Drawing.Point(1025, -66)
        MosahmNoTOLbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        MosahmNoTOLbl.Name = "MosahmNoTOLbl"
        MosahmNoTOLbl.Size = New System.Drawing.Size(52, 13)
        MosahmNoTOLbl.TabIndex = 79
        MosahmNoTOLbl.Text = "مسهم :"
        '
        'RedNoTOLbl
        '
        RedNoTOLbl.AutoSize = True
        RedNoTOLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        RedNoTOLbl.Location = New System.Drawing.Point(764, -39)
        RedNoTOLbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        RedNoTOLbl.Name = "RedNoTOLbl"
        RedNoTOLbl.Size = New System.Drawing.Size(98, 13)
        RedNoTOLbl.TabIndex = 80
        RedNoTOLbl.Text = "تاريخ الاستقبال :"
        '
        'SharLbl
        '
        SharLbl.AutoSize = True
        SharLbl.Location = New System.Drawing.Point(632, 227)
        SharLbl.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        SharLbl.Name = "SharLbl"
        SharLbl.Size = New System.Drawing.Size(109, 19)
        SharLbl.TabIndex = 9
        SharLbl.Text = "تاريخ انتهاء الشروط :"
        '
        'NBSShmTOLbl
        '
        NBSShmTOLbl.AutoSize = True
        NBSShmTOLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        NBSShmTOLbl.ForeColor = System.Drawing.Color.Blue
        NBSShmTOLbl.Location = New System.Drawing.Point(641, 280)
        NBSShmTOLbl.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        NBSShmTOLbl.Name = "NBSShmTOLbl"
        NBSShmTOLbl.Size = New System.Drawing.Size(59, 17)
        NBSShmTOLbl.TabIndex = 11
        NBSShmTOLbl.Text = "النسبة % :"
        '
        'DatElsnadLabel
        '
        DatElsnadLabel.AutoSize = True
        DatElsnadLabel.Location = New System.Drawing.Point(632, 260)
        DatElsnadLabel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        DatElsnadLabel.Name = "DatElsnadLabel"
        DatElsnadLabel.Size = New System.Drawing.Size(105, 19)
        DatElsnadLabel.TabIndex = 10
        DatElsnadLabel.Text = "تاريخ انتهاء السند :"
        '
        'AqarAgeLabel
        '
        AqarAgeLabel.AutoSize = True
        AqarAgeLabel.Location = New System.Drawing.Point(86, 136)
        AqarAgeLabel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        AqarAgeLabel.Name = "AqarAgeLabel"
        AqarAgeLabel.Size = New System.Drawing.Size(100, 19)
        AqarAgeLabel.TabIndex = 18
        AqarAgeLabel.Text = "عمر العقار (سنه) :"
        '
        'LabelBResel
        '
        LabelBResel.AutoSize = True
        LabelBResel.Location = New System.Drawing.Point(86, 7)
        LabelBResel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        LabelBResel.Name = "LabelBResel"
        LabelBResel.Size = New System.Drawing.Size(86, 19)
        LabelBResel.TabIndex = 10
        LabelBResel.Text = "اسم العقار :"
        '
        'AqarNameALbl
        '
        AqarNameALbl.AutoSize = True
        AqarNameALbl.Location = New System.Drawing.Point(86, 104)
        AqarNameALbl.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        AqarNameALbl.Name = "AqarNameALbl"
        AqarNameALbl.Size = New System.Drawing.Size(73, 19)
        AqarNameALbl.TabIndex = 16
        AqarNameALbl.Text = "وصف العقار :"
        '
        'AdresLbl
        '
        AdresLbl.AutoSize = True
        AdresLbl.Location = New System.Drawing.Point(86, 44)
        AdresLbl.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        AdresLbl.Name = "AdresLbl"
        AdresLbl.Size = New System.Drawing.Size(82, 19)
        AdresLbl.TabIndex = 12
        AdresLbl.Text = "اسم المالك :"
        '
        'AqarNoALbl
        '
        AqarNoALbl.AutoSize = True
        AqarNoALbl.Location = New System.Drawing.Point(86, 72)
        AqarNoALbl.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        AqarNoALbl.Name = "AqarNoALbl"
        AqarNoALbl.Size = New System.Drawing.Size(81, 19)
        AqarNoALbl.TabIndex = 14
        AqarNoALbl.Text = "عنوان العقار :"
        '
        'AqarNoLbl
        '
        AqarNoLbl.AutoSize = True
        AqarNoLbl.Location = New System.Drawing.Point(531, 12)
        AqarNoLbl.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        AqarNoLbl.Name = "AqarNoLbl"
        AqarNoLbl.Size = New System.Drawing.Size(73, 19)
        AqarNoLbl.TabIndex = 0
        AqarNoLbl.Text = "رقم المالك :"
        '
        'MalkNameALbl
        '
        MalkNameALbl.AutoSize = True
        MalkNameALbl.Location = New System.Drawing.Point(531, 108)
        MalkNameALbl.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        MalkNameALbl.Name = "MalkNameALbl"
        MalkNameALbl.Size = New System.Drawing.Size(55, 19)
        MalkNameALbl.TabIndex = 11
        MalkNameALbl.Text = "هاتف 2 :"
        '
        'AalmNoLbl
        '
        AalmNoLbl.AutoSize = True
        AalmNoLbl.Location = New System.Drawing.Point(531, 78)
        AalmNoLbl.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        AalmNoLbl.Name = "AalmNoLbl"
        AalmNoLbl.Size = New System.Drawing.Size(49, 19)
        AalmNoLbl.TabIndex = 10
        AalmNoLbl.Text = "هاتف 1 :"
        '
        'BrdLbl
        '
        BrdLbl.AutoSize = True
        BrdLbl.Location = New System.Drawing.Point(341, 12)
        BrdLbl.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        BrdLbl.Name = "BrdLbl"
        BrdLbl.Size = New System.Drawing.Size(75, 19)
        BrdLbl.TabIndex = 2
        BrdLbl.Text = "رقم الملف :"
        '
        'LocLbl
        '
        LocLbl.AutoSize = True
        LocLbl.Location = New System.Drawing.Point(531, 45)
        LocLbl.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        LocLbl.Name = "LocLbl"
        LocLbl.Size = New System.Drawing.Size(76, 19)
        LocLbl.TabIndex = 4
        LocLbl.Text = "اسم المالك :"
        '
        'CountryLbl
        '
        CountryLbl.AutoSize = True
        CountryLbl.Location = New System.Drawing.Point(342, 46)
        CountryLbl.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        CountryLbl.Name = "CountryLbl"
        CountryLbl.Size = New System.Drawing.Size(78, 19)
        CountryLbl.TabIndex = 6
        CountryLbl.Text = "القرية / الحي :"
        '
        'MdinLbl
        '
        MdinLbl.AutoSize = True
        MdinLbl.Location = New System.Drawing.Point(342, 78)
        MdinLbl.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        MdinLbl.Name = "MdinLbl"
        MdinLbl.Size = New System.Drawing.Size(55, 19)
        MdinLbl.TabIndex = 14
        MdinLbl.Text = "المدينة :"
        '
        'WaghhLbl
        '
        WaghhLbl.AutoSize = True
        WaghhLbl.Location = New System.Drawing.Point(347, 144)
        WaghhLbl.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        WaghhLbl.Name = "WaghhLbl"
        WaghhLbl.Size = New System.Drawing.Size(46, 19)
        WaghhLbl.TabIndex = 18
        WaghhLbl.Text = "الواجهة :"
        '
        'TashtebLbl
        '
        TashtebLbl.AutoSize = True
        TashtebLbl.Location = New System.Drawing.Point(533, 143)
        TashtebLbl.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        TashtebLbl.Name = "TashtebLbl"
        TashtebLbl.Size = New System.Drawing.Size(70, 19)
        TashtebLbl.TabIndex = 16
        TashtebLbl.Text = "التشطيب :"
        '
        'CarStopLbl
        '
        CarStopLbl.AutoSize = True
        CarStopLbl.Location = New System.Drawing.Point(103, 142)
        CarStopLbl.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        CarStopLbl.Name = "CarStopLbl"
        CarStopLbl.Size = New System.Drawing.Size(71, 19)
        CarStopLbl.TabIndex = 21
        CarStopLbl.Text = "مواقف السيارات :"
        '
        'ArbAqarLbl
        '
        ArbAqarLbl.AutoSize = True
        ArbAqarLbl.Location = New System.Drawing.Point(520, 177)
        ArbAqarLbl.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        ArbAqarLbl.Name = "ArbAqarLbl"
        ArbAqarLbl.Size = New System.Drawing.Size(89, 19)
        ArbAqarLbl.TabIndex = 23
        ArbAqarLbl.Text = "ارباح العقار في :"
        '
        'VatTaxLabel
        '
        VatTaxLabel.AutoSize = True
        VatTaxLabel.Location = New System.Drawing.Point(339, 177)
        VatTaxLabel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        VatTaxLabel.Name = "VatTaxLabel"
        VatTaxLabel.Size = New System.Drawing.Size(60, 19)
        VatTaxLabel.TabIndex = 25
        VatTaxLabel.Text = "ضريبة % :"
        '
        'EgarPricLabel
        '
        EgarPricLabel.AutoSize = True
        EgarPricLabel.Location = New System.Drawing.Point(98, 177)
        EgarPricLabel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        EgarPricLabel.Name = "EgarPricLabel"
        EgarPricLabel.Size = New System.Drawing.Size(108, 19)
        EgarPricLabel.TabIndex = 27
        EgarPricLabel.Text = "ضريبة / شيكل : ₪"
        '
        'AqarStatLBl
        '
        AqarStatLBl.AutoSize = True
        AqarStatLBl.Dock = System.Windows.Forms.DockStyle.Fill
        AqarStatLBl.Location = New System.Drawing.Point(5, 0)
        AqarStatLBl.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        AqarStatLBl.Name = "AqarStatLBl"
        AqarStatLBl.Size = New System.Drawing.Size(153, 35)
        AqarStatLBl.TabIndex = 3
        AqarStatLBl.Text = "اجمالي الضريبة / شيكل : ₪"
        AqarStatLBl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TakeefLbl
        '
        TakeefLbl.AutoSize = True
        TakeefLbl.BackColor = System.Drawing.Color.CornflowerBlue
        TakeefLbl.Dock = System.Windows.Forms.DockStyle.Fill
        TakeefLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        TakeefLbl.Location = New System.Drawing.Point(164, 1)
        TakeefLbl.Margin = New System.Windows.Forms.Padding(1)
        TakeefLbl.Name = "TakeefLbl"
        TakeefLbl.Size = New System.Drawing.Size(171, 33)
        TakeefLbl.TabIndex = 2
        TakeefLbl.Text = "الإيجار بدون ضريبة"
        TakeefLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MasdulLbl
        '
        MasdulLbl.AutoSize = True
        MasdulLbl.BackColor = System.Drawing.Color.CornflowerBlue
        MasdulLbl.Dock = System.Windows.Forms.DockStyle.Fill
        MasdulLbl.Location = New System.Drawing.Point(460, 1)
        MasdulLbl.Margin = New System.Windows.Forms.Padding(1)
        MasdulLbl.Name = "MasdulLbl"
        MasdulLbl.Size = New System.Drawing.Size(158, 33)
        MasdulLbl.TabIndex = 0
        MasdulLbl.Text = "الإيجار شامل الضريبة"
        MasdulLbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NotesLBL
        '
        NotesLBL.AutoSize = True
        NotesLBL.Location = New System.Drawing.Point(521, 7)
        NotesLBL.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        NotesLBL.Name = "NotesLBL"
        NotesLBL.Size = New System.Drawing.Size(74, 19)
        NotesLBL.TabIndex = 0
        NotesLBL.Text = "ملاحظات :"
        '
        'Tol_Btn
        '
        Me.Tol_Btn.AddNewItem = Nothing
        Me.Tol_Btn.AutoSize = False
        Me.Tol_Btn.BackColor = System.Drawing.Color.SteelBlue
        Me.Tol_Btn.BindingSource = Me.MrakezBindingSource
        Me.Tol_Btn.CountItem = Nothing
        Me.Tol_Btn.DeleteItem = Nothing
        Me.Tol_Btn.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tol_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Tol_Btn.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tol_Btn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BNew, Me.ToolStripSeparator1, Me.BSav, Me.ToolStripSeparator2, Me.BEdt, Me.ToolStripSeparator3, Me.BDelt, Me.ToolStripSeparator4, Me.BFind, Me.ToolStripSeparator5, Me.BPrnt, Me.BExt, Me.ToolStripSeparator6, Me.ToolStripSeparator9, Me.ToolStripSeparator10, Me.BReport})
        Me.Tol_Btn.Location = New System.Drawing.Point(0, 400)
        Me.Tol_Btn.MoveFirstItem = Nothing
        Me.Tol_Btn.MoveLastItem = Nothing
        Me.Tol_Btn.MoveNextItem = Nothing
        Me.Tol_Btn.MovePreviousItem = Nothing
        Me.Tol_Btn.Name = "Tol_Btn"
        Me.Tol_Btn.PositionItem = Nothing
        Me.Tol_Btn.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tol_Btn.Size = New System.Drawing.Size(1024, 51)
        Me.Tol_Btn.TabIndex = 12
        Me.Tol_Btn.TabStop = True
        Me.Tol_Btn.Text = "BindingNavigator1"
        '
        'MrakezBindingSource
        '
        Me.MrakezBindingSource.DataMember = "Mrakez"
        Me.MrakezBindingSource.DataSource = Me.AqarElecDataSet
        '
        'AqarElecDataSet
        '
        Me.AqarElecDataSet.DataSetName = "AqarElecDataSet"
        Me.AqarElecDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BNew
        '
        Me.BNew.Enabled = False
        Me.BNew.ForeColor = System.Drawing.Color.AliceBlue
        Me.BNew.Image = My.Resources.Resources.document_add2
        Me.BNew.Name = "BNew"
        Me.BNew.RightToLeftAutoMirrorImage = True
        Me.BNew.Size = New System.Drawing.Size(84, 48)
        Me.BNew.Text = "جديد  [F1]"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 51)
        '
        'BSav
        '
        Me.BSav.Enabled = False
        Me.BSav.ForeColor = System.Drawing.Color.AliceBlue
        Me.BSav.Image = My.Resources.Resources.save
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(82, 48)
        Me.BSav.Text = "حـــفــظ [F3]"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 51)
        '
        'BEdt
        '
        Me.BEdt.Enabled = False
        Me.BEdt.ForeColor = System.Drawing.Color.AliceBlue
        Me.BEdt.Image = My.Resources.Resources.Arhive
        Me.BEdt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(91, 48)
        Me.BEdt.Text = "تعـــــديل [F4]"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 51)
        '
        'BDelt
        '
        Me.BDelt.Enabled = False
        Me.BDelt.ForeColor = System.Drawing.Color.AliceBlue
        Me.BDelt.Image = My.Resources.Resources.Delt
        Me.BDelt.Name = "BDelt"
        Me.BDelt.RightToLeftAutoMirrorImage = True
        Me.BDelt.Size = New System.Drawing.Size(85, 48)
        Me.BDelt.Text = "مسح    [F6]"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 51)
        '
        'BFind
        '
        Me.BFind.Enabled = False
        Me.BFind.ForeColor = System.Drawing.Color.AliceBlue
        Me.BFind.Image = My.Resources.Resources.Find
        Me.BFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BFind.Name = "BFind"
        Me.BFind.Size = New System.Drawing.Size(78, 48)
        Me.BFind.Text = "بحــث  [F8]"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 51)
        '
        'BPrnt
        '
        Me.BPrnt.Enabled = False
        Me.BPrnt.ForeColor = System.Drawing.Color.AliceBlue
        Me.BPrnt.Image = My.Resources.Resources.Prnt
        Me.BPrnt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.Size = New System.Drawing.Size(113, 48)
        Me.BPrnt.Text = "طــباعة    F10"
        '
        'BExt
        '
        Me.BExt.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExt.ForeColor = System.Drawing.Color.AliceBlue
        Me.BExt.Image = My.Resources.Resources.ext
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(93, 48)
        Me.BExt.Text = "خـــروج [F12]"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 51)
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 51)
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 51)
        '
        'BReport
        '
        Me.BReport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RB_Mstagry, Me.RB_Mosafat})
        Me.BReport.ForeColor = System.Drawing.Color.AliceBlue
        Me.BReport.Image = My.Resources.Resources.rpot
        Me.BReport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BReport.Name = "BReport"
        Me.BReport.Size = New System.Drawing.Size(85, 48)
        Me.BReport.Text = "تقــارير"
        '
        'RB_Mstagry
        '
        Me.RB_Mstagry.Name = "RB_Mstagry"
        Me.RB_Mstagry.Size = New System.Drawing.Size(190, 24)
        Me.RB_Mstagry.Text = "تقرير مستأجرين"
        '
        'RB_Mosafat
        '
        Me.RB_Mosafat.Name = "RB_Mosafat"
        Me.RB_Mosafat.Size = New System.Drawing.Size(190, 24)
        Me.RB_Mosafat.Text = "تقرير مصفاة"
        '
        'Add_New
        '
        Me.Add_New.AutoSize = False
        Me.Add_New.Enabled = False
        Me.Add_New.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Add_New.ForeColor = System.Drawing.Color.AliceBlue
        Me.Add_New.Name = "Add_New"
        Me.Add_New.Size = New System.Drawing.Size(100, 22)
        '
        'Tnql
        '
        Me.Tnql.AddNewItem = Nothing
        Me.Tnql.BackColor = System.Drawing.Color.SteelBlue
        Me.Tnql.BindingSource = Me.MrakezBindingSource
        Me.Tnql.CountItem = Me.ToolStripLabel1
        Me.Tnql.CountItemFormat = "عدد الاجمالي {0}"
        Me.Tnql.DeleteItem = Nothing
        Me.Tnql.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tnql.Enabled = False
        Me.Tnql.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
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
        Me.Tnql.Size = New System.Drawing.Size(1024, 25)
        Me.Tnql.TabIndex = 13
        Me.Tnql.Text = "BindingNavigator1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.AliceBlue
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripLabel1.Text = "عدد الاجمالي"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripLabel1.ToolTipText = "عدد الاجمالي"
        '
        'MovFrst
        '
        Me.MovFrst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovFrst.Image = My.Resources.Resources.MoveFirstHS
        Me.MovFrst.Name = "MovFrst"
        Me.MovFrst.RightToLeftAutoMirrorImage = True
        Me.MovFrst.Size = New System.Drawing.Size(23, 22)
        Me.MovFrst.Text = "اول سجل"
        '
        'Movprv
        '
        Me.Movprv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Movprv.Image = My.Resources.Resources.MovePreviousHS
        Me.Movprv.Name = "Movprv"
        Me.Movprv.RightToLeftAutoMirrorImage = True
        Me.Movprv.Size = New System.Drawing.Size(23, 22)
        Me.Movprv.Text = "سجل السابق"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "عدد :"
        Me.ToolStripTextBox1.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox1.ForeColor = System.Drawing.Color.AliceBlue
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(115, 25)
        Me.ToolStripTextBox1.Text = "..."
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolStripTextBox1.ToolTipText = "عدد :"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'MovNxt
        '
        Me.MovNxt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovNxt.Image = My.Resources.Resources.MoveNextHS
        Me.MovNxt.Name = "MovNxt"
        Me.MovNxt.RightToLeftAutoMirrorImage = True
        Me.MovNxt.Size = New System.Drawing.Size(23, 22)
        Me.MovNxt.Text = "السجل التالى"
        '
        'MovLast
        '
        Me.MovLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovLast.Image = My.Resources.Resources.MoveLastHS
        Me.MovLast.Name = "MovLast"
        Me.MovLast.RightToLeftAutoMirrorImage = True
        Me.MovLast.Size = New System.Drawing.Size(23, 22)
        Me.MovLast.Text = "الاخر سجل"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.ForeColor = System.Drawing.Color.AliceBlue
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(84, 22)
        Me.ToolStripLabel2.Text = "اظهار عدد"
        '
        'TSDViowRow
        '
        Me.TSDViowRow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSDViowRow.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMAll, Me.TSM1000, Me.TSM500, Me.TSM100, Me.TSM50, Me.TSM25, Me.TSM10, Me.TSM5, Me.TSM1})
        Me.TSDViowRow.ForeColor = System.Drawing.Color.AliceBlue
        Me.TSDViowRow.Image = CType(resources.GetObject("TSDViowRow.Image"), System.Drawing.Image)
        Me.TSDViowRow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSDViowRow.Name = "TSDViowRow"
        Me.TSDViowRow.Size = New System.Drawing.Size(99, 22)
        Me.TSDViowRow.Text = "اظهار عدد"
        Me.TSDViowRow.ToolTipText = "اظهار عدد"
        '
        'TSMAll
        '
        Me.TSMAll.Name = "TSMAll"
        Me.TSMAll.Size = New System.Drawing.Size(161, 22)
        Me.TSMAll.Text = "اظهار الكل"
        '
        'TSM1000
        '
        Me.TSM1000.Name = "TSM1000"
        Me.TSM1000.Size = New System.Drawing.Size(161, 22)
        Me.TSM1000.Text = "اظهار اخر 1000"
        '
        'TSM500
        '
        Me.TSM500.Name = "TSM500"
        Me.TSM500.Size = New System.Drawing.Size(161, 22)
        Me.TSM500.Text = "اظهار اخر 500"
        '
        'TSM100
        '
        Me.TSM100.Name = "TSM100"
        Me.TSM100.Size = New System.Drawing.Size(161, 22)
        Me.TSM100.Text = "اظهار اخر 100"
        '
        'TSM50
        '
        Me.TSM50.Name = "TSM50"
        Me.TSM50.Size = New System.Drawing.Size(161, 22)
        Me.TSM50.Text = "اظهار اخر 50"
        '
        'TSM25
        '
        Me.TSM25.Name = "TSM25"
        Me.TSM25.Size = New System.Drawing.Size(161, 22)
        Me.TSM25.Text = "اظهار اخر 25"
        '
        'TSM10
        '
        Me.TSM10.Name = "TSM10"
        Me.TSM10.Size = New System.Drawing.Size(161, 22)
        Me.TSM10.Text = "اظهار اخر 10"
        '
        'TSM5
        '
        Me.TSM5.Name = "TSM5"
        Me.TSM5.Size = New System.Drawing.Size(161, 22)
        Me.TSM5.Text = "اظهار اخر 5"
        '
        'TSM1
        '
        Me.TSM1.Name = "TSM1"
        Me.TSM1.Size = New System.Drawing.Size(161, 22)
        Me.TSM1.Text = "اظهار اخر 1"
        '
        'ViowRowLbl
        '
        Me.ViowRowLbl.ForeColor = System.Drawing.Color.AliceBlue
        Me.ViowRowLbl.Name = "ViowRowLbl"
        Me.ViowRowLbl.Size = New System.Drawing.Size(16, 22)
        Me.ViowRowLbl.Text = "..."
        '
        'MardAddTx
        '
        Me.MardAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MrakezBindingSource, "Mard_Add", True))
        Me.MardAddTx.Location = New System.Drawing.Point(231, 73)
        Me.MardAddTx.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MardAddTx.Name = "MardAddTx"
        Me.MardAddTx.Size = New System.Drawing.Size(51, 26)
        Me.MardAddTx.TabIndex = 5
        Me.MardAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TawbkAddTx
        '
        Me.TawbkAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MrakezBindingSource, "Betal_Add", True))
        Me.TawbkAddTx.Location = New System.Drawing.Point(231, 11)
        Me.TawbkAddTx.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TawbkAddTx.Name = "TawbkAddTx"
        Me.TawbkAddTx.Size = New System.Drawing.Size(51, 26)
        Me.TawbkAddTx.TabIndex = 1
        Me.TawbkAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MoolAddTx
        '
        Me.MoolAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MrakezBindingSource, "Mol_Add", True))
        Me.MoolAddTx.Location = New System.Drawing.Point(231, 42)
        Me.MoolAddTx.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MoolAddTx.Name = "MoolAddTx"
        Me.MoolAddTx.Size = New System.Drawing.Size(51, 26)
        Me.MoolAddTx.TabIndex = 3
        Me.MoolAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MasadCB
        '
        Me.MasadCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MasadCB.AutoSize = True
        Me.MasadCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MrakezBindingSource, "Masad", True))
        Me.MasadCB.ForeColor = System.Drawing.Color.Blue
        Me.MasadCB.Location = New System.Drawing.Point(199, 138)
        Me.MasadCB.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MasadCB.Name = "MasadCB"
        Me.MasadCB.Size = New System.Drawing.Size(83, 23)
        Me.MasadCB.TabIndex = 9
        Me.MasadCB.Text = "لا يوجد"
        Me.MasadCB.UseVisualStyleBackColor = True
        '
        'TakeefCB
        '
        Me.TakeefCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TakeefCB.AutoSize = True
        Me.TakeefCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MrakezBindingSource, "Takeef", True))
        Me.TakeefCB.ForeColor = System.Drawing.Color.Blue
        Me.TakeefCB.Location = New System.Drawing.Point(199, 105)
        Me.TakeefCB.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.TakeefCB.Name = "TakeefCB"
        Me.TakeefCB.Size = New System.Drawing.Size(83, 23)
        Me.TakeefCB.TabIndex = 7
        Me.TakeefCB.Text = "لا يوجد"
        Me.TakeefCB.UseVisualStyleBackColor = True
        '
        'Mrakez_CityBindingSource
        '
        Me.Mrakez_CityBindingSource.DataMember = "Cities"
        Me.Mrakez_CityBindingSource.DataSource = Me.AqarElecDataSet
        '
        'Mrakez_CountryBindingSource
        '
        Me.Mrakez_CountryBindingSource.DataMember = "Countries"
        Me.Mrakez_CountryBindingSource.DataSource = Me.AqarElecDataSet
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
        Me.OleDbDataAdapter2.InsertCommand = Me.OleDbInsertCommand2
        Me.OleDbDataAdapter2.SelectCommand = Me.OleDbSelectCommand2
        Me.OleDbDataAdapter2.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbDataAdapter3
        '
        Me.OleDbDataAdapter3.InsertCommand = Me.OleDbInsertCommand3
        Me.OleDbDataAdapter3.SelectCommand = Me.OleDbSelectCommand3
        Me.OleDbDataAdapter3.UpdateCommand = Me.OleDbUpdateCommand3
        '
        'AqarGhrdTX
        '
        Me.AqarGhrdTX.BackColor = System.Drawing.Color.White
        Me.AqarGhrdTX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MrakezBindingSource, "Net_Egar_Bdon_vat", True))
        Me.AqarGhrdTX.Location = New System.Drawing.Point(741, 224)
        Me.AqarGhrdTX.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AqarGhrdTX.Name = "AqarGhrdTX"
        Me.AqarGhrdTX.ReadOnly = True
        Me.AqarGhrdTX.Size = New System.Drawing.Size(275, 26)
        Me.AqarGhrdTX.TabIndex = 4
        '
        'BLoction1
        '
        Me.BLoction1.BackColor = System.Drawing.Color.SteelBlue
        Me.BLoction1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BLoction1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BLoction1.ForeColor = System.Drawing.Color.AliceBlue
        Me.BLoction1.Image = My.Resources.Resources.Google_map
        Me.BLoction1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BLoction1.Location = New System.Drawing.Point(986, 255)
        Me.BLoction1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.BLoction1.Name = "BLoction1"
        Me.BLoction1.Size = New System.Drawing.Size(28, 28)
        Me.BLoction1.TabIndex = 7
        Me.BLoction1.UseVisualStyleBackColor = False
        '
        'BLoction
        '
        Me.BLoction.BackColor = System.Drawing.Color.SteelBlue
        Me.BLoction.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BLoction.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BLoction.ForeColor = System.Drawing.Color.AliceBlue
        Me.BLoction.Image = My.Resources.Resources.MapReference
        Me.BLoction.Location = New System.Drawing.Point(959, 255)
        Me.BLoction.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.BLoction.Name = "BLoction"
        Me.BLoction.Size = New System.Drawing.Size(28, 28)
        Me.BLoction.TabIndex = 6
        Me.BLoction.UseVisualStyleBackColor = False
        '
        'LoctionTx
        '
        Me.LoctionTx.BackColor = System.Drawing.Color.White
        Me.LoctionTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MrakezBindingSource, "prk_gthl", True))
        Me.LoctionTx.Location = New System.Drawing.Point(741, 256)
        Me.LoctionTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.LoctionTx.Name = "LoctionTx"
        Me.LoctionTx.ReadOnly = True
        Me.LoctionTx.Size = New System.Drawing.Size(217, 26)
        Me.LoctionTx.TabIndex = 5
        '
        'NotsTx
        '
        Me.NotsTx.BackColor = System.Drawing.Color.White
        Me.NotsTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MrakezBindingSource, "Notes", True))
        Me.NotsTx.Location = New System.Drawing.Point(634, 295)
        Me.NotsTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.NotsTx.Multiline = True
        Me.NotsTx.Name = "NotsTx"
        Me.NotsTx.ReadOnly = True
        Me.NotsTx.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotsTx.Size = New System.Drawing.Size(382, 104)
        Me.NotsTx.TabIndex = 8
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.MasadCB)
        Me.Panel2.Controls.Add(Me.MardAddTx)
        Me.Panel2.Controls.Add(Me.MesahTx)
        Me.Panel2.Controls.Add(Me.TakeefCB)
        Me.Panel2.Controls.Add(HamsNoTxLabel)
        Me.Panel2.Controls.Add(Me.TawbkAddTx)
        Me.Panel2.Controls.Add(Me.MoolAddTx)
        Me.Panel2.Controls.Add(MaklNoTOLbl)
        Me.Panel2.Controls.Add(Me.GrbTolTx)
        Me.Panel2.Controls.Add(Me.ShmalTolTx)
        Me.Panel2.Controls.Add(Me.ShrqTolTx)
        Me.Panel2.Controls.Add(Me.GnobTolTx)
        Me.Panel2.Controls.Add(DatLabel)
        Me.Panel2.Controls.Add(AddNoLabel)
        Me.Panel2.Controls.Add(AqarAgeLabel)
        Me.Panel2.Controls.Add(SomPricLabel)
        Me.Panel2.Controls.Add(LabelBResel)
        Me.Panel2.Controls.Add(AqarNameALbl)
        Me.Panel2.Controls.Add(AdresLbl)
        Me.Panel2.Controls.Add(AqarNoALbl)
        Me.Panel2.Location = New System.Drawing.Point(634, 40)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(383, 176)
        Me.Panel2.TabIndex = 3
        '
        'MesahTx
        '
        Me.MesahTx.BackColor = System.Drawing.Color.White
        Me.MesahTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MrakezBindingSource, "Mesah_wald", True))
        Me.MesahTx.Location = New System.Drawing.Point(7, 136)
        Me.MesahTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.MesahTx.MaxLength = 12
        Me.MesahTx.Name = "MesahTx"
        Me.MesahTx.ReadOnly = True
        Me.MesahTx.Size = New System.Drawing.Size(74, 26)
        Me.MesahTx.TabIndex = 19
        Me.MesahTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GrbTolTx
        '
        Me.GrbTolTx.BackColor = System.Drawing.Color.White
        Me.GrbTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MrakezBindingSource, "Khars_wald", True))
        Me.GrbTolTx.Location = New System.Drawing.Point(7, 104)
        Me.GrbTolTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.GrbTolTx.MaxLength = 9
        Me.GrbTolTx.Name = "GrbTolTx"
        Me.GrbTolTx.ReadOnly = True
        Me.GrbTolTx.Size = New System.Drawing.Size(74, 26)
        Me.GrbTolTx.TabIndex = 17
        Me.GrbTolTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShmalTolTx
        '
        Me.ShmalTolTx.BackColor = System.Drawing.Color.White
        Me.ShmalTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MrakezBindingSource, "Shmal_wald", True))
        Me.ShmalTolTx.Location = New System.Drawing.Point(7, 7)
        Me.ShmalTolTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.ShmalTolTx.MaxLength = 9
        Me.ShmalTolTx.Name = "ShmalTolTx"
        Me.ShmalTolTx.ReadOnly = True
        Me.ShmalTolTx.Size = New System.Drawing.Size(74, 26)
        Me.ShmalTolTx.TabIndex = 11
        Me.ShmalTolTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShrqTolTx
        '
        Me.ShrqTolTx.BackColor = System.Drawing.Color.White
        Me.ShrqTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MrakezBindingSource, "Sharq_wald", True))
        Me.ShrqTolTx.Location = New System.Drawing.Point(7, 72)
        Me.ShrqTolTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.ShrqTolTx.MaxLength = 9
        Me.ShrqTolTx.Name = "ShrqTolTx"
        Me.ShrqTolTx.ReadOnly = True
        Me.ShrqTolTx.Size = New System.Drawing.Size(74, 26)
        Me.ShrqTolTx.TabIndex = 15
        Me.ShrqTolTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GnobTolTx
        '
        Me.GnobTolTx.BackColor = System.Drawing.Color.White
        Me.GnobTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MrakezBindingSource, "Ganob_wald", True))
        Me.GnobTolTx.Location = New System.Drawing.Point(7, 39)
        Me.GnobTolTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.GnobTolTx.MaxLength = 9
        Me.GnobTolTx.Name = "GnobTolTx"
        Me.GnobTolTx.ReadOnly = True
        Me.GnobTolTx.Size = New System.Drawing.Size(74, 26)
        Me.GnobTolTx.TabIndex = 13
        Me.GnobTolTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.AqarNoTx)
        Me.Panel1.Controls.Add(Me.AqarNamATx)
        Me.Panel1.Controls.Add(Me.AdresATx)
        Me.Panel1.Controls.Add(Me.DatTx)
        Me.Panel1.Controls.Add(Me.CityCb)
        Me.Panel1.Controls.Add(Me.CountryCb)
        Me.Panel1.Controls.Add(AqarNoLbl)
        Me.Panel1.Controls.Add(Me.MalkNamATx)
        Me.Panel1.Controls.Add(Me.MalkNoTx)
        Me.Panel1.Controls.Add(Me.TashtebTypCB)
        Me.Panel1.Controls.Add(MalkNameALbl)
        Me.Panel1.Controls.Add(AalmNoLbl)
        Me.Panel1.Controls.Add(BrdLbl)
        Me.Panel1.Controls.Add(LocLbl)
        Me.Panel1.Controls.Add(CountryLbl)
        Me.Panel1.Controls.Add(Me.MalkBros)
        Me.Panel1.Controls.Add(Me.MalkNew)
        Me.Panel1.Controls.Add(MdinLbl)
        Me.Panel1.Controls.Add(Me.SakNoTx)
        Me.Panel1.Controls.Add(WaghhLbl)
        Me.Panel1.Controls.Add(Me.DatDP)
        Me.Panel1.Controls.Add(TashtebLbl)
        Me.Panel1.Controls.Add(CarStopLbl)
        Me.Panel1.Controls.Add(Me.AqarAgeTx)
        Me.Panel1.Controls.Add(ArbAqarLbl)
        Me.Panel1.Controls.Add(Me.CarStopCB)
        Me.Panel1.Controls.Add(Me.WaghhCB)
        Me.Panel1.Controls.Add(VatTaxLabel)
        Me.Panel1.Controls.Add(EgarPricLabel)
        Me.Panel1.Location = New System.Drawing.Point(8, 40)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(621, 221)
        Me.Panel1.TabIndex = 1
        '
        'AqarNoTx
        '
        Me.AqarNoTx.BackColor = System.Drawing.Color.White
        Me.AqarNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MrakezBindingSource, "Aqar_No", True))
        Me.AqarNoTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AqarNoTx.ForeColor = System.Drawing.Color.Red
        Me.AqarNoTx.Location = New System.Drawing.Point(424, 9)
        Me.AqarNoTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AqarNoTx.MaxLength = 20
        Me.AqarNoTx.Name = "AqarNoTx"
        Me.AqarNoTx.ReadOnly = True
        Me.AqarNoTx.Size = New System.Drawing.Size(110, 26)
        Me.AqarNoTx.TabIndex = 1
        Me.AqarNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AqarNamATx
        '
        Me.AqarNamATx.BackColor = System.Drawing.Color.White
        Me.AqarNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MrakezBindingSource, "Aqar_Name", True))
        Me.AqarNamATx.Location = New System.Drawing.Point(3, 9)
        Me.AqarNamATx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AqarNamATx.MaxLength = 60
        Me.AqarNamATx.Name = "AqarNamATx"
        Me.AqarNamATx.ReadOnly = True
        Me.AqarNamATx.Size = New System.Drawing.Size(340, 26)
        Me.AqarNamATx.TabIndex = 3
        '
        'AdresATx
        '
        Me.AdresATx.BackColor = System.Drawing.Color.White
        Me.AdresATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MrakezBindingSource, "Address", True))
        Me.AdresATx.Location = New System.Drawing.Point(3, 74)
        Me.AdresATx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AdresATx.MaxLength = 100
        Me.AdresATx.Multiline = True
        Me.AdresATx.Name = "AdresATx"
        Me.AdresATx.ReadOnly = True
        Me.AdresATx.Size = New System.Drawing.Size(340, 59)
        Me.AdresATx.TabIndex = 15
        '
        'DatTx
        '
        Me.DatTx.BackColor = System.Drawing.Color.White
        Me.DatTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DatTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MrakezBindingSource, "Add_date", True))
        Me.DatTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.DatTx.Location = New System.Drawing.Point(238, 144)
        Me.DatTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.DatTx.Name = "Add_date"
        Me.DatTx.ReadOnly = True
        Me.DatTx.Size = New System.Drawing.Size(105, 17)
        Me.DatTx.TabIndex = 19
        '
        'CityCb
        '
        Me.CityCb.BackColor = System.Drawing.Color.CornflowerBlue
        Me.CityCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MrakezBindingSource, "Mdina", True))
        Me.CityCb.DataSource = Me.Mrakez_CityBindingSource
        Me.CityCb.DisplayMember = "Name"
        Me.CityCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CityCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CityCb.FormattingEnabled = True
        Me.CityCb.Location = New System.Drawing.Point(405, 105)
        Me.CityCb.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.CityCb.Name = "CityCb"
        Me.CityCb.Size = New System.Drawing.Size(130, 26)
        Me.CityCb.TabIndex = 13
        Me.CityCb.ValueMember = "ID"
        '
        'CountryCb
        '
        Me.CountryCb.BackColor = System.Drawing.Color.CornflowerBlue
        Me.CountryCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MrakezBindingSource, "Kyan", True))
        Me.CountryCb.DataSource = Me.Mrakez_CountryBindingSource
        Me.CountryCb.DisplayMember = "Name"
        Me.CountryCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CountryCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CountryCb.FormattingEnabled = True
        Me.CountryCb.Location = New System.Drawing.Point(405, 74)
        Me.CountryCb.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.CountryCb.Name = "CountryCb"
        Me.CountryCb.Size = New System.Drawing.Size(130, 26)
        Me.CountryCb.TabIndex = 12
        Me.CountryCb.ValueMember = "ID"
        '
        'MalkNamATx
        '
        Me.MalkNamATx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MalkNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MrakezBindingSource, "اسم المالك", True))
        Me.MalkNamATx.Location = New System.Drawing.Point(61, 42)
        Me.MalkNamATx.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.MalkNamATx.Name = "MalkNamATx"
        Me.MalkNamATx.Size = New System.Drawing.Size(283, 29)
        Me.MalkNamATx.TabIndex = 7
        '
        'MalkNoTx
        '
        Me.MalkNoTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MalkNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MrakezBindingSource, "تعريفه", True))
        Me.MalkNoTx.Location = New System.Drawing.Point(424, 42)
        Me.MalkNoTx.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.MalkNoTx.Name = "MalkNoTx"
        Me.MalkNoTx.Size = New System.Drawing.Size(111, 29)
        Me.MalkNoTx.TabIndex = 5
        Me.MalkNoTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TashtebTypCB
        '
        Me.TashtebTypCB.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TashtebTypCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MrakezBindingSource, "Nw_Tshteb", True))
        Me.TashtebTypCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TashtebTypCB.FormattingEnabled = True
        Me.TashtebTypCB.Items.AddRange(New Object() {"سوبر ديلوكس", "ديلوكس", "عادي"})
        Me.TashtebTypCB.Location = New System.Drawing.Point(405, 172)
        Me.TashtebTypCB.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TashtebTypCB.MaxLength = 10
        Me.TashtebTypCB.Name = "TashtebTypCB"
        Me.TashtebTypCB.Size = New System.Drawing.Size(117, 26)
        Me.TashtebTypCB.TabIndex = 24
        '
        'MalkBros
        '
        Me.MalkBros.BackColor = System.Drawing.Color.SteelBlue
        Me.MalkBros.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MalkBros.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MalkBros.ForeColor = System.Drawing.Color.AliceBlue
        Me.MalkBros.Image = My.Resources.Resources.Bros
        Me.MalkBros.Location = New System.Drawing.Point(32, 42)
        Me.MalkBros.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.MalkBros.Name = "MalkBros"
        Me.MalkBros.Size = New System.Drawing.Size(29, 30)
        Me.MalkBros.TabIndex = 8
        Me.MalkBros.UseVisualStyleBackColor = False
        '
        'MalkNew
        '
        Me.MalkNew.BackColor = System.Drawing.Color.SteelBlue
        Me.MalkNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MalkNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MalkNew.ForeColor = System.Drawing.Color.AliceBlue
        Me.MalkNew.Location = New System.Drawing.Point(3, 42)
        Me.MalkNew.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.MalkNew.Name = "MalkNew"
        Me.MalkNew.Size = New System.Drawing.Size(29, 30)
        Me.MalkNew.TabIndex = 9
        Me.MalkNew.Text = "+"
        Me.MalkNew.UseVisualStyleBackColor = False
        '
        'SakNoTx
        '
        Me.SakNoTx.BackColor = System.Drawing.Color.White
        Me.SakNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MrakezBindingSource, "Sak_No", True))
        Me.SakNoTx.Location = New System.Drawing.Point(405, 138)
        Me.SakNoTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.SakNoTx.MaxLength = 15
        Me.SakNoTx.Name = "SakNoTx"
        Me.SakNoTx.ReadOnly = True
        Me.SakNoTx.Size = New System.Drawing.Size(130, 26)
        Me.SakNoTx.TabIndex = 17
        Me.SakNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DatDP
        '
        Me.DatDP.CustomFormat = "dd/MM/yyyy  hh:mm  tt"
        Me.DatDP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MrakezBindingSource, "dat_nhayt_sanad", True))
        Me.DatDP.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatDP.Location = New System.Drawing.Point(198, 140)
        Me.DatDP.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.DatDP.Name = "DatDP"
        Me.DatDP.RightToLeftLayout = True
        Me.DatDP.Size = New System.Drawing.Size(146, 26)
        Me.DatDP.TabIndex = 20
        '
        'AqarAgeTx
        '
        Me.AqarAgeTx.BackColor = System.Drawing.Color.White
        Me.AqarAgeTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MrakezBindingSource, "Aqar_Age", True))
        Me.AqarAgeTx.Location = New System.Drawing.Point(3, 138)
        Me.AqarAgeTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AqarAgeTx.MaxLength = 4
        Me.AqarAgeTx.Name = "AqarAgeTx"
        Me.AqarAgeTx.ReadOnly = True
        Me.AqarAgeTx.Size = New System.Drawing.Size(97, 26)
        Me.AqarAgeTx.TabIndex = 22
        Me.AqarAgeTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CarStopCB
        '
        Me.CarStopCB.BackColor = System.Drawing.Color.CornflowerBlue
        Me.CarStopCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MrakezBindingSource, "Mwaky_Syaraat", True))
        Me.CarStopCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CarStopCB.FormattingEnabled = True
        Me.CarStopCB.Items.AddRange(New Object() {"مغطاه", "غير مغطاه", "ارضي"})
        Me.CarStopCB.Location = New System.Drawing.Point(3, 172)
        Me.CarStopCB.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.CarStopCB.MaxLength = 15
        Me.CarStopCB.Name = "CarStopCB"
        Me.CarStopCB.Size = New System.Drawing.Size(97, 26)
        Me.CarStopCB.TabIndex = 28
        '
        'WaghhCB
        '
        Me.WaghhCB.BackColor = System.Drawing.Color.CornflowerBlue
        Me.WaghhCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MrakezBindingSource, "Waghh", True))
        Me.WaghhCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WaghhCB.FormattingEnabled = True
        Me.WaghhCB.Items.AddRange(New Object() {"شرقي", "شمالي", "جنوبي", "غربي"})
        Me.WaghhCB.Location = New System.Drawing.Point(217, 172)
        Me.WaghhCB.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.WaghhCB.MaxLength = 20
        Me.WaghhCB.Name = "WaghhCB"
        Me.WaghhCB.Size = New System.Drawing.Size(125, 26)
        Me.WaghhCB.TabIndex = 26
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel3.Controls.Add(NotesLBL)
        Me.Panel3.Controls.Add(Me.AqarStatCB)
        Me.Panel3.Location = New System.Drawing.Point(8, 295)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(621, 104)
        Me.Panel3.TabIndex = 2
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.VatTaxTx, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(AqarStatLBl, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.EgarPricTx, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.SomPricTx, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(TakeefLbl, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TaxEgarLb, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(MasdulLbl, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.EgarNoTaxTx, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 39)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(619, 63)
        Me.TableLayoutPanel1.TabIndex = 70
        '
        'VatTaxTx
        '
        Me.VatTaxTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VatTaxTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MrakezBindingSource, "Vat_Tax_NoEgar", True))
        Me.VatTaxTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VatTaxTx.Location = New System.Drawing.Point(337, 36)
        Me.VatTaxTx.Margin = New System.Windows.Forms.Padding(1)
        Me.VatTaxTx.MaxLength = 12
        Me.VatTaxTx.Name = "VatTaxTx"
        Me.VatTaxTx.Size = New System.Drawing.Size(121, 26)
        Me.VatTaxTx.TabIndex = 5
        Me.VatTaxTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EgarPricTx
        '
        Me.EgarPricTx.BackColor = System.Drawing.Color.CornflowerBlue
        Me.EgarPricTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MrakezBindingSource, "Net_Egar_With_vat", True))
        Me.EgarPricTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EgarPricTx.Location = New System.Drawing.Point(164, 36)
        Me.EgarPricTx.Margin = New System.Windows.Forms.Padding(1)
        Me.EgarPricTx.MaxLength = 12
        Me.EgarPricTx.Name = "EgarPricTx"
        Me.EgarPricTx.ReadOnly = True
        Me.EgarPricTx.Size = New System.Drawing.Size(171, 26)
        Me.EgarPricTx.TabIndex = 6
        Me.EgarPricTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SomPricTx
        '
        Me.SomPricTx.BackColor = System.Drawing.Color.White
        Me.SomPricTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MrakezBindingSource, "Net_Egar", True))
        Me.SomPricTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SomPricTx.Location = New System.Drawing.Point(1, 36)
        Me.SomPricTx.Margin = New System.Windows.Forms.Padding(1)
        Me.SomPricTx.MaxLength = 12
        Me.SomPricTx.Name = "SomPricTx"
        Me.SomPricTx.ReadOnly = True
        Me.SomPricTx.Size = New System.Drawing.Size(161, 26)
        Me.SomPricTx.TabIndex = 7
        Me.SomPricTx.TabStop = False
        Me.SomPricTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TaxEgarLb
        '
        Me.TaxEgarLb.AutoSize = True
        Me.TaxEgarLb.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TaxEgarLb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxEgarLb.Location = New System.Drawing.Point(337, 1)
        Me.TaxEgarLb.Margin = New System.Windows.Forms.Padding(1)
        Me.TaxEgarLb.Name = "TaxEgarLb"
        Me.TaxEgarLb.Size = New System.Drawing.Size(121, 33)
        Me.TaxEgarLb.TabIndex = 1
        Me.TaxEgarLb.Text = "ضريبة الإيجار / شيكل : ₪"
        Me.TaxEgarLb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EgarNoTaxTx
        '
        Me.EgarNoTaxTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EgarNoTaxTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EgarNoTaxTx.Location = New System.Drawing.Point(460, 36)
        Me.EgarNoTaxTx.Margin = New System.Windows.Forms.Padding(1)
        Me.EgarNoTaxTx.Name = "EgarNoTaxTx"
        Me.EgarNoTaxTx.Size = New System.Drawing.Size(158, 26)
        Me.EgarNoTaxTx.TabIndex = 4
        Me.EgarNoTaxTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AqarStatCB
        '
        Me.AqarStatCB.BackColor = System.Drawing.Color.CornflowerBlue
        Me.AqarStatCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MrakezBindingSource, "Mostawa_Aqar", True))
        Me.AqarStatCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AqarStatCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AqarStatCB.FormattingEnabled = True
        Me.AqarStatCB.Items.AddRange(New Object() {"ممتاز", "جيد جدا", "جيد"})
        Me.AqarStatCB.Location = New System.Drawing.Point(403, 3)
        Me.AqarStatCB.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AqarStatCB.Name = "AqarStatCB"
        Me.AqarStatCB.Size = New System.Drawing.Size(118, 26)
        Me.AqarStatCB.TabIndex = 1
        '
        'MalkIDTx
        '
        Me.MalkIDTx.BackColor = System.Drawing.Color.White
        Me.MalkIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MalkIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MrakezBindingSource, "Malk_ID", True))
        Me.MalkIDTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.MalkIDTx.Location = New System.Drawing.Point(2, 4)
        Me.MalkIDTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.MalkIDTx.Name = "MalkIDTx"
        Me.MalkIDTx.Size = New System.Drawing.Size(6, 10)
        Me.MalkIDTx.TabIndex = 106
        '
        'AqarIDTx
        '
        Me.AqarIDTx.BackColor = System.Drawing.Color.White
        Me.AqarIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AqarIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MrakezBindingSource, "Aqar_ID", True))
        Me.AqarIDTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.AqarIDTx.Location = New System.Drawing.Point(2, 4)
        Me.AqarIDTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AqarIDTx.Name = "AqarIDTx"
        Me.AqarIDTx.Size = New System.Drawing.Size(6, 10)
        Me.AqarIDTx.TabIndex = 107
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
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1024, 33)
        Me.TableLayoutPanel2.TabIndex = 108
        '
        'AkdNoTx
        '
        Me.AkdNoTx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AkdNoTx.AutoSize = True
        Me.AkdNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MrakezBindingSource, "Akd_No", True))
        Me.AkdNoTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        Me.AkdNoTx.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.AkdNoTx.Location = New System.Drawing.Point(823, 3)
        Me.AkdNoTx.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.AkdNoTx.Name = "AkdNoTx"
        Me.AkdNoTx.Size = New System.Drawing.Size(24, 27)
        Me.AkdNoTx.TabIndex = 98
        Me.AkdNoTx.TabStop = True
        Me.AkdNoTx.Text = "..."
        Me.AkdNoTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AqdEgar
        '
        Me.AqdEgar.BackColor = System.Drawing.Color.SteelBlue
        Me.AqdEgar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AqdEgar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AqdEgar.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AqdEgar.ForeColor = System.Drawing.Color.AliceBlue
        Me.AqdEgar.Location = New System.Drawing.Point(888, 1)
        Me.AqdEgar.Margin = New System.Windows.Forms.Padding(5, 1, 1, 1)
        Me.AqdEgar.Name = "AqdEgar"
        Me.AqdEgar.Size = New System.Drawing.Size(131, 31)
        Me.AqdEgar.TabIndex = 0
        Me.AqdEgar.Text = "اضافة عقد ايجار"
        Me.AqdEgar.UseVisualStyleBackColor = False
        '
        'RaqmTx
        '
        Me.RaqmTx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RaqmTx.AutoSize = True
        Me.RaqmTx.Location = New System.Drawing.Point(847, 3)
        Me.RaqmTx.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.RaqmTx.Name = "RaqmTx"
        Me.RaqmTx.Size = New System.Drawing.Size(40, 27)
        Me.RaqmTx.TabIndex = 97
        Me.RaqmTx.Text = "رقم  :"
        Me.RaqmTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MoagrahCB
        '
        Me.MoagrahCB.BackColor = System.Drawing.Color.LightCoral
        Me.MoagrahCB.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MoagrahCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MrakezBindingSource, "Using_Mokarar", True))
        Me.MoagrahCB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MoagrahCB.Enabled = False
        Me.MoagrahCB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.MoagrahCB.ForeColor = System.Drawing.Color.Red
        Me.MoagrahCB.Location = New System.Drawing.Point(3, 3)
        Me.MoagrahCB.Name = "MoagrahCB"
        Me.MoagrahCB.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.MoagrahCB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MoagrahCB.Size = New System.Drawing.Size(817, 27)
        Me.MoagrahCB.TabIndex = 96
        Me.MoagrahCB.Text = "العقار مؤجر"
        Me.MoagrahCB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MoagrahCB.UseVisualStyleBackColor = True
        '
        'Mrakez
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1024, 476)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.Tol_Btn)
        Me.Controls.Add(RedNoTOLbl)
        Me.Controls.Add(MosahmNoTOLbl)
        Me.Controls.Add(Me.Tnql)
        Me.Controls.Add(SharLbl)
        Me.Controls.Add(Me.AqarGhrdTX)
        Me.Controls.Add(Me.BLoction1)
        Me.Controls.Add(Me.BLoction)
        Me.Controls.Add(Me.LoctionTx)
        Me.Controls.Add(NBSShmTOLbl)
        Me.Controls.Add(Me.NotsTx)
        Me.Controls.Add(DatElsnadLabel)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.MalkIDTx)
        Me.Controls.Add(Me.AqarIDTx)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Mrakez"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "مراكز الصيانة"
        CType(Me.Tol_Btn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tol_Btn.ResumeLayout(False)
        Me.Tol_Btn.PerformLayout()
        CType(Me.MrakezBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AqarElecDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tnql.ResumeLayout(False)
        Me.Tnql.PerformLayout()
        CType(Me.MardAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TawbkAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MoolAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mrakez_CityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mrakez_CountryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
