<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AmaerDGV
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.FormBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.AqareDS = New ZenmeRix.ZenmeRixDataSet()
        Me.ArodDGV = New System.Windows.Forms.DataGridView()
        Me.AqarID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AqarNo = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.AqarNamADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.MalkNamADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Waghh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PricEgarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SomPric = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mesah = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdresA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CarStop = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TashtebTyp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShaqaAdd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RomAdd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MahlAdd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TawbkAdd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShmalTol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GnobTol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShrqTol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GrbTol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Masad = New System.Windows.Forms.DataGridViewCheckBoxColumn()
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
        Me.FormBS.DataMember = "Amaer"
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
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 10.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ArodDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ArodDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ArodDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AqarID, Me.AqarNo, Me.AqarNamADataGridViewTextBoxColumn, Me.MalkNamADataGridViewTextBoxColumn, Me.Waghh, Me.PricEgarDataGridViewTextBoxColumn, Me.SomPric, Me.Mesah, Me.AdresA, Me.CarStop, Me.TashtebTyp, Me.ShaqaAdd, Me.RomAdd, Me.MahlAdd, Me.TawbkAdd, Me.ShmalTol, Me.GnobTol, Me.ShrqTol, Me.GrbTol, Me.Masad, Me.Takeef})
        Me.ArodDGV.DataSource = Me.FormBS
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 10.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.SkyBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ArodDGV.DefaultCellStyle = DataGridViewCellStyle2
        Me.ArodDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ArodDGV.Location = New System.Drawing.Point(0, 0)
        Me.ArodDGV.Margin = New System.Windows.Forms.Padding(4)
        Me.ArodDGV.Name = "ArodDGV"
        Me.ArodDGV.ReadOnly = True
        Me.ArodDGV.RowHeadersWidth = 30
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ArodDGV.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.ArodDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ArodDGV.Size = New System.Drawing.Size(1026, 143)
        Me.ArodDGV.TabIndex = 6
        '
        'AqarID
        '
        Me.AqarID.DataPropertyName = "AqarID"
        Me.AqarID.HeaderText = "AqarID"
        Me.AqarID.Name = "AqarID"
        Me.AqarID.ReadOnly = True
        Me.AqarID.Visible = False
        Me.AqarID.Width = 5
        '
        'AqarNo
        '
        Me.AqarNo.DataPropertyName = "AqarNo"
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Blue
        Me.AqarNo.DefaultCellStyle = DataGridViewCellStyle4
        Me.AqarNo.HeaderText = "كود العقار"
        Me.AqarNo.Name = "AqarNo"
        Me.AqarNo.ReadOnly = True
        Me.AqarNo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AqarNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.AqarNo.Width = 50
        '
        'AqarNamADataGridViewTextBoxColumn
        '
        Me.AqarNamADataGridViewTextBoxColumn.DataPropertyName = "AqarNameA"
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AqarNamADataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.AqarNamADataGridViewTextBoxColumn.HeaderText = "اسم العقار"
        Me.AqarNamADataGridViewTextBoxColumn.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.AqarNamADataGridViewTextBoxColumn.Name = "AqarNamADataGridViewTextBoxColumn"
        Me.AqarNamADataGridViewTextBoxColumn.ReadOnly = True
        Me.AqarNamADataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AqarNamADataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.AqarNamADataGridViewTextBoxColumn.Width = 160
        '
        'MalkNamADataGridViewTextBoxColumn
        '
        Me.MalkNamADataGridViewTextBoxColumn.DataPropertyName = "MalkNameA"
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MalkNamADataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.MalkNamADataGridViewTextBoxColumn.HeaderText = "اسم المالك"
        Me.MalkNamADataGridViewTextBoxColumn.Name = "MalkNamADataGridViewTextBoxColumn"
        Me.MalkNamADataGridViewTextBoxColumn.ReadOnly = True
        Me.MalkNamADataGridViewTextBoxColumn.Width = 160
        '
        'Waghh
        '
        Me.Waghh.DataPropertyName = "Waghh"
        Me.Waghh.HeaderText = "الوجه"
        Me.Waghh.Name = "Waghh"
        Me.Waghh.ReadOnly = True
        Me.Waghh.Width = 80
        '
        'PricEgarDataGridViewTextBoxColumn
        '
        Me.PricEgarDataGridViewTextBoxColumn.DataPropertyName = "PricEgar"
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.NullValue = "0"
        Me.PricEgarDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.PricEgarDataGridViewTextBoxColumn.HeaderText = "سعر المتر"
        Me.PricEgarDataGridViewTextBoxColumn.Name = "PricEgarDataGridViewTextBoxColumn"
        Me.PricEgarDataGridViewTextBoxColumn.ReadOnly = True
        Me.PricEgarDataGridViewTextBoxColumn.Width = 80
        '
        'SomPric
        '
        Me.SomPric.DataPropertyName = "SomPric"
        DataGridViewCellStyle7.Format = "N0"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.SomPric.DefaultCellStyle = DataGridViewCellStyle7
        Me.SomPric.HeaderText = "سعر الصفقة"
        Me.SomPric.Name = "SomPric"
        Me.SomPric.ReadOnly = True
        Me.SomPric.Width = 80
        '
        'Mesah
        '
        Me.Mesah.DataPropertyName = "Mesah"
        Me.Mesah.HeaderText = "المساحة"
        Me.Mesah.Name = "Mesah"
        Me.Mesah.ReadOnly = True
        Me.Mesah.Width = 80
        '
        'AdresA
        '
        Me.AdresA.DataPropertyName = "AdresA"
        Me.AdresA.HeaderText = "العنوان"
        Me.AdresA.Name = "AdresA"
        Me.AdresA.ReadOnly = True
        Me.AdresA.Width = 160
        '
        'CarStop
        '
        Me.CarStop.DataPropertyName = "CarStop"
        Me.CarStop.HeaderText = "عدد المواقف"
        Me.CarStop.Name = "CarStop"
        Me.CarStop.ReadOnly = True
        Me.CarStop.Width = 80
        '
        'TashtebTyp
        '
        Me.TashtebTyp.DataPropertyName = "TashtebTyp"
        Me.TashtebTyp.HeaderText = "نوع التشطيب"
        Me.TashtebTyp.Name = "TashtebTyp"
        Me.TashtebTyp.ReadOnly = True
        Me.TashtebTyp.Width = 80
        '
        'ShaqaAdd
        '
        Me.ShaqaAdd.DataPropertyName = "ShaqaAdd"
        Me.ShaqaAdd.HeaderText = "شقق مدد"
        Me.ShaqaAdd.Name = "ShaqaAdd"
        Me.ShaqaAdd.ReadOnly = True
        Me.ShaqaAdd.Width = 50
        '
        'RomAdd
        '
        Me.RomAdd.DataPropertyName = "RomAdd"
        Me.RomAdd.HeaderText = "شقق روم"
        Me.RomAdd.Name = "RomAdd"
        Me.RomAdd.ReadOnly = True
        Me.RomAdd.Width = 50
        '
        'MahlAdd
        '
        Me.MahlAdd.DataPropertyName = "MahlAdd"
        Me.MahlAdd.HeaderText = "محلات"
        Me.MahlAdd.Name = "MahlAdd"
        Me.MahlAdd.ReadOnly = True
        Me.MahlAdd.Width = 50
        '
        'TawbkAdd
        '
        Me.TawbkAdd.DataPropertyName = "TawbkAdd"
        Me.TawbkAdd.HeaderText = "توابك"
        Me.TawbkAdd.Name = "TawbkAdd"
        Me.TawbkAdd.ReadOnly = True
        Me.TawbkAdd.Width = 50
        '
        'ShmalTol
        '
        Me.ShmalTol.DataPropertyName = "ShmalTol"
        Me.ShmalTol.HeaderText = "الشمال"
        Me.ShmalTol.Name = "ShmalTol"
        Me.ShmalTol.ReadOnly = True
        Me.ShmalTol.Width = 50
        '
        'GnobTol
        '
        Me.GnobTol.DataPropertyName = "GnobTol"
        Me.GnobTol.HeaderText = "الجنوب"
        Me.GnobTol.Name = "GnobTol"
        Me.GnobTol.ReadOnly = True
        Me.GnobTol.Width = 50
        '
        'ShrqTol
        '
        Me.ShrqTol.DataPropertyName = "ShrqTol"
        Me.ShrqTol.HeaderText = "الشرق"
        Me.ShrqTol.Name = "ShrqTol"
        Me.ShrqTol.ReadOnly = True
        Me.ShrqTol.Width = 50
        '
        'GrbTol
        '
        Me.GrbTol.DataPropertyName = "GrbTol"
        Me.GrbTol.HeaderText = "الغرب"
        Me.GrbTol.Name = "GrbTol"
        Me.GrbTol.ReadOnly = True
        Me.GrbTol.Width = 50
        '
        'Masad
        '
        Me.Masad.DataPropertyName = "Masad"
        Me.Masad.HeaderText = "المصعد"
        Me.Masad.Name = "Masad"
        Me.Masad.ReadOnly = True
        Me.Masad.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Masad.Width = 50
        '
        'Takeef
        '
        Me.Takeef.DataPropertyName = "Takeef"
        Me.Takeef.HeaderText = "التكييف"
        Me.Takeef.Name = "Takeef"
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
        'AmaerDGV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ArodDGV)
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "AmaerDGV"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(1026, 143)
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AqareDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArodDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FormBS As System.Windows.Forms.BindingSource
    Friend WithEvents AqareDS As ZenmeRix.ZenmeRixDataSet
    Friend WithEvents ArodDGV As System.Windows.Forms.DataGridView
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents FormTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents AqarID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AqarNo As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents AqarNamADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents MalkNamADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Waghh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PricEgarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SomPric As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mesah As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdresA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CarStop As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TashtebTyp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShaqaAdd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RomAdd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MahlAdd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TawbkAdd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShmalTol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GnobTol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShrqTol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GrbTol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Masad As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Takeef As System.Windows.Forms.DataGridViewCheckBoxColumn

End Class
