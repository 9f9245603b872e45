<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RoomDGV
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.FormBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.AqareDS = New ZenmeRix.ZenmeRixDataSet()
        Me.ArodDGV = New System.Windows.Forms.DataGridView()
        Me.AqarID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AqarNo = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.AqarNamDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.MalkNamADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Waghh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PricEgarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SomPric = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mesah = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TashtebTyp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Asas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabeqNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KahrbaAdad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Gaze = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Hamamat = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Matabkh = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Sharfat = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Takeef = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.FormTA = New System.Data.OleDb.OleDbDataAdapter()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AqareDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArodDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FormBS
        '
        Me.FormBS.AllowNew = True
        Me.FormBS.DataMember = "Room"
        Me.FormBS.DataSource = Me.AqareDS
        Me.FormBS.Sort = ""
        '
        'AqareDS
        '
        Me.AqareDS.DataSetName = "ZenmeRixDataSet"
        Me.AqareDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ArodDGV
        '
        Me.ArodDGV.AllowUserToAddRows = False
        Me.ArodDGV.AllowUserToDeleteRows = False
        Me.ArodDGV.AutoGenerateColumns = False
        Me.ArodDGV.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.ArodDGV.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ArodDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.ArodDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ArodDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AqarID, Me.AqarNo, Me.AqarNamDataGridViewTextBoxColumn, Me.MalkNamADataGridViewTextBoxColumn, Me.Waghh, Me.PricEgarDataGridViewTextBoxColumn, Me.SomPric, Me.Mesah, Me.TashtebTyp, Me.Asas, Me.TabeqNo, Me.KahrbaAdad, Me.Gaze, Me.Hamamat, Me.Matabkh, Me.Sharfat, Me.Takeef})
        Me.ArodDGV.DataSource = Me.FormBS
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.SkyBlue
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ArodDGV.DefaultCellStyle = DataGridViewCellStyle4
        Me.ArodDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ArodDGV.Location = New System.Drawing.Point(0, 0)
        Me.ArodDGV.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ArodDGV.Name = "ArodDGV"
        Me.ArodDGV.ReadOnly = True
        Me.ArodDGV.RowHeadersWidth = 30
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ArodDGV.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.ArodDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ArodDGV.Size = New System.Drawing.Size(1027, 143)
        Me.ArodDGV.TabIndex = 6
        '
        'AqarID
        '
        Me.AqarID.DataPropertyName = "idrom"
        Me.AqarID.HeaderText = "idrom"
        Me.AqarID.Name = "idrom"
        Me.AqarID.ReadOnly = True
        Me.AqarID.Visible = False
        Me.AqarID.Width = 5
        '
        'AqarNo
        '
        Me.AqarNo.DataPropertyName = "aqarid"
        Me.AqarNo.HeaderText = "كود العقار"
        Me.AqarNo.Name = "aqarid"
        Me.AqarNo.ReadOnly = True
        Me.AqarNo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AqarNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.AqarNo.Width = 50
        '
        'AqarNamDataGridViewTextBoxColumn
        '
        Me.AqarNamDataGridViewTextBoxColumn.DataPropertyName = "aqarnam"
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AqarNamDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.AqarNamDataGridViewTextBoxColumn.HeaderText = "اسم العقار"
        Me.AqarNamDataGridViewTextBoxColumn.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.AqarNamDataGridViewTextBoxColumn.Name = "AqarNamDataGridViewTextBoxColumn"
        Me.AqarNamDataGridViewTextBoxColumn.ReadOnly = True
        Me.AqarNamDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AqarNamDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.AqarNamDataGridViewTextBoxColumn.Width = 160
        '
        'MalkNamADataGridViewTextBoxColumn
        '
        Me.MalkNamADataGridViewTextBoxColumn.DataPropertyName = "malknam"
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MalkNamADataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.MalkNamADataGridViewTextBoxColumn.HeaderText = "rom"
        Me.MalkNamADataGridViewTextBoxColumn.Name = "MalkNamADataGridViewTextBoxColumn"
        Me.MalkNamADataGridViewTextBoxColumn.ReadOnly = True
        Me.MalkNamADataGridViewTextBoxColumn.Width = 160
        '
        'Waghh
        '
        Me.Waghh.DataPropertyName = "waghh"
        Me.Waghh.HeaderText = "وجهه"
        Me.Waghh.Name = "waghh"
        Me.Waghh.ReadOnly = True
        Me.Waghh.Width = 80
        '
        'PricEgarDataGridViewTextBoxColumn
        '
        Me.PricEgarDataGridViewTextBoxColumn.DataPropertyName = "prica"
        DataGridViewCellStyle10.Format = "N0"
        DataGridViewCellStyle10.NullValue = ""
        Me.PricEgarDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.PricEgarDataGridViewTextBoxColumn.HeaderText = "إيجار المتر"
        Me.PricEgarDataGridViewTextBoxColumn.Name = "PricEgarDataGridViewTextBoxColumn"
        Me.PricEgarDataGridViewTextBoxColumn.ReadOnly = True
        Me.PricEgarDataGridViewTextBoxColumn.Width = 80
        '
        'SomPric
        '
        Me.SomPric.DataPropertyName = "iegar"
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.SomPric.DefaultCellStyle = DataGridViewCellStyle6
        Me.SomPric.HeaderText = "التمن"
        Me.SomPric.Name = "iegar"
        Me.SomPric.ReadOnly = True
        Me.SomPric.Width = 80
        '
        'Mesah
        '
        Me.Mesah.DataPropertyName = "mesah"
        Me.Mesah.HeaderText = "المساحة"
        Me.Mesah.Name = "mesah"
        Me.Mesah.ReadOnly = True
        Me.Mesah.Width = 80
        '
        'TashtebTyp
        '
        Me.TashtebTyp.DataPropertyName = "takhtib"
        Me.TashtebTyp.HeaderText = "التشطيب"
        Me.TashtebTyp.Name = "takhtib"
        Me.TashtebTyp.ReadOnly = True
        Me.TashtebTyp.Width = 80
        '
        'Asas
        '
        Me.Asas.DataPropertyName = "asaspasr"
        Me.Asas.HeaderText = "الاساسات"
        Me.Asas.Name = "asaspasr"
        Me.Asas.ReadOnly = True
        Me.Asas.Width = 80
        '
        'TabeqNo
        '
        Me.TabeqNo.DataPropertyName = "tabaqa"
        Me.TabeqNo.HeaderText = "الدور"
        Me.TabeqNo.Name = "tabaqa"
        Me.TabeqNo.ReadOnly = True
        Me.TabeqNo.Width = 50
        '
        'KahrbaAdad
        '
        Me.KahrbaAdad.DataPropertyName = "deacount"
        Me.KahrbaAdad.HeaderText = "الكهرباء"
        Me.KahrbaAdad.Name = "deacount"
        Me.KahrbaAdad.ReadOnly = True
        Me.KahrbaAdad.Width = 80
        '
        'Gaze
        '
        Me.Gaze.DataPropertyName = "gaz"
        Me.Gaze.HeaderText = "الغاز"
        Me.Gaze.Name = "gaz"
        Me.Gaze.ReadOnly = True
        Me.Gaze.Width = 50
        '
        'Hamamat
        '
        Me.Hamamat.DataPropertyName = "hamamat"
        Me.Hamamat.HeaderText = "حمامات"
        Me.Hamamat.Name = "hamamat"
        Me.Hamamat.ReadOnly = True
        Me.Hamamat.Width = 50
        '
        'Matabkh
        '
        Me.Matabkh.DataPropertyName = "matbakh"
        Me.Matabkh.HeaderText = "مطابخ"
        Me.Matabkh.Name = "matbakh"
        Me.Matabkh.ReadOnly = True
        Me.Matabkh.Width = 50
        '
        'Sharfat
        '
        Me.Sharfat.DataPropertyName = "sharfat"
        Me.Sharfat.HeaderText = "شرفات"
        Me.Sharfat.Name = "sharfat"
        Me.Sharfat.ReadOnly = True
        Me.Sharfat.Width = 50
        '
        'Takeef
        '
        Me.Takeef.DataPropertyName = "takeef"
        Me.Takeef.HeaderText = "تكييف"
        Me.Takeef.Name = "takeef"
        Me.Takeef.ReadOnly = True
        Me.Takeef.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Takeef.Width = 50
        '
        'FormTA
        '
        Me.FormTA.DeleteCommand = Me.OleDbDeleteCommand1
        Me.FormTA.InsertCommand = Me.OleDbInsertCommand1
        Me.FormTA.SelectCommand = Me.OleDbSelectCommand1
        Me.FormTA.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'RoomDGV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ArodDGV)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "RoomDGV"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(1027, 143)
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AqareDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArodDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents FormBS As BindingSource
    Friend WithEvents AqareDS As ZenmeRixDataSet
    Friend WithEvents ArodDGV As DataGridView
    Friend WithEvents OleDbSelectCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As OleDb.OleDbCommand
    Friend WithEvents FormTA As OleDb.OleDbDataAdapter
    Friend WithEvents AqarID As DataGridViewTextBoxColumn
    Friend WithEvents AqarNo As DataGridViewLinkColumn
    Friend WithEvents AqarNamDataGridViewTextBoxColumn As DataGridViewLinkColumn
    Friend WithEvents MalkNamADataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Waghh As DataGridViewTextBoxColumn
    Friend WithEvents PricEgarDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SomPric As DataGridViewTextBoxColumn
    Friend WithEvents Mesah As DataGridViewTextBoxColumn
    Friend WithEvents TashtebTyp As DataGridViewTextBoxColumn
    Friend WithEvents Asas As DataGridViewTextBoxColumn
    Friend WithEvents TabeqNo As DataGridViewTextBoxColumn
    Friend WithEvents KahrbaAdad As DataGridViewTextBoxColumn
    Friend WithEvents Gaze As DataGridViewCheckBoxColumn
    Friend WithEvents Hamamat As DataGridViewCheckBoxColumn
    Friend WithEvents Matabkh As DataGridViewCheckBoxColumn
    Friend WithEvents Sharfat As DataGridViewCheckBoxColumn
    Friend WithEvents Takeef As DataGridViewCheckBoxColumn
End Class
