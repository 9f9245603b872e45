Partial Class Amaer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label4 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label
        Dim Label33 As System.Windows.Forms.Label
        Dim Label34 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Amaer))
        Me.Tol_Btn = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.Mst_BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenmeRixDataSet = New ZenmeRixDataSet()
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
        Me.Mst_BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tnql_BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DltEgarCMD = New System.Data.OleDb.OleDbCommand()
        Me.InsertEgarCMD = New System.Data.OleDb.OleDbCommand()
        Me.SelctEgarCMD = New System.Data.OleDb.OleDbCommand()
        Me.UpdateEgarCMD = New System.Data.OleDb.OleDbCommand()
        Me.Mst_TableAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.Tnql_TableAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.DeletCarCMD = New System.Data.OleDb.OleDbCommand()
        Me.UpdateCarCMD = New System.Data.OleDb.OleDbCommand()
        Me.InsertCarCMD = New System.Data.OleDb.OleDbCommand()
        Me.SelctCarCMD = New System.Data.OleDb.OleDbCommand()
        Me.MostagryTableAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.DeleteMalk = New System.Data.OleDb.OleDbCommand()
        Me.UpdateMalk = New System.Data.OleDb.OleDbCommand()
        Me.InsertMalk = New System.Data.OleDb.OleDbCommand()
        Me.SelctMalk = New System.Data.OleDb.OleDbCommand()
        Me.AqarIDTx = New System.Windows.Forms.TextBox()
        Me.MalkIDTx = New System.Windows.Forms.TextBox()
        Me.AqarStatCB = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.VatTaxTx = New System.Windows.Forms.TextBox()
        Me.EgarPricTx = New System.Windows.Forms.TextBox()
        Me.SomPricTx = New System.Windows.Forms.TextBox()
        Me.TaxEgarLb = New System.Windows.Forms.Label()
        Me.EgarNoTaxTx = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.WaghhCB = New System.Windows.Forms.ComboBox()
        Me.CarStopCB = New System.Windows.Forms.ComboBox()
        Me.AqarAgeTx = New System.Windows.Forms.TextBox()
        Me.DatDP = New System.Windows.Forms.DateTimePicker()
        Me.SakNoTx = New System.Windows.Forms.TextBox()
        Me.MalkNew = New System.Windows.Forms.Button()
        Me.MalkBros = New System.Windows.Forms.Button()
        Me.TashtebTypCB = New System.Windows.Forms.ComboBox()
        Me.MalkNoTx = New System.Windows.Forms.Label()
        Me.MalkNamATx = New System.Windows.Forms.Label()
        Me.CountryCb = New System.Windows.Forms.ComboBox()
        Me.CityCb = New System.Windows.Forms.ComboBox()
        Me.DatTx = New System.Windows.Forms.TextBox()
        Me.AdresATx = New System.Windows.Forms.TextBox()
        Me.AqarNamATx = New System.Windows.Forms.TextBox()
        Me.AqarNoTx = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ShaqaAddTx = New System.Windows.Forms.NumericUpDown()
        Me.RomAddTx = New System.Windows.Forms.NumericUpDown()
        Me.MahlAddTx = New System.Windows.Forms.NumericUpDown()
        Me.GnobTolTx = New System.Windows.Forms.TextBox()
        Me.TakeefCB = New System.Windows.Forms.CheckBox()
        Me.ShrqTolTx = New System.Windows.Forms.TextBox()
        Me.MasadCB = New System.Windows.Forms.CheckBox()
        Me.ShmalTolTx = New System.Windows.Forms.TextBox()
        Me.TawbkAddTx = New System.Windows.Forms.NumericUpDown()
        Me.GrbTolTx = New System.Windows.Forms.TextBox()
        Me.MesahTx = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.NotsTx = New System.Windows.Forms.TextBox()
        Me.LoctionTx = New System.Windows.Forms.TextBox()
        Me.BLoction = New System.Windows.Forms.Button()
        Me.BLoction1 = New System.Windows.Forms.Button()
        Me.AqarGhrdTX = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.AkdNoTx = New System.Windows.Forms.LinkLabel()
        Me.AqdEgar = New System.Windows.Forms.Button()
        Me.RaqmTx = New System.Windows.Forms.Label()
        Me.MoagrahCB = New System.Windows.Forms.CheckBox()
        Label4 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label22 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label23 = New System.Windows.Forms.Label()
        Label32 = New System.Windows.Forms.Label()
        Label33 = New System.Windows.Forms.Label()
        Label34 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        Label31 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label25 = New System.Windows.Forms.Label()
        Label24 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        CType(Me.Tol_Btn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tol_Btn.SuspendLayout()
        CType(Me.Mst_BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tnql.SuspendLayout()
        CType(Me.Mst_BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tnql_BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.ShaqaAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RomAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MahlAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TawbkAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(521, 7)
        Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(74, 19)
        Label4.TabIndex = 0
        Label4.Text = "القطعه :"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.BackColor = Global.ZenmeRix.My.Resources.Resources.Bottom_BackClr
        Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Label9.Location = New System.Drawing.Point(460, 1)
        Label9.Margin = New System.Windows.Forms.Padding(1)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(158, 33)
        Label9.TabIndex = 0
        Label9.Text = "السعر بدون ضريبه"
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.BackColor = Global.ZenmeRix.My.Resources.Resources.Bottom_BackClr
        Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Label10.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Label10.Location = New System.Drawing.Point(164, 1)
        Label10.Margin = New System.Windows.Forms.Padding(1)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(171, 33)
        Label10.TabIndex = 2
        Label10.Text = "سعر القطعه"
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Label11.Location = New System.Drawing.Point(5, 0)
        Label11.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(153, 35)
        Label11.TabIndex = 3
        Label11.Text = "سعر القطعه بعد ضريبه"
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(98, 177)
        Label12.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(108, 19)
        Label12.TabIndex = 27
        Label12.Text = "اسم الخيخصخخ  :"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(339, 177)
        Label13.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(60, 19)
        Label13.TabIndex = 25
        Label13.Text = "الحاله   :"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(520, 177)
        Label14.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(89, 19)
        Label14.TabIndex = 23
        Label14.Text = "موقف السيارت   :"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(103, 142)
        Label15.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(71, 19)
        Label15.TabIndex = 21
        Label15.Text = "عمر البناء :"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(533, 143)
        Label16.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(70, 19)
        Label16.TabIndex = 16
        Label16.Text = "إدخال في   :"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(347, 144)
        Label26.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(46, 19)
        Label26.TabIndex = 18
        Label26.Text = "عند :"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(342, 78)
        Label20.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(55, 19)
        Label20.TabIndex = 12
        Label20.Text = "المدينه     :"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(342, 46)
        Label21.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(78, 19)
        Label21.TabIndex = 6
        Label21.Text = "عنوان القطعه : "
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(531, 45)
        Label17.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(76, 19)
        Label17.TabIndex = 4
        Label17.Text = "نوع المباني :"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(341, 12)
        Label22.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(75, 19)
        Label22.TabIndex = 2
        Label22.Text = "عنوان القطعه   :"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(531, 78)
        Label18.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(49, 19)
        Label18.TabIndex = 10
        Label18.Text = "الدوله    :"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(531, 108)
        Label19.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(55, 19)
        Label19.TabIndex = 14
        Label19.Text = "المدينه     : "
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(531, 12)
        Label23.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(73, 19)
        Label23.TabIndex = 0
        Label23.Text = "رقم القطعه  :"
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Location = New System.Drawing.Point(291, 36)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(79, 19)
        Label32.TabIndex = 2
        Label32.Text = "رقم القطعه  :"
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Location = New System.Drawing.Point(291, 65)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(74, 19)
        Label33.TabIndex = 4
        Label33.Text = "برنامج البناء :"
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Location = New System.Drawing.Point(86, 72)
        Label34.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(81, 19)
        Label34.TabIndex = 16
        Label34.Text = "نسبه الاراضي :"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Location = New System.Drawing.Point(291, 94)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(85, 19)
        Label30.TabIndex = 6
        Label30.Text = "تصريح البناء :"
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Location = New System.Drawing.Point(86, 44)
        Label31.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(82, 19)
        Label31.TabIndex = 14
        Label31.Text = "الاراضي الزوجيه :"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(86, 104)
        Label8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(73, 19)
        Label8.TabIndex = 18
        Label8.Text = "نسبه المباني :"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(293, 145)
        Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(57, 19)
        Label1.TabIndex = 10
        Label1.Text = "قراءة في   "
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(86, 7)
        Label5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(86, 19)
        Label5.TabIndex = 12
        Label5.Text = "العمر الافتراضي :"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(294, 118)
        Label7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(58, 19)
        Label7.TabIndex = 8
        Label7.Text = "ساكن في :"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(86, 136)
        Label6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(100, 19)
        Label6.TabIndex = 20
        Label6.Text = "مصاريف البناء   :"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(291, 8)
        Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(86, 19)
        Label2.TabIndex = 0
        Label2.Text = "رقم الاوراق  :"
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Location = New System.Drawing.Point(635, 259)
        Label25.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(105, 19)
        Label25.TabIndex = 9
        Label25.Text = "عنوان السجل:"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Label24.ForeColor = System.Drawing.Color.Blue
        Label24.Location = New System.Drawing.Point(640, 279)
        Label24.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(59, 17)
        Label24.TabIndex = 10
        Label24.Text = "---"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(631, 226)
        Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(109, 19)
        Label3.TabIndex = 8
        Label3.Text = "تفاصيل الملاحظات :"
        '
        'Tol_Btn
        '
        Me.Tol_Btn.AddNewItem = Nothing
        Me.Tol_Btn.AutoSize = False
        Me.Tol_Btn.BackColor = Global.ZenmeRix.My.Resources.Resources.Tol_Bottnav_BackClr
        Me.Tol_Btn.BindingSource = Me.Mst_BindingSource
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
        Me.Tol_Btn.TabIndex = 12
        Me.Tol_Btn.TabStop = True
        Me.Tol_Btn.Text = "bindingNavigator1"
        '
        'Mst_BindingSource
        '
        Me.Mst_BindingSource.DataMember = "Amaer"
        Me.Mst_BindingSource.DataSource = Me.ZenmeRixDataSet
        '
        'ZenmeRixDataSet
        '
        Me.ZenmeRixDataSet.DataSetName = "ZenmeRixDataSet"
        Me.ZenmeRixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BNew
        '
        Me.BNew.Enabled = False
        Me.BNew.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.BNew.Image = Global.ZenmeRix.My.Resources.Resources.AddNew_btn
        Me.BNew.Name = "BNew"
        Me.BNew.RightToLeftAutoMirrorImage = True
        Me.BNew.Size = New System.Drawing.Size(84, 48)
        Me.BNew.Text = "اضافه جديد"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 51)
        '
        'BSav
        '
        Me.BSav.Enabled = False
        Me.BSav.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.BSav.Image = Global.ZenmeRix.My.Resources.Resources.save_btn
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(82, 48)
        Me.BSav.Text = "زخيره   "
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 51)
        '
        'BEdt
        '
        Me.BEdt.Enabled = False
        Me.BEdt.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.BEdt.Image = Global.ZenmeRix.My.Resources.Resources.Edt_Btn
        Me.BEdt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(91, 48)
        Me.BEdt.Text = "تعديل   "
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 51)
        '
        'BDelt
        '
        Me.BDelt.Enabled = False
        Me.BDelt.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.BDelt.Image = Global.ZenmeRix.My.Resources.Resources.Delt
        Me.BDelt.Name = "BDelt"
        Me.BDelt.RightToLeftAutoMirrorImage = True
        Me.BDelt.Size = New System.Drawing.Size(85, 48)
        Me.BDelt.Text = "مسح   "
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 51)
        '
        'BFind
        '
        Me.BFind.Enabled = False
        Me.BFind.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.BFind.Image = Global.ZenmeRix.My.Resources.Resources.Find_Btn
        Me.BFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BFind.Name = "BFind"
        Me.BFind.Size = New System.Drawing.Size(78, 48)
        Me.BFind.Text = "بحـــث    "
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 51)
        '
        'BPrnt
        '
        Me.BPrnt.Enabled = False
        Me.BPrnt.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.BPrnt.Image = Global.ZenmeRix.My.Resources.Resources.prnt_Btn
        Me.BPrnt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.Size = New System.Drawing.Size(113, 48)
        Me.BPrnt.Text = "طباعه      "
        '
        'BExt
        '
        Me.BExt.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExt.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.BExt.Image = Global.ZenmeRix.My.Resources.Resources.Exit_Btn
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(93, 48)
        Me.BExt.Text = "الخـروج    "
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
        Me.BReport.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.BReport.Image = Global.ZenmeRix.My.Resources.Resources.Report_Btn
        Me.BReport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BReport.Name = "BReport"
        Me.BReport.Size = New System.Drawing.Size(85, 48)
        Me.BReport.Text = "تقارير"
        '
        'RB_Mstagry
        '
        Me.RB_Mstagry.Name = "RB_Mstagry"
        Me.RB_Mstagry.Size = New System.Drawing.Size(189, 24)
        Me.RB_Mstagry.Text = "عقد مستأجرين"
        '
        'RB_Mosafat
        '
        Me.RB_Mosafat.Name = "RB_Mosafat"
        Me.RB_Mosafat.Size = New System.Drawing.Size(189, 24)
        Me.RB_Mosafat.Text = "عقد المشتريت"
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
        Me.Tnql.BindingSource = Me.Mst_BindingSource
        Me.Tnql.CountItem = Me.ToolStripLabel1
        Me.Tnql.CountItemFormat = "سجل من {0}"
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
        Me.Tnql.TabIndex = 13
        Me.Tnql.Text = "bindingNavigator1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripLabel1.Text = "سجل من"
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
        Me.MovFrst.Text = "السجل الاول"
        '
        'Movprv
        '
        Me.Movprv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Movprv.Image = Global.ZenmeRix.My.Resources.Resources.MovPrv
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
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.BackColor = Global.ZenmeRix.My.Resources.Resources.Tol_Bottnav_BackClr
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox1.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(114, 25)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolStripTextBox1.ToolTipText = "الرقم الحالى"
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
        Me.MovNxt.Text = "التالى"
        '
        'MovLast
        '
        Me.MovLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovLast.Image = Global.ZenmeRix.My.Resources.Resources.MovLast
        Me.MovLast.Name = "MovLast"
        Me.MovLast.RightToLeftAutoMirrorImage = True
        Me.MovLast.Size = New System.Drawing.Size(23, 22)
        Me.MovLast.Text = "السجل الاخيرة"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(84, 22)
        Me.ToolStripLabel2.Text = "سجل     من  :"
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
        Me.TSDViowRow.Text = "حدد عدد السجلات"
        Me.TSDViowRow.ToolTipText = "عدد السجلات : "
        '
        'TSMAll
        '
        Me.TSMAll.Name = "TSMAll"
        Me.TSMAll.Size = New System.Drawing.Size(161, 22)
        Me.TSMAll.Text = "عدد الكلى"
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
        Me.ViowRowLbl.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.ViowRowLbl.Name = "ViowRowLbl"
        Me.ViowRowLbl.Size = New System.Drawing.Size(16, 22)
        Me.ViowRowLbl.Text = "0"
        '
        'Mst_BindingSource1
        '
        Me.Mst_BindingSource1.DataMember = "Cities"
        Me.Mst_BindingSource1.DataSource = Me.ZenmeRixDataSet
        '
        'Tnql_BindingSource
        '
        Me.Tnql_BindingSource.DataMember = "Countries"
        Me.Tnql_BindingSource.DataSource = Me.ZenmeRixDataSet
        '
        'Mst_TableAdapter
        '
        Me.Mst_TableAdapter.DeleteCommand = Me.DltEgarCMD
        Me.Mst_TableAdapter.InsertCommand = Me.InsertEgarCMD
        Me.Mst_TableAdapter.SelectCommand = Me.SelctEgarCMD
        Me.Mst_TableAdapter.UpdateCommand = Me.UpdateEgarCMD
        '
        'MostagryTableAdapter
        '
        Me.MostagryTableAdapter.DeleteCommand = Me.DeletCarCMD
        Me.MostagryTableAdapter.InsertCommand = Me.InsertCarCMD
        Me.MostagryTableAdapter.SelectCommand = Me.SelctCarCMD
        Me.MostagryTableAdapter.UpdateCommand = Me.UpdateCarCMD
        '
        'Tnql_TableAdapter
        '
        Me.Tnql_TableAdapter.DeleteCommand = Me.DeleteMalk
        Me.Tnql_TableAdapter.InsertCommand = Me.InsertMalk
        Me.Tnql_TableAdapter.SelectCommand = Me.SelctMalk
        Me.Tnql_TableAdapter.UpdateCommand = Me.UpdateMalk
        '
        'AqarIDTx
        '
        Me.AqarIDTx.BackColor = System.Drawing.Color.White
        Me.AqarIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AqarIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mst_BindingSource, "Egar_No", True))
        Me.AqarIDTx.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.AqarIDTx.Location = New System.Drawing.Point(1, 3)
        Me.AqarIDTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AqarIDTx.Name = "AqarIDTx"
        Me.AqarIDTx.Size = New System.Drawing.Size(6, 10)
        Me.AqarIDTx.TabIndex = 92
        '
        'MalkIDTx
        '
        Me.MalkIDTx.BackColor = System.Drawing.Color.White
        Me.MalkIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MalkIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mst_BindingSource, "Malk_Id", True))
        Me.MalkIDTx.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.MalkIDTx.Location = New System.Drawing.Point(1, 3)
        Me.MalkIDTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.MalkIDTx.Name = "MalkIDTx"
        Me.MalkIDTx.Size = New System.Drawing.Size(6, 10)
        Me.MalkIDTx.TabIndex = 91
        '
        'AqarStatCB
        '
        Me.AqarStatCB.BackColor = Global.ZenmeRix.My.Resources.Resources.Bottom_BackClr
        Me.AqarStatCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mst_BindingSource, "Egar_Status", True))
        Me.AqarStatCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AqarStatCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AqarStatCB.FormattingEnabled = True
        Me.AqarStatCB.Items.AddRange(New Object() {"عقداري", "عقد قابل للتعديل", "ايجار سنوي"})
        Me.AqarStatCB.Location = New System.Drawing.Point(403, 3)
        Me.AqarStatCB.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AqarStatCB.Name = "AqarStatCB"
        Me.AqarStatCB.Size = New System.Drawing.Size(118, 26)
        Me.AqarStatCB.TabIndex = 1
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.VatTaxTx, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Label11, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.EgarPricTx, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.SomPricTx, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Label10, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TaxEgarLb, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Label9, 0, 0)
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
        Me.VatTaxTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mst_BindingSource, "nasab3", True))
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
        Me.EgarPricTx.BackColor = Global.ZenmeRix.My.Resources.Resources.Bottom_BackClr
        Me.EgarPricTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mst_BindingSource, "Soa3", True))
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
        Me.SomPricTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mst_BindingSource, "Egar_Price", True))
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
        Me.TaxEgarLb.BackColor = Global.ZenmeRix.My.Resources.Resources.Bottom_BackClr
        Me.TaxEgarLb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxEgarLb.Location = New System.Drawing.Point(337, 1)
        Me.TaxEgarLb.Margin = New System.Windows.Forms.Padding(1)
        Me.TaxEgarLb.Name = "TaxEgarLb"
        Me.TaxEgarLb.Size = New System.Drawing.Size(121, 33)
        Me.TaxEgarLb.TabIndex = 1
        Me.TaxEgarLb.Text = "قيمة الضريبه"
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
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel3.Controls.Add(Label4)
        Me.Panel3.Controls.Add(Me.AqarStatCB)
        Me.Panel3.Location = New System.Drawing.Point(7, 294)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(621, 104)
        Me.Panel3.TabIndex = 0
        '
        'WaghhCB
        '
        Me.WaghhCB.BackColor = Global.ZenmeRix.My.Resources.Resources.Bottom_BackClr
        Me.WaghhCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mst_BindingSource, "Egar_col", True))
        Me.WaghhCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WaghhCB.FormattingEnabled = True
        Me.WaghhCB.Items.AddRange(New Object() {"مكتملة", "غير مكتملة", "نصف مكتملة", "مهملة"})
        Me.WaghhCB.Location = New System.Drawing.Point(217, 172)
        Me.WaghhCB.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.WaghhCB.MaxLength = 20
        Me.WaghhCB.Name = "WaghhCB"
        Me.WaghhCB.Size = New System.Drawing.Size(125, 26)
        Me.WaghhCB.TabIndex = 26
        '
        'CarStopCB
        '
        Me.CarStopCB.BackColor = Global.ZenmeRix.My.Resources.Resources.Bottom_BackClr
        Me.CarStopCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mst_BindingSource, "Ras_Mal_Ramz_Rkam", True))
        Me.CarStopCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CarStopCB.FormattingEnabled = True
        Me.CarStopCB.Items.AddRange(New Object() {"لا يوجد", "التالت", "أرضى"})
        Me.CarStopCB.Location = New System.Drawing.Point(3, 172)
        Me.CarStopCB.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.CarStopCB.MaxLength = 15
        Me.CarStopCB.Name = "CarStopCB"
        Me.CarStopCB.Size = New System.Drawing.Size(97, 26)
        Me.CarStopCB.TabIndex = 28
        '
        'AqarAgeTx
        '
        Me.AqarAgeTx.BackColor = System.Drawing.Color.White
        Me.AqarAgeTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mst_BindingSource, "Egar_age", True))
        Me.AqarAgeTx.Location = New System.Drawing.Point(3, 138)
        Me.AqarAgeTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AqarAgeTx.MaxLength = 4
        Me.AqarAgeTx.Name = "AqarAgeTx"
        Me.AqarAgeTx.ReadOnly = True
        Me.AqarAgeTx.Size = New System.Drawing.Size(97, 26)
        Me.AqarAgeTx.TabIndex = 22
        Me.AqarAgeTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DatDP
        '
        Me.DatDP.CustomFormat = "dd/MM/yyyy"
        Me.DatDP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Mst_BindingSource, "Egar_Date", True))
        Me.DatDP.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatDP.Location = New System.Drawing.Point(198, 140)
        Me.DatDP.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.DatDP.Name = "DatDP"
        Me.DatDP.RightToLeftLayout = True
        Me.DatDP.Size = New System.Drawing.Size(146, 26)
        Me.DatDP.TabIndex = 20
        '
        'SakNoTx
        '
        Me.SakNoTx.BackColor = System.Drawing.Color.White
        Me.SakNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mst_BindingSource, "Egar_sakn", True))
        Me.SakNoTx.Location = New System.Drawing.Point(405, 138)
        Me.SakNoTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.SakNoTx.MaxLength = 15
        Me.SakNoTx.Name = "SakNoTx"
        Me.SakNoTx.ReadOnly = True
        Me.SakNoTx.Size = New System.Drawing.Size(130, 26)
        Me.SakNoTx.TabIndex = 17
        Me.SakNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MalkNew
        '
        Me.MalkNew.BackColor = Global.ZenmeRix.My.Resources.Resources.Tol_Bottnav_BackClr
        Me.MalkNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MalkNew.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MalkNew.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.MalkNew.Location = New System.Drawing.Point(3, 42)
        Me.MalkNew.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.MalkNew.Name = "MalkNew"
        Me.MalkNew.Size = New System.Drawing.Size(29, 30)
        Me.MalkNew.TabIndex = 9
        Me.MalkNew.Text = "...+"
        Me.MalkNew.UseVisualStyleBackColor = False
        '
        'MalkBros
        '
        Me.MalkBros.BackColor = Global.ZenmeRix.My.Resources.Resources.Tol_Bottnav_BackClr
        Me.MalkBros.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MalkBros.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MalkBros.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.MalkBros.Image = Global.ZenmeRix.My.Resources.Resources.Bros
        Me.MalkBros.Location = New System.Drawing.Point(32, 42)
        Me.MalkBros.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.MalkBros.Name = "MalkBros"
        Me.MalkBros.Size = New System.Drawing.Size(29, 30)
        Me.MalkBros.TabIndex = 8
        Me.MalkBros.UseVisualStyleBackColor = False
        '
        'TashtebTypCB
        '
        Me.TashtebTypCB.BackColor = Global.ZenmeRix.My.Resources.Resources.Bottom_BackClr
        Me.TashtebTypCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mst_BindingSource, "Taht7yd_type", True))
        Me.TashtebTypCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TashtebTypCB.FormattingEnabled = True
        Me.TashtebTypCB.Items.AddRange(New Object() {"شبه مشطب", "بلا تشطيب", "تحت التشطيب"})
        Me.TashtebTypCB.Location = New System.Drawing.Point(405, 172)
        Me.TashtebTypCB.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TashtebTypCB.MaxLength = 10
        Me.TashtebTypCB.Name = "TashtebTypCB"
        Me.TashtebTypCB.Size = New System.Drawing.Size(117, 26)
        Me.TashtebTypCB.TabIndex = 24
        '
        'MalkNoTx
        '
        Me.MalkNoTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MalkNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mst_BindingSource, "Malk_No", True))
        Me.MalkNoTx.Location = New System.Drawing.Point(424, 42)
        Me.MalkNoTx.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.MalkNoTx.Name = "MalkNoTx"
        Me.MalkNoTx.Size = New System.Drawing.Size(111, 29)
        Me.MalkNoTx.TabIndex = 5
        Me.MalkNoTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MalkNamATx
        '
        Me.MalkNamATx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MalkNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mst_BindingSource, "Malk_Name", True))
        Me.MalkNamATx.Location = New System.Drawing.Point(61, 42)
        Me.MalkNamATx.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.MalkNamATx.Name = "MalkNamATx"
        Me.MalkNamATx.Size = New System.Drawing.Size(283, 29)
        Me.MalkNamATx.TabIndex = 7
        '
        'CountryCb
        '
        Me.CountryCb.BackColor = Global.ZenmeRix.My.Resources.Resources.Bottom_BackClr
        Me.CountryCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Mst_BindingSource, "Zmza", True))
        Me.CountryCb.DataSource = Me.Tnql_BindingSource
        Me.CountryCb.DisplayMember = "City_Name"
        Me.CountryCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CountryCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CountryCb.FormattingEnabled = True
        Me.CountryCb.Location = New System.Drawing.Point(405, 74)
        Me.CountryCb.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.CountryCb.Name = "CountryCb"
        Me.CountryCb.Size = New System.Drawing.Size(130, 26)
        Me.CountryCb.TabIndex = 11
        Me.CountryCb.ValueMember = "Code"
        '
        'CityCb
        '
        Me.CityCb.BackColor = Global.ZenmeRix.My.Resources.Resources.Bottom_BackClr
        Me.CityCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.Mst_BindingSource, "City_Id", True))
        Me.CityCb.DataSource = Me.Mst_BindingSource1
        Me.CityCb.DisplayMember = "City_Name"
        Me.CityCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CityCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CityCb.FormattingEnabled = True
        Me.CityCb.Location = New System.Drawing.Point(405, 105)
        Me.CityCb.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.CityCb.Name = "CityCb"
        Me.CityCb.Size = New System.Drawing.Size(130, 26)
        Me.CityCb.TabIndex = 15
        Me.CityCb.ValueMember = "Code"
        '
        'DatTx
        '
        Me.DatTx.BackColor = System.Drawing.Color.White
        Me.DatTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DatTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mst_BindingSource, "DatTx", True))
        Me.DatTx.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.DatTx.Location = New System.Drawing.Point(238, 144)
        Me.DatTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.DatTx.Name = "DatTx"
        Me.DatTx.ReadOnly = True
        Me.DatTx.Size = New System.Drawing.Size(105, 17)
        Me.DatTx.TabIndex = 19
        '
        'AdresATx
        '
        Me.AdresATx.BackColor = System.Drawing.Color.White
        Me.AdresATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mst_BindingSource, "Aqar_Address", True))
        Me.AdresATx.Location = New System.Drawing.Point(3, 74)
        Me.AdresATx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AdresATx.MaxLength = 100
        Me.AdresATx.Multiline = True
        Me.AdresATx.Name = "AdresATx"
        Me.AdresATx.ReadOnly = True
        Me.AdresATx.Size = New System.Drawing.Size(340, 59)
        Me.AdresATx.TabIndex = 13
        '
        'AqarNamATx
        '
        Me.AqarNamATx.BackColor = System.Drawing.Color.White
        Me.AqarNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mst_BindingSource, "Egar_Name", True))
        Me.AqarNamATx.Location = New System.Drawing.Point(3, 9)
        Me.AqarNamATx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AqarNamATx.MaxLength = 60
        Me.AqarNamATx.Name = "AqarNamATx"
        Me.AqarNamATx.ReadOnly = True
        Me.AqarNamATx.Size = New System.Drawing.Size(340, 26)
        Me.AqarNamATx.TabIndex = 3
        '
        'AqarNoTx
        '
        Me.AqarNoTx.BackColor = System.Drawing.Color.White
        Me.AqarNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mst_BindingSource, "Egar_No_eng", True))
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
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.AqarNoTx)
        Me.Panel1.Controls.Add(Me.AqarNamATx)
        Me.Panel1.Controls.Add(Me.AdresATx)
        Me.Panel1.Controls.Add(Me.DatTx)
        Me.Panel1.Controls.Add(Me.CityCb)
        Me.Panel1.Controls.Add(Me.CountryCb)
        Me.Panel1.Controls.Add(Label23)
        Me.Panel1.Controls.Add(Me.MalkNamATx)
        Me.Panel1.Controls.Add(Me.MalkNoTx)
        Me.Panel1.Controls.Add(Me.TashtebTypCB)
        Me.Panel1.Controls.Add(Label19)
        Me.Panel1.Controls.Add(Label18)
        Me.Panel1.Controls.Add(Label22)
        Me.Panel1.Controls.Add(Label17)
        Me.Panel1.Controls.Add(Label21)
        Me.Panel1.Controls.Add(Me.MalkBros)
        Me.Panel1.Controls.Add(Me.MalkNew)
        Me.Panel1.Controls.Add(Label20)
        Me.Panel1.Controls.Add(Me.SakNoTx)
        Me.Panel1.Controls.Add(Label26)
        Me.Panel1.Controls.Add(Me.DatDP)
        Me.Panel1.Controls.Add(Label16)
        Me.Panel1.Controls.Add(Label15)
        Me.Panel1.Controls.Add(Me.AqarAgeTx)
        Me.Panel1.Controls.Add(Label14)
        Me.Panel1.Controls.Add(Me.CarStopCB)
        Me.Panel1.Controls.Add(Me.WaghhCB)
        Me.Panel1.Controls.Add(Label13)
        Me.Panel1.Controls.Add(Label12)
        Me.Panel1.Location = New System.Drawing.Point(7, 39)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(621, 221)
        Me.Panel1.TabIndex = 0
        '
        'ShaqaAddTx
        '
        Me.ShaqaAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Mst_BindingSource, "sha2a_raqam", True))
        Me.ShaqaAddTx.Location = New System.Drawing.Point(233, 33)
        Me.ShaqaAddTx.Name = "ShaqaAddTx"
        Me.ShaqaAddTx.Size = New System.Drawing.Size(58, 26)
        Me.ShaqaAddTx.TabIndex = 3
        Me.ShaqaAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RomAddTx
        '
        Me.RomAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Mst_BindingSource, "Egar_NO_2", True))
        Me.RomAddTx.Location = New System.Drawing.Point(233, 61)
        Me.RomAddTx.Name = "RomAddTx"
        Me.RomAddTx.Size = New System.Drawing.Size(58, 26)
        Me.RomAddTx.TabIndex = 5
        Me.RomAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MahlAddTx
        '
        Me.MahlAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Mst_BindingSource, "Mahl_NO", True))
        Me.MahlAddTx.Location = New System.Drawing.Point(233, 89)
        Me.MahlAddTx.Name = "MahlAddTx"
        Me.MahlAddTx.Size = New System.Drawing.Size(58, 26)
        Me.MahlAddTx.TabIndex = 7
        Me.MahlAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GnobTolTx
        '
        Me.GnobTolTx.BackColor = System.Drawing.Color.White
        Me.GnobTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mst_BindingSource, "Gnob_gba2s", True))
        Me.GnobTolTx.Location = New System.Drawing.Point(7, 39)
        Me.GnobTolTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.GnobTolTx.MaxLength = 9
        Me.GnobTolTx.Name = "GnobTolTx"
        Me.GnobTolTx.ReadOnly = True
        Me.GnobTolTx.Size = New System.Drawing.Size(74, 26)
        Me.GnobTolTx.TabIndex = 15
        Me.GnobTolTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TakeefCB
        '
        Me.TakeefCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TakeefCB.AutoSize = True
        Me.TakeefCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Mst_BindingSource, "TakeefKahrba2y", True))
        Me.TakeefCB.ForeColor = System.Drawing.Color.Blue
        Me.TakeefCB.Location = New System.Drawing.Point(208, 118)
        Me.TakeefCB.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TakeefCB.Name = "TakeefCB"
        Me.TakeefCB.Size = New System.Drawing.Size(83, 23)
        Me.TakeefCB.TabIndex = 9
        Me.TakeefCB.Text = "تكييف"
        Me.TakeefCB.UseVisualStyleBackColor = True
        '
        'ShrqTolTx
        '
        Me.ShrqTolTx.BackColor = System.Drawing.Color.White
        Me.ShrqTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mst_BindingSource, "sharq", True))
        Me.ShrqTolTx.Location = New System.Drawing.Point(7, 72)
        Me.ShrqTolTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.ShrqTolTx.MaxLength = 9
        Me.ShrqTolTx.Name = "ShrqTolTx"
        Me.ShrqTolTx.ReadOnly = True
        Me.ShrqTolTx.Size = New System.Drawing.Size(74, 26)
        Me.ShrqTolTx.TabIndex = 17
        Me.ShrqTolTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MasadCB
        '
        Me.MasadCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MasadCB.AutoSize = True
        Me.MasadCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Mst_BindingSource, "Servce", True))
        Me.MasadCB.ForeColor = System.Drawing.Color.Blue
        Me.MasadCB.Location = New System.Drawing.Point(208, 144)
        Me.MasadCB.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.MasadCB.Name = "MasadCB"
        Me.MasadCB.Size = New System.Drawing.Size(83, 23)
        Me.MasadCB.TabIndex = 11
        Me.MasadCB.Text = "تكييف"
        Me.MasadCB.UseVisualStyleBackColor = True
        '
        'ShmalTolTx
        '
        Me.ShmalTolTx.BackColor = System.Drawing.Color.White
        Me.ShmalTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mst_BindingSource, "Shmal_gba2s", True))
        Me.ShmalTolTx.Location = New System.Drawing.Point(7, 7)
        Me.ShmalTolTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.ShmalTolTx.MaxLength = 9
        Me.ShmalTolTx.Name = "ShmalTolTx"
        Me.ShmalTolTx.ReadOnly = True
        Me.ShmalTolTx.Size = New System.Drawing.Size(74, 26)
        Me.ShmalTolTx.TabIndex = 13
        Me.ShmalTolTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TawbkAddTx
        '
        Me.TawbkAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Mst_BindingSource, "Tawb_raqam", True))
        Me.TawbkAddTx.Location = New System.Drawing.Point(233, 4)
        Me.TawbkAddTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TawbkAddTx.Name = "TawbkAddTx"
        Me.TawbkAddTx.Size = New System.Drawing.Size(58, 26)
        Me.TawbkAddTx.TabIndex = 1
        Me.TawbkAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GrbTolTx
        '
        Me.GrbTolTx.BackColor = System.Drawing.Color.White
        Me.GrbTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mst_BindingSource, "Grb_gba2s", True))
        Me.GrbTolTx.Location = New System.Drawing.Point(7, 104)
        Me.GrbTolTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.GrbTolTx.MaxLength = 9
        Me.GrbTolTx.Name = "GrbTolTx"
        Me.GrbTolTx.ReadOnly = True
        Me.GrbTolTx.Size = New System.Drawing.Size(74, 26)
        Me.GrbTolTx.TabIndex = 19
        Me.GrbTolTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MesahTx
        '
        Me.MesahTx.BackColor = System.Drawing.Color.White
        Me.MesahTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mst_BindingSource, "Mesahh", True))
        Me.MesahTx.Location = New System.Drawing.Point(7, 136)
        Me.MesahTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.MesahTx.MaxLength = 12
        Me.MesahTx.Name = "MesahTx"
        Me.MesahTx.ReadOnly = True
        Me.MesahTx.Size = New System.Drawing.Size(74, 26)
        Me.MesahTx.TabIndex = 21
        Me.MesahTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.MesahTx)
        Me.Panel2.Controls.Add(Me.GrbTolTx)
        Me.Panel2.Controls.Add(Me.TawbkAddTx)
        Me.Panel2.Controls.Add(Me.ShmalTolTx)
        Me.Panel2.Controls.Add(Me.MasadCB)
        Me.Panel2.Controls.Add(Me.ShrqTolTx)
        Me.Panel2.Controls.Add(Me.TakeefCB)
        Me.Panel2.Controls.Add(Label2)
        Me.Panel2.Controls.Add(Me.GnobTolTx)
        Me.Panel2.Controls.Add(Label6)
        Me.Panel2.Controls.Add(Label7)
        Me.Panel2.Controls.Add(Label5)
        Me.Panel2.Controls.Add(Label1)
        Me.Panel2.Controls.Add(Label8)
        Me.Panel2.Controls.Add(Label31)
        Me.Panel2.Controls.Add(Me.MahlAddTx)
        Me.Panel2.Controls.Add(Label30)
        Me.Panel2.Controls.Add(Label34)
        Me.Panel2.Controls.Add(Me.RomAddTx)
        Me.Panel2.Controls.Add(Label33)
        Me.Panel2.Controls.Add(Me.ShaqaAddTx)
        Me.Panel2.Controls.Add(Label32)
        Me.Panel2.Location = New System.Drawing.Point(633, 39)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(383, 176)
        Me.Panel2.TabIndex = 2
        '
        'NotsTx
        '
        Me.NotsTx.BackColor = System.Drawing.Color.White
        Me.NotsTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mst_BindingSource, "Notes", True))
        Me.NotsTx.Location = New System.Drawing.Point(633, 294)
        Me.NotsTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.NotsTx.Multiline = True
        Me.NotsTx.Name = "NotsTx"
        Me.NotsTx.ReadOnly = True
        Me.NotsTx.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotsTx.Size = New System.Drawing.Size(382, 104)
        Me.NotsTx.TabIndex = 7
        '
        'LoctionTx
        '
        Me.LoctionTx.BackColor = System.Drawing.Color.White
        Me.LoctionTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mst_BindingSource, "loction", True))
        Me.LoctionTx.Location = New System.Drawing.Point(740, 255)
        Me.LoctionTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.LoctionTx.Name = "LoctionTx"
        Me.LoctionTx.ReadOnly = True
        Me.LoctionTx.Size = New System.Drawing.Size(219, 26)
        Me.LoctionTx.TabIndex = 4
        '
        'BLoction
        '
        Me.BLoction.BackColor = Global.ZenmeRix.My.Resources.Resources.Tol_Bottnav_BackClr
        Me.BLoction.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BLoction.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BLoction.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.BLoction.Image = Global.ZenmeRix.My.Resources.Resources.viewlink
        Me.BLoction.Location = New System.Drawing.Point(960, 254)
        Me.BLoction.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.BLoction.Name = "BLoction"
        Me.BLoction.Size = New System.Drawing.Size(28, 28)
        Me.BLoction.TabIndex = 5
        Me.BLoction.UseVisualStyleBackColor = False
        '
        'BLoction1
        '
        Me.BLoction1.BackColor = Global.ZenmeRix.My.Resources.Resources.Tol_Bottnav_BackClr
        Me.BLoction1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BLoction1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BLoction1.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.BLoction1.Image = Global.ZenmeRix.My.Resources.Resources._37811
        Me.BLoction1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BLoction1.Location = New System.Drawing.Point(987, 254)
        Me.BLoction1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.BLoction1.Name = "BLoction1"
        Me.BLoction1.Size = New System.Drawing.Size(28, 28)
        Me.BLoction1.TabIndex = 6
        Me.BLoction1.UseVisualStyleBackColor = False
        '
        'AqarGhrdTX
        '
        Me.AqarGhrdTX.BackColor = System.Drawing.Color.White
        Me.AqarGhrdTX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mst_BindingSource, "Another_Desc_Egar", True))
        Me.AqarGhrdTX.Location = New System.Drawing.Point(740, 223)
        Me.AqarGhrdTX.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AqarGhrdTX.Name = "AqarGhrdTX"
        Me.AqarGhrdTX.ReadOnly = True
        Me.AqarGhrdTX.Size = New System.Drawing.Size(275, 26)
        Me.AqarGhrdTX.TabIndex = 3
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
        Me.TableLayoutPanel2.TabIndex = 98
        '
        'AkdNoTx
        '
        Me.AkdNoTx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AkdNoTx.AutoSize = True
        Me.AkdNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Mst_BindingSource, "Akd_No", True))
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
        Me.AqdEgar.BackColor = Global.ZenmeRix.My.Resources.Resources.Tol_Bottnav_BackClr
        Me.AqdEgar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AqdEgar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AqdEgar.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AqdEgar.ForeColor = Global.ZenmeRix.My.Resources.Resources.Tol_Tol_Btn_ForClr
        Me.AqdEgar.Location = New System.Drawing.Point(888, 1)
        Me.AqdEgar.Margin = New System.Windows.Forms.Padding(5, 1, 1, 1)
        Me.AqdEgar.Name = "AqdEgar"
        Me.AqdEgar.Size = New System.Drawing.Size(131, 31)
        Me.AqdEgar.TabIndex = 0
        Me.AqdEgar.Text = "أبرام العقد"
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
        Me.MoagrahCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.Mst_BindingSource, "Moagrah", True))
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
        Me.MoagrahCB.Text = "تنبيه : مؤجرة"
        Me.MoagrahCB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MoagrahCB.UseVisualStyleBackColor = True
        '
        'Amaer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1024, 476)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.AqarGhrdTX)
        Me.Controls.Add(Me.BLoction1)
        Me.Controls.Add(Me.BLoction)
        Me.Controls.Add(Me.LoctionTx)
        Me.Controls.Add(Label24)
        Me.Controls.Add(Me.NotsTx)
        Me.Controls.Add(Label25)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.MalkIDTx)
        Me.Controls.Add(Me.AqarIDTx)
        Me.Controls.Add(Me.Tol_Btn)
        Me.Controls.Add(Me.Tnql)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Amaer"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "تفاصيل العقار"
        CType(Me.Tol_Btn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tol_Btn.ResumeLayout(False)
        Me.Tol_Btn.PerformLayout()
        CType(Me.Mst_BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tnql.ResumeLayout(False)
        Me.Tnql.PerformLayout()
        CType(Me.Mst_BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tnql_BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ShaqaAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RomAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MahlAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TawbkAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
