Partial Class DofatEgr
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer (written from the form's declarations, the code that
    'uses them and the grid columns it reads; the column order keeps the indexes CalcDofatSums and
    'DofatTbleDGV_CellContentClick read: 5 VatTax, 6 Monte, 7 MontNonVat, 8 SandNo, 12 SandID, 17 BillNo).
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.AqareDS = New ZenmeRix.ZenmeRixDataSet()
        Me.DofatBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.DofatTbleBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.DofatTA = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.DofatTbleTA = New System.Data.OleDb.OleDbDataAdapter()
        Me.CheckTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Tol_Btn = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BSav = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BEdt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BDelt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BPrnt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SpltDofat = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.BExt = New System.Windows.Forms.ToolStripButton()
        Me.DY1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DY2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DY3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WEK1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WEK2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WEK3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MONTH1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MONTH2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MONTH3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MONTH4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MONTH6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.YER1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LIN1 = New System.Windows.Forms.ToolStripSeparator()
        Me.OTHER = New System.Windows.Forms.ToolStripMenuItem()
        Me.TypTx = New System.Windows.Forms.ToolStripComboBox()
        Me.RqmTx = New System.Windows.Forms.ToolStripTextBox()
        Me.Kht = New System.Windows.Forms.ToolStripSeparator()
        Me.OkTx = New System.Windows.Forms.ToolStripMenuItem()
        Me.CM_Sadad = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SadadF = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bill = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.AkdNoTx = New System.Windows.Forms.TextBox()
        Me.AqarNoTx = New System.Windows.Forms.TextBox()
        Me.AqarNamATx = New System.Windows.Forms.TextBox()
        Me.MalkNoTx = New System.Windows.Forms.TextBox()
        Me.MalkNamATx = New System.Windows.Forms.TextBox()
        Me.AmelNoTx = New System.Windows.Forms.TextBox()
        Me.AmelNamATx = New System.Windows.Forms.TextBox()
        Me.Start_egarTx = New System.Windows.Forms.TextBox()
        Me.End_egarTx = New System.Windows.Forms.TextBox()
        Me.MonteTx = New System.Windows.Forms.TextBox()
        Me.VatTaxTx = New System.Windows.Forms.TextBox()
        Me.EgarNoTaxTx = New System.Windows.Forms.TextBox()
        Me.StartEgarTx = New System.Windows.Forms.DateTimePicker()
        Me.EndEgarTx = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Egar_PricLabel = New System.Windows.Forms.Label()
        Me.AkdTyplb = New System.Windows.Forms.Label()
        Me.DofatIDTx = New System.Windows.Forms.Label()
        Me.TaxEgarLb = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.ContDG = New System.Windows.Forms.Label()
        Me.SumDG = New System.Windows.Forms.Label()
        Me.MNonVatDG = New System.Windows.Forms.Label()
        Me.VatDG = New System.Windows.Forms.Label()
        Me.MsddDG = New System.Windows.Forms.Label()
        Me.BlncDG = New System.Windows.Forms.Label()
        Me.DofatTbleDGV = New System.Windows.Forms.DataGridView()
        Me.DofatNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatMnTx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatToTx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wsf = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Msdd = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.VatTax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Monte = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MontNonVat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SandNo = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.TblID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DofatID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatMn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SandID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatTo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Emil = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Smss = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Srch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BillNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PanelEdt = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel()
        Me.DofatNoTx = New System.Windows.Forms.TextBox()
        Me.DatMnP = New System.Windows.Forms.DateTimePicker()
        Me.DatToP = New System.Windows.Forms.DateTimePicker()
        Me.MontNonVatTx = New System.Windows.Forms.TextBox()
        Me.VatTaxDofTx = New System.Windows.Forms.TextBox()
        Me.MonteTxDof = New System.Windows.Forms.Label()
        Me.WsfTx = New System.Windows.Forms.TextBox()
        Me.SandNoTx = New System.Windows.Forms.Label()
        Me.MsddCb = New System.Windows.Forms.CheckBox()
        Me.OkBut = New System.Windows.Forms.Button()
        Me.DeltBut = New System.Windows.Forms.Button()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.DatMen = New System.Windows.Forms.Label()
        Me.DatToo = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        CType(Me.AqareDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DofatBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DofatTbleBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tol_Btn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DofatTbleDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tol_Btn.SuspendLayout()
        Me.CM_Sadad.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.PanelEdt.SuspendLayout()
        Me.SuspendLayout()
        '
        'AqareDS
        '
        Me.AqareDS.DataSetName = "ZenmeRixDataSet"
        Me.AqareDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.DofatBS.DataMember = "Dofat"
        Me.DofatBS.DataSource = Me.AqareDS
        Me.DofatTbleBS.DataMember = "DofatTble"
        Me.DofatTbleBS.DataSource = Me.AqareDS
        Me.DofatTA.SelectCommand = Me.OleDbSelectCommand1
        Me.DofatTA.InsertCommand = Me.OleDbInsertCommand1
        Me.DofatTA.UpdateCommand = Me.OleDbUpdateCommand1
        Me.DofatTA.DeleteCommand = Me.OleDbDeleteCommand1
        Me.DofatTbleTA.SelectCommand = Me.OleDbSelectCommand2
        Me.DofatTbleTA.InsertCommand = Me.OleDbInsertCommand2
        Me.DofatTbleTA.UpdateCommand = Me.OleDbUpdateCommand2
        Me.DofatTbleTA.DeleteCommand = Me.OleDbDeleteCommand2
        '
        'CheckTimer (the licence check, ChkActv)
        '
        Me.CheckTimer.Interval = 60000
        Me.CheckTimer.Enabled = True
        '
        'Tol_Btn
        '
        Me.Tol_Btn.AddNewItem = Nothing
        Me.Tol_Btn.BindingSource = Me.DofatTbleBS
        Me.Tol_Btn.CountItem = Nothing
        Me.Tol_Btn.DeleteItem = Nothing
        Me.Tol_Btn.MoveFirstItem = Nothing
        Me.Tol_Btn.MoveLastItem = Nothing
        Me.Tol_Btn.MoveNextItem = Nothing
        Me.Tol_Btn.MovePreviousItem = Nothing
        Me.Tol_Btn.PositionItem = Nothing
        Me.Tol_Btn.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tol_Btn.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tol_Btn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BSav, Me.ToolStripSeparator1, Me.BEdt, Me.ToolStripSeparator2, Me.BDelt, Me.ToolStripSeparator3, Me.BPrnt, Me.ToolStripSeparator4, Me.SpltDofat, Me.ToolStripSeparator6, Me.BExt})
        Me.Tol_Btn.Name = "Tol_Btn"
        Me.BSav.Name = "BSav"
        Me.BSav.Text = "حفظ"
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Text = "تعديل"
        Me.BDelt.Name = "BDelt"
        Me.BDelt.Text = "حذف الكل"
        Me.BPrnt.Name = "BPrnt"
        Me.BPrnt.Text = "طباعة"
        Me.BExt.Name = "BExt"
        Me.BExt.Text = "خـــروج"
        Me.SpltDofat.Name = "SpltDofat"
        Me.SpltDofat.Text = "تقسيط الدفعات"
        Me.SpltDofat.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DY1, Me.DY2, Me.DY3, Me.WEK1, Me.WEK2, Me.WEK3, Me.MONTH1, Me.MONTH2, Me.MONTH3, Me.MONTH4, Me.MONTH6, Me.YER1, Me.LIN1, Me.OTHER})
        Me.DY1.Name = "DY1"
        Me.DY1.Text = "كل يوم"
        Me.DY2.Name = "DY2"
        Me.DY2.Text = "كل يومين"
        Me.DY3.Name = "DY3"
        Me.DY3.Text = "كل ثلاثة أيام"
        Me.WEK1.Name = "WEK1"
        Me.WEK1.Text = "كل أسبوع"
        Me.WEK2.Name = "WEK2"
        Me.WEK2.Text = "كل أسبوعين"
        Me.WEK3.Name = "WEK3"
        Me.WEK3.Text = "كل ثلاثة أسابيع"
        Me.MONTH1.Name = "MONTH1"
        Me.MONTH1.Text = "كل شهر"
        Me.MONTH2.Name = "MONTH2"
        Me.MONTH2.Text = "كل شهرين"
        Me.MONTH3.Name = "MONTH3"
        Me.MONTH3.Text = "كل ثلاثة أشهر"
        Me.MONTH4.Name = "MONTH4"
        Me.MONTH4.Text = "كل أربعة أشهر"
        Me.MONTH6.Name = "MONTH6"
        Me.MONTH6.Text = "كل ستة أشهر"
        Me.YER1.Name = "YER1"
        Me.YER1.Text = "كل سنة"
        Me.OTHER.Name = "OTHER"
        Me.OTHER.Text = "فترة أخرى"
        Me.OkTx.Name = "OkTx"
        Me.OkTx.Text = "تقسيط"
        Me.OTHER.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TypTx, Me.RqmTx, Me.Kht, Me.OkTx})
        Me.TypTx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TypTx.Items.AddRange(New Object() {"يومى", "اسبوعى", "شهرى", "سنوى"})
        Me.TypTx.Name = "TypTx"
        Me.RqmTx.Name = "RqmTx"
        '
        'CM_Sadad
        '
        Me.CM_Sadad.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SadadF, Me.Bill, Me.ToolStripSeparator5, Me.ToolStripMenuItem8})
        Me.CM_Sadad.Name = "CM_Sadad"
        Me.CM_Sadad.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SadadF.Name = "SadadF"
        Me.SadadF.Text = "سداد الدفعة"
        Me.Bill.Name = "Bill"
        Me.Bill.Text = "طباعة الفاتورة"
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Text = "إلغاء الأمر"
        '
        'GroupBox1: the contract the schedule belongs to (DofatBS)
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.AkdNoTx, Me.AkdTyplb, Me.DofatIDTx, Me.AqarNoTx, Me.AqarNamATx, Me.MalkNoTx, Me.MalkNamATx, Me.AmelNoTx, Me.AmelNamATx, Me.Label7, Me.StartEgarTx, Me.Start_egarTx, Me.EndEgarTx, Me.End_egarTx, Me.Egar_PricLabel, Me.MonteTx, Me.VatTaxTx, Me.EgarNoTaxTx, Me.TaxEgarLb})
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(900, 108)
        Me.GroupBox1.Text = "بيانات العقد"
        Me.Label1.Location = New System.Drawing.Point(800, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 22)
        Me.Label1.Text = "رقم العقد :"
        Me.AkdNoTx.Location = New System.Drawing.Point(690, 18)
        Me.AkdNoTx.Name = "AkdNoTx"
        Me.AkdNoTx.Size = New System.Drawing.Size(105, 24)
        Me.AkdNoTx.ReadOnly = True
        Me.AkdNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DofatBS, "AkdNo", True))
        Me.AkdTyplb.Location = New System.Drawing.Point(580, 20)
        Me.AkdTyplb.Name = "AkdTyplb"
        Me.AkdTyplb.Size = New System.Drawing.Size(105, 22)
        Me.AkdTyplb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DofatBS, "AkdTyp", True))
        Me.DofatIDTx.Location = New System.Drawing.Point(540, 20)
        Me.DofatIDTx.Name = "DofatIDTx"
        Me.DofatIDTx.Size = New System.Drawing.Size(35, 22)
        Me.DofatIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DofatBS, "DofatID", True))
        Me.AqarNoTx.Location = New System.Drawing.Point(800, 46)
        Me.AqarNoTx.Name = "AqarNoTx"
        Me.AqarNoTx.Size = New System.Drawing.Size(90, 24)
        Me.AqarNoTx.ReadOnly = True
        Me.AqarNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DofatBS, "AqarNo", True))
        Me.AqarNamATx.Location = New System.Drawing.Point(580, 46)
        Me.AqarNamATx.Name = "AqarNamATx"
        Me.AqarNamATx.Size = New System.Drawing.Size(215, 24)
        Me.AqarNamATx.ReadOnly = True
        Me.AqarNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DofatBS, "AqarNamA", True))
        Me.MalkNoTx.Location = New System.Drawing.Point(490, 46)
        Me.MalkNoTx.Name = "MalkNoTx"
        Me.MalkNoTx.Size = New System.Drawing.Size(85, 24)
        Me.MalkNoTx.ReadOnly = True
        Me.MalkNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DofatBS, "MalkNo", True))
        Me.MalkNamATx.Location = New System.Drawing.Point(290, 46)
        Me.MalkNamATx.Name = "MalkNamATx"
        Me.MalkNamATx.Size = New System.Drawing.Size(195, 24)
        Me.MalkNamATx.ReadOnly = True
        Me.MalkNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DofatBS, "MalkNamA", True))
        Me.AmelNoTx.Location = New System.Drawing.Point(200, 46)
        Me.AmelNoTx.Name = "AmelNoTx"
        Me.AmelNoTx.Size = New System.Drawing.Size(85, 24)
        Me.AmelNoTx.ReadOnly = True
        Me.AmelNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DofatBS, "AmelNo", True))
        Me.AmelNamATx.Location = New System.Drawing.Point(10, 46)
        Me.AmelNamATx.Name = "AmelNamATx"
        Me.AmelNamATx.Size = New System.Drawing.Size(185, 24)
        Me.AmelNamATx.ReadOnly = True
        Me.AmelNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DofatBS, "AmelNamA", True))
        Me.Label7.Location = New System.Drawing.Point(440, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 22)
        Me.Label7.Text = "مدة العقد :"
        Me.StartEgarTx.Location = New System.Drawing.Point(310, 18)
        Me.StartEgarTx.Name = "StartEgarTx"
        Me.StartEgarTx.Size = New System.Drawing.Size(125, 24)
        Me.StartEgarTx.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.StartEgarTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DofatBS, "StartEgar", True))
        Me.Start_egarTx.Location = New System.Drawing.Point(310, 18)
        Me.Start_egarTx.Name = "Start_egarTx"
        Me.Start_egarTx.Size = New System.Drawing.Size(125, 24)
        Me.Start_egarTx.ReadOnly = True
        Me.Start_egarTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DofatBS, "StartEgarTx", True))
        Me.EndEgarTx.Location = New System.Drawing.Point(180, 18)
        Me.EndEgarTx.Name = "EndEgarTx"
        Me.EndEgarTx.Size = New System.Drawing.Size(125, 24)
        Me.EndEgarTx.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.EndEgarTx.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DofatBS, "EndEgar", True))
        Me.End_egarTx.Location = New System.Drawing.Point(180, 18)
        Me.End_egarTx.Name = "End_egarTx"
        Me.End_egarTx.Size = New System.Drawing.Size(125, 24)
        Me.End_egarTx.ReadOnly = True
        Me.End_egarTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DofatBS, "EndEgarTx", True))
        Me.Egar_PricLabel.Location = New System.Drawing.Point(800, 76)
        Me.Egar_PricLabel.Name = "Egar_PricLabel"
        Me.Egar_PricLabel.Size = New System.Drawing.Size(90, 22)
        Me.Egar_PricLabel.Text = "قيمة العقد :"
        Me.MonteTx.Location = New System.Drawing.Point(690, 74)
        Me.MonteTx.Name = "MonteTx"
        Me.MonteTx.Size = New System.Drawing.Size(105, 24)
        Me.MonteTx.ReadOnly = True
        Me.MonteTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DofatBS, "PricEgar", True))
        Me.VatTaxTx.Location = New System.Drawing.Point(580, 74)
        Me.VatTaxTx.Name = "VatTaxTx"
        Me.VatTaxTx.Size = New System.Drawing.Size(105, 24)
        Me.VatTaxTx.ReadOnly = True
        Me.VatTaxTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DofatBS, "VatTax", True))
        Me.EgarNoTaxTx.Location = New System.Drawing.Point(470, 74)
        Me.EgarNoTaxTx.Name = "EgarNoTaxTx"
        Me.EgarNoTaxTx.Size = New System.Drawing.Size(105, 24)
        Me.EgarNoTaxTx.ReadOnly = True
        Me.EgarNoTaxTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DofatBS, "MontNonVat", True))
        Me.TaxEgarLb.Location = New System.Drawing.Point(10, 76)
        Me.TaxEgarLb.Name = "TaxEgarLb"
        Me.TaxEgarLb.Size = New System.Drawing.Size(455, 22)
        Me.TaxEgarLb.Text = ""
        Me.DofatIDTx.Visible = False
        '
        'DofatTbleDGV: the instalments (DofatTbleBS)
        '
        Me.DofatTbleDGV.AllowUserToAddRows = False
        Me.DofatTbleDGV.AllowUserToDeleteRows = False
        Me.DofatTbleDGV.AutoGenerateColumns = False
        Me.DofatTbleDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DofatTbleDGV.ColumnHeadersHeight = 28
        Me.DofatTbleDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DofatNo, Me.DatMnTx, Me.DatToTx, Me.Wsf, Me.Msdd, Me.VatTax, Me.Monte, Me.MontNonVat, Me.SandNo, Me.TblID, Me.DofatID, Me.DatMn, Me.SandID, Me.DatTo, Me.Emil, Me.Smss, Me.Srch, Me.BillNo})
        Me.DofatTbleDGV.DataSource = Me.DofatTbleBS
        Me.DofatTbleDGV.Location = New System.Drawing.Point(12, 114)
        Me.DofatTbleDGV.Name = "DofatTbleDGV"
        Me.DofatTbleDGV.RowHeadersVisible = False
        Me.DofatTbleDGV.RowTemplate.Height = 28
        Me.DofatTbleDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DofatTbleDGV.Size = New System.Drawing.Size(876, 341)
        Me.DofatNo.DataPropertyName = "DofatNo"
        Me.DofatNo.HeaderText = "رقم الدفعة"
        Me.DofatNo.Name = "DofatNo"
        Me.DofatNo.Width = 60
        Me.DofatNo.ReadOnly = True
        Me.DatMnTx.DataPropertyName = "DatMnTx"
        Me.DatMnTx.HeaderText = "بداية الدفعة"
        Me.DatMnTx.Name = "DatMnTx"
        Me.DatMnTx.Width = 100
        Me.DatMnTx.ReadOnly = True
        Me.DatToTx.DataPropertyName = "DatToTx"
        Me.DatToTx.HeaderText = "نهاية الدفعة"
        Me.DatToTx.Name = "DatToTx"
        Me.DatToTx.Width = 100
        Me.DatToTx.ReadOnly = True
        Me.Wsf.DataPropertyName = "Wsf"
        Me.Wsf.HeaderText = "ملاحظات"
        Me.Wsf.Name = "Wsf"
        Me.Wsf.Width = 160
        Me.Msdd.DataPropertyName = "Msdd"
        Me.Msdd.HeaderText = "مسدد"
        Me.Msdd.Name = "Msdd"
        Me.Msdd.Width = 50
        Me.Msdd.ReadOnly = True
        Me.VatTax.DataPropertyName = "VatTax"
        Me.VatTax.HeaderText = "الضريبة"
        Me.VatTax.Name = "VatTax"
        Me.VatTax.Width = 90
        Me.VatTax.ReadOnly = True
        Me.Monte.DataPropertyName = "Monte"
        Me.Monte.HeaderText = "المبلغ"
        Me.Monte.Name = "Monte"
        Me.Monte.Width = 100
        Me.Monte.ReadOnly = True
        Me.MontNonVat.DataPropertyName = "MontNonVat"
        Me.MontNonVat.HeaderText = "قبل الضريبة"
        Me.MontNonVat.Name = "MontNonVat"
        Me.MontNonVat.Width = 100
        Me.MontNonVat.ReadOnly = True
        Me.SandNo.DataPropertyName = "SandNo"
        Me.SandNo.HeaderText = "رقم السند"
        Me.SandNo.Name = "SandNo"
        Me.SandNo.Width = 70
        Me.SandNo.ReadOnly = True
        Me.TblID.DataPropertyName = "TblID"
        Me.TblID.HeaderText = "TblID"
        Me.TblID.Name = "TblID"
        Me.TblID.Width = 40
        Me.TblID.Visible = False
        Me.TblID.ReadOnly = True
        Me.DofatID.DataPropertyName = "DofatID"
        Me.DofatID.HeaderText = "DofatID"
        Me.DofatID.Name = "DofatID"
        Me.DofatID.Width = 40
        Me.DofatID.Visible = False
        Me.DofatID.ReadOnly = True
        Me.DatMn.DataPropertyName = "DatMn"
        Me.DatMn.HeaderText = "DatMn"
        Me.DatMn.Name = "DatMn"
        Me.DatMn.Width = 40
        Me.DatMn.Visible = False
        Me.DatMn.ReadOnly = True
        Me.SandID.DataPropertyName = "SandID"
        Me.SandID.HeaderText = "SandID"
        Me.SandID.Name = "SandID"
        Me.SandID.Width = 40
        Me.SandID.Visible = False
        Me.SandID.ReadOnly = True
        Me.DatTo.DataPropertyName = "DatTo"
        Me.DatTo.HeaderText = "DatTo"
        Me.DatTo.Name = "DatTo"
        Me.DatTo.Width = 40
        Me.DatTo.Visible = False
        Me.DatTo.ReadOnly = True
        Me.Emil.DataPropertyName = "Emil"
        Me.Emil.HeaderText = "Emil"
        Me.Emil.Name = "Emil"
        Me.Emil.Width = 40
        Me.Emil.Visible = False
        Me.Emil.ReadOnly = True
        Me.Smss.DataPropertyName = "Smss"
        Me.Smss.HeaderText = "Smss"
        Me.Smss.Name = "Smss"
        Me.Smss.Width = 40
        Me.Smss.Visible = False
        Me.Smss.ReadOnly = True
        Me.Srch.DataPropertyName = "Srch"
        Me.Srch.HeaderText = "Srch"
        Me.Srch.Name = "Srch"
        Me.Srch.Width = 40
        Me.Srch.Visible = False
        Me.Srch.ReadOnly = True
        Me.BillNo.DataPropertyName = "BillNo"
        Me.BillNo.HeaderText = "رقم الفاتورة"
        Me.BillNo.Name = "BillNo"
        Me.BillNo.Width = 70
        Me.BillNo.ReadOnly = True
        '
        'PanelEdt: edits the current instalment (OkBut writes it back to the grid row)
        '
        Me.PanelEdt.BackColor = System.Drawing.SystemColors.Info
        Me.PanelEdt.Controls.Add(Me.TableLayoutPanel14)
        Me.PanelEdt.Controls.Add(Me.TableLayoutPanel16)
        Me.PanelEdt.Location = New System.Drawing.Point(25, 142)
        Me.PanelEdt.Name = "PanelEdt"
        Me.PanelEdt.Size = New System.Drawing.Size(850, 30)
        Me.PanelEdt.Visible = False
        Me.TableLayoutPanel14.ColumnCount = 9
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel14.Controls.AddRange(New System.Windows.Forms.Control() {Me.DofatNoTx, Me.DatMnP, Me.DatToP, Me.WsfTx, Me.MsddCb, Me.VatTaxDofTx, Me.MonteTxDof, Me.MontNonVatTx, Me.SandNoTx})
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 1
        Me.TableLayoutPanel16.ColumnCount = 2
        Me.TableLayoutPanel16.Controls.Add(Me.OkBut, 0, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.DeltBut, 1, 0)
        Me.TableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Left
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.RowCount = 1
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(130, 30)
        Me.DofatNoTx.Name = "DofatNoTx"
        Me.DofatNoTx.Size = New System.Drawing.Size(55, 24)
        Me.DatMnP.Name = "DatMnP"
        Me.DatMnP.Size = New System.Drawing.Size(100, 24)
        Me.DatToP.Name = "DatToP"
        Me.DatToP.Size = New System.Drawing.Size(100, 24)
        Me.WsfTx.Name = "WsfTx"
        Me.WsfTx.Size = New System.Drawing.Size(150, 24)
        Me.MsddCb.Name = "MsddCb"
        Me.MsddCb.Size = New System.Drawing.Size(45, 24)
        Me.VatTaxDofTx.Name = "VatTaxDofTx"
        Me.VatTaxDofTx.Size = New System.Drawing.Size(85, 24)
        Me.MonteTxDof.Name = "MonteTxDof"
        Me.MonteTxDof.Size = New System.Drawing.Size(95, 24)
        Me.MontNonVatTx.Name = "MontNonVatTx"
        Me.MontNonVatTx.Size = New System.Drawing.Size(95, 24)
        Me.SandNoTx.Name = "SandNoTx"
        Me.SandNoTx.Size = New System.Drawing.Size(65, 24)
        Me.DatMnP.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DatToP.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.MsddCb.Enabled = False
        Me.SandNoTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DofatTbleBS, "SandNo", True))
        Me.OkBut.Name = "OkBut"
        Me.OkBut.Size = New System.Drawing.Size(60, 26)
        Me.OkBut.Text = "موافق"
        Me.OkBut.UseVisualStyleBackColor = True
        Me.DeltBut.Name = "DeltBut"
        Me.DeltBut.Size = New System.Drawing.Size(60, 26)
        Me.DeltBut.Text = "حذف"
        Me.DeltBut.UseVisualStyleBackColor = True
        '
        'Panel8: the current instalment's stored dates, read when the row changes
        '
        Me.Panel8.Controls.Add(Me.DatMen)
        Me.Panel8.Controls.Add(Me.DatToo)
        Me.Panel8.Controls.Add(Me.TextBox1)
        Me.Panel8.Location = New System.Drawing.Point(12, 460)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(10, 10)
        Me.Panel8.Visible = False
        Me.DatMen.Name = "DatMen"
        Me.DatMen.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DofatTbleBS, "DatMnTx", True))
        Me.DatToo.Name = "DatToo"
        Me.DatToo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DofatTbleBS, "DatToTx", True))
        Me.TextBox1.Name = "TextBox1"
        '
        'TableLayoutPanel3 / TableLayoutPanel2: the schedule's totals (CalcDofatSums)
        '
        Me.TableLayoutPanel3.ColumnCount = 6
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66!))
        Me.TableLayoutPanel3.Controls.AddRange(New System.Windows.Forms.Control() {Me.ContDG, Me.SumDG, Me.MNonVatDG, Me.VatDG, Me.MsddDG, Me.BlncDG})
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(12, 462)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(876, 30)
        Me.ContDG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContDG.Name = "ContDG"
        Me.ContDG.Text = "0"
        Me.ContDG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SumDG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SumDG.Name = "SumDG"
        Me.SumDG.Text = "0"
        Me.SumDG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MNonVatDG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MNonVatDG.Name = "MNonVatDG"
        Me.MNonVatDG.Text = "0"
        Me.MNonVatDG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VatDG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VatDG.Name = "VatDG"
        Me.VatDG.Text = "0"
        Me.VatDG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MsddDG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MsddDG.Name = "MsddDG"
        Me.MsddDG.Text = "0"
        Me.MsddDG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BlncDG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BlncDG.Name = "BlncDG"
        Me.BlncDG.Text = "0"
        Me.BlncDG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DofatEgr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 530)
        Me.Controls.Add(Me.PanelEdt)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.DofatTbleDGV)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Tol_Btn)
        Me.KeyPreview = True
        Me.Name = "DofatEgr"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "جدول الدفعات"
        CType(Me.AqareDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DofatBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DofatTbleBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tol_Btn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DofatTbleDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tol_Btn.ResumeLayout(False)
        Me.Tol_Btn.PerformLayout()
        Me.CM_Sadad.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.PanelEdt.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents Tol_Btn As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BSav As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BEdt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BDelt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BPrnt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BExt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ZenmeRixDataSet As ZenmeRix.ZenmeRixDataSet
    Friend WithEvents DofatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DofatBindingSourceA As System.Windows.Forms.BindingSource
    Friend WithEvents SpltDofat As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OTHER As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TypTx As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents RqmTx As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Kht As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OkTx As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlncDG As System.Windows.Forms.Label
    Friend WithEvents SumDG As System.Windows.Forms.Label
    Friend WithEvents MNonVatDG As System.Windows.Forms.Label
    Friend WithEvents ContDG As System.Windows.Forms.Label
    Friend WithEvents DY1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DY2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DY3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WEK1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WEK2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WEK3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MONTH1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MONTH2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MONTH3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MONTH4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MONTH6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YER1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LIN1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DatToP As System.Windows.Forms.DateTimePicker
    Friend WithEvents DatMnP As System.Windows.Forms.DateTimePicker
    Friend WithEvents MsddCb As System.Windows.Forms.CheckBox
End Class
