Partial Class Import_Exl
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DelteCust = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ExlDGV = New System.Windows.Forms.DataGridView()
        Me.Selct = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Malk_Botn = New System.Windows.Forms.Button()
        Me.MalkNamATx = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TablTypCB = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PagExlCB = New System.Windows.Forms.ComboBox()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbHeaderYes = New System.Windows.Forms.RadioButton()
        Me.ButImport = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.rbHeaderNo = New System.Windows.Forms.RadioButton()
        Me.ButAdd = New System.Windows.Forms.Button()
        Me.TablDBCb = New System.Windows.Forms.ComboBox()
        Me.ExelCb = New System.Windows.Forms.ComboBox()
        Me.RelationDGV = New System.Windows.Forms.DataGridView()
        Me.FildTyp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FildNam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FildTNam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FildENam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Delt = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NamARDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NamENDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BrnchNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PersonADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PersonEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PhoneDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdressADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdressEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BrnchBnkDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CanclDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DatDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatTxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenmeRixDataSet = New ZenmeRix.ZenmeRixDataSet()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MalkIDTx = New System.Windows.Forms.TextBox()
        Me.SndTitl = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SelctCust = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ExelCb1 = New System.Windows.Forms.ComboBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.FltrCB = New System.Windows.Forms.ComboBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.MiniMz = New System.Windows.Forms.Button()
        Me.TypSerch = New System.Windows.Forms.CheckBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.DGVCont = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.ExlDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        CType(Me.RelationDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.DeleteCommand = Me.DelteCust
        Me.OleDbDataAdapter1.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = NavBCol
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.ExlDGV, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.SndTitl, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1105, 453)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'ExlDGV
        '
        Me.ExlDGV.AllowUserToAddRows = False
        Me.ExlDGV.AllowUserToDeleteRows = False
        DataGridViewCellStyle12.BackColor = WinBCol
        Me.ExlDGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle12
        Me.ExlDGV.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ExlDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ExlDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ExlDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Selct})
        Me.ExlDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExlDGV.Location = New System.Drawing.Point(4, 40)
        Me.ExlDGV.Name = "ExlDGV"
        Me.ExlDGV.RowHeadersWidth = 30
        Me.ExlDGV.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.ExlDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ExlDGV.Size = New System.Drawing.Size(686, 409)
        Me.ExlDGV.TabIndex = 5
        '
        'Selct
        '
        Me.Selct.HeaderText = "اختر"
        Me.Selct.Name = "Selct"
        Me.Selct.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Selct.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Selct.Width = 50
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Malk_Botn)
        Me.Panel2.Controls.Add(Me.MalkNamATx)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.TablTypCB)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.PagExlCB)
        Me.Panel2.Controls.Add(Me.groupBox1)
        Me.Panel2.Controls.Add(Me.ButAdd)
        Me.Panel2.Controls.Add(Me.TablDBCb)
        Me.Panel2.Controls.Add(Me.ExelCb)
        Me.Panel2.Controls.Add(Me.RelationDGV)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.MalkIDTx)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(697, 40)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(404, 409)
        Me.Panel2.TabIndex = 4
        '
        'Malk_Botn
        '
        Me.Malk_Botn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Malk_Botn.BackColor = NavBCol
        Me.Malk_Botn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Malk_Botn.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Malk_Botn.ForeColor = NavFCol
        Me.Malk_Botn.Image = Global.ZenmeRix.My.Resources.Resources.Bros
        Me.Malk_Botn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Malk_Botn.Location = New System.Drawing.Point(319, 381)
        Me.Malk_Botn.Name = "Malk_Botn"
        Me.Malk_Botn.Size = New System.Drawing.Size(85, 26)
        Me.Malk_Botn.TabIndex = 150
        Me.Malk_Botn.Text = "المالك"
        Me.Malk_Botn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Malk_Botn.UseVisualStyleBackColor = False
        '
        'MalkNamATx
        '
        Me.MalkNamATx.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MalkNamATx.BackColor = System.Drawing.Color.White
        Me.MalkNamATx.Location = New System.Drawing.Point(133, 381)
        Me.MalkNamATx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MalkNamATx.Multiline = True
        Me.MalkNamATx.Name = "MalkNamATx"
        Me.MalkNamATx.ReadOnly = True
        Me.MalkNamATx.Size = New System.Drawing.Size(185, 24)
        Me.MalkNamATx.TabIndex = 149
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.Location = New System.Drawing.Point(336, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 20)
        Me.Label2.TabIndex = 136
        Me.Label2.Text = "الغلاف"
        '
        'TablTypCB
        '
        Me.TablTypCB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TablTypCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TablTypCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TablTypCB.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.TablTypCB.FormattingEnabled = True
        Me.TablTypCB.Items.AddRange(New Object() {"اختر الكل", "كل الحركات", "رصيد اول مدة", "الايصالات", "اذون الصرف", "الفواتير", "مردودات المبيعات", "فواتير المشتريات", "مردودات المشتريات", "اشعار تحصيل"})
        Me.TablTypCB.Location = New System.Drawing.Point(208, 54)
        Me.TablTypCB.Name = "TablTypCB"
        Me.TablTypCB.Size = New System.Drawing.Size(127, 24)
        Me.TablTypCB.TabIndex = 135
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = NavBCol
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Button1.ForeColor = NavFCol
        Me.Button1.Image = Global.ZenmeRix.My.Resources.Resources.Attach__1_
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(5, 377)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(125, 31)
        Me.Button1.TabIndex = 133
        Me.Button1.Text = "تحميل القالب"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(135, 57)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 20)
        Me.Label4.TabIndex = 131
        Me.Label4.Text = "الصفحة"
        '
        'PagExlCB
        '
        Me.PagExlCB.BackColor = WinBCol
        Me.PagExlCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PagExlCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PagExlCB.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.PagExlCB.FormattingEnabled = True
        Me.PagExlCB.Location = New System.Drawing.Point(8, 54)
        Me.PagExlCB.Name = "PagExlCB"
        Me.PagExlCB.Size = New System.Drawing.Size(127, 24)
        Me.PagExlCB.TabIndex = 130
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.rbHeaderYes)
        Me.groupBox1.Controls.Add(Me.ButImport)
        Me.groupBox1.Controls.Add(Me.Label3)
        Me.groupBox1.Controls.Add(Me.rbHeaderNo)
        Me.groupBox1.Location = New System.Drawing.Point(1, -6)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(403, 55)
        Me.groupBox1.TabIndex = 129
        Me.groupBox1.TabStop = False
        '
        'rbHeaderYes
        '
        Me.rbHeaderYes.AutoSize = True
        Me.rbHeaderYes.Checked = True
        Me.rbHeaderYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.rbHeaderYes.Location = New System.Drawing.Point(72, 20)
        Me.rbHeaderYes.Name = "rbHeaderYes"
        Me.rbHeaderYes.Size = New System.Drawing.Size(44, 24)
        Me.rbHeaderYes.TabIndex = 7
        Me.rbHeaderYes.TabStop = True
        Me.rbHeaderYes.Text = "نعم"
        Me.rbHeaderYes.UseVisualStyleBackColor = True
        '
        'ButImport
        '
        Me.ButImport.BackColor = NavBCol
        Me.ButImport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButImport.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButImport.ForeColor = NavFCol
        Me.ButImport.Image = Global.ZenmeRix.My.Resources.Resources.uploads_1
        Me.ButImport.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButImport.Location = New System.Drawing.Point(249, 15)
        Me.ButImport.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButImport.Name = "ButImport"
        Me.ButImport.Size = New System.Drawing.Size(149, 31)
        Me.ButImport.TabIndex = 127
        Me.ButImport.Text = "استرداد البيانات"
        Me.ButImport.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButImport.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(128, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(115, 20)
        Me.Label3.TabIndex = 128
        Me.Label3.Text = "البيانات محملة؟"
        '
        'rbHeaderNo
        '
        Me.rbHeaderNo.AutoSize = True
        Me.rbHeaderNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.rbHeaderNo.Location = New System.Drawing.Point(26, 20)
        Me.rbHeaderNo.Name = "rbHeaderNo"
        Me.rbHeaderNo.Size = New System.Drawing.Size(35, 24)
        Me.rbHeaderNo.TabIndex = 6
        Me.rbHeaderNo.Text = "لا"
        Me.rbHeaderNo.UseVisualStyleBackColor = True
        '
        'ButAdd
        '
        Me.ButAdd.BackColor = NavBCol
        Me.ButAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButAdd.ForeColor = NavFCol
        Me.ButAdd.Image = Global.ZenmeRix.My.Resources.Resources.Addition__1_
        Me.ButAdd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButAdd.Location = New System.Drawing.Point(2, 99)
        Me.ButAdd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButAdd.Name = "ButAdd"
        Me.ButAdd.Size = New System.Drawing.Size(69, 25)
        Me.ButAdd.TabIndex = 126
        Me.ButAdd.Text = "اضافة"
        Me.ButAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButAdd.UseVisualStyleBackColor = False
        '
        'TablDBCb
        '
        Me.TablDBCb.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TablDBCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TablDBCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TablDBCb.FormattingEnabled = True
        Me.TablDBCb.Items.AddRange(New Object() {"العملاء", "الموظفين", "المنتجات", "الموردين", "الاصناف", "الحسابات", "فروع البنوك", "الفواتير", "خدمات ودفعات", "اذون الصرف", "الايصالات", "الاهلاكات", "المرتجعات", "المرتبات", "الخارجى", "تفاصيل الحساب", "الاشعارات", "الاصول الثابثة", "اخرى"})
        Me.TablDBCb.Location = New System.Drawing.Point(224, 101)
        Me.TablDBCb.Name = "TablDBCb"
        Me.TablDBCb.Size = New System.Drawing.Size(180, 21)
        Me.TablDBCb.TabIndex = 117
        '
        'ExelCb
        '
        Me.ExelCb.BackColor = WinBCol
        Me.ExelCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ExelCb.Enabled = False
        Me.ExelCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExelCb.FormattingEnabled = True
        Me.ExelCb.Location = New System.Drawing.Point(72, 101)
        Me.ExelCb.Name = "ExelCb"
        Me.ExelCb.Size = New System.Drawing.Size(150, 21)
        Me.ExelCb.TabIndex = 118
        '
        'RelationDGV
        '
        Me.RelationDGV.AllowUserToAddRows = False
        Me.RelationDGV.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.BackColor = WinBCol
        Me.RelationDGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.RelationDGV.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RelationDGV.AutoGenerateColumns = False
        Me.RelationDGV.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RelationDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.RelationDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RelationDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FildTyp, Me.FildNam, Me.FildTNam, Me.FildENam, Me.Delt, Me.IDDataGridViewTextBoxColumn, Me.NamARDataGridViewTextBoxColumn, Me.NamENDataGridViewTextBoxColumn, Me.BrnchNoDataGridViewTextBoxColumn, Me.PersonADataGridViewTextBoxColumn, Me.PersonEDataGridViewTextBoxColumn, Me.PhoneDataGridViewTextBoxColumn, Me.FaxDataGridViewTextBoxColumn, Me.AdressADataGridViewTextBoxColumn, Me.AdressEDataGridViewTextBoxColumn, Me.BrnchBnkDataGridViewTextBoxColumn, Me.CanclDataGridViewCheckBoxColumn, Me.DatDataGridViewTextBoxColumn, Me.DatTxDataGridViewTextBoxColumn})
        Me.RelationDGV.DataSource = Me.BindingSource1
        Me.RelationDGV.Location = New System.Drawing.Point(1, 126)
        Me.RelationDGV.Name = "RelationDGV"
        Me.RelationDGV.ReadOnly = True
        Me.RelationDGV.RowHeadersWidth = 30
        Me.RelationDGV.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.RelationDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RelationDGV.Size = New System.Drawing.Size(403, 250)
        Me.RelationDGV.TabIndex = 6
        '
        'FildTyp
        '
        Me.FildTyp.DataPropertyName = "نوع_الحقل"
        Me.FildTyp.HeaderText = "نوع الحقل"
        Me.FildTyp.Name = "FildTyp"
        Me.FildTyp.ReadOnly = True
        Me.FildTyp.Visible = False
        Me.FildTyp.Width = 20
        '
        'FildNam
        '
        Me.FildNam.DataPropertyName = "اسم_الحقل"
        Me.FildNam.HeaderText = "اسم الحقل"
        Me.FildNam.Name = "FildNam"
        Me.FildNam.ReadOnly = True
        Me.FildNam.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.FildNam.Visible = False
        Me.FildNam.Width = 50
        '
        'FildTNam
        '
        Me.FildTNam.DataPropertyName = "عربى"
        Me.FildTNam.HeaderText = "الأسم باللغة العربية"
        Me.FildTNam.Name = "FildTNam"
        Me.FildTNam.ReadOnly = True
        Me.FildTNam.Width = 150
        '
        'FildENam
        '
        Me.FildENam.DataPropertyName = "انجليزى"
        Me.FildENam.HeaderText = "الاسم باللغة الانجليزية"
        Me.FildENam.Name = "FildENam"
        Me.FildENam.ReadOnly = True
        Me.FildENam.Width = 150
        '
        'Delt
        '
        Me.Delt.HeaderText = "مسح"
        Me.Delt.Name = "Delt"
        Me.Delt.ReadOnly = True
        Me.Delt.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Delt.Text = "مسح"
        Me.Delt.UseColumnTextForLinkValue = True
        Me.Delt.Width = 50
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Visible = False
        '
        'NamARDataGridViewTextBoxColumn
        '
        Me.NamARDataGridViewTextBoxColumn.DataPropertyName = "عربى"
        Me.NamARDataGridViewTextBoxColumn.HeaderText = "عربى"
        Me.NamARDataGridViewTextBoxColumn.Name = "NamARDataGridViewTextBoxColumn"
        Me.NamARDataGridViewTextBoxColumn.ReadOnly = True
        Me.NamARDataGridViewTextBoxColumn.Visible = False
        '
        'NamENDataGridViewTextBoxColumn
        '
        Me.NamENDataGridViewTextBoxColumn.DataPropertyName = "انجليزى"
        Me.NamENDataGridViewTextBoxColumn.HeaderText = "انجليزى"
        Me.NamENDataGridViewTextBoxColumn.Name = "NamENDataGridViewTextBoxColumn"
        Me.NamENDataGridViewTextBoxColumn.ReadOnly = True
        Me.NamENDataGridViewTextBoxColumn.Visible = False
        '
        'BrnchNoDataGridViewTextBoxColumn
        '
        Me.BrnchNoDataGridViewTextBoxColumn.DataPropertyName = "كود_الفرع"
        Me.BrnchNoDataGridViewTextBoxColumn.HeaderText = "كود_الفرع"
        Me.BrnchNoDataGridViewTextBoxColumn.Name = "BrnchNoDataGridViewTextBoxColumn"
        Me.BrnchNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.BrnchNoDataGridViewTextBoxColumn.Visible = False
        '
        'PersonADataGridViewTextBoxColumn
        '
        Me.PersonADataGridViewTextBoxColumn.DataPropertyName = "اسم_الحقل"
        Me.PersonADataGridViewTextBoxColumn.HeaderText = "اسم_الحقل"
        Me.PersonADataGridViewTextBoxColumn.Name = "PersonADataGridViewTextBoxColumn"
        Me.PersonADataGridViewTextBoxColumn.ReadOnly = True
        Me.PersonADataGridViewTextBoxColumn.Visible = False
        '
        'PersonEDataGridViewTextBoxColumn
        '
        Me.PersonEDataGridViewTextBoxColumn.DataPropertyName = "نوع_الحقل"
        Me.PersonEDataGridViewTextBoxColumn.HeaderText = "نوع_الحقل"
        Me.PersonEDataGridViewTextBoxColumn.Name = "PersonEDataGridViewTextBoxColumn"
        Me.PersonEDataGridViewTextBoxColumn.ReadOnly = True
        Me.PersonEDataGridViewTextBoxColumn.Visible = False
        '
        'PhoneDataGridViewTextBoxColumn
        '
        Me.PhoneDataGridViewTextBoxColumn.DataPropertyName = "التليفون"
        Me.PhoneDataGridViewTextBoxColumn.HeaderText = "التليفون"
        Me.PhoneDataGridViewTextBoxColumn.Name = "PhoneDataGridViewTextBoxColumn"
        Me.PhoneDataGridViewTextBoxColumn.ReadOnly = True
        Me.PhoneDataGridViewTextBoxColumn.Visible = False
        '
        'FaxDataGridViewTextBoxColumn
        '
        Me.FaxDataGridViewTextBoxColumn.DataPropertyName = "Fax"
        Me.FaxDataGridViewTextBoxColumn.HeaderText = "Fax"
        Me.FaxDataGridViewTextBoxColumn.Name = "FaxDataGridViewTextBoxColumn"
        Me.FaxDataGridViewTextBoxColumn.ReadOnly = True
        Me.FaxDataGridViewTextBoxColumn.Visible = False
        '
        'AdressADataGridViewTextBoxColumn
        '
        Me.AdressADataGridViewTextBoxColumn.DataPropertyName = "عنوان_عربى"
        Me.AdressADataGridViewTextBoxColumn.HeaderText = "عنوان_عربى"
        Me.AdressADataGridViewTextBoxColumn.Name = "AdressADataGridViewTextBoxColumn"
        Me.AdressADataGridViewTextBoxColumn.ReadOnly = True
        Me.AdressADataGridViewTextBoxColumn.Visible = False
        '
        'AdressEDataGridViewTextBoxColumn
        '
        Me.AdressEDataGridViewTextBoxColumn.DataPropertyName = "عنوان_انجليزى"
        Me.AdressEDataGridViewTextBoxColumn.HeaderText = "عنوان_انجليزى"
        Me.AdressEDataGridViewTextBoxColumn.Name = "AdressEDataGridViewTextBoxColumn"
        Me.AdressEDataGridViewTextBoxColumn.ReadOnly = True
        Me.AdressEDataGridViewTextBoxColumn.Visible = False
        '
        'BrnchBnkDataGridViewTextBoxColumn
        '
        Me.BrnchBnkDataGridViewTextBoxColumn.DataPropertyName = "فرع_البنك"
        Me.BrnchBnkDataGridViewTextBoxColumn.HeaderText = "فرع_البنك"
        Me.BrnchBnkDataGridViewTextBoxColumn.Name = "BrnchBnkDataGridViewTextBoxColumn"
        Me.BrnchBnkDataGridViewTextBoxColumn.ReadOnly = True
        Me.BrnchBnkDataGridViewTextBoxColumn.Visible = False
        '
        'CanclDataGridViewCheckBoxColumn
        '
        Me.CanclDataGridViewCheckBoxColumn.DataPropertyName = "إلغاء"
        Me.CanclDataGridViewCheckBoxColumn.HeaderText = "إلغاء"
        Me.CanclDataGridViewCheckBoxColumn.Name = "CanclDataGridViewCheckBoxColumn"
        Me.CanclDataGridViewCheckBoxColumn.ReadOnly = True
        Me.CanclDataGridViewCheckBoxColumn.Visible = False
        '
        'DatDataGridViewTextBoxColumn
        '
        Me.DatDataGridViewTextBoxColumn.DataPropertyName = "Dat"
        Me.DatDataGridViewTextBoxColumn.HeaderText = "Dat"
        Me.DatDataGridViewTextBoxColumn.Name = "DatDataGridViewTextBoxColumn"
        Me.DatDataGridViewTextBoxColumn.ReadOnly = True
        Me.DatDataGridViewTextBoxColumn.Visible = False
        '
        'DatTxDataGridViewTextBoxColumn
        '
        Me.DatTxDataGridViewTextBoxColumn.DataPropertyName = "DatTx"
        Me.DatTxDataGridViewTextBoxColumn.HeaderText = "DatTx"
        Me.DatTxDataGridViewTextBoxColumn.Name = "DatTxDataGridViewTextBoxColumn"
        Me.DatTxDataGridViewTextBoxColumn.ReadOnly = True
        Me.DatTxDataGridViewTextBoxColumn.Visible = False
        '
        'BindingSource1
        '
        Me.BindingSource1.AllowNew = True
        Me.BindingSource1.DataMember = "ExlTabl"
        Me.BindingSource1.DataSource = Me.ZenmeRixDataSet
        Me.BindingSource1.Sort = ""
        '
        'ZenmeRixDataSet
        '
        Me.ZenmeRixDataSet.DataSetName = "ZenmeRixDataSet"
        Me.ZenmeRixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(136, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(139, 20)
        Me.Label1.TabIndex = 132
        Me.Label1.Text = "ترحيل الحقول اليها"
        '
        'MalkIDTx
        '
        Me.MalkIDTx.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MalkIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MalkIDTx.Enabled = False
        Me.MalkIDTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MalkIDTx.Location = New System.Drawing.Point(98, 388)
        Me.MalkIDTx.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MalkIDTx.Name = "MalkIDTx"
        Me.MalkIDTx.ReadOnly = True
        Me.MalkIDTx.Size = New System.Drawing.Size(17, 10)
        Me.MalkIDTx.TabIndex = 151
        '
        'SndTitl
        '
        Me.SndTitl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SndTitl.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.SndTitl.Location = New System.Drawing.Point(697, 1)
        Me.SndTitl.Name = "SndTitl"
        Me.SndTitl.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SndTitl.Size = New System.Drawing.Size(404, 35)
        Me.SndTitl.TabIndex = 1
        Me.SndTitl.Text = "الحفظ والاعمال"
        Me.SndTitl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 7
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.26649!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.13086!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.19328!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.9832!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.426173!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label6, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.SelctCust, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel3, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox1, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.MiniMz, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TypSerch, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(692, 35)
        Me.TableLayoutPanel2.TabIndex = 7
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(497, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(76, 35)
        Me.Label6.TabIndex = 128
        Me.Label6.Text = "ترتيب بواسطة"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SelctCust
        '
        Me.SelctCust.BackColor = NavBCol
        Me.SelctCust.Dock = System.Windows.Forms.DockStyle.Left
        Me.SelctCust.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelctCust.Image = Global.ZenmeRix.My.Resources.Resources.wrench_screwdriver
        Me.SelctCust.Location = New System.Drawing.Point(3, 3)
        Me.SelctCust.Name = "SelctCust"
        Me.SelctCust.Size = New System.Drawing.Size(27, 29)
        Me.SelctCust.TabIndex = 130
        Me.SelctCust.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ExelCb1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(341, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(150, 27)
        Me.Panel1.TabIndex = 8
        '
        'ExelCb1
        '
        Me.ExelCb1.BackColor = WinBCol
        Me.ExelCb1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ExelCb1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ExelCb1.Enabled = False
        Me.ExelCb1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExelCb1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.ExelCb1.FormattingEnabled = True
        Me.ExelCb1.Location = New System.Drawing.Point(0, 3)
        Me.ExelCb1.Name = "ExelCb1"
        Me.ExelCb1.Size = New System.Drawing.Size(150, 24)
        Me.ExelCb1.TabIndex = 131
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.FltrCB)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(254, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(81, 27)
        Me.Panel3.TabIndex = 8
        '
        'FltrCB
        '
        Me.FltrCB.BackColor = WinBCol
        Me.FltrCB.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FltrCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FltrCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.FltrCB.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.FltrCB.FormattingEnabled = True
        Me.FltrCB.Items.AddRange(New Object() {"تصاعدى", "تنازلى"})
        Me.FltrCB.Location = New System.Drawing.Point(0, 3)
        Me.FltrCB.Name = "FltrCB"
        Me.FltrCB.Size = New System.Drawing.Size(81, 24)
        Me.FltrCB.TabIndex = 132
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.TextBox1.Location = New System.Drawing.Point(36, 4)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(212, 27)
        Me.TextBox1.TabIndex = 129
        '
        'MiniMz
        '
        Me.MiniMz.BackColor = NavBCol
        Me.MiniMz.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MiniMz.FlatAppearance.BorderSize = 0
        Me.MiniMz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MiniMz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.MiniMz.ForeColor = NavFCol
        Me.MiniMz.Image = Global.ZenmeRix.My.Resources.Resources.P
        Me.MiniMz.Location = New System.Drawing.Point(675, 4)
        Me.MiniMz.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MiniMz.Name = "MiniMz"
        Me.MiniMz.Size = New System.Drawing.Size(14, 27)
        Me.MiniMz.TabIndex = 127
        Me.MiniMz.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MiniMz.UseVisualStyleBackColor = False
        '
        'TypSerch
        '
        Me.TypSerch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TypSerch.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.TypSerch.Location = New System.Drawing.Point(579, 3)
        Me.TypSerch.Name = "TypSerch"
        Me.TypSerch.Size = New System.Drawing.Size(90, 29)
        Me.TypSerch.TabIndex = 4
        Me.TypSerch.Text = "مطابق تماما"
        Me.TypSerch.UseVisualStyleBackColor = True
        '
        'DGVCont
        '
        Me.DGVCont.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DGVCont.AutoSize = True
        Me.DGVCont.BackColor = NavBCol
        Me.DGVCont.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.DGVCont.ForeColor = NavFCol
        Me.DGVCont.Location = New System.Drawing.Point(22, 415)
        Me.DGVCont.Name = "DGVCont"
        Me.DGVCont.Size = New System.Drawing.Size(0, 17)
        Me.DGVCont.TabIndex = 129
        '
        'Import_Exl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = NavBCol
        Me.Controls.Add(Me.DGVCont)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.ForeColor = NavFCol
        Me.Name = "Import_Exl"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(1105, 453)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.ExlDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        CType(Me.RelationDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenmeRixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
