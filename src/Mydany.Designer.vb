Partial Class Mydany
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Label9 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mydany))
        Me.Tol_Btn = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BNew = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BSav = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BEdt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.BFind = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BDelt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BPrnt = New System.Windows.Forms.ToolStripButton()
        Me.BExt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.MydanyDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MydanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenmeRixDataSet = New Global.ZenmeRix.ZenmeRixDataSet()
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Bros3 = New System.Windows.Forms.Button()
        Me.Bros1 = New System.Windows.Forms.Button()
        Me.Bros2 = New System.Windows.Forms.Button()
        Me.daylb = New System.Windows.Forms.Label()
        Me.Mob2Tx = New System.Windows.Forms.TextBox()
        Me.AdrssTx = New System.Windows.Forms.TextBox()
        Me.Mob1Tx = New System.Windows.Forms.TextBox()
        Me.AqarNoTx = New System.Windows.Forms.TextBox()
        Me.N_oTx = New System.Windows.Forms.TextBox()
        Me.DatTx = New System.Windows.Forms.TextBox()
        Me.MozfTx = New System.Windows.Forms.TextBox()
        Me.MalkTx = New System.Windows.Forms.TextBox()
        Me.AqarNamATx = New System.Windows.Forms.TextBox()
        Me.DatDB = New System.Windows.Forms.DateTimePicker()
        Me.AmelTx = New System.Windows.Forms.TextBox()
        Me.IDTx = New System.Windows.Forms.Label()
        Me.PanelEdt = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.ByanTx = New System.Windows.Forms.TextBox()
        Me.DeltBut = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.MydanyDDGV = New System.Windows.Forms.DataGridView()
        Me.ID2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Byan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeltBn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Tnql = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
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
        Me.PnlHom = New System.Windows.Forms.Panel()
        Me.PnlSrch = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SerchTx = New System.Windows.Forms.TextBox()
        Me.DGV2 = New System.Windows.Forms.DataGridView()
        Me.ID_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.No_DGV = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mozf = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AqarNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AqarNamA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Malk = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Amel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Adrss = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mob1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mob2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BViw = New System.Windows.Forms.ToolStripMenuItem()
        Me.MountTx = New System.Windows.Forms.TextBox()
        Label9 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        CType(Me.Tol_Btn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tol_Btn.SuspendLayout()
        CType(Me.MydanyDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MydanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.PanelEdt.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        CType(Me.MydanyDDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tnql.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.PnlHom.SuspendLayout()
        Me.PnlSrch.SuspendLayout()
        CType(Me.DGV2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(757, 47)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(77, 19)
        Label9.TabIndex = 5
        Label9.Text = "رقم العقار"
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(757, 76)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(82, 19)
        Label4.TabIndex = 9
        Label4.Text = "اسم  لعقار"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(757, 102)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(86, 19)
        Label3.TabIndex = 13
        Label3.Text = "المالك - م/أ "
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(173, 20)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(86, 19)
        Label2.TabIndex = 16
        Label2.Text = "الموظف - م/أ"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(496, 18)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(51, 19)
        Label1.TabIndex = 2
        Label1.Text = "التاريخ"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(175, 76)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(117, 19)
        Label7.TabIndex = 20
        Label7.Text = "تليفون رقم  (1)"
        Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(175, 103)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(133, 19)
        Label10.TabIndex = 22
        Label10.Text = "تليفون رقم  (2)"
        Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(175, 49)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(76, 19)
        Label12.TabIndex = 18
        Label12.Text = "العنوان - م/أ"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(757, 18)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(67, 19)
        Label8.TabIndex = 0
        Label8.Text = "الموقف"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(175, 130)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(131, 19)
        Label13.TabIndex = 22
        Label13.Text = "تركيب رقم  (3 )"
        Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tol_Btn
        '
        Me.Tol_Btn.AddNewItem = Nothing
        Me.Tol_Btn.AutoSize = False
        Me.Tol_Btn.BackColor = System.Drawing.Color.Silver
        Me.Tol_Btn.CountItem = Nothing
        Me.Tol_Btn.DeleteItem = Nothing
        Me.Tol_Btn.Font = New System.Drawing.Font("Al-Jazeera", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Tol_Btn.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tol_Btn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BNew, Me.ToolStripSeparator1, Me.BSav, Me.ToolStripSeparator2, Me.BEdt, Me.ToolStripSeparator9, Me.BFind, Me.ToolStripSeparator3, Me.BDelt, Me.ToolStripSeparator4, Me.BPrnt, Me.BExt, Me.ToolStripSeparator6})
        Me.Tol_Btn.Location = New System.Drawing.Point(0, 0)
        Me.Tol_Btn.MoveFirstItem = Nothing
        Me.Tol_Btn.MoveLastItem = Nothing
        Me.Tol_Btn.MoveNextItem = Me.BDelt
        Me.Tol_Btn.MovePreviousItem = Me.BEdt
        Me.Tol_Btn.Name = "Tol_Btn"
        Me.Tol_Btn.PositionItem = Nothing
        Me.Tol_Btn.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tol_Btn.Size = New System.Drawing.Size(849, 45)
        Me.Tol_Btn.TabIndex = 4
        Me.Tol_Btn.TabStop = True
        Me.Tol_Btn.Text = "شريط الاحداث"
        '
        'BNew
        '
        Me.BNew.Enabled = False
        Me.BNew.ForeColor = System.Drawing.Color.White
        Me.BNew.Image = Global.ZenmeRix.My.Resources.Resources.ED
        Me.BNew.Name = "BNew"
        Me.BNew.RightToLeftAutoMirrorImage = True
        Me.BNew.Size = New System.Drawing.Size(84, 42)
        Me.BNew.Text = "جديد (F1)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 45)
        '
        'BSav
        '
        Me.BSav.Enabled = False
        Me.BSav.ForeColor = System.Drawing.Color.White
        Me.BSav.Image = Global.ZenmeRix.My.Resources.Resources.Save_Red
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(82, 42)
        Me.BSav.Text = "حفظ (F2)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 45)
        '
        'BEdt
        '
        Me.BEdt.Enabled = False
        Me.BEdt.ForeColor = System.Drawing.Color.White
        Me.BEdt.Image = Global.ZenmeRix.My.Resources.Resources.App_Edit
        Me.BEdt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(91, 42)
        Me.BEdt.Text = "تعديل (F3)"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 45)
        '
        'BFind
        '
        Me.BFind.Enabled = False
        Me.BFind.ForeColor = System.Drawing.Color.White
        Me.BFind.Image = Global.ZenmeRix.My.Resources.Resources.App_Find
        Me.BFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BFind.Name = "BFind"
        Me.BFind.Size = New System.Drawing.Size(78, 42)
        Me.BFind.Text = "بحث(F4)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 45)
        '
        'BDelt
        '
        Me.BDelt.Enabled = False
        Me.BDelt.ForeColor = System.Drawing.Color.White
        Me.BDelt.Image = Global.ZenmeRix.My.Resources.Resources.Delt
        Me.BDelt.Name = "BDelt"
        Me.BDelt.RightToLeftAutoMirrorImage = True
        Me.BDelt.Size = New System.Drawing.Size(85, 42)
        Me.BDelt.Text = "حذف (F5)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 45)
        '
        'BPrnt
        '
        Me.BPrnt.Enabled = False
        Me.BPrnt.ForeColor = System.Drawing.Color.White
        Me.BPrnt.Image = Global.ZenmeRix.My.Resources.Resources.App_Print
        Me.BPrnt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.Size = New System.Drawing.Size(101, 42)
        Me.BPrnt.Text = "طباعة(F6)"
        '
        'BExt
        '
        Me.BExt.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExt.ForeColor = System.Drawing.Color.White
        Me.BExt.Image = Global.ZenmeRix.My.Resources.Resources.App_Exit
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(93, 42)
        Me.BExt.Text = "خروج (F7)"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 45)
        '
        'MydanyDBindingSource
        '
        Me.MydanyDBindingSource.AllowNew = True
        Me.MydanyDBindingSource.DataMember = "Lines2"
        Me.MydanyDBindingSource.DataSource = Me.MydanyBindingSource
        Me.MydanyDBindingSource.Sort = ""
        '
        'MydanyBindingSource
        '
        Me.MydanyBindingSource.DataMember = "Mydany"
        Me.MydanyBindingSource.DataSource = Me.ZenmeRixDataSet
        '
        'ZenmeRixDataSet
        '
        Me.ZenmeRixDataSet.DataSetName = "ZenmeRixDataSet"
        Me.ZenmeRixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Ivory
        Me.GroupBox1.Controls.Add(Me.Bros3)
        Me.GroupBox1.Controls.Add(Me.Bros1)
        Me.GroupBox1.Controls.Add(Me.Bros2)
        Me.GroupBox1.Controls.Add(Me.daylb)
        Me.GroupBox1.Controls.Add(Me.MountTx)
        Me.GroupBox1.Controls.Add(Label13)
        Me.GroupBox1.Controls.Add(Me.Mob2Tx)
        Me.GroupBox1.Controls.Add(Label10)
        Me.GroupBox1.Controls.Add(Me.AdrssTx)
        Me.GroupBox1.Controls.Add(Label12)
        Me.GroupBox1.Controls.Add(Me.Mob1Tx)
        Me.GroupBox1.Controls.Add(Label7)
        Me.GroupBox1.Controls.Add(Me.AqarNoTx)
        Me.GroupBox1.Controls.Add(Me.N_oTx)
        Me.GroupBox1.Controls.Add(Me.DatTx)
        Me.GroupBox1.Controls.Add(Label9)
        Me.GroupBox1.Controls.Add(Me.MozfTx)
        Me.GroupBox1.Controls.Add(Me.MalkTx)
        Me.GroupBox1.Controls.Add(Me.AqarNamATx)
        Me.GroupBox1.Controls.Add(Label2)
        Me.GroupBox1.Controls.Add(Me.DatDB)
        Me.GroupBox1.Controls.Add(Label8)
        Me.GroupBox1.Controls.Add(Me.AmelTx)
        Me.GroupBox1.Controls.Add(Label4)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Me.IDTx)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox1.Size = New System.Drawing.Size(849, 156)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Bros3
        '
        Me.Bros3.BackColor = System.Drawing.Color.Silver
        Me.Bros3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bros3.Font = New System.Drawing.Font("Al-Jazeera", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Bros3.ForeColor = System.Drawing.Color.White
        Me.Bros3.Image = Global.ZenmeRix.My.Resources.Resources.Bros
        Me.Bros3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bros3.Location = New System.Drawing.Point(381, 100)
        Me.Bros3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Bros3.Name = "Bros3"
        Me.Bros3.Size = New System.Drawing.Size(28, 25)
        Me.Bros3.TabIndex = 15
        Me.Bros3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bros3.UseVisualStyleBackColor = False
        '
        'Bros1
        '
        Me.Bros1.BackColor = System.Drawing.Color.Silver
        Me.Bros1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bros1.Font = New System.Drawing.Font("Al-Jazeera", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Bros1.ForeColor = System.Drawing.Color.White
        Me.Bros1.Image = Global.ZenmeRix.My.Resources.Resources.Bros
        Me.Bros1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bros1.Location = New System.Drawing.Point(381, 44)
        Me.Bros1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Bros1.Name = "Bros1"
        Me.Bros1.Size = New System.Drawing.Size(28, 25)
        Me.Bros1.TabIndex = 8
        Me.Bros1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bros1.UseVisualStyleBackColor = False
        '
        'Bros2
        '
        Me.Bros2.BackColor = System.Drawing.Color.Silver
        Me.Bros2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bros2.Font = New System.Drawing.Font("Al-Jazeera", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Bros2.ForeColor = System.Drawing.Color.White
        Me.Bros2.Image = Global.ZenmeRix.My.Resources.Resources.Bros
        Me.Bros2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bros2.Location = New System.Drawing.Point(381, 72)
        Me.Bros2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Bros2.Name = "Bros2"
        Me.Bros2.Size = New System.Drawing.Size(28, 25)
        Me.Bros2.TabIndex = 11
        Me.Bros2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bros2.UseVisualStyleBackColor = False
        '
        'daylb
        '
        Me.daylb.Font = New System.Drawing.Font("Al-Jazeera", 12.0!, System.Drawing.FontStyle.Bold)
        Me.daylb.ForeColor = System.Drawing.Color.Blue
        Me.daylb.Location = New System.Drawing.Point(265, 16)
        Me.daylb.Name = "daylb"
        Me.daylb.Size = New System.Drawing.Size(110, 23)
        Me.daylb.TabIndex = 83
        Me.daylb.Text = "Label5"
        '
        'Mob2Tx
        '
        Me.Mob2Tx.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Mob2Tx.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.Mob2Tx.BackColor = System.Drawing.Color.White
        Me.Mob2Tx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MydanyBindingSource, "Mob2", True))
        Me.Mob2Tx.Location = New System.Drawing.Point(12, 99)
        Me.Mob2Tx.Name = "Mob2Tx"
        Me.Mob2Tx.Size = New System.Drawing.Size(161, 26)
        Me.Mob2Tx.TabIndex = 23
        Me.Mob2Tx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AdrssTx
        '
        Me.AdrssTx.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.AdrssTx.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.AdrssTx.BackColor = System.Drawing.Color.White
        Me.AdrssTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MydanyBindingSource, "Adrss", True))
        Me.AdrssTx.Location = New System.Drawing.Point(12, 45)
        Me.AdrssTx.Name = "AdrssTx"
        Me.AdrssTx.Size = New System.Drawing.Size(161, 26)
        Me.AdrssTx.TabIndex = 19
        Me.AdrssTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Mob1Tx
        '
        Me.Mob1Tx.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Mob1Tx.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.Mob1Tx.BackColor = System.Drawing.Color.White
        Me.Mob1Tx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MydanyBindingSource, "Mob1", True))
        Me.Mob1Tx.Location = New System.Drawing.Point(12, 72)
        Me.Mob1Tx.Name = "Mob1Tx"
        Me.Mob1Tx.Size = New System.Drawing.Size(161, 26)
        Me.Mob1Tx.TabIndex = 21
        Me.Mob1Tx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AqarNoTx
        '
        Me.AqarNoTx.BackColor = System.Drawing.Color.White
        Me.AqarNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MydanyBindingSource, "AqarNo", True))
        Me.AqarNoTx.Location = New System.Drawing.Point(670, 43)
        Me.AqarNoTx.Name = "AqarNoTx"
        Me.AqarNoTx.Size = New System.Drawing.Size(85, 26)
        Me.AqarNoTx.TabIndex = 6
        Me.AqarNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N_oTx
        '
        Me.N_oTx.BackColor = System.Drawing.Color.White
        Me.N_oTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MydanyBindingSource, "N_o", True))
        Me.N_oTx.Font = New System.Drawing.Font("Al-Jazeera", 10.0!, System.Drawing.FontStyle.Bold)
        Me.N_oTx.ForeColor = System.Drawing.Color.Red
        Me.N_oTx.Location = New System.Drawing.Point(12, 18)
        Me.N_oTx.Name = "N_oTx"
        Me.N_oTx.Size = New System.Drawing.Size(161, 24)
        Me.N_oTx.TabIndex = 17
        Me.N_oTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DatTx
        '
        Me.DatTx.BackColor = System.Drawing.Color.White
        Me.DatTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DatTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MydanyBindingSource, "DatTx", True))
        Me.DatTx.Font = New System.Drawing.Font("Al-Jazeera", 10.0!)
        Me.DatTx.Location = New System.Drawing.Point(413, 18)
        Me.DatTx.Name = "DatTx"
        Me.DatTx.ReadOnly = True
        Me.DatTx.Size = New System.Drawing.Size(80, 17)
        Me.DatTx.TabIndex = 3
        Me.DatTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MozfTx
        '
        Me.MozfTx.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.MozfTx.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.MozfTx.BackColor = System.Drawing.Color.White
        Me.MozfTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MydanyBindingSource, "Mozf", True))
        Me.MozfTx.Location = New System.Drawing.Point(549, 14)
        Me.MozfTx.Name = "MozfTx"
        Me.MozfTx.Size = New System.Drawing.Size(206, 26)
        Me.MozfTx.TabIndex = 1
        '
        'MalkTx
        '
        Me.MalkTx.BackColor = System.Drawing.Color.White
        Me.MalkTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MydanyBindingSource, "Malk", True))
        Me.MalkTx.Location = New System.Drawing.Point(412, 71)
        Me.MalkTx.Name = "MalkTx"
        Me.MalkTx.Size = New System.Drawing.Size(343, 26)
        Me.MalkTx.TabIndex = 10
        '
        'AqarNamATx
        '
        Me.AqarNamATx.BackColor = System.Drawing.Color.White
        Me.AqarNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MydanyBindingSource, "AqarNamA", True))
        Me.AqarNamATx.Location = New System.Drawing.Point(412, 43)
        Me.AqarNamATx.Name = "AqarNamATx"
        Me.AqarNamATx.Size = New System.Drawing.Size(255, 26)
        Me.AqarNamATx.TabIndex = 7
        '
        'DatDB
        '
        Me.DatDB.CustomFormat = "dd/MM/yyyy"
        Me.DatDB.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MydanyBindingSource, "Dat", True))
        Me.DatDB.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.DatDB.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatDB.Location = New System.Drawing.Point(381, 14)
        Me.DatDB.Name = "DatDB"
        Me.DatDB.RightToLeftLayout = True
        Me.DatDB.Size = New System.Drawing.Size(114, 26)
        Me.DatDB.TabIndex = 4
        '
        'AmelTx
        '
        Me.AmelTx.BackColor = System.Drawing.Color.White
        Me.AmelTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MydanyBindingSource, "Amel", True))
        Me.AmelTx.Location = New System.Drawing.Point(412, 99)
        Me.AmelTx.Name = "AmelTx"
        Me.AmelTx.Size = New System.Drawing.Size(343, 26)
        Me.AmelTx.TabIndex = 14
        '
        'IDTx
        '
        Me.IDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MydanyBindingSource, "ID", True))
        Me.IDTx.Font = New System.Drawing.Font("Al-Jazeera", 2.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDTx.ForeColor = System.Drawing.Color.Ivory
        Me.IDTx.Location = New System.Drawing.Point(344, 76)
        Me.IDTx.Name = "IDTx"
        Me.IDTx.Size = New System.Drawing.Size(10, 10)
        Me.IDTx.TabIndex = 12
        Me.IDTx.Text = "0"
        '
        'PanelEdt
        '
        Me.PanelEdt.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.PanelEdt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelEdt.Controls.Add(Me.TableLayoutPanel14)
        Me.PanelEdt.Controls.Add(Me.TextBox1)
        Me.PanelEdt.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEdt.Font = New System.Drawing.Font("Al-Jazeera", 11.0!)
        Me.PanelEdt.Location = New System.Drawing.Point(0, 156)
        Me.PanelEdt.Margin = New System.Windows.Forms.Padding(0)
        Me.PanelEdt.Name = "PanelEdt"
        Me.PanelEdt.Size = New System.Drawing.Size(849, 58)
        Me.PanelEdt.TabIndex = 79
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.BackColor = System.Drawing.Color.FloralWhite
        Me.TableLayoutPanel14.ColumnCount = 2
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.ByanTx, 1, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.DeltBut, 0, 0)
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel14.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 1
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(847, 56)
        Me.TableLayoutPanel14.TabIndex = 0
        '
        'ByanTx
        '
        Me.ByanTx.AcceptsReturn = True
        Me.ByanTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MydanyDBindingSource, "Byan", True))
        Me.ByanTx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ByanTx.Location = New System.Drawing.Point(0, 0)
        Me.ByanTx.Margin = New System.Windows.Forms.Padding(0)
        Me.ByanTx.Multiline = True
        Me.ByanTx.Name = "ByanTx"
        Me.ByanTx.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ByanTx.Size = New System.Drawing.Size(787, 56)
        Me.ByanTx.TabIndex = 1
        '
        'DeltBut
        '
        Me.DeltBut.BackColor = System.Drawing.Color.Silver
        Me.DeltBut.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DeltBut.FlatAppearance.BorderSize = 0
        Me.DeltBut.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.HotTrack
        Me.DeltBut.FlatAppearance.MouseOverBackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.DeltBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeltBut.Font = New System.Drawing.Font("Al-Jazeera", 10.0!, System.Drawing.FontStyle.Bold)
        Me.DeltBut.ForeColor = System.Drawing.Color.White
        Me.DeltBut.Location = New System.Drawing.Point(790, 3)
        Me.DeltBut.Name = "DeltBut"
        Me.DeltBut.Size = New System.Drawing.Size(54, 50)
        Me.DeltBut.TabIndex = 0
        Me.DeltBut.Text = "الغاء ‌‌"
        Me.DeltBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.DeltBut.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Silver
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Enabled = False
        Me.TextBox1.Font = New System.Drawing.Font("Futura Md BT", 5.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox1.ForeColor = System.Drawing.Color.Gainsboro
        Me.TextBox1.Location = New System.Drawing.Point(598, 8)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(9, 9)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MydanyDDGV
        '
        Me.MydanyDDGV.AllowUserToResizeColumns = False
        Me.MydanyDDGV.AllowUserToResizeRows = False
        Me.MydanyDDGV.AutoGenerateColumns = False
        Me.MydanyDDGV.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.MydanyDDGV.BackgroundColor = System.Drawing.Color.White
        Me.MydanyDDGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MydanyDDGV.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.ControlDarkDark
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Al-Jazeera", 10.0!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.HotTrack
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MydanyDDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.MydanyDDGV.ColumnHeadersHeight = 28
        Me.MydanyDDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID2, Me.Byan})
        Me.MydanyDDGV.DataSource = Me.MydanyDBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Al-Jazeera", 10.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.HotTrack
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MydanyDDGV.DefaultCellStyle = DataGridViewCellStyle1
        Me.MydanyDDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MydanyDDGV.EnableHeadersVisualStyles = False
        Me.MydanyDDGV.Location = New System.Drawing.Point(0, 214)
        Me.MydanyDDGV.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.MydanyDDGV.MultiSelect = False
        Me.MydanyDDGV.Name = "MydanyDDGV"
        Me.MydanyDDGV.ReadOnly = True
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Al-Jazeera", 10.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.HotTrack
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MydanyDDGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.MydanyDDGV.RowHeadersWidth = 25
        Me.MydanyDDGV.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MydanyDDGV.RowTemplate.Height = 28
        Me.MydanyDDGV.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MydanyDDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MydanyDDGV.Size = New System.Drawing.Size(849, 277)
        Me.MydanyDDGV.TabIndex = 0
        '
        'ID2
        '
        Me.ID2.DataPropertyName = "ID"
        Me.ID2.HeaderText = "ID"
        Me.ID2.MinimumWidth = 2
        Me.ID2.Name = "ID2"
        Me.ID2.ReadOnly = True
        Me.ID2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ID2.Width = 2
        '
        'Byan
        '
        Me.Byan.DataPropertyName = "Byan"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Byan.DefaultCellStyle = DataGridViewCellStyle3
        Me.Byan.HeaderText = "البيان"
        Me.Byan.Name = "Byan"
        Me.Byan.ReadOnly = True
        Me.Byan.Width = 800
        '
        'DeltBn
        '
        Me.DeltBn.BackColor = System.Drawing.Color.Red
        Me.DeltBn.Font = New System.Drawing.Font("Al-Jazeera", 10.0!, System.Drawing.FontStyle.Bold)
        Me.DeltBn.ForeColor = System.Drawing.Color.White
        Me.DeltBn.Name = "DeltBn"
        Me.DeltBn.Size = New System.Drawing.Size(134, 24)
        Me.DeltBn.Text = "‌حذف العميل"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.BackColor = System.Drawing.Color.Silver
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(131, 6)
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToolStripMenuItem8.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(134, 24)
        Me.ToolStripMenuItem8.Text = "إلغاء الأمر‌"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Al-Jazeera", 10.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeltBn, Me.ToolStripSeparator5, Me.ToolStripMenuItem8})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContextMenuStrip1.ShowCheckMargin = True
        Me.ContextMenuStrip1.ShowImageMargin = False
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(135, 58)
        '
        'Tnql
        '
        Me.Tnql.AddNewItem = Nothing
        Me.Tnql.BackColor = System.Drawing.Color.Silver
        Me.Tnql.BindingSource = Me.MydanyBindingSource
        Me.Tnql.CountItem = Me.ToolStripLabel1
        Me.Tnql.CountItemFormat = "{0}"
        Me.Tnql.DeleteItem = Nothing
        Me.Tnql.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tnql.Enabled = False
        Me.Tnql.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tnql.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Add_New, Me.MovFrst, Me.Movprv, Me.ToolStripSeparator7, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator8, Me.MovNxt, Me.MovLast, Me.ToolStripLabel2})
        Me.Tnql.Location = New System.Drawing.Point(0, 536)
        Me.Tnql.MoveFirstItem = Me.MovFrst
        Me.Tnql.MoveLastItem = Me.MovLast
        Me.Tnql.MoveNextItem = Me.MovNxt
        Me.Tnql.MovePreviousItem = Me.Movprv
        Me.Tnql.Name = "Tnql"
        Me.Tnql.PositionItem = Me.ToolStripTextBox1
        Me.Tnql.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tnql.Size = New System.Drawing.Size(849, 25)
        Me.Tnql.TabIndex = 80
        Me.Tnql.Text = "شريط الاحداث"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Al-Jazeera", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(50, 22)
        Me.ToolStripLabel1.Text = "1"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripLabel1.ToolTipText = "العدد الكلى للسجلات"
        '
        'Add_New
        '
        Me.Add_New.AutoSize = False
        Me.Add_New.Enabled = False
        Me.Add_New.Font = New System.Drawing.Font("Futura Md BT", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Add_New.ForeColor = System.Drawing.Color.White
        Me.Add_New.Name = "Add_New"
        Me.Add_New.Size = New System.Drawing.Size(100, 22)
        '
        'MovFrst
        '
        Me.MovFrst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovFrst.Image = Global.ZenmeRix.My.Resources.Resources.MoveFirstHS
        Me.MovFrst.Name = "MovFrst"
        Me.MovFrst.RightToLeftAutoMirrorImage = True
        Me.MovFrst.Size = New System.Drawing.Size(23, 22)
        Me.MovFrst.Text = "Move first"
        '
        'Movprv
        '
        Me.Movprv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Movprv.Image = Global.ZenmeRix.My.Resources.Resources.MovePreviousHS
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
        Me.ToolStripTextBox1.AccessibleName = "موقع السجل الحالي"
        Me.ToolStripTextBox1.BackColor = System.Drawing.Color.Silver
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Futura Md BT", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox1.ForeColor = System.Drawing.Color.White
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(114, 25)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolStripTextBox1.ToolTipText = "موقع السجل الحالى"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'MovNxt
        '
        Me.MovNxt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovNxt.Image = Global.ZenmeRix.My.Resources.Resources.MoveNextHS
        Me.MovNxt.Name = "MovNxt"
        Me.MovNxt.RightToLeftAutoMirrorImage = True
        Me.MovNxt.Size = New System.Drawing.Size(23, 22)
        Me.MovNxt.Text = "Move next"
        '
        'MovLast
        '
        Me.MovLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovLast.Image = Global.ZenmeRix.My.Resources.Resources.MoveLastHS
        Me.MovLast.Name = "MovLast"
        Me.MovLast.RightToLeftAutoMirrorImage = True
        Me.MovLast.Size = New System.Drawing.Size(23, 22)
        Me.MovLast.Text = "Move last"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Font = New System.Drawing.Font("Al-Jazeera", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel2.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(84, 22)
        Me.ToolStripLabel2.Text = "من إجمالي :"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.BackColor = System.Drawing.Color.Silver
        Me.ContextMenuStrip2.Font = New System.Drawing.Font("Al-Jazeera", 12.0!)
        Me.ContextMenuStrip2.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Amarlst2, Me.MrakezLst2, Me.VillLst2, Me.EstrahaLst2, Me.MazraLst2, Me.AradyLst2, Me.WrshLst2, Me.MostodaLst2, Me.ToolStripSeparator10, Me.ToolStripMenuItem15})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContextMenuStrip2.ShowCheckMargin = True
        Me.ContextMenuStrip2.ShowImageMargin = False
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(137, 226)
        '
        'Amarlst2
        '
        Me.Amarlst2.BackColor = System.Drawing.Color.Silver
        Me.Amarlst2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Amar2, Me.Shaqaq2, Me.Grf2, Me.Mahal2})
        Me.Amarlst2.ForeColor = System.Drawing.Color.White
        Me.Amarlst2.Name = "Amarlst2"
        Me.Amarlst2.Size = New System.Drawing.Size(136, 24)
        Me.Amarlst2.Text = "عمارة/بيت الأصل"
        '
        'Amar2
        '
        Me.Amar2.BackColor = System.Drawing.Color.Silver
        Me.Amar2.ForeColor = System.Drawing.Color.White
        Me.Amar2.Name = "Amar2"
        Me.Amar2.Size = New System.Drawing.Size(112, 24)
        Me.Amar2.Text = "عمارة/بيت الأصل"
        '
        'Shaqaq2
        '
        Me.Shaqaq2.BackColor = System.Drawing.Color.Silver
        Me.Shaqaq2.ForeColor = System.Drawing.Color.White
        Me.Shaqaq2.Name = "Shaqaq2"
        Me.Shaqaq2.Size = New System.Drawing.Size(112, 24)
        Me.Shaqaq2.Text = "شقة/قطعة ارض‌"
        '
        'Grf2
        '
        Me.Grf2.BackColor = System.Drawing.Color.Silver
        Me.Grf2.ForeColor = System.Drawing.Color.White
        Me.Grf2.Name = "Grf2"
        Me.Grf2.Size = New System.Drawing.Size(112, 24)
        Me.Grf2.Text = "غرفة الاهل‌"
        '
        'Mahal2
        '
        Me.Mahal2.BackColor = System.Drawing.Color.Silver
        Me.Mahal2.ForeColor = System.Drawing.Color.White
        Me.Mahal2.Name = "Mahal2"
        Me.Mahal2.Size = New System.Drawing.Size(112, 24)
        Me.Mahal2.Text = "محل تجارى‌"
        '
        'MrakezLst2
        '
        Me.MrakezLst2.BackColor = System.Drawing.Color.Silver
        Me.MrakezLst2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mrakez2, Me.MardLst2})
        Me.MrakezLst2.ForeColor = System.Drawing.Color.White
        Me.MrakezLst2.Name = "MrakezLst2"
        Me.MrakezLst2.Size = New System.Drawing.Size(136, 24)
        Me.MrakezLst2.Text = "مركز/مدينة + قسم"
        '
        'Mrakez2
        '
        Me.Mrakez2.BackColor = System.Drawing.Color.Silver
        Me.Mrakez2.ForeColor = System.Drawing.Color.White
        Me.Mrakez2.Name = "Mrakez2"
        Me.Mrakez2.Size = New System.Drawing.Size(113, 24)
        Me.Mrakez2.Text = "مركز/مدينة + قسم"
        '
        'MardLst2
        '
        Me.MardLst2.BackColor = System.Drawing.Color.Silver
        Me.MardLst2.ForeColor = System.Drawing.Color.White
        Me.MardLst2.Name = "MardLst2"
        Me.MardLst2.Size = New System.Drawing.Size(113, 24)
        Me.MardLst2.Text = "قسم "
        '
        'VillLst2
        '
        Me.VillLst2.BackColor = System.Drawing.Color.Silver
        Me.VillLst2.ForeColor = System.Drawing.Color.White
        Me.VillLst2.Name = "VillLst2"
        Me.VillLst2.Size = New System.Drawing.Size(136, 24)
        Me.VillLst2.Text = "مركز/مدينة خارجية"
        '
        'EstrahaLst2
        '
        Me.EstrahaLst2.BackColor = System.Drawing.Color.Silver
        Me.EstrahaLst2.ForeColor = System.Drawing.Color.White
        Me.EstrahaLst2.Name = "EstrahaLst2"
        Me.EstrahaLst2.Size = New System.Drawing.Size(136, 24)
        Me.EstrahaLst2.Text = "‌إستراحة المركز"
        '
        'MazraLst2
        '
        Me.MazraLst2.BackColor = System.Drawing.Color.Silver
        Me.MazraLst2.ForeColor = System.Drawing.Color.White
        Me.MazraLst2.Name = "MazraLst2"
        Me.MazraLst2.Size = New System.Drawing.Size(136, 24)
        Me.MazraLst2.Text = "مزرعة‌ السادات"
        '
        'AradyLst2
        '
        Me.AradyLst2.BackColor = System.Drawing.Color.Silver
        Me.AradyLst2.ForeColor = System.Drawing.Color.White
        Me.AradyLst2.Name = "AradyLst2"
        Me.AradyLst2.Size = New System.Drawing.Size(136, 24)
        Me.AradyLst2.Text = "أراضى زراعية‌"
        '
        'WrshLst2
        '
        Me.WrshLst2.BackColor = System.Drawing.Color.Silver
        Me.WrshLst2.ForeColor = System.Drawing.Color.White
        Me.WrshLst2.Name = "WrshLst2"
        Me.WrshLst2.Size = New System.Drawing.Size(136, 24)
        Me.WrshLst2.Text = "ورشة الصيانة‌"
        '
        'MostodaLst2
        '
        Me.MostodaLst2.BackColor = System.Drawing.Color.Silver
        Me.MostodaLst2.ForeColor = System.Drawing.Color.White
        Me.MostodaLst2.Name = "MostodaLst2"
        Me.MostodaLst2.Size = New System.Drawing.Size(136, 24)
        Me.MostodaLst2.Text = "المستودع الرئيسى"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.BackColor = System.Drawing.Color.Silver
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(133, 6)
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.BackColor = System.Drawing.Color.Silver
        Me.ToolStripMenuItem15.ForeColor = System.Drawing.Color.White
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(136, 24)
        Me.ToolStripMenuItem15.Text = "الغاء الاختيار‌"
        '
        'PnlHom
        '
        Me.PnlHom.Controls.Add(Me.MydanyDDGV)
        Me.PnlHom.Controls.Add(Me.PanelEdt)
        Me.PnlHom.Controls.Add(Me.GroupBox1)
        Me.PnlHom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlHom.Location = New System.Drawing.Point(0, 45)
        Me.PnlHom.Name = "PnlHom"
        Me.PnlHom.Size = New System.Drawing.Size(849, 491)
        Me.PnlHom.TabIndex = 81
        '
        'PnlSrch
        '
        Me.PnlSrch.Controls.Add(Me.Label5)
        Me.PnlSrch.Controls.Add(Me.SerchTx)
        Me.PnlSrch.Controls.Add(Me.DGV2)
        Me.PnlSrch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PnlSrch.Location = New System.Drawing.Point(0, 45)
        Me.PnlSrch.Name = "PnlSrch"
        Me.PnlSrch.Size = New System.Drawing.Size(849, 491)
        Me.PnlSrch.TabIndex = 82
        Me.PnlSrch.Visible = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Al-Jazeera", 9.0!)
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.Location = New System.Drawing.Point(400, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(435, 17)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "أستطيع البحث باستخدام الرقم الأصلى للعقار سواء اسم العقار أو رقم العقار‌"
        '
        'SerchTx
        '
        Me.SerchTx.Font = New System.Drawing.Font("Al-Jazeera", 12.0!)
        Me.SerchTx.Location = New System.Drawing.Point(10, 5)
        Me.SerchTx.Name = "SerchTx"
        Me.SerchTx.Size = New System.Drawing.Size(364, 30)
        Me.SerchTx.TabIndex = 14
        '
        'DGV2
        '
        Me.DGV2.AllowUserToAddRows = False
        Me.DGV2.AllowUserToDeleteRows = False
        Me.DGV2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DGV2.AutoGenerateColumns = False
        Me.DGV2.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DGV2.BackgroundColor = System.Drawing.Color.White
        Me.DGV2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DGV2.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DGV2.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Olive
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Al-Jazeera", 10.0!)
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DGV2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID_2, Me.No_DGV, Me.Mozf, Me.AqarNo, Me.AqarNamA, Me.Malk, Me.Amel, Me.Adrss, Me.Mob1, Me.Mob2})
        Me.DGV2.DataSource = Me.MydanyBindingSource
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Al-Jazeera", 10.0!)
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV2.DefaultCellStyle = DataGridViewCellStyle6
        Me.DGV2.EnableHeadersVisualStyles = False
        Me.DGV2.GridColor = System.Drawing.Color.Gainsboro
        Me.DGV2.Location = New System.Drawing.Point(0, 38)
        Me.DGV2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.DGV2.MultiSelect = False
        Me.DGV2.Name = "DGV2"
        Me.DGV2.ReadOnly = True
        Me.DGV2.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Al-Jazeera", 10.0!)
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.HotTrack
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV2.RowHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DGV2.RowHeadersVisible = False
        Me.DGV2.RowHeadersWidth = 25
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Al-Jazeera", 10.0!)
        Me.DGV2.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DGV2.RowTemplate.Height = 28
        Me.DGV2.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV2.Size = New System.Drawing.Size(849, 453)
        Me.DGV2.TabIndex = 13
        '
        'ID_2
        '
        Me.ID_2.DataPropertyName = "ID"
        Me.ID_2.HeaderText = "ID"
        Me.ID_2.MinimumWidth = 2
        Me.ID_2.Name = "ID_2"
        Me.ID_2.ReadOnly = True
        Me.ID_2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ID_2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ID_2.Width = 2
        '
        'No_DGV
        '
        Me.No_DGV.DataPropertyName = "N_o"
        Me.No_DGV.HeaderText = "التسلسل"
        Me.No_DGV.Name = "No_DGV"
        Me.No_DGV.ReadOnly = True
        Me.No_DGV.Width = 60
        '
        'Mozf
        '
        Me.Mozf.DataPropertyName = "Mozf"
        Me.Mozf.HeaderText = "الموظف"
        Me.Mozf.Name = "Mozf"
        Me.Mozf.ReadOnly = True
        Me.Mozf.Width = 160
        '
        'AqarNo
        '
        Me.AqarNo.DataPropertyName = "AqarNo"
        Me.AqarNo.HeaderText = "رقم العقار"
        Me.AqarNo.Name = "AqarNo"
        Me.AqarNo.ReadOnly = True
        Me.AqarNo.Width = 60
        '
        'AqarNamA
        '
        Me.AqarNamA.DataPropertyName = "AqarNamA"
        Me.AqarNamA.HeaderText = "اسم العقار"
        Me.AqarNamA.Name = "AqarNamA"
        Me.AqarNamA.ReadOnly = True
        Me.AqarNamA.Width = 160
        '
        'Malk
        '
        Me.Malk.DataPropertyName = "Malk"
        Me.Malk.HeaderText = "المالك"
        Me.Malk.Name = "Malk"
        Me.Malk.ReadOnly = True
        Me.Malk.Width = 160
        '
        'Amel
        '
        Me.Amel.DataPropertyName = "Amel"
        Me.Amel.HeaderText = "الساكن"
        Me.Amel.Name = "Amel"
        Me.Amel.ReadOnly = True
        Me.Amel.Width = 160
        '
        'Adrss
        '
        Me.Adrss.DataPropertyName = "Adrss"
        Me.Adrss.HeaderText = "العنوان"
        Me.Adrss.Name = "Adrss"
        Me.Adrss.ReadOnly = True
        '
        'Mob1
        '
        Me.Mob1.DataPropertyName = "Mob1"
        Me.Mob1.HeaderText = "هاتف 1"
        Me.Mob1.Name = "Mob1"
        Me.Mob1.ReadOnly = True
        '
        'Mob2
        '
        Me.Mob2.DataPropertyName = "Mob2"
        Me.Mob2.HeaderText = "هاتف 2"
        Me.Mob2.Name = "Mob2"
        Me.Mob2.ReadOnly = True
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ContextMenuStrip3.Font = New System.Drawing.Font("Al-Jazeera", 10.0!)
        Me.ContextMenuStrip3.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BViw})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContextMenuStrip3.ShowImageMargin = False
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(82, 28)
        '
        'BViw
        '
        Me.BViw.BackColor = System.Drawing.Color.Silver
        Me.BViw.ForeColor = System.Drawing.Color.White
        Me.BViw.Name = "BViw"
        Me.BViw.Size = New System.Drawing.Size(81, 24)
        Me.BViw.Text = "عرض"
        '
        'MountTx
        '
        Me.MountTx.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.MountTx.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.MountTx.BackColor = System.Drawing.Color.White
        Me.MountTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MydanyBindingSource, "Mount", True))
        Me.MountTx.Location = New System.Drawing.Point(12, 126)
        Me.MountTx.Name = "MountTx"
        Me.MountTx.Size = New System.Drawing.Size(161, 26)
        Me.MountTx.TabIndex = 23
        Me.MountTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Mydany
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(849, 561)
        Me.Controls.Add(Me.PnlSrch)
        Me.Controls.Add(Me.PnlHom)
        Me.Controls.Add(Me.Tnql)
        Me.Controls.Add(Me.Tol_Btn)
        Me.Font = New System.Drawing.Font("Al-Jazeera", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Mydany"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "+ خدمات الجمهور"
        CType(Me.Tol_Btn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tol_Btn.ResumeLayout(False)
        Me.Tol_Btn.PerformLayout()
        CType(Me.MydanyDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MydanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.PanelEdt.ResumeLayout(False)
        Me.PanelEdt.PerformLayout()
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.TableLayoutPanel14.PerformLayout()
        CType(Me.MydanyDDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tnql.ResumeLayout(False)
        Me.Tnql.PerformLayout()
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.PnlHom.ResumeLayout(False)
        Me.PnlSrch.ResumeLayout(False)
        Me.PnlSrch.PerformLayout()
        CType(Me.DGV2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
