Partial Class ServcFil
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label1, Label8, Label9, Label7, Label2, Label4, Label5, Label3, Label6 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ServcFil))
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
        Label1 = New System.Windows.Forms.Label()
        Me.KhadmaIDTx = New System.Windows.Forms.TextBox()
        Me.DatDP = New System.Windows.Forms.DateTimePicker()
        Me.DatTx = New System.Windows.Forms.TextBox()
        Me.AmelIDTx = New System.Windows.Forms.TextBox()
        Me.AqarIDTx = New System.Windows.Forms.TextBox()
        Me.MalkIDTx = New System.Windows.Forms.TextBox()
        Me.MountTx = New System.Windows.Forms.TextBox()
        Me.ByanTx = New System.Windows.Forms.TextBox()
        Me.TypTx = New System.Windows.Forms.TextBox()
        Label7 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Me.AmelNoTX = New System.Windows.Forms.TextBox()
        Me.AmelNamATX = New System.Windows.Forms.TextBox()
        Me.MalkNamATX = New System.Windows.Forms.TextBox()
        Me.MalkNoTX = New System.Windows.Forms.TextBox()
        Me.AqarNamATX = New System.Windows.Forms.TextBox()
        Label6 = New System.Windows.Forms.Label()
        Me.AqarNoTX = New System.Windows.Forms.TextBox()
        Me.MontTX = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Botn_Bros1 = New System.Windows.Forms.Button()
        Me.AmelNew = New System.Windows.Forms.Button()
        Me.AmelBros = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Label3 = New System.Windows.Forms.Label()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.KhadmaTypCb = New System.Windows.Forms.ComboBox()
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenmeRixDataSet1 = New ZenmeRix.ZenmeRixDataSet()
        Me.KhadmaNoTx = New System.Windows.Forms.TextBox()
        Me.OleDbDataAdapter2 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.Og6 = New System.Windows.Forms.ContextMenuStrip(Me.components)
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
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TolBtn.SuspendLayout()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tnql.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Og6.SuspendLayout()
        Me.SuspendLayout()
        '
        'TolBtn
        '
        Me.TolBtn.AddNewItem = Nothing
        Me.TolBtn.AutoSize = False
        Me.TolBtn.BackColor = System.Drawing.Color.SteelBlue
        Me.TolBtn.CountItem = Nothing
        Me.TolBtn.DeleteItem = Nothing
        Me.TolBtn.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TolBtn.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TolBtn.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TolBtn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BNew, Me.ToolStripSeparator1, Me.BSav, Me.ToolStripSeparator2, Me.BEdt, Me.ToolStripSeparator3, Me.BDelt, Me.ToolStripSeparator4, Me.BFind, Me.ToolStripSeparator5, Me.BPrnt, Me.BExt, Me.ToolStripSeparator6})
        Me.TolBtn.Location = New System.Drawing.Point(0, 309)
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
        Me.BNew.ForeColor = System.Drawing.Color.White
        Me.BNew.Image = Global.ZenmeRix.My.Resources.Resources._1364667770_fileopen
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
        Me.BSav.Image = Global.ZenmeRix.My.Resources.Resources._1365461139_save
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(82, 48)
        Me.BSav.Text = "حفظ     "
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
        Me.BEdt.Image = Global.ZenmeRix.My.Resources.Resources._1364923311_edit
        Me.BEdt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(91, 48)
        Me.BEdt.Text = "تعديل  "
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
        Me.BDelt.Text = "حذف   "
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
        Me.BFind.Image = Global.ZenmeRix.My.Resources.Resources._137580625_pagelook
        Me.BFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BFind.Name = "BFind"
        Me.BFind.Size = New System.Drawing.Size(78, 48)
        Me.BFind.Text = "بحث   "
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 51)
        '
        'BPrnt
        '
        Me.BPrnt.Enabled = False
        Me.BPrnt.ForeColor = System.Drawing.Color.White
        Me.BPrnt.Image = Global.ZenmeRix.My.Resources.Resources._1364923328_printer
        Me.BPrnt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.Size = New System.Drawing.Size(101, 48)
        Me.BPrnt.Text = "طباعة  "
        '
        'BExt
        '
        Me.BExt.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExt.ForeColor = System.Drawing.Color.White
        Me.BExt.Image = Global.ZenmeRix.My.Resources.Resources.Exit
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(93, 48)
        Me.BExt.Text = "خروج  "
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
        Me.Tnql.BackColor = System.Drawing.Color.SteelBlue
        Me.Tnql.BindingSource = Me.BindingSource1
        Me.Tnql.CountItem = Me.ToolStripLabel1
        Me.Tnql.CountItemFormat = "{0}"
        Me.Tnql.DeleteItem = Nothing
        Me.Tnql.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tnql.Enabled = False
        Me.Tnql.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Tnql.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tnql.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Add_New, Me.MovFrst, Me.Movprv, Me.ToolStripSeparator7, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator8, Me.MovNxt, Me.MovLast, Me.ToolStripLabel2, Me.TSDViowRow, Me.ViowRowLbl})
        Me.Tnql.Location = New System.Drawing.Point(0, 360)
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
        'BindingSource1
        '
        Me.BindingSource1.AllowNew = True
        Me.BindingSource1.DataMember = "جدول4"
        Me.BindingSource1.DataSource = Me.ZenmeRixDataSet
        Me.BindingSource1.Sort = "Des"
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
        Me.ToolStripLabel1.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripLabel1.Text = "{0}"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripLabel1.ToolTipText = "إجمالي السجلات"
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
        Me.MovFrst.Image = Global.ZenmeRix.My.Resources.Resources._removeMove_3_512
        Me.MovFrst.Name = "MovFrst"
        Me.MovFrst.RightToLeftAutoMirrorImage = True
        Me.MovFrst.Size = New System.Drawing.Size(23, 22)
        Me.MovFrst.Text = "انتقال إلى أول سجل"
        '
        'Movprv
        '
        Me.Movprv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Movprv.Image = Global.ZenmeRix.My.Resources.Resources.sort_backward_2
        Me.Movprv.Name = "Movprv"
        Me.Movprv.RightToLeftAutoMirrorImage = True
        Me.Movprv.Size = New System.Drawing.Size(23, 22)
        Me.Movprv.Text = "انتقال إلى السجل السابق"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "موضع"
        Me.ToolStripTextBox1.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox1.ForeColor = System.Drawing.Color.White
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(114, 25)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolStripTextBox1.ToolTipText = "التسجيلة الحالية"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'MovNxt
        '
        Me.MovNxt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovNxt.Image = Global.ZenmeRix.My.Resources.Resources.sort_forward_3
        Me.MovNxt.Name = "MovNxt"
        Me.MovNxt.RightToLeftAutoMirrorImage = True
        Me.MovNxt.Size = New System.Drawing.Size(23, 22)
        Me.MovNxt.Text = "انتقال إلى السجل التالي"
        '
        'MovLast
        '
        Me.MovLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovLast.Image = Global.ZenmeRix.My.Resources.Resources._addMove_0_512
        Me.MovLast.Name = "MovLast"
        Me.MovLast.RightToLeftAutoMirrorImage = True
        Me.MovLast.Size = New System.Drawing.Size(23, 22)
        Me.MovLast.Text = "انتقال إلى آخر سجل"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(161, 14)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(47, 19)
        Label1.TabIndex = 83
        Label1.Text = "التاريخ"
        '
        'KhadmaIDTx
        '
        Me.KhadmaIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.KhadmaIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "ID", True))
        Me.KhadmaIDTx.Enabled = False
        Me.KhadmaIDTx.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.KhadmaIDTx.Location = New System.Drawing.Point(781, 64)
        Me.KhadmaIDTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.KhadmaIDTx.Name = "KhadmaIDTx"
        Me.KhadmaIDTx.ReadOnly = True
        Me.KhadmaIDTx.Size = New System.Drawing.Size(23, 10)
        Me.KhadmaIDTx.TabIndex = 80
        '
        'DatDP
        '
        Me.DatDP.CustomFormat = "دd/MM/yyy"
        Me.DatDP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.BindingSource1, "AdmilDate", True))
        Me.DatDP.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.DatDP.Enabled = False
        Me.DatDP.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatDP.Location = New System.Drawing.Point(15, 10)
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
        Me.DatTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "DatTx", True))
        Me.DatTx.Location = New System.Drawing.Point(51, 14)
        Me.DatTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DatTx.Name = "DatTx"
        Me.DatTx.Size = New System.Drawing.Size(105, 19)
        Me.DatTx.TabIndex = 86
        Me.DatTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AmelIDTx
        '
        Me.AmelIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AmelIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "AmelID", True))
        Me.AmelIDTx.Enabled = False
        Me.AmelIDTx.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.AmelIDTx.Location = New System.Drawing.Point(747, 65)
        Me.AmelIDTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AmelIDTx.Name = "AmelIDTx"
        Me.AmelIDTx.ReadOnly = True
        Me.AmelIDTx.Size = New System.Drawing.Size(18, 10)
        Me.AmelIDTx.TabIndex = 90
        '
        'AqarIDTx
        '
        Me.AqarIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AqarIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "AqarID", True))
        Me.AqarIDTx.Enabled = False
        Me.AqarIDTx.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.AqarIDTx.Location = New System.Drawing.Point(747, 65)
        Me.AqarIDTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AqarIDTx.Name = "AqarIDTx"
        Me.AqarIDTx.ReadOnly = True
        Me.AqarIDTx.Size = New System.Drawing.Size(18, 10)
        Me.AqarIDTx.TabIndex = 92
        '
        'MalkIDTx
        '
        Me.MalkIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MalkIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "MalkID", True))
        Me.MalkIDTx.Enabled = False
        Me.MalkIDTx.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.MalkIDTx.Location = New System.Drawing.Point(747, 65)
        Me.MalkIDTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MalkIDTx.Name = "MalkIDTx"
        Me.MalkIDTx.ReadOnly = True
        Me.MalkIDTx.Size = New System.Drawing.Size(18, 10)
        Me.MalkIDTx.TabIndex = 94
        '
        'MountTx
        '
        Me.MountTx.BackColor = System.Drawing.Color.White
        Me.MountTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Mount", True))
        Me.MountTx.Location = New System.Drawing.Point(525, 10)
        Me.MountTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MountTx.MaxLength = 12
        Me.MountTx.Name = "MountTx"
        Me.MountTx.Size = New System.Drawing.Size(165, 26)
        Me.MountTx.TabIndex = 16
        Me.MountTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ByanTx
        '
        Me.ByanTx.BackColor = System.Drawing.Color.White
        Me.ByanTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Ahwal", True))
        Me.ByanTx.Location = New System.Drawing.Point(15, 71)
        Me.ByanTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ByanTx.MaxLength = 250
        Me.ByanTx.Multiline = True
        Me.ByanTx.Name = "ByanTx"
        Me.ByanTx.Size = New System.Drawing.Size(675, 56)
        Me.ByanTx.TabIndex = 19
        '
        'TypTx
        '
        Me.TypTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TypTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "Servic_ID", True))
        Me.TypTx.Enabled = False
        Me.TypTx.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.TypTx.Location = New System.Drawing.Point(747, 65)
        Me.TypTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TypTx.Name = "TypTx"
        Me.TypTx.ReadOnly = True
        Me.TypTx.Size = New System.Drawing.Size(18, 10)
        Me.TypTx.TabIndex = 116
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(693, 9)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(86, 19)
        Label7.TabIndex = 119
        Label7.Text = "رقم العميل"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(693, 36)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(78, 19)
        Label2.TabIndex = 122
        Label2.Text = "رقم المالك"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(693, 65)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(75, 19)
        Label4.TabIndex = 126
        Label4.Text = "رقم العقار"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(697, 38)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(80, 19)
        Label5.TabIndex = 130
        Label5.Text = "الاسم بالعربي"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(697, 9)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(47, 19)
        Label8.TabIndex = 107
        Label8.Text = "Label8"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(697, 74)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(81, 19)
        Label9.TabIndex = 109
        Label9.Text = "Label9"
        '
        'AmelNoTX
        '
        Me.AmelNoTX.BackColor = System.Drawing.Color.White
        Me.AmelNoTX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "AmelN", True))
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
        Me.AmelNamATX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "AmelA", True))
        Me.AmelNamATX.Location = New System.Drawing.Point(71, 4)
        Me.AmelNamATX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AmelNamATX.Name = "AmelNamATX"
        Me.AmelNamATX.ReadOnly = True
        Me.AmelNamATX.Size = New System.Drawing.Size(477, 26)
        Me.AmelNamATX.TabIndex = 4
        '
        'MalkNamATX
        '
        Me.MalkNamATX.BackColor = System.Drawing.Color.White
        Me.MalkNamATX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "MalkA", True))
        Me.MalkNamATX.Location = New System.Drawing.Point(15, 35)
        Me.MalkNamATX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MalkNamATX.Name = "MalkNamATX"
        Me.MalkNamATX.ReadOnly = True
        Me.MalkNamATX.Size = New System.Drawing.Size(533, 26)
        Me.MalkNamATX.TabIndex = 7
        '
        'MalkNoTX
        '
        Me.MalkNoTX.BackColor = System.Drawing.Color.White
        Me.MalkNoTX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "MalkN", True))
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
        Me.AqarNamATX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "AqarA", True))
        Me.AqarNamATX.Location = New System.Drawing.Point(44, 65)
        Me.AqarNamATX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AqarNamATX.Name = "AqarNamATX"
        Me.AqarNamATX.ReadOnly = True
        Me.AqarNamATX.Size = New System.Drawing.Size(504, 26)
        Me.AqarNamATX.TabIndex = 9
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(579, 14)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(87, 19)
        Label6.TabIndex = 148
        Label6.Text = "نوع الخدمة"
        '
        'AqarNoTX
        '
        Me.AqarNoTX.BackColor = System.Drawing.Color.White
        Me.AqarNoTX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "AqarN", True))
        Me.AqarNoTX.Location = New System.Drawing.Point(553, 65)
        Me.AqarNoTX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AqarNoTX.Name = "AqarNoTX"
        Me.AqarNoTX.ReadOnly = True
        Me.AqarNoTX.Size = New System.Drawing.Size(137, 26)
        Me.AqarNoTX.TabIndex = 8
        Me.AqarNoTX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MontTX
        '
        Me.MontTX.BackColor = System.Drawing.Color.White
        Me.MontTX.Location = New System.Drawing.Point(16, 40)
        Me.MontTX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MontTX.Name = "MontTX"
        Me.MontTX.ReadOnly = True
        Me.MontTX.Size = New System.Drawing.Size(674, 26)
        Me.MontTX.TabIndex = 18
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Botn_Bros1)
        Me.Panel1.Controls.Add(Me.AmelNew)
        Me.Panel1.Controls.Add(Label4)
        Me.Panel1.Controls.Add(Label2)
        Me.Panel1.Controls.Add(Label7)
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
        'Botn_Bros1
        '
        Me.Botn_Bros1.BackColor = System.Drawing.Color.SteelBlue
        Me.Botn_Bros1.Enabled = False
        Me.Botn_Bros1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Botn_Bros1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Botn_Bros1.ForeColor = System.Drawing.Color.White
        Me.Botn_Bros1.Image = Global.ZenmeRix.My.Resources.Resources.Bros
        Me.Botn_Bros1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Botn_Bros1.Location = New System.Drawing.Point(15, 64)
        Me.Botn_Bros1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Botn_Bros1.Name = "Botn_Bros1"
        Me.Botn_Bros1.Size = New System.Drawing.Size(28, 28)
        Me.Botn_Bros1.TabIndex = 150
        Me.Botn_Bros1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Botn_Bros1.UseVisualStyleBackColor = False
        '
        'AmelNew
        '
        Me.AmelNew.BackColor = System.Drawing.Color.SteelBlue
        Me.AmelNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AmelNew.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AmelNew.ForeColor = System.Drawing.Color.White
        Me.AmelNew.Location = New System.Drawing.Point(15, 3)
        Me.AmelNew.Name = "AmelNew"
        Me.AmelNew.Size = New System.Drawing.Size(28, 28)
        Me.AmelNew.TabIndex = 127
        Me.AmelNew.Text = "+"
        Me.AmelNew.UseVisualStyleBackColor = False
        '
        'AmelBros
        '
        Me.AmelBros.BackColor = System.Drawing.Color.SteelBlue
        Me.AmelBros.Enabled = False
        Me.AmelBros.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AmelBros.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.AmelBros.ForeColor = System.Drawing.Color.White
        Me.AmelBros.Image = Global.ZenmeRix.My.Resources.Resources.Bros
        Me.AmelBros.Location = New System.Drawing.Point(42, 3)
        Me.AmelBros.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AmelBros.Name = "AmelBros"
        Me.AmelBros.Size = New System.Drawing.Size(28, 28)
        Me.AmelBros.TabIndex = 11
        Me.AmelBros.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Label9)
        Me.Panel3.Controls.Add(Me.MontTX)
        Me.Panel3.Controls.Add(Me.DatTx)
        Me.Panel3.Controls.Add(Label5)
        Me.Panel3.Controls.Add(Label8)
        Me.Panel3.Controls.Add(Me.DatDP)
        Me.Panel3.Controls.Add(Me.ByanTx)
        Me.Panel3.Controls.Add(Me.MountTx)
        Me.Panel3.Controls.Add(Label1)
        Me.Panel3.Location = New System.Drawing.Point(10, 156)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(814, 141)
        Me.Panel3.TabIndex = 137
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(35, 10)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(81, 19)
        Label3.TabIndex = 145
        Label3.Text = "الحـــــــالة"
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'KhadmaTypCb
        '
        Me.KhadmaTypCb.BackColor = System.Drawing.Color.WhiteSmoke
        Me.KhadmaTypCb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "ServicName", True))
        Me.KhadmaTypCb.DataSource = Me.BindingSource2
        Me.KhadmaTypCb.DisplayMember = "ServicName"
        Me.KhadmaTypCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.KhadmaTypCb.FormattingEnabled = True
        Me.KhadmaTypCb.Location = New System.Drawing.Point(133, 7)
        Me.KhadmaTypCb.Name = "KhadmaTypCb"
        Me.KhadmaTypCb.Size = New System.Drawing.Size(213, 26)
        Me.KhadmaTypCb.TabIndex = 146
        Me.KhadmaTypCb.ValueMember = "ServicName"
        '
        'BindingSource2
        '
        Me.BindingSource2.AllowNew = True
        Me.BindingSource2.DataMember = "جدول4"
        Me.BindingSource2.DataSource = Me.ZenmeRixDataSet1
        Me.BindingSource2.Sort = ""
        '
        'ZenmeRixDataSet1
        '
        Me.ZenmeRixDataSet1.DataSetName = "ZenmeRixDataSet"
        Me.ZenmeRixDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KhadmaNoTx
        '
        Me.KhadmaNoTx.BackColor = System.Drawing.Color.White
        Me.KhadmaNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BindingSource1, "AdmilID", True))
        Me.KhadmaNoTx.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.KhadmaNoTx.ForeColor = System.Drawing.Color.Red
        Me.KhadmaNoTx.Location = New System.Drawing.Point(669, 7)
        Me.KhadmaNoTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.KhadmaNoTx.MaxLength = 10
        Me.KhadmaNoTx.Name = "KhadmaNoTx"
        Me.KhadmaNoTx.Size = New System.Drawing.Size(155, 30)
        Me.KhadmaNoTx.TabIndex = 147
        Me.KhadmaNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OleDbDataAdapter2
        '
        Me.OleDbDataAdapter2.DeleteCommand = Me.OleDbDeleteCommand2
        Me.OleDbDataAdapter2.InsertCommand = Me.OleDbInsertCommand2
        Me.OleDbDataAdapter2.SelectCommand = Me.OleDbSelectCommand2
        Me.OleDbDataAdapter2.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'Og6
        '
        Me.Og6.BackColor = System.Drawing.Color.SteelBlue
        Me.Og6.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Og6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Amarlst, Me.MrakezLst, Me.VillLst, Me.EstrahaLst, Me.MazraLst, Me.AradyLst, Me.WrshLst, Me.MostodaLst, Me.ToolStripSeparator9, Me.إلغاءالآمرToolStripMenuItem})
        Me.Og6.Name = "Og6"
        Me.Og6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Og6.ShowCheckMargin = True
        Me.Og6.ShowImageMargin = False
        Me.Og6.Size = New System.Drawing.Size(137, 226)
        '
        'Amarlst
        '
        Me.Amarlst.BackColor = System.Drawing.Color.SteelBlue
        Me.Amarlst.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Amar, Me.Shaqaq, Me.Grf, Me.Mahal})
        Me.Amarlst.ForeColor = System.Drawing.Color.White
        Me.Amarlst.Name = "Amarlst"
        Me.Amarlst.Size = New System.Drawing.Size(136, 24)
        Me.Amarlst.Text = "عـــمارة"
        '
        'Amar
        '
        Me.Amar.BackColor = System.Drawing.Color.SteelBlue
        Me.Amar.ForeColor = System.Drawing.Color.White
        Me.Amar.Name = "Amar"
        Me.Amar.Size = New System.Drawing.Size(112, 24)
        Me.Amar.Text = "عـــمارة"
        '
        'Shaqaq
        '
        Me.Shaqaq.BackColor = System.Drawing.Color.SteelBlue
        Me.Shaqaq.ForeColor = System.Drawing.Color.White
        Me.Shaqaq.Name = "Shaqaq"
        Me.Shaqaq.Size = New System.Drawing.Size(112, 24)
        Me.Shaqaq.Text = "شقق"
        '
        'Grf
        '
        Me.Grf.BackColor = System.Drawing.Color.SteelBlue
        Me.Grf.ForeColor = System.Drawing.Color.White
        Me.Grf.Name = "Grf"
        Me.Grf.Size = New System.Drawing.Size(112, 24)
        Me.Grf.Text = "غرفة"
        '
        'Mahal
        '
        Me.Mahal.BackColor = System.Drawing.Color.SteelBlue
        Me.Mahal.ForeColor = System.Drawing.Color.White
        Me.Mahal.Name = "Mahal"
        Me.Mahal.Size = New System.Drawing.Size(112, 24)
        Me.Mahal.Text = "محل"
        '
        'MrakezLst
        '
        Me.MrakezLst.BackColor = System.Drawing.Color.SteelBlue
        Me.MrakezLst.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mrakez, Me.MardLst})
        Me.MrakezLst.ForeColor = System.Drawing.Color.White
        Me.MrakezLst.Name = "MrakezLst"
        Me.MrakezLst.Size = New System.Drawing.Size(136, 24)
        Me.MrakezLst.Text = "مـــراكز طبية"
        '
        'Mrakez
        '
        Me.Mrakez.BackColor = System.Drawing.Color.SteelBlue
        Me.Mrakez.ForeColor = System.Drawing.Color.White
        Me.Mrakez.Name = "Mrakez"
        Me.Mrakez.Size = New System.Drawing.Size(113, 24)
        Me.Mrakez.Text = "مـــراكز طبية"
        '
        'MardLst
        '
        Me.MardLst.BackColor = System.Drawing.Color.SteelBlue
        Me.MardLst.ForeColor = System.Drawing.Color.White
        Me.MardLst.Name = "MardLst"
        Me.MardLst.Size = New System.Drawing.Size(113, 24)
        Me.MardLst.Text = "مراكز طبية"
        '
        'VillLst
        '
        Me.VillLst.BackColor = System.Drawing.Color.SteelBlue
        Me.VillLst.ForeColor = System.Drawing.Color.White
        Me.VillLst.Name = "VillLst"
        Me.VillLst.Size = New System.Drawing.Size(136, 24)
        Me.VillLst.Text = "فــــــيلا"
        '
        'EstrahaLst
        '
        Me.EstrahaLst.BackColor = System.Drawing.Color.SteelBlue
        Me.EstrahaLst.ForeColor = System.Drawing.Color.White
        Me.EstrahaLst.Name = "EstrahaLst"
        Me.EstrahaLst.Size = New System.Drawing.Size(136, 24)
        Me.EstrahaLst.Text = "مصاحات اندية"
        '
        'MazraLst
        '
        Me.MazraLst.BackColor = System.Drawing.Color.SteelBlue
        Me.MazraLst.ForeColor = System.Drawing.Color.White
        Me.MazraLst.Name = "MazraLst"
        Me.MazraLst.Size = New System.Drawing.Size(136, 24)
        Me.MazraLst.Text = "مزرعة او استراحة"
        '
        'AradyLst
        '
        Me.AradyLst.BackColor = System.Drawing.Color.SteelBlue
        Me.AradyLst.ForeColor = System.Drawing.Color.White
        Me.AradyLst.Name = "AradyLst"
        Me.AradyLst.Size = New System.Drawing.Size(136, 24)
        Me.AradyLst.Text = "اراضي"
        '
        'WrshLst
        '
        Me.WrshLst.BackColor = System.Drawing.Color.SteelBlue
        Me.WrshLst.ForeColor = System.Drawing.Color.White
        Me.WrshLst.Name = "WrshLst"
        Me.WrshLst.Size = New System.Drawing.Size(136, 24)
        Me.WrshLst.Text = "ورشة او مصنع / معمل"
        '
        'MostodaLst
        '
        Me.MostodaLst.BackColor = System.Drawing.Color.SteelBlue
        Me.MostodaLst.ForeColor = System.Drawing.Color.White
        Me.MostodaLst.Name = "MostodaLst"
        Me.MostodaLst.Size = New System.Drawing.Size(136, 24)
        Me.MostodaLst.Text = "مستودع"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(133, 6)
        '
        'إلغاءالآمرToolStripMenuItem
        '
        Me.إلغاءالآمرToolStripMenuItem.BackColor = System.Drawing.Color.SteelBlue
        Me.إلغاءالآمرToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.إلغاءالآمرToolStripMenuItem.Name = "إلغاءالآمرToolStripMenuItem"
        Me.إلغاءالآمرToolStripMenuItem.Size = New System.Drawing.Size(136, 24)
        Me.إلغاءالآمرToolStripMenuItem.Text = "إلغاء الأمر"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(64, 22)
        Me.ToolStripLabel2.Text = "عدد السطر"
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
        Me.TSDViowRow.Text = "عدد السطر"
        Me.TSDViowRow.ToolTipText = "عدد الاسطر المعروضة"
        '
        'TSMAll
        '
        Me.TSMAll.Name = "TSMAll"
        Me.TSMAll.Size = New System.Drawing.Size(138, 22)
        Me.TSMAll.Text = "الكل"
        '
        'TSM1000
        '
        Me.TSM1000.Name = "TSM1000"
        Me.TSM1000.Size = New System.Drawing.Size(138, 22)
        Me.TSM1000.Text = "1000"
        '
        'TSM500
        '
        Me.TSM500.Name = "TSM500"
        Me.TSM500.Size = New System.Drawing.Size(138, 22)
        Me.TSM500.Text = "500"
        '
        'TSM100
        '
        Me.TSM100.Name = "TSM100"
        Me.TSM100.Size = New System.Drawing.Size(138, 22)
        Me.TSM100.Text = "100"
        '
        'TSM50
        '
        Me.TSM50.Name = "TSM50"
        Me.TSM50.Size = New System.Drawing.Size(138, 22)
        Me.TSM50.Text = "50"
        '
        'TSM25
        '
        Me.TSM25.Name = "TSM25"
        Me.TSM25.Size = New System.Drawing.Size(138, 22)
        Me.TSM25.Text = "25"
        '
        'TSM10
        '
        Me.TSM10.Name = "TSM10"
        Me.TSM10.Size = New System.Drawing.Size(138, 22)
        Me.TSM10.Text = "10"
        '
        'TSM5
        '
        Me.TSM5.Name = "TSM5"
        Me.TSM5.Size = New System.Drawing.Size(138, 22)
        Me.TSM5.Text = "5"
        '
        'TSM1
        '
        Me.TSM1.Name = "TSM1"
        Me.TSM1.Size = New System.Drawing.Size(138, 22)
        Me.TSM1.Text = "1"
        '
        'ViowRowLbl
        '
        Me.ViowRowLbl.ForeColor = System.Drawing.Color.White
        Me.ViowRowLbl.Name = "ViowRowLbl"
        Me.ViowRowLbl.Size = New System.Drawing.Size(12, 22)
        Me.ViowRowLbl.Text = "0"
        '
        'ServcFil
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(838, 385)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.KhadmaNoTx)
        Me.Controls.Add(Me.KhadmaTypCb)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.TolBtn)
        Me.Controls.Add(Me.Tnql)
        Me.Controls.Add(Me.KhadmaIDTx)
        Me.Controls.Add(Me.AmelIDTx)
        Me.Controls.Add(Me.AqarIDTx)
        Me.Controls.Add(Me.MalkIDTx)
        Me.Controls.Add(Me.TypTx)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ServcFil"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "خدمات العقار"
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
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenmeRixDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Og6.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
