Partial Class Eshar
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Eshar))
        Dim e_No_Label As System.Windows.Forms.Label
        Dim N_Label As System.Windows.Forms.Label
        Dim EshMsatha_Label As System.Windows.Forms.Label
        Dim modoa_Label As System.Windows.Forms.Label
        Dim AmelNo_Label As System.Windows.Forms.Label
        Dim AmelNama_Label As System.Windows.Forms.Label
        Dim MalkName_Label As System.Windows.Forms.Label
        Dim AqarNama_Label As System.Windows.Forms.Label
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
        Me.EsharNoTx = New System.Windows.Forms.TextBox()
        Me.DatDP = New System.Windows.Forms.DateTimePicker()
        Me.DatTx = New System.Windows.Forms.TextBox()
        Me.AmelIDTx = New System.Windows.Forms.TextBox()
        Me.AqarIDTx = New System.Windows.Forms.TextBox()
        Me.MalkIDTx = New System.Windows.Forms.TextBox()
        Me.EsharIDTx = New System.Windows.Forms.TextBox()
        Me.ModoaTx = New System.Windows.Forms.TextBox()
        Me.AkdNoTx = New System.Windows.Forms.TextBox()
        Me.TypTx = New System.Windows.Forms.TextBox()
        Me.AmelNoTX = New System.Windows.Forms.TextBox()
        Me.AmelNamATX = New System.Windows.Forms.TextBox()
        Me.MalkNamATX = New System.Windows.Forms.TextBox()
        Me.MalkNoTX = New System.Windows.Forms.TextBox()
        Me.AqarNamATX = New System.Windows.Forms.TextBox()
        Me.AqarNoTX = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Botn_Bros1 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.EsharTypCb = New System.Windows.Forms.ComboBox()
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
        Me.EshaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenmeRixDataSet = New ZenmeRix.ZenmeRixDataSet()
        e_No_Label = New System.Windows.Forms.Label()
        N_Label = New System.Windows.Forms.Label()
        EshMsatha_Label = New System.Windows.Forms.Label()
        modoa_Label = New System.Windows.Forms.Label()
        AmelNo_Label = New System.Windows.Forms.Label()
        AmelNama_Label = New System.Windows.Forms.Label()
        MalkName_Label = New System.Windows.Forms.Label()
        AqarNama_Label = New System.Windows.Forms.Label()
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TolBtn.SuspendLayout()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tnql.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.EshaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'e_No_Label
        '
        e_No_Label.AutoSize = True
        e_No_Label.Location = New System.Drawing.Point(588, 21)
        e_No_Label.Name = "e_No_Label"
        e_No_Label.Size = New System.Drawing.Size(100, 25)
        e_No_Label.TabIndex = 81
        e_No_Label.Text = "رقم الإشهار:"
        '
        'N_Label
        '
        N_Label.AutoSize = True
        N_Label.Location = New System.Drawing.Point(330, 18)
        N_Label.Name = "N_Label"
        N_Label.Size = New System.Drawing.Size(59, 25)
        N_Label.TabIndex = 83
        N_Label.Text = "بتاريخ:"
        '
        'EshMsatha_Label
        '
        EshMsatha_Label.AutoSize = True
        EshMsatha_Label.Location = New System.Drawing.Point(726, 2)
        EshMsatha_Label.Name = "EshMsatha_Label"
        EshMsatha_Label.Size = New System.Drawing.Size(82, 25)
        EshMsatha_Label.TabIndex = 109
        EshMsatha_Label.Text = "إشهار مستهلك:"
        '
        'modoa_Label
        '
        modoa_Label.AutoSize = True
        modoa_Label.Location = New System.Drawing.Point(694, 97)
        modoa_Label.Name = "modoa_Label"
        modoa_Label.Size = New System.Drawing.Size(88, 25)
        modoa_Label.TabIndex = 111
        modoa_Label.Text = "موضوع الإشهار:"
        '
        'AmelNo_Label
        '
        AmelNo_Label.AutoSize = True
        AmelNo_Label.Location = New System.Drawing.Point(694, 9)
        AmelNo_Label.Name = "AmelNo_Label"
        AmelNo_Label.Size = New System.Drawing.Size(100, 25)
        AmelNo_Label.TabIndex = 119
        AmelNo_Label.Text = "رقم الموثـــق:"
        '
        'AmelNama_Label
        '
        AmelNama_Label.AutoSize = True
        AmelNama_Label.Location = New System.Drawing.Point(694, 39)
        AmelNama_Label.Name = "AmelNama_Label"
        AmelNama_Label.Size = New System.Drawing.Size(96, 25)
        AmelNama_Label.TabIndex = 122
        AmelNama_Label.Text = "اســــم الموثق:"
        '
        'MalkName_Label
        '
        MalkName_Label.AutoSize = True
        MalkName_Label.Location = New System.Drawing.Point(693, 68)
        MalkName_Label.Name = "MalkName_Label"
        MalkName_Label.Size = New System.Drawing.Size(92, 25)
        MalkName_Label.TabIndex = 126
        MalkName_Label.Text = "اســـم المالك:"
        '
        'AqarNama_Label
        '
        AqarNama_Label.AutoSize = True
        AqarNama_Label.Location = New System.Drawing.Point(8, 18)
        AqarNama_Label.Name = "AqarNama_Label"
        AqarNama_Label.Size = New System.Drawing.Size(99, 25)
        AqarNama_Label.TabIndex = 143
        AqarNama_Label.Text = "اسم العقار:"
        '
        'TolBtn
        '
        Me.TolBtn.AddNewItem = Nothing
        Me.TolBtn.AutoSize = False
        Me.TolBtn.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TolBtn.CountItem = Nothing
        Me.TolBtn.DeleteItem = Nothing
        Me.TolBtn.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TolBtn.Font = New System.Drawing.Font("Arabic Typesetting", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TolBtn.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TolBtn.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.TolBtn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BNew, Me.ToolStripSeparator1, Me.BSav, Me.ToolStripSeparator2, Me.BEdt, Me.ToolStripSeparator3, Me.BDelt, Me.ToolStripSeparator4, Me.BFind, Me.ToolStripSeparator5, Me.BPrnt, Me.BExt, Me.ToolStripSeparator6})
        Me.TolBtn.Location = New System.Drawing.Point(0, 449)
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
        Me.BNew.Image = My.Resources.Resources.AddNew3
        Me.BNew.Name = "BNew"
        Me.BNew.RightToLeftAutoMirrorImage = True
        Me.BNew.Size = New System.Drawing.Size(103, 48)
        Me.BNew.Text = "جديــــد"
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
        Me.BSav.Image = My.Resources.Resources.Save
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(103, 48)
        Me.BSav.Text = "تســـجيل"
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
        Me.BEdt.Image = My.Resources.Resources.Edit1
        Me.BEdt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(112, 48)
        Me.BEdt.Text = "تعــــديل"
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
        Me.BDelt.Image = My.Resources.Resources.Delt
        Me.BDelt.Name = "BDelt"
        Me.BDelt.RightToLeftAutoMirrorImage = True
        Me.BDelt.Size = New System.Drawing.Size(105, 48)
        Me.BDelt.Text = "حـــــذف"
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
        Me.BFind.Image = My.Resources.Resources.Find_Icon7
        Me.BFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BFind.Name = "BFind"
        Me.BFind.Size = New System.Drawing.Size(98, 48)
        Me.BFind.Text = "بحـــث"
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
        Me.BPrnt.Image = My.Resources.Resources.Print
        Me.BPrnt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.Size = New System.Drawing.Size(126, 48)
        Me.BPrnt.Text = "طبـــاعة"
        '
        'BExt
        '
        Me.BExt.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExt.ForeColor = System.Drawing.Color.White
        Me.BExt.Image = My.Resources.Resources.close_button
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(116, 48)
        Me.BExt.Text = "خروج"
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
        Me.Tnql.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Tnql.BindingSource = Me.EshaBindingSource
        Me.Tnql.CountItem = Me.ToolStripLabel1
        Me.Tnql.CountItemFormat = "من {0:d}"
        Me.Tnql.DeleteItem = Nothing
        Me.Tnql.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tnql.Enabled = False
        Me.Tnql.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tnql.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.Tnql.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Add_New, Me.MovFrst, Me.Movprv, Me.ToolStripSeparator7, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator8, Me.MovNxt, Me.MovLast, Me.ToolStripLabel2, Me.TSDViowRow, Me.ViowRowLbl})
        Me.Tnql.Location = New System.Drawing.Point(0, 500)
        Me.Tnql.MoveFirstItem = Me.MovFrst
        Me.Tnql.MoveLastItem = Me.MovLast
        Me.Tnql.MoveNextItem = Me.MovNxt
        Me.Tnql.MovePreviousItem = Me.Movprv
        Me.Tnql.Name = "Tnql"
        Me.Tnql.PositionItem = Me.ToolStripTextBox1
        Me.Tnql.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tnql.Size = New System.Drawing.Size(838, 28)
        Me.Tnql.TabIndex = 79
        Me.Tnql.Text = "BindingNavigator1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Arabic Typesetting", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(62, 25)
        Me.ToolStripLabel1.Text = "من {0:d}"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripLabel1.ToolTipText = "Count Tabel Row"
        '
        'Add_New
        '
        Me.Add_New.AutoSize = False
        Me.Add_New.Enabled = False
        Me.Add_New.Font = New System.Drawing.Font("Arabic Typesetting", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Add_New.ForeColor = System.Drawing.Color.White
        Me.Add_New.Name = "Add_New"
        Me.Add_New.Size = New System.Drawing.Size(100, 22)
        '
        'MovFrst
        '
        Me.MovFrst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovFrst.Image = My.Resources.Resources.Arrow_Left
        Me.MovFrst.Name = "MovFrst"
        Me.MovFrst.RightToLeftAutoMirrorImage = True
        Me.MovFrst.Size = New System.Drawing.Size(24, 25)
        Me.MovFrst.Text = "Move First"
        '
        'Movprv
        '
        Me.Movprv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Movprv.Image = My.Resources.Resources.Arrow_Left1
        Me.Movprv.Name = "Movprv"
        Me.Movprv.RightToLeftAutoMirrorImage = True
        Me.Movprv.Size = New System.Drawing.Size(24, 25)
        Me.Movprv.Text = "Move Previous"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 28)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Arabic Typesetting", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox1.ForeColor = System.Drawing.Color.White
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(114, 28)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolStripTextBox1.ToolTipText = "Cuurent position"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 28)
        '
        'MovNxt
        '
        Me.MovNxt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovNxt.Image = My.Resources.Resources.Arrow_Right
        Me.MovNxt.Name = "MovNxt"
        Me.MovNxt.RightToLeftAutoMirrorImage = True
        Me.MovNxt.Size = New System.Drawing.Size(24, 25)
        Me.MovNxt.Text = "Move Next"
        '
        'MovLast
        '
        Me.MovLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovLast.Image = My.Resources.Resources.Arrow_Right1
        Me.MovLast.Name = "MovLast"
        Me.MovLast.RightToLeftAutoMirrorImage = True
        Me.MovLast.Size = New System.Drawing.Size(24, 25)
        Me.MovLast.Text = "Move Last"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Font = New System.Drawing.Font("Arabic Typesetting", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel2.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(105, 25)
        Me.ToolStripLabel2.Text = "عدد الاسطر المراد عرضها:"
        '
        'TSDViowRow
        '
        Me.TSDViowRow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TSDViowRow.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMAll, Me.TSM1000, Me.TSM500, Me.TSM100, Me.TSM50, Me.TSM25, Me.TSM10, Me.TSM5, Me.TSM1})
        Me.TSDViowRow.Font = New System.Drawing.Font("Arabic Typesetting", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TSDViowRow.ForeColor = System.Drawing.Color.White
        Me.TSDViowRow.Image = CType(resources.GetObject("TSDViowRow.Image"), System.Drawing.Image)
        Me.TSDViowRow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.TSDViowRow.Name = "TSDViowRow"
        Me.TSDViowRow.Size = New System.Drawing.Size(122, 25)
        Me.TSDViowRow.Text = "عدد الأسطر المعروضة"
        Me.TSDViowRow.ToolTipText = "Choose number of row to viw"
        '
        'TSMAll
        '
        Me.TSMAll.Name = "TSMAll"
        Me.TSMAll.Size = New System.Drawing.Size(186, 26)
        Me.TSMAll.Text = "الجميع"
        '
        'TSM1000
        '
        Me.TSM1000.Name = "TSM1000"
        Me.TSM1000.Size = New System.Drawing.Size(186, 26)
        Me.TSM1000.Text = "1000 سطر"
        '
        'TSM500
        '
        Me.TSM500.Name = "TSM500"
        Me.TSM500.Size = New System.Drawing.Size(186, 26)
        Me.TSM500.Text = "500 سطر"
        '
        'TSM100
        '
        Me.TSM100.Name = "TSM100"
        Me.TSM100.Size = New System.Drawing.Size(186, 26)
        Me.TSM100.Text = "100 سطر"
        '
        'TSM50
        '
        Me.TSM50.Name = "TSM50"
        Me.TSM50.Size = New System.Drawing.Size(186, 26)
        Me.TSM50.Text = "50 سطر"
        '
        'TSM25
        '
        Me.TSM25.Name = "TSM25"
        Me.TSM25.Size = New System.Drawing.Size(186, 26)
        Me.TSM25.Text = "25 سطر"
        '
        'TSM10
        '
        Me.TSM10.Name = "TSM10"
        Me.TSM10.Size = New System.Drawing.Size(186, 26)
        Me.TSM10.Text = "10 سطور"
        '
        'TSM5
        '
        Me.TSM5.Name = "TSM5"
        Me.TSM5.Size = New System.Drawing.Size(186, 26)
        Me.TSM5.Text = "5 سطور"
        '
        'TSM1
        '
        Me.TSM1.Name = "TSM1"
        Me.TSM1.Size = New System.Drawing.Size(186, 26)
        Me.TSM1.Text = "1 سطر"
        '
        'ViowRowLbl
        '
        Me.ViowRowLbl.Font = New System.Drawing.Font("Arabic Typesetting", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ViowRowLbl.ForeColor = System.Drawing.Color.White
        Me.ViowRowLbl.Name = "ViowRowLbl"
        Me.ViowRowLbl.Size = New System.Drawing.Size(19, 25)
        Me.ViowRowLbl.Text = "0"
        '
        'EsharNoTx
        '
        Me.EsharNoTx.BackColor = System.Drawing.Color.White
        Me.EsharNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EshaBindingSource, "EsharNo", True))
        Me.EsharNoTx.Font = New System.Drawing.Font("Arabic Typesetting", 12.0!, System.Drawing.FontStyle.Bold)
        Me.EsharNoTx.ForeColor = System.Drawing.Color.Red
        Me.EsharNoTx.Location = New System.Drawing.Point(672, 15)
        Me.EsharNoTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EsharNoTx.MaxLength = 10
        Me.EsharNoTx.Name = "EsharNoTx"
        Me.EsharNoTx.Size = New System.Drawing.Size(152, 36)
        Me.EsharNoTx.TabIndex = 2
        Me.EsharNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DatDP
        '
        Me.DatDP.CustomFormat = "dd/MM/yyyy"
        Me.DatDP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.EshaBindingSource, "Dat", True))
        Me.DatDP.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.DatDP.Enabled = False
        Me.DatDP.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatDP.Location = New System.Drawing.Point(386, 15)
        Me.DatDP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DatDP.Name = "DatDP"
        Me.DatDP.RightToLeftLayout = True
        Me.DatDP.Size = New System.Drawing.Size(143, 31)
        Me.DatDP.TabIndex = 1
        '
        'DatTx
        '
        Me.DatTx.BackColor = System.Drawing.Color.White
        Me.DatTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DatTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EshaBindingSource, "DatTx", True))
        Me.DatTx.Location = New System.Drawing.Point(388, 19)
        Me.DatTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DatTx.Name = "DatTx"
        Me.DatTx.Size = New System.Drawing.Size(105, 24)
        Me.DatTx.TabIndex = 86
        Me.DatTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AmelIDTx
        '
        Me.AmelIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AmelIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EshaBindingSource, "AmelID", True))
        Me.AmelIDTx.Enabled = False
        Me.AmelIDTx.Font = New System.Drawing.Font("Arabic Typesetting", 6.0!)
        Me.AmelIDTx.Location = New System.Drawing.Point(741, 65)
        Me.AmelIDTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AmelIDTx.Name = "AmelIDTx"
        Me.AmelIDTx.ReadOnly = True
        Me.AmelIDTx.Size = New System.Drawing.Size(23, 13)
        Me.AmelIDTx.TabIndex = 90
        '
        'AqarIDTx
        '
        Me.AqarIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AqarIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EshaBindingSource, "AqarID", True))
        Me.AqarIDTx.Enabled = False
        Me.AqarIDTx.Font = New System.Drawing.Font("Arabic Typesetting", 6.0!)
        Me.AqarIDTx.Location = New System.Drawing.Point(741, 65)
        Me.AqarIDTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AqarIDTx.Name = "AqarIDTx"
        Me.AqarIDTx.ReadOnly = True
        Me.AqarIDTx.Size = New System.Drawing.Size(23, 13)
        Me.AqarIDTx.TabIndex = 92
        '
        'MalkIDTx
        '
        Me.MalkIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MalkIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EshaBindingSource, "M_IDm", True))
        Me.MalkIDTx.Enabled = False
        Me.MalkIDTx.Font = New System.Drawing.Font("Arabic Typesetting", 6.0!)
        Me.MalkIDTx.Location = New System.Drawing.Point(741, 65)
        Me.MalkIDTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MalkIDTx.Name = "MalkIDTx"
        Me.MalkIDTx.ReadOnly = True
        Me.MalkIDTx.Size = New System.Drawing.Size(23, 13)
        Me.MalkIDTx.TabIndex = 94
        '
        'EsharIDTx
        '
        Me.EsharIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.EsharIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EshaBindingSource, "ID", True))
        Me.EsharIDTx.Enabled = False
        Me.EsharIDTx.Font = New System.Drawing.Font("Arabic Typesetting", 6.0!)
        Me.EsharIDTx.Location = New System.Drawing.Point(741, 65)
        Me.EsharIDTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EsharIDTx.Name = "EsharIDTx"
        Me.EsharIDTx.ReadOnly = True
        Me.EsharIDTx.Size = New System.Drawing.Size(23, 13)
        Me.EsharIDTx.TabIndex = 96
        '
        'ModoaTx
        '
        Me.ModoaTx.BackColor = System.Drawing.Color.White
        Me.ModoaTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EshaBindingSource, "modoa", True))
        Me.ModoaTx.Location = New System.Drawing.Point(10, 26)
        Me.ModoaTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ModoaTx.MaxLength = 9000
        Me.ModoaTx.Multiline = True
        Me.ModoaTx.Name = "ModoaTx"
        Me.ModoaTx.Size = New System.Drawing.Size(793, 209)
        Me.ModoaTx.TabIndex = 19
        '
        'AkdNoTx
        '
        Me.AkdNoTx.BackColor = System.Drawing.Color.White
        Me.AkdNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EshaBindingSource, "AkdNo", True))
        Me.AkdNoTx.Location = New System.Drawing.Point(552, 93)
        Me.AkdNoTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AkdNoTx.Name = "AkdNoTx"
        Me.AkdNoTx.ReadOnly = True
        Me.AkdNoTx.Size = New System.Drawing.Size(137, 31)
        Me.AkdNoTx.TabIndex = 10
        Me.AkdNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TypTx
        '
        Me.TypTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TypTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EshaBindingSource, "Typ", True))
        Me.TypTx.Enabled = False
        Me.TypTx.Font = New System.Drawing.Font("Arabic Typesetting", 6.0!)
        Me.TypTx.Location = New System.Drawing.Point(741, 65)
        Me.TypTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TypTx.Name = "TypTx"
        Me.TypTx.ReadOnly = True
        Me.TypTx.Size = New System.Drawing.Size(23, 13)
        Me.TypTx.TabIndex = 116
        '
        'AmelNoTX
        '
        Me.AmelNoTX.BackColor = System.Drawing.Color.White
        Me.AmelNoTX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EshaBindingSource, "AmelNO", True))
        Me.AmelNoTX.Location = New System.Drawing.Point(552, 6)
        Me.AmelNoTX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AmelNoTX.Name = "AmelNoTX"
        Me.AmelNoTX.ReadOnly = True
        Me.AmelNoTX.Size = New System.Drawing.Size(137, 31)
        Me.AmelNoTX.TabIndex = 3
        Me.AmelNoTX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AmelNamATX
        '
        Me.AmelNamATX.BackColor = System.Drawing.Color.White
        Me.AmelNamATX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EshaBindingSource, "AmelNamA", True))
        Me.AmelNamATX.Location = New System.Drawing.Point(43, 6)
        Me.AmelNamATX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AmelNamATX.Name = "AmelNamATX"
        Me.AmelNamATX.ReadOnly = True
        Me.AmelNamATX.Size = New System.Drawing.Size(505, 31)
        Me.AmelNamATX.TabIndex = 4
        '
        'MalkNamATX
        '
        Me.MalkNamATX.BackColor = System.Drawing.Color.White
        Me.MalkNamATX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EshaBindingSource, "MalkNamA_Mo", True))
        Me.MalkNamATX.Location = New System.Drawing.Point(15, 35)
        Me.MalkNamATX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MalkNamATX.Name = "MalkNamATX"
        Me.MalkNamATX.ReadOnly = True
        Me.MalkNamATX.Size = New System.Drawing.Size(533, 31)
        Me.MalkNamATX.TabIndex = 7
        '
        'MalkNoTX
        '
        Me.MalkNoTX.BackColor = System.Drawing.Color.White
        Me.MalkNoTX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EshaBindingSource, "MalkNO", True))
        Me.MalkNoTX.Location = New System.Drawing.Point(552, 35)
        Me.MalkNoTX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MalkNoTX.Name = "MalkNoTX"
        Me.MalkNoTX.ReadOnly = True
        Me.MalkNoTX.Size = New System.Drawing.Size(137, 31)
        Me.MalkNoTX.TabIndex = 6
        Me.MalkNoTX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AqarNamATX
        '
        Me.AqarNamATX.BackColor = System.Drawing.Color.White
        Me.AqarNamATX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EshaBindingSource, "AqarNamA", True))
        Me.AqarNamATX.Location = New System.Drawing.Point(15, 64)
        Me.AqarNamATX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AqarNamATX.Name = "AqarNamATX"
        Me.AqarNamATX.ReadOnly = True
        Me.AqarNamATX.Size = New System.Drawing.Size(533, 31)
        Me.AqarNamATX.TabIndex = 9
        '
        'AqarNoTX
        '
        Me.AqarNoTX.BackColor = System.Drawing.Color.White
        Me.AqarNoTX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EshaBindingSource, "AqarNo", True))
        Me.AqarNoTX.Location = New System.Drawing.Point(552, 64)
        Me.AqarNoTX.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AqarNoTX.Name = "AqarNoTX"
        Me.AqarNoTX.ReadOnly = True
        Me.AqarNoTX.Size = New System.Drawing.Size(137, 31)
        Me.AqarNoTX.TabIndex = 8
        Me.AqarNoTX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Botn_Bros1)
        Me.Panel1.Controls.Add(MalkName_Label)
        Me.Panel1.Controls.Add(AmelNama_Label)
        Me.Panel1.Controls.Add(modoa_Label)
        Me.Panel1.Controls.Add(AmelNo_Label)
        Me.Panel1.Controls.Add(Me.AkdNoTx)
        Me.Panel1.Controls.Add(Me.AmelNoTX)
        Me.Panel1.Controls.Add(Me.MalkNoTX)
        Me.Panel1.Controls.Add(Me.AqarNoTX)
        Me.Panel1.Controls.Add(Me.AqarNamATX)
        Me.Panel1.Controls.Add(Me.MalkNamATX)
        Me.Panel1.Controls.Add(Me.AmelNamATX)
        Me.Panel1.Location = New System.Drawing.Point(10, 48)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(814, 134)
        Me.Panel1.TabIndex = 136
        '
        'Botn_Bros1
        '
        Me.Botn_Bros1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Botn_Bros1.Enabled = False
        Me.Botn_Bros1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Botn_Bros1.Font = New System.Drawing.Font("Arabic Typesetting", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Botn_Bros1.ForeColor = System.Drawing.Color.White
        Me.Botn_Bros1.Image = My.Resources.Resources.Bros
        Me.Botn_Bros1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Botn_Bros1.Location = New System.Drawing.Point(14, 5)
        Me.Botn_Bros1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Botn_Bros1.Name = "Botn_Bros1"
        Me.Botn_Bros1.Size = New System.Drawing.Size(28, 28)
        Me.Botn_Bros1.TabIndex = 127
        Me.Botn_Bros1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Botn_Bros1.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(EshMsatha_Label)
        Me.Panel3.Controls.Add(Me.ModoaTx)
        Me.Panel3.Location = New System.Drawing.Point(10, 190)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(814, 247)
        Me.Panel3.TabIndex = 137
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'EsharTypCb
        '
        Me.EsharTypCb.BackColor = System.Drawing.Color.SkyBlue
        Me.EsharTypCb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EshaBindingSource, "EsharTyp", True))
        Me.EsharTypCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.EsharTypCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.EsharTypCb.FormattingEnabled = True
        Me.EsharTypCb.Items.AddRange(New Object() {"خصم", "زيادة", "تغير تكاليف", "غير ذلك"})
        Me.EsharTypCb.Location = New System.Drawing.Point(105, 15)
        Me.EsharTypCb.Name = "EsharTypCb"
        Me.EsharTypCb.Size = New System.Drawing.Size(171, 33)
        Me.EsharTypCb.TabIndex = 144
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Arabic Typesetting", 12.0!)
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Amarlst, Me.MrakezLst, Me.VillLst, Me.EstrahaLst, Me.MazraLst, Me.AradyLst, Me.WrshLst, Me.MostodaLst, Me.ToolStripSeparator9, Me.إلغاءالآمرToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContextMenuStrip1.ShowCheckMargin = True
        Me.ContextMenuStrip1.ShowImageMargin = False
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(156, 280)
        '
        'Amarlst
        '
        Me.Amarlst.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Amarlst.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Amar, Me.Shaqaq, Me.Grf, Me.Mahal})
        Me.Amarlst.ForeColor = System.Drawing.Color.White
        Me.Amarlst.Name = "Amarlst"
        Me.Amarlst.Size = New System.Drawing.Size(155, 30)
        Me.Amarlst.Text = "عقار سكني"
        '
        'Amar
        '
        Me.Amar.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Amar.ForeColor = System.Drawing.Color.White
        Me.Amar.Name = "Amar"
        Me.Amar.Size = New System.Drawing.Size(134, 30)
        Me.Amar.Text = "عقار سكني"
        '
        'Shaqaq
        '
        Me.Shaqaq.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Shaqaq.ForeColor = System.Drawing.Color.White
        Me.Shaqaq.Name = "Shaqaq"
        Me.Shaqaq.Size = New System.Drawing.Size(134, 30)
        Me.Shaqaq.Text = "شقة سكنية"
        '
        'Grf
        '
        Me.Grf.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Grf.ForeColor = System.Drawing.Color.White
        Me.Grf.Name = "Grf"
        Me.Grf.Size = New System.Drawing.Size(134, 30)
        Me.Grf.Text = "الغرفة"
        '
        'Mahal
        '
        Me.Mahal.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Mahal.ForeColor = System.Drawing.Color.White
        Me.Mahal.Name = "Mahal"
        Me.Mahal.Size = New System.Drawing.Size(134, 30)
        Me.Mahal.Text = "المحل"
        '
        'MrakezLst
        '
        Me.MrakezLst.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MrakezLst.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mrakez, Me.MardLst})
        Me.MrakezLst.ForeColor = System.Drawing.Color.White
        Me.MrakezLst.Name = "MrakezLst"
        Me.MrakezLst.Size = New System.Drawing.Size(155, 30)
        Me.MrakezLst.Text = "عقار تجاري"
        '
        'Mrakez
        '
        Me.Mrakez.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Mrakez.ForeColor = System.Drawing.Color.White
        Me.Mrakez.Name = "Mrakez"
        Me.Mrakez.Size = New System.Drawing.Size(135, 30)
        Me.Mrakez.Text = "عقار تجاري"
        '
        'MardLst
        '
        Me.MardLst.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MardLst.ForeColor = System.Drawing.Color.White
        Me.MardLst.Name = "MardLst"
        Me.MardLst.Size = New System.Drawing.Size(135, 30)
        Me.MardLst.Text = "مركز تجاري"
        '
        'VillLst
        '
        Me.VillLst.BackColor = System.Drawing.SystemColors.HotTrack
        Me.VillLst.ForeColor = System.Drawing.Color.White
        Me.VillLst.Name = "VillLst"
        Me.VillLst.Size = New System.Drawing.Size(155, 30)
        Me.VillLst.Text = "فيلة سكنية"
        '
        'EstrahaLst
        '
        Me.EstrahaLst.BackColor = System.Drawing.SystemColors.HotTrack
        Me.EstrahaLst.ForeColor = System.Drawing.Color.White
        Me.EstrahaLst.Name = "EstrahaLst"
        Me.EstrahaLst.Size = New System.Drawing.Size(155, 30)
        Me.EstrahaLst.Text = "استراحة سكنية"
        '
        'MazraLst
        '
        Me.MazraLst.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MazraLst.ForeColor = System.Drawing.Color.White
        Me.MazraLst.Name = "MazraLst"
        Me.MazraLst.Size = New System.Drawing.Size(155, 30)
        Me.MazraLst.Text = "عقار زراعي"
        '
        'AradyLst
        '
        Me.AradyLst.BackColor = System.Drawing.SystemColors.HotTrack
        Me.AradyLst.ForeColor = System.Drawing.Color.White
        Me.AradyLst.Name = "AradyLst"
        Me.AradyLst.Size = New System.Drawing.Size(155, 30)
        Me.AradyLst.Text = "أرض زراعية"
        '
        'WrshLst
        '
        Me.WrshLst.BackColor = System.Drawing.SystemColors.HotTrack
        Me.WrshLst.ForeColor = System.Drawing.Color.White
        Me.WrshLst.Name = "WrshLst"
        Me.WrshLst.Size = New System.Drawing.Size(155, 30)
        Me.WrshLst.Text = "ورشة عمل"
        '
        'MostodaLst
        '
        Me.MostodaLst.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MostodaLst.ForeColor = System.Drawing.Color.White
        Me.MostodaLst.Name = "MostodaLst"
        Me.MostodaLst.Size = New System.Drawing.Size(155, 30)
        Me.MostodaLst.Text = "مستودع"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(152, 6)
        '
        'إلغاءالآمرToolStripMenuItem
        '
        Me.إلغاءالآمرToolStripMenuItem.BackColor = System.Drawing.SystemColors.HotTrack
        Me.إلغاءالآمرToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.إلغاءالآمرToolStripMenuItem.Name = "إلغاءالآمرToolStripMenuItem"
        Me.إلغاءالآمرToolStripMenuItem.Size = New System.Drawing.Size(155, 30)
        Me.إلغاءالآمرToolStripMenuItem.Text = "إلغاء الأمر"
        '
        'EshaBindingSource
        '
        Me.EshaBindingSource.AllowNew = True
        Me.EshaBindingSource.DataMember = "Eshar"
        Me.EshaBindingSource.DataSource = Me.ZenmeRixDataSet
        Me.EshaBindingSource.Sort = "EsharID Desc"
        '
        'ZenmeRixDataSet
        '
        Me.ZenmeRixDataSet.DataSetName = "ZenmeRixDataSet"
        Me.ZenmeRixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Eshar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 25.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(838, 528)
        Me.Controls.Add(Me.EsharTypCb)
        Me.Controls.Add(AqarNama_Label)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.DatTx)
        Me.Controls.Add(e_No_Label)
        Me.Controls.Add(Me.EsharNoTx)
        Me.Controls.Add(N_Label)
        Me.Controls.Add(Me.DatDP)
        Me.Controls.Add(Me.TolBtn)
        Me.Controls.Add(Me.Tnql)
        Me.Controls.Add(Me.AmelIDTx)
        Me.Controls.Add(Me.AqarIDTx)
        Me.Controls.Add(Me.MalkIDTx)
        Me.Controls.Add(Me.EsharIDTx)
        Me.Controls.Add(Me.TypTx)
        Me.Font = New System.Drawing.Font("Arabic Typesetting", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Eshar"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "الإشهادات العقارية"
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TolBtn.ResumeLayout(False)
        Me.TolBtn.PerformLayout()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tnql.ResumeLayout(False)
        Me.Tnql.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.EshaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
