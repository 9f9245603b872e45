<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mkhatat
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mkhatat))
        Me.Tol_Btn = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.FormBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.AqareDS = New ZenmeRixDataSet()
        Me.BNew = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BSav = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BEdt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BDelt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BFind = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.BImag = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.BPrnt = New System.Windows.Forms.ToolStripButton()
        Me.BExt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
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
        Me.CitiesBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.CountriesBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.IDTx = New System.Windows.Forms.TextBox()
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.FormTA = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.CountriesTA = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.CitiesTA = New System.Data.OleDb.OleDbDataAdapter()
        Me.BLoction1 = New System.Windows.Forms.Button()
        Me.BLoction = New System.Windows.Forms.Button()
        Me.LoctionTx = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.MesahTx = New System.Windows.Forms.TextBox()
        Me.GrbTolTx = New System.Windows.Forms.TextBox()
        Me.ShmalTolTx = New System.Windows.Forms.TextBox()
        Me.ShrqTolTx = New System.Windows.Forms.TextBox()
        Me.GnobTolTx = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.MkhtatNoTx = New System.Windows.Forms.TextBox()
        Me.NamArTx = New System.Windows.Forms.TextBox()
        Me.AdresATx = New System.Windows.Forms.TextBox()
        Me.CityCb = New System.Windows.Forms.ComboBox()
        Me.CountryCb = New System.Windows.Forms.ComboBox()
        Me.NotsTx = New System.Windows.Forms.TextBox()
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
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        CType(Me.Tol_Btn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tol_Btn.SuspendLayout()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AqareDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tnql.SuspendLayout()
        CType(Me.CitiesBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountriesBS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Label1.Location = New System.Drawing.Point(19, 4)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(141, 19)
        Label1.TabIndex = 95
        Label1.Text = "عــقـــد تـــأجيــر"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Label2.Location = New System.Drawing.Point(565, 4)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(62, 19)
        Label2.TabIndex = 94
        Label2.Text = "المــلاك"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(120, 147)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(100, 19)
        Label3.TabIndex = 50
        Label3.Text = "واتساب للتواصل"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(120, 12)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(86, 19)
        Label19.TabIndex = 42
        Label19.Text = "نسبة الشمال"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(120, 114)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(73, 19)
        Label9.TabIndex = 48
        Label9.Text = "نسبة البحرين"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(120, 46)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(82, 19)
        Label13.TabIndex = 44
        Label13.Text = "نسبة الجنوب"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(120, 80)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(81, 19)
        Label11.TabIndex = 46
        Label11.Text = "نسبة الشرق"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(161, 80)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(55, 19)
        Label14.TabIndex = 121
        Label14.Text = ")% البائع("
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(424, 16)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(87, 19)
        Label10.TabIndex = 60
        Label10.Text = "اســم المــوظف"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(427, 80)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(49, 19)
        Label8.TabIndex = 120
        Label8.Text = ")% لمكتب("
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(424, 50)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(89, 19)
        Label16.TabIndex = 62
        Label16.Text = "اســم الوســيـط"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(423, 114)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(55, 19)
        Label17.TabIndex = 54
        Label17.Text = "ملاحظات"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Label12.ForeColor = System.Drawing.Color.Blue
        Label12.Location = New System.Drawing.Point(18, 249)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(61, 19)
        Label12.TabIndex = 88
        Label12.Text = "تفاصيــل"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(27, 221)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(248, 19)
        Label6.TabIndex = 93
        Label6.Text = "الوصف القانوني (لا يعرف تلقائيا او يدويا)"
        '
        'Tol_Btn
        '
        Me.Tol_Btn.AddNewItem = Nothing
        Me.Tol_Btn.AutoSize = False
        Me.Tol_Btn.BackColor = System.Drawing.SystemColors.Info
        Me.Tol_Btn.BindingSource = Me.FormBS
        Me.Tol_Btn.CountItem = Nothing
        Me.Tol_Btn.DeleteItem = Nothing
        Me.Tol_Btn.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tol_Btn.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Tol_Btn.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tol_Btn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BNew, Me.ToolStripSeparator1, Me.BSav, Me.ToolStripSeparator2, Me.BEdt, Me.ToolStripSeparator3, Me.BDelt, Me.ToolStripSeparator4, Me.BFind, Me.ToolStripSeparator9, Me.BImag, Me.ToolStripSeparator5, Me.BPrnt, Me.BExt, Me.ToolStripSeparator6})
        Me.Tol_Btn.Location = New System.Drawing.Point(0, 388)
        Me.Tol_Btn.MoveFirstItem = Nothing
        Me.Tol_Btn.MoveLastItem = Nothing
        Me.Tol_Btn.MoveNextItem = Nothing
        Me.Tol_Btn.MovePreviousItem = Nothing
        Me.Tol_Btn.Name = "Tol_Btn"
        Me.Tol_Btn.PositionItem = Nothing
        Me.Tol_Btn.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tol_Btn.Size = New System.Drawing.Size(856, 51)
        Me.Tol_Btn.TabIndex = 38
        Me.Tol_Btn.TabStop = True
        Me.Tol_Btn.Text = "BindingNavigator1"
        '
        'FormBS
        '
        Me.FormBS.DataMember = "Mkhatat"
        Me.FormBS.DataSource = Me.AqareDS
        '
        'AqareDS
        '
        Me.AqareDS.DataSetName = "ZenmeRixDataSet"
        Me.AqareDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BNew
        '
        Me.BNew.Enabled = False
        Me.BNew.ForeColor = System.Drawing.Color.Black
        Me.BNew.Image = Global.ZenmeRix.My.Resources.Resource.NewDoc
        Me.BNew.Name = "BNew"
        Me.BNew.RightToLeftAutoMirrorImage = True
        Me.BNew.Size = New System.Drawing.Size(84, 48)
        Me.BNew.Text = "جديد(F2)"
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
        Me.BSav.Image = Global.ZenmeRix.My.Resources.Resource.mFileSave
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(82, 48)
        Me.BSav.Text = "حفظ(F5)"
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
        Me.BEdt.Image = Global.ZenmeRix.My.Resources.Resource.edit
        Me.BEdt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(91, 48)
        Me.BEdt.Text = "تعديل(F3)"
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
        Me.BDelt.Image = Global.ZenmeRix.My.Resources.Resource.Delt
        Me.BDelt.Name = "BDelt"
        Me.BDelt.RightToLeftAutoMirrorImage = True
        Me.BDelt.Size = New System.Drawing.Size(85, 48)
        Me.BDelt.Text = "حذف(F8)"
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
        Me.BFind.Image = Global.ZenmeRix.My.Resources.Resource.Find
        Me.BFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BFind.Name = "BFind"
        Me.BFind.Size = New System.Drawing.Size(78, 48)
        Me.BFind.Text = "بحث(F7)"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 51)
        '
        'BImag
        '
        Me.BImag.Enabled = False
        Me.BImag.ForeColor = System.Drawing.Color.Black
        Me.BImag.Image = Global.ZenmeRix.My.Resources.Resource.Images
        Me.BImag.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BImag.Name = "BImag"
        Me.BImag.Size = New System.Drawing.Size(113, 48)
        Me.BImag.Text = "الامرفقات(F9)"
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
        Me.BPrnt.Image = Global.ZenmeRix.My.Resources.Resource.Print_24x24
        Me.BPrnt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.Size = New System.Drawing.Size(101, 48)
        Me.BPrnt.Text = "طباعة(F11)"
        '
        'BExt
        '
        Me.BExt.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExt.ForeColor = System.Drawing.Color.Black
        Me.BExt.Image = Global.ZenmeRix.My.Resources.Resource.Exit
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(93, 48)
        Me.BExt.Text = "انها(Esc)"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 51)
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
        'Tnql
        '
        Me.Tnql.AddNewItem = Nothing
        Me.Tnql.BackColor = System.Drawing.SystemColors.Info
        Me.Tnql.BindingSource = Me.FormBS
        Me.Tnql.CountItem = Me.ToolStripLabel1
        Me.Tnql.CountItemFormat = "من {0}"
        Me.Tnql.DeleteItem = Nothing
        Me.Tnql.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tnql.Enabled = False
        Me.Tnql.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Tnql.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tnql.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Add_New, Me.MovFrst, Me.Movprv, Me.ToolStripSeparator7, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator8, Me.MovNxt, Me.MovLast, Me.ToolStripLabel2, Me.TSDViowRow, Me.ViowRowLbl})
        Me.Tnql.Location = New System.Drawing.Point(0, 439)
        Me.Tnql.MoveFirstItem = Me.MovFrst
        Me.Tnql.MoveLastItem = Me.MovLast
        Me.Tnql.MoveNextItem = Me.MovNxt
        Me.Tnql.MovePreviousItem = Me.Movprv
        Me.Tnql.Name = "Tnql"
        Me.Tnql.PositionItem = Me.ToolStripTextBox1
        Me.Tnql.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tnql.Size = New System.Drawing.Size(856, 25)
        Me.Tnql.TabIndex = 39
        Me.Tnql.Text = "BindingNavigator1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripLabel1.Text = "من {0}"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripLabel1.ToolTipText = "Total number of items"
        '
        'MovFrst
        '
        Me.MovFrst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovFrst.Image = Global.ZenmeRix.My.Resources.Resource.movefirst
        Me.MovFrst.Name = "MovFrst"
        Me.MovFrst.RightToLeftAutoMirrorImage = True
        Me.MovFrst.Size = New System.Drawing.Size(23, 22)
        Me.MovFrst.Text = "ذهاب الى اول سجل"
        '
        'Movprv
        '
        Me.Movprv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Movprv.Image = Global.ZenmeRix.My.Resources.Resource.moveprevious
        Me.Movprv.Name = "Movprv"
        Me.Movprv.RightToLeftAutoMirrorImage = True
        Me.Movprv.Size = New System.Drawing.Size(23, 22)
        Me.Movprv.Text = "ذهاب الى السجل السابق"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.Info
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(114, 25)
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
        Me.MovNxt.Image = Global.ZenmeRix.My.Resources.Resource.P
        Me.MovNxt.Name = "MovNxt"
        Me.MovNxt.RightToLeftAutoMirrorImage = True
        Me.MovNxt.Size = New System.Drawing.Size(23, 22)
        Me.MovNxt.Text = "ذهاب الى السجل التالي"
        '
        'MovLast
        '
        Me.MovLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovLast.Image = Global.ZenmeRix.My.Resources.Resource.movelast
        Me.MovLast.Name = "MovLast"
        Me.MovLast.RightToLeftAutoMirrorImage = True
        Me.MovLast.Size = New System.Drawing.Size(23, 22)
        Me.MovLast.Text = "ذهاب الى اخر سجل"
        '
        'CitiesBS
        '
        Me.CitiesBS.DataMember = "Cities"
        Me.CitiesBS.DataSource = Me.AqareDS
        '
        'CountriesBS
        '
        Me.CountriesBS.DataMember = "Countries"
        Me.CountriesBS.DataSource = Me.AqareDS
        '
        'IDTx
        '
        Me.IDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.IDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "ID", True))
        Me.IDTx.Font = New System.Drawing.Font("Arial", 6.0!)
        Me.IDTx.Location = New System.Drawing.Point(775, 22)
        Me.IDTx.Name = "IDTx"
        Me.IDTx.Size = New System.Drawing.Size(23, 10)
        Me.IDTx.TabIndex = 63
        '
        'FormTA
        '
        Me.FormTA.DeleteCommand = Me.OleDbDeleteCommand2
        Me.FormTA.InsertCommand = Me.OleDbInsertCommand2
        Me.FormTA.SelectCommand = Me.OleDbSelectCommand2
        Me.FormTA.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'CountriesTA
        '
        Me.CountriesTA.DeleteCommand = Me.OleDbDeleteCommand3
        Me.CountriesTA.InsertCommand = Me.OleDbInsertCommand4
        Me.CountriesTA.SelectCommand = Me.OleDbSelectCommand4
        Me.CountriesTA.UpdateCommand = Me.OleDbUpdateCommand4
        '
        'CitiesTA
        '
        Me.CitiesTA.DeleteCommand = Me.OleDbDeleteCommand4
        Me.CitiesTA.InsertCommand = Me.OleDbInsertCommand5
        Me.CitiesTA.SelectCommand = Me.OleDbSelectCommand5
        Me.CitiesTA.UpdateCommand = Me.OleDbUpdateCommand5
        '
        'BLoction1
        '
        Me.BLoction1.BackColor = System.Drawing.SystemColors.Info
        Me.BLoction1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BLoction1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.BLoction1.ForeColor = System.Drawing.Color.Black
        Me.BLoction1.Image = Global.ZenmeRix.My.Resources.Resource.Location
        Me.BLoction1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BLoction1.Location = New System.Drawing.Point(646, 215)
        Me.BLoction1.Name = "BLoction1"
        Me.BLoction1.Size = New System.Drawing.Size(197, 30)
        Me.BLoction1.TabIndex = 87
        Me.BLoction1.Text = "فتح موقع العـقار علي الخرائط"
        Me.BLoction1.UseVisualStyleBackColor = False
        '
        'BLoction
        '
        Me.BLoction.BackColor = System.Drawing.SystemColors.Info
        Me.BLoction.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BLoction.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BLoction.ForeColor = System.Drawing.Color.Black
        Me.BLoction.Image = Global.ZenmeRix.My.Resources.Resource.Tds
        Me.BLoction.Location = New System.Drawing.Point(612, 215)
        Me.BLoction.Name = "BLoction"
        Me.BLoction.Size = New System.Drawing.Size(30, 30)
        Me.BLoction.TabIndex = 86
        Me.BLoction.UseVisualStyleBackColor = False
        '
        'LoctionTx
        '
        Me.LoctionTx.BackColor = System.Drawing.Color.White
        Me.LoctionTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Bldd_LL2", True))
        Me.LoctionTx.Location = New System.Drawing.Point(277, 218)
        Me.LoctionTx.Name = "LoctionTx"
        Me.LoctionTx.ReadOnly = True
        Me.LoctionTx.Size = New System.Drawing.Size(329, 26)
        Me.LoctionTx.TabIndex = 85
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.MesahTx)
        Me.Panel2.Controls.Add(Me.GrbTolTx)
        Me.Panel2.Controls.Add(Me.ShmalTolTx)
        Me.Panel2.Controls.Add(Me.ShrqTolTx)
        Me.Panel2.Controls.Add(Me.GnobTolTx)
        Me.Panel2.Controls.Add(Label3)
        Me.Panel2.Controls.Add(Label19)
        Me.Panel2.Controls.Add(Label9)
        Me.Panel2.Controls.Add(Label13)
        Me.Panel2.Controls.Add(Label11)
        Me.Panel2.Location = New System.Drawing.Point(558, 15)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(284, 192)
        Me.Panel2.TabIndex = 92
        '
        'MesahTx
        '
        Me.MesahTx.BackColor = System.Drawing.Color.White
        Me.MesahTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Mkhatat_inc6h1Kod", True))
        Me.MesahTx.Location = New System.Drawing.Point(8, 147)
        Me.MesahTx.MaxLength = 12
        Me.MesahTx.Name = "MesahTx"
        Me.MesahTx.ReadOnly = True
        Me.MesahTx.Size = New System.Drawing.Size(108, 26)
        Me.MesahTx.TabIndex = 49
        Me.MesahTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GrbTolTx
        '
        Me.GrbTolTx.BackColor = System.Drawing.Color.White
        Me.GrbTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Mkhatat_Grb_vl", True))
        Me.GrbTolTx.Location = New System.Drawing.Point(8, 114)
        Me.GrbTolTx.MaxLength = 9
        Me.GrbTolTx.Name = "GrbTolTx"
        Me.GrbTolTx.ReadOnly = True
        Me.GrbTolTx.Size = New System.Drawing.Size(108, 26)
        Me.GrbTolTx.TabIndex = 48
        Me.GrbTolTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShmalTolTx
        '
        Me.ShmalTolTx.BackColor = System.Drawing.Color.White
        Me.ShmalTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Mkhatat_Shmal_vl", True))
        Me.ShmalTolTx.Location = New System.Drawing.Point(8, 12)
        Me.ShmalTolTx.MaxLength = 9
        Me.ShmalTolTx.Name = "ShmalTolTx"
        Me.ShmalTolTx.ReadOnly = True
        Me.ShmalTolTx.Size = New System.Drawing.Size(108, 26)
        Me.ShmalTolTx.TabIndex = 45
        Me.ShmalTolTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ShrqTolTx
        '
        Me.ShrqTolTx.BackColor = System.Drawing.Color.White
        Me.ShrqTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Mkhatat_Shrq_vl", True))
        Me.ShrqTolTx.Location = New System.Drawing.Point(8, 80)
        Me.ShrqTolTx.MaxLength = 9
        Me.ShrqTolTx.Name = "ShrqTolTx"
        Me.ShrqTolTx.ReadOnly = True
        Me.ShrqTolTx.Size = New System.Drawing.Size(108, 26)
        Me.ShrqTolTx.TabIndex = 47
        Me.ShrqTolTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GnobTolTx
        '
        Me.GnobTolTx.BackColor = System.Drawing.Color.White
        Me.GnobTolTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Mkhatat_Jnob_vl", True))
        Me.GnobTolTx.Location = New System.Drawing.Point(8, 46)
        Me.GnobTolTx.MaxLength = 9
        Me.GnobTolTx.Name = "GnobTolTx"
        Me.GnobTolTx.ReadOnly = True
        Me.GnobTolTx.Size = New System.Drawing.Size(108, 26)
        Me.GnobTolTx.TabIndex = 46
        Me.GnobTolTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.MkhtatNoTx)
        Me.Panel1.Controls.Add(Label14)
        Me.Panel1.Controls.Add(Me.NamArTx)
        Me.Panel1.Controls.Add(Me.AdresATx)
        Me.Panel1.Controls.Add(Me.CityCb)
        Me.Panel1.Controls.Add(Label10)
        Me.Panel1.Controls.Add(Label8)
        Me.Panel1.Controls.Add(Label16)
        Me.Panel1.Controls.Add(Me.CountryCb)
        Me.Panel1.Controls.Add(Label17)
        Me.Panel1.Location = New System.Drawing.Point(11, 15)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(539, 192)
        Me.Panel1.TabIndex = 91
        '
        'MkhtatNoTx
        '
        Me.MkhtatNoTx.BackColor = System.Drawing.Color.White
        Me.MkhtatNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Mkhatat_Kod", True))
        Me.MkhtatNoTx.Location = New System.Drawing.Point(16, 12)
        Me.MkhtatNoTx.MaxLength = 12
        Me.MkhtatNoTx.Name = "MkhtatNoTx"
        Me.MkhtatNoTx.ReadOnly = True
        Me.MkhtatNoTx.Size = New System.Drawing.Size(404, 26)
        Me.MkhtatNoTx.TabIndex = 40
        '
        'NamArTx
        '
        Me.NamArTx.BackColor = System.Drawing.Color.White
        Me.NamArTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "ownerName", True))
        Me.NamArTx.Location = New System.Drawing.Point(16, 46)
        Me.NamArTx.MaxLength = 60
        Me.NamArTx.Name = "NamArTx"
        Me.NamArTx.ReadOnly = True
        Me.NamArTx.Size = New System.Drawing.Size(404, 26)
        Me.NamArTx.TabIndex = 41
        '
        'AdresATx
        '
        Me.AdresATx.BackColor = System.Drawing.Color.White
        Me.AdresATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Mkhatat_Adresat", True))
        Me.AdresATx.Location = New System.Drawing.Point(16, 110)
        Me.AdresATx.MaxLength = 100
        Me.AdresATx.Multiline = True
        Me.AdresATx.Name = "AdresATx"
        Me.AdresATx.ReadOnly = True
        Me.AdresATx.Size = New System.Drawing.Size(404, 76)
        Me.AdresATx.TabIndex = 44
        '
        'CityCb
        '
        Me.CityCb.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.CityCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.FormBS, "localnam_b2", True))
        Me.CityCb.DataSource = Me.CitiesBS
        Me.CityCb.DisplayMember = "namC"
        Me.CityCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CityCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CityCb.FormattingEnabled = True
        Me.CityCb.Location = New System.Drawing.Point(16, 76)
        Me.CityCb.Name = "CityCb"
        Me.CityCb.Size = New System.Drawing.Size(139, 26)
        Me.CityCb.TabIndex = 43
        Me.CityCb.ValueMember = "ID"
        '
        'CountryCb
        '
        Me.CountryCb.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.CountryCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.FormBS, "localnam_c2", True))
        Me.CountryCb.DataSource = Me.CountriesBS
        Me.CountryCb.DisplayMember = "namC"
        Me.CountryCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CountryCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CountryCb.FormattingEnabled = True
        Me.CountryCb.Location = New System.Drawing.Point(249, 76)
        Me.CountryCb.Name = "CountryCb"
        Me.CountryCb.Size = New System.Drawing.Size(171, 26)
        Me.CountryCb.TabIndex = 42
        Me.CountryCb.ValueMember = "ID"
        '
        'NotsTx
        '
        Me.NotsTx.BackColor = System.Drawing.Color.White
        Me.NotsTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Mkhatat_nts", True))
        Me.NotsTx.Location = New System.Drawing.Point(11, 258)
        Me.NotsTx.MaxLength = 200000
        Me.NotsTx.Multiline = True
        Me.NotsTx.Name = "NotsTx"
        Me.NotsTx.ReadOnly = True
        Me.NotsTx.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotsTx.Size = New System.Drawing.Size(830, 115)
        Me.NotsTx.TabIndex = 90
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.ForeColor = System.Drawing.Color.Black
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(64, 22)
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
        Me.TSDViowRow.ToolTipText = "عدد السجلات"
        '
        'TSMAll
        '
        Me.TSMAll.Name = "TSMAll"
        Me.TSMAll.Size = New System.Drawing.Size(138, 22)
        Me.TSMAll.Text = "عرض الكل"
        '
        'TSM1000
        '
        Me.TSM1000.Name = "TSM1000"
        Me.TSM1000.Size = New System.Drawing.Size(138, 22)
        Me.TSM1000.Text = "1,000 سجلات"
        '
        'TSM500
        '
        Me.TSM500.Name = "TSM500"
        Me.TSM500.Size = New System.Drawing.Size(138, 22)
        Me.TSM500.Text = "500 سجلات"
        '
        'TSM100
        '
        Me.TSM100.Name = "TSM100"
        Me.TSM100.Size = New System.Drawing.Size(138, 22)
        Me.TSM100.Text = "100 سجلات"
        '
        'TSM50
        '
        Me.TSM50.Name = "TSM50"
        Me.TSM50.Size = New System.Drawing.Size(138, 22)
        Me.TSM50.Text = "50 سجلات"
        '
        'TSM25
        '
        Me.TSM25.Name = "TSM25"
        Me.TSM25.Size = New System.Drawing.Size(138, 22)
        Me.TSM25.Text = "25 سجلات"
        '
        'TSM10
        '
        Me.TSM10.Name = "TSM10"
        Me.TSM10.Size = New System.Drawing.Size(138, 22)
        Me.TSM10.Text = "10 سجلات"
        '
        'TSM5
        '
        Me.TSM5.Name = "TSM5"
        Me.TSM5.Size = New System.Drawing.Size(138, 22)
        Me.TSM5.Text = "5 سجلات"
        '
        'TSM1
        '
        Me.TSM1.Name = "TSM1"
        Me.TSM1.Size = New System.Drawing.Size(138, 22)
        Me.TSM1.Text = "سجل واحد"
        '
        'ViowRowLbl
        '
        Me.ViowRowLbl.ForeColor = System.Drawing.Color.Black
        Me.ViowRowLbl.Name = "ViowRowLbl"
        Me.ViowRowLbl.Size = New System.Drawing.Size(12, 22)
        Me.ViowRowLbl.Text = "0"
        '
        'Mkhatat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(856, 464)
        Me.Controls.Add(Me.BLoction1)
        Me.Controls.Add(Me.BLoction)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.LoctionTx)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Label12)
        Me.Controls.Add(Me.NotsTx)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.Tol_Btn)
        Me.Controls.Add(Me.Tnql)
        Me.Controls.Add(Me.IDTx)
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Mkhatat"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "عـقود التأجير"
        CType(Me.Tol_Btn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tol_Btn.ResumeLayout(False)
        Me.Tol_Btn.PerformLayout()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AqareDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tnql.ResumeLayout(False)
        Me.Tnql.PerformLayout()
        CType(Me.CitiesBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountriesBS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Tol_Btn As System.Windows.Forms.BindingNavigator
    Friend WithEvents BNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BSav As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BEdt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BDelt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BPrnt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BExt As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tnql As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Add_New As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MovFrst As System.Windows.Forms.ToolStripButton
    Friend WithEvents Movprv As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MovNxt As System.Windows.Forms.ToolStripButton
    Friend WithEvents MovLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents AqareDS As ZenmeRixDataSet
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents FormBS As System.Windows.Forms.BindingSource
    Friend WithEvents IDTx As System.Windows.Forms.TextBox
    Friend WithEvents CountriesBS As System.Windows.Forms.BindingSource
    Friend WithEvents CitiesBS As System.Windows.Forms.BindingSource
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents FormTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CountriesTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CitiesTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents BLoction1 As System.Windows.Forms.Button
    Friend WithEvents BLoction As System.Windows.Forms.Button
    Friend WithEvents LoctionTx As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents MesahTx As System.Windows.Forms.TextBox
    Friend WithEvents GrbTolTx As System.Windows.Forms.TextBox
    Friend WithEvents ShmalTolTx As System.Windows.Forms.TextBox
    Friend WithEvents ShrqTolTx As System.Windows.Forms.TextBox
    Friend WithEvents GnobTolTx As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MkhtatNoTx As System.Windows.Forms.TextBox
    Friend WithEvents NamArTx As System.Windows.Forms.TextBox
    Friend WithEvents AdresATx As System.Windows.Forms.TextBox
    Friend WithEvents CityCb As System.Windows.Forms.ComboBox
    Friend WithEvents CountryCb As System.Windows.Forms.ComboBox
    Friend WithEvents NotsTx As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BImag As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TSDViowRow As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents TSMAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM1000 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM500 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViowRowLbl As System.Windows.Forms.ToolStripLabel
End Class
