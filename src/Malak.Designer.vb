Partial Class Malak
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label4 As System.Windows.Forms.Label
        Dim GmailLbl As System.Windows.Forms.Label
        Dim LivLbl As System.Windows.Forms.Label
        Dim FaxLbl As System.Windows.Forms.Label
        Dim MobilLbl As System.Windows.Forms.Label
        Dim WatsLbl As System.Windows.Forms.Label
        Dim TeleLbl As System.Windows.Forms.Label
        Dim FirsNameLbl As System.Windows.Forms.Label
        Dim NoteLbl As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim IqamaNoLbl As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim BankNamLbl As System.Windows.Forms.Label
        Dim BankAccNoLbl As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim DatLbl As System.Windows.Forms.Label
        Dim CityLbl As System.Windows.Forms.Label
        Dim PBoxLbl As System.Windows.Forms.Label
        Dim DestiLbl As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Malak))
        Dim Label1 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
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
        Me.BImag = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.BPrnt = New System.Windows.Forms.ToolStripButton()
        Me.BExt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.Tnql = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.MalakBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.MalkIDTx = New System.Windows.Forms.TextBox()
        Me.CITYBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.COUNTRYBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DeleteCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.InsertCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand15 = New System.Data.OleDb.OleDbCommand()
        Me.UpdateCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter2 = New System.Data.OleDb.OleDbDataAdapter()
        Me.DeleteCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.InsertCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand11 = New System.Data.OleDb.OleDbCommand()
        Me.UpdateCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.DeleteCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.InsertCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand19 = New System.Data.OleDb.OleDbCommand()
        Me.UpdateCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter3 = New System.Data.OleDb.OleDbDataAdapter()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.IDTypTx = New System.Windows.Forms.ComboBox()
        Me.MasdrhaTx = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.HomTelTx = New System.Windows.Forms.TextBox()
        Me.URLTx = New System.Windows.Forms.TextBox()
        Me.ButDiale4 = New System.Windows.Forms.Button()
        Me.WorkTelTx = New System.Windows.Forms.TextBox()
        Me.ButDiale2 = New System.Windows.Forms.Button()
        Me.EmilTx = New System.Windows.Forms.TextBox()
        Me.ButDiale3 = New System.Windows.Forms.Button()
        Me.JobTx = New System.Windows.Forms.TextBox()
        Me.ButDiale1 = New System.Windows.Forms.Button()
        Me.NotsTx = New System.Windows.Forms.TextBox()
        Me.MobilTx = New System.Windows.Forms.TextBox()
        Me.FaxNoTx = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Comision_totalCb = New System.Windows.Forms.CheckBox()
        Me.BankNew = New System.Windows.Forms.Button()
        Me.PayWayCB = New System.Windows.Forms.ComboBox()
        Me.BankNamCB = New System.Windows.Forms.ComboBox()
        Me.BANKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BankAccNoTx = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComisionTx = New System.Windows.Forms.TextBox()
        Me.IqamaNoTx = New System.Windows.Forms.TextBox()
        Me.NationCb = New System.Windows.Forms.ComboBox()
        Me.NATIONALITY_BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CityCb = New System.Windows.Forms.ComboBox()
        Me.CountryCb = New System.Windows.Forms.ComboBox()
        Me.BoxTx = New System.Windows.Forms.TextBox()
        Me.DatTx = New System.Windows.Forms.TextBox()
        Me.MalkNoTx = New System.Windows.Forms.TextBox()
        Me.MalkNamATx = New System.Windows.Forms.TextBox()
        Me.DatDP = New System.Windows.Forms.DateTimePicker()
        Me.PBoxTx = New System.Windows.Forms.TextBox()
        Me.AdresTx = New System.Windows.Forms.TextBox()
        Me.Teltx1 = New System.Windows.Forms.TextBox()
        Me.Teltx0 = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.TypSerch = New System.Windows.Forms.CheckBox()
        Me.SerchTx = New System.Windows.Forms.TextBox()
        Me.TypFld = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.FRec = New System.Windows.Forms.Label()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.DeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.InsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbCommand7 = New System.Data.OleDb.OleDbCommand()
        Me.UpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.MALKOleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Label4 = New System.Windows.Forms.Label()
        GmailLbl = New System.Windows.Forms.Label()
        LivLbl = New System.Windows.Forms.Label()
        FaxLbl = New System.Windows.Forms.Label()
        MobilLbl = New System.Windows.Forms.Label()
        WatsLbl = New System.Windows.Forms.Label()
        TeleLbl = New System.Windows.Forms.Label()
        FirsNameLbl = New System.Windows.Forms.Label()
        NoteLbl = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label21 = New System.Windows.Forms.Label()
        IqamaNoLbl = New System.Windows.Forms.Label()
        Label24 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label29 = New System.Windows.Forms.Label()
        BankNamLbl = New System.Windows.Forms.Label()
        BankAccNoLbl = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        DatLbl = New System.Windows.Forms.Label()
        CityLbl = New System.Windows.Forms.Label()
        PBoxLbl = New System.Windows.Forms.Label()
        DestiLbl = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label30 = New System.Windows.Forms.Label()
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TolBtn.SuspendLayout()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tnql.SuspendLayout()
        CType(Me.MalakBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CITYBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COUNTRYBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.BANKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NATIONALITY_BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(431, 68)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(53, 19)
        Label4.TabIndex = 119
        Label4.Text = "السكن"
        '
        'GmailLbl
        '
        GmailLbl.AutoSize = True
        GmailLbl.Location = New System.Drawing.Point(737, 34)
        GmailLbl.Name = "GmailLbl"
        GmailLbl.Size = New System.Drawing.Size(63, 19)
        GmailLbl.TabIndex = 99
        GmailLbl.Text = "مدرستة"
        '
        'LivLbl
        '
        LivLbl.AutoSize = True
        LivLbl.Location = New System.Drawing.Point(737, 8)
        LivLbl.Name = "LivLbl"
        LivLbl.Size = New System.Drawing.Size(64, 19)
        LivLbl.TabIndex = 101
        LivLbl.Text = "www:"
        '
        'FaxLbl
        '
        FaxLbl.AutoSize = True
        FaxLbl.Location = New System.Drawing.Point(431, 8)
        FaxLbl.Name = "FaxLbl"
        FaxLbl.Size = New System.Drawing.Size(50, 19)
        FaxLbl.TabIndex = 103
        FaxLbl.Text = "فاكس"
        '
        'MobilLbl
        '
        MobilLbl.AutoSize = True
        MobilLbl.Location = New System.Drawing.Point(431, 37)
        MobilLbl.Name = "MobilLbl"
        MobilLbl.Size = New System.Drawing.Size(54, 19)
        MobilLbl.TabIndex = 85
        MobilLbl.Text = "موبايل"
        '
        'WatsLbl
        '
        WatsLbl.AutoSize = True
        WatsLbl.Location = New System.Drawing.Point(197, 8)
        WatsLbl.Name = "WatsLbl"
        WatsLbl.Size = New System.Drawing.Size(61, 19)
        WatsLbl.TabIndex = 97
        WatsLbl.Text = "واتساب:"
        '
        'TeleLbl
        '
        TeleLbl.AutoSize = True
        TeleLbl.Location = New System.Drawing.Point(743, 98)
        TeleLbl.Name = "TeleLbl"
        TeleLbl.Size = New System.Drawing.Size(65, 19)
        TeleLbl.TabIndex = 121
        TeleLbl.Text = "تلغراف:"
        '
        'FirsNameLbl
        '
        FirsNameLbl.AutoSize = True
        FirsNameLbl.Location = New System.Drawing.Point(737, 68)
        FirsNameLbl.Name = "FirsNameLbl"
        FirsNameLbl.Size = New System.Drawing.Size(58, 19)
        FirsNameLbl.TabIndex = 105
        FirsNameLbl.Text = "ايميل:"
        '
        'NoteLbl
        '
        NoteLbl.AutoSize = True
        NoteLbl.Location = New System.Drawing.Point(223, 133)
        NoteLbl.Name = "NoteLbl"
        NoteLbl.Size = New System.Drawing.Size(95, 19)
        NoteLbl.TabIndex = 92
        NoteLbl.Text = "الجنسية عربي"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(157, 104)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(39, 19)
        Label14.TabIndex = 115
        Label14.Text = "رقم:"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(792, 134)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(55, 19)
        Label20.TabIndex = 107
        Label20.Text = "ملاحظات"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(361, 75)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(53, 19)
        Label21.TabIndex = 91
        Label21.Text = "المنظمة"
        '
        'IqamaNoLbl
        '
        IqamaNoLbl.AutoSize = True
        IqamaNoLbl.Location = New System.Drawing.Point(564, 46)
        IqamaNoLbl.Name = "IqamaNoLbl"
        IqamaNoLbl.Size = New System.Drawing.Size(78, 19)
        IqamaNoLbl.TabIndex = 83
        IqamaNoLbl.Text = "رقم الاقامة"
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(787, 45)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(76, 19)
        Label24.TabIndex = 81
        Label24.Text = "جنسية ⇐ "
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(565, 75)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(48, 19)
        Label5.TabIndex = 93
        Label5.Text = "الاسم "
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Location = New System.Drawing.Point(156, 44)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(59, 19)
        Label29.TabIndex = 94
        Label29.Text = "الرقم "
        '
        'BankNamLbl
        '
        BankNamLbl.AutoSize = True
        BankNamLbl.Location = New System.Drawing.Point(361, 104)
        BankNamLbl.Name = "BankNamLbl"
        BankNamLbl.Size = New System.Drawing.Size(53, 19)
        BankNamLbl.TabIndex = 95
        BankNamLbl.Text = "المدينة"
        '
        'BankAccNoLbl
        '
        BankAccNoLbl.AutoSize = True
        BankAccNoLbl.Location = New System.Drawing.Point(796, 101)
        BankAccNoLbl.Name = "BankAccNoLbl"
        BankAccNoLbl.Size = New System.Drawing.Size(49, 19)
        BankAccNoLbl.TabIndex = 116
        BankAccNoLbl.Text = "شيك #"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(563, 102)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(55, 19)
        Label12.TabIndex = 117
        Label12.Text = "حساب #"
        '
        'DatLbl
        '
        DatLbl.AutoSize = True
        DatLbl.Location = New System.Drawing.Point(715, 12)
        DatLbl.Name = "DatLbl"
        DatLbl.Size = New System.Drawing.Size(75, 19)
        DatLbl.TabIndex = 130
        DatLbl.Text = "تاريخ ⇐ "
        '
        'CityLbl
        '
        CityLbl.AutoSize = True
        CityLbl.Location = New System.Drawing.Point(667, 22)
        CityLbl.Name = "CityLbl"
        CityLbl.Size = New System.Drawing.Size(71, 19)
        CityLbl.TabIndex = 99
        CityLbl.Text = "المدينة ⇐ "
        '
        'PBoxLbl
        '
        PBoxLbl.AutoSize = True
        PBoxLbl.Location = New System.Drawing.Point(667, 56)
        PBoxLbl.Name = "PBoxLbl"
        PBoxLbl.Size = New System.Drawing.Size(83, 19)
        PBoxLbl.TabIndex = 101
        PBoxLbl.Text = "ص.ب.   ⇐ "
        '
        'DestiLbl
        '
        DestiLbl.AutoSize = True
        DestiLbl.Location = New System.Drawing.Point(670, 87)
        DestiLbl.Name = "DestiLbl"
        DestiLbl.Size = New System.Drawing.Size(92, 19)
        DestiLbl.TabIndex = 103
        DestiLbl.Text = "الموقع  ⇐ "
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(666, 120)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(94, 19)
        Label11.TabIndex = 105
        Label11.Text = "العنوان     ⇐ "
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(571, 122)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(21, 19)
        Label1.TabIndex = 106
        Label1.Text = "قط"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Location = New System.Drawing.Point(787, 74)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(78, 19)
        Label30.TabIndex = 156
        Label30.Text = "هويه ⇐  رقم"
        Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TolBtn
        '
        Me.TolBtn.AddNewItem = Nothing
        Me.TolBtn.AutoSize = False
        Me.TolBtn.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TolBtn.CountItem = Nothing
        Me.TolBtn.DeleteItem = Nothing
        Me.TolBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TolBtn.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TolBtn.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TolBtn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BNew, Me.ToolStripSeparator1, Me.BSav, Me.ToolStripSeparator2, Me.BEdt, Me.ToolStripSeparator3, Me.BDelt, Me.ToolStripSeparator4, Me.BFind, Me.ToolStripSeparator5, Me.BImag, Me.ToolStripSeparator9, Me.BPrnt, Me.BExt, Me.ToolStripSeparator6})
        Me.TolBtn.Location = New System.Drawing.Point(0, 433)
        Me.TolBtn.MoveFirstItem = Nothing
        Me.TolBtn.MoveLastItem = Nothing
        Me.TolBtn.MoveNextItem = Nothing
        Me.TolBtn.MovePreviousItem = Nothing
        Me.TolBtn.Name = "TolBtn"
        Me.TolBtn.PositionItem = Nothing
        Me.TolBtn.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.TolBtn.Size = New System.Drawing.Size(874, 51)
        Me.TolBtn.TabIndex = 23
        Me.TolBtn.TabStop = True
        Me.TolBtn.Text = "تااكد يا باشا,,من المعلومات!"
        '
        'BNew
        '
        Me.BNew.Enabled = False
        Me.BNew.ForeColor = System.Drawing.Color.White
        Me.BNew.Image = My.Resources.Resources.Add
        Me.BNew.Name = "BNew"
        Me.BNew.RightToLeftAutoMirrorImage = True
        Me.BNew.Size = New System.Drawing.Size(84, 48)
        Me.BNew.Text = "جديد (N)"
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
        Me.BSav.Size = New System.Drawing.Size(82, 48)
        Me.BSav.Text = "حفظ (Ctrl+S)"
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
        Me.BEdt.Image = My.Resources.Resources.Edit
        Me.BEdt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(91, 48)
        Me.BEdt.Text = "تعديل (Ctrl+E)"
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
        Me.BDelt.Size = New System.Drawing.Size(85, 48)
        Me.BDelt.Text = "حذف (Del)"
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
        Me.BFind.Image = My.Resources.Resources.Find
        Me.BFind.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BFind.Name = "BFind"
        Me.BFind.Size = New System.Drawing.Size(78, 48)
        Me.BFind.Text = "بحث (F5)"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 51)
        '
        'BImag
        '
        Me.BImag.Enabled = False
        Me.BImag.ForeColor = System.Drawing.Color.White
        Me.BImag.Image = My.Resources.Resources.Images
        Me.BImag.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BImag.Name = "BImag"
        Me.BImag.Size = New System.Drawing.Size(113, 48)
        Me.BImag.Text = "صورة (F10)"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 51)
        '
        'BPrnt
        '
        Me.BPrnt.Enabled = False
        Me.BPrnt.ForeColor = System.Drawing.Color.White
        Me.BPrnt.Image = My.Resources.Resources.printer
        Me.BPrnt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.Size = New System.Drawing.Size(101, 48)
        Me.BPrnt.Text = "طباعة (F12)"
        '
        'BExt
        '
        Me.BExt.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExt.ForeColor = System.Drawing.Color.White
        Me.BExt.Image = My.Resources.Resources.Exite
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(93, 48)
        Me.BExt.Text = "خروج (Esc)"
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
        Me.Tnql.BindingSource = Me.MalakBindingSource
        Me.Tnql.CountItem = Me.ToolStripLabel1
        Me.Tnql.CountItemFormat = "/ {0} كود"
        Me.Tnql.DeleteItem = Nothing
        Me.Tnql.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tnql.Enabled = False
        Me.Tnql.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Tnql.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tnql.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Add_New, Me.MovFrst, Me.Movprv, Me.ToolStripSeparator7, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator8, Me.MovNxt, Me.MovLast, Me.ToolStripLabel2, Me.TSDViowRow, Me.ViowRowLbl})
        Me.Tnql.Location = New System.Drawing.Point(0, 484)
        Me.Tnql.MoveFirstItem = Me.MovFrst
        Me.Tnql.MoveLastItem = Me.MovLast
        Me.Tnql.MoveNextItem = Me.MovNxt
        Me.Tnql.MovePreviousItem = Me.Movprv
        Me.Tnql.Name = "Tnql"
        Me.Tnql.PositionItem = Me.ToolStripTextBox1
        Me.Tnql.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tnql.Size = New System.Drawing.Size(874, 25)
        Me.Tnql.TabIndex = 79
        Me.Tnql.Text = "تااكد يا باشا,,من المعلومات!"
        '
        'MalakBindingSource
        '
        Me.MalakBindingSource.DataMember = "Malak"
        Me.MalakBindingSource.DataSource = Me.ZenmeRixDataSet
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
        Me.ToolStripLabel1.Size = New System.Drawing.Size(50, 22)
        Me.ToolStripLabel1.Text = "/ # كود"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripLabel1.ToolTipText = "اجمالى عدد السجلات"
        '
        'Add_New
        '
        Me.Add_New.AutoSize = False
        Me.Add_New.Enabled = False
        Me.Add_New.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Add_New.ForeColor = System.Drawing.Color.White
        Me.Add_New.Name = "Add_New"
        Me.Add_New.Size = New System.Drawing.Size(100, 22)
        '
        'MovFrst
        '
        Me.MovFrst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovFrst.Image = My.Resources.Resources.Prev
        Me.MovFrst.Name = "MovFrst"
        Me.MovFrst.RightToLeftAutoMirrorImage = True
        Me.MovFrst.Size = New System.Drawing.Size(23, 22)
        Me.MovFrst.Text = "الحركة فيرست"
        '
        'Movprv
        '
        Me.Movprv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Movprv.Image = My.Resources.Resources.MoveLeft
        Me.Movprv.Name = "Movprv"
        Me.Movprv.RightToLeftAutoMirrorImage = True
        Me.Movprv.Size = New System.Drawing.Size(23, 22)
        Me.Movprv.Text = "الحركة السابقة"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "رقم الحركة"
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox1.ForeColor = System.Drawing.Color.White
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(114, 25)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolStripTextBox1.ToolTipText = "رقم الحركة الحالية"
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
        Me.MovNxt.Text = "الحركة التاليه"
        '
        'MovLast
        '
        Me.MovLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovLast.Image = My.Resources.Resources.Next
        Me.MovLast.Name = "MovLast"
        Me.MovLast.RightToLeftAutoMirrorImage = True
        Me.MovLast.Size = New System.Drawing.Size(23, 22)
        Me.MovLast.Text = "الحركة الأخيرة"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(84, 22)
        Me.ToolStripLabel2.Text = "عدد الصفوف:"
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
        Me.TSDViowRow.Text = "عدد الصفوف"
        Me.TSDViowRow.ToolTipText = "عدد الصفوف التى سوف تعرض "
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
        Me.TSM1000.Text = "1000 الف صف"
        '
        'TSM500
        '
        Me.TSM500.Name = "TSM500"
        Me.TSM500.Size = New System.Drawing.Size(161, 22)
        Me.TSM500.Text = "500 الف صف"
        '
        'TSM100
        '
        Me.TSM100.Name = "TSM100"
        Me.TSM100.Size = New System.Drawing.Size(161, 22)
        Me.TSM100.Text = "100 مئة صف"
        '
        'TSM50
        '
        Me.TSM50.Name = "TSM50"
        Me.TSM50.Size = New System.Drawing.Size(161, 22)
        Me.TSM50.Text = "50 خمسون صف"
        '
        'TSM25
        '
        Me.TSM25.Name = "TSM25"
        Me.TSM25.Size = New System.Drawing.Size(161, 22)
        Me.TSM25.Text = "25 خمسة وعشرون صف"
        '
        'TSM10
        '
        Me.TSM10.Name = "TSM10"
        Me.TSM10.Size = New System.Drawing.Size(161, 22)
        Me.TSM10.Text = "10 عشرة صفوف"
        '
        'TSM5
        '
        Me.TSM5.Name = "TSM5"
        Me.TSM5.Size = New System.Drawing.Size(161, 22)
        Me.TSM5.Text = "5 خمسة صفوف"
        '
        'TSM1
        '
        Me.TSM1.Name = "TSM1"
        Me.TSM1.Size = New System.Drawing.Size(161, 22)
        Me.TSM1.Text = "1 صف واحد"
        '
        'ViowRowLbl
        '
        Me.ViowRowLbl.ForeColor = System.Drawing.Color.White
        Me.ViowRowLbl.Name = "ViowRowLbl"
        Me.ViowRowLbl.Size = New System.Drawing.Size(16, 22)
        Me.ViowRowLbl.Text = "0"
        '
        'MalkIDTx
        '
        Me.MalkIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MalkIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalakBindingSource, "MalkID", True))
        Me.MalkIDTx.Enabled = False
        Me.MalkIDTx.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.MalkIDTx.Location = New System.Drawing.Point(26, 19)
        Me.MalkIDTx.Name = "MalkIDTx"
        Me.MalkIDTx.Size = New System.Drawing.Size(16, 10)
        Me.MalkIDTx.TabIndex = 80
        '
        'CITYBindingSource
        '
        Me.CITYBindingSource.DataMember = "Cities"
        Me.CITYBindingSource.DataSource = Me.ZenmeRixDataSet
        '
        'COUNTRYBindingSource
        '
        Me.COUNTRYBindingSource.DataMember = "Countries"
        Me.COUNTRYBindingSource.DataSource = Me.ZenmeRixDataSet
        '
        'OleDbDataAdapter2
        '
        Me.OleDbDataAdapter2.DeleteCommand = Me.DeleteCommand3
        Me.OleDbDataAdapter2.InsertCommand = Me.InsertCommand3
        Me.OleDbDataAdapter2.SelectCommand = Me.OleDbCommand15
        Me.OleDbDataAdapter2.UpdateCommand = Me.UpdateCommand3
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.DeleteCommand2
        Me.OleDbDataAdapter1.InsertCommand = Me.InsertCommand2
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbCommand11
        Me.OleDbDataAdapter1.UpdateCommand = Me.UpdateCommand2
        '
        'OleDbDataAdapter3
        '
        Me.OleDbDataAdapter3.DeleteCommand = Me.DeleteCommand4
        Me.OleDbDataAdapter3.InsertCommand = Me.InsertCommand4
        Me.OleDbDataAdapter3.SelectCommand = Me.OleDbCommand19
        Me.OleDbDataAdapter3.UpdateCommand = Me.UpdateCommand4
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.SkyBlue
        Me.Panel4.Location = New System.Drawing.Point(14, 161)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(841, 11)
        Me.Panel4.TabIndex = 128
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.IDTypTx)
        Me.Panel2.Controls.Add(Label30)
        Me.Panel2.Controls.Add(Me.MasdrhaTx)
        Me.Panel2.Controls.Add(Me.TabControl1)
        Me.Panel2.Controls.Add(Me.IqamaNoTx)
        Me.Panel2.Controls.Add(Me.NationCb)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Label12)
        Me.Panel2.Controls.Add(Me.CityCb)
        Me.Panel2.Controls.Add(BankAccNoLbl)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.CountryCb)
        Me.Panel2.Controls.Add(BankNamLbl)
        Me.Panel2.Controls.Add(Me.BoxTx)
        Me.Panel2.Controls.Add(Label29)
        Me.Panel2.Controls.Add(Me.DatTx)
        Me.Panel2.Controls.Add(Label5)
        Me.Panel2.Controls.Add(Me.MalkNoTx)
        Me.Panel2.Controls.Add(Label24)
        Me.Panel2.Controls.Add(IqamaNoLbl)
        Me.Panel2.Controls.Add(Me.MalkNamATx)
        Me.Panel2.Controls.Add(Label21)
        Me.Panel2.Controls.Add(Me.DatDP)
        Me.Panel2.Controls.Add(Label20)
        Me.Panel2.Controls.Add(Me.PBoxTx)
        Me.Panel2.Controls.Add(Me.AdresTx)
        Me.Panel2.Controls.Add(Label14)
        Me.Panel2.Controls.Add(NoteLbl)
        Me.Panel2.Controls.Add(Me.MalkIDTx)
        Me.Panel2.Controls.Add(Me.Teltx1)
        Me.Panel2.Controls.Add(Me.Teltx0)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 46)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(868, 384)
        Me.Panel2.TabIndex = 124
        '
        'IDTypTx
        '
        Me.IDTypTx.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.IDTypTx.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.IDTypTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalakBindingSource, "IDTyp", True))
        Me.IDTypTx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IDTypTx.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.IDTypTx.FormattingEnabled = True
        Me.IDTypTx.Items.AddRange(New Object() {"جواز سافر", "إقامة مهن حرة", "هوية وطنية", "هوية مقيم", "هوية اطفال", "هوية زائر"})
        Me.IDTypTx.Location = New System.Drawing.Point(618, 71)
        Me.IDTypTx.Name = "IDTypTx"
        Me.IDTypTx.Size = New System.Drawing.Size(171, 24)
        Me.IDTypTx.TabIndex = 157
        '
        'MasdrhaTx
        '
        Me.MasdrhaTx.BackColor = System.Drawing.Color.White
        Me.MasdrhaTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalakBindingSource, "Masdrha", True))
        Me.MasdrhaTx.Location = New System.Drawing.Point(14, 130)
        Me.MasdrhaTx.MaxLength = 50
        Me.MasdrhaTx.Name = "MasdrhaTx"
        Me.MasdrhaTx.ReadOnly = True
        Me.MasdrhaTx.Size = New System.Drawing.Size(210, 26)
        Me.MasdrhaTx.TabIndex = 5
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(14, 165)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.RightToLeftLayout = True
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(841, 218)
        Me.TabControl1.TabIndex = 21
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.HomTelTx)
        Me.TabPage1.Controls.Add(Label4)
        Me.TabPage1.Controls.Add(Me.URLTx)
        Me.TabPage1.Controls.Add(Me.ButDiale4)
        Me.TabPage1.Controls.Add(GmailLbl)
        Me.TabPage1.Controls.Add(Me.WorkTelTx)
        Me.TabPage1.Controls.Add(LivLbl)
        Me.TabPage1.Controls.Add(Me.ButDiale2)
        Me.TabPage1.Controls.Add(Me.EmilTx)
        Me.TabPage1.Controls.Add(FaxLbl)
        Me.TabPage1.Controls.Add(Me.ButDiale3)
        Me.TabPage1.Controls.Add(Me.JobTx)
        Me.TabPage1.Controls.Add(MobilLbl)
        Me.TabPage1.Controls.Add(Me.ButDiale1)
        Me.TabPage1.Controls.Add(Me.NotsTx)
        Me.TabPage1.Controls.Add(WatsLbl)
        Me.TabPage1.Controls.Add(TeleLbl)
        Me.TabPage1.Controls.Add(FirsNameLbl)
        Me.TabPage1.Controls.Add(Me.MobilTx)
        Me.TabPage1.Controls.Add(Me.FaxNoTx)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(833, 187)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "اتصالات"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'HomTelTx
        '
        Me.HomTelTx.BackColor = System.Drawing.Color.White
        Me.HomTelTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalakBindingSource, "HomTel", True))
        Me.HomTelTx.Location = New System.Drawing.Point(565, 4)
        Me.HomTelTx.MaxLength = 15
        Me.HomTelTx.Name = "HomTelTx"
        Me.HomTelTx.ReadOnly = True
        Me.HomTelTx.Size = New System.Drawing.Size(171, 26)
        Me.HomTelTx.TabIndex = 13
        '
        'URLTx
        '
        Me.URLTx.BackColor = System.Drawing.Color.White
        Me.URLTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalakBindingSource, "URL", True))
        Me.URLTx.Location = New System.Drawing.Point(8, 64)
        Me.URLTx.MaxLength = 100
        Me.URLTx.Name = "URLTx"
        Me.URLTx.ReadOnly = True
        Me.URLTx.Size = New System.Drawing.Size(421, 26)
        Me.URLTx.TabIndex = 19
        '
        'ButDiale4
        '
        Me.ButDiale4.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ButDiale4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButDiale4.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButDiale4.ForeColor = System.Drawing.Color.White
        Me.ButDiale4.Image = CType(resources.GetObject("ButDiale4.Image"), System.Drawing.Image)
        Me.ButDiale4.Location = New System.Drawing.Point(259, 4)
        Me.ButDiale4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButDiale4.Name = "ButDiale4"
        Me.ButDiale4.Size = New System.Drawing.Size(30, 26)
        Me.ButDiale4.TabIndex = 125
        Me.ButDiale4.UseVisualStyleBackColor = False
        '
        'WorkTelTx
        '
        Me.WorkTelTx.BackColor = System.Drawing.Color.White
        Me.WorkTelTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalakBindingSource, "WorkTel", True))
        Me.WorkTelTx.Location = New System.Drawing.Point(565, 34)
        Me.WorkTelTx.MaxLength = 15
        Me.WorkTelTx.Name = "WorkTelTx"
        Me.WorkTelTx.ReadOnly = True
        Me.WorkTelTx.Size = New System.Drawing.Size(171, 26)
        Me.WorkTelTx.TabIndex = 16
        '
        'ButDiale2
        '
        Me.ButDiale2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ButDiale2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButDiale2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButDiale2.ForeColor = System.Drawing.Color.White
        Me.ButDiale2.Image = CType(resources.GetObject("ButDiale2.Image"), System.Drawing.Image)
        Me.ButDiale2.Location = New System.Drawing.Point(532, 34)
        Me.ButDiale2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButDiale2.Name = "ButDiale2"
        Me.ButDiale2.Size = New System.Drawing.Size(30, 26)
        Me.ButDiale2.TabIndex = 124
        Me.ButDiale2.UseVisualStyleBackColor = False
        '
        'EmilTx
        '
        Me.EmilTx.BackColor = System.Drawing.Color.White
        Me.EmilTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalakBindingSource, "Emil", True))
        Me.EmilTx.Location = New System.Drawing.Point(8, 34)
        Me.EmilTx.MaxLength = 100
        Me.EmilTx.Name = "EmilTx"
        Me.EmilTx.ReadOnly = True
        Me.EmilTx.Size = New System.Drawing.Size(421, 26)
        Me.EmilTx.TabIndex = 17
        '
        'ButDiale3
        '
        Me.ButDiale3.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ButDiale3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButDiale3.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButDiale3.ForeColor = System.Drawing.Color.White
        Me.ButDiale3.Image = CType(resources.GetObject("ButDiale3.Image"), System.Drawing.Image)
        Me.ButDiale3.Location = New System.Drawing.Point(532, 64)
        Me.ButDiale3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButDiale3.Name = "ButDiale3"
        Me.ButDiale3.Size = New System.Drawing.Size(30, 26)
        Me.ButDiale3.TabIndex = 123
        Me.ButDiale3.UseVisualStyleBackColor = False
        '
        'JobTx
        '
        Me.JobTx.BackColor = System.Drawing.Color.White
        Me.JobTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalakBindingSource, "Job", True))
        Me.JobTx.Location = New System.Drawing.Point(8, 4)
        Me.JobTx.MaxLength = 30
        Me.JobTx.Name = "JobTx"
        Me.JobTx.ReadOnly = True
        Me.JobTx.Size = New System.Drawing.Size(186, 26)
        Me.JobTx.TabIndex = 15
        '
        'ButDiale1
        '
        Me.ButDiale1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ButDiale1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButDiale1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButDiale1.ForeColor = System.Drawing.Color.White
        Me.ButDiale1.Image = My.Resources.Resources.Viber
        Me.ButDiale1.Location = New System.Drawing.Point(532, 4)
        Me.ButDiale1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButDiale1.Name = "ButDiale1"
        Me.ButDiale1.Size = New System.Drawing.Size(30, 26)
        Me.ButDiale1.TabIndex = 122
        Me.ButDiale1.UseVisualStyleBackColor = False
        '
        'NotsTx
        '
        Me.NotsTx.BackColor = System.Drawing.Color.White
        Me.NotsTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalakBindingSource, "Nots", True))
        Me.NotsTx.Location = New System.Drawing.Point(8, 94)
        Me.NotsTx.MaxLength = 5000
        Me.NotsTx.Multiline = True
        Me.NotsTx.Name = "NotsTx"
        Me.NotsTx.ReadOnly = True
        Me.NotsTx.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NotsTx.Size = New System.Drawing.Size(727, 87)
        Me.NotsTx.TabIndex = 20
        '
        'MobilTx
        '
        Me.MobilTx.BackColor = System.Drawing.Color.White
        Me.MobilTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalakBindingSource, "Mobil", True))
        Me.MobilTx.Location = New System.Drawing.Point(290, 4)
        Me.MobilTx.MaxLength = 15
        Me.MobilTx.Name = "MobilTx"
        Me.MobilTx.ReadOnly = True
        Me.MobilTx.Size = New System.Drawing.Size(139, 26)
        Me.MobilTx.TabIndex = 14
        '
        'FaxNoTx
        '
        Me.FaxNoTx.BackColor = System.Drawing.Color.White
        Me.FaxNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalakBindingSource, "FaxNo", True))
        Me.FaxNoTx.Location = New System.Drawing.Point(565, 64)
        Me.FaxNoTx.MaxLength = 15
        Me.FaxNoTx.Name = "FaxNoTx"
        Me.FaxNoTx.ReadOnly = True
        Me.FaxNoTx.Size = New System.Drawing.Size(171, 26)
        Me.FaxNoTx.TabIndex = 18
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Comision_totalCb)
        Me.TabPage2.Controls.Add(Me.BankNew)
        Me.TabPage2.Controls.Add(Label11)
        Me.TabPage2.Controls.Add(Me.PayWayCB)
        Me.TabPage2.Controls.Add(Me.BankNamCB)
        Me.TabPage2.Controls.Add(DestiLbl)
        Me.TabPage2.Controls.Add(Me.BankAccNoTx)
        Me.TabPage2.Controls.Add(PBoxLbl)
        Me.TabPage2.Controls.Add(CityLbl)
        Me.TabPage2.Controls.Add(Label1)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.ComisionTx)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(833, 187)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "حسابات"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Comision_totalCb
        '
        Me.Comision_totalCb.AutoSize = True
        Me.Comision_totalCb.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.MalakBindingSource, "Comision_total", True))
        Me.Comision_totalCb.Location = New System.Drawing.Point(293, 119)
        Me.Comision_totalCb.Name = "Comision_totalCb"
        Me.Comision_totalCb.Size = New System.Drawing.Size(249, 23)
        Me.Comision_totalCb.TabIndex = 144
        Me.Comision_totalCb.Text = "عمولة على كل راتب مدفوع للمالك"
        Me.Comision_totalCb.UseVisualStyleBackColor = True
        Me.Comision_totalCb.Visible = False
        '
        'BankNew
        '
        Me.BankNew.BackColor = System.Drawing.SystemColors.HotTrack
        Me.BankNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BankNew.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BankNew.ForeColor = System.Drawing.Color.White
        Me.BankNew.Location = New System.Drawing.Point(319, 19)
        Me.BankNew.Name = "BankNew"
        Me.BankNew.Size = New System.Drawing.Size(39, 27)
        Me.BankNew.TabIndex = 143
        Me.BankNew.Text = "اضف"
        Me.BankNew.UseVisualStyleBackColor = False
        '
        'PayWayCB
        '
        Me.PayWayCB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PayWayCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalakBindingSource, "Paywayactive", True))
        Me.PayWayCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PayWayCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PayWayCB.FormattingEnabled = True
        Me.PayWayCB.Items.AddRange(New Object() {"خصم من الراتب المدفوع", "بالمصروفات", "دورية", "غير دورية"})
        Me.PayWayCB.Location = New System.Drawing.Point(529, 83)
        Me.PayWayCB.MaxLength = 50
        Me.PayWayCB.Name = "PayWayCB"
        Me.PayWayCB.Size = New System.Drawing.Size(133, 26)
        Me.PayWayCB.TabIndex = 24
        '
        'BankNamCB
        '
        Me.BankNamCB.BackColor = System.Drawing.Color.SkyBlue
        Me.BankNamCB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalakBindingSource, "BankName", True))
        Me.BankNamCB.DataSource = Me.BANKBindingSource
        Me.BankNamCB.DisplayMember = "NAM"
        Me.BankNamCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BankNamCB.FormattingEnabled = True
        Me.BankNamCB.Location = New System.Drawing.Point(360, 19)
        Me.BankNamCB.MaxLength = 99
        Me.BankNamCB.Name = "BankNamCB"
        Me.BankNamCB.Size = New System.Drawing.Size(302, 26)
        Me.BankNamCB.TabIndex = 22
        Me.BankNamCB.ValueMember = "NAM"
        '
        'BANKBindingSource
        '
        Me.BANKBindingSource.DataMember = "Bank"
        Me.BANKBindingSource.DataSource = Me.ZenmeRixDataSet
        '
        'BankAccNoTx
        '
        Me.BankAccNoTx.BackColor = System.Drawing.Color.White
        Me.BankAccNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalakBindingSource, "BankAccNo", True))
        Me.BankAccNoTx.Location = New System.Drawing.Point(360, 52)
        Me.BankAccNoTx.MaxLength = 50
        Me.BankAccNoTx.Name = "BankAccNoTx"
        Me.BankAccNoTx.ReadOnly = True
        Me.BankAccNoTx.Size = New System.Drawing.Size(302, 26)
        Me.BankAccNoTx.TabIndex = 23
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.Location = New System.Drawing.Point(22, 141)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(526, 38)
        Me.Label6.TabIndex = 145
        Me.Label6.Text = "المدفوع الراتب من الاقامات تجديد مصاريف من خصم Private between कुछ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "الجوازات مصاريف مثل مزايا من خصم OR भन्दा धेरै" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "الدوام خارج التشغيلي الدخل باقي زيادة من كل من خصم OF" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label6.Visible = False
        '
        'ComisionTx
        '
        Me.ComisionTx.BackColor = System.Drawing.Color.White
        Me.ComisionTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalakBindingSource, "Comision", True))
        Me.ComisionTx.Location = New System.Drawing.Point(597, 117)
        Me.ComisionTx.MaxLength = 15
        Me.ComisionTx.Name = "ComisionTx"
        Me.ComisionTx.ReadOnly = True
        Me.ComisionTx.Size = New System.Drawing.Size(66, 26)
        Me.ComisionTx.TabIndex = 146
        Me.ComisionTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IqamaNoTx
        '
        Me.IqamaNoTx.BackColor = System.Drawing.Color.White
        Me.IqamaNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalakBindingSource, "IqamaNo", True))
        Me.IqamaNoTx.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.IqamaNoTx.ForeColor = System.Drawing.Color.Black
        Me.IqamaNoTx.Location = New System.Drawing.Point(412, 71)
        Me.IqamaNoTx.MaxLength = 15
        Me.IqamaNoTx.Multiline = True
        Me.IqamaNoTx.Name = "IqamaNoTx"
        Me.IqamaNoTx.ReadOnly = True
        Me.IqamaNoTx.Size = New System.Drawing.Size(152, 26)
        Me.IqamaNoTx.TabIndex = 3
        Me.IqamaNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NationCb
        '
        Me.NationCb.BackColor = System.Drawing.Color.SkyBlue
        Me.NationCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MalakBindingSource, "NationID", True))
        Me.NationCb.DataSource = Me.NATIONALITY_BindingSource
        Me.NationCb.DisplayMember = "Nationality"
        Me.NationCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NationCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NationCb.FormattingEnabled = True
        Me.NationCb.Location = New System.Drawing.Point(14, 40)
        Me.NationCb.Name = "NationCb"
        Me.NationCb.Size = New System.Drawing.Size(140, 26)
        Me.NationCb.TabIndex = 6
        Me.NationCb.ValueMember = "ID"
        '
        'NATIONALITY_BindingSource
        '
        Me.NATIONALITY_BindingSource.DataMember = "Countries"
        Me.NATIONALITY_BindingSource.DataSource = Me.ZenmeRixDataSet
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.SkyBlue
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Location = New System.Drawing.Point(14, 12)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(841, 24)
        Me.Panel3.TabIndex = 127
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(732, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(109, 17)
        Me.Label3.TabIndex = 127
        Me.Label3.Text = "الشخصية البيانات"
        '
        'CityCb
        '
        Me.CityCb.BackColor = System.Drawing.Color.SkyBlue
        Me.CityCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MalakBindingSource, "BirthCity", True))
        Me.CityCb.DataSource = Me.CITYBindingSource
        Me.CityCb.DisplayMember = "NAM"
        Me.CityCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CityCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CityCb.FormattingEnabled = True
        Me.CityCb.Location = New System.Drawing.Point(412, 98)
        Me.CityCb.Name = "CityCb"
        Me.CityCb.Size = New System.Drawing.Size(152, 26)
        Me.CityCb.TabIndex = 10
        Me.CityCb.ValueMember = "ID"
        '
        'CountryCb
        '
        Me.CountryCb.BackColor = System.Drawing.Color.SkyBlue
        Me.CountryCb.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MalakBindingSource, "BirthCountry", True))
        Me.CountryCb.DataSource = Me.COUNTRYBindingSource
        Me.CountryCb.DisplayMember = "NAM"
        Me.CountryCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CountryCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CountryCb.FormattingEnabled = True
        Me.CountryCb.Location = New System.Drawing.Point(618, 98)
        Me.CountryCb.Name = "CountryCb"
        Me.CountryCb.Size = New System.Drawing.Size(171, 26)
        Me.CountryCb.TabIndex = 9
        Me.CountryCb.ValueMember = "ID"
        '
        'BoxTx
        '
        Me.BoxTx.BackColor = System.Drawing.Color.White
        Me.BoxTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalakBindingSource, "Box", True))
        Me.BoxTx.Location = New System.Drawing.Point(223, 100)
        Me.BoxTx.MaxLength = 8
        Me.BoxTx.Name = "BoxTx"
        Me.BoxTx.ReadOnly = True
        Me.BoxTx.Size = New System.Drawing.Size(138, 26)
        Me.BoxTx.TabIndex = 7
        '
        'DatTx
        '
        Me.DatTx.BackColor = System.Drawing.Color.White
        Me.DatTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DatTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalakBindingSource, "DatTx", True))
        Me.DatTx.Location = New System.Drawing.Point(254, 74)
        Me.DatTx.MaxLength = 12
        Me.DatTx.Name = "DatTx"
        Me.DatTx.ReadOnly = True
        Me.DatTx.Size = New System.Drawing.Size(105, 19)
        Me.DatTx.TabIndex = 4
        Me.DatTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MalkNoTx
        '
        Me.MalkNoTx.BackColor = System.Drawing.Color.White
        Me.MalkNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalakBindingSource, "Registration_NO", True))
        Me.MalkNoTx.ForeColor = System.Drawing.Color.Red
        Me.MalkNoTx.Location = New System.Drawing.Point(643, 42)
        Me.MalkNoTx.MaxLength = 12
        Me.MalkNoTx.Name = "MalkNoTx"
        Me.MalkNoTx.ReadOnly = True
        Me.MalkNoTx.Size = New System.Drawing.Size(146, 26)
        Me.MalkNoTx.TabIndex = 1
        Me.MalkNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MalkNamATx
        '
        Me.MalkNamATx.BackColor = System.Drawing.Color.White
        Me.MalkNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalakBindingSource, "Title", True))
        Me.MalkNamATx.Location = New System.Drawing.Point(223, 42)
        Me.MalkNamATx.MaxLength = 50
        Me.MalkNamATx.Name = "MalkNamATx"
        Me.MalkNamATx.ReadOnly = True
        Me.MalkNamATx.Size = New System.Drawing.Size(341, 26)
        Me.MalkNamATx.TabIndex = 2
        '
        'DatDP
        '
        Me.DatDP.CalendarForeColor = System.Drawing.Color.Red
        Me.DatDP.CustomFormat = "dd/MM/yyyy"
        Me.DatDP.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.MalakBindingSource, "BirthDate", True))
        Me.DatDP.DropDownAlign = System.Windows.Forms.LeftRightAlignment.Right
        Me.DatDP.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DatDP.Location = New System.Drawing.Point(223, 71)
        Me.DatDP.Name = "DatDP"
        Me.DatDP.RightToLeftLayout = True
        Me.DatDP.ShowCheckBox = True
        Me.DatDP.Size = New System.Drawing.Size(138, 26)
        Me.DatDP.TabIndex = 4
        '
        'PBoxTx
        '
        Me.PBoxTx.BackColor = System.Drawing.Color.White
        Me.PBoxTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalakBindingSource, "PBox", True))
        Me.PBoxTx.Location = New System.Drawing.Point(14, 100)
        Me.PBoxTx.MaxLength = 8
        Me.PBoxTx.Name = "PBoxTx"
        Me.PBoxTx.ReadOnly = True
        Me.PBoxTx.Size = New System.Drawing.Size(140, 26)
        Me.PBoxTx.TabIndex = 8
        '
        'AdresTx
        '
        Me.AdresTx.BackColor = System.Drawing.Color.White
        Me.AdresTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MalakBindingSource, "Adress", True))
        Me.AdresTx.Location = New System.Drawing.Point(361, 130)
        Me.AdresTx.Name = "AdresTx"
        Me.AdresTx.ReadOnly = True
        Me.AdresTx.Size = New System.Drawing.Size(428, 26)
        Me.AdresTx.TabIndex = 12
        '
        'Teltx1
        '
        Me.Teltx1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Teltx1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CITYBindingSource, "Kafel", True))
        Me.Teltx1.Enabled = False
        Me.Teltx1.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.Teltx1.Location = New System.Drawing.Point(38, 20)
        Me.Teltx1.Name = "Teltx1"
        Me.Teltx1.Size = New System.Drawing.Size(16, 10)
        Me.Teltx1.TabIndex = 130
        '
        'Teltx0
        '
        Me.Teltx0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Teltx0.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.COUNTRYBindingSource, "Kafel", True))
        Me.Teltx0.Enabled = False
        Me.Teltx0.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.Teltx0.Location = New System.Drawing.Point(38, 19)
        Me.Teltx0.Name = "Teltx0"
        Me.Teltx0.Size = New System.Drawing.Size(16, 10)
        Me.Teltx0.TabIndex = 129
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.SkyBlue
        Me.Panel5.Controls.Add(Me.TypSerch)
        Me.Panel5.Controls.Add(Me.SerchTx)
        Me.Panel5.Controls.Add(Me.TypFld)
        Me.Panel5.Controls.Add(DatLbl)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(874, 43)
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
        Me.TypSerch.Text = "بحث كامل الحقل"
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
        Me.TypFld.BackColor = System.Drawing.Color.SkyBlue
        Me.TypFld.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.MalakBindingSource, "Masdrha", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.TypFld.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TypFld.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TypFld.FormattingEnabled = True
        Me.TypFld.Items.AddRange(New Object() {"_(البسيطه) الكاملة البيانات", "رقم الملف", "دفتر العائلة رقم", "العمر رقم", "الوظيفة", "جنسية/ البلد", "الاسم", "مدينة الاقامة", "الرقم المسلسل", "رقم الهاتف", "دفتر العائلة المدينة"})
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
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(874, 472)
        Me.TableLayoutPanel1.TabIndex = 131
        '
        'FRec
        '
        Me.FRec.AutoSize = True
        Me.FRec.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.FRec.ForeColor = System.Drawing.Color.Red
        Me.FRec.Location = New System.Drawing.Point(594, 40)
        Me.FRec.Name = "FRec"
        Me.FRec.Size = New System.Drawing.Size(12, 17)
        Me.FRec.TabIndex = 133
        Me.FRec.Text = "_"
        Me.FRec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MALKOleDbDataAdapter
        '
        Me.MALKOleDbDataAdapter.DeleteCommand = Me.DeleteCommand1
        Me.MALKOleDbDataAdapter.InsertCommand = Me.InsertCommand1
        Me.MALKOleDbDataAdapter.SelectCommand = Me.OleDbCommand7
        Me.MALKOleDbDataAdapter.UpdateCommand = Me.UpdateCommand1
        '
        'Malak
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(874, 472)
        Me.Controls.Add(Me.FRec)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Malak"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "بيانات المالك"
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TolBtn.ResumeLayout(False)
        Me.TolBtn.PerformLayout()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tnql.ResumeLayout(False)
        Me.Tnql.PerformLayout()
        CType(Me.MalakBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CITYBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.COUNTRYBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.BANKBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NATIONALITY_BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
