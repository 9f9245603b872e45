Partial Class Motakhrat
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label5 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim SandNO As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Motakhrat))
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
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.BPrnt = New System.Windows.Forms.ToolStripButton()
        Me.BExt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.BPay = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tnql = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.MotakhratBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.MountTx = New System.Windows.Forms.TextBox()
        Me.MoqablTx = New System.Windows.Forms.TextBox()
        Me.AmelNoTX = New System.Windows.Forms.TextBox()
        Me.AmelNamATX = New System.Windows.Forms.TextBox()
        Me.MalkNamATX = New System.Windows.Forms.TextBox()
        Me.MalkNoTX = New System.Windows.Forms.TextBox()
        Me.AqarNamATX = New System.Windows.Forms.TextBox()
        Me.AqarNoTX = New System.Windows.Forms.TextBox()
        Me.MontTX = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BrosAmel = New System.Windows.Forms.Button()
        Me.IDTx = New System.Windows.Forms.Label()
        Me.AmelIDTx = New System.Windows.Forms.Label()
        Me.MalkIDTx = New System.Windows.Forms.Label()
        Me.AqarIDTx = New System.Windows.Forms.Label()
        Me.TypTx = New System.Windows.Forms.Label()
        Me.AqarIdMultiLb = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.DatSandTx = New System.Windows.Forms.TextBox()
        Me.DatSand = New System.Windows.Forms.DateTimePicker()
        Me.SelectCommand15 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand22 = New System.Data.OleDb.OleDbCommand()
        Me.SelectCommand24 = New System.Data.OleDb.OleDbCommand()
        Me.SelectCommand26 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter8 = New System.Data.OleDb.OleDbDataAdapter()
        Me.NaqdyPanl = New System.Windows.Forms.Panel()
        Me.PayWayCB = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.SheqPanl = New System.Windows.Forms.Panel()
        Me.BankNew = New System.Windows.Forms.Button()
        Me.SheqDatTx = New System.Windows.Forms.TextBox()
        Me.Sheq_DatLb = New System.Windows.Forms.Label()
        Me.BankLb = New System.Windows.Forms.Label()
        Me.SheqNoLb = New System.Windows.Forms.Label()
        Me.SheqDatDP = New System.Windows.Forms.DateTimePicker()
        Me.SheqNoTx = New System.Windows.Forms.TextBox()
        Me.BankTx = New System.Windows.Forms.ComboBox()
        Me.MotakhratBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.OleDbDataAdapter2 = New System.Data.OleDb.OleDbDataAdapter()
        Me.SelectCommand27 = New System.Data.OleDb.OleDbCommand()
        Me.DeleteCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.InsertCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.SetSelectCommand2 = New System.Data.OleDb.OleDbCommand()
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
        Me.MkhassLst = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.إلغاءالآمرToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Label5 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        SandNO = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TolBtn.SuspendLayout()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tnql.SuspendLayout()
        CType(Me.MotakhratBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.NaqdyPanl.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SheqPanl.SuspendLayout()
        CType(Me.MotakhratBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(159, 14)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(73, 19)
        Label5.TabIndex = 81
        Label5.Text = "نوع المصروف"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(744, 11)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(47, 19)
        Label20.TabIndex = 83
        Label20.Text = "التاريخ"
        '
        'SandNO
        '
        SandNO.AutoSize = True
        SandNO.Location = New System.Drawing.Point(450, 14)
        SandNO.Name = "SandNO"
        SandNO.Size = New System.Drawing.Size(92, 19)
        SandNO.TabIndex = 97
        SandNO.Text = "رقم سند الصرف"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(694, 8)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(47, 19)
        Label1.TabIndex = 107
        Label1.Text = "المبلغ"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(694, 66)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(81, 19)
        Label4.TabIndex = 109
        Label4.Text = "الملاحظات"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(690, 11)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(82, 19)
        Label6.TabIndex = 119
        Label6.Text = "اسم العميل"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(691, 39)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(78, 19)
        Label17.TabIndex = 122
        Label17.Text = "اسم المالك"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(690, 69)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(75, 19)
        Label2.TabIndex = 126
        Label2.Text = "اسم العقار"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(694, 38)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(80, 19)
        Label16.TabIndex = 130
        Label16.Text = "عن طريق"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(158, 8)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(47, 19)
        Label12.TabIndex = 132
        Label12.Text = "التاريخ"
        '
        'TolBtn
        '
        Me.TolBtn.AddNewItem = Nothing
        Me.TolBtn.AutoSize = False
        Me.TolBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.TolBtn.CountItem = Nothing
        Me.TolBtn.DeleteItem = Nothing
        Me.TolBtn.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TolBtn.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TolBtn.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TolBtn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BNew, Me.ToolStripSeparator1, Me.BSav, Me.ToolStripSeparator2, Me.BEdt, Me.ToolStripSeparator3, Me.BDelt, Me.ToolStripSeparator4, Me.BFind, Me.ToolStripSeparator10, Me.BPrnt, Me.BExt, Me.ToolStripSeparator5, Me.BPay, Me.ToolStripSeparator6})
        Me.TolBtn.Location = New System.Drawing.Point(0, 343)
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
        Me.TolBtn.Text = "BindingNavigator"
        '
        'BNew
        '
        Me.BNew.Enabled = False
        Me.BNew.ForeColor = System.Drawing.Color.Black
        Me.BNew.Image = Global.ZenmeRix.My.Resources.Resources._New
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
        Me.BSav.ForeColor = System.Drawing.Color.Black
        Me.BSav.Image = Global.ZenmeRix.My.Resources.Resources.Save
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(82, 48)
        Me.BSav.Text = "حفظ"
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
        Me.BEdt.Image = Global.ZenmeRix.My.Resources.Resources.Save_as
        Me.BEdt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(91, 48)
        Me.BEdt.Text = "تعديل"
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
        Me.BDelt.Text = "حذف"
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
        Me.BFind.Text = "بحث"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 51)
        '
        'BPrnt
        '
        Me.BPrnt.Enabled = False
        Me.BPrnt.ForeColor = System.Drawing.Color.Black
        Me.BPrnt.Image = Global.ZenmeRix.My.Resources.Resources.Print
        Me.BPrnt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.Size = New System.Drawing.Size(101, 48)
        Me.BPrnt.Text = "معاينة"
        '
        'BExt
        '
        Me.BExt.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExt.ForeColor = System.Drawing.Color.Black
        Me.BExt.Image = Global.ZenmeRix.My.Resources.Resources.Exit
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(93, 48)
        Me.BExt.Text = "خروج"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 51)
        '
        'BPay
        '
        Me.BPay.Enabled = False
        Me.BPay.ForeColor = System.Drawing.Color.Black
        Me.BPay.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BPay.Name = "BPay"
        Me.BPay.Size = New System.Drawing.Size(55, 48)
        Me.BPay.Text = "تسديد"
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
        Me.Tnql.BackColor = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Tnql.BindingSource = Me.MotakhratBindingSource
        Me.Tnql.CountItem = Me.ToolStripLabel1
        Me.Tnql.CountItemFormat = "{0}"
        Me.Tnql.DeleteItem = Nothing
        Me.Tnql.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tnql.Enabled = False
        Me.Tnql.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Tnql.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tnql.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Add_New, Me.MovFrst, Me.Movprv, Me.ToolStripSeparator7, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator8, Me.MovNxt, Me.MovLast, Me.ToolStripLabel2, Me.TSDViowRow, Me.ViowRowLbl})
        Me.Tnql.Location = New System.Drawing.Point(0, 394)
        Me.Tnql.MoveFirstItem = Me.MovFrst
        Me.Tnql.MoveLastItem = Me.MovLast
        Me.Tnql.MoveNextItem = Me.MovNxt
        Me.Tnql.MovePreviousItem = Me.Movprv
        Me.Tnql.Name = "Tnql"
        Me.Tnql.PositionItem = Me.ToolStripTextBox1
        Me.Tnql.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tnql.Size = New System.Drawing.Size(838, 25)
        Me.Tnql.TabIndex = 79
        Me.Tnql.Text = "BindingNavigator"
        '
        'MotakhratBindingSource
        '
        Me.MotakhratBindingSource.AllowNew = True
        Me.MotakhratBindingSource.DataMember = "Motakhrat"
        Me.MotakhratBindingSource.DataSource = Me.ZenmeRixDataSet
        Me.MotakhratBindingSource.Sort = "SandNo"
        '
        'ZenmeRixDataSet
        '
        Me.ZenmeRixDataSet.DataSetName = "ZenmeRixDataSet"
        Me.ZenmeRixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripLabel1.Text = "{0}"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripLabel1.ToolTipText = "عدد السجلات"
        '
        'Add_New
        '
        Me.Add_New.AutoSize = False
        Me.Add_New.Enabled = False
        Me.Add_New.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Add_New.ForeColor = System.Drawing.Color.Black
        Me.Add_New.Name = "Add_New"
        Me.Add_New.Size = New System.Drawing.Size(100, 22)
        '
        'MovFrst
        '
        Me.MovFrst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovFrst.Image = Global.ZenmeRix.My.Resources.Resources.Find1
        Me.MovFrst.Name = "MovFrst"
        Me.MovFrst.RightToLeftAutoMirrorImage = True
        Me.MovFrst.Size = New System.Drawing.Size(23, 22)
        Me.MovFrst.Text = "استعراض اول سجل"
        '
        'Movprv
        '
        Me.Movprv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Movprv.Image = Global.ZenmeRix.My.Resources.Resources.back
        Me.Movprv.Name = "Movprv"
        Me.Movprv.RightToLeftAutoMirrorImage = True
        Me.Movprv.Size = New System.Drawing.Size(23, 22)
        Me.Movprv.Text = "استعراض سجل سابق"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "موقع مؤشر السجل"
        Me.ToolStripTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(114, 25)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolStripTextBox1.ToolTipText = "موقع مؤشر السجل"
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
        Me.MovNxt.Text = "استعراض سجل تال"
        '
        'MovLast
        '
        Me.MovLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovLast.Image = Global.ZenmeRix.My.Resources.Resources.Last
        Me.MovLast.Name = "MovLast"
        Me.MovLast.RightToLeftAutoMirrorImage = True
        Me.MovLast.Size = New System.Drawing.Size(23, 22)
        Me.MovLast.Text = "استعراض اخر سجل"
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
        Me.TSDViowRow.Text = "أقصى عدد سجلات"
        Me.TSDViowRow.ToolTipText = "أقصى عدد سجلات"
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
        Me.TSM1000.Text = "1000 سجل"
        '
        'TSM500
        '
        Me.TSM500.Name = "TSM500"
        Me.TSM500.Size = New System.Drawing.Size(161, 22)
        Me.TSM500.Text = "500 سجل"
        '
        'TSM100
        '
        Me.TSM100.Name = "TSM100"
        Me.TSM100.Size = New System.Drawing.Size(161, 22)
        Me.TSM100.Text = "100 سجل"
        '
        'TSM50
        '
        Me.TSM50.Name = "TSM50"
        Me.TSM50.Size = New System.Drawing.Size(161, 22)
        Me.TSM50.Text = "50 سجل"
        '
        'TSM25
        '
        Me.TSM25.Name = "TSM25"
        Me.TSM25.Size = New System.Drawing.Size(161, 22)
        Me.TSM25.Text = "25 سجل"
        '
        'TSM10
        '
        Me.TSM10.Name = "TSM10"
        Me.TSM10.Size = New System.Drawing.Size(161, 22)
        Me.TSM10.Text = "10 سجلات"
        '
        'TSM5
        '
        Me.TSM5.Name = "TSM5"
        Me.TSM5.Size = New System.Drawing.Size(161, 22)
        Me.TSM5.Text = "5 سجلات"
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
        'SandNoTx
        '
        Me.SandNoTx.BackColor = System.Drawing.Color.White
        Me.SandNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MotakhratBindingSource, "SandNo", True))
        Me.SandNoTx.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SandNoTx.ForeColor = System.Drawing.Color.Red
        Me.SandNoTx.Location = New System.Drawing.Point(14, 7)
        Me.SandNoTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SandNoTx.MaxLength = 10
        Me.SandNoTx.Name = "SandNoTx"
        Me.SandNoTx.Size = New System.Drawing.Size(140, 30)
        Me.SandNoTx.TabIndex = 2
        Me.SandNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DatDP
        '
        Me.DatDP.CustomFormat = "dd/ M/ yyyy"
        Me.DatDP.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.DatDP.Enabled = False
        Me.DatDP.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatDP.Location = New System.Drawing.Point(597, 7)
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
        Me.DatTx.Location = New System.Drawing.Point(633, 11)
        Me.DatTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DatTx.Name = "DatTx"
        Me.DatTx.Size = New System.Drawing.Size(105, 19)
        Me.DatTx.TabIndex = 86
        Me.DatTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MountTx
        '
        Me.MountTx.BackColor = System.Drawing.Color.White
        Me.MountTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MotakhratBindingSource, "Mount", True))
        Me.MountTx.Location = New System.Drawing.Point(523, 4)
        Me.MountTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MountTx.MaxLength = 12
        Me.MountTx.Name = "MountTx"
        Me.MountTx.Size = New System.Drawing.Size(165, 26)
        Me.MountTx.TabIndex = 16
        Me.MountTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MoqablTx
        '
        Me.MoqablTx.BackColor = System.Drawing.Color.White
        Me.MoqablTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MotakhratBindingSource, "Moqabl", True))
        Me.MoqablTx.Location = New System.Drawing.Point(11, 66)
        Me.MoqablTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MoqablTx.MaxLength = 250
        Me.MoqablTx.Multiline = True
        Me.MoqablTx.Name = "MoqablTx"
        Me.MoqablTx.Size = New System.Drawing.Size(678, 56)
        Me.MoqablTx.TabIndex = 19
        '
        'AmelNoTX
        '
        Me.AmelNoTX.BackColor = System.Drawing.Color.White
        Me.AmelNoTX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MotakhratBindingSource, "AmelNo", True))
        Me.AmelNoTX.Location = New System.Drawing.Point(550, 8)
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
        Me.AmelNamATX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MotakhratBindingSource, "AmelNa", True))
        Me.AmelNamATX.Location = New System.Drawing.Point(41, 8)
        Me.AmelNamATX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AmelNamATX.Name = "AmelNamATX"
        Me.AmelNamATX.ReadOnly = True
        Me.AmelNamATX.Size = New System.Drawing.Size(503, 26)
        Me.AmelNamATX.TabIndex = 4
        '
        'MalkNamATX
        '
        Me.MalkNamATX.BackColor = System.Drawing.Color.White
        Me.MalkNamATX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MotakhratBindingSource, "MalkNa", True))
        Me.MalkNamATX.Location = New System.Drawing.Point(11, 36)
        Me.MalkNamATX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MalkNamATX.Name = "MalkNamATX"
        Me.MalkNamATX.ReadOnly = True
        Me.MalkNamATX.Size = New System.Drawing.Size(533, 26)
        Me.MalkNamATX.TabIndex = 7
        '
        'MalkNoTX
        '
        Me.MalkNoTX.BackColor = System.Drawing.Color.White
        Me.MalkNoTX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MotakhratBindingSource, "MalkNo", True))
        Me.MalkNoTX.Location = New System.Drawing.Point(550, 36)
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
        Me.AqarNamATX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MotakhratBindingSource, "AqarNa", True))
        Me.AqarNamATX.Location = New System.Drawing.Point(11, 65)
        Me.AqarNamATX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AqarNamATX.Name = "AqarNamATX"
        Me.AqarNamATX.ReadOnly = True
        Me.AqarNamATX.Size = New System.Drawing.Size(533, 26)
        Me.AqarNamATX.TabIndex = 9
        '
        'AqarNoTX
        '
        Me.AqarNoTX.BackColor = System.Drawing.Color.White
        Me.AqarNoTX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MotakhratBindingSource, "AqarNo", True))
        Me.AqarNoTX.Location = New System.Drawing.Point(550, 65)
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
        Me.MontTX.Location = New System.Drawing.Point(11, 35)
        Me.MontTX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MontTX.Name = "MontTX"
        Me.MontTX.ReadOnly = True
        Me.MontTX.Size = New System.Drawing.Size(677, 26)
        Me.MontTX.TabIndex = 18
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.BrosAmel)
        Me.Panel1.Controls.Add(Label2)
        Me.Panel1.Controls.Add(Label17)
        Me.Panel1.Controls.Add(Me.AqarNoTX)
        Me.Panel1.Controls.Add(Me.MalkNoTX)
        Me.Panel1.Controls.Add(Me.AqarNamATX)
        Me.Panel1.Controls.Add(Me.AmelNamATX)
        Me.Panel1.Controls.Add(Me.MalkNamATX)
        Me.Panel1.Controls.Add(Me.AmelNoTX)
        Me.Panel1.Controls.Add(Label6)
        Me.Panel1.Controls.Add(Me.IDTx)
        Me.Panel1.Controls.Add(Me.AmelIDTx)
        Me.Panel1.Controls.Add(Me.MalkIDTx)
        Me.Panel1.Controls.Add(Me.AqarIDTx)
        Me.Panel1.Controls.Add(Me.TypTx)
        Me.Panel1.Controls.Add(Me.AqarIdMultiLb)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 53)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(832, 103)
        Me.Panel1.TabIndex = 136
        '
        'BrosAmel
        '
        Me.BrosAmel.BackColor = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.BrosAmel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BrosAmel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BrosAmel.ForeColor = System.Drawing.Color.Black
        Me.BrosAmel.Image = Global.ZenmeRix.My.Resources.Resources.Bros
        Me.BrosAmel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BrosAmel.Location = New System.Drawing.Point(11, 6)
        Me.BrosAmel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BrosAmel.Name = "BrosAmel"
        Me.BrosAmel.Size = New System.Drawing.Size(28, 28)
        Me.BrosAmel.TabIndex = 132
        Me.BrosAmel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BrosAmel.UseVisualStyleBackColor = False
        '
        'IDTx
        '
        Me.IDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MotakhratBindingSource, "ID", True))
        Me.IDTx.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.IDTx.ForeColor = System.Drawing.Color.Black
        Me.IDTx.Location = New System.Drawing.Point(781, 58)
        Me.IDTx.Name = "IDTx"
        Me.IDTx.Size = New System.Drawing.Size(40, 27)
        Me.IDTx.TabIndex = 131
        Me.IDTx.Text = "0"
        '
        'AmelIDTx
        '
        Me.AmelIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MotakhratBindingSource, "AmelID", True))
        Me.AmelIDTx.Font = New System.Drawing.Font("Arial", 5.0!)
        Me.AmelIDTx.ForeColor = System.Drawing.Color.Black
        Me.AmelIDTx.Location = New System.Drawing.Point(749, 76)
        Me.AmelIDTx.Name = "AmelIDTx"
        Me.AmelIDTx.Size = New System.Drawing.Size(10, 9)
        Me.AmelIDTx.TabIndex = 131
        Me.AmelIDTx.Text = "0"
        '
        'MalkIDTx
        '
        Me.MalkIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MotakhratBindingSource, "MalkID", True))
        Me.MalkIDTx.Font = New System.Drawing.Font("Arial", 5.0!)
        Me.MalkIDTx.ForeColor = System.Drawing.Color.Black
        Me.MalkIDTx.Location = New System.Drawing.Point(749, 76)
        Me.MalkIDTx.Name = "MalkIDTx"
        Me.MalkIDTx.Size = New System.Drawing.Size(10, 9)
        Me.MalkIDTx.TabIndex = 131
        Me.MalkIDTx.Text = "0"
        '
        'AqarIDTx
        '
        Me.AqarIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MotakhratBindingSource, "AqarID", True))
        Me.AqarIDTx.Font = New System.Drawing.Font("Arial", 5.0!)
        Me.AqarIDTx.ForeColor = System.Drawing.Color.Black
        Me.AqarIDTx.Location = New System.Drawing.Point(749, 76)
        Me.AqarIDTx.Name = "AqarIDTx"
        Me.AqarIDTx.Size = New System.Drawing.Size(10, 9)
        Me.AqarIDTx.TabIndex = 131
        Me.AqarIDTx.Text = "0"
        '
        'TypTx
        '
        Me.TypTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MotakhratBindingSource, "Typ", True))
        Me.TypTx.Font = New System.Drawing.Font("Arial", 5.0!)
        Me.TypTx.ForeColor = System.Drawing.Color.Black
        Me.TypTx.Location = New System.Drawing.Point(749, 76)
        Me.TypTx.Name = "TypTx"
        Me.TypTx.Size = New System.Drawing.Size(9, 9)
        Me.TypTx.TabIndex = 131
        Me.TypTx.Text = "0"
        '
        'AqarIdMultiLb
        '
        Me.AqarIdMultiLb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MotakhratBindingSource, "AqarIdMulti", True))
        Me.AqarIdMultiLb.Font = New System.Drawing.Font("Arial", 5.0!)
        Me.AqarIdMultiLb.ForeColor = System.Drawing.Color.Black
        Me.AqarIdMultiLb.Location = New System.Drawing.Point(743, 44)
        Me.AqarIdMultiLb.Name = "AqarIdMultiLb"
        Me.AqarIdMultiLb.Size = New System.Drawing.Size(10, 9)
        Me.AqarIdMultiLb.TabIndex = 133
        Me.AqarIdMultiLb.Text = "0"
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.DatSandTx)
        Me.Panel3.Controls.Add(Label12)
        Me.Panel3.Controls.Add(Me.DatSand)
        Me.Panel3.Controls.Add(Me.MountTx)
        Me.Panel3.Controls.Add(Label1)
        Me.Panel3.Controls.Add(Me.MontTX)
        Me.Panel3.Controls.Add(Label16)
        Me.Panel3.Controls.Add(Me.MoqablTx)
        Me.Panel3.Controls.Add(Label4)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(3, 162)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(832, 131)
        Me.Panel3.TabIndex = 137
        '
        'DatSandTx
        '
        Me.DatSandTx.BackColor = System.Drawing.Color.White
        Me.DatSandTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DatSandTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MotakhratBindingSource, "DatSandTx", True))
        Me.DatSandTx.Location = New System.Drawing.Point(47, 8)
        Me.DatSandTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DatSandTx.Name = "DatSandTx"
        Me.DatSandTx.Size = New System.Drawing.Size(105, 19)
        Me.DatSandTx.TabIndex = 133
        Me.DatSandTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DatSand
        '
        Me.DatSand.CustomFormat = "dd/ M/ yyyy"
        Me.DatSand.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MotakhratBindingSource, "DatSand", True))
        Me.DatSand.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.DatSand.Enabled = False
        Me.DatSand.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatSand.Location = New System.Drawing.Point(10, 3)
        Me.DatSand.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DatSand.Name = "DatSand"
        Me.DatSand.RightToLeftLayout = True
        Me.DatSand.Size = New System.Drawing.Size(143, 26)
        Me.DatSand.TabIndex = 131
        '
        'OleDbDataAdapter8
        '
        Me.OleDbDataAdapter8.DeleteCommand = Me.SelectCommand15
        Me.OleDbDataAdapter8.InsertCommand = Me.SelectCommand24
        Me.OleDbDataAdapter8.SelectCommand = Me.SelectCommand26
        Me.OleDbDataAdapter8.UpdateCommand = Me.OleDbSelectCommand22
        '
        'NaqdyPanl
        '
        Me.NaqdyPanl.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.NaqdyPanl.Controls.Add(Me.PayWayCB)
        Me.NaqdyPanl.Controls.Add(Me.DatTx)
        Me.NaqdyPanl.Controls.Add(Label20)
        Me.NaqdyPanl.Controls.Add(Me.DatDP)
        Me.NaqdyPanl.Controls.Add(Me.SandNoTx)
        Me.NaqdyPanl.Controls.Add(Label5)
        Me.NaqdyPanl.Controls.Add(SandNO)
        Me.NaqdyPanl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NaqdyPanl.Location = New System.Drawing.Point(3, 3)
        Me.NaqdyPanl.Name = "NaqdyPanl"
        Me.NaqdyPanl.Size = New System.Drawing.Size(832, 44)
        Me.NaqdyPanl.TabIndex = 143
        Me.NaqdyPanl.Visible = False
        '
        'PayWayCB
        '
        Me.PayWayCB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PayWayCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PayWayCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PayWayCB.FormattingEnabled = True
        Me.PayWayCB.Items.AddRange(New Object() {"كاش", "شيكات", "Transfer", "توفر مالى للموكل المستحق", "توفر مالى للشريك"})
        Me.PayWayCB.Location = New System.Drawing.Point(334, 9)
        Me.PayWayCB.MaxLength = 50
        Me.PayWayCB.Name = "PayWayCB"
        Me.PayWayCB.Size = New System.Drawing.Size(113, 26)
        Me.PayWayCB.TabIndex = 142
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.NaqdyPanl, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Tnql, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TolBtn, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.SheqPanl, 0, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(838, 373)
        Me.TableLayoutPanel1.TabIndex = 144
        '
        'SheqPanl
        '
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
        Me.SheqPanl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SheqPanl.Location = New System.Drawing.Point(3, 299)
        Me.SheqPanl.Name = "SheqPanl"
        Me.SheqPanl.Size = New System.Drawing.Size(832, 41)
        Me.SheqPanl.TabIndex = 137
        Me.SheqPanl.Visible = False
        '
        'BankNew
        '
        Me.BankNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.BankNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BankNew.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BankNew.ForeColor = System.Drawing.Color.Black
        Me.BankNew.Location = New System.Drawing.Point(11, 5)
        Me.BankNew.Name = "BankNew"
        Me.BankNew.Size = New System.Drawing.Size(28, 28)
        Me.BankNew.TabIndex = 149
        Me.BankNew.Text = "+"
        Me.BankNew.UseVisualStyleBackColor = False
        '
        'SheqDatTx
        '
        Me.SheqDatTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SheqDatTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MotakhratBindingSource, "SheqDat", True))
        Me.SheqDatTx.Location = New System.Drawing.Point(378, 11)
        Me.SheqDatTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SheqDatTx.Name = "SheqDatTx"
        Me.SheqDatTx.Size = New System.Drawing.Size(105, 19)
        Me.SheqDatTx.TabIndex = 144
        Me.SheqDatTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sheq_DatLb
        '
        Me.Sheq_DatLb.AutoSize = True
        Me.Sheq_DatLb.Location = New System.Drawing.Point(487, 11)
        Me.Sheq_DatLb.Name = "Sheq_DatLb"
        Me.Sheq_DatLb.Size = New System.Drawing.Size(78, 19)
        Me.Sheq_DatLb.TabIndex = 148
        Me.Sheq_DatLb.Text = "تاريخ الشيك"
        '
        'BankLb
        '
        Me.BankLb.AutoSize = True
        Me.BankLb.Location = New System.Drawing.Point(292, 10)
        Me.BankLb.Name = "BankLb"
        Me.BankLb.Size = New System.Drawing.Size(42, 19)
        Me.BankLb.TabIndex = 147
        Me.BankLb.Text = "البنك"
        '
        'SheqNoLb
        '
        Me.SheqNoLb.AutoSize = True
        Me.SheqNoLb.Location = New System.Drawing.Point(726, 11)
        Me.SheqNoLb.Name = "SheqNoLb"
        Me.SheqNoLb.Size = New System.Drawing.Size(67, 19)
        Me.SheqNoLb.TabIndex = 146
        Me.SheqNoLb.Text = "رقم الشيك"
        '
        'SheqDatDP
        '
        Me.SheqDatDP.CustomFormat = "dd/ M/ yyyy"
        Me.SheqDatDP.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.SheqDatDP.Location = New System.Drawing.Point(342, 7)
        Me.SheqDatDP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SheqDatDP.Name = "SheqDatDP"
        Me.SheqDatDP.RightToLeftLayout = True
        Me.SheqDatDP.Size = New System.Drawing.Size(143, 26)
        Me.SheqDatDP.TabIndex = 145
        '
        'SheqNoTx
        '
        Me.SheqNoTx.BackColor = System.Drawing.Color.White
        Me.SheqNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MotakhratBindingSource, "SheqNo", True))
        Me.SheqNoTx.Location = New System.Drawing.Point(585, 7)
        Me.SheqNoTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SheqNoTx.MaxLength = 12
        Me.SheqNoTx.Name = "SheqNoTx"
        Me.SheqNoTx.Size = New System.Drawing.Size(138, 26)
        Me.SheqNoTx.TabIndex = 143
        Me.SheqNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BankTx
        '
        Me.BankTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(219, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.BankTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MotakhratBindingSource, "Bank", True))
        Me.BankTx.DataSource = Me.MotakhratBindingSource1
        Me.BankTx.DisplayMember = "Bank_T"
        Me.BankTx.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BankTx.FormattingEnabled = True
        Me.BankTx.Location = New System.Drawing.Point(42, 7)
        Me.BankTx.MaxLength = 10
        Me.BankTx.Name = "BankTx"
        Me.BankTx.Size = New System.Drawing.Size(250, 26)
        Me.BankTx.TabIndex = 150
        Me.BankTx.ValueMember = "Bank_T"
        '
        'MotakhratBindingSource1
        '
        Me.MotakhratBindingSource1.DataMember = "Bank"
        Me.MotakhratBindingSource1.DataSource = Me.ZenmeRixDataSet
        '
        'OleDbDataAdapter2
        '
        Me.OleDbDataAdapter2.DeleteCommand = Me.DeleteCommand5
        Me.OleDbDataAdapter2.InsertCommand = Me.InsertCommand3
        Me.OleDbDataAdapter2.SelectCommand = Me.SetSelectCommand2
        Me.OleDbDataAdapter2.UpdateCommand = Me.SelectCommand27
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Amarlst, Me.MrakezLst, Me.VillLst, Me.EstrahaLst, Me.MazraLst, Me.AradyLst, Me.WrshLst, Me.MostodaLst, Me.MkhassLst, Me.ToolStripSeparator9, Me.إلغاءالآمرToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContextMenuStrip1.ShowCheckMargin = True
        Me.ContextMenuStrip1.ShowImageMargin = False
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(137, 250)
        '
        'Amarlst
        '
        Me.Amarlst.BackColor = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Amarlst.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Amar, Me.Shaqaq, Me.Grf, Me.Mahal})
        Me.Amarlst.ForeColor = System.Drawing.Color.Black
        Me.Amarlst.Name = "Amarlst"
        Me.Amarlst.Size = New System.Drawing.Size(136, 24)
        Me.Amarlst.Text = "Amarlst"
        '
        'Amar
        '
        Me.Amar.BackColor = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Amar.ForeColor = System.Drawing.Color.Black
        Me.Amar.Name = "Amar"
        Me.Amar.Size = New System.Drawing.Size(112, 24)
        Me.Amar.Text = "Amarlst"
        '
        'Shaqaq
        '
        Me.Shaqaq.BackColor = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Shaqaq.ForeColor = System.Drawing.Color.Black
        Me.Shaqaq.Name = "Shaqaq"
        Me.Shaqaq.Size = New System.Drawing.Size(112, 24)
        Me.Shaqaq.Text = "Shaqaqlst"
        '
        'Grf
        '
        Me.Grf.BackColor = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Grf.ForeColor = System.Drawing.Color.Black
        Me.Grf.Name = "Grf"
        Me.Grf.Size = New System.Drawing.Size(112, 24)
        Me.Grf.Text = "Grflst"
        '
        'Mahal
        '
        Me.Mahal.BackColor = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Mahal.ForeColor = System.Drawing.Color.Black
        Me.Mahal.Name = "Mahal"
        Me.Mahal.Size = New System.Drawing.Size(112, 24)
        Me.Mahal.Text = "Mahallst"
        '
        'MrakezLst
        '
        Me.MrakezLst.BackColor = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.MrakezLst.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mrakez, Me.MardLst})
        Me.MrakezLst.ForeColor = System.Drawing.Color.Black
        Me.MrakezLst.Name = "MrakezLst"
        Me.MrakezLst.Size = New System.Drawing.Size(136, 24)
        Me.MrakezLst.Text = "Mrakezlst"
        '
        'Mrakez
        '
        Me.Mrakez.BackColor = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.Mrakez.ForeColor = System.Drawing.Color.Black
        Me.Mrakez.Name = "Mrakez"
        Me.Mrakez.Size = New System.Drawing.Size(113, 24)
        Me.Mrakez.Text = "Mrakezlst"
        '
        'MardLst
        '
        Me.MardLst.BackColor = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.MardLst.ForeColor = System.Drawing.Color.Black
        Me.MardLst.Name = "MardLst"
        Me.MardLst.Size = New System.Drawing.Size(113, 24)
        Me.MardLst.Text = "Mardlst"
        '
        'VillLst
        '
        Me.VillLst.BackColor = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.VillLst.ForeColor = System.Drawing.Color.Black
        Me.VillLst.Name = "VillLst"
        Me.VillLst.Size = New System.Drawing.Size(136, 24)
        Me.VillLst.Text = "Villlst"
        '
        'EstrahaLst
        '
        Me.EstrahaLst.BackColor = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.EstrahaLst.ForeColor = System.Drawing.Color.Black
        Me.EstrahaLst.Name = "EstrahaLst"
        Me.EstrahaLst.Size = New System.Drawing.Size(136, 24)
        Me.EstrahaLst.Text = "Estrahalst"
        '
        'MazraLst
        '
        Me.MazraLst.BackColor = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.MazraLst.ForeColor = System.Drawing.Color.Black
        Me.MazraLst.Name = "MazraLst"
        Me.MazraLst.Size = New System.Drawing.Size(136, 24)
        Me.MazraLst.Text = "Mazralst"
        '
        'AradyLst
        '
        Me.AradyLst.BackColor = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.AradyLst.ForeColor = System.Drawing.Color.Black
        Me.AradyLst.Name = "AradyLst"
        Me.AradyLst.Size = New System.Drawing.Size(136, 24)
        Me.AradyLst.Text = "AradyLst"
        '
        'WrshLst
        '
        Me.WrshLst.BackColor = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.WrshLst.ForeColor = System.Drawing.Color.Black
        Me.WrshLst.Name = "WrshLst"
        Me.WrshLst.Size = New System.Drawing.Size(136, 24)
        Me.WrshLst.Text = "WrshLst"
        '
        'MostodaLst
        '
        Me.MostodaLst.BackColor = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.MostodaLst.ForeColor = System.Drawing.Color.Black
        Me.MostodaLst.Name = "MostodaLst"
        Me.MostodaLst.Size = New System.Drawing.Size(136, 24)
        Me.MostodaLst.Text = "MostodaLst"
        '
        'MkhassLst
        '
        Me.MkhassLst.ForeColor = System.Drawing.Color.Black
        Me.MkhassLst.Name = "MkhassLst"
        Me.MkhassLst.Size = New System.Drawing.Size(136, 24)
        Me.MkhassLst.Text = "ConvertQuantityLst"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.BackColor = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(133, 6)
        '
        'إلغاءالآمرToolStripMenuItem
        '
        Me.إلغاءالآمرToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(176, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.إلغاءالآمرToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.إلغاءالآمرToolStripMenuItem.Name = "إلغاءالآمرToolStripMenuItem"
        Me.إلغاءالآمرToolStripMenuItem.Size = New System.Drawing.Size(136, 24)
        Me.إلغاءالآمرToolStripMenuItem.Text = "إلغاء الآمر"
        '
        'Motakhrat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(838, 373)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Motakhrat"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "مصروفات"
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TolBtn.ResumeLayout(False)
        Me.TolBtn.PerformLayout()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tnql.ResumeLayout(False)
        Me.Tnql.PerformLayout()
        CType(Me.MotakhratBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.NaqdyPanl.ResumeLayout(False)
        Me.NaqdyPanl.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.SheqPanl.ResumeLayout(False)
        Me.SheqPanl.PerformLayout()
        CType(Me.MotakhratBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
