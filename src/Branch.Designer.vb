<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Branch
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
        Dim SkillLabel As System.Windows.Forms.Label
        Dim CompanyTypeLabel As System.Windows.Forms.Label
        Dim MobileLabel As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim AdressLabel As System.Windows.Forms.Label
        Dim NameFLabel As System.Windows.Forms.Label
        Dim Name_EnglLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Branch))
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
        Me.BExt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tnql = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.FormBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.AqareDS = New ZenmeRix.ZenmeRixDataSet()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Add_New = New System.Windows.Forms.ToolStripLabel()
        Me.MovFrst = New System.Windows.Forms.ToolStripButton()
        Me.Movprv = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.MovNxt = New System.Windows.Forms.ToolStripButton()
        Me.MovLast = New System.Windows.Forms.ToolStripButton()
        Me.NamARTX = New System.Windows.Forms.TextBox()
        Me.PersonATX = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DatTx = New System.Windows.Forms.TextBox()
        Me.DatDP = New System.Windows.Forms.DateTimePicker()
        Me.BrnchNoTx = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.FaxTx = New System.Windows.Forms.TextBox()
        Me.PhoneTx = New System.Windows.Forms.TextBox()
        Me.AdressATx = New System.Windows.Forms.TextBox()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.FormTA = New System.Data.OleDb.OleDbDataAdapter()
        Me.IDTx = New System.Windows.Forms.TextBox()
        SkillLabel = New System.Windows.Forms.Label()
        CompanyTypeLabel = New System.Windows.Forms.Label()
        MobileLabel = New System.Windows.Forms.Label()
        FaxLabel = New System.Windows.Forms.Label()
        AdressLabel = New System.Windows.Forms.Label()
        NameFLabel = New System.Windows.Forms.Label()
        Name_EnglLabel = New System.Windows.Forms.Label()
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TolBtn.SuspendLayout()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tnql.SuspendLayout()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AqareDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'SkillLabel
        '
        SkillLabel.AutoSize = True
        SkillLabel.Location = New System.Drawing.Point(458, 46)
        SkillLabel.Name = "SkillLabel"
        SkillLabel.Size = New System.Drawing.Size(71, 19)
        SkillLabel.TabIndex = 122
        SkillLabel.Text = "التخصص"
        '
        'CompanyTypeLabel
        '
        CompanyTypeLabel.AutoSize = True
        CompanyTypeLabel.Location = New System.Drawing.Point(458, 17)
        CompanyTypeLabel.Name = "CompanyTypeLabel"
        CompanyTypeLabel.Size = New System.Drawing.Size(69, 19)
        CompanyTypeLabel.TabIndex = 148
        CompanyTypeLabel.Text = "رقم الفرع"
        '
        'MobileLabel
        '
        MobileLabel.AutoSize = True
        MobileLabel.Location = New System.Drawing.Point(457, 77)
        MobileLabel.Name = "MobileLabel"
        MobileLabel.Size = New System.Drawing.Size(113, 19)
        MobileLabel.TabIndex = 126
        MobileLabel.Text = "ت/تاريخ التعيين"
        '
        'FaxLabel
        '
        FaxLabel.AutoSize = True
        FaxLabel.Location = New System.Drawing.Point(509, 52)
        FaxLabel.Name = "FaxLabel"
        FaxLabel.Size = New System.Drawing.Size(55, 19)
        FaxLabel.TabIndex = 109
        FaxLabel.Text = "الفاكس"
        '
        'AdressLabel
        '
        AdressLabel.AutoSize = True
        AdressLabel.Location = New System.Drawing.Point(175, 18)
        AdressLabel.Name = "AdressLabel"
        AdressLabel.Size = New System.Drawing.Size(58, 19)
        AdressLabel.TabIndex = 113
        AdressLabel.Text = "العنوان"
        '
        'NameFLabel
        '
        NameFLabel.AutoSize = True
        NameFLabel.Location = New System.Drawing.Point(509, 18)
        NameFLabel.Name = "NameFLabel"
        NameFLabel.Size = New System.Drawing.Size(58, 19)
        NameFLabel.TabIndex = 112
        NameFLabel.Text = "الهاتف"
        '
        'Name_EnglLabel
        '
        Name_EnglLabel.AutoSize = True
        Name_EnglLabel.Location = New System.Drawing.Point(153, 16)
        Name_EnglLabel.Name = "Name_EnglLabel"
        Name_EnglLabel.Size = New System.Drawing.Size(97, 19)
        Name_EnglLabel.TabIndex = 150
        Name_EnglLabel.Text = "اسم رئيس الفرع"
        '
        'TolBtn
        '
        Me.TolBtn.AddNewItem = Nothing
        Me.TolBtn.AutoSize = False
        Me.TolBtn.BackColor = System.Drawing.SystemColors.Control
        Me.TolBtn.CountItem = Nothing
        Me.TolBtn.DeleteItem = Nothing
        Me.TolBtn.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TolBtn.Font = New System.Drawing.Font("Arabic Typesetting", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TolBtn.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TolBtn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BNew, Me.ToolStripSeparator1, Me.BSav, Me.ToolStripSeparator2, Me.BEdt, Me.ToolStripSeparator3, Me.BDelt, Me.ToolStripSeparator4, Me.BFind, Me.BExt, Me.ToolStripSeparator6})
        Me.TolBtn.Location = New System.Drawing.Point(0, 309)
        Me.TolBtn.MoveFirstItem = Nothing
        Me.TolBtn.MoveLastItem = Nothing
        Me.TolBtn.MoveNextItem = Nothing
        Me.TolBtn.MovePreviousItem = Nothing
        Me.TolBtn.Name = "TolBtn"
        Me.TolBtn.PositionItem = Nothing
        Me.TolBtn.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.TolBtn.Size = New System.Drawing.Size(599, 51)
        Me.TolBtn.TabIndex = 23
        Me.TolBtn.TabStop = True
        Me.TolBtn.Text = "BindingNavigator1"
        '
        'BNew
        '
        Me.BNew.Enabled = False
        Me.BNew.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BNew.Image = My.Resources.Resources.Add
        Me.BNew.Name = "BNew"
        Me.BNew.RightToLeftAutoMirrorImage = True
        Me.BNew.Size = New System.Drawing.Size(84, 48)
        Me.BNew.Text = "مستند جديد"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 51)
        '
        'BSav
        '
        Me.BSav.Enabled = False
        Me.BSav.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BSav.Image = My.Resources.Resources.Save
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(82, 48)
        Me.BSav.Text = "تنفيذ الأمر"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 51)
        '
        'BEdt
        '
        Me.BEdt.Enabled = False
        Me.BEdt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BEdt.Image = My.Resources.Resources.Notes
        Me.BEdt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(91, 48)
        Me.BEdt.Text = "تعديل المستند"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 51)
        '
        'BDelt
        '
        Me.BDelt.Enabled = False
        Me.BDelt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BDelt.Image = My.Resources.Resources.Delt
        Me.BDelt.Name = "BDelt"
        Me.BDelt.RightToLeftAutoMirrorImage = True
        Me.BDelt.Size = New System.Drawing.Size(85, 48)
        Me.BDelt.Text = "حذف المستند"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 51)
        '
        'BFind
        '
        Me.BFind.Enabled = False
        Me.BFind.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BFind.Image = My.Resources.Resources.Find
        Me.BFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BFind.Name = "BFind"
        Me.BFind.Size = New System.Drawing.Size(78, 48)
        Me.BFind.Text = "البحث عن"
        '
        'BExt
        '
        Me.BExt.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BExt.Image = My.Resources.Resources.Exit_1
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(93, 48)
        Me.BExt.Text = "إغلاق المستند"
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
        Me.Tnql.BackColor = System.Drawing.SystemColors.Control
        Me.Tnql.BindingSource = Me.FormBS
        Me.Tnql.CountItem = Me.ToolStripLabel1
        Me.Tnql.CountItemFormat = "{0}"
        Me.Tnql.DeleteItem = Nothing
        Me.Tnql.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tnql.Enabled = False
        Me.Tnql.Font = New System.Drawing.Font("Arabic Typesetting", 10.0!)
        Me.Tnql.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tnql.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Add_New, Me.MovFrst, Me.Movprv, Me.ToolStripSeparator7, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator8, Me.MovNxt, Me.MovLast})
        Me.Tnql.Location = New System.Drawing.Point(0, 360)
        Me.Tnql.MoveFirstItem = Me.MovFrst
        Me.Tnql.MoveLastItem = Me.MovLast
        Me.Tnql.MoveNextItem = Me.MovNxt
        Me.Tnql.MovePreviousItem = Me.Movprv
        Me.Tnql.Name = "Tnql"
        Me.Tnql.PositionItem = Me.ToolStripTextBox1
        Me.Tnql.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tnql.Size = New System.Drawing.Size(599, 25)
        Me.Tnql.TabIndex = 79
        Me.Tnql.Text = "BindingNavigator1"
        '
        'FormBS
        '
        Me.FormBS.AllowNew = True
        Me.FormBS.DataMember = "Branch"
        Me.FormBS.DataSource = Me.AqareDS
        Me.FormBS.Sort = "Brnch_No ASC"
        '
        'AqareDS
        '
        Me.AqareDS.DataSetName = "ZenmeRixDataSet"
        Me.AqareDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripLabel1.Text = "0"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripLabel1.ToolTipText = "Count of Records"
        '
        'Add_New
        '
        Me.Add_New.AutoSize = False
        Me.Add_New.Enabled = False
        Me.Add_New.Font = New System.Drawing.Font("Arabic Typesetting", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Add_New.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Add_New.Name = "Add_New"
        Me.Add_New.Size = New System.Drawing.Size(100, 22)
        '
        'MovFrst
        '
        Me.MovFrst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovFrst.Image = My.Resources.Resources.MoveFirst
        Me.MovFrst.Name = "MovFrst"
        Me.MovFrst.RightToLeftAutoMirrorImage = True
        Me.MovFrst.Size = New System.Drawing.Size(23, 22)
        Me.MovFrst.Text = "Move first"
        '
        'Movprv
        '
        Me.Movprv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Movprv.Image = My.Resources.Resources.MovePrevious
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
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Arabic Typesetting", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox1.ForeColor = System.Drawing.SystemColors.ControlText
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
        Me.MovNxt.Image = My.Resources.Resources.P
        Me.MovNxt.Name = "MovNxt"
        Me.MovNxt.RightToLeftAutoMirrorImage = True
        Me.MovNxt.Size = New System.Drawing.Size(23, 22)
        Me.MovNxt.Text = "Move next"
        '
        'MovLast
        '
        Me.MovLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovLast.Image = My.Resources.Resources.MoveLast
        Me.MovLast.Name = "MovLast"
        Me.MovLast.RightToLeftAutoMirrorImage = True
        Me.MovLast.Size = New System.Drawing.Size(23, 22)
        Me.MovLast.Text = "Move last"
        '
        'NamARTX
        '
        Me.NamARTX.BackColor = System.Drawing.Color.White
        Me.NamARTX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Brnch_BosNam", True))
        Me.NamARTX.Location = New System.Drawing.Point(3, 44)
        Me.NamARTX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NamARTX.Name = "NamARTX"
        Me.NamARTX.ReadOnly = True
        Me.NamARTX.Size = New System.Drawing.Size(456, 26)
        Me.NamARTX.TabIndex = 2
        '
        'PersonATX
        '
        Me.PersonATX.BackColor = System.Drawing.Color.White
        Me.PersonATX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Emp_Nam", True))
        Me.PersonATX.Location = New System.Drawing.Point(3, 74)
        Me.PersonATX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PersonATX.Name = "PersonATX"
        Me.PersonATX.ReadOnly = True
        Me.PersonATX.Size = New System.Drawing.Size(456, 26)
        Me.PersonATX.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.DatTx)
        Me.Panel1.Controls.Add(Name_EnglLabel)
        Me.Panel1.Controls.Add(Me.DatDP)
        Me.Panel1.Controls.Add(Me.BrnchNoTx)
        Me.Panel1.Controls.Add(Me.PersonATX)
        Me.Panel1.Controls.Add(Me.NamARTX)
        Me.Panel1.Controls.Add(CompanyTypeLabel)
        Me.Panel1.Controls.Add(SkillLabel)
        Me.Panel1.Controls.Add(MobileLabel)
        Me.Panel1.Location = New System.Drawing.Point(12, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(573, 122)
        Me.Panel1.TabIndex = 136
        '
        'DatTx
        '
        Me.DatTx.BackColor = System.Drawing.Color.White
        Me.DatTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DatTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "DatTx", True))
        Me.DatTx.Location = New System.Drawing.Point(42, 16)
        Me.DatTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DatTx.Name = "DatTx"
        Me.DatTx.Size = New System.Drawing.Size(105, 19)
        Me.DatTx.TabIndex = 151
        Me.DatTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DatDP
        '
        Me.DatDP.CustomFormat = "yyyy/MM/dd"
        Me.DatDP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.FormBS, "Emp_Dat", True))
        Me.DatDP.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.DatDP.Enabled = False
        Me.DatDP.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatDP.Location = New System.Drawing.Point(6, 12)
        Me.DatDP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DatDP.Name = "DatDP"
        Me.DatDP.RightToLeftLayout = True
        Me.DatDP.Size = New System.Drawing.Size(143, 26)
        Me.DatDP.TabIndex = 149
        '
        'BrnchNoTx
        '
        Me.BrnchNoTx.BackColor = System.Drawing.Color.White
        Me.BrnchNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Brnch_No", True))
        Me.BrnchNoTx.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BrnchNoTx.ForeColor = System.Drawing.Color.Red
        Me.BrnchNoTx.Location = New System.Drawing.Point(306, 14)
        Me.BrnchNoTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BrnchNoTx.MaxLength = 10
        Me.BrnchNoTx.Multiline = True
        Me.BrnchNoTx.Name = "BrnchNoTx"
        Me.BrnchNoTx.Size = New System.Drawing.Size(154, 26)
        Me.BrnchNoTx.TabIndex = 1
        Me.BrnchNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.FaxTx)
        Me.Panel3.Controls.Add(AdressLabel)
        Me.Panel3.Controls.Add(Me.PhoneTx)
        Me.Panel3.Controls.Add(NameFLabel)
        Me.Panel3.Controls.Add(Me.AdressATx)
        Me.Panel3.Controls.Add(FaxLabel)
        Me.Panel3.Location = New System.Drawing.Point(14, 166)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(571, 122)
        Me.Panel3.TabIndex = 137
        '
        'FaxTx
        '
        Me.FaxTx.BackColor = System.Drawing.Color.White
        Me.FaxTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Brnch_Fax", True))
        Me.FaxTx.Location = New System.Drawing.Point(3, 15)
        Me.FaxTx.MaxLength = 15
        Me.FaxTx.Name = "FaxTx"
        Me.FaxTx.ReadOnly = True
        Me.FaxTx.Size = New System.Drawing.Size(171, 26)
        Me.FaxTx.TabIndex = 5
        '
        'PhoneTx
        '
        Me.PhoneTx.BackColor = System.Drawing.Color.White
        Me.PhoneTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Brnch_Phon", True))
        Me.PhoneTx.Location = New System.Drawing.Point(328, 15)
        Me.PhoneTx.MaxLength = 15
        Me.PhoneTx.Name = "PhoneTx"
        Me.PhoneTx.ReadOnly = True
        Me.PhoneTx.Size = New System.Drawing.Size(182, 26)
        Me.PhoneTx.TabIndex = 4
        '
        'AdressATx
        '
        Me.AdressATx.BackColor = System.Drawing.Color.White
        Me.AdressATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Brnch_Adres", True))
        Me.AdressATx.Location = New System.Drawing.Point(3, 48)
        Me.AdressATx.Multiline = True
        Me.AdressATx.Name = "AdressATx"
        Me.AdressATx.ReadOnly = True
        Me.AdressATx.Size = New System.Drawing.Size(506, 55)
        Me.AdressATx.TabIndex = 6
        '
        'FormTA
        '
        Me.FormTA.DeleteCommand = Me.OleDbDeleteCommand1
        Me.FormTA.InsertCommand = Me.OleDbInsertCommand1
        Me.FormTA.SelectCommand = Me.OleDbSelectCommand1
        Me.FormTA.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'IDTx
        '
        Me.IDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.IDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Branch_ID", True))
        Me.IDTx.Enabled = False
        Me.IDTx.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.IDTx.Location = New System.Drawing.Point(552, 50)
        Me.IDTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.IDTx.Name = "IDTx"
        Me.IDTx.ReadOnly = True
        Me.IDTx.Size = New System.Drawing.Size(11, 10)
        Me.IDTx.TabIndex = 92
        '
        'Branch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(599, 385)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.TolBtn)
        Me.Controls.Add(Me.Tnql)
        Me.Controls.Add(Me.IDTx)
        Me.Font = New System.Drawing.Font("Arabic Typesetting", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Branch"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "الفروع"
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TolBtn.ResumeLayout(False)
        Me.TolBtn.PerformLayout()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tnql.ResumeLayout(False)
        Me.Tnql.PerformLayout()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AqareDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TolBtn As System.Windows.Forms.BindingNavigator
    Friend WithEvents BNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BSav As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BEdt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BDelt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BFind As System.Windows.Forms.ToolStripButton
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
    Friend WithEvents FormBS As System.Windows.Forms.BindingSource
    Friend WithEvents AqareDS As ZenmeRix.ZenmeRixDataSet
    Friend WithEvents NamARTX As System.Windows.Forms.TextBox
    Friend WithEvents PersonATX As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents FormTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents BrnchNoTx As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents IDTx As System.Windows.Forms.TextBox
    Friend WithEvents AdressATx As System.Windows.Forms.TextBox
    Friend WithEvents FaxTx As System.Windows.Forms.TextBox
    Friend WithEvents PhoneTx As System.Windows.Forms.TextBox
    Friend WithEvents DatTx As System.Windows.Forms.TextBox
    Friend WithEvents DatDP As DateTimePicker
End Class
