Partial Class DofatTahsel
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.aqarOleDbDeleteCommand = New System.Data.OleDb.OleDbCommand()
        Me.aqarOleDbInsertCommand = New System.Data.OleDb.OleDbCommand()
        Me.aqarOleDbSelectCommand = New System.Data.OleDb.OleDbCommand()
        Me.aqarOleDbUpdateCommand = New System.Data.OleDb.OleDbCommand()
        Me.aqarOleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DofatS = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MadfoaS = New System.Windows.Forms.TextBox()
        Me.BaqeyS = New System.Windows.Forms.TextBox()
        Me.SheqNoLb = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Cont = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.EgarS = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SndDGV = New System.Windows.Forms.DataGridView()
        Me.TblID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DofatID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmelID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Selct = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Smss = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Emil = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AkdNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MalkNamA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AqarNamA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmelNamA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DofatNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Monte = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatMnTx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatToTx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PricEgar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Madfoa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Baqy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatMn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatTo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Wsf = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nots = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContDofa = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VatTax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MontNonVat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SndDGVBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatabaseDataSet = New ZenmeRix.ZenmeRixDataSet()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButSort = New System.Windows.Forms.Button()
        Me.PrntTBtn = New System.Windows.Forms.Button()
        Me.PrntBill = New System.Windows.Forms.Button()
        Me.TypSerch = New System.Windows.Forms.CheckBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.SndTitl = New System.Windows.Forms.Label()
        Me.EmilCustTx = New System.Windows.Forms.Label()
        Me.MobilTx = New System.Windows.Forms.Label()
        Me.AmelNamATx = New System.Windows.Forms.Label()
        Me.SerchTx = New System.Windows.Forms.TextBox()
        Me.TypFld = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ErrTxt = New System.Windows.Forms.Label()
        Me.MenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSandK = New System.Windows.Forms.ToolStripMenuItem()
        Me.Bill = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSms = New System.Windows.Forms.ToolStripMenuItem()
        Me.TWa = New System.Windows.Forms.ToolStripMenuItem()
        Me.TEmail = New System.Windows.Forms.ToolStripMenuItem()
        Me.TDial = New System.Windows.Forms.ToolStripMenuItem()
        Me.TNote = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BCancl = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PnlEdt = New System.Windows.Forms.Panel()
        Me.Cancl_But = New System.Windows.Forms.Button()
        Me.Ok_but = New System.Windows.Forms.Button()
        Me.NotsTx = New System.Windows.Forms.TextBox()
        Me.BillNoTx = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DofatTbl6BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TableDofatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.SndDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SndDGVBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.MenuStrip.SuspendLayout()
        Me.PnlEdt.SuspendLayout()
        CType(Me.DofatTbl6BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableDofatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'aqarOleDbDataAdapter
        '
        Me.aqarOleDbDataAdapter.DeleteCommand = Me.aqarOleDbDeleteCommand
        Me.aqarOleDbDataAdapter.InsertCommand = Me.aqarOleDbInsertCommand
        Me.aqarOleDbDataAdapter.SelectCommand = Me.aqarOleDbSelectCommand
        Me.aqarOleDbDataAdapter.UpdateCommand = Me.aqarOleDbUpdateCommand
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1134, 558)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 12
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.DofatS, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 7, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.MadfoaS, 8, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.BaqeyS, 10, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.SheqNoLb, 9, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Cont, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.EgarS, 5, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 536)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1134, 22)
        Me.TableLayoutPanel2.TabIndex = 144
        '
        'Label1
        '
        Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label1.Location = New System.Drawing.Point(931, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 24)
        Me.Label1.TabIndex = 142
        Me.Label1.Text = "رقم الدفعة : "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DofatS
        '
        Me.DofatS.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DofatS.BackColor = System.Drawing.Color.White
        Me.DofatS.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.DofatS.Location = New System.Drawing.Point(803, 0)
        Me.DofatS.Margin = New System.Windows.Forms.Padding(0)
        Me.DofatS.MaxLength = 12
        Me.DofatS.Name = "DofatS"
        Me.DofatS.Size = New System.Drawing.Size(128, 24)
        Me.DofatS.TabIndex = 143
        Me.DofatS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label3.Location = New System.Drawing.Point(515, 0)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 24)
        Me.Label3.TabIndex = 147
        Me.Label3.Text = "مدفوعة : "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MadfoaS
        '
        Me.MadfoaS.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MadfoaS.BackColor = System.Drawing.Color.White
        Me.MadfoaS.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MadfoaS.Location = New System.Drawing.Point(387, 0)
        Me.MadfoaS.Margin = New System.Windows.Forms.Padding(0)
        Me.MadfoaS.MaxLength = 12
        Me.MadfoaS.Name = "MadfoaS"
        Me.MadfoaS.Size = New System.Drawing.Size(128, 24)
        Me.MadfoaS.TabIndex = 141
        Me.MadfoaS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BaqeyS
        '
        Me.BaqeyS.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BaqeyS.BackColor = System.Drawing.Color.White
        Me.BaqeyS.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BaqeyS.Location = New System.Drawing.Point(176, 0)
        Me.BaqeyS.Margin = New System.Windows.Forms.Padding(0)
        Me.BaqeyS.MaxLength = 12
        Me.BaqeyS.Name = "BaqeyS"
        Me.BaqeyS.Size = New System.Drawing.Size(128, 24)
        Me.BaqeyS.TabIndex = 139
        Me.BaqeyS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SheqNoLb
        '
        Me.SheqNoLb.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SheqNoLb.AutoSize = True
        Me.SheqNoLb.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.SheqNoLb.Location = New System.Drawing.Point(304, 0)
        Me.SheqNoLb.Margin = New System.Windows.Forms.Padding(0)
        Me.SheqNoLb.Name = "SheqNoLb"
        Me.SheqNoLb.Size = New System.Drawing.Size(83, 24)
        Me.SheqNoLb.TabIndex = 140
        Me.SheqNoLb.Text = "باقي : "
        Me.SheqNoLb.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label2.Location = New System.Drawing.Point(730, 0)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 24)
        Me.Label2.TabIndex = 146
        Me.Label2.Text = "مطلوب : "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Cont
        '
        Me.Cont.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cont.BackColor = System.Drawing.Color.White
        Me.Cont.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Cont.Location = New System.Drawing.Point(1023, 0)
        Me.Cont.Margin = New System.Windows.Forms.Padding(0)
        Me.Cont.MaxLength = 12
        Me.Cont.Name = "Cont"
        Me.Cont.Size = New System.Drawing.Size(69, 24)
        Me.Cont.TabIndex = 145
        Me.Cont.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label4.Location = New System.Drawing.Point(1092, 0)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 24)
        Me.Label4.TabIndex = 148
        Me.Label4.Text = "ق.م"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EgarS
        '
        Me.EgarS.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EgarS.BackColor = System.Drawing.Color.White
        Me.EgarS.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.EgarS.Location = New System.Drawing.Point(602, 0)
        Me.EgarS.Margin = New System.Windows.Forms.Padding(0)
        Me.EgarS.MaxLength = 12
        Me.EgarS.Name = "EgarS"
        Me.EgarS.Size = New System.Drawing.Size(128, 24)
        Me.EgarS.TabIndex = 144
        Me.EgarS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.SndDGV)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 25)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1134, 511)
        Me.Panel1.TabIndex = 145
        '
        'SndDGV
        '
        Me.SndDGV.AllowUserToAddRows = False
        Me.SndDGV.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.SkyBlue
        Me.SndDGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.SndDGV.AutoGenerateColumns = False
        Me.SndDGV.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.SndDGV.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SndDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.SndDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SndDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TblID, Me.DofatID, Me.AmelID, Me.Selct, Me.Smss, Me.Emil, Me.AkdNo, Me.MalkNamA, Me.AqarNamA, Me.AmelNamA, Me.DofatNo, Me.Monte, Me.DatMnTx, Me.DatToTx, Me.PricEgar, Me.Madfoa, Me.Baqy, Me.DatMn, Me.DatTo, Me.Wsf, Me.Nots, Me.ContDofa, Me.VatTax, Me.MontNonVat})
        Me.SndDGV.DataSource = Me.SndDGVBindingSource
        Me.SndDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SndDGV.Location = New System.Drawing.Point(0, 0)
        Me.SndDGV.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.SndDGV.Name = "SndDGV"
        Me.SndDGV.RowHeadersWidth = 30
        Me.SndDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SndDGV.Size = New System.Drawing.Size(1134, 511)
        Me.SndDGV.TabIndex = 6
        '
        'TblID
        '
        Me.TblID.DataPropertyName = "TblID"
        Me.TblID.HeaderText = "TblID"
        Me.TblID.Name = "TblID"
        Me.TblID.ReadOnly = True
        Me.TblID.Visible = False
        '
        'DofatID
        '
        Me.DofatID.DataPropertyName = "DofatID"
        Me.DofatID.HeaderText = "DofatID"
        Me.DofatID.Name = "DofatID"
        Me.DofatID.ReadOnly = True
        Me.DofatID.Visible = False
        '
        'AmelID
        '
        Me.AmelID.DataPropertyName = "AmelID"
        Me.AmelID.HeaderText = "AmelID"
        Me.AmelID.Name = "AmelID"
        Me.AmelID.Visible = False
        '
        'Selct
        '
        Me.Selct.HeaderText = "تحديد"
        Me.Selct.Name = "Selct"
        Me.Selct.Width = 30
        '
        'Smss
        '
        Me.Smss.DataPropertyName = "Smss"
        Me.Smss.HeaderText = "ر"
        Me.Smss.Name = "Smss"
        Me.Smss.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Smss.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Smss.Width = 40
        '
        'Emil
        '
        Me.Emil.DataPropertyName = "Emil"
        Me.Emil.HeaderText = "e"
        Me.Emil.Name = "Emil"
        Me.Emil.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Emil.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Emil.Width = 50
        '
        'AkdNo
        '
        Me.AkdNo.DataPropertyName = "AkdNo"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.AkdNo.DefaultCellStyle = DataGridViewCellStyle3
        Me.AkdNo.HeaderText = "رقم العقد"
        Me.AkdNo.Name = "AkdNo"
        Me.AkdNo.Width = 50
        '
        'MalkNamA
        '
        Me.MalkNamA.DataPropertyName = "MalkNamA"
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MalkNamA.DefaultCellStyle = DataGridViewCellStyle4
        Me.MalkNamA.HeaderText = "المالك (تعبئة البيانات - تعاقد)"
        Me.MalkNamA.Name = "MalkNamA"
        Me.MalkNamA.ReadOnly = True
        Me.MalkNamA.Width = 160
        '
        'AqarNamA
        '
        Me.AqarNamA.DataPropertyName = "AqarNamA"
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AqarNamA.DefaultCellStyle = DataGridViewCellStyle5
        Me.AqarNamA.HeaderText = "العقار"
        Me.AqarNamA.Name = "AqarNamA"
        Me.AqarNamA.Width = 160
        '
        'AmelNamA
        '
        Me.AmelNamA.DataPropertyName = "AmelNamA"
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AmelNamA.DefaultCellStyle = DataGridViewCellStyle6
        Me.AmelNamA.HeaderText = "المستأجر"
        Me.AmelNamA.Name = "AmelNamA"
        Me.AmelNamA.ReadOnly = True
        Me.AmelNamA.Width = 160
        '
        'DofatNo
        '
        Me.DofatNo.DataPropertyName = "DofatNo"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DofatNo.DefaultCellStyle = DataGridViewCellStyle7
        Me.DofatNo.HeaderText = "رقم الدفعة"
        Me.DofatNo.Name = "DofatNo"
        Me.DofatNo.Width = 50
        '
        'Monte
        '
        Me.Monte.DataPropertyName = "Monte"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Format = "n2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.Monte.DefaultCellStyle = DataGridViewCellStyle8
        Me.Monte.HeaderText = "تاريخ الاستحقاق"
        Me.Monte.Name = "Monte"
        '
        'DatMnTx
        '
        Me.DatMnTx.DataPropertyName = "DatMnTx"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DatMnTx.DefaultCellStyle = DataGridViewCellStyle9
        Me.DatMnTx.HeaderText = "من تاريخ"
        Me.DatMnTx.MinimumWidth = 2
        Me.DatMnTx.Name = "DatMnTx"
        Me.DatMnTx.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'DatToTx
        '
        Me.DatToTx.DataPropertyName = "DatToTx"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DatToTx.DefaultCellStyle = DataGridViewCellStyle10
        Me.DatToTx.HeaderText = "إلى تاريخ"
        Me.DatToTx.MinimumWidth = 2
        Me.DatToTx.Name = "DatToTx"
        '
        'PricEgar
        '
        Me.PricEgar.DataPropertyName = "PricEgar"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.Format = "n2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.PricEgar.DefaultCellStyle = DataGridViewCellStyle11
        Me.PricEgar.HeaderText = "سعر الإيجار  بدون (فات) "
        Me.PricEgar.Name = "PricEgar"
        '
        'Madfoa
        '
        Me.Madfoa.DataPropertyName = "Madfoa"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Format = "n2"
        Me.Madfoa.DefaultCellStyle = DataGridViewCellStyle12
        Me.Madfoa.HeaderText = "مدفوعة بالكامل"
        Me.Madfoa.Name = "Madfoa"
        Me.Madfoa.ReadOnly = True
        '
        'Baqy
        '
        Me.Baqy.DataPropertyName = "Baqy"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Format = "n2"
        Me.Baqy.DefaultCellStyle = DataGridViewCellStyle13
        Me.Baqy.HeaderText = "الباقي"
        Me.Baqy.Name = "Baqy"
        Me.Baqy.ReadOnly = True
        '
        'DatMn
        '
        Me.DatMn.DataPropertyName = "DatMn"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DatMn.DefaultCellStyle = DataGridViewCellStyle14
        Me.DatMn.HeaderText = "من تاريخ"
        Me.DatMn.MinimumWidth = 2
        Me.DatMn.Name = "DatMn"
        Me.DatMn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DatMn.Width = 2
        '
        'DatTo
        '
        Me.DatTo.DataPropertyName = "DatTo"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DatTo.DefaultCellStyle = DataGridViewCellStyle15
        Me.DatTo.HeaderText = "إلى تاريخ"
        Me.DatTo.MinimumWidth = 2
        Me.DatTo.Name = "DatTo"
        Me.DatTo.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DatTo.Width = 2
        '
        'Wsf
        '
        Me.Wsf.DataPropertyName = "Wsf"
        Me.Wsf.HeaderText = "Wsf"
        Me.Wsf.MinimumWidth = 2
        Me.Wsf.Name = "Wsf"
        Me.Wsf.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Wsf.Visible = False
        Me.Wsf.Width = 2
        '
        'Nots
        '
        Me.Nots.DataPropertyName = "Nots"
        Me.Nots.HeaderText = "Nots"
        Me.Nots.MinimumWidth = 2
        Me.Nots.Name = "Nots"
        Me.Nots.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Nots.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Nots.Width = 2
        '
        'ContDofa
        '
        Me.ContDofa.DataPropertyName = "ContDofa"
        Me.ContDofa.HeaderText = "ContDofa"
        Me.ContDofa.Name = "ContDofa"
        Me.ContDofa.ReadOnly = True
        Me.ContDofa.Visible = False
        '
        'VatTax
        '
        Me.VatTax.DataPropertyName = "VatTax"
        Me.VatTax.HeaderText = "VatTax"
        Me.VatTax.Name = "VatTax"
        Me.VatTax.Visible = False
        '
        'MontNonVat
        '
        Me.MontNonVat.DataPropertyName = "MontNonVat"
        Me.MontNonVat.HeaderText = "MontNonVat"
        Me.MontNonVat.Name = "MontNonVat"
        Me.MontNonVat.Visible = False
        '
        'SndDGVBindingSource
        '
        Me.SndDGVBindingSource.AllowNew = True
        Me.SndDGVBindingSource.DataMember = "DofatTahsel"
        Me.SndDGVBindingSource.DataSource = Me.DatabaseDataSet
        Me.SndDGVBindingSource.Sort = "DofatMntTrh DESC"
        '
        'DatabaseDataSet
        '
        Me.DatabaseDataSet.DataSetName = "DatabaseDataSet"
        Me.DatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 327.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel4, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TypSerch, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel2, 1, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1134, 25)
        Me.TableLayoutPanel3.TabIndex = 146
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.ButSort, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.PrntTBtn, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.PrntBill, 1, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(327, 25)
        Me.TableLayoutPanel4.TabIndex = 5
        '
        'ButSort
        '
        Me.ButSort.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ButSort.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButSort.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButSort.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ButSort.ForeColor = System.Drawing.Color.White
        Me.ButSort.Image = Global.ZenmeRix.My.Resources.Resources.sort_white
        Me.ButSort.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButSort.Location = New System.Drawing.Point(294, 0)
        Me.ButSort.Margin = New System.Windows.Forms.Padding(0)
        Me.ButSort.Name = "ButSort"
        Me.ButSort.Size = New System.Drawing.Size(33, 25)
        Me.ButSort.TabIndex = 152
        Me.ButSort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButSort.UseVisualStyleBackColor = False
        '
        'PrntTBtn
        '
        Me.PrntTBtn.BackColor = System.Drawing.SystemColors.HotTrack
        Me.PrntTBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrntTBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrntTBtn.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PrntTBtn.ForeColor = System.Drawing.Color.White
        Me.PrntTBtn.Image = Global.ZenmeRix.My.Resources.Resources.school_print
        Me.PrntTBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrntTBtn.Location = New System.Drawing.Point(0, 0)
        Me.PrntTBtn.Margin = New System.Windows.Forms.Padding(0)
        Me.PrntTBtn.Name = "PrntTBtn"
        Me.PrntTBtn.Size = New System.Drawing.Size(177, 25)
        Me.PrntTBtn.TabIndex = 151
        Me.PrntTBtn.Text = "طباعة الجدول "
        Me.PrntTBtn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PrntTBtn.UseVisualStyleBackColor = False
        '
        'PrntBill
        '
        Me.PrntBill.BackColor = System.Drawing.SystemColors.HotTrack
        Me.PrntBill.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrntBill.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrntBill.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PrntBill.ForeColor = System.Drawing.Color.White
        Me.PrntBill.Image = Global.ZenmeRix.My.Resources.Resources.school_print
        Me.PrntBill.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrntBill.Location = New System.Drawing.Point(177, 0)
        Me.PrntBill.Margin = New System.Windows.Forms.Padding(0)
        Me.PrntBill.Name = "PrntBill"
        Me.PrntBill.Size = New System.Drawing.Size(117, 25)
        Me.PrntBill.TabIndex = 151
        Me.PrntBill.Text = "طبع فاتورة "
        Me.PrntBill.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PrntBill.UseVisualStyleBackColor = False
        '
        'TypSerch
        '
        Me.TypSerch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TypSerch.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TypSerch.Location = New System.Drawing.Point(1054, 6)
        Me.TypSerch.Margin = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.TypSerch.Name = "TypSerch"
        Me.TypSerch.Size = New System.Drawing.Size(80, 19)
        Me.TypSerch.TabIndex = 5
        Me.TypSerch.Text = "تحديد الكل"
        Me.TypSerch.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TypSerch.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.SndTitl)
        Me.Panel2.Controls.Add(Me.EmilCustTx)
        Me.Panel2.Controls.Add(Me.MobilTx)
        Me.Panel2.Controls.Add(Me.AmelNamATx)
        Me.Panel2.Controls.Add(Me.SerchTx)
        Me.Panel2.Controls.Add(Me.TypFld)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.ErrTxt)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(327, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(727, 25)
        Me.Panel2.TabIndex = 4
        '
        'SndTitl
        '
        Me.SndTitl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SndTitl.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.SndTitl.Location = New System.Drawing.Point(0, 0)
        Me.SndTitl.Margin = New System.Windows.Forms.Padding(0)
        Me.SndTitl.Name = "SndTitl"
        Me.SndTitl.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SndTitl.Size = New System.Drawing.Size(458, 25)
        Me.SndTitl.TabIndex = 1
        Me.SndTitl.Text = "جدول استحقاق الدفعات [ لا يوجد تأكيد  ]"
        Me.SndTitl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EmilCustTx
        '
        Me.EmilCustTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SndDGVBindingSource, "Email", True))
        Me.EmilCustTx.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.EmilCustTx.Location = New System.Drawing.Point(0, 0)
        Me.EmilCustTx.Name = "EmilCustTx"
        Me.EmilCustTx.Size = New System.Drawing.Size(7, 9)
        Me.EmilCustTx.TabIndex = 8
        Me.EmilCustTx.Text = "0"
        '
        'MobilTx
        '
        Me.MobilTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SndDGVBindingSource, "Smss", True))
        Me.MobilTx.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.MobilTx.Location = New System.Drawing.Point(0, 0)
        Me.MobilTx.Name = "MobilTx"
        Me.MobilTx.Size = New System.Drawing.Size(7, 9)
        Me.MobilTx.TabIndex = 7
        Me.MobilTx.Text = "0"
        '
        'AmelNamATx
        '
        Me.AmelNamATx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SndDGVBindingSource, "AmelNamA", True))
        Me.AmelNamATx.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.AmelNamATx.Location = New System.Drawing.Point(0, 0)
        Me.AmelNamATx.Name = "AmelNamATx"
        Me.AmelNamATx.Size = New System.Drawing.Size(7, 9)
        Me.AmelNamATx.TabIndex = 6
        Me.AmelNamATx.Text = "0"
        '
        'SerchTx
        '
        Me.SerchTx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SerchTx.Dock = System.Windows.Forms.DockStyle.Right
        Me.SerchTx.Location = New System.Drawing.Point(458, 0)
        Me.SerchTx.Name = "SerchTx"
        Me.SerchTx.Size = New System.Drawing.Size(146, 24)
        Me.SerchTx.TabIndex = 10
        '
        'TypFld
        '
        Me.TypFld.BackColor = System.Drawing.SystemColors.Info
        Me.TypFld.Dock = System.Windows.Forms.DockStyle.Right
        Me.TypFld.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TypFld.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TypFld.FormattingEnabled = True
        Me.TypFld.Items.AddRange(New Object() {"العميل", "العقار", "المستأجر"})
        Me.TypFld.Location = New System.Drawing.Point(604, 0)
        Me.TypFld.Name = "TypFld"
        Me.TypFld.Size = New System.Drawing.Size(88, 24)
        Me.TypFld.TabIndex = 9
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label7.Location = New System.Drawing.Point(692, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.Label7.Size = New System.Drawing.Size(35, 25)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "البحث:"
        '
        'ErrTxt
        '
        Me.ErrTxt.AutoSize = True
        Me.ErrTxt.BackColor = System.Drawing.Color.Red
        Me.ErrTxt.Dock = System.Windows.Forms.DockStyle.Right
        Me.ErrTxt.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ErrTxt.ForeColor = System.Drawing.Color.White
        Me.ErrTxt.Location = New System.Drawing.Point(727, 0)
        Me.ErrTxt.Margin = New System.Windows.Forms.Padding(1)
        Me.ErrTxt.Name = "ErrTxt"
        Me.ErrTxt.Padding = New System.Windows.Forms.Padding(0, 6, 0, 6)
        Me.ErrTxt.Size = New System.Drawing.Size(0, 29)
        Me.ErrTxt.TabIndex = 4
        Me.ErrTxt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MenuStrip
        '
        Me.MenuStrip.BackColor = System.Drawing.SystemColors.HotTrack
        Me.MenuStrip.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSandK, Me.Bill, Me.TSms, Me.TWa, Me.TEmail, Me.TDial, Me.TNote, Me.ToolStripMenuItem1, Me.BCancl})
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MenuStrip.Size = New System.Drawing.Size(183, 202)
        '
        'TSandK
        '
        Me.TSandK.Enabled = False
        Me.TSandK.ForeColor = System.Drawing.Color.White
        Me.TSandK.Image = Global.ZenmeRix.My.Resources.Resources.câu_hỏi
        Me.TSandK.Name = "TSandK"
        Me.TSandK.Size = New System.Drawing.Size(182, 24)
        Me.TSandK.Text = "شروط و أحكام الدفعة"
        '
        'Bill
        '
        Me.Bill.ForeColor = System.Drawing.Color.White
        Me.Bill.Image = Global.ZenmeRix.My.Resources.Resources.Print
        Me.Bill.Name = "Bill"
        Me.Bill.Size = New System.Drawing.Size(182, 24)
        Me.Bill.Text = "طباعة فاتورة"
        '
        'TSms
        '
        Me.TSms.ForeColor = System.Drawing.Color.White
        Me.TSms.Image = Global.ZenmeRix.My.Resources.Resources.sms_blue
        Me.TSms.Name = "TSms"
        Me.TSms.Size = New System.Drawing.Size(182, 24)
        Me.TSms.Text = "رسائل الجوال"
        '
        'TWa
        '
        Me.TWa.ForeColor = System.Drawing.Color.White
        Me.TWa.Image = Global.ZenmeRix.My.Resources.Resources.Wa
        Me.TWa.Name = "TWa"
        Me.TWa.Size = New System.Drawing.Size(182, 24)
        Me.TWa.Text = "رسائل الواتس اب"
        '
        'TEmail
        '
        Me.TEmail.ForeColor = System.Drawing.Color.White
        Me.TEmail.Image = Global.ZenmeRix.My.Resources.Resources.gmail
        Me.TEmail.Name = "TEmail"
        Me.TEmail.Size = New System.Drawing.Size(182, 24)
        Me.TEmail.Text = "رسائل الجيميل"
        '
        'TDial
        '
        Me.TDial.ForeColor = System.Drawing.Color.White
        Me.TDial.Image = Global.ZenmeRix.My.Resources.Resources.call_green
        Me.TDial.Name = "TDial"
        Me.TDial.Size = New System.Drawing.Size(182, 24)
        Me.TDial.Text = "إتصال تليفوني"
        '
        'TNote
        '
        Me.TNote.ForeColor = System.Drawing.Color.White
        Me.TNote.Name = "TNote"
        Me.TNote.Size = New System.Drawing.Size(182, 24)
        Me.TNote.Text = "إضافة ملاحظة"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(179, 6)
        '
        'BCancl
        '
        Me.BCancl.ForeColor = System.Drawing.Color.White
        Me.BCancl.Name = "BCancl"
        Me.BCancl.Size = New System.Drawing.Size(182, 24)
        Me.BCancl.Text = "إلغاء"
        '
        'PnlEdt
        '
        Me.PnlEdt.Controls.Add(Me.Cancl_But)
        Me.PnlEdt.Controls.Add(Me.Ok_but)
        Me.PnlEdt.Controls.Add(Me.NotsTx)
        Me.PnlEdt.Controls.Add(Me.BillNoTx)
        Me.PnlEdt.Controls.Add(Me.Label6)
        Me.PnlEdt.Controls.Add(Me.Label5)
        Me.PnlEdt.Location = New System.Drawing.Point(3, 28)
        Me.PnlEdt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PnlEdt.Name = "PnlEdt"
        Me.PnlEdt.Size = New System.Drawing.Size(323, 95)
        Me.PnlEdt.TabIndex = 5
        Me.PnlEdt.Visible = False
        '
        'Cancl_But
        '
        Me.Cancl_But.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Cancl_But.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cancl_But.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Cancl_But.ForeColor = System.Drawing.Color.White
        Me.Cancl_But.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Cancl_But.Location = New System.Drawing.Point(185, 58)
        Me.Cancl_But.Margin = New System.Windows.Forms.Padding(0)
        Me.Cancl_But.Name = "Cancl_But"
        Me.Cancl_But.Size = New System.Drawing.Size(55, 32)
        Me.Cancl_But.TabIndex = 152
        Me.Cancl_But.Text = "الغاء"
        Me.Cancl_But.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Cancl_But.UseVisualStyleBackColor = False
        '
        'Ok_but
        '
        Me.Ok_but.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Ok_but.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ok_but.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Ok_but.ForeColor = System.Drawing.Color.White
        Me.Ok_but.Location = New System.Drawing.Point(244, 58)
        Me.Ok_but.Margin = New System.Windows.Forms.Padding(0)
        Me.Ok_but.Name = "Ok_but"
        Me.Ok_but.Size = New System.Drawing.Size(72, 32)
        Me.Ok_but.TabIndex = 152
        Me.Ok_but.Text = "حفظ"
        Me.Ok_but.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Ok_but.UseVisualStyleBackColor = False
        '
        'NotsTx
        '
        Me.NotsTx.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NotsTx.BackColor = System.Drawing.Color.White
        Me.NotsTx.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.NotsTx.Location = New System.Drawing.Point(6, 29)
        Me.NotsTx.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.NotsTx.Name = "NotsTx"
        Me.NotsTx.Size = New System.Drawing.Size(311, 24)
        Me.NotsTx.TabIndex = 148
        Me.NotsTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BillNoTx
        '
        Me.BillNoTx.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BillNoTx.BackColor = System.Drawing.Color.White
        Me.BillNoTx.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.BillNoTx.ForeColor = System.Drawing.Color.Red
        Me.BillNoTx.Location = New System.Drawing.Point(6, 0)
        Me.BillNoTx.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.BillNoTx.MaxLength = 12
        Me.BillNoTx.Name = "BillNoTx"
        Me.BillNoTx.Size = New System.Drawing.Size(128, 24)
        Me.BillNoTx.TabIndex = 148
        Me.BillNoTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label6.Location = New System.Drawing.Point(256, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 20)
        Me.Label6.TabIndex = 149
        Me.Label6.Text = "ملاحظة:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label5.Location = New System.Drawing.Point(131, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 20)
        Me.Label5.TabIndex = 149
        Me.Label5.Text = "رقم الفاتورة:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DofatTbl6BindingSource
        '
        Me.DofatTbl6BindingSource.DataMember = "DofatTbl6"
        Me.DofatTbl6BindingSource.DataSource = Me.DatabaseDataSet
        '
        'TableDofatBindingSource
        '
        Me.TableDofatBindingSource.DataMember = "DofatTbl"
        Me.TableDofatBindingSource.DataSource = Me.DatabaseDataSet
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "إضافة ملاحظة"
        '
        'DofatTahsel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.SkyBlue
        Me.Controls.Add(Me.PnlEdt)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "DofatTahsel"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(1134, 558)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.SndDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SndDGVBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.MenuStrip.ResumeLayout(False)
        Me.PnlEdt.ResumeLayout(False)
        Me.PnlEdt.PerformLayout()
        CType(Me.DofatTbl6BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableDofatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
