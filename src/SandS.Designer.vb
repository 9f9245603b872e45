Partial Class SandS
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim AmarLabel As System.Windows.Forms.Label
        Dim NamLabel As System.Windows.Forms.Label
        Dim MoassaLabel As System.Windows.Forms.Label
        Dim AmelNamLabel As System.Windows.Forms.Label
        Dim MalkNamLabel As System.Windows.Forms.Label
        Dim MalkBroasLabel As System.Windows.Forms.Label
        Dim Moassa_BroasLabel As System.Windows.Forms.Label
        Dim AqarNoLbel As System.Windows.Forms.Label
        Dim AmelKodLabel As System.Windows.Forms.Label
        Dim MalkKodLabel As System.Windows.Forms.Label
        Dim AqarKodLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SandS))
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
        Me.BPrnt = New System.Windows.Forms.ToolStripButton()
        Me.BExt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tnql = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.SandsBS = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.SandIDTx = New System.Windows.Forms.TextBox()
        Me.SandNoTx = New System.Windows.Forms.TextBox()
        Me.DatDP = New System.Windows.Forms.DateTimePicker()
        Me.DatTx = New System.Windows.Forms.TextBox()
        Me.MoassaIDTx = New System.Windows.Forms.TextBox()
        Me.AqarIDTx = New System.Windows.Forms.TextBox()
        Me.MalkIDTx = New System.Windows.Forms.TextBox()
        Me.MountTx = New System.Windows.Forms.TextBox()
        Me.MoqablTx = New System.Windows.Forms.TextBox()
        Me.TypTx = New System.Windows.Forms.TextBox()
        Me.AmelNoTX = New System.Windows.Forms.TextBox()
        Me.AmelNamATX = New System.Windows.Forms.TextBox()
        Me.MalkNamATX = New System.Windows.Forms.TextBox()
        Me.MalkNoTX = New System.Windows.Forms.TextBox()
        Me.AqarNamATX = New System.Windows.Forms.TextBox()
        Me.AqarNoTX = New System.Windows.Forms.TextBox()
        Me.NamTx = New System.Windows.Forms.TextBox()
        Me.MontTX = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.MalkBros = New System.Windows.Forms.Button()
        Me.Botn_Bros1 = New System.Windows.Forms.Button()
        Me.AmelBros = New System.Windows.Forms.Button()
        Me.AmelNew = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ComisionTx = New System.Windows.Forms.TextBox()
        Me.PayWayCB = New System.Windows.Forms.ComboBox()
        Me.BSyana = New System.Windows.Forms.Button()
        Me.VillDeleteCommand = New System.Data.OleDb.OleDbCommand()
        Me.VillInsertCommand = New System.Data.OleDb.OleDbCommand()
        Me.VillSelectCommand = New System.Data.OleDb.OleDbCommand()
        Me.VillUpdateCommand = New System.Data.OleDb.OleDbCommand()
        Me.VillTableAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.SheqPanl = New System.Windows.Forms.Panel()
        Me.BankNew = New System.Windows.Forms.Button()
        Me.SheqDatTx = New System.Windows.Forms.TextBox()
        Me.Sheq_DatLb = New System.Windows.Forms.Label()
        Me.BankLb = New System.Windows.Forms.Label()
        Me.SheqNoLb = New System.Windows.Forms.Label()
        Me.SheqDatDP = New System.Windows.Forms.DateTimePicker()
        Me.SheqNoTx = New System.Windows.Forms.TextBox()
        Me.BankTx = New System.Windows.Forms.ComboBox()
        Me.BankBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.BanksTableAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.DeletCommand = New System.Data.OleDb.OleDbCommand()
        Me.InsertCommand = New System.Data.OleDb.OleDbCommand()
        Me.SelectCommand = New System.Data.OleDb.OleDbCommand()
        Me.UpdateCommand = New System.Data.OleDb.OleDbCommand()
        Me.AmelIDTx = New System.Windows.Forms.TextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Amarlst = New System.Windows.Forms.ToolStripMenuItem()
        Me.Amar = New System.Windows.Forms.ToolStripMenuItem()
        Me.Shaqaq = New System.Windows.Forms.ToolStripMenuItem()
        Me.Grf = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mahal = New System.Windows.Forms.ToolStripMenuItem()
        Me.MrakezLst = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mrakez = New System.Windows.Forms.ToolStripMenuItem()
        Me.MardLst = New System.Windows.Forms.ToolStripMenuItem()
        Me.VillLst = New System.Windows.Forms.ToolStripMenuItem()
        Me.EstrahaLst = New System.Windows.Forms.ToolStripMenuItem()
        Me.MazraLst = New System.Windows.Forms.ToolStripMenuItem()
        Me.AradyLst = New System.Windows.Forms.ToolStripMenuItem()
        Me.WrshLst = New System.Windows.Forms.ToolStripMenuItem()
        Me.MostodaLst = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.إلغاءالآمرToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        AmarLabel = New System.Windows.Forms.Label()
        NamLabel = New System.Windows.Forms.Label()
        MoassaLabel = New System.Windows.Forms.Label()
        AmelNamLabel = New System.Windows.Forms.Label()
        MalkNamLabel = New System.Windows.Forms.Label()
        MalkBroasLabel = New System.Windows.Forms.Label()
        Moassa_BroasLabel = New System.Windows.Forms.Label()
        AqarNoLbel = New System.Windows.Forms.Label()
        AmelKodLabel = New System.Windows.Forms.Label()
        MalkKodLabel = New System.Windows.Forms.Label()
        AqarKodLabel = New System.Windows.Forms.Label()
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TolBtn.SuspendLayout()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tnql.SuspendLayout()
        CType(Me.SandsBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SheqPanl.SuspendLayout()
        CType(Me.BankBS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'AmarLabel
        '
        AmarLabel.AutoSize = True
        AmarLabel.Location = New System.Drawing.Point(595, 21)
        AmarLabel.Name = "AmarLabel"
        AmarLabel.Size = New System.Drawing.Size(73, 19)
        AmarLabel.TabIndex = 81
        AmarLabel.Text = "رقم اﻷمر"
        '
        'NamLabel
        '
        NamLabel.AutoSize = True
        NamLabel.Location = New System.Drawing.Point(78, 18)
        NamLabel.Name = "NamLabel"
        NamLabel.Size = New System.Drawing.Size(47, 19)
        NamLabel.TabIndex = 83
        NamLabel.Text = "المبلغ "
        '
        'MoassaLabel
        '
        MoassaLabel.AutoSize = True
        MoassaLabel.Location = New System.Drawing.Point(692, 12)
        MoassaLabel.Name = "MoassaLabel"
        MoassaLabel.Size = New System.Drawing.Size(82, 19)
        MoassaLabel.TabIndex = 87
        MoassaLabel.Text = "اســم الجهـة"
        '
        'AmelNamLabel
        '
        AmelNamLabel.AutoSize = True
        AmelNamLabel.Location = New System.Drawing.Point(393, 39)
        AmelNamLabel.Name = "AmelNamLabel"
        AmelNamLabel.Size = New System.Drawing.Size(92, 19)
        AmelNamLabel.TabIndex = 97
        AmelNamLabel.Text = "اسم ال‍عـمـيـل"
        '
        'MalkNamLabel
        '
        MalkNamLabel.AutoSize = True
        MalkNamLabel.Location = New System.Drawing.Point(692, 41)
        MalkNamLabel.Name = "MalkNamLabel"
        MalkNamLabel.Size = New System.Drawing.Size(47, 19)
        MalkNamLabel.TabIndex = 107
        MalkNamLabel.Text = "الملاك"
        '
        'MalkBroasLabel
        '
        MalkBroasLabel.AutoSize = True
        MalkBroasLabel.Location = New System.Drawing.Point(692, 102)
        MalkBroasLabel.Name = "MalkBroasLabel"
        MalkBroasLabel.Size = New System.Drawing.Size(81, 19)
        MalkBroasLabel.TabIndex = 109
        MalkBroasLabel.Text = "بروكر (1):"
        '
        'Moassa_BroasLabel
        '
        Moassa_BroasLabel.AutoSize = True
        Moassa_BroasLabel.Location = New System.Drawing.Point(692, 8)
        Moassa_BroasLabel.Name = "Moassa_BroasLabel"
        Moassa_BroasLabel.Size = New System.Drawing.Size(86, 19)
        Moassa_BroasLabel.TabIndex = 119
        Moassa_BroasLabel.Text = "بروكر (2):"
        '
        'AqarNoLbel
        '
        AqarNoLbel.AutoSize = True
        AqarNoLbel.Location = New System.Drawing.Point(692, 38)
        AqarNoLbel.Name = "AqarNoLbel"
        AqarNoLbel.Size = New System.Drawing.Size(78, 19)
        AqarNoLbel.TabIndex = 122
        AqarNoLbel.Text = "اسم العقار"
        '
        'AmelKodLabel
        '
        AmelKodLabel.AutoSize = True
        AmelKodLabel.Location = New System.Drawing.Point(692, 69)
        AmelKodLabel.Name = "AmelKodLabel"
        AmelKodLabel.Size = New System.Drawing.Size(75, 19)
        AmelKodLabel.TabIndex = 126
        AmelKodLabel.Text = "كود ال‍عميل"
        '
        'MalkKodLabel
        '
        MalkKodLabel.AutoSize = True
        MalkKodLabel.Location = New System.Drawing.Point(692, 72)
        MalkKodLabel.Name = "MalkKodLabel"
        MalkKodLabel.Size = New System.Drawing.Size(80, 19)
        MalkKodLabel.TabIndex = 130
        MalkKodLabel.Text = "كود العقار"
        '
        'AqarKodLabel
        '
        AqarKodLabel.AutoSize = True
        AqarKodLabel.Location = New System.Drawing.Point(151, 42)
        AqarKodLabel.Name = "AqarKodLabel"
        AqarKodLabel.Size = New System.Drawing.Size(94, 19)
        AqarKodLabel.TabIndex = 134
        AqarKodLabel.Text = "ثمن القطعة :"
        AddHandler AqarKodLabel.MouseHover, AddressOf AqarKodLabel_MouseHover
        '
        'TolBtn
        '
        Me.TolBtn.AddNewItem = Nothing
        Me.TolBtn.AutoSize = False
        Me.TolBtn.BackColor = System.Drawing.Color.White
        Me.TolBtn.CountItem = Nothing
        Me.TolBtn.DeleteItem = Nothing
        Me.TolBtn.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TolBtn.Font = New System.Drawing.Font("Cairo", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TolBtn.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TolBtn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BNew, Me.ToolStripSeparator1, Me.BSav, Me.ToolStripSeparator2, Me.BEdt, Me.ToolStripSeparator3, Me.BDelt, Me.ToolStripSeparator4, Me.BFind, Me.ToolStripSeparator5, Me.BPrnt, Me.BExt, Me.ToolStripSeparator6})
        Me.TolBtn.Location = New System.Drawing.Point(0, 393)
        Me.TolBtn.MoveFirstItem = Nothing
        Me.TolBtn.MoveLastItem = Nothing
        Me.TolBtn.MoveNextItem = Nothing
        Me.TolBtn.MovePreviousItem = Nothing
        Me.TolBtn.Name = "TolBtn"
        Me.TolBtn.PositionItem = Nothing
        Me.TolBtn.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.TolBtn.Size = New System.Drawing.Size(838, 51)
        Me.TolBtn.TabIndex = 23
        Me.TolBtn.TabStop = True
        Me.TolBtn.Text = "BindingNavigator1"
        '
        'BNew
        '
        Me.BNew.Enabled = False
        Me.BNew.ForeColor = System.Drawing.Color.Black
        Me.BNew.Image = Global.ZenmeRix.My.Resources.Resources.START
        Me.BNew.Name = "BNew"
        Me.BNew.RightToLeftAutoMirrorImage = True
        Me.BNew.Size = New System.Drawing.Size(84, 48)
        Me.BNew.Text = "إضافة جديد"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 51)
        '
        'BSav
        '
        Me.BSav.Enabled = False
        Me.BSav.ForeColor = System.Drawing.Color.Black
        Me.BSav.Image = Global.ZenmeRix.My.Resources.Resources.Save
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(82, 48)
        Me.BSav.Text = "ترحيل القيد"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 51)
        '
        'BEdt
        '
        Me.BEdt.Enabled = False
        Me.BEdt.ForeColor = System.Drawing.Color.Black
        Me.BEdt.Image = Global.ZenmeRix.My.Resources.Resources.Edit
        Me.BEdt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(91, 48)
        Me.BEdt.Text = "تحديث البيانات"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 51)
        '
        'BDelt
        '
        Me.BDelt.Enabled = False
        Me.BDelt.ForeColor = System.Drawing.Color.Black
        Me.BDelt.Image = Global.ZenmeRix.My.Resources.Resources.Delt
        Me.BDelt.Name = "BDelt"
        Me.BDelt.RightToLeftAutoMirrorImage = True
        Me.BDelt.Size = New System.Drawing.Size(85, 48)
        Me.BDelt.Text = "مسح القيد"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 51)
        '
        'BFind
        '
        Me.BFind.Enabled = False
        Me.BFind.ForeColor = System.Drawing.Color.Black
        Me.BFind.Image = Global.ZenmeRix.My.Resources.Resources.Find
        Me.BFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BFind.Name = "BFind"
        Me.BFind.Size = New System.Drawing.Size(78, 48)
        Me.BFind.Text = "البحث عن"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 51)
        '
        'BPrnt
        '
        Me.BPrnt.Enabled = False
        Me.BPrnt.ForeColor = System.Drawing.Color.Black
        Me.BPrnt.Image = Global.ZenmeRix.My.Resources.Resources.Printer
        Me.BPrnt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.Size = New System.Drawing.Size(101, 48)
        Me.BPrnt.Text = "طباعة القيد"
        '
        'BExt
        '
        Me.BExt.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExt.ForeColor = System.Drawing.Color.Black
        Me.BExt.Image = Global.ZenmeRix.My.Resources.Resources.Exit
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(93, 48)
        Me.BExt.Text = "إنهاء مؤقت"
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
        Me.Tnql.BackColor = System.Drawing.Color.White
        Me.Tnql.BindingSource = Me.SandsBS
        Me.Tnql.CountItem = Me.ToolStripLabel1
        Me.Tnql.CountItemFormat = "العدد : {0}"
        Me.Tnql.DeleteItem = Nothing
        Me.Tnql.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tnql.Enabled = False
        Me.Tnql.Font = New System.Drawing.Font("Cairo", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Tnql.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tnql.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Add_New, Me.MovFrst, Me.Movprv, Me.ToolStripSeparator7, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator8, Me.MovNxt, Me.MovLast, Me.ToolStripLabel2, Me.TSDViowRow, Me.ViowRowLbl})
        Me.Tnql.Location = New System.Drawing.Point(0, 444)
        Me.Tnql.MoveFirstItem = Me.MovFrst
        Me.Tnql.MoveLastItem = Me.MovLast
        Me.Tnql.MoveNextItem = Me.MovNxt
        Me.Tnql.MovePreviousItem = Me.Movprv
        Me.Tnql.Name = "Tnql"
        Me.Tnql.PositionItem = Me.ToolStripTextBox1
        Me.Tnql.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tnql.Size = New System.Drawing.Size(838, 25)
        Me.Tnql.TabIndex = 79
        Me.Tnql.Text = "BindingNavigator1"
        '
        'SandsBS
        '
        Me.SandsBS.AllowNew = True
        Me.SandsBS.DataMember = "Snd_Sarf"
        Me.SandsBS.DataSource = Me.ZenmeRixDataSet
        Me.SandsBS.Sort = ""
        '
        'ZenmeRixDataSet
        '
        Me.ZenmeRixDataSet.DataSetName = "ZenmeRixDataSet"
        Me.ZenmeRixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Cairo", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(50, 22)
        Me.ToolStripLabel1.Text = "العدد :"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripLabel1.ToolTipText = "عدد السجلات الموجودة في جدول الأصناف..."
        '
        'Add_New
        '
        Me.Add_New.AutoSize = False
        Me.Add_New.Enabled = False
        Me.Add_New.Font = New System.Drawing.Font("Cairo", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Add_New.ForeColor = System.Drawing.Color.Black
        Me.Add_New.Name = "Add_New"
        Me.Add_New.Size = New System.Drawing.Size(100, 22)
        '
        'MovFrst
        '
        Me.MovFrst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovFrst.Image = Global.ZenmeRix.My.Resources.Resources.DataGridView_First
        Me.MovFrst.Name = "MovFrst"
        Me.MovFrst.RightToLeftAutoMirrorImage = True
        Me.MovFrst.Size = New System.Drawing.Size(23, 22)
        Me.MovFrst.Text = "Move first"
        '
        'Movprv
        '
        Me.Movprv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Movprv.Image = Global.ZenmeRix.My.Resources.Resources.DataGridView_Previous
        Me.Movprv.Name = "Movprv"
        Me.Movprv.RightToLeftAutoMirrorImage = True
        Me.Movprv.Size = New System.Drawing.Size(23, 22)
        Me.Movprv.Text = "Move previous"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.BackColor = System.Drawing.Color.White
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Cairo", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(114, 25)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolStripTextBox1.ToolTipText = "الرقم المسلسل"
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
        Me.MovNxt.Text = "Move next"
        '
        'MovLast
        '
        Me.MovLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovLast.Image = Global.ZenmeRix.My.Resources.Resources.DataGridView_Last
        Me.MovLast.Name = "MovLast"
        Me.MovLast.RightToLeftAutoMirrorImage = True
        Me.MovLast.Size = New System.Drawing.Size(23, 22)
        Me.MovLast.Text = "Move last"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.ForeColor = System.Drawing.Color.Black
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(84, 22)
        Me.ToolStripLabel2.Text = "عدد العرض"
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
        Me.TSDViowRow.ToolTipText = "تحديد عدد سجلات تحميل البيانات في البرنامج"
        '
        'TSMAll
        '
        Me.TSMAll.Name = "TSMAll"
        Me.TSMAll.Size = New System.Drawing.Size(161, 22)
        Me.TSMAll.Text = "جميع السجلات"
        '
        'TSM1000
        '
        Me.TSM1000.Name = "TSM1000"
        Me.TSM1000.Size = New System.Drawing.Size(161, 22)
        Me.TSM1000.Text = "أول 1000 سجل"
        '
        'TSM500
        '
        Me.TSM500.Name = "TSM500"
        Me.TSM500.Size = New System.Drawing.Size(161, 22)
        Me.TSM500.Text = "أول 500 سجل"
        '
        'TSM100
        '
        Me.TSM100.Name = "TSM100"
        Me.TSM100.Size = New System.Drawing.Size(161, 22)
        Me.TSM100.Text = "أول   100 سجل"
        '
        'TSM50
        '
        Me.TSM50.Name = "TSM50"
        Me.TSM50.Size = New System.Drawing.Size(161, 22)
        Me.TSM50.Text = "أول   50 سجل"
        '
        'TSM25
        '
        Me.TSM25.Name = "TSM25"
        Me.TSM25.Size = New System.Drawing.Size(161, 22)
        Me.TSM25.Text = "أول    25 سجل"
        '
        'TSM10
        '
        Me.TSM10.Name = "TSM10"
        Me.TSM10.Size = New System.Drawing.Size(161, 22)
        Me.TSM10.Text = "أول    10 سجل"
        '
        'TSM5
        '
        Me.TSM5.Name = "TSM5"
        Me.TSM5.Size = New System.Drawing.Size(161, 22)
        Me.TSM5.Text = "أول   5 سجل"
        '
        'TSM1
        '
        Me.TSM1.Name = "TSM1"
        Me.TSM1.Size = New System.Drawing.Size(161, 22)
        Me.TSM1.Text = "أول   1 سجل"
        '
        'ViowRowLbl
        '
        Me.ViowRowLbl.ForeColor = System.Drawing.Color.Black
        Me.ViowRowLbl.Name = "ViowRowLbl"
        Me.ViowRowLbl.Size = New System.Drawing.Size(16, 22)
        Me.ViowRowLbl.Text = "0"
        '
        'SandIDTx
        '
        Me.SandIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SandIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SandsBS, "ID", True))
        Me.SandIDTx.Enabled = False
        Me.SandIDTx.Font = New System.Drawing.Font("Cairo", 6.0!)
        Me.SandIDTx.Location = New System.Drawing.Point(783, 66)
        Me.SandIDTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SandIDTx.Name = "SandIDTx"
        Me.SandIDTx.ReadOnly = True
        Me.SandIDTx.Size = New System.Drawing.Size(23, 10)
        Me.SandIDTx.TabIndex = 80
        '
        'SandNoTx
        '
        Me.SandNoTx.BackColor = System.Drawing.Color.White
        Me.SandNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SandsBS, "No", True))
        Me.SandNoTx.Font = New System.Drawing.Font("Cairo", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SandNoTx.ForeColor = System.Drawing.Color.Red
        Me.SandNoTx.Location = New System.Drawing.Point(672, 15)
        Me.SandNoTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SandNoTx.MaxLength = 10
        Me.SandNoTx.Name = "SandNoTx"
        Me.SandNoTx.Size = New System.Drawing.Size(152, 30)
        Me.SandNoTx.TabIndex = 2
        Me.SandNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DatDP
        '
        Me.DatDP.CustomFormat = "dddd dd/MM/yyyy"
        Me.DatDP.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.SandsBS, "Dat", True))
        Me.DatDP.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.DatDP.Enabled = False
        Me.DatDP.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatDP.Location = New System.Drawing.Point(134, 15)
        Me.DatDP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DatDP.Name = "DatDP"
        Me.DatDP.RightToLeftLayout = True
        Me.DatDP.Size = New System.Drawing.Size(143, 26)
        Me.DatDP.TabIndex = 1
        '
        'DatTx
        '
        Me.DatTx.BackColor = System.Drawing.Color.White
        Me.DatTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DatTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SandsBS, "DatTx", True))
        Me.DatTx.Location = New System.Drawing.Point(136, 18)
        Me.DatTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DatTx.Name = "DatTx"
        Me.DatTx.Size = New System.Drawing.Size(105, 19)
        Me.DatTx.TabIndex = 86
        Me.DatTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MoassaIDTx
        '
        Me.MoassaIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MoassaIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SandsBS, "Moassa_Broas2", True))
        Me.MoassaIDTx.Enabled = False
        Me.MoassaIDTx.Font = New System.Drawing.Font("Cairo", 6.0!)
        Me.MoassaIDTx.Location = New System.Drawing.Point(783, 66)
        Me.MoassaIDTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MoassaIDTx.Name = "MoassaIDTx"
        Me.MoassaIDTx.ReadOnly = True
        Me.MoassaIDTx.Size = New System.Drawing.Size(23, 10)
        Me.MoassaIDTx.TabIndex = 90
        '
        'AqarIDTx
        '
        Me.AqarIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AqarIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SandsBS, "AqarNo", True))
        Me.AqarIDTx.Enabled = False
        Me.AqarIDTx.Font = New System.Drawing.Font("Cairo", 6.0!)
        Me.AqarIDTx.Location = New System.Drawing.Point(783, 66)
        Me.AqarIDTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AqarIDTx.Name = "AqarIDTx"
        Me.AqarIDTx.ReadOnly = True
        Me.AqarIDTx.Size = New System.Drawing.Size(23, 10)
        Me.AqarIDTx.TabIndex = 92
        '
        'MalkIDTx
        '
        Me.MalkIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MalkIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SandsBS, "MalkNo", True))
        Me.MalkIDTx.Enabled = False
        Me.MalkIDTx.Font = New System.Drawing.Font("Cairo", 6.0!)
        Me.MalkIDTx.Location = New System.Drawing.Point(783, 66)
        Me.MalkIDTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MalkIDTx.Name = "MalkIDTx"
        Me.MalkIDTx.ReadOnly = True
        Me.MalkIDTx.Size = New System.Drawing.Size(23, 10)
        Me.MalkIDTx.TabIndex = 94
        '
        'MountTx
        '
        Me.MountTx.BackColor = System.Drawing.Color.White
        Me.MountTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SandsBS, "Mount", True))
        Me.MountTx.Location = New System.Drawing.Point(502, 38)
        Me.MountTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MountTx.MaxLength = 12
        Me.MountTx.Name = "MountTx"
        Me.MountTx.Size = New System.Drawing.Size(189, 26)
        Me.MountTx.TabIndex = 16
        Me.MountTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MoqablTx
        '
        Me.MoqablTx.BackColor = System.Drawing.Color.White
        Me.MoqablTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SandsBS, "Moqabl", True))
        Me.MoqablTx.Location = New System.Drawing.Point(10, 99)
        Me.MoqablTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MoqablTx.MaxLength = 250
        Me.MoqablTx.Multiline = True
        Me.MoqablTx.Name = "MoqablTx"
        Me.MoqablTx.Size = New System.Drawing.Size(681, 56)
        Me.MoqablTx.TabIndex = 19
        '
        'TypTx
        '
        Me.TypTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TypTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SandsBS, "Typ", True))
        Me.TypTx.Enabled = False
        Me.TypTx.Font = New System.Drawing.Font("Cairo", 6.0!)
        Me.TypTx.Location = New System.Drawing.Point(783, 66)
        Me.TypTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TypTx.Name = "TypTx"
        Me.TypTx.ReadOnly = True
        Me.TypTx.Size = New System.Drawing.Size(23, 10)
        Me.TypTx.TabIndex = 116
        '
        'AmelNoTX
        '
        Me.AmelNoTX.BackColor = System.Drawing.Color.White
        Me.AmelNoTX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SandsBS, "amelno", True))
        Me.AmelNoTX.Location = New System.Drawing.Point(553, 4)
        Me.AmelNoTX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AmelNoTX.Name = "AmelNoTX"
        Me.AmelNoTX.ReadOnly = True
        Me.AmelNoTX.Size = New System.Drawing.Size(137, 26)
        Me.AmelNoTX.TabIndex = 3
        Me.AmelNoTX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AmelNamATX
        '
        Me.AmelNamATX.BackColor = System.Drawing.Color.White
        Me.AmelNamATX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SandsBS, "amelnamA", True))
        Me.AmelNamATX.Location = New System.Drawing.Point(41, 4)
        Me.AmelNamATX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AmelNamATX.Name = "AmelNamATX"
        Me.AmelNamATX.ReadOnly = True
        Me.AmelNamATX.Size = New System.Drawing.Size(507, 26)
        Me.AmelNamATX.TabIndex = 4
        '
        'MalkNamATX
        '
        Me.MalkNamATX.BackColor = System.Drawing.Color.White
        Me.MalkNamATX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SandsBS, "MalkNamA", True))
        Me.MalkNamATX.Location = New System.Drawing.Point(41, 35)
        Me.MalkNamATX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MalkNamATX.Name = "MalkNamATX"
        Me.MalkNamATX.ReadOnly = True
        Me.MalkNamATX.Size = New System.Drawing.Size(507, 26)
        Me.MalkNamATX.TabIndex = 7
        '
        'MalkNoTX
        '
        Me.MalkNoTX.BackColor = System.Drawing.Color.White
        Me.MalkNoTX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SandsBS, "MalkNo", True))
        Me.MalkNoTX.Location = New System.Drawing.Point(553, 35)
        Me.MalkNoTX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MalkNoTX.Name = "MalkNoTX"
        Me.MalkNoTX.ReadOnly = True
        Me.MalkNoTX.Size = New System.Drawing.Size(137, 26)
        Me.MalkNoTX.TabIndex = 6
        Me.MalkNoTX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AqarNamATX
        '
        Me.AqarNamATX.BackColor = System.Drawing.Color.White
        Me.AqarNamATX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SandsBS, "qtaah", True))
        Me.AqarNamATX.Location = New System.Drawing.Point(41, 65)
        Me.AqarNamATX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AqarNamATX.Name = "AqarNamATX"
        Me.AqarNamATX.ReadOnly = True
        Me.AqarNamATX.Size = New System.Drawing.Size(507, 26)
        Me.AqarNamATX.TabIndex = 9
        '
        'AqarNoTX
        '
        Me.AqarNoTX.BackColor = System.Drawing.Color.White
        Me.AqarNoTX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SandsBS, "qtaat", True))
        Me.AqarNoTX.Location = New System.Drawing.Point(553, 65)
        Me.AqarNoTX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AqarNoTX.Name = "AqarNoTX"
        Me.AqarNoTX.ReadOnly = True
        Me.AqarNoTX.Size = New System.Drawing.Size(137, 26)
        Me.AqarNoTX.TabIndex = 8
        Me.AqarNoTX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NamTx
        '
        Me.NamTx.BackColor = System.Drawing.Color.White
        Me.NamTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SandsBS, "Mblg", True))
        Me.NamTx.Location = New System.Drawing.Point(67, 8)
        Me.NamTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NamTx.Name = "NamTx"
        Me.NamTx.Size = New System.Drawing.Size(624, 26)
        Me.NamTx.TabIndex = 14
        '
        'MontTX
        '
        Me.MontTX.BackColor = System.Drawing.Color.White
        Me.MontTX.Location = New System.Drawing.Point(11, 69)
        Me.MontTX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MontTX.Name = "MontTX"
        Me.MontTX.ReadOnly = True
        Me.MontTX.Size = New System.Drawing.Size(680, 26)
        Me.MontTX.TabIndex = 18
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.MalkBros)
        Me.Panel1.Controls.Add(Me.Botn_Bros1)
        Me.Panel1.Controls.Add(AmelKodLabel)
        Me.Panel1.Controls.Add(AqarNoLbel)
        Me.Panel1.Controls.Add(Moassa_BroasLabel)
        Me.Panel1.Controls.Add(Me.AqarNoTX)
        Me.Panel1.Controls.Add(Me.AmelBros)
        Me.Panel1.Controls.Add(Me.AmelNoTX)
        Me.Panel1.Controls.Add(Me.AqarNamATX)
        Me.Panel1.Controls.Add(Me.MalkNamATX)
        Me.Panel1.Controls.Add(Me.MalkNoTX)
        Me.Panel1.Controls.Add(Me.AmelNamATX)
        Me.Panel1.Location = New System.Drawing.Point(10, 47)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(814, 102)
        Me.Panel1.TabIndex = 136
        '
        'MalkBros
        '
        Me.MalkBros.BackColor = System.Drawing.Color.White
        Me.MalkBros.Enabled = False
        Me.MalkBros.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MalkBros.Font = New System.Drawing.Font("Cairo", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MalkBros.ForeColor = System.Drawing.Color.Black
        Me.MalkBros.Image = Global.ZenmeRix.My.Resources.Resources.Bros
        Me.MalkBros.Location = New System.Drawing.Point(10, 34)
        Me.MalkBros.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MalkBros.Name = "MalkBros"
        Me.MalkBros.Size = New System.Drawing.Size(28, 28)
        Me.MalkBros.TabIndex = 128
        Me.MalkBros.UseVisualStyleBackColor = False
        '
        'Botn_Bros1
        '
        Me.Botn_Bros1.BackColor = System.Drawing.Color.White
        Me.Botn_Bros1.Enabled = False
        Me.Botn_Bros1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Botn_Bros1.Font = New System.Drawing.Font("Cairo", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Botn_Bros1.ForeColor = System.Drawing.Color.Black
        Me.Botn_Bros1.Image = Global.ZenmeRix.My.Resources.Resources.Bros
        Me.Botn_Bros1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Botn_Bros1.Location = New System.Drawing.Point(10, 65)
        Me.Botn_Bros1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Botn_Bros1.Name = "Botn_Bros1"
        Me.Botn_Bros1.Size = New System.Drawing.Size(28, 28)
        Me.Botn_Bros1.TabIndex = 151
        Me.Botn_Bros1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Botn_Bros1.UseVisualStyleBackColor = False
        '
        'AmelBros
        '
        Me.AmelBros.BackColor = System.Drawing.Color.White
        Me.AmelBros.Enabled = False
        Me.AmelBros.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AmelBros.Font = New System.Drawing.Font("Cairo", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AmelBros.ForeColor = System.Drawing.Color.Black
        Me.AmelBros.Image = Global.ZenmeRix.My.Resources.Resources.Bros
        Me.AmelBros.Location = New System.Drawing.Point(11, 3)
        Me.AmelBros.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AmelBros.Name = "AmelBros"
        Me.AmelBros.Size = New System.Drawing.Size(28, 28)
        Me.AmelBros.TabIndex = 11
        Me.AmelBros.UseVisualStyleBackColor = False
        '
        'AmelNew
        '
        Me.AmelNew.BackColor = System.Drawing.Color.White
        Me.AmelNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AmelNew.Font = New System.Drawing.Font("Cairo", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AmelNew.ForeColor = System.Drawing.Color.Black
        Me.AmelNew.Location = New System.Drawing.Point(10, 7)
        Me.AmelNew.Name = "AmelNew"
        Me.AmelNew.Size = New System.Drawing.Size(28, 28)
        Me.AmelNew.TabIndex = 127
        Me.AmelNew.Text = "جديد"
        Me.AmelNew.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(AqarKodLabel)
        Me.Panel3.Controls.Add(Me.ComisionTx)
        Me.Panel3.Controls.Add(Me.AmelNew)
        Me.Panel3.Controls.Add(Me.PayWayCB)
        Me.Panel3.Controls.Add(AmelNamLabel)
        Me.Panel3.Controls.Add(MoassaLabel)
        Me.Panel3.Controls.Add(MalkBroasLabel)
        Me.Panel3.Controls.Add(Me.MontTX)
        Me.Panel3.Controls.Add(Me.BSyana)
        Me.Panel3.Controls.Add(MalkKodLabel)
        Me.Panel3.Controls.Add(MalkNamLabel)
        Me.Panel3.Controls.Add(Me.MoqablTx)
        Me.Panel3.Controls.Add(Me.MountTx)
        Me.Panel3.Controls.Add(Me.NamTx)
        Me.Panel3.Location = New System.Drawing.Point(10, 155)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(814, 167)
        Me.Panel3.TabIndex = 137
        '
        'ComisionTx
        '
        Me.ComisionTx.BackColor = System.Drawing.Color.White
        Me.ComisionTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SandsBS, "Comision", True))
        Me.ComisionTx.Location = New System.Drawing.Point(11, 38)
        Me.ComisionTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComisionTx.MaxLength = 12
        Me.ComisionTx.Name = "ComisionTx"
        Me.ComisionTx.Size = New System.Drawing.Size(135, 26)
        Me.ComisionTx.TabIndex = 133
        Me.ComisionTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PayWayCB
        '
        Me.PayWayCB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PayWayCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SandsBS, "TypMdat", True))
        Me.PayWayCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PayWayCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PayWayCB.FormattingEnabled = True
        Me.PayWayCB.Items.AddRange(New Object() {"شهر", "3 شهور", "6 شهور", "9 شهور", "عام"})
        Me.PayWayCB.Location = New System.Drawing.Point(278, 37)
        Me.PayWayCB.MaxLength = 50
        Me.PayWayCB.Name = "PayWayCB"
        Me.PayWayCB.Size = New System.Drawing.Size(113, 26)
        Me.PayWayCB.TabIndex = 132
        '
        'BSyana
        '
        Me.BSyana.BackColor = System.Drawing.Color.White
        Me.BSyana.Enabled = False
        Me.BSyana.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BSyana.Font = New System.Drawing.Font("Cairo", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BSyana.ForeColor = System.Drawing.Color.Black
        Me.BSyana.Image = Global.ZenmeRix.My.Resources.Resources.Bros
        Me.BSyana.Location = New System.Drawing.Point(37, 7)
        Me.BSyana.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BSyana.Name = "BSyana"
        Me.BSyana.Size = New System.Drawing.Size(28, 28)
        Me.BSyana.TabIndex = 11
        Me.BSyana.UseVisualStyleBackColor = False
        '
        'VillTableAdapter
        '
        Me.VillTableAdapter.DeleteCommand = Me.VillDeleteCommand
        Me.VillTableAdapter.InsertCommand = Me.VillInsertCommand
        Me.VillTableAdapter.SelectCommand = Me.VillSelectCommand
        Me.VillTableAdapter.UpdateCommand = Me.VillUpdateCommand
        '
        'SheqPanl
        '
        Me.SheqPanl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SheqPanl.Controls.Add(Me.BankNew)
        Me.SheqPanl.Controls.Add(Me.SheqDatTx)
        Me.SheqPanl.Controls.Add(Me.Sheq_DatLb)
        Me.SheqPanl.Controls.Add(Me.BankLb)
        Me.SheqPanl.Controls.Add(Me.SheqNoLb)
        Me.SheqPanl.Controls.Add(Me.SheqDatDP)
        Me.SheqPanl.Controls.Add(Me.SheqNoTx)
        Me.SheqPanl.Controls.Add(Me.BankTx)
        Me.SheqPanl.Location = New System.Drawing.Point(10, 330)
        Me.SheqPanl.Name = "SheqPanl"
        Me.SheqPanl.Size = New System.Drawing.Size(814, 51)
        Me.SheqPanl.TabIndex = 138
        '
        'BankNew
        '
        Me.BankNew.BackColor = System.Drawing.Color.White
        Me.BankNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BankNew.Font = New System.Drawing.Font("Cairo", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BankNew.ForeColor = System.Drawing.Color.Black
        Me.BankNew.Location = New System.Drawing.Point(15, 10)
        Me.BankNew.Name = "BankNew"
        Me.BankNew.Size = New System.Drawing.Size(33, 27)
        Me.BankNew.TabIndex = 141
        Me.BankNew.Text = "جديد"
        Me.BankNew.UseVisualStyleBackColor = False
        '
        'SheqDatTx
        '
        Me.SheqDatTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SheqDatTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SandsBS, "SheqDatTx", True))
        Me.SheqDatTx.Location = New System.Drawing.Point(373, 14)
        Me.SheqDatTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SheqDatTx.Name = "SheqDatTx"
        Me.SheqDatTx.Size = New System.Drawing.Size(105, 19)
        Me.SheqDatTx.TabIndex = 21
        Me.SheqDatTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sheq_DatLb
        '
        Me.Sheq_DatLb.AutoSize = True
        Me.Sheq_DatLb.Location = New System.Drawing.Point(481, 14)
        Me.Sheq_DatLb.Name = "Sheq_DatLb"
        Me.Sheq_DatLb.Size = New System.Drawing.Size(78, 19)
        Me.Sheq_DatLb.TabIndex = 140
        Me.Sheq_DatLb.Text = "تاريخ ال‍شيك"
        '
        'BankLb
        '
        Me.BankLb.AutoSize = True
        Me.BankLb.Location = New System.Drawing.Point(285, 14)
        Me.BankLb.Name = "BankLb"
        Me.BankLb.Size = New System.Drawing.Size(42, 19)
        Me.BankLb.TabIndex = 139
        Me.BankLb.Text = "البنك :"
        '
        'SheqNoLb
        '
        Me.SheqNoLb.AutoSize = True
        Me.SheqNoLb.Location = New System.Drawing.Point(721, 12)
        Me.SheqNoLb.Name = "SheqNoLb"
        Me.SheqNoLb.Size = New System.Drawing.Size(67, 19)
        Me.SheqNoLb.TabIndex = 138
        Me.SheqNoLb.Text = "رقم ال‍شيك"
        '
        'SheqDatDP
        '
        Me.SheqDatDP.CustomFormat = "dddd dd/MM/yyyy"
        Me.SheqDatDP.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.SheqDatDP.Location = New System.Drawing.Point(336, 10)
        Me.SheqDatDP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SheqDatDP.Name = "SheqDatDP"
        Me.SheqDatDP.RightToLeftLayout = True
        Me.SheqDatDP.Size = New System.Drawing.Size(143, 26)
        Me.SheqDatDP.TabIndex = 21
        '
        'SheqNoTx
        '
        Me.SheqNoTx.BackColor = System.Drawing.Color.White
        Me.SheqNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SandsBS, "SheqNo", True))
        Me.SheqNoTx.Location = New System.Drawing.Point(579, 10)
        Me.SheqNoTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SheqNoTx.MaxLength = 12
        Me.SheqNoTx.Name = "SheqNoTx"
        Me.SheqNoTx.Size = New System.Drawing.Size(138, 26)
        Me.SheqNoTx.TabIndex = 20
        Me.SheqNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BankTx
        '
        Me.BankTx.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BankTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SandsBS, "Banks", True))
        Me.BankTx.DataSource = Me.BankBS
        Me.BankTx.DisplayMember = "BankName"
        Me.BankTx.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BankTx.FormattingEnabled = True
        Me.BankTx.Location = New System.Drawing.Point(54, 10)
        Me.BankTx.MaxLength = 10
        Me.BankTx.Name = "BankTx"
        Me.BankTx.Size = New System.Drawing.Size(228, 26)
        Me.BankTx.TabIndex = 142
        Me.BankTx.ValueMember = "BankName"
        '
        'BankBS
        '
        Me.BankBS.DataMember = "Bank"
        Me.BankBS.DataSource = Me.ZenmeRixDataSet
        '
        'BanksTableAdapter
        '
        Me.BanksTableAdapter.DeleteCommand = Me.DeletCommand
        Me.BanksTableAdapter.InsertCommand = Me.InsertCommand
        Me.BanksTableAdapter.SelectCommand = Me.SelectCommand
        Me.BanksTableAdapter.UpdateCommand = Me.UpdateCommand
        '
        'AmelIDTx
        '
        Me.AmelIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AmelIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SandsBS, "med", True))
        Me.AmelIDTx.Enabled = False
        Me.AmelIDTx.Font = New System.Drawing.Font("Cairo", 6.0!)
        Me.AmelIDTx.Location = New System.Drawing.Point(762, 124)
        Me.AmelIDTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AmelIDTx.Name = "AmelIDTx"
        Me.AmelIDTx.ReadOnly = True
        Me.AmelIDTx.Size = New System.Drawing.Size(23, 10)
        Me.AmelIDTx.TabIndex = 139
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.BackColor = System.Drawing.Color.White
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Cairo", 12.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Amarlst, Me.MrakezLst, Me.VillLst, Me.EstrahaLst, Me.MazraLst, Me.AradyLst, Me.WrshLst, Me.MostodaLst, Me.ToolStripSeparator9, Me.إلغاءالآمرToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContextMenuStrip1.ShowCheckMargin = True
        Me.ContextMenuStrip1.ShowImageMargin = False
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(137, 226)
        '
        'Amarlst
        '
        Me.Amarlst.BackColor = System.Drawing.Color.White
        Me.Amarlst.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Amar, Me.Shaqaq, Me.Grf, Me.Mahal})
        Me.Amarlst.ForeColor = System.Drawing.Color.Black
        Me.Amarlst.Name = "Amarlst"
        Me.Amarlst.Size = New System.Drawing.Size(136, 24)
        Me.Amarlst.Text = "لست الأماكن"
        '
        'Amar
        '
        Me.Amar.BackColor = System.Drawing.Color.White
        Me.Amar.ForeColor = System.Drawing.Color.Black
        Me.Amar.Name = "Amar"
        Me.Amar.Size = New System.Drawing.Size(112, 24)
        Me.Amar.Text = "لست الأماكن"
        '
        'Shaqaq
        '
        Me.Shaqaq.BackColor = System.Drawing.Color.White
        Me.Shaqaq.ForeColor = System.Drawing.Color.Black
        Me.Shaqaq.Name = "Shaqaq"
        Me.Shaqaq.Size = New System.Drawing.Size(112, 24)
        Me.Shaqaq.Text = "لست شقق"
        '
        'Grf
        '
        Me.Grf.BackColor = System.Drawing.Color.White
        Me.Grf.ForeColor = System.Drawing.Color.Black
        Me.Grf.Name = "Grf"
        Me.Grf.Size = New System.Drawing.Size(112, 24)
        Me.Grf.Text = "لست غرف"
        '
        'Mahal
        '
        Me.Mahal.BackColor = System.Drawing.Color.White
        Me.Mahal.ForeColor = System.Drawing.Color.Black
        Me.Mahal.Name = "Mahal"
        Me.Mahal.Size = New System.Drawing.Size(112, 24)
        Me.Mahal.Text = "لست محال"
        '
        'MrakezLst
        '
        Me.MrakezLst.BackColor = System.Drawing.Color.White
        Me.MrakezLst.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mrakez, Me.MardLst})
        Me.MrakezLst.ForeColor = System.Drawing.Color.Black
        Me.MrakezLst.Name = "MrakezLst"
        Me.MrakezLst.Size = New System.Drawing.Size(136, 24)
        Me.MrakezLst.Text = "لست المراكز"
        '
        'Mrakez
        '
        Me.Mrakez.BackColor = System.Drawing.Color.White
        Me.Mrakez.ForeColor = System.Drawing.Color.Black
        Me.Mrakez.Name = "Mrakez"
        Me.Mrakez.Size = New System.Drawing.Size(113, 24)
        Me.Mrakez.Text = "لست المراكز"
        '
        'MardLst
        '
        Me.MardLst.BackColor = System.Drawing.Color.White
        Me.MardLst.ForeColor = System.Drawing.Color.Black
        Me.MardLst.Name = "MardLst"
        Me.MardLst.Size = New System.Drawing.Size(113, 24)
        Me.MardLst.Text = "لست المرض"
        '
        'VillLst
        '
        Me.VillLst.BackColor = System.Drawing.Color.White
        Me.VillLst.ForeColor = System.Drawing.Color.Black
        Me.VillLst.Name = "VillLst"
        Me.VillLst.Size = New System.Drawing.Size(136, 24)
        Me.VillLst.Text = "لست القرية"
        '
        'EstrahaLst
        '
        Me.EstrahaLst.BackColor = System.Drawing.Color.White
        Me.EstrahaLst.ForeColor = System.Drawing.Color.Black
        Me.EstrahaLst.Name = "EstrahaLst"
        Me.EstrahaLst.Size = New System.Drawing.Size(136, 24)
        Me.EstrahaLst.Text = "لست الأستراحة"
        '
        'MazraLst
        '
        Me.MazraLst.BackColor = System.Drawing.Color.White
        Me.MazraLst.ForeColor = System.Drawing.Color.Black
        Me.MazraLst.Name = "MazraLst"
        Me.MazraLst.Size = New System.Drawing.Size(136, 24)
        Me.MazraLst.Text = "لست المزارع"
        '
        'AradyLst
        '
        Me.AradyLst.BackColor = System.Drawing.Color.White
        Me.AradyLst.ForeColor = System.Drawing.Color.Black
        Me.AradyLst.Name = "AradyLst"
        Me.AradyLst.Size = New System.Drawing.Size(136, 24)
        Me.AradyLst.Text = "لست الأراضي"
        '
        'WrshLst
        '
        Me.WrshLst.BackColor = System.Drawing.Color.White
        Me.WrshLst.ForeColor = System.Drawing.Color.Black
        Me.WrshLst.Name = "WrshLst"
        Me.WrshLst.Size = New System.Drawing.Size(136, 24)
        Me.WrshLst.Text = "لست الورش "
        '
        'MostodaLst
        '
        Me.MostodaLst.BackColor = System.Drawing.Color.White
        Me.MostodaLst.ForeColor = System.Drawing.Color.Black
        Me.MostodaLst.Name = "MostodaLst"
        Me.MostodaLst.Size = New System.Drawing.Size(136, 24)
        Me.MostodaLst.Text = "لست مستودع"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.BackColor = System.Drawing.Color.White
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(133, 6)
        '
        'إلغاءالآمرToolStripMenuItem
        '
        Me.إلغاءالآمرToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.إلغاءالآمرToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.إلغاءالآمرToolStripMenuItem.Name = "إلغاءالآمرToolStripMenuItem"
        Me.إلغاءالآمرToolStripMenuItem.Size = New System.Drawing.Size(136, 24)
        Me.إلغاءالآمرToolStripMenuItem.Text = "إلغاء الآمر"
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "ملاحظــة"
        '
        'SandS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(838, 469)
        Me.Controls.Add(Me.SheqPanl)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.DatTx)
        Me.Controls.Add(AmarLabel)
        Me.Controls.Add(Me.SandNoTx)
        Me.Controls.Add(NamLabel)
        Me.Controls.Add(Me.DatDP)
        Me.Controls.Add(Me.TolBtn)
        Me.Controls.Add(Me.Tnql)
        Me.Controls.Add(Me.SandIDTx)
        Me.Controls.Add(Me.MoassaIDTx)
        Me.Controls.Add(Me.AqarIDTx)
        Me.Controls.Add(Me.MalkIDTx)
        Me.Controls.Add(Me.TypTx)
        Me.Controls.Add(Me.AmelIDTx)
        Me.Font = New System.Drawing.Font("Cairo", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SandS"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "3 شريــѧــط الأقـѧــѧامٌ"
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TolBtn.ResumeLayout(False)
        Me.TolBtn.PerformLayout()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tnql.ResumeLayout(False)
        Me.Tnql.PerformLayout()
        CType(Me.SandsBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.SheqPanl.ResumeLayout(False)
        Me.SheqPanl.PerformLayout()
        CType(Me.BankBS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
