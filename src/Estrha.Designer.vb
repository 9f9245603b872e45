Partial Class Estrha
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Estrha))
        Dim Label5 As System.Windows.Forms.Label
        Dim LabeltNomAdd As System.Windows.Forms.Label
        Dim LabelMla3EqarTyp As System.Windows.Forms.Label
        Dim LabelMla3EqarNom As System.Windows.Forms.Label
        Dim AqarnmuberLabel As System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label
        Dim Label38 As System.Windows.Forms.Label
        Dim Label39 As System.Windows.Forms.Label
        Dim Label40 As System.Windows.Forms.Label
        Dim Label41 As System.Windows.Forms.Label
        Dim Label42 As System.Windows.Forms.Label
        Dim Label43 As System.Windows.Forms.Label
        Dim Label44 As System.Windows.Forms.Label
        Dim Label45 As System.Windows.Forms.Label
        Dim Label46 As System.Windows.Forms.Label
        Dim Label47 As System.Windows.Forms.Label
        Dim Label48 As System.Windows.Forms.Label
        Dim Label55 As System.Windows.Forms.Label
        Dim Label56 As System.Windows.Forms.Label
        Dim Label58 As System.Windows.Forms.Label
        Dim Label62 As System.Windows.Forms.Label
        Dim Label63 As System.Windows.Forms.Label
        Dim Label64 As System.Windows.Forms.Label
        Dim Label67 As System.Windows.Forms.Label
        Dim Label69 As System.Windows.Forms.Label
        Dim Label70 As System.Windows.Forms.Label
        Dim Label71 As System.Windows.Forms.Label
        Dim Label72 As System.Windows.Forms.Label
        Dim Label73 As System.Windows.Forms.Label
        Dim Label74 As System.Windows.Forms.Label
        Dim Label75 As System.Windows.Forms.Label
        Dim Label76 As System.Windows.Forms.Label
        Dim EgarPricLbl As System.Windows.Forms.Label
        Dim EgarNoTaxLbl As System.Windows.Forms.Label
        Dim MofawdnamelblLbl As System.Windows.Forms.Label
        Me.Tol_Btn = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.KismAqarTblBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.EstrhaTypCB = New System.Windows.Forms.ComboBox()
        Me.MdakhlAddTx = New System.Windows.Forms.NumericUpDown()
        Me.MatabkhAddTx = New System.Windows.Forms.NumericUpDown()
        Me.DeptmanTx = New System.Windows.Forms.TextBox()
        Me.DeptWmanTx = New System.Windows.Forms.TextBox()
        Me.HadiqaCB = New System.Windows.Forms.CheckBox()
        Me.BrkatSbahaCB = New System.Windows.Forms.CheckBox()
        Me.HamamatAddTx = New System.Windows.Forms.NumericUpDown()
        Me.NomAddTx = New System.Windows.Forms.NumericUpDown()
        Me.TasrehCB = New System.Windows.Forms.CheckBox()
        Me.MlabCB = New System.Windows.Forms.CheckBox()
        Me.BeldBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DwlahBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AqarIDTx = New System.Windows.Forms.TextBox()
        Me.MalkIDTx = New System.Windows.Forms.TextBox()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.MalkTableAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.EstrhatTableAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.HistoryEstrhatTableAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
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
        Me.WaghhCB = New System.Windows.Forms.ComboBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.VatTaxTx = New System.Windows.Forms.TextBox()
        Me.EgarPricTx = New System.Windows.Forms.TextBox()
        Me.SomPricTx = New System.Windows.Forms.TextBox()
        Me.TaxEgarLb = New System.Windows.Forms.Label()
        Me.EgarNoTaxTx = New System.Windows.Forms.TextBox()
        Me.AqarStatCB = New System.Windows.Forms.ComboBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.AkdNoTx = New System.Windows.Forms.LinkLabel()
        Me.AqdEgar = New System.Windows.Forms.Button()
        Me.RaqmTx = New System.Windows.Forms.Label()
        Me.MoagrahCB = New System.Windows.Forms.CheckBox()
        Label5 = New System.Windows.Forms.Label()
        LabeltNomAdd = New System.Windows.Forms.Label()
        LabelMla3EqarTyp = New System.Windows.Forms.Label()
        LabelMla3EqarNom = New System.Windows.Forms.Label()
        AqarnmuberLabel = New System.Windows.Forms.Label()
        Label32 = New System.Windows.Forms.Label()
        Label38 = New System.Windows.Forms.Label()
        Label39 = New System.Windows.Forms.Label()
        Label40 = New System.Windows.Forms.Label()
        Label41 = New System.Windows.Forms.Label()
        Label42 = New System.Windows.Forms.Label()
        Label43 = New System.Windows.Forms.Label()
        Label44 = New System.Windows.Forms.Label()
        Label45 = New System.Windows.Forms.Label()
        Label46 = New System.Windows.Forms.Label()
        Label47 = New System.Windows.Forms.Label()
        Label48 = New System.Windows.Forms.Label()
        Label55 = New System.Windows.Forms.Label()
        Label56 = New System.Windows.Forms.Label()
        Label58 = New System.Windows.Forms.Label()
        Label62 = New System.Windows.Forms.Label()
        Label63 = New System.Windows.Forms.Label()
        Label64 = New System.Windows.Forms.Label()
        Label67 = New System.Windows.Forms.Label()
        Label69 = New System.Windows.Forms.Label()
        Label70 = New System.Windows.Forms.Label()
        Label71 = New System.Windows.Forms.Label()
        Label72 = New System.Windows.Forms.Label()
        Label73 = New System.Windows.Forms.Label()
        Label74 = New System.Windows.Forms.Label()
        Label75 = New System.Windows.Forms.Label()
        Label76 = New System.Windows.Forms.Label()
        EgarPricLbl = New System.Windows.Forms.Label()
        EgarNoTaxLbl = New System.Windows.Forms.Label()
        MofawdnamelblLbl = New System.Windows.Forms.Label()
        CType(Me.Tol_Btn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tol_Btn.SuspendLayout()
        CType(Me.KismAqarTblBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AqarElecDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tnql.SuspendLayout()
        CType(Me.MdakhlAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MatabkhAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HamamatAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NomAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BeldBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DwlahBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(291, 8)
        Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(74, 19)
        Label5.TabIndex = 0
        Label5.Text = "المكتـــــــب"
        '
        'LabeltNomAdd
        '
        LabeltNomAdd.AutoSize = True
        LabeltNomAdd.Location = New System.Drawing.Point(291, 62)
        LabeltNomAdd.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        LabeltNomAdd.Name = "LabeltNomAdd"
        LabeltNomAdd.Size = New System.Drawing.Size(91, 19)
        LabeltNomAdd.TabIndex = 4
        LabeltNomAdd.Text = "عنوان المالك"
        '
        'LabelMla3EqarTyp
        '
        LabelMla3EqarTyp.AutoSize = True
        LabelMla3EqarTyp.Location = New System.Drawing.Point(306, 113)
        LabelMla3EqarTyp.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        LabelMla3EqarTyp.Name = "LabelMla3EqarTyp"
        LabelMla3EqarTyp.Size = New System.Drawing.Size(54, 19)
        LabelMla3EqarTyp.TabIndex = 8
        LabelMla3EqarTyp.Text = "النوع"
        '
        'LabelMla3EqarNom
        '
        LabelMla3EqarNom.AutoSize = True
        LabelMla3EqarNom.Location = New System.Drawing.Point(306, 132)
        LabelMla3EqarNom.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        LabelMla3EqarNom.Name = "LabelMla3EqarNom"
        LabelMla3EqarNom.Size = New System.Drawing.Size(58, 19)
        LabelMla3EqarNom.TabIndex = 10
        LabelMla3EqarNom.Text = "المعلم"
        '
        'AqarnmuberLabel
        '
        AqarnmuberLabel.AutoSize = True
        AqarnmuberLabel.Location = New System.Drawing.Point(97, 148)
        AqarnmuberLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        AqarnmuberLabel.Name = "AqarnmuberLabel"
        AqarnmuberLabel.Size = New System.Drawing.Size(78, 19)
        AqarnmuberLabel.TabIndex = 24
        AqarnmuberLabel.Text = "الدور الى :"
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Location = New System.Drawing.Point(308, 151)
        Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(49, 19)
        Label32.TabIndex = 12
        Label32.Text = "دورية"
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Label38.ForeColor = System.Drawing.Color.Blue
        Label38.Location = New System.Drawing.Point(11, 234)
        Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(123, 15)
        Label38.TabIndex = 77
        Label38.Text = "المستأجر الحالي"
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Label39.ForeColor = System.Drawing.Color.Blue
        Label39.Location = New System.Drawing.Point(346, 235)
        Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(126, 15)
        Label39.TabIndex = 79
        Label39.Text = "تعليمات خاصة للعقار"
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.Location = New System.Drawing.Point(293, 32)
        Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(83, 19)
        Label40.TabIndex = 2
        Label40.Text = "موقع العقار"
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.Location = New System.Drawing.Point(291, 90)
        Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(86, 19)
        Label41.TabIndex = 6
        Label41.Text = "تليفون المالك"
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.Location = New System.Drawing.Point(530, 172)
        Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(91, 19)
        Label42.TabIndex = 84
        Label42.Text = "النشاط العقار"
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.Location = New System.Drawing.Point(630, 225)
        Label43.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(109, 19)
        Label43.TabIndex = 101
        Label43.Text = "تعليمات المستاجر"
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Label44.ForeColor = System.Drawing.Color.Blue
        Label44.Location = New System.Drawing.Point(639, 283)
        Label44.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(55, 15)
        Label44.TabIndex = 103
        Label44.Text = "ملاحظات"
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Location = New System.Drawing.Point(630, 258)
        Label45.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(109, 19)
        Label45.TabIndex = 102
        Label45.Text = "تعليمات الفروع"
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.Location = New System.Drawing.Point(86, 118)
        Label46.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(100, 19)
        Label46.TabIndex = 22
        Label46.Text = "تاريخ الاستلام"
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.Location = New System.Drawing.Point(84, 6)
        Label47.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(86, 19)
        Label47.TabIndex = 14
        Label47.Text = "اسم المالك"
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.Location = New System.Drawing.Point(86, 86)
        Label48.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(73, 19)
        Label48.TabIndex = 20
        Label48.Text = "رقم النقال"
        '
        'Label55
        '
        Label55.AutoSize = True
        Label55.Location = New System.Drawing.Point(84, 35)
        Label55.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(82, 19)
        Label55.TabIndex = 16
        Label55.Text = "رقم المالك"
        '
        'Label56
        '
        Label56.AutoSize = True
        Label56.Location = New System.Drawing.Point(84, 61)
        Label56.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(81, 19)
        Label56.TabIndex = 18
        Label56.Text = "العنوان 2"
        '
        'Label58
        '
        Label58.AutoSize = True
        Label58.Location = New System.Drawing.Point(531, 12)
        Label58.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(73, 19)
        Label58.TabIndex = 0
        Label58.Text = "رقم العقار"
        '
        'Label62
        '
        Label62.AutoSize = True
        Label62.Location = New System.Drawing.Point(531, 108)
        Label62.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(55, 19)
        Label62.TabIndex = 14
        Label62.Text = "العقار :"
        '
        'Label63
        '
        Label63.AutoSize = True
        Label63.Location = New System.Drawing.Point(531, 78)
        Label63.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(49, 19)
        Label63.TabIndex = 10
        Label63.Text = "المدينة"
        '
        'Label64
        '
        Label64.AutoSize = True
        Label64.Location = New System.Drawing.Point(341, 12)
        Label64.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(75, 19)
        Label64.TabIndex = 2
        Label64.Text = "اسم العقار"
        '
        'Label67
        '
        Label67.AutoSize = True
        Label67.Location = New System.Drawing.Point(531, 45)
        Label67.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label67.Name = "Label67"
        Label67.Size = New System.Drawing.Size(76, 19)
        Label67.TabIndex = 4
        Label67.Text = "عنوان العقار"
        '
        'Label69
        '
        Label69.AutoSize = True
        Label69.Location = New System.Drawing.Point(342, 46)
        Label69.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label69.Name = "Label69"
        Label69.Size = New System.Drawing.Size(78, 19)
        Label69.TabIndex = 6
        Label69.Text = "تاريخ العقد"
        '
        'Label70
        '
        Label70.AutoSize = True
        Label70.Location = New System.Drawing.Point(342, 78)
        Label70.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(55, 19)
        Label70.TabIndex = 12
        Label70.Text = "رقم الصك"
        '
        'Label71
        '
        Label71.AutoSize = True
        Label71.Location = New System.Drawing.Point(347, 144)
        Label71.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(46, 19)
        Label71.TabIndex = 18
        Label71.Text = "العمر :"
        '
        'Label72
        '
        Label72.AutoSize = True
        Label72.Location = New System.Drawing.Point(533, 143)
        Label72.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label72.Name = "Label72"
        Label72.Size = New System.Drawing.Size(70, 19)
        Label72.TabIndex = 16
        Label72.Text = "حالة العقار"
        '
        'Label73
        '
        Label73.AutoSize = True
        Label73.Location = New System.Drawing.Point(103, 142)
        Label73.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label73.Name = "Label73"
        Label73.Size = New System.Drawing.Size(71, 19)
        Label73.TabIndex = 21
        Label73.Text = "تاريخ الفتح"
        '
        'Label74
        '
        Label74.AutoSize = True
        Label74.Location = New System.Drawing.Point(98, 173)
        Label74.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label74.Name = "Label74"
        Label74.Size = New System.Drawing.Size(89, 19)
        Label74.TabIndex = 23
        Label74.Text = "حالة الاتفاق"
        '
        'Label75
        '
        Label75.AutoSize = True
        Label75.Location = New System.Drawing.Point(346, 175)
        Label75.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label75.Name = "Label75"
        Label75.Size = New System.Drawing.Size(60, 19)
        Label75.TabIndex = 25
        Label75.Text = "المذكرة"
        '
        'Label76
        '
        Label76.AutoSize = True
        Label76.Dock = System.Windows.Forms.DockStyle.Fill
        Label76.Location = New System.Drawing.Point(5, 0)
        Label76.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label76.Name = "Label76"
        Label76.Size = New System.Drawing.Size(153, 35)
        Label76.TabIndex = 3
        Label76.Text = "قيمة الإيجار الشاملة IBAN"
        Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EgarPricLbl
        '
        EgarPricLbl.AutoSize = True
        EgarPricLbl.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EgarPricLbl.Dock = System.Windows.Forms.DockStyle.Fill
        EgarPricLbl.Font = New System.Drawing.Font("Calibri", 10.0!)
        EgarPricLbl.Location = New System.Drawing.Point(164, 1)
        EgarPricLbl.Margin = New System.Windows.Forms.Padding(1)
        EgarPricLbl.Name = "EgarPricLbl"
        EgarPricLbl.Size = New System.Drawing.Size(171, 33)
        EgarPricLbl.TabIndex = 2
        EgarPricLbl.Text = "إجمالي اليوم"
        EgarPricLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EgarNoTaxLbl
        '
        EgarNoTaxLbl.AutoSize = True
        EgarNoTaxLbl.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        EgarNoTaxLbl.Dock = System.Windows.Forms.DockStyle.Fill
        EgarNoTaxLbl.Location = New System.Drawing.Point(460, 1)
        EgarNoTaxLbl.Margin = New System.Windows.Forms.Padding(1)
        EgarNoTaxLbl.Name = "EgarNoTaxLbl"
        EgarNoTaxLbl.Size = New System.Drawing.Size(158, 33)
        EgarNoTaxLbl.TabIndex = 0
        EgarNoTaxLbl.Text = "الإجمالي"
        EgarNoTaxLbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MofawdnamelblLbl
        '
        MofawdnamelblLbl.AutoSize = True
        MofawdnamelblLbl.Location = New System.Drawing.Point(521, 7)
        MofawdnamelblLbl.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        MofawdnamelblLbl.Name = "MofawdnamelblLbl"
        MofawdnamelblLbl.Size = New System.Drawing.Size(74, 19)
        MofawdnamelblLbl.TabIndex = 0
        MofawdnamelblLbl.Text = "العنوان 1"
        '
        'Tol_Btn
        '
        Me.Tol_Btn.AddNewItem = Nothing
        Me.Tol_Btn.AutoSize = False
        Me.Tol_Btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(4, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.Tol_Btn.BindingSource = Me.KismAqarTblBindingSource
        Me.Tol_Btn.CountItem = Nothing
        Me.Tol_Btn.DeleteItem = Nothing
        Me.Tol_Btn.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tol_Btn.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold)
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
        Me.Tol_Btn.Size = New System.Drawing.Size(1024, 52)
        Me.Tol_Btn.TabIndex = 38
        Me.Tol_Btn.TabStop = True
        Me.Tol_Btn.Text = "BindingNavigator1"
        '
        'KismAqarTblBindingSource
        '
        Me.KismAqarTblBindingSource.DataMember = "Estrha"
        Me.KismAqarTblBindingSource.DataSource = Me.AqarElecDataSet
        '
        'AqarElecDataSet
        '
        Me.AqarElecDataSet.DataSetName = "AqarElecDataSet"
        Me.AqarElecDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BNew
        '
        Me.BNew.Enabled = False
        Me.BNew.ForeColor = System.Drawing.Color.White
        Me.BNew.Image = CType(resources.GetObject("BNew.Image"), System.Drawing.Image)
        Me.BNew.Name = "BNew"
        Me.BNew.RightToLeftAutoMirrorImage = True
        Me.BNew.Size = New System.Drawing.Size(84, 49)
        Me.BNew.Text = "جديد (&A)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 52)
        '
        'BSav
        '
        Me.BSav.Enabled = False
        Me.BSav.ForeColor = System.Drawing.Color.White
        Me.BSav.Image = CType(resources.GetObject("BSav.Image"), System.Drawing.Image)
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(82, 49)
        Me.BSav.Text = "حفظ (&V)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 52)
        '
        'BEdt
        '
        Me.BEdt.Enabled = False
        Me.BEdt.ForeColor = System.Drawing.Color.White
        Me.BEdt.Image = CType(resources.GetObject("BEdt.Image"), System.Drawing.Image)
        Me.BEdt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(91, 49)
        Me.BEdt.Text = "تعديل (&E)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 52)
        '
        'BDelt
        '
        Me.BDelt.Enabled = False
        Me.BDelt.ForeColor = System.Drawing.Color.White
        Me.BDelt.Image = CType(resources.GetObject("BDelt.Image"), System.Drawing.Image)
        Me.BDelt.Name = "BDelt"
        Me.BDelt.RightToLeftAutoMirrorImage = True
        Me.BDelt.Size = New System.Drawing.Size(85, 49)
        Me.BDelt.Text = "حذف (&D)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 52)
        '
        'BFind
        '
        Me.BFind.Enabled = False
        Me.BFind.ForeColor = System.Drawing.Color.White
        Me.BFind.Image = CType(resources.GetObject("BFind.Image"), System.Drawing.Image)
        Me.BFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BFind.Name = "BFind"
        Me.BFind.Size = New System.Drawing.Size(78, 49)
        Me.BFind.Text = "بحث (F)"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 52)
        '
        'BPrnt
        '
        Me.BPrnt.Enabled = False
        Me.BPrnt.ForeColor = System.Drawing.Color.White
        Me.BPrnt.Image = CType(resources.GetObject("BPrnt.Image"), System.Drawing.Image)
        Me.BPrnt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.Size = New System.Drawing.Size(113, 49)
        Me.BPrnt.Text = "طباعة (&P)"
        '
        'BExt
        '
        Me.BExt.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExt.ForeColor = System.Drawing.Color.White
        Me.BExt.Image = CType(resources.GetObject("BExt.Image"), System.Drawing.Image)
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(93, 49)
        Me.BExt.Text = "أنهاء (&X)"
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
        Me.BReport.ForeColor = System.Drawing.Color.White
        Me.BReport.Image = My.Resources.Resources.icons8_print_50
        Me.BReport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BReport.Name = "BReport"
        Me.BReport.Size = New System.Drawing.Size(85, 49)
        Me.BReport.Text = "تقارير"
        '
        'RB_Mstagry
        '
        Me.RB_Mstagry.Name = "RB_Mstagry"
        Me.RB_Mstagry.Size = New System.Drawing.Size(214, 24)
        Me.RB_Mstagry.Text = "مستأجري ال ك (الجدد)"
        '
        'RB_Mosafat
        '
        Me.RB_Mosafat.Name = "RB_Mosafat"
        Me.RB_Mosafat.Size = New System.Drawing.Size(214, 24)
        Me.RB_Mosafat.Text = "تقرير المصاريف"
        '
        'Add_New
        '
        Me.Add_New.AutoSize = False
        Me.Add_New.Enabled = False
        Me.Add_New.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Add_New.ForeColor = System.Drawing.Color.White
        Me.Add_New.Name = "Add_New"
        Me.Add_New.Size = New System.Drawing.Size(100, 22)
        '
        'Tnql
        '
        Me.Tnql.AddNewItem = Nothing
        Me.Tnql.BackColor = System.Drawing.Color.FromArgb(CType(CType(4, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.Tnql.BindingSource = Me.KismAqarTblBindingSource
        Me.Tnql.CountItem = Me.ToolStripLabel1
        Me.Tnql.CountItemFormat = "من {0}"
        Me.Tnql.DeleteItem = Nothing
        Me.Tnql.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tnql.Enabled = False
        Me.Tnql.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold)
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
        Me.Tnql.TabIndex = 39
        Me.Tnql.Text = "BindingNavigator1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripLabel1.Text = "من {0}"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripLabel1.ToolTipText = "عدد الاجمالي"
        '
        'MovFrst
        '
        Me.MovFrst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovFrst.Image = CType(resources.GetObject("MovFrst.Image"), System.Drawing.Image)
        Me.MovFrst.Name = "MovFrst"
        Me.MovFrst.RightToLeftAutoMirrorImage = True
        Me.MovFrst.Size = New System.Drawing.Size(23, 22)
        Me.MovFrst.Text = "الانتقال إلى الأول"
        '
        'Movprv
        '
        Me.Movprv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Movprv.Image = CType(resources.GetObject("Movprv.Image"), System.Drawing.Image)
        Me.Movprv.Name = "Movprv"
        Me.Movprv.RightToLeftAutoMirrorImage = True
        Me.Movprv.Size = New System.Drawing.Size(23, 22)
        Me.Movprv.Text = "الانتقال إلى السابق"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "الموضع"
        Me.ToolStripTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(4, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox1.ForeColor = System.Drawing.Color.White
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(115, 25)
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
        Me.MovNxt.Image = CType(resources.GetObject("MovNxt.Image"), System.Drawing.Image)
        Me.MovNxt.Name = "MovNxt"
        Me.MovNxt.RightToLeftAutoMirrorImage = True
        Me.MovNxt.Size = New System.Drawing.Size(23, 22)
        Me.MovNxt.Text = "الانتقال إلى اللاحق"
        '
        'MovLast
        '
        Me.MovLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovLast.Image = CType(resources.GetObject("MovLast.Image"), System.Drawing.Image)
        Me.MovLast.Name = "MovLast"
        Me.MovLast.RightToLeftAutoMirrorImage = True
        Me.MovLast.Size = New System.Drawing.Size(23, 22)
        Me.MovLast.Text = "الانتقال إلى الأخير"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(84, 22)
        Me.ToolStripLabel2.Text = "عدد السجلات"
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
        Me.TSDViowRow.Text = "عدد الاسطر "
        Me.TSDViowRow.ToolTipText = "اضغط هنا لتغيير عدد الاسطر التى يتم عرضها على الشاشة"
        '
        'TSMAll
        '
        Me.TSMAll.Name = "TSMAll"
        Me.TSMAll.Size = New System.Drawing.Size(161, 22)
        Me.TSMAll.Text = "All"
        '
        'TSM1000
        '
        Me.TSM1000.Name = "TSM1000"
        Me.TSM1000.Size = New System.Drawing.Size(161, 22)
        Me.TSM1000.Text = "1000"
        '
        'TSM500
        '
        Me.TSM500.Name = "TSM500"
        Me.TSM500.Size = New System.Drawing.Size(161, 22)
        Me.TSM500.Text = "500"
        '
        'TSM100
        '
        Me.TSM100.Name = "TSM100"
        Me.TSM100.Size = New System.Drawing.Size(161, 22)
        Me.TSM100.Text = "100"
        '
        'TSM50
        '
        Me.TSM50.Name = "TSM50"
        Me.TSM50.Size = New System.Drawing.Size(161, 22)
        Me.TSM50.Text = "50"
        '
        'TSM25
        '
        Me.TSM25.Name = "TSM25"
        Me.TSM25.Size = New System.Drawing.Size(161, 22)
        Me.TSM25.Text = "25"
        '
        'TSM10
        '
        Me.TSM10.Name = "TSM10"
        Me.TSM10.Size = New System.Drawing.Size(161, 22)
        Me.TSM10.Text = "10"
        '
        'TSM5
        '
        Me.TSM5.Name = "TSM5"
        Me.TSM5.Size = New System.Drawing.Size(161, 22)
        Me.TSM5.Text = "5"
        '
        'TSM1
        '
        Me.TSM1.Name = "TSM1"
        Me.TSM1.Size = New System.Drawing.Size(161, 22)
        Me.TSM1.Text = "1"
        '
        'ViowRowLbl
        '
        Me.ViowRowLbl.ForeColor = System.Drawing.Color.White
        Me.ViowRowLbl.Name = "ViowRowLbl"
        Me.ViowRowLbl.Size = New System.Drawing.Size(16, 22)
        Me.ViowRowLbl.Text = "0"
        '
        'EstrhaTypCB
        '
        Me.EstrhaTypCB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EstrhaTypCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "EstrhaTyp", True))
        Me.EstrhaTypCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EstrhaTypCB.FormattingEnabled = True
        Me.EstrhaTypCB.Items.AddRange(New Object() {"سنوي", "دوري"})
        Me.EstrhaTypCB.Location = New System.Drawing.Point(405, 169)
        Me.EstrhaTypCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.EstrhaTypCB.MaxLength = 15
        Me.EstrhaTypCB.Name = "EstrhaTypCB"
        Me.EstrhaTypCB.Size = New System.Drawing.Size(130, 26)
        Me.EstrhaTypCB.TabIndex = 81
        '
        'MdakhlAddTx
        '
        Me.MdakhlAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KismAqarTblBindingSource, "MdakhlAdd", True))
        Me.MdakhlAddTx.Location = New System.Drawing.Point(239, 87)
        Me.MdakhlAddTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MdakhlAddTx.Name = "MdakhlAddTx"
        Me.MdakhlAddTx.Size = New System.Drawing.Size(52, 26)
        Me.MdakhlAddTx.TabIndex = 7
        Me.MdakhlAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MatabkhAddTx
        '
        Me.MatabkhAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KismAqarTblBindingSource, "MatabkhAdd", True))
        Me.MatabkhAddTx.Location = New System.Drawing.Point(239, 30)
        Me.MatabkhAddTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MatabkhAddTx.Name = "MatabkhAddTx"
        Me.MatabkhAddTx.Size = New System.Drawing.Size(52, 26)
        Me.MatabkhAddTx.TabIndex = 3
        Me.MatabkhAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DeptmanTx
        '
        Me.DeptmanTx.BackColor = System.Drawing.Color.White
        Me.DeptmanTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "Deptman", True))
        Me.DeptmanTx.Location = New System.Drawing.Point(7, 247)
        Me.DeptmanTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.DeptmanTx.MaxLength = 255
        Me.DeptmanTx.Multiline = True
        Me.DeptmanTx.Name = "DeptmanTx"
        Me.DeptmanTx.ReadOnly = True
        Me.DeptmanTx.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DeptmanTx.Size = New System.Drawing.Size(321, 41)
        Me.DeptmanTx.TabIndex = 78
        '
        'DeptWmanTx
        '
        Me.DeptWmanTx.BackColor = System.Drawing.Color.White
        Me.DeptWmanTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "DeptWman", True))
        Me.DeptWmanTx.Location = New System.Drawing.Point(336, 247)
        Me.DeptWmanTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.DeptWmanTx.MaxLength = 255
        Me.DeptWmanTx.Multiline = True
        Me.DeptWmanTx.Name = "DeptWmanTx"
        Me.DeptWmanTx.ReadOnly = True
        Me.DeptWmanTx.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DeptWmanTx.Size = New System.Drawing.Size(291, 41)
        Me.DeptWmanTx.TabIndex = 80
        '
        'HadiqaCB
        '
        Me.HadiqaCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HadiqaCB.AutoSize = True
        Me.HadiqaCB.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.KismAqarTblBindingSource, "Hadiqa", True))
        Me.HadiqaCB.ForeColor = System.Drawing.Color.Blue
        Me.HadiqaCB.Location = New System.Drawing.Point(222, 149)
        Me.HadiqaCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.HadiqaCB.Name = "HadiqaCB"
        Me.HadiqaCB.Size = New System.Drawing.Size(83, 23)
        Me.HadiqaCB.TabIndex = 13
        Me.HadiqaCB.Text = "حديقة"
        Me.HadiqaCB.UseVisualStyleBackColor = True
        '
        'BrkatSbahaCB
        '
        Me.BrkatSbahaCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BrkatSbahaCB.AutoSize = True
        Me.BrkatSbahaCB.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.KismAqarTblBindingSource, "BrkatSbaha", True))
        Me.BrkatSbahaCB.ForeColor = System.Drawing.Color.Blue
        Me.BrkatSbahaCB.Location = New System.Drawing.Point(11, 146)
        Me.BrkatSbahaCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.BrkatSbahaCB.Name = "BrkatSbahaCB"
        Me.BrkatSbahaCB.Size = New System.Drawing.Size(83, 23)
        Me.BrkatSbahaCB.TabIndex = 25
        Me.BrkatSbahaCB.Text = "حديقة"
        Me.BrkatSbahaCB.UseVisualStyleBackColor = True
        '
        'HamamatAddTx
        '
        Me.HamamatAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KismAqarTblBindingSource, "HamamatAdd", True))
        Me.HamamatAddTx.Location = New System.Drawing.Point(238, 58)
        Me.HamamatAddTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.HamamatAddTx.Name = "HamamatAddTx"
        Me.HamamatAddTx.Size = New System.Drawing.Size(52, 26)
        Me.HamamatAddTx.TabIndex = 5
        Me.HamamatAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NomAddTx
        '
        Me.NomAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KismAqarTblBindingSource, "NomAdd", True))
        Me.NomAddTx.Location = New System.Drawing.Point(238, 2)
        Me.NomAddTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.NomAddTx.Name = "NomAddTx"
        Me.NomAddTx.Size = New System.Drawing.Size(52, 26)
        Me.NomAddTx.TabIndex = 1
        Me.NomAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TasrehCB
        '
        Me.TasrehCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TasrehCB.AutoSize = True
        Me.TasrehCB.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.KismAqarTblBindingSource, "Tasreh", True))
        Me.TasrehCB.ForeColor = System.Drawing.Color.Blue
        Me.TasrehCB.Location = New System.Drawing.Point(222, 111)
        Me.TasrehCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TasrehCB.Name = "TasrehCB"
        Me.TasrehCB.Size = New System.Drawing.Size(83, 23)
        Me.TasrehCB.TabIndex = 9
        Me.TasrehCB.Text = "حديقة"
        Me.TasrehCB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.TasrehCB.UseVisualStyleBackColor = True
        '
        'MlabCB
        '
        Me.MlabCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MlabCB.AutoSize = True
        Me.MlabCB.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.KismAqarTblBindingSource, "Mlab", True))
        Me.MlabCB.ForeColor = System.Drawing.Color.Blue
        Me.MlabCB.Location = New System.Drawing.Point(222, 130)
        Me.MlabCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MlabCB.Name = "MlabCB"
        Me.MlabCB.Size = New System.Drawing.Size(83, 23)
        Me.MlabCB.TabIndex = 11
        Me.MlabCB.Text = "حديقة"
        Me.MlabCB.UseVisualStyleBackColor = True
        '
        'BeldBindingSource
        '
        Me.BeldBindingSource.DataMember = "Cities"
        Me.BeldBindingSource.DataSource = Me.AqarElecDataSet
        '
        'DwlahBindingSource
        '
        Me.DwlahBindingSource.DataMember = "Countries"
        Me.DwlahBindingSource.DataSource = Me.AqarElecDataSet
        '
        'AqarIDTx
        '
        Me.AqarIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AqarIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "AqarID", True))
        Me.AqarIDTx.Font = New System.Drawing.Font("Calibri", 6.0!)
        Me.AqarIDTx.Location = New System.Drawing.Point(812, 2)
        Me.AqarIDTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.AqarIDTx.Name = "AqarIDTx"
        Me.AqarIDTx.Size = New System.Drawing.Size(23, 10)
        Me.AqarIDTx.TabIndex = 63
        '
        'MalkIDTx
        '
        Me.MalkIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MalkIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "MalkID", True))
        Me.MalkIDTx.Font = New System.Drawing.Font("Calibri", 6.0!)
        Me.MalkIDTx.Location = New System.Drawing.Point(812, 2)
        Me.MalkIDTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MalkIDTx.Name = "MalkIDTx"
        Me.MalkIDTx.Size = New System.Drawing.Size(23, 10)
        Me.MalkIDTx.TabIndex = 62
        '
        'MalkTableAdapter
        '
        Me.MalkTableAdapter.DeleteCommand = Me.OleDbDeleteCommand1
        Me.MalkTableAdapter.InsertCommand = Me.OleDbInsertCommand1
        Me.MalkTableAdapter.SelectCommand = Me.OleDbSelectCommand1
        Me.MalkTableAdapter.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'EstrhatTableAdapter
        '
        Me.EstrhatTableAdapter.DeleteCommand = Me.OleDbDeleteCommand2
        Me.EstrhatTableAdapter.InsertCommand = Me.OleDbInsertCommand2
        Me.EstrhatTableAdapter.SelectCommand = Me.OleDbSelectCommand2
        Me.EstrhatTableAdapter.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'HistoryEstrhatTableAdapter1
        '
        Me.HistoryEstrhatTableAdapter1.DeleteCommand = Me.OleDbDeleteCommand3
        Me.HistoryEstrhatTableAdapter1.InsertCommand = Me.OleDbInsertCommand3
        Me.HistoryEstrhatTableAdapter1.SelectCommand = Me.OleDbSelectCommand3
        Me.HistoryEstrhatTableAdapter1.UpdateCommand = Me.OleDbUpdateCommand3
        '
        'AqarGhrdTX
        '
        Me.AqarGhrdTX.BackColor = System.Drawing.Color.White
        Me.AqarGhrdTX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "AqarGhrd", True))
        Me.AqarGhrdTX.Location = New System.Drawing.Point(737, 222)
        Me.AqarGhrdTX.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AqarGhrdTX.Name = "AqarGhrdTX"
        Me.AqarGhrdTX.ReadOnly = True
        Me.AqarGhrdTX.Size = New System.Drawing.Size(277, 26)
        Me.AqarGhrdTX.TabIndex = 96
        '
        'BLoction1
        '
        Me.BLoction1.BackColor = System.Drawing.Color.FromArgb(CType(CType(4, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.BLoction1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BLoction1.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BLoction1.ForeColor = System.Drawing.Color.White
        Me.BLoction1.Image = CType(resources.GetObject("BLoction1.Image"), System.Drawing.Image)
        Me.BLoction1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BLoction1.Location = New System.Drawing.Point(986, 253)
        Me.BLoction1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.BLoction1.Name = "BLoction1"
        Me.BLoction1.Size = New System.Drawing.Size(28, 28)
        Me.BLoction1.TabIndex = 99
        Me.BLoction1.UseVisualStyleBackColor = False
        '
        'BLoction
        '
        Me.BLoction.BackColor = System.Drawing.Color.FromArgb(CType(CType(4, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.BLoction.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BLoction.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BLoction.ForeColor = System.Drawing.Color.White
        Me.BLoction.Image = CType(resources.GetObject("BLoction.Image"), System.Drawing.Image)
        Me.BLoction.Location = New System.Drawing.Point(959, 253)
        Me.BLoction.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.BLoction.Name = "BLoction"
        Me.BLoction.Size = New System.Drawing.Size(28, 28)
        Me.BLoction.TabIndex = 98
        Me.BLoction.UseVisualStyleBackColor = False
        '
        'LoctionTx
        '
        Me.LoctionTx.BackColor = System.Drawing.Color.White
        Me.LoctionTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "Loction", True))
        Me.LoctionTx.Location = New System.Drawing.Point(737, 254)
        Me.LoctionTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.LoctionTx.Name = "LoctionTx"
        Me.LoctionTx.ReadOnly = True
        Me.LoctionTx.Size = New System.Drawing.Size(222, 26)
        Me.LoctionTx.TabIndex = 97
        '
        'NotsTx
        '
        Me.NotsTx.BackColor = System.Drawing.Color.White
        Me.NotsTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "Nots", True))
        Me.NotsTx.Location = New System.Drawing.Point(632, 293)
        Me.NotsTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.NotsTx.Multiline = True
        Me.NotsTx.Name = "NotsTx"
        Me.NotsTx.ReadOnly = True
        Me.NotsTx.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotsTx.Size = New System.Drawing.Size(382, 104)
        Me.NotsTx.TabIndex = 100
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.MdakhlAddTx)
        Me.Panel2.Controls.Add(Label41)
        Me.Panel2.Controls.Add(Me.MesahTx)
        Me.Panel2.Controls.Add(Me.MatabkhAddTx)
        Me.Panel2.Controls.Add(Label32)
        Me.Panel2.Controls.Add(Label40)
        Me.Panel2.Controls.Add(Me.HadiqaCB)
        Me.Panel2.Controls.Add(Me.GrbTolTx)
        Me.Panel2.Controls.Add(Me.BrkatSbahaCB)
        Me.Panel2.Controls.Add(AqarnmuberLabel)
        Me.Panel2.Controls.Add(Me.ShmalTolTx)
        Me.Panel2.Controls.Add(Me.ShrqTolTx)
        Me.Panel2.Controls.Add(Me.TasrehCB)
        Me.Panel2.Controls.Add(Me.MlabCB)
        Me.Panel2.Controls.Add(Me.GnobTolTx)
        Me.Panel2.Controls.Add(Label46)
        Me.Panel2.Controls.Add(LabelMla3EqarNom)
        Me.Panel2.Controls.Add(Label47)
        Me.Panel2.Controls.Add(Me.HamamatAddTx)
        Me.Panel2.Controls.Add(LabelMla3EqarTyp)
        Me.Panel2.Controls.Add(Label48)
        Me.Panel2.Controls.Add(Label55)
        Me.Panel2.Controls.Add(Label56)
        Me.Panel2.Controls.Add(Label5)
        Me.Panel2.Controls.Add(Me.NomAddTx)
        Me.Panel2.Controls.Add(LabeltNomAdd)
        Me.Panel2.Location = New System.Drawing.Point(632, 38)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(383, 176)
        Me.Panel2.TabIndex = 95
        '
        'MesahTx
        '
        Me.MesahTx.BackColor = System.Drawing.Color.White
        Me.MesahTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "Mesah", True))
        Me.MesahTx.Location = New System.Drawing.Point(7, 115)
        Me.MesahTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.MesahTx.MaxLength = 12
        Me.MesahTx.Name = "MesahTx"
        Me.MesahTx.ReadOnly = True
        Me.MesahTx.Size = New System.Drawing.Size(74, 26)
        Me.MesahTx.TabIndex = 23
        Me.MesahTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GrbTolTx
        '
        Me.GrbTolTx.BackColor = System.Drawing.Color.White
        Me.GrbTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "GrbTol", True))
        Me.GrbTolTx.Location = New System.Drawing.Point(7, 86)
        Me.GrbTolTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.GrbTolTx.MaxLength = 9
        Me.GrbTolTx.Name = "GrbTolTx"
        Me.GrbTolTx.ReadOnly = True
        Me.GrbTolTx.Size = New System.Drawing.Size(74, 26)
        Me.GrbTolTx.TabIndex = 21
        Me.GrbTolTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShmalTolTx
        '
        Me.ShmalTolTx.BackColor = System.Drawing.Color.White
        Me.ShmalTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "ShmalTol", True))
        Me.ShmalTolTx.Location = New System.Drawing.Point(7, 2)
        Me.ShmalTolTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.ShmalTolTx.MaxLength = 9
        Me.ShmalTolTx.Name = "ShmalTolTx"
        Me.ShmalTolTx.ReadOnly = True
        Me.ShmalTolTx.Size = New System.Drawing.Size(74, 26)
        Me.ShmalTolTx.TabIndex = 15
        Me.ShmalTolTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShrqTolTx
        '
        Me.ShrqTolTx.BackColor = System.Drawing.Color.White
        Me.ShrqTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "ShrqTol", True))
        Me.ShrqTolTx.Location = New System.Drawing.Point(7, 58)
        Me.ShrqTolTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.ShrqTolTx.MaxLength = 9
        Me.ShrqTolTx.Name = "ShrqTolTx"
        Me.ShrqTolTx.ReadOnly = True
        Me.ShrqTolTx.Size = New System.Drawing.Size(74, 26)
        Me.ShrqTolTx.TabIndex = 19
        Me.ShrqTolTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GnobTolTx
        '
        Me.GnobTolTx.BackColor = System.Drawing.Color.White
        Me.GnobTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "GnobTol", True))
        Me.GnobTolTx.Location = New System.Drawing.Point(7, 30)
        Me.GnobTolTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.GnobTolTx.MaxLength = 9
        Me.GnobTolTx.Name = "GnobTolTx"
        Me.GnobTolTx.ReadOnly = True
        Me.GnobTolTx.Size = New System.Drawing.Size(74, 26)
        Me.GnobTolTx.TabIndex = 17
        Me.GnobTolTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.AqarNoTx)
        Me.Panel1.Controls.Add(Me.EstrhaTypCB)
        Me.Panel1.Controls.Add(Me.AqarNamATx)
        Me.Panel1.Controls.Add(Me.AdresATx)
        Me.Panel1.Controls.Add(Me.DatTx)
        Me.Panel1.Controls.Add(Me.CityCb)
        Me.Panel1.Controls.Add(Me.CountryCb)
        Me.Panel1.Controls.Add(Label58)
        Me.Panel1.Controls.Add(Me.MalkNamATx)
        Me.Panel1.Controls.Add(Me.MalkNoTx)
        Me.Panel1.Controls.Add(Me.TashtebTypCB)
        Me.Panel1.Controls.Add(Label62)
        Me.Panel1.Controls.Add(Label63)
        Me.Panel1.Controls.Add(Label64)
        Me.Panel1.Controls.Add(Label67)
        Me.Panel1.Controls.Add(Label69)
        Me.Panel1.Controls.Add(Me.MalkBros)
        Me.Panel1.Controls.Add(Me.MalkNew)
        Me.Panel1.Controls.Add(Label70)
        Me.Panel1.Controls.Add(Me.SakNoTx)
        Me.Panel1.Controls.Add(Label71)
        Me.Panel1.Controls.Add(Me.DatDP)
        Me.Panel1.Controls.Add(Label72)
        Me.Panel1.Controls.Add(Label73)
        Me.Panel1.Controls.Add(Me.AqarAgeTx)
        Me.Panel1.Controls.Add(Label74)
        Me.Panel1.Controls.Add(Me.WaghhCB)
        Me.Panel1.Controls.Add(Label75)
        Me.Panel1.Controls.Add(Label42)
        Me.Panel1.Location = New System.Drawing.Point(6, 38)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(621, 206)
        Me.Panel1.TabIndex = 93
        '
        'AqarNoTx
        '
        Me.AqarNoTx.BackColor = System.Drawing.Color.White
        Me.AqarNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "AqarNo", True))
        Me.AqarNoTx.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold)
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
        Me.AqarNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "AqarNamA", True))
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
        Me.AdresATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "AdresA", True))
        Me.AdresATx.Location = New System.Drawing.Point(3, 74)
        Me.AdresATx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AdresATx.MaxLength = 100
        Me.AdresATx.Multiline = True
        Me.AdresATx.Name = "AdresATx"
        Me.AdresATx.ReadOnly = True
        Me.AdresATx.Size = New System.Drawing.Size(340, 59)
        Me.AdresATx.TabIndex = 13
        '
        'DatTx
        '
        Me.DatTx.BackColor = System.Drawing.Color.White
        Me.DatTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DatTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "DatTx", True))
        Me.DatTx.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.DatTx.Location = New System.Drawing.Point(238, 144)
        Me.DatTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.DatTx.Name = "DatTx"
        Me.DatTx.ReadOnly = True
        Me.DatTx.Size = New System.Drawing.Size(105, 17)
        Me.DatTx.TabIndex = 19
        '
        'CityCb
        '
        Me.CityCb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CityCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KismAqarTblBindingSource, "District", True))
        Me.CityCb.DataSource = Me.BeldBindingSource
        Me.CityCb.DisplayMember = "District"
        Me.CityCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CityCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CityCb.FormattingEnabled = True
        Me.CityCb.Location = New System.Drawing.Point(405, 105)
        Me.CityCb.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.CityCb.Name = "CityCb"
        Me.CityCb.Size = New System.Drawing.Size(130, 26)
        Me.CityCb.TabIndex = 15
        Me.CityCb.ValueMember = "KhTar_Add"
        '
        'CountryCb
        '
        Me.CountryCb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CountryCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.KismAqarTblBindingSource, "Beld", True))
        Me.CountryCb.DataSource = Me.DwlahBindingSource
        Me.CountryCb.DisplayMember = "District"
        Me.CountryCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CountryCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CountryCb.FormattingEnabled = True
        Me.CountryCb.Location = New System.Drawing.Point(405, 74)
        Me.CountryCb.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.CountryCb.Name = "CountryCb"
        Me.CountryCb.Size = New System.Drawing.Size(130, 26)
        Me.CountryCb.TabIndex = 11
        Me.CountryCb.ValueMember = "KhTar_Add"
        '
        'MalkNamATx
        '
        Me.MalkNamATx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MalkNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "MalkNamA", True))
        Me.MalkNamATx.Location = New System.Drawing.Point(61, 42)
        Me.MalkNamATx.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.MalkNamATx.Name = "MalkNamATx"
        Me.MalkNamATx.Size = New System.Drawing.Size(283, 29)
        Me.MalkNamATx.TabIndex = 7
        '
        'MalkNoTx
        '
        Me.MalkNoTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MalkNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "MalkNo", True))
        Me.MalkNoTx.Location = New System.Drawing.Point(424, 42)
        Me.MalkNoTx.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.MalkNoTx.Name = "MalkNoTx"
        Me.MalkNoTx.Size = New System.Drawing.Size(111, 29)
        Me.MalkNoTx.TabIndex = 5
        Me.MalkNoTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TashtebTypCB
        '
        Me.TashtebTypCB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TashtebTypCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "TashtebTyp", True))
        Me.TashtebTypCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TashtebTypCB.FormattingEnabled = True
        Me.TashtebTypCB.Items.AddRange(New Object() {"فردي", "جماعي", "شرقة"})
        Me.TashtebTypCB.Location = New System.Drawing.Point(3, 168)
        Me.TashtebTypCB.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TashtebTypCB.MaxLength = 10
        Me.TashtebTypCB.Name = "TashtebTypCB"
        Me.TashtebTypCB.Size = New System.Drawing.Size(97, 26)
        Me.TashtebTypCB.TabIndex = 24
        '
        'MalkBros
        '
        Me.MalkBros.BackColor = System.Drawing.Color.FromArgb(CType(CType(4, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.MalkBros.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MalkBros.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MalkBros.ForeColor = System.Drawing.Color.White
        Me.MalkBros.Image = CType(resources.GetObject("MalkBros.Image"), System.Drawing.Image)
        Me.MalkBros.Location = New System.Drawing.Point(32, 42)
        Me.MalkBros.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.MalkBros.Name = "MalkBros"
        Me.MalkBros.Size = New System.Drawing.Size(29, 30)
        Me.MalkBros.TabIndex = 8
        Me.MalkBros.UseVisualStyleBackColor = False
        '
        'MalkNew
        '
        Me.MalkNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(4, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.MalkNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MalkNew.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MalkNew.ForeColor = System.Drawing.Color.White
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
        Me.SakNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "SakNo", True))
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
        Me.DatDP.CustomFormat = "yyyy/M"
        Me.DatDP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.KismAqarTblBindingSource, "Dat", True))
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
        Me.AqarAgeTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "AqarAge", True))
        Me.AqarAgeTx.Location = New System.Drawing.Point(3, 138)
        Me.AqarAgeTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AqarAgeTx.MaxLength = 4
        Me.AqarAgeTx.Name = "AqarAgeTx"
        Me.AqarAgeTx.ReadOnly = True
        Me.AqarAgeTx.Size = New System.Drawing.Size(97, 26)
        Me.AqarAgeTx.TabIndex = 22
        Me.AqarAgeTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WaghhCB
        '
        Me.WaghhCB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.WaghhCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "Waghh", True))
        Me.WaghhCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WaghhCB.FormattingEnabled = True
        Me.WaghhCB.Items.AddRange(New Object() {"رشيد أحمد صالح", "سحر سلطان الحريري", "أسماء حسين النقبه", "حنان محمد الظالمي"})
        Me.WaghhCB.Location = New System.Drawing.Point(198, 170)
        Me.WaghhCB.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.WaghhCB.MaxLength = 20
        Me.WaghhCB.Name = "WaghhCB"
        Me.WaghhCB.Size = New System.Drawing.Size(145, 26)
        Me.WaghhCB.TabIndex = 26
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel4.Controls.Add(MofawdnamelblLbl)
        Me.Panel4.Controls.Add(Me.AqarStatCB)
        Me.Panel4.Location = New System.Drawing.Point(6, 293)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(621, 104)
        Me.Panel4.TabIndex = 94
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.VatTaxTx, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Label76, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.EgarPricTx, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.SomPricTx, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(EgarPricLbl, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TaxEgarLb, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(EgarNoTaxLbl, 0, 0)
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
        Me.VatTaxTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "ValTax", True))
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
        Me.EgarPricTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EgarPricTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "EgarPric", True))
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
        Me.SomPricTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "SomPric", True))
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
        Me.TaxEgarLb.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TaxEgarLb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxEgarLb.Location = New System.Drawing.Point(337, 1)
        Me.TaxEgarLb.Margin = New System.Windows.Forms.Padding(1)
        Me.TaxEgarLb.Name = "TaxEgarLb"
        Me.TaxEgarLb.Size = New System.Drawing.Size(121, 33)
        Me.TaxEgarLb.TabIndex = 1
        Me.TaxEgarLb.Text = "التقدير"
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
        Me.AqarStatCB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.AqarStatCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "AqarStat", True))
        Me.AqarStatCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AqarStatCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AqarStatCB.FormattingEnabled = True
        Me.AqarStatCB.Items.AddRange(New Object() {"واحد", "اثنان", "ثلاث"})
        Me.AqarStatCB.Location = New System.Drawing.Point(403, 3)
        Me.AqarStatCB.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AqarStatCB.Name = "AqarStatCB"
        Me.AqarStatCB.Size = New System.Drawing.Size(118, 26)
        Me.AqarStatCB.TabIndex = 1
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "MalkID", True))
        Me.TextBox1.Font = New System.Drawing.Font("Calibri", 6.0!)
        Me.TextBox1.Location = New System.Drawing.Point(0, 2)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(6, 10)
        Me.TextBox1.TabIndex = 106
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "AqarID", True))
        Me.TextBox2.Font = New System.Drawing.Font("Calibri", 6.0!)
        Me.TextBox2.Location = New System.Drawing.Point(0, 2)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(6, 10)
        Me.TextBox2.TabIndex = 107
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
        Me.AkdNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KismAqarTblBindingSource, "AkdNo", True))
        Me.AkdNoTx.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold)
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
        Me.AqdEgar.BackColor = System.Drawing.Color.FromArgb(CType(CType(4, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.AqdEgar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AqdEgar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AqdEgar.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AqdEgar.ForeColor = System.Drawing.Color.White
        Me.AqdEgar.Location = New System.Drawing.Point(888, 1)
        Me.AqdEgar.Margin = New System.Windows.Forms.Padding(5, 1, 1, 1)
        Me.AqdEgar.Name = "AqdEgar"
        Me.AqdEgar.Size = New System.Drawing.Size(131, 31)
        Me.AqdEgar.TabIndex = 0
        Me.AqdEgar.Text = "عقد الإيجار"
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
        Me.RaqmTx.Text = "الرقم :"
        Me.RaqmTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MoagrahCB
        '
        Me.MoagrahCB.BackColor = System.Drawing.Color.LightCoral
        Me.MoagrahCB.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MoagrahCB.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.KismAqarTblBindingSource, "Moagrah", True))
        Me.MoagrahCB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MoagrahCB.Enabled = False
        Me.MoagrahCB.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.MoagrahCB.ForeColor = System.Drawing.Color.Red
        Me.MoagrahCB.Location = New System.Drawing.Point(3, 3)
        Me.MoagrahCB.Name = "MoagrahCB"
        Me.MoagrahCB.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.MoagrahCB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MoagrahCB.Size = New System.Drawing.Size(817, 27)
        Me.MoagrahCB.TabIndex = 96
        Me.MoagrahCB.Text = "مؤجرة"
        Me.MoagrahCB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MoagrahCB.UseVisualStyleBackColor = True
        '
        'Estrha
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1024, 476)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Label38)
        Me.Controls.Add(Me.DeptmanTx)
        Me.Controls.Add(Label39)
        Me.Controls.Add(Me.DeptWmanTx)
        Me.Controls.Add(Me.AqarGhrdTX)
        Me.Controls.Add(Me.BLoction1)
        Me.Controls.Add(Me.BLoction)
        Me.Controls.Add(Me.LoctionTx)
        Me.Controls.Add(Label44)
        Me.Controls.Add(Me.NotsTx)
        Me.Controls.Add(Label45)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Tol_Btn)
        Me.Controls.Add(Me.Tnql)
        Me.Controls.Add(Me.MalkIDTx)
        Me.Controls.Add(Me.AqarIDTx)
        Me.Controls.Add(Label43)
        Me.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Estrha"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ايجار"
        CType(Me.Tol_Btn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tol_Btn.ResumeLayout(False)
        Me.Tol_Btn.PerformLayout()
        CType(Me.KismAqarTblBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AqarElecDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tnql.ResumeLayout(False)
        Me.Tnql.PerformLayout()
        CType(Me.MdakhlAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MatabkhAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HamamatAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NomAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BeldBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DwlahBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Tol_Btn As BindingNavigator
    Friend WithEvents KismAqarTblBindingSource As BindingSource
    Friend WithEvents AqarElecDataSet As ZenmeRixDataSet
    Friend WithEvents BNew As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents BSav As ToolStripButton
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents BEdt As ToolStripButton
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents BDelt As ToolStripButton
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents BFind As ToolStripButton
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents BPrnt As ToolStripButton
    Friend WithEvents BExt As ToolStripButton
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents BReport As ToolStripDropDownButton
    Friend WithEvents RB_Mstagry As ToolStripMenuItem
    Friend WithEvents RB_Mosafat As ToolStripMenuItem
    Friend WithEvents Add_New As ToolStripLabel
    Friend WithEvents Tnql As BindingNavigator
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents MovFrst As ToolStripButton
    Friend WithEvents Movprv As ToolStripButton
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents MovNxt As ToolStripButton
    Friend WithEvents MovLast As ToolStripButton
    Friend WithEvents ToolStripLabel2 As ToolStripLabel
    Friend WithEvents TSDViowRow As ToolStripDropDownButton
    Friend WithEvents TSMAll As ToolStripMenuItem
    Friend WithEvents TSM1000 As ToolStripMenuItem
    Friend WithEvents TSM500 As ToolStripMenuItem
    Friend WithEvents TSM100 As ToolStripMenuItem
    Friend WithEvents TSM50 As ToolStripMenuItem
    Friend WithEvents TSM25 As ToolStripMenuItem
    Friend WithEvents TSM10 As ToolStripMenuItem
    Friend WithEvents TSM5 As ToolStripMenuItem
    Friend WithEvents TSM1 As ToolStripMenuItem
    Friend WithEvents ViowRowLbl As ToolStripLabel
    Friend WithEvents EstrhaTypCB As ComboBox
    Friend WithEvents MdakhlAddTx As NumericUpDown
    Friend WithEvents MatabkhAddTx As NumericUpDown
    Friend WithEvents DeptmanTx As TextBox
    Friend WithEvents DeptWmanTx As TextBox
    Friend WithEvents HadiqaCB As CheckBox
    Friend WithEvents BrkatSbahaCB As CheckBox
    Friend WithEvents HamamatAddTx As NumericUpDown
    Friend WithEvents NomAddTx As NumericUpDown
    Friend WithEvents TasrehCB As CheckBox
    Friend WithEvents MlabCB As CheckBox
    Friend WithEvents BeldBindingSource As BindingSource
    Friend WithEvents DwlahBindingSource As BindingSource
    Friend WithEvents AqarIDTx As TextBox
    Friend WithEvents MalkIDTx As TextBox
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents MalkTableAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents EstrhatTableAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents HistoryEstrhatTableAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents AqarGhrdTX As TextBox
    Friend WithEvents BLoction1 As Button
    Friend WithEvents BLoction As Button
    Friend WithEvents LoctionTx As TextBox
    Friend WithEvents NotsTx As TextBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents MesahTx As TextBox
    Friend WithEvents GrbTolTx As TextBox
    Friend WithEvents ShmalTolTx As TextBox
    Friend WithEvents ShrqTolTx As TextBox
    Friend WithEvents GnobTolTx As TextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents AqarNoTx As TextBox
    Friend WithEvents AqarNamATx As TextBox
    Friend WithEvents AdresATx As TextBox
    Friend WithEvents DatTx As TextBox
    Friend WithEvents CityCb As ComboBox
    Friend WithEvents CountryCb As ComboBox
    Friend WithEvents MalkNamATx As Label
    Friend WithEvents MalkNoTx As Label
    Friend WithEvents TashtebTypCB As ComboBox
    Friend WithEvents MalkBros As Button
    Friend WithEvents MalkNew As Button
    Friend WithEvents SakNoTx As TextBox
    Friend WithEvents DatDP As DateTimePicker
    Friend WithEvents AqarAgeTx As TextBox
    Friend WithEvents WaghhCB As ComboBox
    Friend WithEvents Panel4 As Panel
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents VatTaxTx As TextBox
    Friend WithEvents EgarPricTx As TextBox
    Friend WithEvents SomPricTx As TextBox
    Friend WithEvents TaxEgarLb As Label
    Friend WithEvents EgarNoTaxTx As TextBox
    Friend WithEvents AqarStatCB As ComboBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents AkdNoTx As LinkLabel
    Friend WithEvents AqdEgar As Button
    Friend WithEvents RaqmTx As Label
    Friend WithEvents MoagrahCB As CheckBox
End Class
