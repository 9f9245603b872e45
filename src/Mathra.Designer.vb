Partial Class Mathra
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7A As System.Windows.Forms.Label
        Dim Label8A As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label75 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mathra))
        Me.Tol_Btn = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.AqarElecDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.MrafqeOkhraTx = New System.Windows.Forms.TextBox()
        Me.MoashyRoomCB = New System.Windows.Forms.CheckBox()
        Me.AsfltCB = New System.Windows.Forms.CheckBox()
        Me.MstodaCB = New System.Windows.Forms.CheckBox()
        Me.HamamatAddTx = New System.Windows.Forms.NumericUpDown()
        Me.RomAddTx = New System.Windows.Forms.NumericUpDown()
        Me.KhrabaCB = New System.Windows.Forms.CheckBox()
        Me.MaaBearCB = New System.Windows.Forms.CheckBox()
        Me.GheratListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CountryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OleDbSelectCommand14 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand14 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand14 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand14 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter14 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand15 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand15 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand15 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand15 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter15 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand16 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand16 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand16 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand16 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter16 = New System.Data.OleDb.OleDbDataAdapter()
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
        Label17 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7A = New System.Windows.Forms.Label()
        Label8A = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label23 = New System.Windows.Forms.Label()
        Label22 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label75 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label31 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        Label29 = New System.Windows.Forms.Label()
        Label28 = New System.Windows.Forms.Label()
        Label27 = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label25 = New System.Windows.Forms.Label()
        CType(Me.Tol_Btn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tol_Btn.SuspendLayout()
        CType(Me.AqarElecDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AqarElecDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tnql.SuspendLayout()
        CType(Me.HamamatAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RomAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GheratListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(291, 9)
        Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(74, 19)
        Label17.TabIndex = 54
        Label17.Text = "قطع الأرض"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(288, 35)
        Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(91, 19)
        Label18.TabIndex = 60
        Label18.Text = "سنة البناء  : "
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(304, 58)
        Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(59, 19)
        Label2.TabIndex = 50
        Label2.Text = "الدور  : "
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(292, 85)
        Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(47, 19)
        Label5.TabIndex = 52
        Label5.Text = "غرف"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(291, 105)
        Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(61, 19)
        Label6.TabIndex = 70
        Label6.Text = "الصالة  : "
        '
        'Label7A
        '
        Label7A.AutoSize = True
        Label7A.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Label7A.Location = New System.Drawing.Point(292, 127)
        Label7A.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label7A.Name = "Label7A"
        Label7A.Size = New System.Drawing.Size(61, 16)
        Label7A.TabIndex = 74
        Label7A.Text = "شرفة   : "
        '
        'Label8A
        '
        Label8A.AutoSize = True
        Label8A.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Label8A.Location = New System.Drawing.Point(299, 148)
        Label8A.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label8A.Name = "Label8A"
        Label8A.Size = New System.Drawing.Size(84, 16)
        Label8A.TabIndex = 76
        Label8A.Text = "دورة المياة"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Label8.ForeColor = System.Drawing.Color.Blue
        Label8.Location = New System.Drawing.Point(15, 241)
        Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(76, 15)
        Label8.TabIndex = 10
        Label8.Text = "ملاحظات  :"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(630, 225)
        Label11.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(109, 19)
        Label11.TabIndex = 101
        Label11.Text = "العنوان بالتفصيل"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Label12.ForeColor = System.Drawing.Color.Blue
        Label12.Location = New System.Drawing.Point(642, 284)
        Label12.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(55, 15)
        Label12.TabIndex = 103
        Label12.Text = "الخريطة"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(633, 258)
        Label13.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(105, 19)
        Label13.TabIndex = 102
        Label13.Text = "عنوان الخريطة"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(86, 136)
        Label23.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(100, 19)
        Label23.TabIndex = 20
        Label23.Text = "تاريخ الاضافة  : "
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(86, 7)
        Label22.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(86, 19)
        Label22.TabIndex = 12
        Label22.Text = "اسكان مشترك"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(86, 104)
        Label9.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(73, 19)
        Label9.TabIndex = 18
        Label9.Text = "سكن البواب"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(86, 44)
        Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(82, 19)
        Label1.TabIndex = 14
        Label1.Text = "اسكان خدمات"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(86, 72)
        Label16.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(81, 19)
        Label16.TabIndex = 16
        Label16.Text = "اسكان سائق"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(531, 12)
        Label15.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(73, 19)
        Label15.TabIndex = 0
        Label15.Text = "رقم المأجور"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(531, 108)
        Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(55, 19)
        Label4.TabIndex = 14
        Label4.Text = "المدينة"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(531, 78)
        Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(49, 19)
        Label3.TabIndex = 10
        Label3.Text = "الدولة"
        '
        'Label75
        '
        Label75.AutoSize = True
        Label75.Location = New System.Drawing.Point(341, 12)
        Label75.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label75.Name = "Label75"
        Label75.Size = New System.Drawing.Size(75, 19)
        Label75.TabIndex = 2
        Label75.Text = "اسم المأجور"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(531, 45)
        Label14.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(76, 19)
        Label14.TabIndex = 4
        Label14.Text = "العنوان  : "
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Location = New System.Drawing.Point(342, 46)
        Label31.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(78, 19)
        Label31.TabIndex = 6
        Label31.Text = "رقم التليفون"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Location = New System.Drawing.Point(342, 78)
        Label30.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(55, 19)
        Label30.TabIndex = 12
        Label30.Text = "رقم سجل"
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Location = New System.Drawing.Point(347, 144)
        Label29.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(46, 19)
        Label29.TabIndex = 18
        Label29.Text = "العمر  "
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Location = New System.Drawing.Point(533, 143)
        Label28.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(70, 19)
        Label28.TabIndex = 16
        Label28.Text = "حالة  العقار"
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Location = New System.Drawing.Point(103, 142)
        Label27.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(71, 19)
        Label27.TabIndex = 21
        Label27.Text = "تاريخ القبض"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(536, 170)
        Label26.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(60, 19)
        Label26.TabIndex = 25
        Label26.Text = "مان بعير "
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Label21.Location = New System.Drawing.Point(5, 0)
        Label21.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(153, 35)
        Label21.TabIndex = 3
        Label21.Text = "نسبة الضريبة"
        Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.BackColor = System.Drawing.Color.LightBlue
        Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Label20.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Label20.Location = New System.Drawing.Point(164, 1)
        Label20.Margin = New System.Windows.Forms.Padding(1)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(171, 33)
        Label20.TabIndex = 2
        Label20.Text = "سعر الإيجار صافي"
        Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.BackColor = System.Drawing.Color.LightBlue
        Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Label19.Location = New System.Drawing.Point(460, 1)
        Label19.Margin = New System.Windows.Forms.Padding(1)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(158, 33)
        Label19.TabIndex = 0
        Label19.Text = "سعر الايجار + الضريبة "
        Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Location = New System.Drawing.Point(521, 7)
        Label25.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(74, 19)
        Label25.TabIndex = 0
        Label25.Text = "حالة العقار"
        '
        'Tol_Btn
        '
        Me.Tol_Btn.AddNewItem = Nothing
        Me.Tol_Btn.AutoSize = False
        Me.Tol_Btn.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Tol_Btn.BindingSource = Me.AqarElecDataSetBindingSource
        Me.Tol_Btn.CountItem = Nothing
        Me.Tol_Btn.DeleteItem = Nothing
        Me.Tol_Btn.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tol_Btn.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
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
        'AqarElecDataSetBindingSource
        '
        Me.AqarElecDataSetBindingSource.DataMember = "Mathra"
        Me.AqarElecDataSetBindingSource.DataSource = Me.AqarElecDataSet
        '
        'AqarElecDataSet
        '
        Me.AqarElecDataSet.DataSetName = "AqarElecDataSet"
        Me.AqarElecDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BNew
        '
        Me.BNew.Enabled = False
        Me.BNew.ForeColor = System.Drawing.Color.Navy
        Me.BNew.Image = My.Resources.Resources.new_01_16
        Me.BNew.Name = "BNew"
        Me.BNew.RightToLeftAutoMirrorImage = True
        Me.BNew.Size = New System.Drawing.Size(84, 49)
        Me.BNew.Text = "&جديد"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 52)
        '
        'BSav
        '
        Me.BSav.Enabled = False
        Me.BSav.ForeColor = System.Drawing.Color.Navy
        Me.BSav.Image = My.Resources.Resources.save_16
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(82, 49)
        Me.BSav.Text = "&حفظ"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 52)
        '
        'BEdt
        '
        Me.BEdt.Enabled = False
        Me.BEdt.ForeColor = System.Drawing.Color.Navy
        Me.BEdt.Image = My.Resources.Resources.edit_16
        Me.BEdt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(91, 49)
        Me.BEdt.Text = "&تعديل"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 52)
        '
        'BDelt
        '
        Me.BDelt.Enabled = False
        Me.BDelt.ForeColor = System.Drawing.Color.Navy
        Me.BDelt.Image = My.Resources.Resources.Delt
        Me.BDelt.Name = "BDelt"
        Me.BDelt.RightToLeftAutoMirrorImage = True
        Me.BDelt.Size = New System.Drawing.Size(85, 49)
        Me.BDelt.Text = "&مسح"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 52)
        '
        'BFind
        '
        Me.BFind.Enabled = False
        Me.BFind.ForeColor = System.Drawing.Color.Navy
        Me.BFind.Image = My.Resources.Resources.find21
        Me.BFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BFind.Name = "BFind"
        Me.BFind.Size = New System.Drawing.Size(78, 49)
        Me.BFind.Text = "&بحث"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 52)
        '
        'BPrnt
        '
        Me.BPrnt.Enabled = False
        Me.BPrnt.ForeColor = System.Drawing.Color.Navy
        Me.BPrnt.Image = My.Resources.Resources.Print
        Me.BPrnt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.Size = New System.Drawing.Size(113, 49)
        Me.BPrnt.Text = "&طباعةةةة "
        '
        'BExt
        '
        Me.BExt.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExt.ForeColor = System.Drawing.Color.Navy
        Me.BExt.Image = My.Resources.Resources.switch_off_04_64
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(93, 49)
        Me.BExt.Text = "&الخروج"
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
        Me.BReport.ForeColor = System.Drawing.Color.Navy
        Me.BReport.Image = My.Resources.Resources.report_16
        Me.BReport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BReport.Name = "BReport"
        Me.BReport.Size = New System.Drawing.Size(85, 49)
        Me.BReport.Text = "&الاحصائيات"
        '
        'RB_Mstagry
        '
        Me.RB_Mstagry.Name = "RB_Mstagry"
        Me.RB_Mstagry.Size = New System.Drawing.Size(190, 24)
        Me.RB_Mstagry.Text = "أرشيف العقارات"
        '
        'RB_Mosafat
        '
        Me.RB_Mosafat.Name = "RB_Mosafat"
        Me.RB_Mosafat.Size = New System.Drawing.Size(190, 24)
        Me.RB_Mosafat.Text = "إحصائيات العقارات"
        '
        'Add_New
        '
        Me.Add_New.AutoSize = False
        Me.Add_New.Enabled = False
        Me.Add_New.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Add_New.ForeColor = System.Drawing.Color.Navy
        Me.Add_New.Name = "Add_New"
        Me.Add_New.Size = New System.Drawing.Size(100, 22)
        '
        'Tnql
        '
        Me.Tnql.AddNewItem = Nothing
        Me.Tnql.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Tnql.BindingSource = Me.AqarElecDataSetBindingSource
        Me.Tnql.CountItem = Me.ToolStripLabel1
        Me.Tnql.CountItemFormat = "{0}"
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
        Me.Tnql.TabIndex = 39
        Me.Tnql.Text = "BindingNavigator1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripLabel1.Text = "{0}"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripLabel1.ToolTipText = "Count items"
        '
        'MovFrst
        '
        Me.MovFrst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovFrst.Image = My.Resources.Resources.frst
        Me.MovFrst.Name = "MovFrst"
        Me.MovFrst.RightToLeftAutoMirrorImage = True
        Me.MovFrst.Size = New System.Drawing.Size(23, 22)
        Me.MovFrst.Text = "Move First"
        '
        'Movprv
        '
        Me.Movprv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Movprv.Image = My.Resources.Resources.prvs
        Me.Movprv.Name = "Movprv"
        Me.Movprv.RightToLeftAutoMirrorImage = True
        Me.Movprv.Size = New System.Drawing.Size(23, 22)
        Me.Movprv.Text = "Move Previous"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox1.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(115, 25)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolStripTextBox1.ToolTipText = "Current position"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'MovNxt
        '
        Me.MovNxt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovNxt.Image = My.Resources.Resources.P
        Me.MovNxt.Name = "MovNxt"
        Me.MovNxt.RightToLeftAutoMirrorImage = True
        Me.MovNxt.Size = New System.Drawing.Size(23, 22)
        Me.MovNxt.Text = "Move Next"
        '
        'MovLast
        '
        Me.MovLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovLast.Image = My.Resources.Resources.last
        Me.MovLast.Name = "MovLast"
        Me.MovLast.RightToLeftAutoMirrorImage = True
        Me.MovLast.Size = New System.Drawing.Size(23, 22)
        Me.MovLast.Text = "Move Last"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(84, 22)
        Me.ToolStripLabel2.Text = "عدد  النتائج:"
        '
        'TSDViowRow
        '
        Me.TSDViowRow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSDViowRow.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMAll, Me.TSM1000, Me.TSM500, Me.TSM100, Me.TSM50, Me.TSM25, Me.TSM10, Me.TSM5, Me.TSM1})
        Me.TSDViowRow.ForeColor = System.Drawing.Color.Navy
        Me.TSDViowRow.Image = CType(resources.GetObject("TSDViowRow.Image"), System.Drawing.Image)
        Me.TSDViowRow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSDViowRow.Name = "TSDViowRow"
        Me.TSDViowRow.Size = New System.Drawing.Size(99, 22)
        Me.TSDViowRow.Text = "عرض عدد"
        Me.TSDViowRow.ToolTipText = "يمكنك التحكم في عرض عدد النتائج"
        '
        'TSMAll
        '
        Me.TSMAll.Name = "TSMAll"
        Me.TSMAll.Size = New System.Drawing.Size(161, 22)
        Me.TSMAll.Text = "عرض كل النتائج"
        '
        'TSM1000
        '
        Me.TSM1000.Name = "TSM1000"
        Me.TSM1000.Size = New System.Drawing.Size(161, 22)
        Me.TSM1000.Text = "عرض  1000 نتيجة"
        '
        'TSM500
        '
        Me.TSM500.Name = "TSM500"
        Me.TSM500.Size = New System.Drawing.Size(161, 22)
        Me.TSM500.Text = "عرض  500 نتيجة"
        '
        'TSM100
        '
        Me.TSM100.Name = "TSM100"
        Me.TSM100.Size = New System.Drawing.Size(161, 22)
        Me.TSM100.Text = "عرض 100 نتيجة"
        '
        'TSM50
        '
        Me.TSM50.Name = "TSM50"
        Me.TSM50.Size = New System.Drawing.Size(161, 22)
        Me.TSM50.Text = "عرض 50 نتيجة"
        '
        'TSM25
        '
        Me.TSM25.Name = "TSM25"
        Me.TSM25.Size = New System.Drawing.Size(161, 22)
        Me.TSM25.Text = "عرض 25 نتيجة"
        '
        'TSM10
        '
        Me.TSM10.Name = "TSM10"
        Me.TSM10.Size = New System.Drawing.Size(161, 22)
        Me.TSM10.Text = "عرض 10 نتائج"
        '
        'TSM5
        '
        Me.TSM5.Name = "TSM5"
        Me.TSM5.Size = New System.Drawing.Size(161, 22)
        Me.TSM5.Text = "عرض 5 نتائج"
        '
        'TSM1
        '
        Me.TSM1.Name = "TSM1"
        Me.TSM1.Size = New System.Drawing.Size(161, 22)
        Me.TSM1.Text = "عرض نتيجة واحدة"
        '
        'ViowRowLbl
        '
        Me.ViowRowLbl.ForeColor = System.Drawing.Color.Navy
        Me.ViowRowLbl.Name = "ViowRowLbl"
        Me.ViowRowLbl.Size = New System.Drawing.Size(16, 22)
        Me.ViowRowLbl.Text = "0"
        '
        'MrafqeOkhraTx
        '
        Me.MrafqeOkhraTx.BackColor = System.Drawing.Color.White
        Me.MrafqeOkhraTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarElecDataSetBindingSource, "MrafqeOkhra", True))
        Me.MrafqeOkhraTx.Location = New System.Drawing.Point(6, 249)
        Me.MrafqeOkhraTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MrafqeOkhraTx.MaxLength = 255
        Me.MrafqeOkhraTx.Multiline = True
        Me.MrafqeOkhraTx.Name = "MrafqeOkhraTx"
        Me.MrafqeOkhraTx.ReadOnly = True
        Me.MrafqeOkhraTx.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.MrafqeOkhraTx.Size = New System.Drawing.Size(621, 39)
        Me.MrafqeOkhraTx.TabIndex = 2
        '
        'MoashyRoomCB
        '
        Me.MoashyRoomCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MoashyRoomCB.AutoSize = True
        Me.MoashyRoomCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.AqarElecDataSetBindingSource, "MoashyRoom", True))
        Me.MoashyRoomCB.ForeColor = System.Drawing.Color.Blue
        Me.MoashyRoomCB.Location = New System.Drawing.Point(208, 147)
        Me.MoashyRoomCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MoashyRoomCB.Name = "MoashyRoomCB"
        Me.MoashyRoomCB.Size = New System.Drawing.Size(83, 23)
        Me.MoashyRoomCB.TabIndex = 23
        Me.MoashyRoomCB.Text = "موديل روم"
        Me.MoashyRoomCB.UseVisualStyleBackColor = True
        '
        'AsfltCB
        '
        Me.AsfltCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AsfltCB.AutoSize = True
        Me.AsfltCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.AqarElecDataSetBindingSource, "Asflt", True))
        Me.AsfltCB.ForeColor = System.Drawing.Color.Blue
        Me.AsfltCB.Location = New System.Drawing.Point(208, 126)
        Me.AsfltCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.AsfltCB.Name = "AsfltCB"
        Me.AsfltCB.Size = New System.Drawing.Size(83, 23)
        Me.AsfltCB.TabIndex = 22
        Me.AsfltCB.Text = "موديل روم"
        Me.AsfltCB.UseVisualStyleBackColor = True
        '
        'MstodaCB
        '
        Me.MstodaCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MstodaCB.AutoSize = True
        Me.MstodaCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.AqarElecDataSetBindingSource, "Mstoda", True))
        Me.MstodaCB.ForeColor = System.Drawing.Color.Blue
        Me.MstodaCB.Location = New System.Drawing.Point(208, 106)
        Me.MstodaCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MstodaCB.Name = "MstodaCB"
        Me.MstodaCB.Size = New System.Drawing.Size(83, 23)
        Me.MstodaCB.TabIndex = 19
        Me.MstodaCB.Text = "موديل روم"
        Me.MstodaCB.UseVisualStyleBackColor = True
        '
        'HamamatAddTx
        '
        Me.HamamatAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AqarElecDataSetBindingSource, "HamamatAdd", True))
        Me.HamamatAddTx.Location = New System.Drawing.Point(238, 32)
        Me.HamamatAddTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.HamamatAddTx.Name = "HamamatAddTx"
        Me.HamamatAddTx.Size = New System.Drawing.Size(52, 26)
        Me.HamamatAddTx.TabIndex = 14
        Me.HamamatAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RomAddTx
        '
        Me.RomAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AqarElecDataSetBindingSource, "RomAdd", True))
        Me.RomAddTx.Location = New System.Drawing.Point(238, 5)
        Me.RomAddTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RomAddTx.Name = "RomAddTx"
        Me.RomAddTx.Size = New System.Drawing.Size(52, 26)
        Me.RomAddTx.TabIndex = 11
        Me.RomAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'KhrabaCB
        '
        Me.KhrabaCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KhrabaCB.AutoSize = True
        Me.KhrabaCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.AqarElecDataSetBindingSource, "Khraba", True))
        Me.KhrabaCB.ForeColor = System.Drawing.Color.Blue
        Me.KhrabaCB.Location = New System.Drawing.Point(208, 63)
        Me.KhrabaCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.KhrabaCB.Name = "KhrabaCB"
        Me.KhrabaCB.Size = New System.Drawing.Size(83, 23)
        Me.KhrabaCB.TabIndex = 20
        Me.KhrabaCB.Text = "موديل روم"
        Me.KhrabaCB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.KhrabaCB.UseVisualStyleBackColor = True
        '
        'MaaBearCB
        '
        Me.MaaBearCB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MaaBearCB.AutoSize = True
        Me.MaaBearCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.AqarElecDataSetBindingSource, "MaaBear", True))
        Me.MaaBearCB.ForeColor = System.Drawing.Color.Blue
        Me.MaaBearCB.Location = New System.Drawing.Point(208, 85)
        Me.MaaBearCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.MaaBearCB.Name = "MaaBearCB"
        Me.MaaBearCB.Size = New System.Drawing.Size(83, 23)
        Me.MaaBearCB.TabIndex = 18
        Me.MaaBearCB.Text = "موديل روم"
        Me.MaaBearCB.UseVisualStyleBackColor = True
        '
        'GheratListBindingSource
        '
        Me.GheratListBindingSource.DataMember = "Cities"
        Me.GheratListBindingSource.DataSource = Me.AqarElecDataSet
        '
        'CountryBindingSource
        '
        Me.CountryBindingSource.DataMember = "Countries"
        Me.CountryBindingSource.DataSource = Me.AqarElecDataSet
        '
        'OleDbDataAdapter14
        '
        Me.OleDbDataAdapter14.DeleteCommand = Me.OleDbDeleteCommand14
        Me.OleDbDataAdapter14.InsertCommand = Me.OleDbInsertCommand14
        Me.OleDbDataAdapter14.SelectCommand = Me.OleDbSelectCommand14
        Me.OleDbDataAdapter14.UpdateCommand = Me.OleDbUpdateCommand14
        '
        'OleDbDataAdapter15
        '
        Me.OleDbDataAdapter15.DeleteCommand = Me.OleDbDeleteCommand15
        Me.OleDbDataAdapter15.InsertCommand = Me.OleDbInsertCommand15
        Me.OleDbDataAdapter15.SelectCommand = Me.OleDbSelectCommand15
        Me.OleDbDataAdapter15.UpdateCommand = Me.OleDbUpdateCommand15
        '
        'OleDbDataAdapter16
        '
        Me.OleDbDataAdapter16.DeleteCommand = Me.OleDbDeleteCommand16
        Me.OleDbDataAdapter16.InsertCommand = Me.OleDbInsertCommand16
        Me.OleDbDataAdapter16.SelectCommand = Me.OleDbSelectCommand16
        Me.OleDbDataAdapter16.UpdateCommand = Me.OleDbUpdateCommand16
        '
        'AqarGhrdTX
        '
        Me.AqarGhrdTX.BackColor = System.Drawing.Color.White
        Me.AqarGhrdTX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarElecDataSetBindingSource, "AqarGhrd", True))
        Me.AqarGhrdTX.Location = New System.Drawing.Point(736, 222)
        Me.AqarGhrdTX.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AqarGhrdTX.Name = "AqarGhrdTX"
        Me.AqarGhrdTX.ReadOnly = True
        Me.AqarGhrdTX.Size = New System.Drawing.Size(278, 26)
        Me.AqarGhrdTX.TabIndex = 5
        '
        'BLoction1
        '
        Me.BLoction1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BLoction1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BLoction1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BLoction1.ForeColor = System.Drawing.Color.Navy
        Me.BLoction1.Image = My.Resources.Resources.NewFolder_01_161
        Me.BLoction1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BLoction1.Location = New System.Drawing.Point(986, 253)
        Me.BLoction1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.BLoction1.Name = "BLoction1"
        Me.BLoction1.Size = New System.Drawing.Size(28, 28)
        Me.BLoction1.TabIndex = 8
        Me.BLoction1.UseVisualStyleBackColor = False
        '
        'BLoction
        '
        Me.BLoction.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BLoction.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BLoction.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BLoction.ForeColor = System.Drawing.Color.Navy
        Me.BLoction.Image = My.Resources.Resources.add
        Me.BLoction.Location = New System.Drawing.Point(959, 253)
        Me.BLoction.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.BLoction.Name = "BLoction"
        Me.BLoction.Size = New System.Drawing.Size(28, 28)
        Me.BLoction.TabIndex = 7
        Me.BLoction.UseVisualStyleBackColor = False
        '
        'LoctionTx
        '
        Me.LoctionTx.BackColor = System.Drawing.Color.White
        Me.LoctionTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarElecDataSetBindingSource, "Loction", True))
        Me.LoctionTx.Location = New System.Drawing.Point(736, 254)
        Me.LoctionTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.LoctionTx.Name = "LoctionTx"
        Me.LoctionTx.ReadOnly = True
        Me.LoctionTx.Size = New System.Drawing.Size(222, 26)
        Me.LoctionTx.TabIndex = 6
        '
        'NotsTx
        '
        Me.NotsTx.BackColor = System.Drawing.Color.White
        Me.NotsTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarElecDataSetBindingSource, "Nots", True))
        Me.NotsTx.Location = New System.Drawing.Point(632, 293)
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
        Me.Panel2.Controls.Add(Label8A)
        Me.Panel2.Controls.Add(Me.MesahTx)
        Me.Panel2.Controls.Add(Me.MoashyRoomCB)
        Me.Panel2.Controls.Add(Label7A)
        Me.Panel2.Controls.Add(Me.GrbTolTx)
        Me.Panel2.Controls.Add(Me.ShmalTolTx)
        Me.Panel2.Controls.Add(Me.AsfltCB)
        Me.Panel2.Controls.Add(Me.ShrqTolTx)
        Me.Panel2.Controls.Add(Me.MstodaCB)
        Me.Panel2.Controls.Add(Label6)
        Me.Panel2.Controls.Add(Me.GnobTolTx)
        Me.Panel2.Controls.Add(Label23)
        Me.Panel2.Controls.Add(Me.MaaBearCB)
        Me.Panel2.Controls.Add(Label5)
        Me.Panel2.Controls.Add(Me.KhrabaCB)
        Me.Panel2.Controls.Add(Label22)
        Me.Panel2.Controls.Add(Label9)
        Me.Panel2.Controls.Add(Label2)
        Me.Panel2.Controls.Add(Me.HamamatAddTx)
        Me.Panel2.Controls.Add(Label1)
        Me.Panel2.Controls.Add(Me.RomAddTx)
        Me.Panel2.Controls.Add(Label17)
        Me.Panel2.Controls.Add(Label16)
        Me.Panel2.Controls.Add(Label18)
        Me.Panel2.Location = New System.Drawing.Point(632, 38)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(383, 176)
        Me.Panel2.TabIndex = 4
        '
        'MesahTx
        '
        Me.MesahTx.BackColor = System.Drawing.Color.White
        Me.MesahTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarElecDataSetBindingSource, "Mesah", True))
        Me.MesahTx.Location = New System.Drawing.Point(7, 136)
        Me.MesahTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.MesahTx.MaxLength = 12
        Me.MesahTx.Name = "MesahTx"
        Me.MesahTx.ReadOnly = True
        Me.MesahTx.Size = New System.Drawing.Size(74, 26)
        Me.MesahTx.TabIndex = 21
        Me.MesahTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GrbTolTx
        '
        Me.GrbTolTx.BackColor = System.Drawing.Color.White
        Me.GrbTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarElecDataSetBindingSource, "GrbTol", True))
        Me.GrbTolTx.Location = New System.Drawing.Point(7, 104)
        Me.GrbTolTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.GrbTolTx.MaxLength = 9
        Me.GrbTolTx.Name = "GrbTolTx"
        Me.GrbTolTx.ReadOnly = True
        Me.GrbTolTx.Size = New System.Drawing.Size(74, 26)
        Me.GrbTolTx.TabIndex = 19
        Me.GrbTolTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShmalTolTx
        '
        Me.ShmalTolTx.BackColor = System.Drawing.Color.White
        Me.ShmalTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarElecDataSetBindingSource, "ShmalTol", True))
        Me.ShmalTolTx.Location = New System.Drawing.Point(7, 7)
        Me.ShmalTolTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.ShmalTolTx.MaxLength = 9
        Me.ShmalTolTx.Name = "ShmalTolTx"
        Me.ShmalTolTx.ReadOnly = True
        Me.ShmalTolTx.Size = New System.Drawing.Size(74, 26)
        Me.ShmalTolTx.TabIndex = 13
        Me.ShmalTolTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShrqTolTx
        '
        Me.ShrqTolTx.BackColor = System.Drawing.Color.White
        Me.ShrqTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarElecDataSetBindingSource, "ShrqTol", True))
        Me.ShrqTolTx.Location = New System.Drawing.Point(7, 72)
        Me.ShrqTolTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.ShrqTolTx.MaxLength = 9
        Me.ShrqTolTx.Name = "ShrqTolTx"
        Me.ShrqTolTx.ReadOnly = True
        Me.ShrqTolTx.Size = New System.Drawing.Size(74, 26)
        Me.ShrqTolTx.TabIndex = 17
        Me.ShrqTolTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GnobTolTx
        '
        Me.GnobTolTx.BackColor = System.Drawing.Color.White
        Me.GnobTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarElecDataSetBindingSource, "GnobTol", True))
        Me.GnobTolTx.Location = New System.Drawing.Point(7, 39)
        Me.GnobTolTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.GnobTolTx.MaxLength = 9
        Me.GnobTolTx.Name = "GnobTolTx"
        Me.GnobTolTx.ReadOnly = True
        Me.GnobTolTx.Size = New System.Drawing.Size(74, 26)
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
        Me.Panel1.Controls.Add(Me.CountryCb)
        Me.Panel1.Controls.Add(Label15)
        Me.Panel1.Controls.Add(Me.MalkNamATx)
        Me.Panel1.Controls.Add(Me.MalkNoTx)
        Me.Panel1.Controls.Add(Label4)
        Me.Panel1.Controls.Add(Label3)
        Me.Panel1.Controls.Add(Label75)
        Me.Panel1.Controls.Add(Label14)
        Me.Panel1.Controls.Add(Label31)
        Me.Panel1.Controls.Add(Me.MalkBros)
        Me.Panel1.Controls.Add(Me.MalkNew)
        Me.Panel1.Controls.Add(Label30)
        Me.Panel1.Controls.Add(Me.SakNoTx)
        Me.Panel1.Controls.Add(Label29)
        Me.Panel1.Controls.Add(Me.DatDP)
        Me.Panel1.Controls.Add(Label28)
        Me.Panel1.Controls.Add(Label27)
        Me.Panel1.Controls.Add(Me.AqarAgeTx)
        Me.Panel1.Controls.Add(Me.WaghhCB)
        Me.Panel1.Controls.Add(Label26)
        Me.Panel1.Location = New System.Drawing.Point(6, 38)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(621, 200)
        Me.Panel1.TabIndex = 1
        '
        'AqarNoTx
        '
        Me.AqarNoTx.BackColor = System.Drawing.Color.White
        Me.AqarNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarElecDataSetBindingSource, "AqarNo", True))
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
        Me.AqarNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarElecDataSetBindingSource, "AqarNamA", True))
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
        Me.AdresATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarElecDataSetBindingSource, "AdresA", True))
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
        Me.DatTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarElecDataSetBindingSource, "DatTx", True))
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
        Me.CityCb.BackColor = System.Drawing.Color.LightBlue
        Me.CityCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.AqarElecDataSetBindingSource, "City", True))
        Me.CityCb.DataSource = Me.GheratListBindingSource
        Me.CityCb.DisplayMember = "Name"
        Me.CityCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CityCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CityCb.FormattingEnabled = True
        Me.CityCb.Location = New System.Drawing.Point(405, 105)
        Me.CityCb.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.CityCb.Name = "CityCb"
        Me.CityCb.Size = New System.Drawing.Size(130, 26)
        Me.CityCb.TabIndex = 15
        Me.CityCb.ValueMember = "id"
        '
        'CountryCb
        '
        Me.CountryCb.BackColor = System.Drawing.Color.LightBlue
        Me.CountryCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.AqarElecDataSetBindingSource, "Country", True))
        Me.CountryCb.DataSource = Me.CountryBindingSource
        Me.CountryCb.DisplayMember = "Name"
        Me.CountryCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CountryCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CountryCb.FormattingEnabled = True
        Me.CountryCb.Location = New System.Drawing.Point(405, 74)
        Me.CountryCb.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.CountryCb.Name = "CountryCb"
        Me.CountryCb.Size = New System.Drawing.Size(130, 26)
        Me.CountryCb.TabIndex = 11
        Me.CountryCb.ValueMember = "id"
        '
        'MalkNamATx
        '
        Me.MalkNamATx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MalkNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarElecDataSetBindingSource, "MalkNamA", True))
        Me.MalkNamATx.Location = New System.Drawing.Point(61, 42)
        Me.MalkNamATx.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.MalkNamATx.Name = "MalkNamATx"
        Me.MalkNamATx.Size = New System.Drawing.Size(283, 29)
        Me.MalkNamATx.TabIndex = 7
        '
        'MalkNoTx
        '
        Me.MalkNoTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MalkNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarElecDataSetBindingSource, "MalkNo", True))
        Me.MalkNoTx.Location = New System.Drawing.Point(424, 42)
        Me.MalkNoTx.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.MalkNoTx.Name = "MalkNoTx"
        Me.MalkNoTx.Size = New System.Drawing.Size(111, 29)
        Me.MalkNoTx.TabIndex = 5
        Me.MalkNoTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MalkBros
        '
        Me.MalkBros.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MalkBros.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MalkBros.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MalkBros.ForeColor = System.Drawing.Color.Navy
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
        Me.MalkNew.BackColor = System.Drawing.Color.LightSkyBlue
        Me.MalkNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MalkNew.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MalkNew.ForeColor = System.Drawing.Color.Navy
        Me.MalkNew.Location = New System.Drawing.Point(3, 42)
        Me.MalkNew.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.MalkNew.Name = "MalkNew"
        Me.MalkNew.Size = New System.Drawing.Size(29, 30)
        Me.MalkNew.TabIndex = 9
        Me.MalkNew.Text = "جديد"
        Me.MalkNew.UseVisualStyleBackColor = False
        '
        'SakNoTx
        '
        Me.SakNoTx.BackColor = System.Drawing.Color.White
        Me.SakNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarElecDataSetBindingSource, "SakNo", True))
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
        Me.DatDP.CustomFormat = "\dd/\MM/y\y\y\y"
        Me.DatDP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AqarElecDataSetBindingSource, "Dat", True))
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
        Me.AqarAgeTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarElecDataSetBindingSource, "AqarAge", True))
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
        Me.WaghhCB.BackColor = System.Drawing.Color.LightBlue
        Me.WaghhCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarElecDataSetBindingSource, "Waghh", True))
        Me.WaghhCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WaghhCB.FormattingEnabled = True
        Me.WaghhCB.Items.AddRange(New Object() {"يوجد خلفه", "لا يوجد خلفه", "يوجد يمينه", "لا يوجد يمينه"})
        Me.WaghhCB.Location = New System.Drawing.Point(405, 166)
        Me.WaghhCB.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.WaghhCB.MaxLength = 20
        Me.WaghhCB.Name = "WaghhCB"
        Me.WaghhCB.Size = New System.Drawing.Size(130, 26)
        Me.WaghhCB.TabIndex = 26
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel4.Controls.Add(Label25)
        Me.Panel4.Controls.Add(Me.AqarStatCB)
        Me.Panel4.Location = New System.Drawing.Point(6, 293)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(621, 104)
        Me.Panel4.TabIndex = 3
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 28.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 26.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.VatTaxTx, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Label21, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.EgarPricTx, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.SomPricTx, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Label20, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TaxEgarLb, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Label19, 0, 0)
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
        Me.VatTaxTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarElecDataSetBindingSource, "VatTax", True))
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
        Me.EgarPricTx.BackColor = System.Drawing.Color.LightBlue
        Me.EgarPricTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarElecDataSetBindingSource, "EgarPric", True))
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
        Me.SomPricTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarElecDataSetBindingSource, "SomPric", True))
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
        Me.TaxEgarLb.BackColor = System.Drawing.Color.LightBlue
        Me.TaxEgarLb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxEgarLb.Location = New System.Drawing.Point(337, 1)
        Me.TaxEgarLb.Margin = New System.Windows.Forms.Padding(1)
        Me.TaxEgarLb.Name = "TaxEgarLb"
        Me.TaxEgarLb.Size = New System.Drawing.Size(121, 33)
        Me.TaxEgarLb.TabIndex = 1
        Me.TaxEgarLb.Text = "الاجمالي"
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
        Me.AqarStatCB.BackColor = System.Drawing.Color.LightBlue
        Me.AqarStatCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarElecDataSetBindingSource, "AqarStat", True))
        Me.AqarStatCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AqarStatCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AqarStatCB.FormattingEnabled = True
        Me.AqarStatCB.Items.AddRange(New Object() {"فاضي", "مؤجر", "مصادرة"})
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
        Me.MalkIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarElecDataSetBindingSource, "MalkID", True))
        Me.MalkIDTx.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.MalkIDTx.Location = New System.Drawing.Point(0, 2)
        Me.MalkIDTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.MalkIDTx.Name = "MalkIDTx"
        Me.MalkIDTx.Size = New System.Drawing.Size(6, 10)
        Me.MalkIDTx.TabIndex = 106
        '
        'AqarIDTx
        '
        Me.AqarIDTx.BackColor = System.Drawing.Color.White
        Me.AqarIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AqarIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarElecDataSetBindingSource, "AqarID", True))
        Me.AqarIDTx.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.AqarIDTx.Location = New System.Drawing.Point(0, 2)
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
        Me.AkdNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AqarElecDataSetBindingSource, "AkdNo", True))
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
        Me.AqdEgar.BackColor = System.Drawing.Color.LightSkyBlue
        Me.AqdEgar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AqdEgar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AqdEgar.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AqdEgar.ForeColor = System.Drawing.Color.Navy
        Me.AqdEgar.Location = New System.Drawing.Point(888, 1)
        Me.AqdEgar.Margin = New System.Windows.Forms.Padding(5, 1, 1, 1)
        Me.AqdEgar.Name = "AqdEgar"
        Me.AqdEgar.Size = New System.Drawing.Size(131, 31)
        Me.AqdEgar.TabIndex = 0
        Me.AqdEgar.Text = "تحويل لعقد ايجار"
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
        Me.RaqmTx.Text = "{0}"
        Me.RaqmTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MoagrahCB
        '
        Me.MoagrahCB.BackColor = System.Drawing.Color.LightCoral
        Me.MoagrahCB.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MoagrahCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.AqarElecDataSetBindingSource, "Moagrah", True))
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
        Me.MoagrahCB.Text = "عقــار مؤجـــر"
        Me.MoagrahCB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MoagrahCB.UseVisualStyleBackColor = True
        '
        'Mathra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1024, 476)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Label12)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Me.MrafqeOkhraTx)
        Me.Controls.Add(Me.AqarGhrdTX)
        Me.Controls.Add(Me.BLoction1)
        Me.Controls.Add(Me.BLoction)
        Me.Controls.Add(Me.LoctionTx)
        Me.Controls.Add(Me.NotsTx)
        Me.Controls.Add(Label13)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.MalkIDTx)
        Me.Controls.Add(Me.AqarIDTx)
        Me.Controls.Add(Me.Tol_Btn)
        Me.Controls.Add(Me.Tnql)
        Me.Controls.Add(Label11)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Mathra"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "المأجور / المقاول"
        CType(Me.Tol_Btn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tol_Btn.ResumeLayout(False)
        Me.Tol_Btn.PerformLayout()
        CType(Me.AqarElecDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AqarElecDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tnql.ResumeLayout(False)
        Me.Tnql.PerformLayout()
        CType(Me.HamamatAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RomAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GheratListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
