Partial Class ReqAqar
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim FrgName2Label As System.Windows.Forms.Label
        Dim NatnoLabel As System.Windows.Forms.Label
        Dim NatnameLabel As System.Windows.Forms.Label
        Dim esuLabel As System.Windows.Forms.Label
        Dim TyautosaveLabel As System.Windows.Forms.Label
        Dim FrgName1Label As System.Windows.Forms.Label
        Dim SecnumeroLabel As System.Windows.Forms.Label
        Dim FrgName3Label As System.Windows.Forms.Label
        Dim DescLabel As System.Windows.Forms.Label
        Dim FrgLabel As System.Windows.Forms.Label
        Dim RomadLabel As System.Windows.Forms.Label
        Dim EgarpricLabel As System.Windows.Forms.Label
        Dim AqargehrdLabel As System.Windows.Forms.Label
        Dim AqarstatesLabel As System.Windows.Forms.Label
        Dim AqartypeLabel As System.Windows.Forms.Label
        Dim WaghhLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReqAqar))
        Me.TolBtn = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BNew = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BSav = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BEdt = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.BDelt = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.BFind = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.BPrnt = New System.Windows.Forms.ToolStripButton
        Me.BExt = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.Tnql = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ReqAqarInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenmeRixDataSet = New ZenmeRix.ZenmeRixDataSet
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.Add_New = New System.Windows.Forms.ToolStripLabel
        Me.MovFrst = New System.Windows.Forms.ToolStripButton
        Me.Movprv = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.MovNxt = New System.Windows.Forms.ToolStripButton
        Me.MovLast = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.TSDViowRow = New System.Windows.Forms.ToolStripDropDownButton
        Me.TSMAll = New System.Windows.Forms.ToolStripMenuItem
        Me.TSM1000 = New System.Windows.Forms.ToolStripMenuItem
        Me.TSM500 = New System.Windows.Forms.ToolStripMenuItem
        Me.TSM100 = New System.Windows.Forms.ToolStripMenuItem
        Me.TSM50 = New System.Windows.Forms.ToolStripMenuItem
        Me.TSM25 = New System.Windows.Forms.ToolStripMenuItem
        Me.TSM10 = New System.Windows.Forms.ToolStripMenuItem
        Me.TSM5 = New System.Windows.Forms.ToolStripMenuItem
        Me.TSM1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ViowRowLbl = New System.Windows.Forms.ToolStripLabel
        Me.IDTx = New System.Windows.Forms.TextBox
        Me.ReqAqarInfoTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReqAqarInfoTable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SqlSelectCommand5 = New System.Data.OleDb.OleDbCommand
        Me.SqlInsertCommand5 = New System.Data.OleDb.OleDbCommand
        Me.SqlUpdateCommand5 = New System.Data.OleDb.OleDbCommand
        Me.SqlDeleteCommand5 = New System.Data.OleDb.OleDbCommand
        Me.SqlDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter
        Me.SqlSelectCommand6 = New System.Data.OleDb.OleDbCommand
        Me.SqlInsertCommand6 = New System.Data.OleDb.OleDbCommand
        Me.SqlUpdateCommand6 = New System.Data.OleDb.OleDbCommand
        Me.SqlDeleteCommand6 = New System.Data.OleDb.OleDbCommand
        Me.AqarInfoDataAdapter = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.ZenmeRixDataAdapter = New System.Data.OleDb.OleDbDataAdapter
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.DatTx = New System.Windows.Forms.TextBox
        Me.OrderNoTx = New System.Windows.Forms.TextBox
        Me.DatDP = New System.Windows.Forms.DateTimePicker
        Me.AqarGhrdTx = New System.Windows.Forms.TextBox
        Me.EgarPricTx = New System.Windows.Forms.TextBox
        Me.AqarStatCB = New System.Windows.Forms.ComboBox
        Me.WaghhCB = New System.Windows.Forms.ComboBox
        Me.MesahTx = New System.Windows.Forms.TextBox
        Me.RomAddTx = New System.Windows.Forms.NumericUpDown
        Me.AqarTypCb = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.NationCb = New System.Windows.Forms.ComboBox
        Me.NationTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButDiale1 = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.CityCb = New System.Windows.Forms.ComboBox
        Me.CountryCb = New System.Windows.Forms.ComboBox
        Me.MobilTx = New System.Windows.Forms.TextBox
        Me.WsfTx = New System.Windows.Forms.TextBox
        Me.EmilTx = New System.Windows.Forms.TextBox
        Me.NamArTx = New System.Windows.Forms.TextBox
        Me.TypTx = New System.Windows.Forms.TextBox
        Me.Teltx1 = New System.Windows.Forms.TextBox
        Me.Teltx0 = New System.Windows.Forms.TextBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.TypSerch = New System.Windows.Forms.CheckBox
        Me.SerchTx = New System.Windows.Forms.TextBox
        Me.TypFld = New System.Windows.Forms.ComboBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.FRec = New System.Windows.Forms.Label
        FrgName2Label = New System.Windows.Forms.Label
        NatnoLabel = New System.Windows.Forms.Label
        NatnameLabel = New System.Windows.Forms.Label
        esuLabel = New System.Windows.Forms.Label
        TyautosaveLabel = New System.Windows.Forms.Label
        FrgName1Label = New System.Windows.Forms.Label
        SecnumeroLabel = New System.Windows.Forms.Label
        FrgName3Label = New System.Windows.Forms.Label
        DescLabel = New System.Windows.Forms.Label
        FrgLabel = New System.Windows.Forms.Label
        RomadLabel = New System.Windows.Forms.Label
        EgarpricLabel = New System.Windows.Forms.Label
        AqargehrdLabel = New System.Windows.Forms.Label
        AqarstatesLabel = New System.Windows.Forms.Label
        AqartypeLabel = New System.Windows.Forms.Label
        WaghhLabel = New System.Windows.Forms.Label
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TolBtn.SuspendLayout()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tnql.SuspendLayout()
        CType(Me.ReqAqarInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReqAqarInfoTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReqAqarInfoTable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.RomAddTx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NationTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FrgName2Label
        '
        FrgName2Label.AutoSize = True
        FrgName2Label.Location = New System.Drawing.Point(689, 123)
        FrgName2Label.Name = "FrgName2Label"
        FrgName2Label.Size = New System.Drawing.Size(50, 19)
        FrgName2Label.TabIndex = 103
        FrgName2Label.Text = "الاسم 2"
        '
        'NatnoLabel
        '
        NatnoLabel.AutoSize = True
        NatnoLabel.Location = New System.Drawing.Point(440, 123)
        NatnoLabel.Name = "NatnoLabel"
        NatnoLabel.Size = New System.Drawing.Size(54, 19)
        NatnoLabel.TabIndex = 85
        NatnoLabel.Text = "الجنسيه"
        '
        'NatnameLabel
        '
        NatnameLabel.AutoSize = True
        NatnameLabel.Location = New System.Drawing.Point(715, 314)
        NatnameLabel.Name = "NatnameLabel"
        NatnameLabel.Size = New System.Drawing.Size(58, 19)
        NatnameLabel.TabIndex = 121
        NatnameLabel.Text = "الجنسيه"
        '
        'esuLabel
        '
        esuLabel.AutoSize = True
        esuLabel.Location = New System.Drawing.Point(689, 87)
        esuLabel.Name = "esuLabel"
        esuLabel.Size = New System.Drawing.Size(93, 19)
        esuLabel.TabIndex = 83
        esuLabel.Text = "اسم صاحب الطلب"
        '
        'TyautosaveLabel
        '
        TyautosaveLabel.AutoSize = True
        TyautosaveLabel.Location = New System.Drawing.Point(189, 88)
        TyautosaveLabel.Name = "TyautosaveLabel"
        TyautosaveLabel.Size = New System.Drawing.Size(59, 19)
        TyautosaveLabel.TabIndex = 94
        TyautosaveLabel.Text = "نوع المستند"
        '
        'FrgName1Label
        '
        FrgName1Label.AutoSize = True
        FrgName1Label.Location = New System.Drawing.Point(715, 209)
        FrgName1Label.Name = "FrgName1Label"
        FrgName1Label.Size = New System.Drawing.Size(49, 19)
        FrgName1Label.TabIndex = 116
        FrgName1Label.Text = "الاسم 1"
        '
        'SecnumeroLabel
        '
        SecnumeroLabel.AutoSize = True
        SecnumeroLabel.Location = New System.Drawing.Point(715, 244)
        SecnumeroLabel.Name = "SecnumeroLabel"
        SecnumeroLabel.Size = New System.Drawing.Size(55, 19)
        SecnumeroLabel.TabIndex = 117
        SecnumeroLabel.Text = "رقم الهويه"
        '
        'FrgName3Label
        '
        FrgName3Label.AutoSize = True
        FrgName3Label.Location = New System.Drawing.Point(713, 11)
        FrgName3Label.Name = "FrgName3Label"
        FrgName3Label.Size = New System.Drawing.Size(75, 19)
        FrgName3Label.TabIndex = 130
        FrgName3Label.Text = "اسم العميل"
        '
        'DescLabel
        '
        DescLabel.AutoSize = True
        DescLabel.Location = New System.Drawing.Point(345, 281)
        DescLabel.Name = "DescLabel"
        DescLabel.Size = New System.Drawing.Size(130, 19)
        DescLabel.TabIndex = 136
        DescLabel.Text = "وصف الموقع الجغرافي"
        '
        'FrgLabel
        '
        FrgLabel.AutoSize = True
        FrgLabel.Location = New System.Drawing.Point(129, 280)
        FrgLabel.Name = "FrgLabel"
        FrgLabel.Size = New System.Drawing.Size(118, 19)
        FrgLabel.TabIndex = 140
        FrgLabel.Text = "رقم المخطط الهندسي"
        '
        'RomadLabel
        '
        RomadLabel.AutoSize = True
        RomadLabel.Location = New System.Drawing.Point(477, 241)
        RomadLabel.Name = "RomadLabel"
        RomadLabel.Size = New System.Drawing.Size(60, 19)
        RomadLabel.TabIndex = 142
        RomadLabel.Text = "رقم الدور"
        '
        'EgarpricLabel
        '
        EgarpricLabel.AutoSize = True
        EgarpricLabel.Location = New System.Drawing.Point(176, 209)
        EgarpricLabel.Name = "EgarpricLabel"
        EgarpricLabel.Size = New System.Drawing.Size(74, 19)
        EgarpricLabel.TabIndex = 146
        EgarpricLabel.Text = "قيمة الايجار"
        '
        'AqargehrdLabel
        '
        AqargehrdLabel.AutoSize = True
        AqargehrdLabel.Location = New System.Drawing.Point(654, 280)
        AqargehrdLabel.Name = "AqargehrdLabel"
        AqargehrdLabel.Size = New System.Drawing.Size(101, 19)
        AqargehrdLabel.TabIndex = 148
        AqargehrdLabel.Text = "هل يوجد حدرة؟"
        '
        'AqarstatesLabel
        '
        AqarstatesLabel.AutoSize = True
        AqarstatesLabel.Location = New System.Drawing.Point(170, 244)
        AqarstatesLabel.Name = "AqarstatesLabel"
        AqarstatesLabel.Size = New System.Drawing.Size(142, 19)
        AqarstatesLabel.TabIndex = 150
        AqarstatesLabel.Text = "الوضع القانوني للعقار"
        '
        'AqartypeLabel
        '
        AqartypeLabel.AutoSize = True
        AqartypeLabel.Location = New System.Drawing.Point(695, 14)
        AqartypeLabel.Name = "AqartypeLabel"
        AqartypeLabel.Size = New System.Drawing.Size(75, 19)
        AqartypeLabel.TabIndex = 153
        AqartypeLabel.Text = "نوع الخدمه"
        '
        'WaghhLabel
        '
        WaghhLabel.AutoSize = True
        WaghhLabel.Location = New System.Drawing.Point(162, 12)
        WaghhLabel.Name = "WaghhLabel"
        WaghhLabel.Size = New System.Drawing.Size(47, 19)
        WaghhLabel.TabIndex = 154
        WaghhLabel.Text = "الوجهه"
        '
        'TolBtn
        '
        Me.TolBtn.AddNewItem = Nothing
        Me.TolBtn.AutoSize = False
        Me.TolBtn.BackColor = NavBCol
        Me.TolBtn.CountItem = Nothing
        Me.TolBtn.DeleteItem = Nothing
        Me.TolBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TolBtn.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TolBtn.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TolBtn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BNew, Me.ToolStripSeparator1, Me.BSav, Me.ToolStripSeparator2, Me.BEdt, Me.ToolStripSeparator3, Me.BDelt, Me.ToolStripSeparator4, Me.BFind, Me.ToolStripSeparator5, Me.BPrnt, Me.BExt, Me.ToolStripSeparator6})
        Me.TolBtn.Location = New System.Drawing.Point(0, 469)
        Me.TolBtn.MoveFirstItem = Nothing
        Me.TolBtn.MoveLastItem = Nothing
        Me.TolBtn.MoveNextItem = Nothing
        Me.TolBtn.MovePreviousItem = Nothing
        Me.TolBtn.Name = "TolBtn"
        Me.TolBtn.PositionItem = Nothing
        Me.TolBtn.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.TolBtn.Size = New System.Drawing.Size(810, 51)
        Me.TolBtn.TabIndex = 23
        Me.TolBtn.TabStop = True
        Me.TolBtn.Text = "شريط ادوات التحكم"
        '
        'BNew
        '
        Me.BNew.Enabled = False
        Me.BNew.ForeColor = NavFCol
        Me.BNew.Image = CType(resources.GetObject("BNew.Image"), System.Drawing.Image)
        Me.BNew.Name = "BNew"
        Me.BNew.RightToLeftAutoMirrorImage = True
        Me.BNew.Size = New System.Drawing.Size(84, 48)
        Me.BNew.Text = "&اضافة جديد"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 51)
        '
        'BSav
        '
        Me.BSav.Enabled = False
        Me.BSav.ForeColor = NavFCol
        Me.BSav.Image = CType(resources.GetObject("BSav.Image"), System.Drawing.Image)
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(82, 48)
        Me.BSav.Text = "&حفظ القيد"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 51)
        '
        'BEdt
        '
        Me.BEdt.Enabled = False
        Me.BEdt.ForeColor = NavFCol
        Me.BEdt.Image = CType(resources.GetObject("BEdt.Image"), System.Drawing.Image)
        Me.BEdt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(91, 48)
        Me.BEdt.Text = "&تعديل القيد"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 51)
        '
        'BDelt
        '
        Me.BDelt.Enabled = False
        Me.BDelt.ForeColor = NavFCol
        Me.BDelt.Image = CType(resources.GetObject("BDelt.Image"), System.Drawing.Image)
        Me.BDelt.Name = "BDelt"
        Me.BDelt.RightToLeftAutoMirrorImage = True
        Me.BDelt.Size = New System.Drawing.Size(85, 48)
        Me.BDelt.Text = "&حذف القيد"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 51)
        '
        'BFind
        '
        Me.BFind.Enabled = False
        Me.BFind.ForeColor = NavFCol
        Me.BFind.Image = CType(resources.GetObject("BFind.Image"), System.Drawing.Image)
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
        Me.BPrnt.ForeColor = NavFCol
        Me.BPrnt.Image = CType(resources.GetObject("BPrnt.Image"), System.Drawing.Image)
        Me.BPrnt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.Size = New System.Drawing.Size(101, 48)
        Me.BPrnt.Text = "طباعة النموذج"
        '
        'BExt
        '
        Me.BExt.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExt.ForeColor = NavFCol
        Me.BExt.Image = CType(resources.GetObject("BExt.Image"), System.Drawing.Image)
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(93, 48)
        Me.BExt.Text = "&خــــروج"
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
        Me.Tnql.BackColor = NavBCol
        Me.Tnql.BindingSource = Me.ReqAqarInfoBindingSource
        Me.Tnql.CountItem = Me.ToolStripLabel1
        Me.Tnql.CountItemFormat = "مــن {0}"
        Me.Tnql.DeleteItem = Nothing
        Me.Tnql.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tnql.Enabled = False
        Me.Tnql.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Tnql.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tnql.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Add_New, Me.MovFrst, Me.Movprv, Me.ToolStripSeparator7, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator8, Me.MovNxt, Me.MovLast, Me.ToolStripLabel2, Me.TSDViowRow, Me.ViowRowLbl})
        Me.Tnql.Location = New System.Drawing.Point(0, 520)
        Me.Tnql.MoveFirstItem = Me.MovFrst
        Me.Tnql.MoveLastItem = Me.MovLast
        Me.Tnql.MoveNextItem = Me.MovNxt
        Me.Tnql.MovePreviousItem = Me.Movprv
        Me.Tnql.Name = "Tnql"
        Me.Tnql.PositionItem = Me.ToolStripTextBox1
        Me.Tnql.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tnql.Size = New System.Drawing.Size(810, 25)
        Me.Tnql.TabIndex = 79
        Me.Tnql.Text = "شريط ادوات التحكم"
        '
        'ReqAqarInfoBindingSource
        '
        Me.ReqAqarInfoBindingSource.DataMember = "ReqAqar"
        Me.ReqAqarInfoBindingSource.DataSource = Me.ZenmeRixDataSet
        '
        'ZenmeRixDataSet
        '
        Me.ZenmeRixDataSet.DataSetName = "ZenmeRixDataSet"
        Me.ZenmeRixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = NavFCol
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripLabel1.Text = "مــن"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripLabel1.ToolTipText = "اجمالي عدد السجلات"
        '
        'Add_New
        '
        Me.Add_New.AutoSize = False
        Me.Add_New.Enabled = False
        Me.Add_New.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Add_New.Name = "Add_New"
        Me.Add_New.Size = New System.Drawing.Size(100, 22)
        '
        'MovFrst
        '
        Me.MovFrst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovFrst.Image = CType(resources.GetObject("MovFrst.Image"), System.Drawing.Image)
        Me.MovFrst.Name = "MovFrst"
        Me.MovFrst.RightToLeftAutoMirrorImage = True
        Me.MovFrst.Size = New System.Drawing.Size(23, 22)
        Me.MovFrst.Text = "نقل لأول سجل"
        '
        'Movprv
        '
        Me.Movprv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Movprv.Image = CType(resources.GetObject("Movprv.Image"), System.Drawing.Image)
        Me.Movprv.Name = "Movprv"
        Me.Movprv.RightToLeftAutoMirrorImage = True
        Me.Movprv.Size = New System.Drawing.Size(23, 22)
        Me.Movprv.Text = "نقل لسجل سابق"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "ترقيم السجلات"
        Me.ToolStripTextBox1.BackColor = NavBCol
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox1.ForeColor = NavFCol
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(114, 25)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolStripTextBox1.ToolTipText = "اختار السجل"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'MovNxt
        '
        Me.MovNxt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovNxt.Image = CType(resources.GetObject("MovNxt.Image"), System.Drawing.Image)
        Me.MovNxt.Name = "MovNxt"
        Me.MovNxt.RightToLeftAutoMirrorImage = True
        Me.MovNxt.Size = New System.Drawing.Size(23, 22)
        Me.MovNxt.Text = "نقل لسجل تالي"
        '
        'MovLast
        '
        Me.MovLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovLast.Image = CType(resources.GetObject("MovLast.Image"), System.Drawing.Image)
        Me.MovLast.Name = "MovLast"
        Me.MovLast.RightToLeftAutoMirrorImage = True
        Me.MovLast.Size = New System.Drawing.Size(23, 22)
        Me.MovLast.Text = "نقل لأخر سجل"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.ForeColor = NavFCol
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(84, 22)
        Me.ToolStripLabel2.Text = "عدد السجلات/صفحه"
        '
        'TSDViowRow
        '
        Me.TSDViowRow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSDViowRow.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMAll, Me.TSM1000, Me.TSM500, Me.TSM100, Me.TSM50, Me.TSM25, Me.TSM10, Me.TSM5, Me.TSM1})
        Me.TSDViowRow.ForeColor = NavFCol
        Me.TSDViowRow.Image = CType(resources.GetObject("TSDViowRow.Image"), System.Drawing.Image)
        Me.TSDViowRow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSDViowRow.Name = "TSDViowRow"
        Me.TSDViowRow.Size = New System.Drawing.Size(99, 22)
        Me.TSDViowRow.Text = "عدد السجلات"
        Me.TSDViowRow.ToolTipText = "تحديد عدد السجلات التي سوف تظهر داخل الشاشة"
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
        Me.ViowRowLbl.ForeColor = NavFCol
        Me.ViowRowLbl.Name = "ViowRowLbl"
        Me.ViowRowLbl.Size = New System.Drawing.Size(16, 22)
        Me.ViowRowLbl.Text = "0"
        '
        'IDTx
        '
        Me.IDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.IDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReqAqarInfoBindingSource, "Id", True))
        Me.IDTx.Enabled = False
        Me.IDTx.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.IDTx.Location = New System.Drawing.Point(345, 53)
        Me.IDTx.Name = "IDTx"
        Me.IDTx.Size = New System.Drawing.Size(22, 10)
        Me.IDTx.TabIndex = 80
        '
        'ReqAqarInfoTableBindingSource
        '
        Me.ReqAqarInfoTableBindingSource.DataMember = "Cities"
        Me.ReqAqarInfoTableBindingSource.DataSource = Me.ZenmeRixDataSet
        '
        'ReqAqarInfoTable1BindingSource
        '
        Me.ReqAqarInfoTable1BindingSource.DataMember = "Countries"
        Me.ReqAqarInfoTable1BindingSource.DataSource = Me.ZenmeRixDataSet
        '
        'SqlDataAdapter1
        '
        Me.SqlDataAdapter1.DeleteCommand = Me.SqlDeleteCommand5
        Me.SqlDataAdapter1.InsertCommand = Me.SqlInsertCommand5
        Me.SqlDataAdapter1.SelectCommand = Me.SqlSelectCommand5
        Me.SqlDataAdapter1.UpdateCommand = Me.SqlUpdateCommand5
        '
        'AqarInfoDataAdapter
        '
        Me.AqarInfoDataAdapter.DeleteCommand = Me.SqlDeleteCommand6
        Me.AqarInfoDataAdapter.InsertCommand = Me.SqlInsertCommand6
        Me.AqarInfoDataAdapter.SelectCommand = Me.SqlSelectCommand6
        Me.AqarInfoDataAdapter.UpdateCommand = Me.SqlUpdateCommand6
        '
        'ZenmeRixDataAdapter
        '
        Me.ZenmeRixDataAdapter.DeleteCommand = Me.OleDbDeleteCommand2
        Me.ZenmeRixDataAdapter.InsertCommand = Me.OleDbInsertCommand2
        Me.ZenmeRixDataAdapter.SelectCommand = Me.OleDbSelectCommand2
        Me.ZenmeRixDataAdapter.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = WinBCol
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Location = New System.Drawing.Point(14, 168)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(777, 24)
        Me.Panel4.TabIndex = 128
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(622, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(155, 17)
        Me.Label4.TabIndex = 127
        Me.Label4.Text = "بيانات بشأن طبيعة العقار"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.DatTx)
        Me.Panel2.Controls.Add(AqartypeLabel)
        Me.Panel2.Controls.Add(Me.OrderNoTx)
        Me.Panel2.Controls.Add(WaghhLabel)
        Me.Panel2.Controls.Add(Me.DatDP)
        Me.Panel2.Controls.Add(Me.AqarGhrdTx)
        Me.Panel2.Controls.Add(AqarstatesLabel)
        Me.Panel2.Controls.Add(Me.EgarPricTx)
        Me.Panel2.Controls.Add(AqargehrdLabel)
        Me.Panel2.Controls.Add(EgarpricLabel)
        Me.Panel2.Controls.Add(Me.AqarStatCB)
        Me.Panel2.Controls.Add(Me.WaghhCB)
        Me.Panel2.Controls.Add(RomadLabel)
        Me.Panel2.Controls.Add(Me.MesahTx)
        Me.Panel2.Controls.Add(FrgLabel)
        Me.Panel2.Controls.Add(Me.RomAddTx)
        Me.Panel2.Controls.Add(DescLabel)
        Me.Panel2.Controls.Add(Me.AqarTypCb)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.NationCb)
        Me.Panel2.Controls.Add(Me.ButDiale1)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(SecnumeroLabel)
        Me.Panel2.Controls.Add(Me.CityCb)
        Me.Panel2.Controls.Add(FrgName1Label)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.CountryCb)
        Me.Panel2.Controls.Add(Me.MobilTx)
        Me.Panel2.Controls.Add(TyautosaveLabel)
        Me.Panel2.Controls.Add(NatnameLabel)
        Me.Panel2.Controls.Add(Me.WsfTx)
        Me.Panel2.Controls.Add(NatnoLabel)
        Me.Panel2.Controls.Add(FrgName2Label)
        Me.Panel2.Controls.Add(Me.EmilTx)
        Me.Panel2.Controls.Add(Me.NamArTx)
        Me.Panel2.Controls.Add(esuLabel)
        Me.Panel2.Controls.Add(Me.TypTx)
        Me.Panel2.Controls.Add(Me.IDTx)
        Me.Panel2.Controls.Add(Me.Teltx1)
        Me.Panel2.Controls.Add(Me.Teltx0)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 52)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(804, 414)
        Me.Panel2.TabIndex = 124
        '
        'DatTx
        '
        Me.DatTx.BackColor = System.Drawing.Color.White
        Me.DatTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DatTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReqAqarInfoBindingSource, "DatTx", True))
        Me.DatTx.Location = New System.Drawing.Point(51, 12)
        Me.DatTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DatTx.Name = "DatTx"
        Me.DatTx.Size = New System.Drawing.Size(105, 19)
        Me.DatTx.TabIndex = 155
        Me.DatTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OrderNoTx
        '
        Me.OrderNoTx.BackColor = System.Drawing.Color.White
        Me.OrderNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReqAqarInfoBindingSource, "OrderNo", True))
        Me.OrderNoTx.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.OrderNoTx.ForeColor = System.Drawing.Color.Red
        Me.OrderNoTx.Location = New System.Drawing.Point(550, 9)
        Me.OrderNoTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OrderNoTx.MaxLength = 10
        Me.OrderNoTx.Multiline = True
        Me.OrderNoTx.Name = "OrderNoTx"
        Me.OrderNoTx.Size = New System.Drawing.Size(140, 26)
        Me.OrderNoTx.TabIndex = 152
        Me.OrderNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DatDP
        '
        Me.DatDP.CustomFormat = "dddd yyyy/MM/dd"
        Me.DatDP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReqAqarInfoBindingSource, "aqardat", True))
        Me.DatDP.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.DatDP.Enabled = False
        Me.DatDP.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatDP.Location = New System.Drawing.Point(14, 9)
        Me.DatDP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DatDP.Name = "DatDP"
        Me.DatDP.RightToLeftLayout = True
        Me.DatDP.Size = New System.Drawing.Size(143, 26)
        Me.DatDP.TabIndex = 151
        '
        'AqarGhrdTx
        '
        Me.AqarGhrdTx.BackColor = System.Drawing.Color.White
        Me.AqarGhrdTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReqAqarInfoBindingSource, "aqarGhr", True))
        Me.AqarGhrdTx.Location = New System.Drawing.Point(14, 240)
        Me.AqarGhrdTx.MaxLength = 12
        Me.AqarGhrdTx.Name = "AqarGhrdTx"
        Me.AqarGhrdTx.ReadOnly = True
        Me.AqarGhrdTx.Size = New System.Drawing.Size(153, 26)
        Me.AqarGhrdTx.TabIndex = 149
        Me.AqarGhrdTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EgarPricTx
        '
        Me.EgarPricTx.BackColor = System.Drawing.Color.MintCream
        Me.EgarPricTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReqAqarInfoBindingSource, "Egarpric", True))
        Me.EgarPricTx.Location = New System.Drawing.Point(504, 277)
        Me.EgarPricTx.MaxLength = 12
        Me.EgarPricTx.Name = "EgarPricTx"
        Me.EgarPricTx.ReadOnly = True
        Me.EgarPricTx.Size = New System.Drawing.Size(143, 26)
        Me.EgarPricTx.TabIndex = 147
        Me.EgarPricTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AqarStatCB
        '
        Me.AqarStatCB.BackColor = WinBCol
        Me.AqarStatCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReqAqarInfoBindingSource, "aqarstate", True))
        Me.AqarStatCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AqarStatCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AqarStatCB.FormattingEnabled = True
        Me.AqarStatCB.Items.AddRange(New Object() {"بناء جديد", "تحويل رخصة أو ملكية", "تجديد مدته سنة تقويمية"})
        Me.AqarStatCB.Location = New System.Drawing.Point(14, 206)
        Me.AqarStatCB.Name = "AqarStatCB"
        Me.AqarStatCB.Size = New System.Drawing.Size(153, 26)
        Me.AqarStatCB.TabIndex = 145
        '
        'WaghhCB
        '
        Me.WaghhCB.BackColor = WinBCol
        Me.WaghhCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReqAqarInfoBindingSource, "Wagh", True))
        Me.WaghhCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.WaghhCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.WaghhCB.FormattingEnabled = True
        Me.WaghhCB.Items.AddRange(New Object() {"النيابة العامة", "النيابة الجزئية", "ديوان المظالم", "هيئة الالتحام"})
        Me.WaghhCB.Location = New System.Drawing.Point(336, 240)
        Me.WaghhCB.MaxLength = 20
        Me.WaghhCB.Name = "WaghhCB"
        Me.WaghhCB.Size = New System.Drawing.Size(134, 26)
        Me.WaghhCB.TabIndex = 141
        '
        'MesahTx
        '
        Me.MesahTx.BackColor = System.Drawing.Color.White
        Me.MesahTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReqAqarInfoBindingSource, "aqarmesah", True))
        Me.MesahTx.Location = New System.Drawing.Point(14, 276)
        Me.MesahTx.MaxLength = 12
        Me.MesahTx.Name = "MesahTx"
        Me.MesahTx.ReadOnly = True
        Me.MesahTx.Size = New System.Drawing.Size(111, 26)
        Me.MesahTx.TabIndex = 139
        Me.MesahTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RomAddTx
        '
        Me.RomAddTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ReqAqarInfoBindingSource, "Romad", True))
        Me.RomAddTx.Location = New System.Drawing.Point(275, 277)
        Me.RomAddTx.Name = "RomAddTx"
        Me.RomAddTx.Size = New System.Drawing.Size(66, 26)
        Me.RomAddTx.TabIndex = 135
        Me.RomAddTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AqarTypCb
        '
        Me.AqarTypCb.BackColor = WinBCol
        Me.AqarTypCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AqarTypCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AqarTypCb.FormattingEnabled = True
        Me.AqarTypCb.Items.AddRange(New Object() {"مسكن خاص ملاصق", "شقة سكنية", "عمارة", "ارض سكنية", "قصر او فيلا", "سطح عمارة", "ارض عمارة", "عقار تجاري", "مخازن", "ورش", "معارض سيارات", "مسارح"})
        Me.AqarTypCb.Location = New System.Drawing.Point(336, 206)
        Me.AqarTypCb.Name = "AqarTypCb"
        Me.AqarTypCb.Size = New System.Drawing.Size(134, 26)
        Me.AqarTypCb.TabIndex = 131
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(478, 209)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 19)
        Me.Label2.TabIndex = 132
        Me.Label2.Text = "مستوي العقار"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NationCb
        '
        Me.NationCb.BackColor = WinBCol
        Me.NationCb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReqAqarInfoBindingSource, "Personalityy", True))
        Me.NationCb.DataSource = Me.NationTableBindingSource
        Me.NationCb.DisplayMember = "FrgName"
        Me.NationCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NationCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NationCb.FormattingEnabled = True
        Me.NationCb.Location = New System.Drawing.Point(14, 83)
        Me.NationCb.Name = "NationCb"
        Me.NationCb.Size = New System.Drawing.Size(171, 26)
        Me.NationCb.TabIndex = 130
        Me.NationCb.ValueMember = "Id"
        '
        'NationTableBindingSource
        '
        Me.NationTableBindingSource.DataMember = "Countries"
        Me.NationTableBindingSource.DataSource = Me.ZenmeRixDataSet
        '
        'ButDiale1
        '
        Me.ButDiale1.BackColor = NavBCol
        Me.ButDiale1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButDiale1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButDiale1.Image = Global.ZenmeRix.My.Resources.Resources.clients
        Me.ButDiale1.Location = New System.Drawing.Point(517, 119)
        Me.ButDiale1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButDiale1.Name = "ButDiale1"
        Me.ButDiale1.Size = New System.Drawing.Size(30, 27)
        Me.ButDiale1.TabIndex = 125
        Me.ButDiale1.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = WinBCol
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Location = New System.Drawing.Point(14, 46)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(776, 24)
        Me.Panel3.TabIndex = 127
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(667, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(109, 17)
        Me.Label3.TabIndex = 127
        Me.Label3.Text = "بيانات مقدم الطلب"
        '
        'CityCb
        '
        Me.CityCb.BackColor = WinBCol
        Me.CityCb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReqAqarInfoBindingSource, "CurAddrss", True))
        Me.CityCb.DataSource = Me.ReqAqarInfoTableBindingSource
        Me.CityCb.DisplayMember = "Descs"
        Me.CityCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CityCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CityCb.FormattingEnabled = True
        Me.CityCb.Location = New System.Drawing.Point(565, 240)
        Me.CityCb.Name = "CityCb"
        Me.CityCb.Size = New System.Drawing.Size(143, 26)
        Me.CityCb.TabIndex = 10
        Me.CityCb.ValueMember = "Id"
        '
        'CountryCb
        '
        Me.CountryCb.BackColor = WinBCol
        Me.CountryCb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReqAqarInfoBindingSource, "OwnersInfo", True))
        Me.CountryCb.DataSource = Me.ReqAqarInfoTable1BindingSource
        Me.CountryCb.DisplayMember = "Descs"
        Me.CountryCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CountryCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CountryCb.FormattingEnabled = True
        Me.CountryCb.Location = New System.Drawing.Point(565, 206)
        Me.CountryCb.Name = "CountryCb"
        Me.CountryCb.Size = New System.Drawing.Size(143, 26)
        Me.CountryCb.TabIndex = 9
        Me.CountryCb.ValueMember = "Id"
        '
        'MobilTx
        '
        Me.MobilTx.BackColor = System.Drawing.Color.White
        Me.MobilTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReqAqarInfoBindingSource, "Cellphone", True))
        Me.MobilTx.Location = New System.Drawing.Point(547, 119)
        Me.MobilTx.MaxLength = 15
        Me.MobilTx.Name = "MobilTx"
        Me.MobilTx.ReadOnly = True
        Me.MobilTx.Size = New System.Drawing.Size(137, 26)
        Me.MobilTx.TabIndex = 14
        '
        'WsfTx
        '
        Me.WsfTx.BackColor = System.Drawing.Color.White
        Me.WsfTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReqAqarInfoBindingSource, "describtionAqar", True))
        Me.WsfTx.Location = New System.Drawing.Point(14, 310)
        Me.WsfTx.MaxLength = 5000
        Me.WsfTx.Multiline = True
        Me.WsfTx.Name = "WsfTx"
        Me.WsfTx.ReadOnly = True
        Me.WsfTx.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.WsfTx.Size = New System.Drawing.Size(694, 87)
        Me.WsfTx.TabIndex = 20
        '
        'EmilTx
        '
        Me.EmilTx.BackColor = System.Drawing.Color.White
        Me.EmilTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReqAqarInfoBindingSource, "EMAIL", True))
        Me.EmilTx.Location = New System.Drawing.Point(14, 119)
        Me.EmilTx.MaxLength = 100
        Me.EmilTx.Name = "EmilTx"
        Me.EmilTx.ReadOnly = True
        Me.EmilTx.Size = New System.Drawing.Size(421, 26)
        Me.EmilTx.TabIndex = 17
        '
        'NamArTx
        '
        Me.NamArTx.BackColor = System.Drawing.Color.White
        Me.NamArTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReqAqarInfoBindingSource, "CusName", True))
        Me.NamArTx.Location = New System.Drawing.Point(275, 83)
        Me.NamArTx.MaxLength = 50
        Me.NamArTx.Name = "NamArTx"
        Me.NamArTx.ReadOnly = True
        Me.NamArTx.Size = New System.Drawing.Size(409, 26)
        Me.NamArTx.TabIndex = 2
        '
        'TypTx
        '
        Me.TypTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TypTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReqAqarInfoBindingSource, "docement_type", True))
        Me.TypTx.Enabled = False
        Me.TypTx.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.TypTx.Location = New System.Drawing.Point(355, 52)
        Me.TypTx.Name = "TypTx"
        Me.TypTx.Size = New System.Drawing.Size(11, 10)
        Me.TypTx.TabIndex = 156
        '
        'Teltx1
        '
        Me.Teltx1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Teltx1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReqAqarInfoTableBindingSource, "Descs", True))
        Me.Teltx1.Enabled = False
        Me.Teltx1.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.Teltx1.Location = New System.Drawing.Point(48, 53)
        Me.Teltx1.Name = "Teltx1"
        Me.Teltx1.Size = New System.Drawing.Size(16, 10)
        Me.Teltx1.TabIndex = 133
        '
        'Teltx0
        '
        Me.Teltx0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Teltx0.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReqAqarInfoTable1BindingSource, "Descs", True))
        Me.Teltx0.Enabled = False
        Me.Teltx0.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.Teltx0.Location = New System.Drawing.Point(48, 52)
        Me.Teltx0.Name = "Teltx0"
        Me.Teltx0.Size = New System.Drawing.Size(16, 10)
        Me.Teltx0.TabIndex = 132
        '
        'Panel5
        '
        Me.Panel5.BackColor = WinBCol
        Me.Panel5.Controls.Add(FrgName3Label)
        Me.Panel5.Controls.Add(Me.TypSerch)
        Me.Panel5.Controls.Add(Me.SerchTx)
        Me.Panel5.Controls.Add(Me.TypFld)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(3, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(804, 43)
        Me.Panel5.TabIndex = 130
        Me.Panel5.Visible = False
        '
        'TypSerch
        '
        Me.TypSerch.AutoSize = True
        Me.TypSerch.Checked = True
        Me.TypSerch.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TypSerch.Location = New System.Drawing.Point(386, 9)
        Me.TypSerch.Name = "TypSerch"
        Me.TypSerch.Size = New System.Drawing.Size(146, 23)
        Me.TypSerch.TabIndex = 22
        Me.TypSerch.Text = "مطابقة الجمل بالكامل"
        Me.TypSerch.UseVisualStyleBackColor = True
        '
        'SerchTx
        '
        Me.SerchTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SerchTx.Location = New System.Drawing.Point(14, 9)
        Me.SerchTx.Multiline = True
        Me.SerchTx.Name = "SerchTx"
        Me.SerchTx.Size = New System.Drawing.Size(369, 26)
        Me.SerchTx.TabIndex = 23
        '
        'TypFld
        '
        Me.TypFld.BackColor = WinBCol
        Me.TypFld.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TypFld.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TypFld.FormattingEnabled = True
        Me.TypFld.Items.AddRange(New Object() {"رقم الطلب", "رقم الطلب", "اسم مقدم الطلب", "قيمة الايجار", "نوع المحرر", "الوجهة"})
        Me.TypFld.Location = New System.Drawing.Point(576, 8)
        Me.TypFld.Name = "TypFld"
        Me.TypFld.Size = New System.Drawing.Size(132, 26)
        Me.TypFld.TabIndex = 21
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Tnql, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TolBtn, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel5, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(810, 504)
        Me.TableLayoutPanel1.TabIndex = 131
        '
        'FRec
        '
        Me.FRec.AutoSize = True
        Me.FRec.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.FRec.ForeColor = System.Drawing.Color.Red
        Me.FRec.Location = New System.Drawing.Point(594, 42)
        Me.FRec.Name = "FRec"
        Me.FRec.Size = New System.Drawing.Size(12, 17)
        Me.FRec.TabIndex = 133
        Me.FRec.Text = "0"
        Me.FRec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ReqAqar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(810, 504)
        Me.Controls.Add(Me.FRec)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.KeyPreview = True
        Me.Name = "ReqAqar"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "استمارة طلب و بيانات تفصيليه عن العقار"
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TolBtn.ResumeLayout(False)
        Me.TolBtn.PerformLayout()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tnql.ResumeLayout(False)
        Me.Tnql.PerformLayout()
        CType(Me.ReqAqarInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReqAqarInfoTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReqAqarInfoTable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.RomAddTx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NationTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
