Partial Class Vailge
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Vailge))
        Dim Label9 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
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
        Dim Label3011 As System.Windows.Forms.Label
        Dim Label38 As System.Windows.Forms.Label
        Dim Label39 As System.Windows.Forms.Label
        Dim Label40 As System.Windows.Forms.Label
        Dim Label41 As System.Windows.Forms.Label
        Me.Tol_Btn = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.VailgeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.ImgFnBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.bindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter2 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter3 = New System.Data.OleDb.OleDbDataAdapter()
        Me.CarKrageCB = New System.Windows.Forms.CheckBox()
        Me.BrkatSbahaCB = New System.Windows.Forms.CheckBox()
        Me.KhadmRoomCB = New System.Windows.Forms.CheckBox()
        Me.HadiqaCB = New System.Windows.Forms.CheckBox()
        Me.GrafSumTx = New System.Windows.Forms.NumericUpDown()
        Me.MagalsAddTx = New System.Windows.Forms.NumericUpDown()
        Me.MatabkhAddTx = New System.Windows.Forms.NumericUpDown()
        Me.HamamatAddTx = New System.Windows.Forms.NumericUpDown()
        Me.SharfatAddTx = New System.Windows.Forms.NumericUpDown()
        Me.MaishaAddTx = New System.Windows.Forms.NumericUpDown()
        Me.NomAddTx = New System.Windows.Forms.NumericUpDown()
        Me.ScurtyRoomCB = New System.Windows.Forms.CheckBox()
        Me.TakeefCB = New System.Windows.Forms.CheckBox()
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
        Me.BaytTypCB = New System.Windows.Forms.ComboBox()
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
        Me.MalkIDTx = New System.Windows.Forms.TextBox()
        Me.AqarIDTx = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.AkdNoTx = New System.Windows.Forms.LinkLabel()
        Me.AqdEgar = New System.Windows.Forms.Button()
        Me.RaqmTx = New System.Windows.Forms.Label()
        Me.MoagrahCB = New System.Windows.Forms.CheckBox()
        Label9 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        Label22 = New System.Windows.Forms.Label()
        Label23 = New System.Windows.Forms.Label()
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
        Label3011 = New System.Windows.Forms.Label()
        Label38 = New System.Windows.Forms.Label()
        Label39 = New System.Windows.Forms.Label()
        Label40 = New System.Windows.Forms.Label()
        Label41 = New System.Windows.Forms.Label()
        CType(Me.Tol_Btn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tol_Btn.SuspendLayout()
        CType(Me.VailgeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tnql.SuspendLayout()
        CType(Me.ImgFnBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrafSumTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MagalsAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MatabkhAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HamamatAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SharfatAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaishaAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NomAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Label9.Location = New System.Drawing.Point(296, 133)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(83, 16)
        Label9.TabIndex = 76
        Label9.Text = "الموظف البائع"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Segoe UI", 9.5!)
        Label8.Location = New System.Drawing.Point(296, 109)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(77, 16)
        Label8.TabIndex = 74
        Label8.Text = "تاريخ البيع"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(292, 35)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(57, 17)
        Label2.TabIndex = 70
        Label2.Text = "العنوان"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(243, 198)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(92, 17)
        Label11.TabIndex = 62
        Label11.Text = "ورقه القسمه"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(243, 223)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(89, 17)
        Label13.TabIndex = 66
        Label13.Text = "جراف السكن"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(521, 221)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(94, 17)
        Label12.TabIndex = 58
        Label12.Text = "مبني المصنع"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(521, 194)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(96, 17)
        Label10.TabIndex = 54
        Label10.Text = "مساحه المحلات"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(292, 8)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(55, 17)
        Label1.TabIndex = 52
        Label1.Text = "العقار"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(296, 58)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(66, 17)
        Label3.TabIndex = 50
        Label3.Text = "المنطقة"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(103, 201)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(89, 17)
        Label14.TabIndex = 64
        Label14.Text = "معدل السهم"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(382, 221)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(92, 17)
        Label7.TabIndex = 60
        Label7.Text = "جراف المبني"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(382, 195)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(92, 17)
        Label6.TabIndex = 56
        Label6.Text = "مساحة المكتب"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(296, 84)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(70, 17)
        Label16.TabIndex = 72
        Label16.Text = "المساحة"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(632, 226)
        Label15.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(105, 17)
        Label15.TabIndex = 117
        Label15.Text = "المتبقي )آجل("
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Label18.ForeColor = System.Drawing.Color.Blue
        Label18.Location = New System.Drawing.Point(641, 279)
        Label18.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(59, 17)
        Label18.TabIndex = 119
        Label18.Text = "قيمة العكد"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(637, 259)
        Label17.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(99, 17)
        Label17.TabIndex = 118
        Label17.Text = "العقد بدون ضريبة"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(86, 136)
        Label20.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(101, 17)
        Label20.TabIndex = 20
        Label20.Text = "alaaServiceNam"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(86, 7)
        Label21.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(85, 17)
        Label21.TabIndex = 12
        Label21.Text = "alaaServiceID"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(86, 104)
        Label22.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(71, 17)
        Label22.TabIndex = 18
        Label22.Text = "alaaMdaID"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(86, 44)
        Label23.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(77, 17)
        Label23.TabIndex = 14
        Label23.Text = "alaaServiceId"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(86, 72)
        Label24.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(79, 17)
        Label24.TabIndex = 16
        Label24.Text = "alaaMdaName"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Location = New System.Drawing.Point(535, 165)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(65, 17)
        Label25.TabIndex = 73
        Label25.Text = "ايصال رقم"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(531, 12)
        Label26.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(68, 17)
        Label26.TabIndex = 0
        Label26.Text = "اسم العقار"
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Location = New System.Drawing.Point(531, 108)
        Label27.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(54, 17)
        Label27.TabIndex = 14
        Label27.Text = "نوع البيت"
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Location = New System.Drawing.Point(531, 78)
        Label28.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(46, 17)
        Label28.TabIndex = 10
        Label28.Text = "العنوان"
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Location = New System.Drawing.Point(341, 12)
        Label29.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(74, 17)
        Label29.TabIndex = 2
        Label29.Text = "نوع الشقة"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Location = New System.Drawing.Point(531, 45)
        Label30.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(73, 17)
        Label30.TabIndex = 4
        Label30.Text = "اسم المالك"
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Location = New System.Drawing.Point(342, 46)
        Label31.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(79, 17)
        Label31.TabIndex = 6
        Label31.Text = "حالة العقار"
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Location = New System.Drawing.Point(342, 78)
        Label32.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(50, 17)
        Label32.TabIndex = 12
        Label32.Text = "الدولة"
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Location = New System.Drawing.Point(347, 144)
        Label33.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(48, 17)
        Label33.TabIndex = 18
        Label33.Text = "السعر"
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Location = New System.Drawing.Point(533, 143)
        Label34.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(67, 17)
        Label34.TabIndex = 16
        Label34.Text = "بتاريخ يوم"
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.Location = New System.Drawing.Point(103, 142)
        Label35.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(70, 17)
        Label35.TabIndex = 21
        Label35.Text = "السنه التجاري"
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Location = New System.Drawing.Point(103, 169)
        Label36.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(90, 17)
        Label36.TabIndex = 23
        Label36.Text = "نوع التشطيب"
        '
        'Label3011
        '
        Label3011.AutoSize = True
        Label3011.Location = New System.Drawing.Point(340, 170)
        Label3011.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label3011.Name = "Label3011"
        Label3011.Size = New System.Drawing.Size(54, 17)
        Label3011.TabIndex = 25
        Label3011.Text = "الأنتهاء"
        '
        'Label38
        '
        Label38.AutoSize = True
        Label38.Dock = System.Windows.Forms.DockStyle.Fill
        Label38.Location = New System.Drawing.Point(5, 0)
        Label38.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(153, 37)
        Label38.TabIndex = 3
        Label38.Text = "الضريبه وشكلها"
        Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Label39.AutoSize = True
        Label39.BackColor = System.Drawing.Color.WhiteSmoke
        Label39.Dock = System.Windows.Forms.DockStyle.Fill
        Label39.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Label39.Location = New System.Drawing.Point(164, 1)
        Label39.Margin = New System.Windows.Forms.Padding(1)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(171, 35)
        Label39.TabIndex = 2
        Label39.Text = "قيمة العقد بضريبه"
        Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Label40.AutoSize = True
        Label40.BackColor = System.Drawing.Color.WhiteSmoke
        Label40.Dock = System.Windows.Forms.DockStyle.Fill
        Label40.Location = New System.Drawing.Point(460, 1)
        Label40.Margin = New System.Windows.Forms.Padding(1)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(158, 35)
        Label40.TabIndex = 0
        Label40.Text = "قيمة الضريبه"
        Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Label41.AutoSize = True
        Label41.Location = New System.Drawing.Point(521, 7)
        Label41.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(72, 17)
        Label41.TabIndex = 0
        Label41.Text = "المدة للعقد"
        '
        'Tol_Btn
        '
        Me.Tol_Btn.AddNewItem = Nothing
        Me.Tol_Btn.AutoSize = False
        Me.Tol_Btn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tol_Btn.BindingSource = Me.VailgeBindingSource
        Me.Tol_Btn.CountItem = Nothing
        Me.Tol_Btn.DeleteItem = Nothing
        Me.Tol_Btn.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tol_Btn.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Tol_Btn.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tol_Btn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BNew, Me.ToolStripSeparator1, Me.BSav, Me.ToolStripSeparator2, Me.BEdt, Me.ToolStripSeparator3, Me.BDelt, Me.ToolStripSeparator4, Me.BFind, Me.ToolStripSeparator5, Me.BPrnt, Me.BExt, Me.ToolStripSeparator6, Me.ToolStripSeparator9, Me.BReport})
        Me.Tol_Btn.Location = New System.Drawing.Point(0, 405)
        Me.Tol_Btn.MoveFirstItem = Nothing
        Me.Tol_Btn.MoveLastItem = Nothing
        Me.Tol_Btn.MoveNextItem = Nothing
        Me.Tol_Btn.MovePreviousItem = Nothing
        Me.Tol_Btn.Name = "Tol_Btn"
        Me.Tol_Btn.PositionItem = Nothing
        Me.Tol_Btn.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tol_Btn.Size = New System.Drawing.Size(1024, 46)
        Me.Tol_Btn.TabIndex = 38
        Me.Tol_Btn.TabStop = True
        Me.Tol_Btn.Text = "Tnql"
        '
        'VailgeBindingSource
        '
        Me.VailgeBindingSource.DataMember = "Vailge"
        Me.VailgeBindingSource.DataSource = Me.ZenmeRixDataSet
        '
        'ZenmeRixDataSet
        '
        Me.ZenmeRixDataSet.DataSetName = "ZenmeRixDataSet"
        Me.ZenmeRixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BNew
        '
        Me.BNew.Enabled = False
        Me.BNew.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BNew.Image = Global.ZenmeRix.My.Resources.Resources.NewSmall
        Me.BNew.Name = "BNew"
        Me.BNew.RightToLeftAutoMirrorImage = True
        Me.BNew.Size = New System.Drawing.Size(84, 43)
        Me.BNew.Text = "جديد"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 46)
        '
        'BSav
        '
        Me.BSav.Enabled = False
        Me.BSav.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BSav.Image = Global.ZenmeRix.My.Resources.Resources.SaveSmall
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(82, 43)
        Me.BSav.Text = "حفظ"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 46)
        '
        'BEdt
        '
        Me.BEdt.Enabled = False
        Me.BEdt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BEdt.Image = Global.ZenmeRix.My.Resources.Resources.Edit
        Me.BEdt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(91, 43)
        Me.BEdt.Text = "تعديل"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 46)
        '
        'BDelt
        '
        Me.BDelt.Enabled = False
        Me.BDelt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BDelt.Image = Global.ZenmeRix.My.Resources.Resources.Delt
        Me.BDelt.Name = "BDelt"
        Me.BDelt.RightToLeftAutoMirrorImage = True
        Me.BDelt.Size = New System.Drawing.Size(85, 43)
        Me.BDelt.Text = "مسح"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 46)
        '
        'BFind
        '
        Me.BFind.Enabled = False
        Me.BFind.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BFind.Image = Global.ZenmeRix.My.Resources.Resources.SearchSmall
        Me.BFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BFind.Name = "BFind"
        Me.BFind.Size = New System.Drawing.Size(78, 43)
        Me.BFind.Text = "بحث"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 46)
        '
        'BPrnt
        '
        Me.BPrnt.Enabled = False
        Me.BPrnt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BPrnt.Image = Global.ZenmeRix.My.Resources.Resources.Print
        Me.BPrnt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.Size = New System.Drawing.Size(113, 43)
        Me.BPrnt.Text = "طباعة العقد"
        '
        'BExt
        '
        Me.BExt.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BExt.Image = Global.ZenmeRix.My.Resources.Resources.Cancel
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(93, 43)
        Me.BExt.Text = "اغلاق"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 46)
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 46)
        '
        'BReport
        '
        Me.BReport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RB_Mstagry, Me.RB_Mosafat})
        Me.BReport.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BReport.Image = Global.ZenmeRix.My.Resources.Resources.REp
        Me.BReport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BReport.Name = "BReport"
        Me.BReport.Size = New System.Drawing.Size(85, 43)
        Me.BReport.Text = "تقارير"
        '
        'RB_Mstagry
        '
        Me.RB_Mstagry.Name = "RB_Mstagry"
        Me.RB_Mstagry.Size = New System.Drawing.Size(180, 24)
        Me.RB_Mstagry.Text = "تقرير المستاجرين"
        '
        'RB_Mosafat
        '
        Me.RB_Mosafat.Name = "RB_Mosafat"
        Me.RB_Mosafat.Size = New System.Drawing.Size(180, 24)
        Me.RB_Mosafat.Text = "تقرير المصروفات"
        '
        'Add_New
        '
        Me.Add_New.AutoSize = False
        Me.Add_New.Enabled = False
        Me.Add_New.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Add_New.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Add_New.Name = "Add_New"
        Me.Add_New.Size = New System.Drawing.Size(100, 22)
        '
        'Tnql
        '
        Me.Tnql.AddNewItem = Nothing
        Me.Tnql.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Tnql.BindingSource = Me.VailgeBindingSource
        Me.Tnql.CountItem = Me.ToolStripLabel1
        Me.Tnql.CountItemFormat = "{0}"
        Me.Tnql.DeleteItem = Nothing
        Me.Tnql.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tnql.Enabled = False
        Me.Tnql.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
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
        Me.Tnql.Text = "Tnql"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripLabel1.Text = "0"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripLabel1.ToolTipText = "عدد السجلات"
        '
        'MovFrst
        '
        Me.MovFrst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovFrst.Image = Global.ZenmeRix.My.Resources.Resources.MovFrst
        Me.MovFrst.Name = "MovFrst"
        Me.MovFrst.RightToLeftAutoMirrorImage = True
        Me.MovFrst.Size = New System.Drawing.Size(23, 22)
        Me.MovFrst.Text = "الذهاب الى اول سجل"
        '
        'Movprv
        '
        Me.Movprv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Movprv.Image = Global.ZenmeRix.My.Resources.Resources.MovPrv
        Me.Movprv.Name = "Movprv"
        Me.Movprv.RightToLeftAutoMirrorImage = True
        Me.Movprv.Size = New System.Drawing.Size(23, 22)
        Me.Movprv.Text = "الرجوع الى السجل السابق"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "رقم السجل"
        Me.ToolStripTextBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(100, 25)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolStripTextBox1.ToolTipText = "الذهاب الى سجل معين"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'MovNxt
        '
        Me.MovNxt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovNxt.Image = Global.ZenmeRix.My.Resources.Resources.MovNxt
        Me.MovNxt.Name = "MovNxt"
        Me.MovNxt.RightToLeftAutoMirrorImage = True
        Me.MovNxt.Size = New System.Drawing.Size(23, 22)
        Me.MovNxt.Text = "الذهاب الى السجل التالي"
        '
        'MovLast
        '
        Me.MovLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovLast.Image = Global.ZenmeRix.My.Resources.Resources.MovLast
        Me.MovLast.Name = "MovLast"
        Me.MovLast.RightToLeftAutoMirrorImage = True
        Me.MovLast.Size = New System.Drawing.Size(23, 22)
        Me.MovLast.Text = "الذهاب الى اخر سجل"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(84, 22)
        Me.ToolStripLabel2.Text = "إظهار الكل"
        '
        'TSDViowRow
        '
        Me.TSDViowRow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSDViowRow.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMAll, Me.TSM1000, Me.TSM500, Me.TSM100, Me.TSM50, Me.TSM25, Me.TSM10, Me.TSM5, Me.TSM1})
        Me.TSDViowRow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TSDViowRow.Image = CType(resources.GetObject("TSDViowRow.Image"), System.Drawing.Image)
        Me.TSDViowRow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSDViowRow.Name = "TSDViowRow"
        Me.TSDViowRow.Size = New System.Drawing.Size(99, 22)
        Me.TSDViowRow.Text = "عدد الصفوف"
        Me.TSDViowRow.ToolTipText = "عدد الصفوف التى تظهر فى صفحة التقرير"
        '
        'TSMAll
        '
        Me.TSMAll.Name = "TSMAll"
        Me.TSMAll.Size = New System.Drawing.Size(161, 22)
        Me.TSMAll.Text = "عرض كل الصفوف"
        '
        'TSM1000
        '
        Me.TSM1000.Name = "TSM1000"
        Me.TSM1000.Size = New System.Drawing.Size(161, 22)
        Me.TSM1000.Text = "1000 صف"
        '
        'TSM500
        '
        Me.TSM500.Name = "TSM500"
        Me.TSM500.Size = New System.Drawing.Size(161, 22)
        Me.TSM500.Text = "500 صف"
        '
        'TSM100
        '
        Me.TSM100.Name = "TSM100"
        Me.TSM100.Size = New System.Drawing.Size(161, 22)
        Me.TSM100.Text = "100 صف"
        '
        'TSM50
        '
        Me.TSM50.Name = "TSM50"
        Me.TSM50.Size = New System.Drawing.Size(161, 22)
        Me.TSM50.Text = "50 صف"
        '
        'TSM25
        '
        Me.TSM25.Name = "TSM25"
        Me.TSM25.Size = New System.Drawing.Size(161, 22)
        Me.TSM25.Text = "25 صف"
        '
        'TSM10
        '
        Me.TSM10.Name = "TSM10"
        Me.TSM10.Size = New System.Drawing.Size(161, 22)
        Me.TSM10.Text = "10 صف"
        '
        'TSM5
        '
        Me.TSM5.Name = "TSM5"
        Me.TSM5.Size = New System.Drawing.Size(161, 22)
        Me.TSM5.Text = "5 صف"
        '
        'TSM1
        '
        Me.TSM1.Name = "TSM1"
        Me.TSM1.Size = New System.Drawing.Size(161, 22)
        Me.TSM1.Text = "1 صف"
        '
        'ViowRowLbl
        '
        Me.ViowRowLbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ViowRowLbl.Name = "ViowRowLbl"
        Me.ViowRowLbl.Size = New System.Drawing.Size(16, 22)
        Me.ViowRowLbl.Text = "0"
        '
        'ImgFnBindingSource
        '
        Me.ImgFnBindingSource.DataMember = "Cities"
        Me.ImgFnBindingSource.DataSource = Me.ZenmeRixDataSet
        '
        'bindingSource1
        '
        Me.bindingSource1.DataMember = "Countries"
        Me.bindingSource1.DataSource = Me.ZenmeRixDataSet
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
        'CarKrageCB
        '
        Me.CarKrageCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CarKrageCB.AutoSize = True
        Me.CarKrageCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.VailgeBindingSource, Me.ZenmeRixDataSet.Vailge.CarKrageColumn.ColumnName, True))
        Me.CarKrageCB.ForeColor = System.Drawing.Color.Blue
        Me.CarKrageCB.Location = New System.Drawing.Point(211, 132)
        Me.CarKrageCB.Name = "CarKrageCB"
        Me.CarKrageCB.Size = New System.Drawing.Size(80, 21)
        Me.CarKrageCB.TabIndex = 23
        Me.CarKrageCB.Text = "موقف عربيه"
        Me.CarKrageCB.UseVisualStyleBackColor = True
        '
        'BrkatSbahaCB
        '
        Me.BrkatSbahaCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BrkatSbahaCB.AutoSize = True
        Me.BrkatSbahaCB.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.VailgeBindingSource, "BrkatSbaha", True))
        Me.BrkatSbahaCB.ForeColor = System.Drawing.Color.Blue
        Me.BrkatSbahaCB.Location = New System.Drawing.Point(211, 108)
        Me.BrkatSbahaCB.Name = "BrkatSbahaCB"
        Me.BrkatSbahaCB.Size = New System.Drawing.Size(80, 21)
        Me.BrkatSbahaCB.TabIndex = 22
        Me.BrkatSbahaCB.Text = "موقف عربيه"
        Me.BrkatSbahaCB.UseVisualStyleBackColor = True
        '
        'KhadmRoomCB
        '
        Me.KhadmRoomCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KhadmRoomCB.AutoSize = True
        Me.KhadmRoomCB.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.VailgeBindingSource, "KhadmRoom", True))
        Me.KhadmRoomCB.ForeColor = System.Drawing.Color.Blue
        Me.KhadmRoomCB.Location = New System.Drawing.Point(211, 83)
        Me.KhadmRoomCB.Name = "KhadmRoomCB"
        Me.KhadmRoomCB.Size = New System.Drawing.Size(80, 21)
        Me.KhadmRoomCB.TabIndex = 21
        Me.KhadmRoomCB.Text = "موقف عربيه"
        Me.KhadmRoomCB.UseVisualStyleBackColor = True
        '
        'HadiqaCB
        '
        Me.HadiqaCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HadiqaCB.AutoSize = True
        Me.HadiqaCB.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.VailgeBindingSource, "hadiqa", True))
        Me.HadiqaCB.ForeColor = System.Drawing.Color.Blue
        Me.HadiqaCB.Location = New System.Drawing.Point(211, 34)
        Me.HadiqaCB.Name = "HadiqaCB"
        Me.HadiqaCB.Size = New System.Drawing.Size(80, 21)
        Me.HadiqaCB.TabIndex = 19
        Me.HadiqaCB.Text = "موقف عربيه"
        Me.HadiqaCB.UseVisualStyleBackColor = True
        '
        'GrafSumTx
        '
        Me.GrafSumTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.VailgeBindingSource, "ghraf_sakn", True))
        Me.GrafSumTx.Location = New System.Drawing.Point(198, 221)
        Me.GrafSumTx.Name = "GrafSumTx"
        Me.GrafSumTx.Size = New System.Drawing.Size(45, 24)
        Me.GrafSumTx.TabIndex = 17
        Me.GrafSumTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MagalsAddTx
        '
        Me.MagalsAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.VailgeBindingSource, "guraf_Mbany", True))
        Me.MagalsAddTx.Location = New System.Drawing.Point(198, 196)
        Me.MagalsAddTx.Name = "MagalsAddTx"
        Me.MagalsAddTx.Size = New System.Drawing.Size(45, 24)
        Me.MagalsAddTx.TabIndex = 15
        Me.MagalsAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MatabkhAddTx
        '
        Me.MatabkhAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.VailgeBindingSource, "Alwarq_distace", True))
        Me.MatabkhAddTx.Location = New System.Drawing.Point(337, 193)
        Me.MatabkhAddTx.Name = "MatabkhAddTx"
        Me.MatabkhAddTx.Size = New System.Drawing.Size(45, 24)
        Me.MatabkhAddTx.TabIndex = 12
        Me.MatabkhAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'HamamatAddTx
        '
        Me.HamamatAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.VailgeBindingSource, "moaddl_Alsahm", True))
        Me.HamamatAddTx.Location = New System.Drawing.Point(337, 219)
        Me.HamamatAddTx.Name = "HamamatAddTx"
        Me.HamamatAddTx.Size = New System.Drawing.Size(45, 24)
        Me.HamamatAddTx.TabIndex = 14
        Me.HamamatAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SharfatAddTx
        '
        Me.SharfatAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.VailgeBindingSource, "sanh_altgary", True))
        Me.SharfatAddTx.Location = New System.Drawing.Point(58, 198)
        Me.SharfatAddTx.Name = "SharfatAddTx"
        Me.SharfatAddTx.Size = New System.Drawing.Size(45, 24)
        Me.SharfatAddTx.TabIndex = 16
        Me.SharfatAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MaishaAddTx
        '
        Me.MaishaAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.VailgeBindingSource, "MbanyMsnaa", True))
        Me.MaishaAddTx.Location = New System.Drawing.Point(476, 219)
        Me.MaishaAddTx.Name = "MaishaAddTx"
        Me.MaishaAddTx.Size = New System.Drawing.Size(45, 24)
        Me.MaishaAddTx.TabIndex = 13
        Me.MaishaAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NomAddTx
        '
        Me.NomAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.VailgeBindingSource, Me.ZenmeRixDataSet.Vailge.NomAddColumn.ColumnName, True))
        Me.NomAddTx.Location = New System.Drawing.Point(476, 191)
        Me.NomAddTx.Name = "NomAddTx"
        Me.NomAddTx.Size = New System.Drawing.Size(45, 24)
        Me.NomAddTx.TabIndex = 11
        Me.NomAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ScurtyRoomCB
        '
        Me.ScurtyRoomCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ScurtyRoomCB.AutoSize = True
        Me.ScurtyRoomCB.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.VailgeBindingSource, "ScurtyFloor", True))
        Me.ScurtyRoomCB.ForeColor = System.Drawing.Color.Blue
        Me.ScurtyRoomCB.Location = New System.Drawing.Point(211, 58)
        Me.ScurtyRoomCB.Name = "ScurtyRoomCB"
        Me.ScurtyRoomCB.Size = New System.Drawing.Size(80, 21)
        Me.ScurtyRoomCB.TabIndex = 20
        Me.ScurtyRoomCB.Text = "موقف عربيه"
        Me.ScurtyRoomCB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ScurtyRoomCB.UseVisualStyleBackColor = True
        '
        'TakeefCB
        '
        Me.TakeefCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TakeefCB.AutoSize = True
        Me.TakeefCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.VailgeBindingSource, "TakeeFDawla", True))
        Me.TakeefCB.ForeColor = System.Drawing.Color.Blue
        Me.TakeefCB.Location = New System.Drawing.Point(211, 7)
        Me.TakeefCB.Name = "TakeefCB"
        Me.TakeefCB.Size = New System.Drawing.Size(80, 21)
        Me.TakeefCB.TabIndex = 18
        Me.TakeefCB.Text = "موقف عربيه"
        Me.TakeefCB.UseVisualStyleBackColor = True
        '
        'AqarGhrdTX
        '
        Me.AqarGhrdTX.BackColor = System.Drawing.Color.White
        Me.AqarGhrdTX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VailgeBindingSource, "aqarGhard", True))
        Me.AqarGhrdTX.Location = New System.Drawing.Point(735, 223)
        Me.AqarGhrdTX.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AqarGhrdTX.Name = "AqarGhrdTX"
        Me.AqarGhrdTX.ReadOnly = True
        Me.AqarGhrdTX.Size = New System.Drawing.Size(274, 24)
        Me.AqarGhrdTX.TabIndex = 112
        '
        'BLoction1
        '
        Me.BLoction1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BLoction1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BLoction1.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BLoction1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BLoction1.Image = Global.ZenmeRix.My.Resources.Resources.Loction1
        Me.BLoction1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BLoction1.Location = New System.Drawing.Point(986, 253)
        Me.BLoction1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.BLoction1.Name = "BLoction1"
        Me.BLoction1.Size = New System.Drawing.Size(28, 28)
        Me.BLoction1.TabIndex = 115
        Me.BLoction1.UseVisualStyleBackColor = False
        '
        'BLoction
        '
        Me.BLoction.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BLoction.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BLoction.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BLoction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BLoction.Image = Global.ZenmeRix.My.Resources.Resources.Loction
        Me.BLoction.Location = New System.Drawing.Point(959, 253)
        Me.BLoction.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.BLoction.Name = "BLoction"
        Me.BLoction.Size = New System.Drawing.Size(28, 28)
        Me.BLoction.TabIndex = 114
        Me.BLoction.UseVisualStyleBackColor = False
        '
        'LoctionTx
        '
        Me.LoctionTx.BackColor = System.Drawing.Color.White
        Me.LoctionTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VailgeBindingSource, "AqarLoction", True))
        Me.LoctionTx.Location = New System.Drawing.Point(735, 255)
        Me.LoctionTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.LoctionTx.Name = "LoctionTx"
        Me.LoctionTx.ReadOnly = True
        Me.LoctionTx.Size = New System.Drawing.Size(224, 24)
        Me.LoctionTx.TabIndex = 113
        '
        'NotsTx
        '
        Me.NotsTx.BackColor = System.Drawing.Color.White
        Me.NotsTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VailgeBindingSource, "Loction", True))
        Me.NotsTx.Location = New System.Drawing.Point(634, 294)
        Me.NotsTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.NotsTx.Multiline = True
        Me.NotsTx.Name = "NotsTx"
        Me.NotsTx.ReadOnly = True
        Me.NotsTx.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotsTx.Size = New System.Drawing.Size(382, 104)
        Me.NotsTx.TabIndex = 116
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Label9)
        Me.Panel2.Controls.Add(Me.MesahTx)
        Me.Panel2.Controls.Add(Label8)
        Me.Panel2.Controls.Add(Me.GrbTolTx)
        Me.Panel2.Controls.Add(Me.CarKrageCB)
        Me.Panel2.Controls.Add(Me.BrkatSbahaCB)
        Me.Panel2.Controls.Add(Me.ShmalTolTx)
        Me.Panel2.Controls.Add(Me.KhadmRoomCB)
        Me.Panel2.Controls.Add(Me.ShrqTolTx)
        Me.Panel2.Controls.Add(Me.ScurtyRoomCB)
        Me.Panel2.Controls.Add(Me.GnobTolTx)
        Me.Panel2.Controls.Add(Label3)
        Me.Panel2.Controls.Add(Me.HadiqaCB)
        Me.Panel2.Controls.Add(Label16)
        Me.Panel2.Controls.Add(Label2)
        Me.Panel2.Controls.Add(Label20)
        Me.Panel2.Controls.Add(Label21)
        Me.Panel2.Controls.Add(Me.TakeefCB)
        Me.Panel2.Controls.Add(Label22)
        Me.Panel2.Controls.Add(Label1)
        Me.Panel2.Controls.Add(Label23)
        Me.Panel2.Controls.Add(Label24)
        Me.Panel2.Location = New System.Drawing.Point(634, 39)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(383, 176)
        Me.Panel2.TabIndex = 111
        '
        'MesahTx
        '
        Me.MesahTx.BackColor = System.Drawing.Color.White
        Me.MesahTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VailgeBindingSource, "Aqar_Daf3Al_Oly", True))
        Me.MesahTx.Location = New System.Drawing.Point(7, 136)
        Me.MesahTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.MesahTx.MaxLength = 12
        Me.MesahTx.Name = "MesahTx"
        Me.MesahTx.ReadOnly = True
        Me.MesahTx.Size = New System.Drawing.Size(74, 24)
        Me.MesahTx.TabIndex = 21
        Me.MesahTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GrbTolTx
        '
        Me.GrbTolTx.BackColor = System.Drawing.Color.White
        Me.GrbTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VailgeBindingSource, "Mahlat_Grb", True))
        Me.GrbTolTx.Location = New System.Drawing.Point(7, 104)
        Me.GrbTolTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.GrbTolTx.MaxLength = 9
        Me.GrbTolTx.Name = "GrbTolTx"
        Me.GrbTolTx.ReadOnly = True
        Me.GrbTolTx.Size = New System.Drawing.Size(74, 24)
        Me.GrbTolTx.TabIndex = 19
        Me.GrbTolTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShmalTolTx
        '
        Me.ShmalTolTx.BackColor = System.Drawing.Color.White
        Me.ShmalTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VailgeBindingSource, "Mahlat_Shmal", True))
        Me.ShmalTolTx.Location = New System.Drawing.Point(7, 7)
        Me.ShmalTolTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.ShmalTolTx.MaxLength = 9
        Me.ShmalTolTx.Name = "ShmalTolTx"
        Me.ShmalTolTx.ReadOnly = True
        Me.ShmalTolTx.Size = New System.Drawing.Size(74, 24)
        Me.ShmalTolTx.TabIndex = 13
        Me.ShmalTolTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShrqTolTx
        '
        Me.ShrqTolTx.BackColor = System.Drawing.Color.White
        Me.ShrqTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VailgeBindingSource, "Mahlat_Sharq", True))
        Me.ShrqTolTx.Location = New System.Drawing.Point(7, 72)
        Me.ShrqTolTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.ShrqTolTx.MaxLength = 9
        Me.ShrqTolTx.Name = "ShrqTolTx"
        Me.ShrqTolTx.ReadOnly = True
        Me.ShrqTolTx.Size = New System.Drawing.Size(74, 24)
        Me.ShrqTolTx.TabIndex = 17
        Me.ShrqTolTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GnobTolTx
        '
        Me.GnobTolTx.BackColor = System.Drawing.Color.White
        Me.GnobTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VailgeBindingSource, "Mahlat_Gnob", True))
        Me.GnobTolTx.Location = New System.Drawing.Point(7, 39)
        Me.GnobTolTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.GnobTolTx.MaxLength = 9
        Me.GnobTolTx.Name = "GnobTolTx"
        Me.GnobTolTx.ReadOnly = True
        Me.GnobTolTx.Size = New System.Drawing.Size(74, 24)
        Me.GnobTolTx.TabIndex = 15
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
        Me.Panel1.Controls.Add(Label25)
        Me.Panel1.Controls.Add(Me.CountryCb)
        Me.Panel1.Controls.Add(Me.SharfatAddTx)
        Me.Panel1.Controls.Add(Me.GrafSumTx)
        Me.Panel1.Controls.Add(Me.MagalsAddTx)
        Me.Panel1.Controls.Add(Label26)
        Me.Panel1.Controls.Add(Me.BaytTypCB)
        Me.Panel1.Controls.Add(Label14)
        Me.Panel1.Controls.Add(Label11)
        Me.Panel1.Controls.Add(Me.MatabkhAddTx)
        Me.Panel1.Controls.Add(Label13)
        Me.Panel1.Controls.Add(Me.MalkNamATx)
        Me.Panel1.Controls.Add(Me.HamamatAddTx)
        Me.Panel1.Controls.Add(Me.MalkNoTx)
        Me.Panel1.Controls.Add(Me.TashtebTypCB)
        Me.Panel1.Controls.Add(Me.MaishaAddTx)
        Me.Panel1.Controls.Add(Label27)
        Me.Panel1.Controls.Add(Me.NomAddTx)
        Me.Panel1.Controls.Add(Label12)
        Me.Panel1.Controls.Add(Label28)
        Me.Panel1.Controls.Add(Label29)
        Me.Panel1.Controls.Add(Label7)
        Me.Panel1.Controls.Add(Label30)
        Me.Panel1.Controls.Add(Label6)
        Me.Panel1.Controls.Add(Label10)
        Me.Panel1.Controls.Add(Label31)
        Me.Panel1.Controls.Add(Me.MalkBros)
        Me.Panel1.Controls.Add(Me.MalkNew)
        Me.Panel1.Controls.Add(Label32)
        Me.Panel1.Controls.Add(Me.SakNoTx)
        Me.Panel1.Controls.Add(Label33)
        Me.Panel1.Controls.Add(Me.DatDP)
        Me.Panel1.Controls.Add(Label34)
        Me.Panel1.Controls.Add(Label35)
        Me.Panel1.Controls.Add(Me.AqarAgeTx)
        Me.Panel1.Controls.Add(Label36)
        Me.Panel1.Controls.Add(Me.WaghhCB)
        Me.Panel1.Controls.Add(Label3011)
        Me.Panel1.Location = New System.Drawing.Point(8, 39)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(621, 253)
        Me.Panel1.TabIndex = 109
        '
        'AqarNoTx
        '
        Me.AqarNoTx.BackColor = System.Drawing.Color.White
        Me.AqarNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VailgeBindingSource, "aqarId", True))
        Me.AqarNoTx.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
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
        Me.AqarNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VailgeBindingSource, "aqarName", True))
        Me.AqarNamATx.Location = New System.Drawing.Point(3, 9)
        Me.AqarNamATx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AqarNamATx.MaxLength = 60
        Me.AqarNamATx.Name = "AqarNamATx"
        Me.AqarNamATx.ReadOnly = True
        Me.AqarNamATx.Size = New System.Drawing.Size(340, 24)
        Me.AqarNamATx.TabIndex = 3
        '
        'AdresATx
        '
        Me.AdresATx.BackColor = System.Drawing.Color.White
        Me.AdresATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VailgeBindingSource, "staat", True))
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
        Me.DatTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VailgeBindingSource, "DatTx", True))
        Me.DatTx.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.DatTx.Location = New System.Drawing.Point(238, 144)
        Me.DatTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.DatTx.Name = "DatTx"
        Me.DatTx.ReadOnly = True
        Me.DatTx.Size = New System.Drawing.Size(105, 17)
        Me.DatTx.TabIndex = 19
        '
        'CityCb
        '
        Me.CityCb.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CityCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.VailgeBindingSource, Me.ZenmeRixDataSet.Vailge.CityIDColumn.ColumnName, True))
        Me.CityCb.DataSource = Me.ImgFnBindingSource
        Me.CityCb.DisplayMember = "الاسم"
        Me.CityCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CityCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CityCb.FormattingEnabled = True
        Me.CityCb.Location = New System.Drawing.Point(405, 105)
        Me.CityCb.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.CityCb.Name = "CityCb"
        Me.CityCb.Size = New System.Drawing.Size(130, 24)
        Me.CityCb.TabIndex = 15
        Me.CityCb.ValueMember = "ID"
        '
        'CountryCb
        '
        Me.CountryCb.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CountryCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.VailgeBindingSource, Me.ZenmeRixDataSet.Vailge.CountryIDColumn.ColumnName, True))
        Me.CountryCb.DataSource = Me.bindingSource1
        Me.CountryCb.DisplayMember = "الاسم"
        Me.CountryCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CountryCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CountryCb.FormattingEnabled = True
        Me.CountryCb.Location = New System.Drawing.Point(405, 74)
        Me.CountryCb.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.CountryCb.Name = "CountryCb"
        Me.CountryCb.Size = New System.Drawing.Size(130, 24)
        Me.CountryCb.TabIndex = 11
        Me.CountryCb.ValueMember = "ID"
        '
        'BaytTypCB
        '
        Me.BaytTypCB.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BaytTypCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VailgeBindingSource, "nom_shqa", True))
        Me.BaytTypCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BaytTypCB.FormattingEnabled = True
        Me.BaytTypCB.Items.AddRange(New Object() {"فيلا", "بناية", "مساحة أرض فضاء", "مبني تجاري", "مبني سكني", "مبني مختلط"})
        Me.BaytTypCB.Location = New System.Drawing.Point(405, 165)
        Me.BaytTypCB.MaxLength = 15
        Me.BaytTypCB.Name = "BaytTypCB"
        Me.BaytTypCB.Size = New System.Drawing.Size(129, 24)
        Me.BaytTypCB.TabIndex = 8
        '
        'MalkNamATx
        '
        Me.MalkNamATx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MalkNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VailgeBindingSource, "alaaMdaName", True))
        Me.MalkNamATx.Location = New System.Drawing.Point(61, 42)
        Me.MalkNamATx.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.MalkNamATx.Name = "MalkNamATx"
        Me.MalkNamATx.Size = New System.Drawing.Size(283, 29)
        Me.MalkNamATx.TabIndex = 7
        '
        'MalkNoTx
        '
        Me.MalkNoTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MalkNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VailgeBindingSource, "alaaMdaId", True))
        Me.MalkNoTx.Location = New System.Drawing.Point(424, 42)
        Me.MalkNoTx.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.MalkNoTx.Name = "MalkNoTx"
        Me.MalkNoTx.Size = New System.Drawing.Size(111, 29)
        Me.MalkNoTx.TabIndex = 5
        Me.MalkNoTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TashtebTypCB
        '
        Me.TashtebTypCB.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TashtebTypCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VailgeBindingSource, "nmt_tshtib", True))
        Me.TashtebTypCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TashtebTypCB.FormattingEnabled = True
        Me.TashtebTypCB.Items.AddRange(New Object() {"سوبر لوكس", "نص تشطيب", "سترة فقط"})
        Me.TashtebTypCB.Location = New System.Drawing.Point(4, 165)
        Me.TashtebTypCB.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TashtebTypCB.MaxLength = 10
        Me.TashtebTypCB.Name = "TashtebTypCB"
        Me.TashtebTypCB.Size = New System.Drawing.Size(97, 24)
        Me.TashtebTypCB.TabIndex = 24
        '
        'MalkBros
        '
        Me.MalkBros.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MalkBros.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MalkBros.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MalkBros.ForeColor = System.Drawing.SystemColors.ControlText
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
        Me.MalkNew.BackColor = System.Drawing.Color.WhiteSmoke
        Me.MalkNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MalkNew.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MalkNew.ForeColor = System.Drawing.SystemColors.ControlText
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
        Me.SakNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VailgeBindingSource, "EGaratId", True))
        Me.SakNoTx.Location = New System.Drawing.Point(405, 138)
        Me.SakNoTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.SakNoTx.MaxLength = 15
        Me.SakNoTx.Name = "SakNoTx"
        Me.SakNoTx.ReadOnly = True
        Me.SakNoTx.Size = New System.Drawing.Size(130, 24)
        Me.SakNoTx.TabIndex = 17
        Me.SakNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DatDP
        '
        Me.DatDP.CustomFormat = "yyy/MM/dd"
        Me.DatDP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.VailgeBindingSource, "date_Anthaa", True))
        Me.DatDP.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatDP.Location = New System.Drawing.Point(198, 140)
        Me.DatDP.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.DatDP.Name = "DatDP"
        Me.DatDP.RightToLeftLayout = True
        Me.DatDP.Size = New System.Drawing.Size(146, 24)
        Me.DatDP.TabIndex = 20
        '
        'AqarAgeTx
        '
        Me.AqarAgeTx.BackColor = System.Drawing.Color.White
        Me.AqarAgeTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VailgeBindingSource, "MbanyMsnaa", True))
        Me.AqarAgeTx.Location = New System.Drawing.Point(3, 138)
        Me.AqarAgeTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AqarAgeTx.MaxLength = 4
        Me.AqarAgeTx.Name = "AqarAgeTx"
        Me.AqarAgeTx.ReadOnly = True
        Me.AqarAgeTx.Size = New System.Drawing.Size(97, 24)
        Me.AqarAgeTx.TabIndex = 22
        Me.AqarAgeTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WaghhCB
        '
        Me.WaghhCB.BackColor = System.Drawing.Color.WhiteSmoke
        Me.WaghhCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VailgeBindingSource, "EGaratId", True))
        Me.WaghhCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WaghhCB.FormattingEnabled = True
        Me.WaghhCB.Items.AddRange(New Object() {"سوبر لوكس", "نص تشطيب", "سترة فقط", "كلاهما"})
        Me.WaghhCB.Location = New System.Drawing.Point(218, 165)
        Me.WaghhCB.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.WaghhCB.MaxLength = 20
        Me.WaghhCB.Name = "WaghhCB"
        Me.WaghhCB.Size = New System.Drawing.Size(125, 24)
        Me.WaghhCB.TabIndex = 26
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel4.Controls.Add(Label41)
        Me.Panel4.Controls.Add(Me.AqarStatCB)
        Me.Panel4.Location = New System.Drawing.Point(8, 294)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(621, 104)
        Me.Panel4.TabIndex = 110
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.VatTaxTx, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Label38, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.EgarPricTx, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.SomPricTx, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Label39, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TaxEgarLb, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Label40, 0, 0)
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
        Me.VatTaxTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VailgeBindingSource, "Egar_bldon_tax", True))
        Me.VatTaxTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VatTaxTx.Location = New System.Drawing.Point(337, 38)
        Me.VatTaxTx.Margin = New System.Windows.Forms.Padding(1)
        Me.VatTaxTx.MaxLength = 12
        Me.VatTaxTx.Name = "VatTaxTx"
        Me.VatTaxTx.Size = New System.Drawing.Size(121, 24)
        Me.VatTaxTx.TabIndex = 5
        Me.VatTaxTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EgarPricTx
        '
        Me.EgarPricTx.BackColor = System.Drawing.Color.WhiteSmoke
        Me.EgarPricTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VailgeBindingSource, "ED_Alaagd", True))
        Me.EgarPricTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EgarPricTx.Location = New System.Drawing.Point(164, 38)
        Me.EgarPricTx.Margin = New System.Windows.Forms.Padding(1)
        Me.EgarPricTx.MaxLength = 12
        Me.EgarPricTx.Name = "EgarPricTx"
        Me.EgarPricTx.ReadOnly = True
        Me.EgarPricTx.Size = New System.Drawing.Size(171, 24)
        Me.EgarPricTx.TabIndex = 6
        Me.EgarPricTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SomPricTx
        '
        Me.SomPricTx.BackColor = System.Drawing.Color.White
        Me.SomPricTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VailgeBindingSource, "salary", True))
        Me.SomPricTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SomPricTx.Location = New System.Drawing.Point(1, 38)
        Me.SomPricTx.Margin = New System.Windows.Forms.Padding(1)
        Me.SomPricTx.MaxLength = 12
        Me.SomPricTx.Name = "SomPricTx"
        Me.SomPricTx.ReadOnly = True
        Me.SomPricTx.Size = New System.Drawing.Size(161, 24)
        Me.SomPricTx.TabIndex = 7
        Me.SomPricTx.TabStop = False
        Me.SomPricTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TaxEgarLb
        '
        Me.TaxEgarLb.AutoSize = True
        Me.TaxEgarLb.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TaxEgarLb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxEgarLb.Location = New System.Drawing.Point(337, 1)
        Me.TaxEgarLb.Margin = New System.Windows.Forms.Padding(1)
        Me.TaxEgarLb.Name = "TaxEgarLb"
        Me.TaxEgarLb.Size = New System.Drawing.Size(121, 35)
        Me.TaxEgarLb.TabIndex = 1
        Me.TaxEgarLb.Text = "ضريبه الايجار"
        Me.TaxEgarLb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EgarNoTaxTx
        '
        Me.EgarNoTaxTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EgarNoTaxTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EgarNoTaxTx.Location = New System.Drawing.Point(460, 38)
        Me.EgarNoTaxTx.Margin = New System.Windows.Forms.Padding(1)
        Me.EgarNoTaxTx.Name = "EgarNoTaxTx"
        Me.EgarNoTaxTx.Size = New System.Drawing.Size(158, 24)
        Me.EgarNoTaxTx.TabIndex = 4
        Me.EgarNoTaxTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AqarStatCB
        '
        Me.AqarStatCB.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AqarStatCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VailgeBindingSource, "Employeid", True))
        Me.AqarStatCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AqarStatCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AqarStatCB.FormattingEnabled = True
        Me.AqarStatCB.Items.AddRange(New Object() {"يوميات", "اسبوعي", "شهري"})
        Me.AqarStatCB.Location = New System.Drawing.Point(403, 3)
        Me.AqarStatCB.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AqarStatCB.Name = "AqarStatCB"
        Me.AqarStatCB.Size = New System.Drawing.Size(118, 24)
        Me.AqarStatCB.TabIndex = 1
        '
        'MalkIDTx
        '
        Me.MalkIDTx.BackColor = System.Drawing.Color.White
        Me.MalkIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MalkIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VailgeBindingSource, "ID", True))
        Me.MalkIDTx.Font = New System.Drawing.Font("Segoe UI", 6.0!)
        Me.MalkIDTx.Location = New System.Drawing.Point(2, 3)
        Me.MalkIDTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.MalkIDTx.Name = "MalkIDTx"
        Me.MalkIDTx.Size = New System.Drawing.Size(6, 10)
        Me.MalkIDTx.TabIndex = 122
        '
        'AqarIDTx
        '
        Me.AqarIDTx.BackColor = System.Drawing.Color.White
        Me.AqarIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AqarIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VailgeBindingSource, "ID", True))
        Me.AqarIDTx.Font = New System.Drawing.Font("Segoe UI", 6.0!)
        Me.AqarIDTx.Location = New System.Drawing.Point(2, 3)
        Me.AqarIDTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AqarIDTx.Name = "AqarIDTx"
        Me.AqarIDTx.Size = New System.Drawing.Size(6, 10)
        Me.AqarIDTx.TabIndex = 123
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
        Me.TableLayoutPanel2.TabIndex = 124
        '
        'AkdNoTx
        '
        Me.AkdNoTx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AkdNoTx.AutoSize = True
        Me.AkdNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VailgeBindingSource, "alaaServiceNam", True))
        Me.AkdNoTx.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.AkdNoTx.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.AkdNoTx.Location = New System.Drawing.Point(825, 3)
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
        Me.AqdEgar.BackColor = System.Drawing.Color.WhiteSmoke
        Me.AqdEgar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AqdEgar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AqdEgar.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AqdEgar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AqdEgar.Location = New System.Drawing.Point(888, 1)
        Me.AqdEgar.Margin = New System.Windows.Forms.Padding(5, 1, 1, 1)
        Me.AqdEgar.Name = "AqdEgar"
        Me.AqdEgar.Size = New System.Drawing.Size(131, 31)
        Me.AqdEgar.TabIndex = 0
        Me.AqdEgar.Text = "خصائص العقد/عقار"
        Me.AqdEgar.UseVisualStyleBackColor = False
        '
        'RaqmTx
        '
        Me.RaqmTx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RaqmTx.AutoSize = True
        Me.RaqmTx.Location = New System.Drawing.Point(849, 3)
        Me.RaqmTx.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.RaqmTx.Name = "RaqmTx"
        Me.RaqmTx.Size = New System.Drawing.Size(38, 27)
        Me.RaqmTx.TabIndex = 97
        Me.RaqmTx.Text = "رقم العقد"
        Me.RaqmTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MoagrahCB
        '
        Me.MoagrahCB.BackColor = System.Drawing.Color.LightCoral
        Me.MoagrahCB.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MoagrahCB.DataBindings.Add(New System.Windows.Forms.Binding("Enabled", Me.VailgeBindingSource, "slaMahls", True))
        Me.MoagrahCB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MoagrahCB.Enabled = False
        Me.MoagrahCB.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.MoagrahCB.ForeColor = System.Drawing.Color.Red
        Me.MoagrahCB.Location = New System.Drawing.Point(3, 3)
        Me.MoagrahCB.Name = "MoagrahCB"
        Me.MoagrahCB.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.MoagrahCB.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MoagrahCB.Size = New System.Drawing.Size(819, 27)
        Me.MoagrahCB.TabIndex = 96
        Me.MoagrahCB.Text = "عقار مؤجر"
        Me.MoagrahCB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MoagrahCB.UseVisualStyleBackColor = True
        '
        'Vailge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1024, 476)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.AqarGhrdTX)
        Me.Controls.Add(Me.BLoction1)
        Me.Controls.Add(Me.BLoction)
        Me.Controls.Add(Me.LoctionTx)
        Me.Controls.Add(Label18)
        Me.Controls.Add(Me.NotsTx)
        Me.Controls.Add(Label17)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.MalkIDTx)
        Me.Controls.Add(Me.AqarIDTx)
        Me.Controls.Add(Me.Tol_Btn)
        Me.Controls.Add(Me.Tnql)
        Me.Controls.Add(Label15)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Vailge"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "العقود"
        CType(Me.Tol_Btn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tol_Btn.ResumeLayout(False)
        Me.Tol_Btn.PerformLayout()
        CType(Me.VailgeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tnql.ResumeLayout(False)
        Me.Tnql.PerformLayout()
        CType(Me.ImgFnBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrafSumTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MagalsAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MatabkhAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HamamatAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SharfatAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaishaAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NomAddTx, System.ComponentModel.ISupportInitialize).EndInit()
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

End Class
