<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Shrot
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.BExt = New System.Windows.Forms.Button()
        Me.BSav = New System.Windows.Forms.Button()
        Me.BEdt = New System.Windows.Forms.Button()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TypCb = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.AkdTypCb = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FormBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.AqareDS = New ZenmeRix.ZenmeRixDataSet()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.FormTA = New System.Data.OleDb.OleDbDataAdapter()
        Me.ShrotDGV = New System.Windows.Forms.DataGridView()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShrotNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bayan = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Typ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DgvViwMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.BDelt = New System.Windows.Forms.ToolStripMenuItem()
        Me.TypCMS = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSM1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TSM13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AqareDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShrotDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DgvViwMenu.SuspendLayout()
        Me.TypCMS.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(962, 60)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(956, 54)
        Me.Panel1.TabIndex = 1
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel2.ColumnCount = 9
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 3.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 95.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.BExt, 7, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.BSav, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.BEdt, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel4, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(956, 54)
        Me.TableLayoutPanel2.TabIndex = 126
        '
        'BExt
        '
        Me.BExt.AutoSize = True
        Me.BExt.BackColor = NavBCol
        Me.BExt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BExt.ForeColor = NavFCol
        Me.BExt.Image = My.Resources.Resources.deleteimg
        Me.BExt.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BExt.Location = New System.Drawing.Point(21, 3)
        Me.BExt.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(98, 48)
        Me.BExt.TabIndex = 102
        Me.BExt.Text = "خروج"
        Me.BExt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BExt.UseVisualStyleBackColor = False
        '
        'BSav
        '
        Me.BSav.AutoSize = True
        Me.BSav.BackColor = NavBCol
        Me.BSav.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BSav.ForeColor = NavFCol
        Me.BSav.Image = My.Resources.Resources.save
        Me.BSav.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BSav.Location = New System.Drawing.Point(559, 3)
        Me.BSav.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(98, 48)
        Me.BSav.TabIndex = 100
        Me.BSav.Text = "حفظ"
        Me.BSav.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BSav.UseVisualStyleBackColor = False
        '
        'BEdt
        '
        Me.BEdt.AutoSize = True
        Me.BEdt.BackColor = NavBCol
        Me.BEdt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BEdt.ForeColor = NavFCol
        Me.BEdt.Image = My.Resources.Resources.edit
        Me.BEdt.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BEdt.Location = New System.Drawing.Point(659, 3)
        Me.BEdt.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(98, 48)
        Me.BEdt.TabIndex = 101
        Me.BEdt.Text = "إضافة"
        Me.BEdt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BEdt.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.TypCb, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(761, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(94, 48)
        Me.TableLayoutPanel3.TabIndex = 8
        '
        'TypCb
        '
        Me.TypCb.BackColor = System.Drawing.SystemColors.Info
        Me.TypCb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TypCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TypCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TypCb.FormattingEnabled = True
        Me.TypCb.Items.AddRange(New Object() {"رسالة واردة", "رسالة صادرة", "محضر اجتماع", "محضر تسليم واستلام", "عقد ايجاري", "أمر شغل", "أمر توريد", "استمارة طباعة", "مستاجر جديد", "فاتورة ضريبية", "قرار استبعاد", "قائمة دخلية"})
        Me.TypCb.Location = New System.Drawing.Point(1, 25)
        Me.TypCb.Margin = New System.Windows.Forms.Padding(1)
        Me.TypCb.Name = "TypCb"
        Me.TypCb.Size = New System.Drawing.Size(92, 26)
        Me.TypCb.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(3, 3)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 18)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "نوع المستند"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.AkdTypCb, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(861, 3)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(89, 48)
        Me.TableLayoutPanel4.TabIndex = 8
        '
        'AkdTypCb
        '
        Me.AkdTypCb.BackColor = System.Drawing.SystemColors.Info
        Me.AkdTypCb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AkdTypCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AkdTypCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.AkdTypCb.FormattingEnabled = True
        Me.AkdTypCb.Items.AddRange(New Object() {"الخطابات", "الأوامر"})
        Me.AkdTypCb.Location = New System.Drawing.Point(1, 25)
        Me.AkdTypCb.Margin = New System.Windows.Forms.Padding(1)
        Me.AkdTypCb.Name = "AkdTypCb"
        Me.AkdTypCb.Size = New System.Drawing.Size(87, 26)
        Me.AkdTypCb.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 18)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "نوع"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormBS
        '
        Me.FormBS.DataMember = "Shrot"
        Me.FormBS.DataSource = Me.AqareDS
        Me.FormBS.Sort = "Typ"
        '
        'AqareDS
        '
        Me.AqareDS.DataSetName = "ZenmeRixDataSet"
        Me.AqareDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FormTA
        '
        Me.FormTA.DeleteCommand = Me.OleDbDeleteCommand1
        Me.FormTA.InsertCommand = Me.OleDbInsertCommand1
        Me.FormTA.SelectCommand = Me.OleDbSelectCommand1
        Me.FormTA.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'ShrotDGV
        '
        Me.ShrotDGV.AllowUserToResizeColumns = False
        Me.ShrotDGV.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = WinBCol
        Me.ShrotDGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.ShrotDGV.AutoGenerateColumns = False
        Me.ShrotDGV.BackgroundColor = System.Drawing.Color.White
        Me.ShrotDGV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 10.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ShrotDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.ShrotDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ShrotDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.ShrotNo, Me.Bayan, Me.Typ})
        Me.ShrotDGV.DataSource = Me.FormBS
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 10.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ShrotDGV.DefaultCellStyle = DataGridViewCellStyle3
        Me.ShrotDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ShrotDGV.Location = New System.Drawing.Point(0, 60)
        Me.ShrotDGV.Name = "ShrotDGV"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 10.0!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ShrotDGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.ShrotDGV.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToDisplayedHeaders
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ShrotDGV.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.ShrotDGV.RowTemplate.Height = 25
        Me.ShrotDGV.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ShrotDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ShrotDGV.Size = New System.Drawing.Size(962, 423)
        Me.ShrotDGV.TabIndex = 87
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.MinimumWidth = 2
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Visible = False
        Me.ID.Width = 2
        '
        'ShrotNo
        '
        Me.ShrotNo.DataPropertyName = "ShrotNo"
        Me.ShrotNo.HeaderText = "رقم"
        Me.ShrotNo.Name = "ShrotNo"
        '
        'Bayan
        '
        Me.Bayan.DataPropertyName = "Bayan"
        Me.Bayan.HeaderText = "البيان"
        Me.Bayan.Name = "Bayan"
        Me.Bayan.Width = 1000
        '
        'Typ
        '
        Me.Typ.DataPropertyName = "Typ"
        Me.Typ.HeaderText = "Typ"
        Me.Typ.MinimumWidth = 2
        Me.Typ.Name = "Typ"
        Me.Typ.ReadOnly = True
        Me.Typ.Visible = False
        Me.Typ.Width = 2
        '
        'DgvViwMenu
        '
        Me.DgvViwMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BDelt})
        Me.DgvViwMenu.Name = "CraftImgCMS"
        Me.DgvViwMenu.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DgvViwMenu.Size = New System.Drawing.Size(135, 26)
        '
        'BDelt
        '
        Me.BDelt.Image = My.Resources.Resources.recycle
        Me.BDelt.Name = "BDelt"
        Me.BDelt.Size = New System.Drawing.Size(134, 22)
        Me.BDelt.Text = "مسح الصف"
        '
        'TypCMS
        '
        Me.TypCMS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSM1, Me.TSM2, Me.TSM3, Me.TSM4, Me.TSM5, Me.TSM6, Me.TSM7, Me.TSM8, Me.TSM9, Me.TSM10, Me.TSM11, Me.TSM12, Me.ToolStripSeparator1, Me.TSM13})
        Me.TypCMS.Name = "CraftImgCMS"
        Me.TypCMS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TypCMS.ShowImageMargin = False
        Me.TypCMS.Size = New System.Drawing.Size(111, 296)
        '
        'TSM1
        '
        Me.TSM1.Name = "TSM1"
        Me.TSM1.Size = New System.Drawing.Size(110, 22)
        Me.TSM1.Text = "رسالة واردة"
        '
        'TSM2
        '
        Me.TSM2.Name = "TSM2"
        Me.TSM2.Size = New System.Drawing.Size(110, 22)
        Me.TSM2.Text = "رسالة صادرة"
        '
        'TSM3
        '
        Me.TSM3.Name = "TSM3"
        Me.TSM3.Size = New System.Drawing.Size(110, 22)
        Me.TSM3.Text = "محضر اجتماع"
        '
        'TSM4
        '
        Me.TSM4.Name = "TSM4"
        Me.TSM4.Size = New System.Drawing.Size(110, 22)
        Me.TSM4.Text = "محضر تسليم واستلام"
        '
        'TSM5
        '
        Me.TSM5.Name = "TSM5"
        Me.TSM5.Size = New System.Drawing.Size(110, 22)
        Me.TSM5.Text = "عقد ايجاري"
        '
        'TSM6
        '
        Me.TSM6.Name = "TSM6"
        Me.TSM6.Size = New System.Drawing.Size(110, 22)
        Me.TSM6.Text = "أمر شغل"
        '
        'TSM7
        '
        Me.TSM7.Name = "TSM7"
        Me.TSM7.Size = New System.Drawing.Size(110, 22)
        Me.TSM7.Text = "أمر توريد"
        '
        'TSM8
        '
        Me.TSM8.Name = "TSM8"
        Me.TSM8.Size = New System.Drawing.Size(110, 22)
        Me.TSM8.Text = "استمارة طباعة"
        '
        'TSM9
        '
        Me.TSM9.Name = "TSM9"
        Me.TSM9.Size = New System.Drawing.Size(110, 22)
        Me.TSM9.Text = "مستاجر جديد"
        '
        'TSM10
        '
        Me.TSM10.Name = "TSM10"
        Me.TSM10.Size = New System.Drawing.Size(110, 22)
        Me.TSM10.Text = "فاتورة ضريبية"
        '
        'TSM11
        '
        Me.TSM11.Name = "TSM11"
        Me.TSM11.Size = New System.Drawing.Size(110, 22)
        Me.TSM11.Text = "قرار استبعاد"
        '
        'TSM12
        '
        Me.TSM12.Name = "TSM12"
        Me.TSM12.Size = New System.Drawing.Size(110, 22)
        Me.TSM12.Text = "قائمة دخلية"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(107, 6)
        '
        'TSM13
        '
        Me.TSM13.Name = "TSM13"
        Me.TSM13.Size = New System.Drawing.Size(110, 22)
        Me.TSM13.Text = "كل الأنواع"
        '
        'Shrot
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(962, 483)
        Me.Controls.Add(Me.ShrotDGV)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.KeyPreview = True
        Me.Name = "Shrot"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.Text = "الشروط العامة"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AqareDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShrotDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DgvViwMenu.ResumeLayout(False)
        Me.TypCMS.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents AqareDS As ZenmeRixDataSet
    Friend WithEvents FormBS As BindingSource
    Friend WithEvents OleDbSelectCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As OleDb.OleDbCommand
    Friend WithEvents FormTA As OleDb.OleDbDataAdapter
    Friend WithEvents Panel1 As Panel
    Friend WithEvents ShrotDGV As DataGridView
    Friend WithEvents DgvViwMenu As ContextMenuStrip
    Friend WithEvents BDelt As ToolStripMenuItem
    Friend WithEvents ID As DataGridViewTextBoxColumn
    Friend WithEvents ShrotNo As DataGridViewTextBoxColumn
    Friend WithEvents Bayan As DataGridViewTextBoxColumn
    Friend WithEvents Typ As DataGridViewTextBoxColumn
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents BExt As Button
    Friend WithEvents BSav As Button
    Friend WithEvents BEdt As Button
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents TypCb As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents AkdTypCb As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents TypCMS As ContextMenuStrip
    Friend WithEvents TSM1 As ToolStripMenuItem
    Friend WithEvents TSM2 As ToolStripMenuItem
    Friend WithEvents TSM3 As ToolStripMenuItem
    Friend WithEvents TSM4 As ToolStripMenuItem
    Friend WithEvents TSM5 As ToolStripMenuItem
    Friend WithEvents TSM6 As ToolStripMenuItem
    Friend WithEvents TSM7 As ToolStripMenuItem
    Friend WithEvents TSM8 As ToolStripMenuItem
    Friend WithEvents TSM9 As ToolStripMenuItem
    Friend WithEvents TSM10 As ToolStripMenuItem
    Friend WithEvents TSM11 As ToolStripMenuItem
    Friend WithEvents TSM12 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents TSM13 As ToolStripMenuItem
End Class
