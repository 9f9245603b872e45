Partial Class Mostodat
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Dim Label18 As Label
        Dim Label2 As Label
        Dim Label5 As Label
        Dim Label70 As Label
        Dim Label1 As Label
        Dim Label17 As Label
        Dim Label23 As Label
        Dim Label27 As Label
        Dim Label8 As Label
        Dim Label71 As Label
        Dim Label3 As Label
        Dim Label7 As Label
        Dim Label12 As Label
        Dim Label18_1 As Label
        Dim Label20 As Label
        Dim Label21 As Label
        Dim Label26 As Label
        Dim Label28 As Label
        Dim Label2_1 As Label
        Dim Label3_1 As Label
        Dim Label4 As Label
        Dim Label9 As Label
        Dim Label10 As Label
        Dim Label13 As Label
        Dim Label15 As Label
        Dim Label16 As Label
        Dim Label19 As Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mostodat))
        Me.Tol_Btn = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.MftyhBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.HamamatAddTx = New System.Windows.Forms.NumericUpDown()
        Me.RomAddTx = New System.Windows.Forms.NumericUpDown()
        Me.TakeefCB = New System.Windows.Forms.CheckBox()
        Me.MftyhGrMoasasBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MasaryfAardyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand6 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter_Moste = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand7 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter_Mst_doc = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand8 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter_Mstgr = New System.Data.OleDb.OleDbDataAdapter()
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
        Me.MalkIDTx = New System.Windows.Forms.TextBox()
        Me.AqarIDTx = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.AkdNoTx = New System.Windows.Forms.LinkLabel()
        Me.AqdEgar = New System.Windows.Forms.Button()
        Me.RaqmTx = New System.Windows.Forms.Label()
        Me.MoagrahCB = New System.Windows.Forms.CheckBox()
        Label18 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label70 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label23 = New System.Windows.Forms.Label()
        Label27 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label71 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label18_1 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label28 = New System.Windows.Forms.Label()
        Label2_1 = New System.Windows.Forms.Label()
        Label3_1 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        CType(Me.Tol_Btn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tol_Btn.SuspendLayout()
        CType(Me.MftyhBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tnql.SuspendLayout()
        CType(Me.HamamatAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RomAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MftyhGrMoasasBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MasaryfAardyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(289, 13)
        Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(74, 19)
        Label18.TabIndex = 58
        Label18.Text = "هامش مخافة"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(288, 76)
        Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(58, 19)
        Label2.TabIndex = 52
        Label2.Text = "الرقم العام"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(288, 43)
        Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(91, 19)
        Label5.TabIndex = 72
        Label5.Text = "رقم تسلسل العقد"
        '
        'Label70
        '
        Label70.AutoSize = True
        Label70.Location = New System.Drawing.Point(630, 226)
        Label70.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label70.Name = "Label70"
        Label70.Size = New System.Drawing.Size(109, 19)
        Label70.TabIndex = 101
        Label70.Text = "ملاحظات العقار"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Label1.ForeColor = System.Drawing.Color.Blue
        Label1.Location = New System.Drawing.Point(640, 278)
        Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(55, 15)
        Label1.TabIndex = 103
        Label1.Text = "الموقع"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(635, 257)
        Label17.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(105, 19)
        Label17.TabIndex = 102
        Label17.Text = "جوجل مابس موقع"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(86, 136)
        Label23.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(100, 19)
        Label23.TabIndex = 20
        Label23.Text = "مساحة العمارة"
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Location = New System.Drawing.Point(86, 7)
        Label27.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(86, 19)
        Label27.TabIndex = 12
        Label27.Text = "اسم العقار"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(86, 104)
        Label8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(73, 19)
        Label8.TabIndex = 18
        Label8.Text = "الجراج....."
        '
        'Label71
        '
        Label71.AutoSize = True
        Label71.Location = New System.Drawing.Point(86, 44)
        Label71.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(82, 19)
        Label71.TabIndex = 14
        Label71.Text = "عنوان العقار"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(86, 72)
        Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(81, 19)
        Label3.TabIndex = 16
        Label3.Text = "رقم العقار"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(531, 12)
        Label7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(73, 19)
        Label7.TabIndex = 0
        Label7.Text = "هاتف المالك"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(531, 108)
        Label12.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(55, 19)
        Label12.TabIndex = 14
        Label12.Text = "الموثق;"
        '
        'Label18_1
        '
        Label18_1.AutoSize = True
        Label18_1.Location = New System.Drawing.Point(531, 78)
        Label18_1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label18_1.Name = "Label18_1"
        Label18_1.Size = New System.Drawing.Size(49, 19)
        Label18_1.TabIndex = 10
        Label18_1.Text = "رقم المالك"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(341, 12)
        Label20.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(75, 19)
        Label20.TabIndex = 2
        Label20.Text = "اسم المالك"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(531, 45)
        Label21.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(76, 19)
        Label21.TabIndex = 4
        Label21.Text = "رقم بروس"
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(342, 46)
        Label26.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(78, 19)
        Label26.TabIndex = 6
        Label26.Text = "العنوان ..."
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Location = New System.Drawing.Point(342, 78)
        Label28.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(55, 19)
        Label28.TabIndex = 12
        Label28.Text = "المدينة"
        '
        'Label2_1
        '
        Label2_1.AutoSize = True
        Label2_1.Location = New System.Drawing.Point(347, 144)
        Label2_1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label2_1.Name = "Label2_1"
        Label2_1.Size = New System.Drawing.Size(46, 19)
        Label2_1.TabIndex = 18
        Label2_1.Text = "تاريخ"
        '
        'Label3_1
        '
        Label3_1.AutoSize = True
        Label3_1.Location = New System.Drawing.Point(533, 143)
        Label3_1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label3_1.Name = "Label3_1"
        Label3_1.Size = New System.Drawing.Size(70, 19)
        Label3_1.TabIndex = 16
        Label3_1.Text = "رقم الصك"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(103, 142)
        Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(71, 19)
        Label4.TabIndex = 21
        Label4.Text = "عمر العقار"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(520, 177)
        Label9.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(89, 19)
        Label9.TabIndex = 23
        Label9.Text = "صنف العقار"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(339, 177)
        Label10.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(60, 19)
        Label10.TabIndex = 25
        Label10.Text = "نوع العقد"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Label13.Location = New System.Drawing.Point(5, 0)
        Label13.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(153, 35)
        Label13.TabIndex = 3
        Label13.Text = "قيمة ضريبة العقار"
        Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.BackColor = System.Drawing.SystemColors.ButtonFace
        Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Label15.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Label15.Location = New System.Drawing.Point(164, 1)
        Label15.Margin = New System.Windows.Forms.Padding(1)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(171, 33)
        Label15.TabIndex = 2
        Label15.Text = "قيمة العقار"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.BackColor = System.Drawing.SystemColors.ButtonFace
        Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Label16.Location = New System.Drawing.Point(460, 1)
        Label16.Margin = New System.Windows.Forms.Padding(1)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(158, 33)
        Label16.TabIndex = 0
        Label16.Text = "القيمة بدون ضريبة "
        Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(521, 7)
        Label19.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(74, 19)
        Label19.TabIndex = 0
        Label19.Text = "حالة العقار"
        '
        'Tol_Btn
        '
        Me.Tol_Btn.AddNewItem = Nothing
        Me.Tol_Btn.AutoSize = False
        Me.Tol_Btn.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Tol_Btn.BindingSource = Me.MftyhBindingSource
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
        Me.Tol_Btn.TabIndex = 34
        Me.Tol_Btn.TabStop = True
        Me.Tol_Btn.Text = "BindingNavigator1"
        '
        'MftyhBindingSource
        '
        Me.MftyhBindingSource.DataMember = "Mostodat"
        Me.MftyhBindingSource.DataSource = Me.ZenmeRixDataSet
        '
        'ZenmeRixDataSet
        '
        Me.ZenmeRixDataSet.DataSetName = "ZenmeRixDataSet"
        Me.ZenmeRixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BNew
        '
        Me.BNew.Enabled = False
        Me.BNew.ForeColor = System.Drawing.Color.Black
        Me.BNew.Image = My.Resources.Resources._001_41
        Me.BNew.Name = "BNew"
        Me.BNew.RightToLeftAutoMirrorImage = True
        Me.BNew.Size = New System.Drawing.Size(84, 49)
        Me.BNew.Text = "جديد (F7)"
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
        Me.BSav.Image = My.Resources.Resources.Tsgely_hfz
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(82, 49)
        Me.BSav.Text = "حفظ (F8)"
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
        Me.BEdt.Image = My.Resources.Resources.edit
        Me.BEdt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(91, 49)
        Me.BEdt.Text = "تعديل (F9)"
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
        Me.BDelt.Image = My.Resources.Resources.Delt
        Me.BDelt.Name = "BDelt"
        Me.BDelt.RightToLeftAutoMirrorImage = True
        Me.BDelt.Size = New System.Drawing.Size(85, 49)
        Me.BDelt.Text = "حذف(F10)"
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
        Me.BFind.Image = My.Resources.Resources.Kshf
        Me.BFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BFind.Name = "BFind"
        Me.BFind.Size = New System.Drawing.Size(78, 49)
        Me.BFind.Text = "بحث(F6)"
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
        Me.BPrnt.Image = My.Resources.Resources.BPrating
        Me.BPrnt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.Size = New System.Drawing.Size(113, 49)
        Me.BPrnt.Text = "طباعة (F5)"
        '
        'BExt
        '
        Me.BExt.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExt.ForeColor = System.Drawing.Color.Black
        Me.BExt.Image = My.Resources.Resources.msmrng_ALt
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(93, 49)
        Me.BExt.Text = "خروج(ESC)"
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
        Me.BReport.Image = My.Resources.Resources.rpor
        Me.BReport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BReport.Name = "BReport"
        Me.BReport.Size = New System.Drawing.Size(85, 49)
        Me.BReport.Text = "تقارير"
        '
        'RB_Mstagry
        '
        Me.RB_Mstagry.Name = "RB_Mstagry"
        Me.RB_Mstagry.Size = New System.Drawing.Size(225, 24)
        Me.RB_Mstagry.Text = "تقرير المستاجر الحالى"
        '
        'RB_Mosafat
        '
        Me.RB_Mosafat.Name = "RB_Mosafat"
        Me.RB_Mosafat.Size = New System.Drawing.Size(225, 24)
        Me.RB_Mosafat.Text = "تقرير المستاجرين السابقين"
        '
        'Add_New
        '
        Me.Add_New.AutoSize = False
        Me.Add_New.Enabled = False
        Me.Add_New.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Add_New.ForeColor = System.Drawing.Color.Black
        Me.Add_New.Name = "Add_New"
        Me.Add_New.Size = New System.Drawing.Size(100, 22)
        '
        'Tnql
        '
        Me.Tnql.AddNewItem = Nothing
        Me.Tnql.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Tnql.BindingSource = Me.MftyhBindingSource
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
        Me.Tnql.Size = New System.Drawing.Size(1024, 25)
        Me.Tnql.TabIndex = 35
        Me.Tnql.Text = "BindingNavigator1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripLabel1.Text = "من {0}"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripLabel1.ToolTipText = "العدد الكلى للسجلات"
        '
        'MovFrst
        '
        Me.MovFrst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovFrst.Image = My.Resources.Resources.mvfrst
        Me.MovFrst.Name = "MovFrst"
        Me.MovFrst.RightToLeftAutoMirrorImage = True
        Me.MovFrst.Size = New System.Drawing.Size(23, 22)
        Me.MovFrst.Text = "الانتقال للسجل الاول"
        '
        'Movprv
        '
        Me.Movprv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Movprv.Image = My.Resources.Resources.mvprv
        Me.Movprv.Name = "Movprv"
        Me.Movprv.RightToLeftAutoMirrorImage = True
        Me.Movprv.Size = New System.Drawing.Size(23, 22)
        Me.Movprv.Text = "السجل السابق"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(115, 25)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolStripTextBox1.ToolTipText = "الموضع الحالى"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'MovNxt
        '
        Me.MovNxt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovNxt.Image = My.Resources.Resources.mvnxt
        Me.MovNxt.Name = "MovNxt"
        Me.MovNxt.RightToLeftAutoMirrorImage = True
        Me.MovNxt.Size = New System.Drawing.Size(23, 22)
        Me.MovNxt.Text = "السجل التالى"
        '
        'MovLast
        '
        Me.MovLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovLast.Image = My.Resources.Resources.mvlast
        Me.MovLast.Name = "MovLast"
        Me.MovLast.RightToLeftAutoMirrorImage = True
        Me.MovLast.Size = New System.Drawing.Size(23, 22)
        Me.MovLast.Text = "الانتقال للسجل الاخير"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.ForeColor = System.Drawing.Color.Black
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(84, 22)
        Me.ToolStripLabel2.Text = "عدد السجلات"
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
        Me.TSDViowRow.Text = "عدد السجلات"
        Me.TSDViowRow.ToolTipText = "اظهار عدد سجلات فى الصفحة"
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
        Me.TSM1000.Text = "اقل من 1000"
        '
        'TSM500
        '
        Me.TSM500.Name = "TSM500"
        Me.TSM500.Size = New System.Drawing.Size(161, 22)
        Me.TSM500.Text = "اقل من 500"
        '
        'TSM100
        '
        Me.TSM100.Name = "TSM100"
        Me.TSM100.Size = New System.Drawing.Size(161, 22)
        Me.TSM100.Text = "اقل من 100"
        '
        'TSM50
        '
        Me.TSM50.Name = "TSM50"
        Me.TSM50.Size = New System.Drawing.Size(161, 22)
        Me.TSM50.Text = "اقل من 50"
        '
        'TSM25
        '
        Me.TSM25.Name = "TSM25"
        Me.TSM25.Size = New System.Drawing.Size(161, 22)
        Me.TSM25.Text = "اقل من 25"
        '
        'TSM10
        '
        Me.TSM10.Name = "TSM10"
        Me.TSM10.Size = New System.Drawing.Size(161, 22)
        Me.TSM10.Text = "اقل من 10"
        '
        'TSM5
        '
        Me.TSM5.Name = "TSM5"
        Me.TSM5.Size = New System.Drawing.Size(161, 22)
        Me.TSM5.Text = "اقل من 5"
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
        'HamamatAddTx
        '
        Me.HamamatAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MftyhBindingSource, "h", True))
        Me.HamamatAddTx.Location = New System.Drawing.Point(222, 39)
        Me.HamamatAddTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.HamamatAddTx.Name = "HamamatAddTx"
        Me.HamamatAddTx.Size = New System.Drawing.Size(64, 26)
        Me.HamamatAddTx.TabIndex = 71
        Me.HamamatAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RomAddTx
        '
        Me.RomAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MftyhBindingSource, "r", True))
        Me.RomAddTx.Location = New System.Drawing.Point(222, 7)
        Me.RomAddTx.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.RomAddTx.Name = "RomAddTx"
        Me.RomAddTx.Size = New System.Drawing.Size(64, 26)
        Me.RomAddTx.TabIndex = 10
        Me.RomAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TakeefCB
        '
        Me.TakeefCB.AutoSize = True
        Me.TakeefCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MftyhBindingSource, "t", True))
        Me.TakeefCB.ForeColor = System.Drawing.Color.Blue
        Me.TakeefCB.Location = New System.Drawing.Point(201, 74)
        Me.TakeefCB.Margin = New System.Windows.Forms.Padding(4, 2, 4, 2)
        Me.TakeefCB.Name = "TakeefCB"
        Me.TakeefCB.Size = New System.Drawing.Size(83, 23)
        Me.TakeefCB.TabIndex = 11
        Me.TakeefCB.Text = "تاكيف ؟"
        Me.TakeefCB.UseVisualStyleBackColor = True
        '
        'MftyhGrMoasasBindingSource2
        '
        Me.MftyhGrMoasasBindingSource2.DataMember = "Cities"
        Me.MftyhGrMoasasBindingSource2.DataSource = Me.ZenmeRixDataSet
        '
        'MasaryfAardyBindingSource
        '
        Me.MasaryfAardyBindingSource.DataMember = "Countries"
        Me.MasaryfAardyBindingSource.DataSource = Me.ZenmeRixDataSet
        '
        'OleDbDataAdapter_Moste
        '
        Me.OleDbDataAdapter_Moste.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbDataAdapter_Moste.InsertCommand = Me.OleDbInsertCommand6
        Me.OleDbDataAdapter_Moste.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter_Moste.UpdateCommand = Me.OleDbUpdateCommand
        '
        'OleDbDataAdapter_Mst_doc
        '
        Me.OleDbDataAdapter_Mst_doc.DeleteCommand = Me.OleDbDeleteCommand2
        Me.OleDbDataAdapter_Mst_doc.InsertCommand = Me.OleDbInsertCommand7
        Me.OleDbDataAdapter_Mst_doc.SelectCommand = Me.OleDbSelectCommand2
        Me.OleDbDataAdapter_Mst_doc.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDataAdapter_Mstgr
        '
        Me.OleDbDataAdapter_Mstgr.DeleteCommand = Me.OleDbDeleteCommand3
        Me.OleDbDataAdapter_Mstgr.InsertCommand = Me.OleDbInsertCommand8
        Me.OleDbDataAdapter_Mstgr.SelectCommand = Me.OleDbSelectCommand3
        Me.OleDbDataAdapter_Mstgr.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'AqarGhrdTX
        '
        Me.AqarGhrdTX.BackColor = System.Drawing.Color.White
        Me.AqarGhrdTX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MftyhBindingSource, "Aqargh", True))
        Me.AqarGhrdTX.Location = New System.Drawing.Point(739, 223)
        Me.AqarGhrdTX.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.AqarGhrdTX.Name = "AqarGhrdTX"
        Me.AqarGhrdTX.ReadOnly = True
        Me.AqarGhrdTX.Size = New System.Drawing.Size(275, 26)
        Me.AqarGhrdTX.TabIndex = 96
        '
        'BLoction1
        '
        Me.BLoction1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BLoction1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BLoction1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BLoction1.ForeColor = System.Drawing.Color.Black
        Me.BLoction1.Image = My.Resources.Resources.dowhld
        Me.BLoction1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BLoction1.Location = New System.Drawing.Point(987, 255)
        Me.BLoction1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.BLoction1.Name = "BLoction1"
        Me.BLoction1.Size = New System.Drawing.Size(28, 28)
        Me.BLoction1.TabIndex = 99
        Me.BLoction1.UseVisualStyleBackColor = False
        '
        'BLoction
        '
        Me.BLoction.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BLoction.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BLoction.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BLoction.ForeColor = System.Drawing.Color.Black
        Me.BLoction.Image = My.Resources.Resources.cme
        Me.BLoction.Location = New System.Drawing.Point(960, 255)
        Me.BLoction.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.BLoction.Name = "BLoction"
        Me.BLoction.Size = New System.Drawing.Size(28, 28)
        Me.BLoction.TabIndex = 98
        Me.BLoction.UseVisualStyleBackColor = False
        '
        'LoctionTx
        '
        Me.LoctionTx.BackColor = System.Drawing.Color.White
        Me.LoctionTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MftyhBindingSource, "Lctn", True))
        Me.LoctionTx.Location = New System.Drawing.Point(739, 255)
        Me.LoctionTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.LoctionTx.Name = "LoctionTx"
        Me.LoctionTx.ReadOnly = True
        Me.LoctionTx.Size = New System.Drawing.Size(218, 26)
        Me.LoctionTx.TabIndex = 97
        '
        'NotsTx
        '
        Me.NotsTx.BackColor = System.Drawing.Color.White
        Me.NotsTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MftyhBindingSource, "Nots", True))
        Me.NotsTx.Location = New System.Drawing.Point(632, 289)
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
        Me.Panel2.Controls.Add(Me.HamamatAddTx)
        Me.Panel2.Controls.Add(Me.MesahTx)
        Me.Panel2.Controls.Add(Label5)
        Me.Panel2.Controls.Add(Me.GrbTolTx)
        Me.Panel2.Controls.Add(Me.RomAddTx)
        Me.Panel2.Controls.Add(Me.ShmalTolTx)
        Me.Panel2.Controls.Add(Label18)
        Me.Panel2.Controls.Add(Me.ShrqTolTx)
        Me.Panel2.Controls.Add(Me.TakeefCB)
        Me.Panel2.Controls.Add(Label2)
        Me.Panel2.Controls.Add(Me.GnobTolTx)
        Me.Panel2.Controls.Add(Label23)
        Me.Panel2.Controls.Add(Label27)
        Me.Panel2.Controls.Add(Label8)
        Me.Panel2.Controls.Add(Label71)
        Me.Panel2.Controls.Add(Label3)
        Me.Panel2.Location = New System.Drawing.Point(632, 39)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(383, 176)
        Me.Panel2.TabIndex = 95
        '
        'MesahTx
        '
        Me.MesahTx.BackColor = System.Drawing.Color.White
        Me.MesahTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MftyhBindingSource, "AqarMsh", True))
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
        Me.GrbTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MftyhBindingSource, "AqarGrb", True))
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
        Me.ShmalTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MftyhBindingSource, "AqarShmal", True))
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
        Me.ShrqTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MftyhBindingSource, "AqarShrq", True))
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
        Me.GnobTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MftyhBindingSource, "AqarGnob", True))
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
        Me.Panel1.Controls.Add(Label7)
        Me.Panel1.Controls.Add(Me.MalkNamATx)
        Me.Panel1.Controls.Add(Me.MalkNoTx)
        Me.Panel1.Controls.Add(Me.TashtebTypCB)
        Me.Panel1.Controls.Add(Label12)
        Me.Panel1.Controls.Add(Label18_1)
        Me.Panel1.Controls.Add(Label20)
        Me.Panel1.Controls.Add(Label21)
        Me.Panel1.Controls.Add(Label26)
        Me.Panel1.Controls.Add(Me.MalkBros)
        Me.Panel1.Controls.Add(Me.MalkNew)
        Me.Panel1.Controls.Add(Label28)
        Me.Panel1.Controls.Add(Me.SakNoTx)
        Me.Panel1.Controls.Add(Label2_1)
        Me.Panel1.Controls.Add(Me.DatDP)
        Me.Panel1.Controls.Add(Label3_1)
        Me.Panel1.Controls.Add(Label4)
        Me.Panel1.Controls.Add(Me.AqarAgeTx)
        Me.Panel1.Controls.Add(Label9)
        Me.Panel1.Controls.Add(Me.WaghhCB)
        Me.Panel1.Controls.Add(Label10)
        Me.Panel1.Location = New System.Drawing.Point(6, 39)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(621, 210)
        Me.Panel1.TabIndex = 93
        '
        'AqarNoTx
        '
        Me.AqarNoTx.BackColor = System.Drawing.Color.White
        Me.AqarNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MftyhBindingSource, "Aqarno", True))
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
        Me.AqarNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MftyhBindingSource, "AqarNamA", True))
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
        Me.AdresATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MftyhBindingSource, "AqarAdresA", True))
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
        Me.DatTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MftyhBindingSource, "DatTx", True))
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
        Me.CityCb.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CityCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MftyhBindingSource, "Cty", True))
        Me.CityCb.DataSource = Me.MftyhGrMoasasBindingSource2
        Me.CityCb.DisplayMember = "GrMoasas"
        Me.CityCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CityCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CityCb.FormattingEnabled = True
        Me.CityCb.Location = New System.Drawing.Point(405, 105)
        Me.CityCb.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.CityCb.Name = "CityCb"
        Me.CityCb.Size = New System.Drawing.Size(130, 26)
        Me.CityCb.TabIndex = 15
        Me.CityCb.ValueMember = "Mk"
        '
        'CountryCb
        '
        Me.CountryCb.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CountryCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MftyhBindingSource, "Cnt", True))
        Me.CountryCb.DataSource = Me.MasaryfAardyBindingSource
        Me.CountryCb.DisplayMember = "GrMoasas"
        Me.CountryCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CountryCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CountryCb.FormattingEnabled = True
        Me.CountryCb.Location = New System.Drawing.Point(405, 74)
        Me.CountryCb.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.CountryCb.Name = "CountryCb"
        Me.CountryCb.Size = New System.Drawing.Size(130, 26)
        Me.CountryCb.TabIndex = 11
        Me.CountryCb.ValueMember = "Mk"
        '
        'MalkNamATx
        '
        Me.MalkNamATx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MalkNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MftyhBindingSource, "MalkNam", True))
        Me.MalkNamATx.Location = New System.Drawing.Point(61, 42)
        Me.MalkNamATx.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.MalkNamATx.Name = "MalkNamATx"
        Me.MalkNamATx.Size = New System.Drawing.Size(283, 29)
        Me.MalkNamATx.TabIndex = 7
        '
        'MalkNoTx
        '
        Me.MalkNoTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MalkNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MftyhBindingSource, "MalkNo", True))
        Me.MalkNoTx.Location = New System.Drawing.Point(424, 42)
        Me.MalkNoTx.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.MalkNoTx.Name = "MalkNoTx"
        Me.MalkNoTx.Size = New System.Drawing.Size(111, 29)
        Me.MalkNoTx.TabIndex = 5
        Me.MalkNoTx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TashtebTypCB
        '
        Me.TashtebTypCB.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TashtebTypCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MftyhBindingSource, "TashTyp", True))
        Me.TashtebTypCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TashtebTypCB.FormattingEnabled = True
        Me.TashtebTypCB.Items.AddRange(New Object() {"تجيدد", "تاجير", "تجديد اوتوماتيكي"})
        Me.TashtebTypCB.Location = New System.Drawing.Point(405, 172)
        Me.TashtebTypCB.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.TashtebTypCB.MaxLength = 10
        Me.TashtebTypCB.Name = "TashtebTypCB"
        Me.TashtebTypCB.Size = New System.Drawing.Size(117, 26)
        Me.TashtebTypCB.TabIndex = 24
        '
        'MalkBros
        '
        Me.MalkBros.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.MalkBros.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MalkBros.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MalkBros.ForeColor = System.Drawing.Color.Black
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
        Me.MalkNew.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.MalkNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MalkNew.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MalkNew.ForeColor = System.Drawing.Color.Black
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
        Me.SakNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MftyhBindingSource, "SakNo", True))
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
        Me.DatDP.CustomFormat = "dd/MM/yyyy"
        Me.DatDP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MftyhBindingSource, "Dat", True))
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
        Me.AqarAgeTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MftyhBindingSource, "AqarAge", True))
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
        Me.WaghhCB.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.WaghhCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MftyhBindingSource, "Waggh", True))
        Me.WaghhCB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WaghhCB.FormattingEnabled = True
        Me.WaghhCB.Items.AddRange(New Object() {"شقة", "فيلا", "محل", "جراج"})
        Me.WaghhCB.Location = New System.Drawing.Point(217, 172)
        Me.WaghhCB.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.WaghhCB.MaxLength = 20
        Me.WaghhCB.Name = "WaghhCB"
        Me.WaghhCB.Size = New System.Drawing.Size(125, 26)
        Me.WaghhCB.TabIndex = 26
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel4.Controls.Add(Label19)
        Me.Panel4.Controls.Add(Me.AqarStatCB)
        Me.Panel4.Location = New System.Drawing.Point(6, 289)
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
        Me.TableLayoutPanel1.Controls.Add(Label13, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.EgarPricTx, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.SomPricTx, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Label15, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TaxEgarLb, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Label16, 0, 0)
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
        Me.VatTaxTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MftyhBindingSource, "VatTax", True))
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
        Me.EgarPricTx.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.EgarPricTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MftyhBindingSource, "EgarPric", True))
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
        Me.SomPricTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MftyhBindingSource, "SomEgar", True))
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
        Me.TaxEgarLb.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TaxEgarLb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaxEgarLb.Location = New System.Drawing.Point(337, 1)
        Me.TaxEgarLb.Margin = New System.Windows.Forms.Padding(1)
        Me.TaxEgarLb.Name = "TaxEgarLb"
        Me.TaxEgarLb.Size = New System.Drawing.Size(121, 33)
        Me.TaxEgarLb.TabIndex = 1
        Me.TaxEgarLb.Text = "سعر الضريبة"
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
        Me.AqarStatCB.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.AqarStatCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MftyhBindingSource, "AqarStat", True))
        Me.AqarStatCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AqarStatCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AqarStatCB.FormattingEnabled = True
        Me.AqarStatCB.Items.AddRange(New Object() {"فضى", "تحت التشغيل", "تم الاغلاق"})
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
        Me.MalkIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MftyhBindingSource, "Malk", True))
        Me.MalkIDTx.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.MalkIDTx.Location = New System.Drawing.Point(0, 3)
        Me.MalkIDTx.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.MalkIDTx.Name = "MalkIDTx"
        Me.MalkIDTx.Size = New System.Drawing.Size(6, 10)
        Me.MalkIDTx.TabIndex = 106
        '
        'AqarIDTx
        '
        Me.AqarIDTx.BackColor = System.Drawing.Color.White
        Me.AqarIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AqarIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MftyhBindingSource, "Ageg", True))
        Me.AqarIDTx.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.AqarIDTx.Location = New System.Drawing.Point(0, 3)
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
        Me.AkdNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MftyhBindingSource, "Agod", True))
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
        Me.AqdEgar.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.AqdEgar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AqdEgar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AqdEgar.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AqdEgar.ForeColor = System.Drawing.Color.Black
        Me.AqdEgar.Location = New System.Drawing.Point(888, 1)
        Me.AqdEgar.Margin = New System.Windows.Forms.Padding(5, 1, 1, 1)
        Me.AqdEgar.Name = "AqdEgar"
        Me.AqdEgar.Size = New System.Drawing.Size(131, 31)
        Me.AqdEgar.TabIndex = 0
        Me.AqdEgar.Text = "ادارة عقد الايجار"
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
        Me.MoagrahCB.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.MftyhBindingSource, Me.ZenmeRixDataSet.Mostodat.MoagrahColumn.ColumnName, True))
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
        Me.MoagrahCB.Text = "مؤجرة"
        Me.MoagrahCB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MoagrahCB.UseVisualStyleBackColor = True
        '
        'Mostodat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1024, 476)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Label70)
        Me.Controls.Add(Me.AqarGhrdTX)
        Me.Controls.Add(Me.BLoction1)
        Me.Controls.Add(Me.BLoction)
        Me.Controls.Add(Me.LoctionTx)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.NotsTx)
        Me.Controls.Add(Label17)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.MalkIDTx)
        Me.Controls.Add(Me.AqarIDTx)
        Me.Controls.Add(Me.Tol_Btn)
        Me.Controls.Add(Me.Tnql)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Mostodat"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "عقود الايجار"
        CType(Me.Tol_Btn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tol_Btn.ResumeLayout(False)
        Me.Tol_Btn.PerformLayout()
        CType(Me.MftyhBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tnql.ResumeLayout(False)
        Me.Tnql.PerformLayout()
        CType(Me.HamamatAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RomAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MftyhGrMoasasBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MasaryfAardyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
