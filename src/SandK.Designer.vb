Partial Class SandK
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.CheckTimer = New System.Windows.Forms.Timer(Me.components)
        Me.CheckTimer.Interval = 60000
        Me.CheckTimer.Enabled = True
        Dim Egar_DatLb As System.Windows.Forms.Label
        Dim AqarLb As System.Windows.Forms.Label
        Dim MoqablLb As System.Windows.Forms.Label
        Dim Sand_DatLb As System.Windows.Forms.Label
        Dim MontLb As System.Windows.Forms.Label
        Dim AkdNoLb As System.Windows.Forms.Label
        Dim AmelNamALb As System.Windows.Forms.Label
        Dim AqarNamALb As System.Windows.Forms.Label
        Dim MalkNamALb As System.Windows.Forms.Label
        Dim AmelNoLb As System.Windows.Forms.Label
        Dim MalkNoLb As System.Windows.Forms.Label
        Dim TaxPaylb As System.Windows.Forms.Label
        Dim DofatLb As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SandK))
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
        Me.Bbill = New System.Windows.Forms.ToolStripButton()
        Me.Tnql = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.SandNoTx = New System.Windows.Forms.TextBox()
        Me.DatDP = New System.Windows.Forms.DateTimePicker()
        Me.DatTx = New System.Windows.Forms.TextBox()
        Me.SheqNoTx = New System.Windows.Forms.TextBox()
        Me.SheqDatDP = New System.Windows.Forms.DateTimePicker()
        Me.SheqDatTx = New System.Windows.Forms.TextBox()
        Me.MoqablTx = New System.Windows.Forms.TextBox()
        Me.AkdNoTx = New System.Windows.Forms.TextBox()
        Me.DofatNoTx = New System.Windows.Forms.TextBox()
        Me.AmelNoTX = New System.Windows.Forms.TextBox()
        Me.AmelNamATX = New System.Windows.Forms.TextBox()
        Me.MalkNamATX = New System.Windows.Forms.TextBox()
        Me.MalkNoTX = New System.Windows.Forms.TextBox()
        Me.AqarNamATX = New System.Windows.Forms.TextBox()
        Me.AqarNoTX = New System.Windows.Forms.TextBox()
        Me.NamTx = New System.Windows.Forms.TextBox()
        Me.MontTX = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Botn_Bros1 = New System.Windows.Forms.Button()
        Me.Botn_Bros5 = New System.Windows.Forms.Button()
        Me.Botn_Bros3 = New System.Windows.Forms.Button()
        Me.Botn_Bros2 = New System.Windows.Forms.Button()
        Me.SheqPanl = New System.Windows.Forms.Panel()
        Me.BankNew = New System.Windows.Forms.Button()
        Me.Sheq_DatLb = New System.Windows.Forms.Label()
        Me.BankLb = New System.Windows.Forms.Label()
        Me.SheqNoLb = New System.Windows.Forms.Label()
        Me.BankTx = New System.Windows.Forms.ComboBox()
        Me.BindingSource15 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.AmelNew = New System.Windows.Forms.Button()
        Me.PayWayCB = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.VatTaxTx = New System.Windows.Forms.TextBox()
        Me.MountTx = New System.Windows.Forms.TextBox()
        Me.TaxLb = New System.Windows.Forms.Label()
        Me.EgarNoTaxTx = New System.Windows.Forms.TextBox()
        Me.Botn_Bros4 = New System.Windows.Forms.Button()
        Me.DeleteCommand8 = New System.Data.OleDb.OleDbCommand()
        Me.InsertCommand8 = New System.Data.OleDb.OleDbCommand()
        Me.SelectCommand8 = New System.Data.OleDb.OleDbCommand()
        Me.UpdateCommand8 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDataAdapter8 = New System.Data.OleDb.OleDbDataAdapter()
        Me.DeleteCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.SelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.InsertCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.UpdateCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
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
        Me.ContextMenuStrip4 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Amarlst2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Amar2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Shaqaq2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Grf2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mahal2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MrakezLst2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mrakez2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MardLst2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VillLst2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EstrahaLst2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MazraLst2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AradyLst2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WrshLst2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MostodaLst2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SandIDTx = New System.Windows.Forms.Label()
        Me.MontD = New System.Windows.Forms.Label()
        Me.AmelIDTx = New System.Windows.Forms.Label()
        Me.AqarIDTx = New System.Windows.Forms.Label()
        Me.DofatIDTx = New System.Windows.Forms.Label()
        Me.TypTx = New System.Windows.Forms.Label()
        Me.MalkIDTx = New System.Windows.Forms.Label()
        Me.DofatIDMultiTx = New System.Windows.Forms.Label()
        Me.AqarIdMultiTx = New System.Windows.Forms.Label()
        Me.BindingSource11 = New System.Windows.Forms.BindingSource(Me.components)
        Egar_DatLb = New System.Windows.Forms.Label()
        AqarLb = New System.Windows.Forms.Label()
        MoqablLb = New System.Windows.Forms.Label()
        Sand_DatLb = New System.Windows.Forms.Label()
        MontLb = New System.Windows.Forms.Label()
        AkdNoLb = New System.Windows.Forms.Label()
        AmelNamALb = New System.Windows.Forms.Label()
        AqarNamALb = New System.Windows.Forms.Label()
        MalkNamALb = New System.Windows.Forms.Label()
        AmelNoLb = New System.Windows.Forms.Label()
        MalkNoLb = New System.Windows.Forms.Label()
        TaxPaylb = New System.Windows.Forms.Label()
        DofatLb = New System.Windows.Forms.Label()
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TolBtn.SuspendLayout()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tnql.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SheqPanl.SuspendLayout()
        CType(Me.BindingSource15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.ContextMenuStrip4.SuspendLayout()
        CType(Me.BindingSource11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Egar_DatLb.AutoSize = True
        Egar_DatLb.Location = New System.Drawing.Point(595, 20)
        Egar_DatLb.Name = "Egar_DatLb"
        Egar_DatLb.Size = New System.Drawing.Size(73, 19)
        Egar_DatLb.TabIndex = 81
        Egar_DatLb.Text = "تاريخ الاجر"
        AqarLb.AutoSize = True
        AqarLb.Location = New System.Drawing.Point(20, 18)
        AqarLb.Name = "AqarLb"
        AqarLb.Size = New System.Drawing.Size(47, 19)
        AqarLb.TabIndex = 83
        AqarLb.Text = "العقار"
        MoqablLb.AutoSize = True
        MoqablLb.Location = New System.Drawing.Point(719, 12)
        MoqablLb.Name = "MoqablLb"
        MoqablLb.Size = New System.Drawing.Size(48, 19)
        MoqablLb.TabIndex = 87
        MoqablLb.Text = "خلال"
        Sand_DatLb.AutoSize = True
        Sand_DatLb.Location = New System.Drawing.Point(133, 14)
        Sand_DatLb.Name = "Sand_DatLb"
        Sand_DatLb.Size = New System.Drawing.Size(92, 19)
        Sand_DatLb.TabIndex = 97
        Sand_DatLb.Text = "تاريخ السند"
        MontLb.AutoSize = True
        MontLb.Location = New System.Drawing.Point(716, 105)
        MontLb.Name = "MontLb"
        MontLb.Size = New System.Drawing.Size(81, 19)
        MontLb.TabIndex = 109
        MontLb.Text = "مقابل دفعة"
        AkdNoLb.AutoSize = True
        AkdNoLb.Location = New System.Drawing.Point(709, 101)
        AkdNoLb.Name = "AkdNoLb"
        AkdNoLb.Size = New System.Drawing.Size(72, 19)
        AkdNoLb.TabIndex = 111
        AkdNoLb.Text = "عقد رقم"
        AmelNamALb.AutoSize = True
        AmelNamALb.Location = New System.Drawing.Point(181, 101)
        AmelNamALb.Name = "AmelNamALb"
        AmelNamALb.Size = New System.Drawing.Size(80, 19)
        AmelNamALb.TabIndex = 113
        AmelNamALb.Text = "ادع المستأجر"
        AqarNamALb.AutoSize = True
        AqarNamALb.Location = New System.Drawing.Point(709, 12)
        AqarNamALb.Name = "AqarNamALb"
        AqarNamALb.Size = New System.Drawing.Size(82, 19)
        AqarNamALb.TabIndex = 119
        AqarNamALb.Text = "اسم العقار"
        MalkNamALb.AutoSize = True
        MalkNamALb.Location = New System.Drawing.Point(709, 43)
        MalkNamALb.Name = "MalkNamALb"
        MalkNamALb.Size = New System.Drawing.Size(78, 19)
        MalkNamALb.TabIndex = 122
        MalkNamALb.Text = "ادع المؤجر"
        AmelNoLb.AutoSize = True
        AmelNoLb.Location = New System.Drawing.Point(709, 71)
        AmelNoLb.Name = "AmelNoLb"
        AmelNoLb.Size = New System.Drawing.Size(75, 19)
        AmelNoLb.TabIndex = 126
        AmelNoLb.Text = "رقم العميل"
        MalkNoLb.AutoSize = True
        MalkNoLb.Location = New System.Drawing.Point(716, 69)
        MalkNoLb.Name = "MalkNoLb"
        MalkNoLb.Size = New System.Drawing.Size(80, 19)
        MalkNoLb.TabIndex = 130
        MalkNoLb.Text = "رقم المؤجر"
        TaxPaylb.AutoSize = True
        TaxPaylb.Dock = System.Windows.Forms.DockStyle.Top
        TaxPaylb.Location = New System.Drawing.Point(703, 6)
        TaxPaylb.Margin = New System.Windows.Forms.Padding(1, 6, 1, 1)
        TaxPaylb.Name = "TaxPaylb"
        TaxPaylb.Size = New System.Drawing.Size(51, 19)
        TaxPaylb.TabIndex = 22
        TaxPaylb.Text = "المبلغ"
        TaxPaylb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        DofatLb.AutoSize = True
        DofatLb.Dock = System.Windows.Forms.DockStyle.Top
        DofatLb.Location = New System.Drawing.Point(188, 6)
        DofatLb.Margin = New System.Windows.Forms.Padding(1, 6, 1, 1)
        DofatLb.Name = "DofatLb"
        DofatLb.Size = New System.Drawing.Size(137, 19)
        DofatLb.TabIndex = 22
        DofatLb.Text = "عبارة على سداد مبلغ"
        DofatLb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TolBtn.AddNewItem = Nothing
        Me.TolBtn.AutoSize = False
        Me.TolBtn.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TolBtn.CountItem = Nothing
        Me.TolBtn.DeleteItem = Nothing
        Me.TolBtn.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TolBtn.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TolBtn.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TolBtn.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.TolBtn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BNew, Me.ToolStripSeparator1, Me.BSav, Me.ToolStripSeparator2, Me.BEdt, Me.ToolStripSeparator3, Me.BDelt, Me.ToolStripSeparator4, Me.BFind, Me.ToolStripSeparator5, Me.BPrnt, Me.BExt, Me.ToolStripSeparator6, Me.Bbill})
        Me.TolBtn.Location = New System.Drawing.Point(0, 430)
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
        'BNew
        Me.BNew.Enabled = False
        Me.BNew.ForeColor = System.Drawing.Color.White
        Me.BNew.Image = Global.ZenmeRix.My.Resources.Resources.Neww
        Me.BNew.Name = "BNew"
        Me.BNew.RightToLeftAutoMirrorImage = True
        Me.BNew.Size = New System.Drawing.Size(88, 48)
        Me.BNew.Text = "جديد F11"
        'ToolStripSeparator1
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 51)
        'BSav
        Me.BSav.Enabled = False
        Me.BSav.ForeColor = System.Drawing.Color.White
        Me.BSav.Image = Global.ZenmeRix.My.Resources.Resources.Savee
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(86, 48)
        Me.BSav.Text = "حفظ F12"
        'ToolStripSeparator2
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 51)
        'BEdt
        Me.BEdt.Enabled = False
        Me.BEdt.ForeColor = System.Drawing.Color.White
        Me.BEdt.Image = Global.ZenmeRix.My.Resources.Resources.Edit
        Me.BEdt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(95, 48)
        Me.BEdt.Text = "تعديل F10"
        'ToolStripSeparator3
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 51)
        'BDelt
        Me.BDelt.Enabled = False
        Me.BDelt.ForeColor = System.Drawing.Color.White
        Me.BDelt.Image = Global.ZenmeRix.My.Resources.Resources.Delt
        Me.BDelt.Name = "BDelt"
        Me.BDelt.RightToLeftAutoMirrorImage = True
        Me.BDelt.Size = New System.Drawing.Size(89, 48)
        Me.BDelt.Text = "حذف F9"
        'ToolStripSeparator4
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 51)
        'BFind
        Me.BFind.Enabled = False
        Me.BFind.ForeColor = System.Drawing.Color.White
        Me.BFind.Image = Global.ZenmeRix.My.Resources.Resources.Find
        Me.BFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BFind.Name = "BFind"
        Me.BFind.Size = New System.Drawing.Size(82, 48)
        Me.BFind.Text = "بحث F2"
        'ToolStripSeparator5
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 51)
        'BPrnt
        Me.BPrnt.Enabled = False
        Me.BPrnt.ForeColor = System.Drawing.Color.White
        Me.BPrnt.Image = Global.ZenmeRix.My.Resources.Resources.Print
        Me.BPrnt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.Size = New System.Drawing.Size(105, 48)
        Me.BPrnt.Text = "طباعة F8"
        'BExt
        Me.BExt.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExt.ForeColor = System.Drawing.Color.White
        Me.BExt.Image = Global.ZenmeRix.My.Resources.Resources.[Exit]
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(97, 48)
        Me.BExt.Text = "خروج Esc"
        'ToolStripSeparator6
        Me.ToolStripSeparator6.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 51)
        'Bbill
        Me.Bbill.Enabled = False
        Me.Bbill.ForeColor = System.Drawing.Color.White
        Me.Bbill.Image = Global.ZenmeRix.My.Resources.Resources.Print
        Me.Bbill.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Bbill.Name = "Bbill"
        Me.Bbill.Size = New System.Drawing.Size(125, 48)
        Me.Bbill.Text = "طباعة الفاتورة"
        'Tnql
        Me.Tnql.AddNewItem = Nothing
        Me.Tnql.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Tnql.BindingSource = Me.BindingSource1
        Me.Tnql.CountItem = Me.ToolStripLabel1
        Me.Tnql.CountItemFormat = "/{0}"
        Me.Tnql.DeleteItem = Nothing
        Me.Tnql.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tnql.Enabled = False
        Me.Tnql.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Tnql.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tnql.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.Tnql.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Add_New, Me.MovFrst, Me.Movprv, Me.ToolStripSeparator7, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator8, Me.MovNxt, Me.MovLast, Me.ToolStripLabel2, Me.TSDViowRow, Me.ViowRowLbl})
        Me.Tnql.Location = New System.Drawing.Point(0, 481)
        Me.Tnql.MoveFirstItem = Me.MovFrst
        Me.Tnql.MoveLastItem = Me.MovLast
        Me.Tnql.MoveNextItem = Me.MovNxt
        Me.Tnql.MovePreviousItem = Me.Movprv
        Me.Tnql.Name = "Tnql"
        Me.Tnql.PositionItem = Me.ToolStripTextBox1
        Me.Tnql.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tnql.Size = New System.Drawing.Size(838, 27)
        Me.Tnql.TabIndex = 79
        Me.Tnql.Text = "BindingNavigator1"
        'BindingSource1
        Me.BindingSource1.AllowNew = True
        Me.BindingSource1.DataMember = "Snd_Kabd"
        Me.BindingSource1.DataSource = Me.ZenmeRixDataSet
        Me.BindingSource1.Sort = ""
        'ZenmeRixDataSet
        Me.ZenmeRixDataSet.DataSetName = "ZenmeRixDataSet"
        Me.ZenmeRixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'ToolStripLabel1
        Me.ToolStripLabel1.Font = New System.Drawing.Font(System.Drawing.SystemFonts.MenuFont.FontFamily, 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(50, 24)
        Me.ToolStripLabel1.Text = "/{0}"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripLabel1.ToolTipText = "Total Number of Items"
        'Add_New
        Me.Add_New.AutoSize = False
        Me.Add_New.Enabled = False
        Me.Add_New.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Add_New.ForeColor = System.Drawing.Color.White
        Me.Add_New.Name = "Add_New"
        Me.Add_New.Size = New System.Drawing.Size(100, 22)
        'MovFrst
        Me.MovFrst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovFrst.Image = Global.ZenmeRix.My.Resources.Resources.moveFirst
        Me.MovFrst.Name = "MovFrst"
        Me.MovFrst.RightToLeftAutoMirrorImage = True
        Me.MovFrst.Size = New System.Drawing.Size(24, 24)
        Me.MovFrst.Text = "الاول"
        'Movprv
        Me.Movprv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Movprv.Image = Global.ZenmeRix.My.Resources.Resources.movePrevious
        Me.Movprv.Name = "Movprv"
        Me.Movprv.RightToLeftAutoMirrorImage = True
        Me.Movprv.Size = New System.Drawing.Size(24, 24)
        Me.Movprv.Text = "السابق"
        'ToolStripSeparator7
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 27)
        'ToolStripTextBox1
        Me.ToolStripTextBox1.AccessibleName = "خروج Esc"
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox1.ForeColor = System.Drawing.Color.White
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(114, 27)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolStripTextBox1.ToolTipText = "Current position"
        'ToolStripSeparator8
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 27)
        'MovNxt
        Me.MovNxt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovNxt.Image = Global.ZenmeRix.My.Resources.Resources.moveNext
        Me.MovNxt.Name = "MovNxt"
        Me.MovNxt.RightToLeftAutoMirrorImage = True
        Me.MovNxt.Size = New System.Drawing.Size(24, 24)
        Me.MovNxt.Text = "التالى"
        'MovLast
        Me.MovLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovLast.Image = Global.ZenmeRix.My.Resources.Resources.moveLast
        Me.MovLast.Name = "MovLast"
        Me.MovLast.RightToLeftAutoMirrorImage = True
        Me.MovLast.Size = New System.Drawing.Size(24, 24)
        Me.MovLast.Text = "الاخير"
        'ToolStripLabel2
        Me.ToolStripLabel2.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(84, 24)
        Me.ToolStripLabel2.Text = "عدد المعروضات"
        'TSDViowRow
        Me.TSDViowRow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSDViowRow.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMAll, Me.TSM1000, Me.TSM500, Me.TSM100, Me.TSM50, Me.TSM25, Me.TSM10, Me.TSM5, Me.TSM1})
        Me.TSDViowRow.ForeColor = System.Drawing.Color.White
        Me.TSDViowRow.Image = CType(resources.GetObject("TSDViowRow.Image"), System.Drawing.Image)
        Me.TSDViowRow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSDViowRow.Name = "TSDViowRow"
        Me.TSDViowRow.Size = New System.Drawing.Size(99, 24)
        Me.TSDViowRow.Text = "عدد المعروضات"
        Me.TSDViowRow.ToolTipText = "عدد المعروضات"
        'TSMAll
        Me.TSMAll.Name = "TSMAll"
        Me.TSMAll.Size = New System.Drawing.Size(161, 22)
        Me.TSMAll.Text = "الجميع"
        'TSM1000
        Me.TSM1000.Name = "TSM1000"
        Me.TSM1000.Size = New System.Drawing.Size(161, 22)
        Me.TSM1000.Text = "1000"
        'TSM500
        Me.TSM500.Name = "TSM500"
        Me.TSM500.Size = New System.Drawing.Size(161, 22)
        Me.TSM500.Text = "500"
        'TSM100
        Me.TSM100.Name = "TSM100"
        Me.TSM100.Size = New System.Drawing.Size(161, 22)
        Me.TSM100.Text = "100"
        'TSM50
        Me.TSM50.Name = "TSM50"
        Me.TSM50.Size = New System.Drawing.Size(161, 22)
        Me.TSM50.Text = "50"
        'TSM25
        Me.TSM25.Name = "TSM25"
        Me.TSM25.Size = New System.Drawing.Size(161, 22)
        Me.TSM25.Text = "25"
        'TSM10
        Me.TSM10.Name = "TSM10"
        Me.TSM10.Size = New System.Drawing.Size(161, 22)
        Me.TSM10.Text = "10"
        'TSM5
        Me.TSM5.Name = "TSM5"
        Me.TSM5.Size = New System.Drawing.Size(161, 22)
        Me.TSM5.Text = "5"
        'TSM1
        Me.TSM1.Name = "TSM1"
        Me.TSM1.Size = New System.Drawing.Size(161, 22)
        Me.TSM1.Text = "1"
        'ViowRowLbl
        Me.ViowRowLbl.ForeColor = System.Drawing.Color.White
        Me.ViowRowLbl.Name = "ViowRowLbl"
        Me.ViowRowLbl.Size = New System.Drawing.Size(16, 24)
        Me.ViowRowLbl.Text = "0"
        'SandNoTx
        Me.SandNoTx.BackColor = System.Drawing.Color.White
        Me.SandNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Sand_No", True))
        Me.SandNoTx.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SandNoTx.ForeColor = System.Drawing.Color.Red
        Me.SandNoTx.Location = New System.Drawing.Point(671, 14)
        Me.SandNoTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SandNoTx.MaxLength = 10
        Me.SandNoTx.Name = "SandNoTx"
        Me.SandNoTx.Size = New System.Drawing.Size(153, 30)
        Me.SandNoTx.TabIndex = 2
        Me.SandNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DatDP
        Me.DatDP.CustomFormat = "دد / شش / سسسس"
        Me.DatDP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BindingSource1, "ReiptDat", True))
        Me.DatDP.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.DatDP.Enabled = False
        Me.DatDP.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatDP.Location = New System.Drawing.Point(69, 15)
        Me.DatDP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DatDP.Name = "DatDP"
        Me.DatDP.RightToLeftLayout = True
        Me.DatDP.Size = New System.Drawing.Size(143, 26)
        Me.DatDP.TabIndex = 1
        'DatTx
        Me.DatTx.BackColor = System.Drawing.Color.White
        Me.DatTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DatTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "DatTx", True))
        Me.DatTx.Location = New System.Drawing.Point(71, 18)
        Me.DatTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DatTx.Name = "DatTx"
        Me.DatTx.Size = New System.Drawing.Size(105, 19)
        Me.DatTx.TabIndex = 1
        Me.DatTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'SheqNoTx
        Me.SheqNoTx.BackColor = System.Drawing.Color.White
        Me.SheqNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "PayMtNum", True))
        Me.SheqNoTx.Location = New System.Drawing.Point(579, 12)
        Me.SheqNoTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SheqNoTx.MaxLength = 12
        Me.SheqNoTx.Name = "SheqNoTx"
        Me.SheqNoTx.Size = New System.Drawing.Size(138, 26)
        Me.SheqNoTx.TabIndex = 20
        Me.SheqNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'SheqDatDP
        Me.SheqDatDP.CustomFormat = "دد / شش / سسسس"
        Me.SheqDatDP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BindingSource1, "PayCheqDat", True))
        Me.SheqDatDP.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.SheqDatDP.Location = New System.Drawing.Point(336, 12)
        Me.SheqDatDP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SheqDatDP.Name = "SheqDatDP"
        Me.SheqDatDP.RightToLeftLayout = True
        Me.SheqDatDP.Size = New System.Drawing.Size(143, 26)
        Me.SheqDatDP.TabIndex = 21
        'SheqDatTx
        Me.SheqDatTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SheqDatTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "SheqDatTx", True))
        Me.SheqDatTx.Location = New System.Drawing.Point(373, 16)
        Me.SheqDatTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SheqDatTx.Name = "SheqDatTx"
        Me.SheqDatTx.Size = New System.Drawing.Size(105, 19)
        Me.SheqDatTx.TabIndex = 21
        Me.SheqDatTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'MoqablTx
        Me.MoqablTx.BackColor = System.Drawing.Color.White
        Me.MoqablTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "PayDsc", True))
        Me.MoqablTx.Location = New System.Drawing.Point(15, 102)
        Me.MoqablTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MoqablTx.MaxLength = 250
        Me.MoqablTx.Multiline = True
        Me.MoqablTx.Name = "MoqablTx"
        Me.MoqablTx.Size = New System.Drawing.Size(702, 56)
        Me.MoqablTx.TabIndex = 19
        'AkdNoTx
        Me.AkdNoTx.BackColor = System.Drawing.Color.White
        Me.AkdNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "AKDNo", True))
        Me.AkdNoTx.Location = New System.Drawing.Point(550, 97)
        Me.AkdNoTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AkdNoTx.Name = "AkdNoTx"
        Me.AkdNoTx.ReadOnly = True
        Me.AkdNoTx.Size = New System.Drawing.Size(159, 26)
        Me.AkdNoTx.TabIndex = 10
        Me.AkdNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'DofatNoTx
        Me.DofatNoTx.BackColor = System.Drawing.Color.White
        Me.DofatNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "AKDDsc", True))
        Me.DofatNoTx.Location = New System.Drawing.Point(34, 97)
        Me.DofatNoTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DofatNoTx.Name = "DofatNoTx"
        Me.DofatNoTx.ReadOnly = True
        Me.DofatNoTx.Size = New System.Drawing.Size(149, 26)
        Me.DofatNoTx.TabIndex = 12
        Me.DofatNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'AmelNoTX
        Me.AmelNoTX.BackColor = System.Drawing.Color.White
        Me.AmelNoTX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "AmelNo", True))
        Me.AmelNoTX.Location = New System.Drawing.Point(550, 9)
        Me.AmelNoTX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AmelNoTX.Name = "AmelNoTX"
        Me.AmelNoTX.ReadOnly = True
        Me.AmelNoTX.Size = New System.Drawing.Size(159, 26)
        Me.AmelNoTX.TabIndex = 3
        Me.AmelNoTX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'AmelNamATX
        Me.AmelNamATX.BackColor = System.Drawing.Color.White
        Me.AmelNamATX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "AmelNameA", True))
        Me.AmelNamATX.Location = New System.Drawing.Point(34, 9)
        Me.AmelNamATX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AmelNamATX.Name = "AmelNamATX"
        Me.AmelNamATX.ReadOnly = True
        Me.AmelNamATX.Size = New System.Drawing.Size(514, 26)
        Me.AmelNamATX.TabIndex = 4
        'MalkNamATX
        Me.MalkNamATX.BackColor = System.Drawing.Color.White
        Me.MalkNamATX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "MalkNameA", True))
        Me.MalkNamATX.Location = New System.Drawing.Point(34, 38)
        Me.MalkNamATX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MalkNamATX.Name = "MalkNamATX"
        Me.MalkNamATX.ReadOnly = True
        Me.MalkNamATX.Size = New System.Drawing.Size(514, 26)
        Me.MalkNamATX.TabIndex = 7
        'MalkNoTX
        Me.MalkNoTX.BackColor = System.Drawing.Color.White
        Me.MalkNoTX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "MalkNo", True))
        Me.MalkNoTX.Location = New System.Drawing.Point(550, 38)
        Me.MalkNoTX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MalkNoTX.Name = "MalkNoTX"
        Me.MalkNoTX.ReadOnly = True
        Me.MalkNoTX.Size = New System.Drawing.Size(159, 26)
        Me.MalkNoTX.TabIndex = 6
        Me.MalkNoTX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'AqarNamATX
        Me.AqarNamATX.BackColor = System.Drawing.Color.White
        Me.AqarNamATX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "AqarNameA", True))
        Me.AqarNamATX.Location = New System.Drawing.Point(34, 68)
        Me.AqarNamATX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AqarNamATX.Name = "AqarNamATX"
        Me.AqarNamATX.ReadOnly = True
        Me.AqarNamATX.Size = New System.Drawing.Size(514, 26)
        Me.AqarNamATX.TabIndex = 9
        'AqarNoTX
        Me.AqarNoTX.BackColor = System.Drawing.Color.White
        Me.AqarNoTX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "AqarNo", True))
        Me.AqarNoTX.Location = New System.Drawing.Point(550, 68)
        Me.AqarNoTX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AqarNoTX.Name = "AqarNoTX"
        Me.AqarNoTX.ReadOnly = True
        Me.AqarNoTX.Size = New System.Drawing.Size(159, 26)
        Me.AqarNoTX.TabIndex = 8
        Me.AqarNoTX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'NamTx
        Me.NamTx.BackColor = System.Drawing.Color.White
        Me.NamTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Noted", True))
        Me.NamTx.Location = New System.Drawing.Point(325, 9)
        Me.NamTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NamTx.Name = "NamTx"
        Me.NamTx.Size = New System.Drawing.Size(392, 26)
        Me.NamTx.TabIndex = 14
        'MontTX
        Me.MontTX.BackColor = System.Drawing.Color.White
        Me.MontTX.Location = New System.Drawing.Point(16, 72)
        Me.MontTX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MontTX.Name = "MontTX"
        Me.MontTX.ReadOnly = True
        Me.MontTX.Size = New System.Drawing.Size(701, 26)
        Me.MontTX.TabIndex = 18
        'Panel1
        Me.Panel1.BackColor = System.Drawing.Color.SkyBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.AkdNoTx)
        Me.Panel1.Controls.Add(Me.AmelNoTX)
        Me.Panel1.Controls.Add(Me.Botn_Bros1)
        Me.Panel1.Controls.Add(Me.Botn_Bros5)
        Me.Panel1.Controls.Add(Me.Botn_Bros3)
        Me.Panel1.Controls.Add(Me.MalkNoTX)
        Me.Panel1.Controls.Add(Me.Botn_Bros2)
        Me.Panel1.Controls.Add(Me.AqarNoTX)
        Me.Panel1.Controls.Add(Me.AqarNamATX)
        Me.Panel1.Controls.Add(Me.MalkNamATX)
        Me.Panel1.Controls.Add(Me.AmelNamATX)
        Me.Panel1.Controls.Add(Me.DofatNoTx)
        Me.Panel1.Controls.Add(AmelNamALb)
        Me.Panel1.Controls.Add(AmelNoLb)
        Me.Panel1.Controls.Add(MalkNamALb)
        Me.Panel1.Controls.Add(AkdNoLb)
        Me.Panel1.Controls.Add(AqarNamALb)
        Me.Panel1.Location = New System.Drawing.Point(10, 48)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(814, 134)
        Me.Panel1.TabIndex = 136
        'Botn_Bros1
        Me.Botn_Bros1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Botn_Bros1.Enabled = False
        Me.Botn_Bros1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Botn_Bros1.Font = New System.Drawing.Font(System.Drawing.SystemFonts.MenuFont.FontFamily, 9.0!, System.Drawing.FontStyle.Bold)
        Me.Botn_Bros1.ForeColor = System.Drawing.Color.White
        Me.Botn_Bros1.Image = Global.ZenmeRix.My.Resources.Resources.Bros
        Me.Botn_Bros1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Botn_Bros1.Location = New System.Drawing.Point(6, 10)
        Me.Botn_Bros1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Botn_Bros1.Name = "Botn_Bros1"
        Me.Botn_Bros1.Size = New System.Drawing.Size(25, 25)
        Me.Botn_Bros1.TabIndex = 13
        Me.Botn_Bros1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Botn_Bros1.UseVisualStyleBackColor = False
        'Botn_Bros5
        Me.Botn_Bros5.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Botn_Bros5.Enabled = False
        Me.Botn_Bros5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Botn_Bros5.Font = New System.Drawing.Font(System.Drawing.SystemFonts.MenuFont.FontFamily, 9.0!, System.Drawing.FontStyle.Bold)
        Me.Botn_Bros5.ForeColor = System.Drawing.Color.White
        Me.Botn_Bros5.Image = Global.ZenmeRix.My.Resources.Resources.Bros
        Me.Botn_Bros5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Botn_Bros5.Location = New System.Drawing.Point(6, 68)
        Me.Botn_Bros5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Botn_Bros5.Name = "Botn_Bros5"
        Me.Botn_Bros5.Size = New System.Drawing.Size(25, 25)
        Me.Botn_Bros5.TabIndex = 13
        Me.Botn_Bros5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Botn_Bros5.UseVisualStyleBackColor = False
        'Botn_Bros3
        Me.Botn_Bros3.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Botn_Bros3.Enabled = False
        Me.Botn_Bros3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Botn_Bros3.Font = New System.Drawing.Font(System.Drawing.SystemFonts.MenuFont.FontFamily, 9.0!, System.Drawing.FontStyle.Bold)
        Me.Botn_Bros3.ForeColor = System.Drawing.Color.White
        Me.Botn_Bros3.Image = Global.ZenmeRix.My.Resources.Resources.Bros
        Me.Botn_Bros3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Botn_Bros3.Location = New System.Drawing.Point(6, 97)
        Me.Botn_Bros3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Botn_Bros3.Name = "Botn_Bros3"
        Me.Botn_Bros3.Size = New System.Drawing.Size(25, 25)
        Me.Botn_Bros3.TabIndex = 13
        Me.Botn_Bros3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Botn_Bros3.UseVisualStyleBackColor = False
        'Botn_Bros2
        Me.Botn_Bros2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Botn_Bros2.Enabled = False
        Me.Botn_Bros2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Botn_Bros2.Font = New System.Drawing.Font(System.Drawing.SystemFonts.MenuFont.FontFamily, 10.0!, System.Drawing.FontStyle.Bold)
        Me.Botn_Bros2.ForeColor = System.Drawing.Color.White
        Me.Botn_Bros2.Image = Global.ZenmeRix.My.Resources.Resources.Bros
        Me.Botn_Bros2.Location = New System.Drawing.Point(523, 98)
        Me.Botn_Bros2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Botn_Bros2.Name = "Botn_Bros2"
        Me.Botn_Bros2.Size = New System.Drawing.Size(25, 25)
        Me.Botn_Bros2.TabIndex = 11
        Me.Botn_Bros2.UseVisualStyleBackColor = False
        'SheqPanl
        Me.SheqPanl.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SheqPanl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SheqPanl.Controls.Add(Me.BankNew)
        Me.SheqPanl.Controls.Add(Me.SheqDatTx)
        Me.SheqPanl.Controls.Add(Me.Sheq_DatLb)
        Me.SheqPanl.Controls.Add(Me.BankLb)
        Me.SheqPanl.Controls.Add(Me.SheqNoLb)
        Me.SheqPanl.Controls.Add(Me.SheqDatDP)
        Me.SheqPanl.Controls.Add(Me.SheqNoTx)
        Me.SheqPanl.Controls.Add(Me.BankTx)
        Me.SheqPanl.Location = New System.Drawing.Point(10, 364)
        Me.SheqPanl.Name = "SheqPanl"
        Me.SheqPanl.Size = New System.Drawing.Size(814, 51)
        Me.SheqPanl.TabIndex = 137
        'BankNew
        Me.BankNew.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BankNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BankNew.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BankNew.ForeColor = System.Drawing.Color.White
        Me.BankNew.Location = New System.Drawing.Point(11, 12)
        Me.BankNew.Name = "BankNew"
        Me.BankNew.Size = New System.Drawing.Size(25, 25)
        Me.BankNew.TabIndex = 141
        Me.BankNew.Text = "+"
        Me.BankNew.UseVisualStyleBackColor = False
        'Sheq_DatLb
        Me.Sheq_DatLb.AutoSize = True
        Me.Sheq_DatLb.Location = New System.Drawing.Point(481, 16)
        Me.Sheq_DatLb.Name = "Sheq_DatLb"
        Me.Sheq_DatLb.Size = New System.Drawing.Size(78, 19)
        Me.Sheq_DatLb.TabIndex = 140
        Me.Sheq_DatLb.Text = "تاريخ الشيك"
        'BankLb
        Me.BankLb.AutoSize = True
        Me.BankLb.Location = New System.Drawing.Point(285, 16)
        Me.BankLb.Name = "BankLb"
        Me.BankLb.Size = New System.Drawing.Size(42, 19)
        Me.BankLb.TabIndex = 139
        Me.BankLb.Text = "مصرف"
        'SheqNoLb
        Me.SheqNoLb.AutoSize = True
        Me.SheqNoLb.Location = New System.Drawing.Point(721, 15)
        Me.SheqNoLb.Name = "SheqNoLb"
        Me.SheqNoLb.Size = New System.Drawing.Size(67, 19)
        Me.SheqNoLb.TabIndex = 138
        Me.SheqNoLb.Text = "رقم الشيك"
        'BankTx
        Me.BankTx.BackColor = System.Drawing.Color.SkyBlue
        Me.BankTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Bnk1", True))
        Me.BankTx.DataSource = Me.BindingSource15
        Me.BankTx.DisplayMember = "NamA"
        Me.BankTx.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BankTx.FormattingEnabled = True
        Me.BankTx.Location = New System.Drawing.Point(40, 12)
        Me.BankTx.MaxLength = 10
        Me.BankTx.Name = "BankTx"
        Me.BankTx.Size = New System.Drawing.Size(242, 26)
        Me.BankTx.TabIndex = 142
        Me.BankTx.ValueMember = "NamA"
        'BindingSource15
        Me.BindingSource15.DataMember = "Bank"
        Me.BindingSource15.DataSource = Me.ZenmeRixDataSet
        'Panel3
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.AmelNew)
        Me.Panel3.Controls.Add(Sand_DatLb)
        Me.Panel3.Controls.Add(Me.PayWayCB)
        Me.Panel3.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel3.Controls.Add(Me.Botn_Bros4)
        Me.Panel3.Controls.Add(MoqablLb)
        Me.Panel3.Controls.Add(Me.MoqablTx)
        Me.Panel3.Controls.Add(Me.MontTX)
        Me.Panel3.Controls.Add(Me.NamTx)
        Me.Panel3.Controls.Add(MontLb)
        Me.Panel3.Controls.Add(MalkNoLb)
        Me.Panel3.Location = New System.Drawing.Point(10, 190)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(814, 167)
        Me.Panel3.TabIndex = 137
        'AmelNew
        Me.AmelNew.BackColor = System.Drawing.SystemColors.HotTrack
        Me.AmelNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AmelNew.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AmelNew.ForeColor = System.Drawing.Color.White
        Me.AmelNew.Location = New System.Drawing.Point(273, 9)
        Me.AmelNew.Name = "AmelNew"
        Me.AmelNew.Size = New System.Drawing.Size(25, 25)
        Me.AmelNew.TabIndex = 141
        Me.AmelNew.Text = "+"
        Me.AmelNew.UseVisualStyleBackColor = False
        'PayWayCB
        Me.PayWayCB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PayWayCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "PayWay", True))
        Me.PayWayCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PayWayCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PayWayCB.FormattingEnabled = True
        Me.PayWayCB.Items.AddRange(New Object() {"كاش", "شيك شخصي", "نقاط", "شيك مصرفي", "تحويل مصرفي"})
        Me.PayWayCB.Location = New System.Drawing.Point(17, 9)
        Me.PayWayCB.MaxLength = 50
        Me.PayWayCB.Name = "PayWayCB"
        Me.PayWayCB.Size = New System.Drawing.Size(113, 26)
        Me.PayWayCB.TabIndex = 131
        'TableLayoutPanel2
        Me.TableLayoutPanel2.ColumnCount = 6
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.VatTaxTx, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(TaxPaylb, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.MountTx, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(DofatLb, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TaxLb, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.EgarNoTaxTx, 1, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(16, 39)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(755, 29)
        Me.TableLayoutPanel2.TabIndex = 147
        'VatTaxTx
        Me.VatTaxTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VatTaxTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "VatTax", True))
        Me.VatTaxTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VatTaxTx.Location = New System.Drawing.Point(327, 1)
        Me.VatTaxTx.Margin = New System.Windows.Forms.Padding(1)
        Me.VatTaxTx.MaxLength = 12
        Me.VatTaxTx.Name = "VatTaxTx"
        Me.VatTaxTx.Size = New System.Drawing.Size(124, 26)
        Me.VatTaxTx.TabIndex = 146
        Me.VatTaxTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'MountTx
        Me.MountTx.BackColor = System.Drawing.Color.SkyBlue
        Me.MountTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "MountPy", True))
        Me.MountTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MountTx.Location = New System.Drawing.Point(1, 1)
        Me.MountTx.Margin = New System.Windows.Forms.Padding(1)
        Me.MountTx.MaxLength = 12
        Me.MountTx.Name = "MountTx"
        Me.MountTx.ReadOnly = True
        Me.MountTx.Size = New System.Drawing.Size(185, 26)
        Me.MountTx.TabIndex = 25
        Me.MountTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TaxLb
        Me.TaxLb.AutoSize = True
        Me.TaxLb.Dock = System.Windows.Forms.DockStyle.Top
        Me.TaxLb.Location = New System.Drawing.Point(453, 6)
        Me.TaxLb.Margin = New System.Windows.Forms.Padding(1, 6, 1, 1)
        Me.TaxLb.Name = "TaxLb"
        Me.TaxLb.Size = New System.Drawing.Size(94, 19)
        Me.TaxLb.TabIndex = 22
        Me.TaxLb.Text = "الضريبة المضافة"
        Me.TaxLb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'EgarNoTaxTx
        Me.EgarNoTaxTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EgarNoTaxTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EgarNoTaxTx.Location = New System.Drawing.Point(549, 1)
        Me.EgarNoTaxTx.Margin = New System.Windows.Forms.Padding(1)
        Me.EgarNoTaxTx.Name = "EgarNoTaxTx"
        Me.EgarNoTaxTx.ReadOnly = True
        Me.EgarNoTaxTx.Size = New System.Drawing.Size(152, 26)
        Me.EgarNoTaxTx.TabIndex = 26
        Me.EgarNoTaxTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Botn_Bros4
        Me.Botn_Bros4.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Botn_Bros4.Enabled = False
        Me.Botn_Bros4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Botn_Bros4.Font = New System.Drawing.Font(System.Drawing.SystemFonts.MenuFont.FontFamily, 9.0!, System.Drawing.FontStyle.Bold)
        Me.Botn_Bros4.ForeColor = System.Drawing.Color.White
        Me.Botn_Bros4.Image = Global.ZenmeRix.My.Resources.Resources.Bros
        Me.Botn_Bros4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Botn_Bros4.Location = New System.Drawing.Point(298, 9)
        Me.Botn_Bros4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Botn_Bros4.Name = "Botn_Bros4"
        Me.Botn_Bros4.Size = New System.Drawing.Size(25, 25)
        Me.Botn_Bros4.TabIndex = 14
        Me.Botn_Bros4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Botn_Bros4.UseVisualStyleBackColor = False
        'OleDbDataAdapter1
        Me.OleDbDataAdapter1.DeleteCommand = Me.DeleteCommand8
        Me.OleDbDataAdapter1.InsertCommand = Me.InsertCommand8
        Me.OleDbDataAdapter1.SelectCommand = Me.SelectCommand8
        Me.OleDbDataAdapter1.UpdateCommand = Me.UpdateCommand8
        'OleDbDataAdapter8
        Me.OleDbDataAdapter8.DeleteCommand = Me.DeleteCommand2
        Me.OleDbDataAdapter8.InsertCommand = Me.InsertCommand2
        Me.OleDbDataAdapter8.SelectCommand = Me.SelectCommand2
        Me.OleDbDataAdapter8.UpdateCommand = Me.UpdateCommand2
        'ContextMenuStrip3
        Me.ContextMenuStrip3.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ContextMenuStrip3.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.ContextMenuStrip3.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Amarlst, Me.MrakezLst, Me.VillLst, Me.EstrahaLst, Me.MazraLst, Me.AradyLst, Me.WrshLst, Me.MostodaLst, Me.ToolStripSeparator9, Me.إلغاءالآمرToolStripMenuItem})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContextMenuStrip3.ShowCheckMargin = True
        Me.ContextMenuStrip3.ShowImageMargin = False
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(137, 226)
        'Amarlst
        Me.Amarlst.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Amarlst.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Amar, Me.Shaqaq, Me.Grf, Me.Mahal})
        Me.Amarlst.ForeColor = System.Drawing.Color.White
        Me.Amarlst.Name = "Amarlst"
        Me.Amarlst.Size = New System.Drawing.Size(136, 24)
        Me.Amarlst.Text = "تعديل الاسم بالكامل"
        'Amar
        Me.Amar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Amar.ForeColor = System.Drawing.Color.White
        Me.Amar.Name = "Amar"
        Me.Amar.Size = New System.Drawing.Size(112, 24)
        Me.Amar.Text = "تعديل الاسم بالكامل"
        'Shaqaq
        Me.Shaqaq.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Shaqaq.ForeColor = System.Drawing.Color.White
        Me.Shaqaq.Name = "Shaqaq"
        Me.Shaqaq.Size = New System.Drawing.Size(112, 24)
        Me.Shaqaq.Text = "تعديل اسم الشقة"
        'Grf
        Me.Grf.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Grf.ForeColor = System.Drawing.Color.White
        Me.Grf.Name = "Grf"
        Me.Grf.Size = New System.Drawing.Size(112, 24)
        Me.Grf.Text = "تعديل الجرف"
        'Mahal
        Me.Mahal.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Mahal.ForeColor = System.Drawing.Color.White
        Me.Mahal.Name = "Mahal"
        Me.Mahal.Size = New System.Drawing.Size(112, 24)
        Me.Mahal.Text = "تعديل المحل"
        'MrakezLst
        Me.MrakezLst.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MrakezLst.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mrakez, Me.MardLst})
        Me.MrakezLst.ForeColor = System.Drawing.Color.White
        Me.MrakezLst.Name = "MrakezLst"
        Me.MrakezLst.Size = New System.Drawing.Size(136, 24)
        Me.MrakezLst.Text = "تعديل اسم المركز"
        'Mrakez
        Me.Mrakez.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Mrakez.ForeColor = System.Drawing.Color.White
        Me.Mrakez.Name = "Mrakez"
        Me.Mrakez.Size = New System.Drawing.Size(113, 24)
        Me.Mrakez.Text = "تعديل اسم المركز"
        'MardLst
        Me.MardLst.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MardLst.ForeColor = System.Drawing.Color.White
        Me.MardLst.Name = "MardLst"
        Me.MardLst.Size = New System.Drawing.Size(113, 24)
        Me.MardLst.Text = "تعديل المردود"
        'VillLst
        Me.VillLst.BackColor = System.Drawing.SystemColors.HotTrack
        Me.VillLst.ForeColor = System.Drawing.Color.White
        Me.VillLst.Name = "VillLst"
        Me.VillLst.Size = New System.Drawing.Size(136, 24)
        Me.VillLst.Text = "تعديل اسم القرية"
        'EstrahaLst
        Me.EstrahaLst.BackColor = System.Drawing.SystemColors.HotTrack
        Me.EstrahaLst.ForeColor = System.Drawing.Color.White
        Me.EstrahaLst.Name = "EstrahaLst"
        Me.EstrahaLst.Size = New System.Drawing.Size(136, 24)
        Me.EstrahaLst.Text = "تعديل الاستراحة"
        'MazraLst
        Me.MazraLst.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MazraLst.ForeColor = System.Drawing.Color.White
        Me.MazraLst.Name = "MazraLst"
        Me.MazraLst.Size = New System.Drawing.Size(136, 24)
        Me.MazraLst.Text = "تعديل فئة المزارع"
        'AradyLst
        Me.AradyLst.BackColor = System.Drawing.SystemColors.HotTrack
        Me.AradyLst.ForeColor = System.Drawing.Color.White
        Me.AradyLst.Name = "AradyLst"
        Me.AradyLst.Size = New System.Drawing.Size(136, 24)
        Me.AradyLst.Text = "تعديل فئة الاراضي"
        'WrshLst
        Me.WrshLst.BackColor = System.Drawing.SystemColors.HotTrack
        Me.WrshLst.ForeColor = System.Drawing.Color.White
        Me.WrshLst.Name = "WrshLst"
        Me.WrshLst.Size = New System.Drawing.Size(136, 24)
        Me.WrshLst.Text = "تعديل فئة الورش"
        'MostodaLst
        Me.MostodaLst.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MostodaLst.ForeColor = System.Drawing.Color.White
        Me.MostodaLst.Name = "MostodaLst"
        Me.MostodaLst.Size = New System.Drawing.Size(136, 24)
        Me.MostodaLst.Text = "تعديل فئة المستودعات"
        'ToolStripSeparator9
        Me.ToolStripSeparator9.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(133, 6)
        'إلغاءالآمرToolStripMenuItem
        Me.إلغاءالآمرToolStripMenuItem.BackColor = System.Drawing.SystemColors.HotTrack
        Me.إلغاءالآمرToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.إلغاءالآمرToolStripMenuItem.Name = "إلغاءالآمرToolStripMenuItem"
        Me.إلغاءالآمرToolStripMenuItem.Size = New System.Drawing.Size(136, 24)
        Me.إلغاءالآمرToolStripMenuItem.Text = "إلغاء الأمر"
        'ContextMenuStrip4
        Me.ContextMenuStrip4.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ContextMenuStrip4.Font = New System.Drawing.Font("Times New Roman", 12.0!)
        Me.ContextMenuStrip4.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Amarlst2, Me.MrakezLst2, Me.VillLst2, Me.EstrahaLst2, Me.MazraLst2, Me.AradyLst2, Me.WrshLst2, Me.MostodaLst2, Me.ToolStripSeparator10, Me.ToolStripMenuItem15})
        Me.ContextMenuStrip4.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContextMenuStrip4.ShowCheckMargin = True
        Me.ContextMenuStrip4.ShowImageMargin = False
        Me.ContextMenuStrip4.Size = New System.Drawing.Size(137, 226)
        'Amarlst2
        Me.Amarlst2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Amarlst2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Amar2, Me.Shaqaq2, Me.Grf2, Me.Mahal2})
        Me.Amarlst2.ForeColor = System.Drawing.Color.White
        Me.Amarlst2.Name = "Amarlst2"
        Me.Amarlst2.Size = New System.Drawing.Size(136, 24)
        Me.Amarlst2.Text = "تعديل الاسم بالكامل"
        'Amar2
        Me.Amar2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Amar2.ForeColor = System.Drawing.Color.White
        Me.Amar2.Name = "Amar2"
        Me.Amar2.Size = New System.Drawing.Size(112, 24)
        Me.Amar2.Text = "تعديل الاسم بالكامل"
        'Shaqaq2
        Me.Shaqaq2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Shaqaq2.ForeColor = System.Drawing.Color.White
        Me.Shaqaq2.Name = "Shaqaq2"
        Me.Shaqaq2.Size = New System.Drawing.Size(112, 24)
        Me.Shaqaq2.Text = "تعديل اسم الشقة"
        'Grf2
        Me.Grf2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Grf2.ForeColor = System.Drawing.Color.White
        Me.Grf2.Name = "Grf2"
        Me.Grf2.Size = New System.Drawing.Size(112, 24)
        Me.Grf2.Text = "تعديل الجرف"
        'Mahal2
        Me.Mahal2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Mahal2.ForeColor = System.Drawing.Color.White
        Me.Mahal2.Name = "Mahal2"
        Me.Mahal2.Size = New System.Drawing.Size(112, 24)
        Me.Mahal2.Text = "تعديل المحل"
        'MrakezLst2
        Me.MrakezLst2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MrakezLst2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mrakez2, Me.MardLst2})
        Me.MrakezLst2.ForeColor = System.Drawing.Color.White
        Me.MrakezLst2.Name = "MrakezLst2"
        Me.MrakezLst2.Size = New System.Drawing.Size(136, 24)
        Me.MrakezLst2.Text = "تعديل اسم المركز"
        'Mrakez2
        Me.Mrakez2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Mrakez2.ForeColor = System.Drawing.Color.White
        Me.Mrakez2.Name = "Mrakez2"
        Me.Mrakez2.Size = New System.Drawing.Size(113, 24)
        Me.Mrakez2.Text = "تعديل اسم المركز"
        'MardLst2
        Me.MardLst2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MardLst2.ForeColor = System.Drawing.Color.White
        Me.MardLst2.Name = "MardLst2"
        Me.MardLst2.Size = New System.Drawing.Size(113, 24)
        Me.MardLst2.Text = "تعديل المردود"
        'VillLst2
        Me.VillLst2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.VillLst2.ForeColor = System.Drawing.Color.White
        Me.VillLst2.Name = "VillLst2"
        Me.VillLst2.Size = New System.Drawing.Size(136, 24)
        Me.VillLst2.Text = "تعديل اسم القرية"
        'EstrahaLst2
        Me.EstrahaLst2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.EstrahaLst2.ForeColor = System.Drawing.Color.White
        Me.EstrahaLst2.Name = "EstrahaLst2"
        Me.EstrahaLst2.Size = New System.Drawing.Size(136, 24)
        Me.EstrahaLst2.Text = "تعديل الاستراحة"
        'MazraLst2
        Me.MazraLst2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MazraLst2.ForeColor = System.Drawing.Color.White
        Me.MazraLst2.Name = "MazraLst2"
        Me.MazraLst2.Size = New System.Drawing.Size(136, 24)
        Me.MazraLst2.Text = "تعديل فئة المزارع"
        'AradyLst2
        Me.AradyLst2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.AradyLst2.ForeColor = System.Drawing.Color.White
        Me.AradyLst2.Name = "AradyLst2"
        Me.AradyLst2.Size = New System.Drawing.Size(136, 24)
        Me.AradyLst2.Text = "تعديل فئة الاراضي"
        'WrshLst2
        Me.WrshLst2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.WrshLst2.ForeColor = System.Drawing.Color.White
        Me.WrshLst2.Name = "WrshLst2"
        Me.WrshLst2.Size = New System.Drawing.Size(136, 24)
        Me.WrshLst2.Text = "تعديل فئة الورش"
        'MostodaLst2
        Me.MostodaLst2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MostodaLst2.ForeColor = System.Drawing.Color.White
        Me.MostodaLst2.Name = "MostodaLst2"
        Me.MostodaLst2.Size = New System.Drawing.Size(136, 24)
        Me.MostodaLst2.Text = "تعديل فئة المستودعات"
        'ToolStripSeparator10
        Me.ToolStripSeparator10.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(133, 6)
        'ToolStripMenuItem15
        Me.ToolStripMenuItem15.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStripMenuItem15.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(136, 24)
        Me.ToolStripMenuItem15.Text = "إلغاء الأمر"
        'SandIDTx
        Me.SandIDTx.BackColor = System.Drawing.Color.White
        Me.SandIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "ID_On", True))
        Me.SandIDTx.Font = New System.Drawing.Font(System.Drawing.SystemFonts.MenuFont.FontFamily, 5.0!)
        Me.SandIDTx.ForeColor = System.Drawing.Color.White
        Me.SandIDTx.Location = New System.Drawing.Point(752, 25)
        Me.SandIDTx.Name = "SandIDTx"
        Me.SandIDTx.Size = New System.Drawing.Size(6, 6)
        Me.SandIDTx.TabIndex = 143
        Me.SandIDTx.Text = "0"
        'MontD
        Me.MontD.BackColor = System.Drawing.Color.White
        Me.MontD.Font = New System.Drawing.Font(System.Drawing.SystemFonts.MenuFont.FontFamily, 5.0!)
        Me.MontD.ForeColor = System.Drawing.Color.White
        Me.MontD.Location = New System.Drawing.Point(752, 25)
        Me.MontD.Name = "MontD"
        Me.MontD.Size = New System.Drawing.Size(6, 6)
        Me.MontD.TabIndex = 143
        Me.MontD.Text = "0"
        'AmelIDTx
        Me.AmelIDTx.BackColor = System.Drawing.Color.White
        Me.AmelIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "AmelID", True))
        Me.AmelIDTx.Font = New System.Drawing.Font(System.Drawing.SystemFonts.MenuFont.FontFamily, 5.0!)
        Me.AmelIDTx.ForeColor = System.Drawing.Color.White
        Me.AmelIDTx.Location = New System.Drawing.Point(752, 25)
        Me.AmelIDTx.Name = "AmelIDTx"
        Me.AmelIDTx.Size = New System.Drawing.Size(6, 6)
        Me.AmelIDTx.TabIndex = 143
        Me.AmelIDTx.Text = "0"
        'AqarIDTx
        Me.AqarIDTx.BackColor = System.Drawing.Color.White
        Me.AqarIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "AqarID", True))
        Me.AqarIDTx.Font = New System.Drawing.Font(System.Drawing.SystemFonts.MenuFont.FontFamily, 5.0!)
        Me.AqarIDTx.ForeColor = System.Drawing.Color.White
        Me.AqarIDTx.Location = New System.Drawing.Point(752, 25)
        Me.AqarIDTx.Name = "AqarIDTx"
        Me.AqarIDTx.Size = New System.Drawing.Size(6, 6)
        Me.AqarIDTx.TabIndex = 143
        Me.AqarIDTx.Text = "0"
        'DofatIDTx
        Me.DofatIDTx.BackColor = System.Drawing.Color.White
        Me.DofatIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "DofatID", True))
        Me.DofatIDTx.Font = New System.Drawing.Font(System.Drawing.SystemFonts.MenuFont.FontFamily, 5.0!)
        Me.DofatIDTx.ForeColor = System.Drawing.Color.White
        Me.DofatIDTx.Location = New System.Drawing.Point(752, 25)
        Me.DofatIDTx.Name = "DofatIDTx"
        Me.DofatIDTx.Size = New System.Drawing.Size(6, 6)
        Me.DofatIDTx.TabIndex = 143
        Me.DofatIDTx.Text = "0"
        'TypTx
        Me.TypTx.BackColor = System.Drawing.Color.White
        Me.TypTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Type", True))
        Me.TypTx.Font = New System.Drawing.Font(System.Drawing.SystemFonts.MenuFont.FontFamily, 5.0!)
        Me.TypTx.ForeColor = System.Drawing.Color.White
        Me.TypTx.Location = New System.Drawing.Point(752, 25)
        Me.TypTx.Name = "TypTx"
        Me.TypTx.Size = New System.Drawing.Size(6, 6)
        Me.TypTx.TabIndex = 143
        Me.TypTx.Text = "0"
        'MalkIDTx
        Me.MalkIDTx.BackColor = System.Drawing.Color.White
        Me.MalkIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "MalkID", True))
        Me.MalkIDTx.Font = New System.Drawing.Font(System.Drawing.SystemFonts.MenuFont.FontFamily, 5.0!)
        Me.MalkIDTx.ForeColor = System.Drawing.Color.White
        Me.MalkIDTx.Location = New System.Drawing.Point(752, 25)
        Me.MalkIDTx.Name = "MalkIDTx"
        Me.MalkIDTx.Size = New System.Drawing.Size(6, 6)
        Me.MalkIDTx.TabIndex = 143
        Me.MalkIDTx.Text = "0"
        'DofatIDMultiTx
        Me.DofatIDMultiTx.BackColor = System.Drawing.Color.White
        Me.DofatIDMultiTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Dofat_ID_Multi", True))
        Me.DofatIDMultiTx.Font = New System.Drawing.Font(System.Drawing.SystemFonts.MenuFont.FontFamily, 5.0!)
        Me.DofatIDMultiTx.ForeColor = System.Drawing.Color.White
        Me.DofatIDMultiTx.Location = New System.Drawing.Point(752, 25)
        Me.DofatIDMultiTx.Name = "DofatIDMultiTx"
        Me.DofatIDMultiTx.Size = New System.Drawing.Size(6, 6)
        Me.DofatIDMultiTx.TabIndex = 143
        Me.DofatIDMultiTx.Text = "0"
        'AqarIdMultiTx
        Me.AqarIdMultiTx.BackColor = System.Drawing.Color.White
        Me.AqarIdMultiTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Aqar_ID_Multi", True))
        Me.AqarIdMultiTx.Font = New System.Drawing.Font(System.Drawing.SystemFonts.MenuFont.FontFamily, 5.0!)
        Me.AqarIdMultiTx.ForeColor = System.Drawing.Color.White
        Me.AqarIdMultiTx.Location = New System.Drawing.Point(752, 25)
        Me.AqarIdMultiTx.Name = "AqarIdMultiTx"
        Me.AqarIdMultiTx.Size = New System.Drawing.Size(6, 6)
        Me.AqarIdMultiTx.TabIndex = 143
        Me.AqarIdMultiTx.Text = "0"
        'BindingSource11
        Me.BindingSource11.DataMember = "HrktSndoq"
        Me.BindingSource11.DataSource = Me.ZenmeRixDataSet
        'SandK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(838, 508)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.SheqPanl)
        Me.Controls.Add(Me.DatTx)
        Me.Controls.Add(Egar_DatLb)
        Me.Controls.Add(Me.SandNoTx)
        Me.Controls.Add(AqarLb)
        Me.Controls.Add(Me.DatDP)
        Me.Controls.Add(Me.TolBtn)
        Me.Controls.Add(Me.Tnql)
        Me.Controls.Add(Me.MalkIDTx)
        Me.Controls.Add(Me.TypTx)
        Me.Controls.Add(Me.DofatIDTx)
        Me.Controls.Add(Me.AqarIDTx)
        Me.Controls.Add(Me.AmelIDTx)
        Me.Controls.Add(Me.MontD)
        Me.Controls.Add(Me.AqarIdMultiTx)
        Me.Controls.Add(Me.DofatIDMultiTx)
        Me.Controls.Add(Me.SandIDTx)
        Me.Font = New System.Drawing.Font("Times New Roman", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SandK"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "سند القبض - Customer Reciept"
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TolBtn.ResumeLayout(False)
        Me.TolBtn.PerformLayout()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tnql.ResumeLayout(False)
        Me.Tnql.PerformLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.SheqPanl.ResumeLayout(False)
        Me.SheqPanl.PerformLayout()
        CType(Me.BindingSource15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.ContextMenuStrip4.ResumeLayout(False)
        CType(Me.BindingSource11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
