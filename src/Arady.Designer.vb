Partial Class Arady
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GNLabel As System.Windows.Forms.Label
        Dim BNameTLabel As System.Windows.Forms.Label
        Dim MrafqeOkhraLabel As System.Windows.Forms.Label
        Dim NenbronaTAddLabel As System.Windows.Forms.Label
        Dim BlTNLabel As System.Windows.Forms.Label
        Dim SakNoLabel2 As System.Windows.Forms.Label
        Dim TaxEgarLabel As System.Windows.Forms.Label
        Dim EgarNoTaxLabel As System.Windows.Forms.Label
        Dim GrbTolLb As System.Windows.Forms.Label
        Dim SomPricTxLabel As System.Windows.Forms.Label
        Dim EgarPricTxLabel As System.Windows.Forms.Label
        Dim VatTaxTxLabel As System.Windows.Forms.Label
        Dim ShmalTolLb As System.Windows.Forms.Label
        Dim ShrqTolLb As System.Windows.Forms.Label
        Dim GnobTolLb As System.Windows.Forms.Label
        Dim SlomAaqarLabel As System.Windows.Forms.Label
        Dim MalkNamATxLabel As System.Windows.Forms.Label
        Dim MalkNoTxLabel As System.Windows.Forms.Label
        Dim DatTxLabel As System.Windows.Forms.Label
        Dim SakNoLabel As System.Windows.Forms.Label
        Dim BlDLabel As System.Windows.Forms.Label
        Dim KsmLabel As System.Windows.Forms.Label
        Dim CityStrLabel As System.Windows.Forms.Label
        Dim _CityStrLabel As System.Windows.Forms.Label
        Dim _CntryStrLabel As System.Windows.Forms.Label
        Dim StateLabel As System.Windows.Forms.Label
        Dim _StateLabel As System.Windows.Forms.Label
        Dim CntryStrLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Arady))
        Me.Tol_Btn = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.AradyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.RkhstBnaCB = New System.Windows.Forms.ComboBox()
        Me.MrafqeOkhraTx = New System.Windows.Forms.TextBox()
        Me.AsfltCB = New System.Windows.Forms.CheckBox()
        Me.TasrifCB = New System.Windows.Forms.CheckBox()
        Me.KhrabaCB = New System.Windows.Forms.CheckBox()
        Me.MaaCB = New System.Windows.Forms.CheckBox()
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
        Me.MalkBros = New System.Windows.Forms.Button()
        Me.MalkNew = New System.Windows.Forms.Button()
        Me.SakNoTx = New System.Windows.Forms.TextBox()
        Me.DatDP = New System.Windows.Forms.DateTimePicker()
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
        GNLabel = New System.Windows.Forms.Label()
        BNameTLabel = New System.Windows.Forms.Label()
        MrafqeOkhraLabel = New System.Windows.Forms.Label()
        NenbronaTAddLabel = New System.Windows.Forms.Label()
        BlTNLabel = New System.Windows.Forms.Label()
        SakNoLabel2 = New System.Windows.Forms.Label()
        TaxEgarLabel = New System.Windows.Forms.Label()
        EgarNoTaxLabel = New System.Windows.Forms.Label()
        GrbTolLb = New System.Windows.Forms.Label()
        SomPricTxLabel = New System.Windows.Forms.Label()
        EgarPricTxLabel = New System.Windows.Forms.Label()
        VatTaxTxLabel = New System.Windows.Forms.Label()
        ShmalTolLb = New System.Windows.Forms.Label()
        ShrqTolLb = New System.Windows.Forms.Label()
        GnobTolLb = New System.Windows.Forms.Label()
        SlomAaqarLabel = New System.Windows.Forms.Label()
        MalkNamATxLabel = New System.Windows.Forms.Label()
        MalkNoTxLabel = New System.Windows.Forms.Label()
        DatTxLabel = New System.Windows.Forms.Label()
        SakNoLabel = New System.Windows.Forms.Label()
        BlDLabel = New System.Windows.Forms.Label()
        KsmLabel = New System.Windows.Forms.Label()
        CityStrLabel = New System.Windows.Forms.Label()
        _CityStrLabel = New System.Windows.Forms.Label()
        _CntryStrLabel = New System.Windows.Forms.Label()
        StateLabel = New System.Windows.Forms.Label()
        _StateLabel = New System.Windows.Forms.Label()
        CntryStrLabel = New System.Windows.Forms.Label()
        CType(Me.Tol_Btn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tol_Btn.SuspendLayout()
        CType(Me.AradyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tnql.SuspendLayout()
        CType(Me.CityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GNLabel
        '
        GNLabel.AutoSize = True
        GNLabel.Location = New System.Drawing.Point(311, 74)
        GNLabel.Name = "GNLabel"
        GNLabel.Size = New System.Drawing.Size(47, 19)
        GNLabel.TabIndex = 4
        GNLabel.Text = "الاسم :"
        '
        'BNameTLabel
        '
        BNameTLabel.AutoSize = True
        BNameTLabel.Location = New System.Drawing.Point(311, 108)
        BNameTLabel.Name = "BNameTLabel"
        BNameTLabel.Size = New System.Drawing.Size(47, 19)
        BNameTLabel.TabIndex = 6
        BNameTLabel.Text = "القطاع :"
        '
        'MrafqeOkhraLabel
        '
        MrafqeOkhraLabel.AutoSize = True
        MrafqeOkhraLabel.Location = New System.Drawing.Point(311, 10)
        MrafqeOkhraLabel.Name = "MrafqeOkhraLabel"
        MrafqeOkhraLabel.Size = New System.Drawing.Size(51, 19)
        MrafqeOkhraLabel.TabIndex = 0
        MrafqeOkhraLabel.Text = "الهاتف :"
        '
        'NenbronaTAddLabel
        '
        NenbronaTAddLabel.AutoSize = True
        NenbronaTAddLabel.Location = New System.Drawing.Point(311, 44)
        NenbronaTAddLabel.Name = "NenbronaTAddLabel"
        NenbronaTAddLabel.Size = New System.Drawing.Size(61, 19)
        NenbronaTAddLabel.TabIndex = 2
        NenbronaTAddLabel.Text = "الايميل :"
        '
        'BlTNLabel
        '
        BlTNLabel.AutoSize = True
        BlTNLabel.Location = New System.Drawing.Point(9, 258)
        BlTNLabel.Name = "BlTNLabel"
        BlTNLabel.Size = New System.Drawing.Size(81, 19)
        BlTNLabel.TabIndex = 10
        BlTNLabel.Text = "مراقبة أخرى :"
        '
        'SakNoLabel2
        '
        SakNoLabel2.AutoSize = True
        SakNoLabel2.Location = New System.Drawing.Point(533, 176)
        SakNoLabel2.Name = "SakNoLabel2"
        SakNoLabel2.Size = New System.Drawing.Size(77, 19)
        SakNoLabel2.TabIndex = 23
        SakNoLabel2.Text = "نوع الحساب:"
        '
        'TaxEgarLabel
        '
        TaxEgarLabel.AutoSize = True
        TaxEgarLabel.Location = New System.Drawing.Point(631, 224)
        TaxEgarLabel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        TaxEgarLabel.Name = "TaxEgarLabel"
        TaxEgarLabel.Size = New System.Drawing.Size(109, 19)
        TaxEgarLabel.TabIndex = 12
        TaxEgarLabel.Text = "صافي الإيجار شامل :"
        '
        'EgarNoTaxLabel
        '
        EgarNoTaxLabel.AutoSize = True
        EgarNoTaxLabel.Font = New System.Drawing.Font("Tahoma", 10.0!)
        EgarNoTaxLabel.ForeColor = System.Drawing.Color.Blue
        EgarNoTaxLabel.Location = New System.Drawing.Point(640, 277)
        EgarNoTaxLabel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        EgarNoTaxLabel.Name = "EgarNoTaxLabel"
        EgarNoTaxLabel.Size = New System.Drawing.Size(59, 17)
        EgarNoTaxLabel.TabIndex = 14
        EgarNoTaxLabel.Text = "بدون ضريبة"
        '
        'GrbTolLb
        '
        GrbTolLb.AutoSize = True
        GrbTolLb.Location = New System.Drawing.Point(635, 256)
        GrbTolLb.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        GrbTolLb.Name = "GrbTolLb"
        GrbTolLb.Size = New System.Drawing.Size(105, 19)
        GrbTolLb.TabIndex = 13
        GrbTolLb.Text = "غرب الطول تقريباً :"
        '
        'SomPricTxLabel
        '
        SomPricTxLabel.AutoSize = True
        SomPricTxLabel.Location = New System.Drawing.Point(86, 136)
        SomPricTxLabel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        SomPricTxLabel.Name = "SomPricTxLabel"
        SomPricTxLabel.Size = New System.Drawing.Size(100, 19)
        SomPricTxLabel.TabIndex = 16
        SomPricTxLabel.Text = "سعر المتر القطعة :"
        '
        'EgarPricTxLabel
        '
        EgarPricTxLabel.AutoSize = True
        EgarPricTxLabel.Location = New System.Drawing.Point(86, 7)
        EgarPricTxLabel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        EgarPricTxLabel.Name = "EgarPricTxLabel"
        EgarPricTxLabel.Size = New System.Drawing.Size(86, 19)
        EgarPricTxLabel.TabIndex = 8
        EgarPricTxLabel.Text = "سعر الايجار :"
        '
        'VatTaxTxLabel
        '
        VatTaxTxLabel.AutoSize = True
        VatTaxTxLabel.Location = New System.Drawing.Point(86, 104)
        VatTaxTxLabel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        VatTaxTxLabel.Name = "VatTaxTxLabel"
        VatTaxTxLabel.Size = New System.Drawing.Size(73, 19)
        VatTaxTxLabel.TabIndex = 14
        VatTaxTxLabel.Text = "ضريبة القيمة:"
        '
        'ShmalTolLb
        '
        ShmalTolLb.AutoSize = True
        ShmalTolLb.Location = New System.Drawing.Point(86, 44)
        ShmalTolLb.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        ShmalTolLb.Name = "ShmalTolLb"
        ShmalTolLb.Size = New System.Drawing.Size(82, 19)
        ShmalTolLb.TabIndex = 10
        ShmalTolLb.Text = "شمال الطول :"
        '
        'ShrqTolLb
        '
        ShrqTolLb.AutoSize = True
        ShrqTolLb.Location = New System.Drawing.Point(86, 72)
        ShrqTolLb.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        ShrqTolLb.Name = "ShrqTolLb"
        ShrqTolLb.Size = New System.Drawing.Size(81, 19)
        ShrqTolLb.TabIndex = 12
        ShrqTolLb.Text = "شرق الطول :"
        '
        'GnobTolLb
        '
        GnobTolLb.AutoSize = True
        GnobTolLb.Location = New System.Drawing.Point(531, 12)
        GnobTolLb.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        GnobTolLb.Name = "GnobTolLb"
        GnobTolLb.Size = New System.Drawing.Size(73, 19)
        GnobTolLb.TabIndex = 0
        GnobTolLb.Text = "جنوب الطول :"
        '
        'SlomAaqarLabel
        '
        SlomAaqarLabel.AutoSize = True
        SlomAaqarLabel.Location = New System.Drawing.Point(531, 108)
        SlomAaqarLabel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        SlomAaqarLabel.Name = "SlomAaqarLabel"
        SlomAaqarLabel.Size = New System.Drawing.Size(55, 19)
        SlomAaqarLabel.TabIndex = 12
        SlomAaqarLabel.Text = "سلوم عقار :"
        '
        'MalkNamATxLabel
        '
        MalkNamATxLabel.AutoSize = True
        MalkNamATxLabel.Location = New System.Drawing.Point(531, 78)
        MalkNamATxLabel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        MalkNamATxLabel.Name = "MalkNamATxLabel"
        MalkNamATxLabel.Size = New System.Drawing.Size(49, 19)
        MalkNamATxLabel.TabIndex = 10
        MalkNamATxLabel.Text = "المالك :"
        '
        'MalkNoTxLabel
        '
        MalkNoTxLabel.AutoSize = True
        MalkNoTxLabel.Location = New System.Drawing.Point(341, 12)
        MalkNoTxLabel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        MalkNoTxLabel.Name = "MalkNoTxLabel"
        MalkNoTxLabel.Size = New System.Drawing.Size(75, 19)
        MalkNoTxLabel.TabIndex = 2
        MalkNoTxLabel.Text = "الرقم المميز :"
        '
        'DatTxLabel
        '
        DatTxLabel.AutoSize = True
        DatTxLabel.Location = New System.Drawing.Point(531, 45)
        DatTxLabel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        DatTxLabel.Name = "DatTxLabel"
        DatTxLabel.Size = New System.Drawing.Size(76, 19)
        DatTxLabel.TabIndex = 4
        DatTxLabel.Text = "تاريخ التسجل :"
        '
        'SakNoLabel
        '
        SakNoLabel.AutoSize = True
        SakNoLabel.Location = New System.Drawing.Point(338, 46)
        SakNoLabel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        SakNoLabel.Name = "SakNoLabel"
        SakNoLabel.Size = New System.Drawing.Size(78, 19)
        SakNoLabel.TabIndex = 6
        SakNoLabel.Text = "رقم الصك :"
        '
        'BlDLabel
        '
        BlDLabel.AutoSize = True
        BlDLabel.Location = New System.Drawing.Point(342, 78)
        BlDLabel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        BlDLabel.Name = "BlDLabel"
        BlDLabel.Size = New System.Drawing.Size(55, 19)
        BlDLabel.TabIndex = 14
        BlDLabel.Text = "تاريخ :"
        '
        'KsmLabel
        '
        KsmLabel.AutoSize = True
        KsmLabel.Location = New System.Drawing.Point(347, 144)
        KsmLabel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        KsmLabel.Name = "KsmLabel"
        KsmLabel.Size = New System.Drawing.Size(46, 19)
        KsmLabel.TabIndex = 18
        KsmLabel.Text = "نوع :"
        '
        'CityStrLabel
        '
        CityStrLabel.AutoSize = True
        CityStrLabel.Location = New System.Drawing.Point(533, 143)
        CityStrLabel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        CityStrLabel.Name = "CityStrLabel"
        CityStrLabel.Size = New System.Drawing.Size(70, 19)
        CityStrLabel.TabIndex = 16
        CityStrLabel.Text = "حالة العقار"
        '
        '_CityStrLabel
        '
        _CityStrLabel.AutoSize = True
        _CityStrLabel.Location = New System.Drawing.Point(125, 143)
        _CityStrLabel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        _CityStrLabel.Name = "_CityStrLabel"
        _CityStrLabel.Size = New System.Drawing.Size(60, 19)
        _CityStrLabel.TabIndex = 25
        _CityStrLabel.Text = "الموقع 2:"
        '
        '_CntryStrLabel
        '
        _CntryStrLabel.AutoSize = True
        _CntryStrLabel.Dock = System.Windows.Forms.DockStyle.Fill
        _CntryStrLabel.Location = New System.Drawing.Point(5, 0)
        _CntryStrLabel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        _CntryStrLabel.Name = "_CntryStrLabel"
        _CntryStrLabel.Size = New System.Drawing.Size(153, 35)
        _CntryStrLabel.TabIndex = 3
        _CntryStrLabel.Text = "السعايا القطعة"
        _CntryStrLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StateLabel
        '
        StateLabel.AutoSize = True
        StateLabel.BackColor = System.Drawing.SystemColors.Window
        StateLabel.Dock = System.Windows.Forms.DockStyle.Fill
        StateLabel.Location = New System.Drawing.Point(164, 1)
        StateLabel.Margin = New System.Windows.Forms.Padding(1)
        StateLabel.Name = "StateLabel"
        StateLabel.Size = New System.Drawing.Size(171, 33)
        StateLabel.TabIndex = 2
        StateLabel.Text = "خالية"
        StateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_StateLabel
        '
        _StateLabel.AutoSize = True
        _StateLabel.BackColor = System.Drawing.SystemColors.Window
        _StateLabel.Dock = System.Windows.Forms.DockStyle.Fill
        _StateLabel.Location = New System.Drawing.Point(460, 1)
        _StateLabel.Margin = New System.Windows.Forms.Padding(1)
        _StateLabel.Name = "_StateLabel"
        _StateLabel.Size = New System.Drawing.Size(158, 33)
        _StateLabel.TabIndex = 0
        _StateLabel.Text = "اسم المؤجر"
        _StateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CntryStrLabel
        '
        CntryStrLabel.AutoSize = True
        CntryStrLabel.Location = New System.Drawing.Point(521, 7)
        CntryStrLabel.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        CntryStrLabel.Name = "CntryStrLabel"
        CntryStrLabel.Size = New System.Drawing.Size(74, 19)
        CntryStrLabel.TabIndex = 0
        CntryStrLabel.Text = "نوع العقار:"
        '
        'Tol_Btn
        '
        Me.Tol_Btn.AddNewItem = Nothing
        Me.Tol_Btn.AutoSize = False
        Me.Tol_Btn.BackColor = System.Drawing.Color.AliceBlue
        Me.Tol_Btn.BindingSource = Me.AradyBindingSource
        Me.Tol_Btn.CountItem = Nothing
        Me.Tol_Btn.DeleteItem = Nothing
        Me.Tol_Btn.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tol_Btn.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Tol_Btn.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tol_Btn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BNew, Me.ToolStripSeparator1, Me.BSav, Me.ToolStripSeparator2, Me.BEdt, Me.ToolStripSeparator3, Me.BDelt, Me.ToolStripSeparator4, Me.BFind, Me.ToolStripSeparator5, Me.BPrnt, Me.BExt, Me.ToolStripSeparator6, Me.ToolStripSeparator9, Me.BReport})
        Me.Tol_Btn.Location = New System.Drawing.Point(0, 400)
        Me.Tol_Btn.MoveFirstItem = Nothing
        Me.Tol_Btn.MoveLastItem = Nothing
        Me.Tol_Btn.MoveNextItem = Nothing
        Me.Tol_Btn.MovePreviousItem = Nothing
        Me.Tol_Btn.Name = "Tol_Btn"
        Me.Tol_Btn.PositionItem = Nothing
        Me.Tol_Btn.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tol_Btn.Size = New System.Drawing.Size(1024, 51)
        Me.Tol_Btn.TabIndex = 15
        Me.Tol_Btn.TabStop = True
        Me.Tol_Btn.Text = "BindingNavigator1"
        '
        'AradyBindingSource
        '
        Me.AradyBindingSource.DataMember = "Arady"
        Me.AradyBindingSource.DataSource = Me.ZenmeRixDataSet
        '
        'ZenmeRixDataSet
        '
        Me.ZenmeRixDataSet.DataSetName = "ZenmeRixDataSet"
        Me.ZenmeRixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BNew
        '
        Me.BNew.Enabled = False
        Me.BNew.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BNew.Image = Global.ZenmeRix.My.Resources.Resources.Add_New
        Me.BNew.Name = "BNew"
        Me.BNew.RightToLeftAutoMirrorImage = True
        Me.BNew.Size = New System.Drawing.Size(84, 48)
        Me.BNew.Text = "جديد (Ctrl+N)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 51)
        '
        'BSav
        '
        Me.BSav.Enabled = False
        Me.BSav.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BSav.Image = Global.ZenmeRix.My.Resources.Resources.Save
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(82, 48)
        Me.BSav.Text = "حفظ (Ctrl+S)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 51)
        '
        'BEdt
        '
        Me.BEdt.Enabled = False
        Me.BEdt.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BEdt.Image = Global.ZenmeRix.My.Resources.Resources.edit
        Me.BEdt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(91, 48)
        Me.BEdt.Text = "تعديل (Ctrl+R)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 51)
        '
        'BDelt
        '
        Me.BDelt.Enabled = False
        Me.BDelt.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BDelt.Image = Global.ZenmeRix.My.Resources.Resources.Delt
        Me.BDelt.Name = "BDelt"
        Me.BDelt.RightToLeftAutoMirrorImage = True
        Me.BDelt.Size = New System.Drawing.Size(85, 48)
        Me.BDelt.Text = "حذف (Ctrl+D)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 51)
        '
        'BFind
        '
        Me.BFind.Enabled = False
        Me.BFind.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BFind.Image = Global.ZenmeRix.My.Resources.Resources.Find
        Me.BFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BFind.Name = "BFind"
        Me.BFind.Size = New System.Drawing.Size(78, 48)
        Me.BFind.Text = "بحث (Ctrl+F)"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 51)
        '
        'BPrnt
        '
        Me.BPrnt.Enabled = False
        Me.BPrnt.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BPrnt.Image = Global.ZenmeRix.My.Resources.Resources.Reports___9_
        Me.BPrnt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.Size = New System.Drawing.Size(113, 48)
        Me.BPrnt.Text = "طباعة (Ctrl+P)"
        '
        'BExt
        '
        Me.BExt.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExt.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BExt.Image = Global.ZenmeRix.My.Resources.Resources.close_button_24px
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(93, 48)
        Me.BExt.Text = "اغلاق (Esc)"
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
        'BReport
        '
        Me.BReport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RB_Mstagry, Me.RB_Mosafat})
        Me.BReport.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BReport.Image = Global.ZenmeRix.My.Resources.Resources.Files_Restore
        Me.BReport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BReport.Name = "BReport"
        Me.BReport.Size = New System.Drawing.Size(85, 48)
        Me.BReport.Text = "تقارير"
        '
        'RB_Mstagry
        '
        Me.RB_Mstagry.Name = "RB_Mstagry"
        Me.RB_Mstagry.Size = New System.Drawing.Size(197, 24)
        Me.RB_Mstagry.Text = "تقرير مستأجريين"
        '
        'RB_Mosafat
        '
        Me.RB_Mosafat.Name = "RB_Mosafat"
        Me.RB_Mosafat.Size = New System.Drawing.Size(197, 24)
        Me.RB_Mosafat.Text = "تقرير {المؤجر-مستأجر-عقار-بنود-سلوم}"
        '
        'Add_New
        '
        Me.Add_New.AutoSize = False
        Me.Add_New.Enabled = False
        Me.Add_New.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Add_New.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Add_New.Name = "Add_New"
        Me.Add_New.Size = New System.Drawing.Size(100, 22)
        '
        'Tnql
        '
        Me.Tnql.AddNewItem = Nothing
        Me.Tnql.BackColor = System.Drawing.Color.AliceBlue
        Me.Tnql.BindingSource = Me.AradyBindingSource
        Me.Tnql.CountItem = Me.ToolStripLabel1
        Me.Tnql.CountItemFormat = "من أصل {0}"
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
        Me.Tnql.Size = New System.Drawing.Size(1024, 25)
        Me.Tnql.TabIndex = 16
        Me.Tnql.Text = "BindingNavigator1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripLabel1.Text = "من أصل "
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripLabel1.ToolTipText = "عدد الكل"
        '
        'MovFrst
        '
        Me.MovFrst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovFrst.Image = Global.ZenmeRix.My.Resources.Resources.move_FIRST
        Me.MovFrst.Name = "MovFrst"
        Me.MovFrst.RightToLeftAutoMirrorImage = True
        Me.MovFrst.Size = New System.Drawing.Size(23, 22)
        Me.MovFrst.Text = "نقل الي أول<"
        '
        'Movprv
        '
        Me.Movprv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Movprv.Image = Global.ZenmeRix.My.Resources.Resources.move_Previous
        Me.Movprv.Name = "Movprv"
        Me.Movprv.RightToLeftAutoMirrorImage = True
        Me.Movprv.Size = New System.Drawing.Size(23, 22)
        Me.Movprv.Text = "نقل الي سابق<"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "الموضع"
        Me.ToolStripTextBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(114, 25)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolStripTextBox1.ToolTipText = "الموضع"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'MovNxt
        '
        Me.MovNxt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovNxt.Image = Global.ZenmeRix.My.Resources.Resources.move_Next
        Me.MovNxt.Name = "MovNxt"
        Me.MovNxt.RightToLeftAutoMirrorImage = True
        Me.MovNxt.Size = New System.Drawing.Size(23, 22)
        Me.MovNxt.Text = "نقل الي تالى>"
        '
        'MovLast
        '
        Me.MovLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovLast.Image = Global.ZenmeRix.My.Resources.Resources.move_LAST
        Me.MovLast.Name = "MovLast"
        Me.MovLast.RightToLeftAutoMirrorImage = True
        Me.MovLast.Size = New System.Drawing.Size(23, 22)
        Me.MovLast.Text = "نقل الي أخر>"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(84, 22)
        Me.ToolStripLabel2.Text = "عدد الصفوف"
        '
        'TSDViowRow
        '
        Me.TSDViowRow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSDViowRow.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMAll, Me.TSM1000, Me.TSM500, Me.TSM100, Me.TSM50, Me.TSM25, Me.TSM10, Me.TSM5, Me.TSM1})
        Me.TSDViowRow.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TSDViowRow.Image = CType(resources.GetObject("TSDViowRow.Image"), System.Drawing.Image)
        Me.TSDViowRow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSDViowRow.Name = "TSDViowRow"
        Me.TSDViowRow.Size = New System.Drawing.Size(99, 22)
        Me.TSDViowRow.Text = "عدد الكل"
        Me.TSDViowRow.ToolTipText = "عدد الكل"
        '
        'TSMAll
        '
        Me.TSMAll.Name = "TSMAll"
        Me.TSMAll.Size = New System.Drawing.Size(161, 22)
        Me.TSMAll.Text = "عدد الكل"
        '
        'TSM1000
        '
        Me.TSM1000.Name = "TSM1000"
        Me.TSM1000.Size = New System.Drawing.Size(161, 22)
        Me.TSM1000.Text = "عدد 1000 صف"
        '
        'TSM500
        '
        Me.TSM500.Name = "TSM500"
        Me.TSM500.Size = New System.Drawing.Size(161, 22)
        Me.TSM500.Text = "عدد 500 صف"
        '
        'TSM100
        '
        Me.TSM100.Name = "TSM100"
        Me.TSM100.Size = New System.Drawing.Size(161, 22)
        Me.TSM100.Text = "عدد 100 صف"
        '
        'TSM50
        '
        Me.TSM50.Name = "TSM50"
        Me.TSM50.Size = New System.Drawing.Size(161, 22)
        Me.TSM50.Text = "عدد 50 صف"
        '
        'TSM25
        '
        Me.TSM25.Name = "TSM25"
        Me.TSM25.Size = New System.Drawing.Size(161, 22)
        Me.TSM25.Text = "عدد 25 صف"
        '
        'TSM10
        '
        Me.TSM10.Name = "TSM10"
        Me.TSM10.Size = New System.Drawing.Size(161, 22)
        Me.TSM10.Text = "عدد 10 صفوف"
        '
        'TSM5
        '
        Me.TSM5.Name = "TSM5"
        Me.TSM5.Size = New System.Drawing.Size(161, 22)
        Me.TSM5.Text = "عدد 5 صفوف"
        '
        'TSM1
        '
        Me.TSM1.Name = "TSM1"
        Me.TSM1.Size = New System.Drawing.Size(161, 22)
        Me.TSM1.Text = "عدد صف واحد فقط"
        '
        'ViowRowLbl
        '
        Me.ViowRowLbl.ForeColor = System.Drawing.Color.RoyalBlue
        Me.ViowRowLbl.Name = "ViowRowLbl"
        Me.ViowRowLbl.Size = New System.Drawing.Size(16, 22)
        Me.ViowRowLbl.Text = "0"
        '
        'RkhstBnaCB
        '
        Me.RkhstBnaCB.BackColor = System.Drawing.SystemColors.Window
        Me.RkhstBnaCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AradyBindingSource, "HojratStra", True))
        Me.RkhstBnaCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RkhstBnaCB.FormattingEnabled = True
        Me.RkhstBnaCB.Items.AddRange(New Object() {"سكن", "سكن - محل", "ورشة", "سكن تجاري", "تجاري", "عمارة"})
        Me.RkhstBnaCB.Location = New System.Drawing.Point(403, 172)
        Me.RkhstBnaCB.MaxLength = 15
        Me.RkhstBnaCB.Name = "RkhstBnaCB"
        Me.RkhstBnaCB.Size = New System.Drawing.Size(134, 26)
        Me.RkhstBnaCB.TabIndex = 24
        '
        'MrafqeOkhraTx
        '
        Me.MrafqeOkhraTx.BackColor = System.Drawing.Color.White
        Me.MrafqeOkhraTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AradyBindingSource, "Mro_O_Tx", True))
        Me.MrafqeOkhraTx.Location = New System.Drawing.Point(90, 250)
        Me.MrafqeOkhraTx.MaxLength = 255
        Me.MrafqeOkhraTx.Multiline = True
        Me.MrafqeOkhraTx.Name = "MrafqeOkhraTx"
        Me.MrafqeOkhraTx.ReadOnly = True
        Me.MrafqeOkhraTx.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.MrafqeOkhraTx.Size = New System.Drawing.Size(538, 36)
        Me.MrafqeOkhraTx.TabIndex = 2
        '
        'AsfltCB
        '
        Me.AsfltCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AsfltCB.AutoSize = True
        Me.AsfltCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.AradyBindingSource, "Aslfl", True))
        Me.AsfltCB.ForeColor = System.Drawing.Color.Blue
        Me.AsfltCB.Location = New System.Drawing.Point(223, 42)
        Me.AsfltCB.Name = "AsfltCB"
        Me.AsfltCB.Size = New System.Drawing.Size(83, 23)
        Me.AsfltCB.TabIndex = 3
        Me.AsfltCB.Text = "غير صالح"
        Me.AsfltCB.UseVisualStyleBackColor = True
        '
        'TasrifCB
        '
        Me.TasrifCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TasrifCB.AutoSize = True
        Me.TasrifCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.AradyBindingSource, "Tsrf", True))
        Me.TasrifCB.ForeColor = System.Drawing.Color.Blue
        Me.TasrifCB.Location = New System.Drawing.Point(223, 8)
        Me.TasrifCB.Name = "TasrifCB"
        Me.TasrifCB.Size = New System.Drawing.Size(83, 23)
        Me.TasrifCB.TabIndex = 1
        Me.TasrifCB.Text = "غير صالح"
        Me.TasrifCB.UseVisualStyleBackColor = True
        '
        'KhrabaCB
        '
        Me.KhrabaCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KhrabaCB.AutoSize = True
        Me.KhrabaCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.AradyBindingSource, "Khraba", True))
        Me.KhrabaCB.ForeColor = System.Drawing.Color.Blue
        Me.KhrabaCB.Location = New System.Drawing.Point(223, 74)
        Me.KhrabaCB.Name = "KhrabaCB"
        Me.KhrabaCB.Size = New System.Drawing.Size(83, 23)
        Me.KhrabaCB.TabIndex = 5
        Me.KhrabaCB.Text = "غير صالح"
        Me.KhrabaCB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.KhrabaCB.UseVisualStyleBackColor = True
        '
        'MaaCB
        '
        Me.MaaCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MaaCB.AutoSize = True
        Me.MaaCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.AradyBindingSource, "Maa", True))
        Me.MaaCB.ForeColor = System.Drawing.Color.Blue
        Me.MaaCB.Location = New System.Drawing.Point(223, 108)
        Me.MaaCB.Name = "MaaCB"
        Me.MaaCB.Size = New System.Drawing.Size(83, 23)
        Me.MaaCB.TabIndex = 7
        Me.MaaCB.Text = "غير صالح"
        Me.MaaCB.UseVisualStyleBackColor = True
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
        'AqarGhrdTX
        '
        Me.AqarGhrdTX.BackColor = System.Drawing.Color.White
        Me.AqarGhrdTX.Location = New System.Drawing.Point(740, 220)
        Me.AqarGhrdTX.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AqarGhrdTX.Name = "AqarGhrdTX"
        Me.AqarGhrdTX.ReadOnly = True
        Me.AqarGhrdTX.Size = New System.Drawing.Size(275, 26)
        Me.AqarGhrdTX.TabIndex = 5
        '
        'BLoction1
        '
        Me.BLoction1.BackColor = System.Drawing.Color.AliceBlue
        Me.BLoction1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BLoction1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BLoction1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BLoction1.Image = Global.ZenmeRix.My.Resources.Resources.openLink
        Me.BLoction1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BLoction1.Location = New System.Drawing.Point(987, 252)
        Me.BLoction1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.BLoction1.Name = "BLoction1"
        Me.BLoction1.Size = New System.Drawing.Size(28, 28)
        Me.BLoction1.TabIndex = 8
        Me.BLoction1.UseVisualStyleBackColor = False
        '
        'BLoction
        '
        Me.BLoction.BackColor = System.Drawing.Color.AliceBlue
        Me.BLoction.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BLoction.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BLoction.ForeColor = System.Drawing.Color.RoyalBlue
        Me.BLoction.Image = Global.ZenmeRix.My.Resources.Resources.Ok
        Me.BLoction.Location = New System.Drawing.Point(960, 252)
        Me.BLoction.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.BLoction.Name = "BLoction"
        Me.BLoction.Size = New System.Drawing.Size(28, 28)
        Me.BLoction.TabIndex = 7
        Me.BLoction.UseVisualStyleBackColor = False
        '
        'LoctionTx
        '
        Me.LoctionTx.BackColor = System.Drawing.Color.White
        Me.LoctionTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AradyBindingSource, "MapTx", True))
        Me.LoctionTx.Location = New System.Drawing.Point(740, 253)
        Me.LoctionTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.LoctionTx.Name = "LoctionTx"
        Me.LoctionTx.ReadOnly = True
        Me.LoctionTx.Size = New System.Drawing.Size(219, 26)
        Me.LoctionTx.TabIndex = 6
        '
        'NotsTx
        '
        Me.NotsTx.BackColor = System.Drawing.Color.White
        Me.NotsTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AradyBindingSource, "Notes", True))
        Me.NotsTx.Location = New System.Drawing.Point(633, 291)
        Me.NotsTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.NotsTx.Multiline = True
        Me.NotsTx.Name = "NotsTx"
        Me.NotsTx.ReadOnly = True
        Me.NotsTx.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotsTx.Size = New System.Drawing.Size(382, 104)
        Me.NotsTx.TabIndex = 9
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(GNLabel)
        Me.Panel2.Controls.Add(NenbronaTAddLabel)
        Me.Panel2.Controls.Add(BNameTLabel)
        Me.Panel2.Controls.Add(Me.MaaCB)
        Me.Panel2.Controls.Add(Me.AsfltCB)
        Me.Panel2.Controls.Add(Me.KhrabaCB)
        Me.Panel2.Controls.Add(Me.MesahTx)
        Me.Panel2.Controls.Add(Me.TasrifCB)
        Me.Panel2.Controls.Add(Me.GrbTolTx)
        Me.Panel2.Controls.Add(MrafqeOkhraLabel)
        Me.Panel2.Controls.Add(Me.ShmalTolTx)
        Me.Panel2.Controls.Add(Me.ShrqTolTx)
        Me.Panel2.Controls.Add(Me.GnobTolTx)
        Me.Panel2.Controls.Add(SomPricTxLabel)
        Me.Panel2.Controls.Add(EgarPricTxLabel)
        Me.Panel2.Controls.Add(VatTaxTxLabel)
        Me.Panel2.Controls.Add(ShmalTolLb)
        Me.Panel2.Controls.Add(ShrqTolLb)
        Me.Panel2.Location = New System.Drawing.Point(633, 37)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(383, 176)
        Me.Panel2.TabIndex = 4
        '
        'MesahTx
        '
        Me.MesahTx.BackColor = System.Drawing.Color.White
        Me.MesahTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AradyBindingSource, "Msah", True))
        Me.MesahTx.Location = New System.Drawing.Point(7, 136)
        Me.MesahTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.MesahTx.MaxLength = 12
        Me.MesahTx.Name = "MesahTx"
        Me.MesahTx.ReadOnly = True
        Me.MesahTx.Size = New System.Drawing.Size(74, 26)
        Me.MesahTx.TabIndex = 17
        Me.MesahTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GrbTolTx
        '
        Me.GrbTolTx.BackColor = System.Drawing.Color.White
        Me.GrbTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AradyBindingSource, "Aqar_Sartage", True))
        Me.GrbTolTx.Location = New System.Drawing.Point(7, 104)
        Me.GrbTolTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.GrbTolTx.MaxLength = 9
        Me.GrbTolTx.Name = "GrbTolTx"
        Me.GrbTolTx.ReadOnly = True
        Me.GrbTolTx.Size = New System.Drawing.Size(74, 26)
        Me.GrbTolTx.TabIndex = 15
        Me.GrbTolTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShmalTolTx
        '
        Me.ShmalTolTx.BackColor = System.Drawing.Color.White
        Me.ShmalTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AradyBindingSource, "Shmal", True))
        Me.ShmalTolTx.Location = New System.Drawing.Point(7, 7)
        Me.ShmalTolTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.ShmalTolTx.MaxLength = 9
        Me.ShmalTolTx.Name = "ShmalTolTx"
        Me.ShmalTolTx.ReadOnly = True
        Me.ShmalTolTx.Size = New System.Drawing.Size(74, 26)
        Me.ShmalTolTx.TabIndex = 9
        Me.ShmalTolTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShrqTolTx
        '
        Me.ShrqTolTx.BackColor = System.Drawing.Color.White
        Me.ShrqTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AradyBindingSource, "Shrq", True))
        Me.ShrqTolTx.Location = New System.Drawing.Point(7, 72)
        Me.ShrqTolTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.ShrqTolTx.MaxLength = 9
        Me.ShrqTolTx.Name = "ShrqTolTx"
        Me.ShrqTolTx.ReadOnly = True
        Me.ShrqTolTx.Size = New System.Drawing.Size(74, 26)
        Me.ShrqTolTx.TabIndex = 13
        Me.ShrqTolTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GnobTolTx
        '
        Me.GnobTolTx.BackColor = System.Drawing.Color.White
        Me.GnobTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AradyBindingSource, "Gnob", True))
        Me.GnobTolTx.Location = New System.Drawing.Point(7, 39)
        Me.GnobTolTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.GnobTolTx.MaxLength = 9
        Me.GnobTolTx.Name = "GnobTolTx"
        Me.GnobTolTx.ReadOnly = True
        Me.GnobTolTx.Size = New System.Drawing.Size(74, 26)
        Me.GnobTolTx.TabIndex = 11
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
        Me.Panel1.Controls.Add(GnobTolLb)
        Me.Panel1.Controls.Add(Me.MalkNamATx)
        Me.Panel1.Controls.Add(Me.MalkNoTx)
        Me.Panel1.Controls.Add(SlomAaqarLabel)
        Me.Panel1.Controls.Add(MalkNamATxLabel)
        Me.Panel1.Controls.Add(MalkNoTxLabel)
        Me.Panel1.Controls.Add(DatTxLabel)
        Me.Panel1.Controls.Add(SakNoLabel)
        Me.Panel1.Controls.Add(Me.MalkBros)
        Me.Panel1.Controls.Add(Me.RkhstBnaCB)
        Me.Panel1.Controls.Add(SakNoLabel2)
        Me.Panel1.Controls.Add(Me.MalkNew)
        Me.Panel1.Controls.Add(BlDLabel)
        Me.Panel1.Controls.Add(Me.SakNoTx)
        Me.Panel1.Controls.Add(KsmLabel)
        Me.Panel1.Controls.Add(Me.DatDP)
        Me.Panel1.Controls.Add(CityStrLabel)
        Me.Panel1.Controls.Add(Me.WaghhCB)
        Me.Panel1.Controls.Add(_CityStrLabel)
        Me.Panel1.Location = New System.Drawing.Point(7, 37)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(621, 206)
        Me.Panel1.TabIndex = 1
        '
        'AqarNoTx
        '
        Me.AqarNoTx.BackColor = System.Drawing.Color.White
        Me.AqarNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AradyBindingSource, "AqarNoS", True))
        Me.AqarNoTx.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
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
        Me.AqarNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AradyBindingSource, "AqarName", True))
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
        Me.AdresATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AradyBindingSource, "AqarAddTafsel", True))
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
        Me.DatTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AradyBindingSource, "DatTx", True))
        Me.DatTx.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DatTx.Location = New System.Drawing.Point(238, 144)
        Me.DatTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.DatTx.Name = "DatTx"
        Me.DatTx.ReadOnly = True
        Me.DatTx.Size = New System.Drawing.Size(105, 17)
        Me.DatTx.TabIndex = 19
        '
        'CityCb
        '
        Me.CityCb.BackColor = System.Drawing.SystemColors.Window
        Me.CityCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.AradyBindingSource, "City", True))
        Me.CityCb.DataSource = Me.CityBindingSource
        Me.CityCb.DisplayMember = "City_Str"
        Me.CityCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CityCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CityCb.FormattingEnabled = True
        Me.CityCb.Location = New System.Drawing.Point(405, 105)
        Me.CityCb.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.CityCb.Name = "CityCb"
        Me.CityCb.Size = New System.Drawing.Size(130, 26)
        Me.CityCb.TabIndex = 13
        Me.CityCb.ValueMember = "City"
        '
        'CountryCb
        '
        Me.CountryCb.BackColor = System.Drawing.SystemColors.Window
        Me.CountryCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.AradyBindingSource, "Country", True))
        Me.CountryCb.DataSource = Me.CountryBindingSource
        Me.CountryCb.DisplayMember = "City_Str"
        Me.CountryCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CountryCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CountryCb.FormattingEnabled = True
        Me.CountryCb.Location = New System.Drawing.Point(405, 74)
        Me.CountryCb.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.CountryCb.Name = "CountryCb"
        Me.CountryCb.Size = New System.Drawing.Size(130, 26)
        Me.CountryCb.TabIndex = 11
        Me.CountryCb.ValueMember = "City"
        '
        'MalkNamATx
        '
        Me.MalkNamATx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MalkNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AradyBindingSource, "MlkName_NS", True))
        Me.MalkNamATx.Location = New System.Drawing.Point(61, 42)
        Me.MalkNamATx.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.MalkNamATx.Name = "MalkNamATx"
        Me.MalkNamATx.Size = New System.Drawing.Size(283, 29)
        Me.MalkNamATx.TabIndex = 7
        '
        'MalkNoTx
        '
        Me.MalkNoTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MalkNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AradyBindingSource, "MlkNoN", True))
        Me.MalkNoTx.Location = New System.Drawing.Point(424, 42)
        Me.MalkNoTx.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.MalkNoTx.Name = "MalkNoTx"
        Me.MalkNoTx.Size = New System.Drawing.Size(111, 29)
        Me.MalkNoTx.TabIndex = 5
        Me.MalkNoTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MalkBros
        '
        Me.MalkBros.BackColor = System.Drawing.Color.AliceBlue
        Me.MalkBros.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MalkBros.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MalkBros.ForeColor = System.Drawing.Color.RoyalBlue
        Me.MalkBros.Image = Global.ZenmeRix.My.Resources.Resources.Bros
        Me.MalkBros.Location = New System.Drawing.Point(32, 42)
        Me.MalkBros.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.MalkBros.Name = "MalkBros"
        Me.MalkBros.Size = New System.Drawing.Size(29, 30)
        Me.MalkBros.TabIndex = 8
        Me.MalkBros.UseVisualStyleBackColor = False
        '
        'MalkNew
        '
        Me.MalkNew.BackColor = System.Drawing.Color.AliceBlue
        Me.MalkNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MalkNew.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MalkNew.ForeColor = System.Drawing.Color.RoyalBlue
        Me.MalkNew.Location = New System.Drawing.Point(3, 42)
        Me.MalkNew.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.MalkNew.Name = "MalkNew"
        Me.MalkNew.Size = New System.Drawing.Size(29, 30)
        Me.MalkNew.TabIndex = 9
        Me.MalkNew.Text = "🔍"
        Me.MalkNew.UseVisualStyleBackColor = False
        '
        'SakNoTx
        '
        Me.SakNoTx.BackColor = System.Drawing.Color.White
        Me.SakNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AradyBindingSource, "SakNo", True))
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
        Me.DatDP.CustomFormat = "dd'/'MM'/'yyyy"
        Me.DatDP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AradyBindingSource, "SakDate", True))
        Me.DatDP.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatDP.Location = New System.Drawing.Point(198, 140)
        Me.DatDP.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.DatDP.Name = "DatDP"
        Me.DatDP.RightToLeftLayout = True
        Me.DatDP.Size = New System.Drawing.Size(146, 26)
        Me.DatDP.TabIndex = 20
        '
        'WaghhCB
        '
        Me.WaghhCB.BackColor = System.Drawing.SystemColors.Window
        Me.WaghhCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AradyBindingSource, "WaghhdhNo", True))
        Me.WaghhCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WaghhCB.FormattingEnabled = True
        Me.WaghhCB.Items.AddRange(New Object() {"مستأجر", "مالك", "حارس", "غير معطي مبنى للحارس"})
        Me.WaghhCB.Location = New System.Drawing.Point(3, 138)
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
        Me.Panel3.Controls.Add(CntryStrLabel)
        Me.Panel3.Controls.Add(Me.AqarStatCB)
        Me.Panel3.Location = New System.Drawing.Point(7, 291)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(621, 104)
        Me.Panel3.TabIndex = 3
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.VatTaxTx, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(_CntryStrLabel, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.EgarPricTx, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.SomPricTx, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(StateLabel, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TaxEgarLb, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(_StateLabel, 0, 0)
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
        Me.VatTaxTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AradyBindingSource, "VatAqar", True))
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
        Me.EgarPricTx.BackColor = System.Drawing.SystemColors.Window
        Me.EgarPricTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AradyBindingSource, "EgarAqar", True))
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
        Me.SomPricTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AradyBindingSource, "somPriceAqar", True))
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
        Me.TaxEgarLb.BackColor = System.Drawing.SystemColors.Window
        Me.TaxEgarLb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxEgarLb.Location = New System.Drawing.Point(337, 1)
        Me.TaxEgarLb.Margin = New System.Windows.Forms.Padding(1)
        Me.TaxEgarLb.Name = "TaxEgarLb"
        Me.TaxEgarLb.Size = New System.Drawing.Size(121, 33)
        Me.TaxEgarLb.TabIndex = 1
        Me.TaxEgarLb.Text = "ضريبة الإيجار"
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
        Me.AqarStatCB.BackColor = System.Drawing.SystemColors.Window
        Me.AqarStatCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AradyBindingSource, "AqarStat", True))
        Me.AqarStatCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AqarStatCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AqarStatCB.FormattingEnabled = True
        Me.AqarStatCB.Items.AddRange(New Object() {"تحت العرض", "تم التأجير", "تحت الصيانة"})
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
        Me.MalkIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AradyBindingSource, "MlkNo", True))
        Me.MalkIDTx.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.MalkIDTx.Location = New System.Drawing.Point(1, 1)
        Me.MalkIDTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.MalkIDTx.Name = "MalkIDTx"
        Me.MalkIDTx.Size = New System.Drawing.Size(6, 10)
        Me.MalkIDTx.TabIndex = 106
        '
        'AqarIDTx
        '
        Me.AqarIDTx.BackColor = System.Drawing.Color.White
        Me.AqarIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AqarIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AradyBindingSource, "AqarNo", True))
        Me.AqarIDTx.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.AqarIDTx.Location = New System.Drawing.Point(1, 1)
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
        Me.AkdNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AradyBindingSource, "ContractNo", True))
        Me.AkdNoTx.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.AkdNoTx.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.AkdNoTx.Location = New System.Drawing.Point(823, 3)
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
        Me.AqdEgar.BackColor = System.Drawing.Color.AliceBlue
        Me.AqdEgar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AqdEgar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AqdEgar.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AqdEgar.ForeColor = System.Drawing.Color.RoyalBlue
        Me.AqdEgar.Location = New System.Drawing.Point(888, 1)
        Me.AqdEgar.Margin = New System.Windows.Forms.Padding(5, 1, 1, 1)
        Me.AqdEgar.Name = "AqdEgar"
        Me.AqdEgar.Size = New System.Drawing.Size(131, 31)
        Me.AqdEgar.TabIndex = 0
        Me.AqdEgar.Text = "آخر العقود ايجار"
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
        Me.RaqmTx.Text = "رقم :"
        Me.RaqmTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MoagrahCB
        '
        Me.MoagrahCB.BackColor = System.Drawing.Color.LightCoral
        Me.MoagrahCB.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MoagrahCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.AradyBindingSource, "AqarLock", True))
        Me.MoagrahCB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MoagrahCB.Enabled = False
        Me.MoagrahCB.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.MoagrahCB.ForeColor = System.Drawing.Color.Red
        Me.MoagrahCB.Location = New System.Drawing.Point(3, 3)
        Me.MoagrahCB.Name = "MoagrahCB"
        Me.MoagrahCB.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.MoagrahCB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MoagrahCB.Size = New System.Drawing.Size(817, 27)
        Me.MoagrahCB.TabIndex = 96
        Me.MoagrahCB.Text = "غير معاقر"
        Me.MoagrahCB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MoagrahCB.UseVisualStyleBackColor = True
        '
        'Arady
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1024, 476)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(TaxEgarLabel)
        Me.Controls.Add(Me.AqarGhrdTX)
        Me.Controls.Add(Me.BLoction1)
        Me.Controls.Add(Me.BLoction)
        Me.Controls.Add(Me.LoctionTx)
        Me.Controls.Add(EgarNoTaxLabel)
        Me.Controls.Add(Me.NotsTx)
        Me.Controls.Add(GrbTolLb)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.MalkIDTx)
        Me.Controls.Add(Me.AqarIDTx)
        Me.Controls.Add(BlTNLabel)
        Me.Controls.Add(Me.Tol_Btn)
        Me.Controls.Add(Me.MrafqeOkhraTx)
        Me.Controls.Add(Me.Tnql)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Arady"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "بيانات العقار"
        CType(Me.Tol_Btn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tol_Btn.ResumeLayout(False)
        Me.Tol_Btn.PerformLayout()
        CType(Me.AradyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tnql.ResumeLayout(False)
        Me.Tnql.PerformLayout()
        CType(Me.CityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
