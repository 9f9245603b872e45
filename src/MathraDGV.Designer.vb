<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MathraDGV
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
        Me.RomAdd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HamamatAdd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MrafqeOkhra = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShmalTol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GnobTol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShrqTol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GrbTol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Khraba = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MaaBear = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Asflt = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Mstoda = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MoashyRoom = New System.Windows.Forms.DataGridViewCheckBoxColumn()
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
        Me.FormBS.DataMember = "Mathra"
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
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ArodDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ArodDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ArodDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AqarID, Me.AqarNo, Me.AqarNamADataGridViewTextBoxColumn, Me.MalkNamADataGridViewTextBoxColumn, Me.Waghh, Me.PricEgarDataGridViewTextBoxColumn, Me.SomPric, Me.Mesah, Me.AdresA, Me.RomAdd, Me.HamamatAdd, Me.MrafqeOkhra, Me.ShmalTol, Me.GnobTol, Me.ShrqTol, Me.GrbTol, Me.Khraba, Me.MaaBear, Me.Asflt, Me.Mstoda, Me.MoashyRoom})
        Me.ArodDGV.DataSource = Me.FormBS
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.SkyBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ArodDGV.DefaultCellStyle = DataGridViewCellStyle2
        Me.ArodDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ArodDGV.Location = New System.Drawing.Point(0, 0)
        Me.ArodDGV.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ArodDGV.Name = "ArodDGV"
        Me.ArodDGV.ReadOnly = True
        Me.ArodDGV.RowHeadersWidth = 30
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ArodDGV.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.ArodDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ArodDGV.Size = New System.Drawing.Size(1027, 143)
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
        Me.AqarNo.HeaderText = "كود العقار"
        Me.AqarNo.Name = "AqarNo"
        Me.AqarNo.ReadOnly = True
        Me.AqarNo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AqarNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.AqarNo.Width = 50
        '
        'AqarNamADataGridViewTextBoxColumn
        '
        Me.AqarNamADataGridViewTextBoxColumn.DataPropertyName = "AqarName"
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AqarNamADataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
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
        Me.MalkNamADataGridViewTextBoxColumn.DataPropertyName = "MalkName"
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MalkNamADataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.MalkNamADataGridViewTextBoxColumn.HeaderText = "استاذ المادة"
        Me.MalkNamADataGridViewTextBoxColumn.Name = "MalkNamADataGridViewTextBoxColumn"
        Me.MalkNamADataGridViewTextBoxColumn.ReadOnly = True
        Me.MalkNamADataGridViewTextBoxColumn.Width = 160
        '
        'Waghh
        '
        Me.Waghh.DataPropertyName = "Waghh"
        Me.Waghh.HeaderText = "اللون"
        Me.Waghh.Name = "Waghh"
        Me.Waghh.ReadOnly = True
        Me.Waghh.Width = 80
        '
        'PricEgarDataGridViewTextBoxColumn
        '
        Me.PricEgarDataGridViewTextBoxColumn.DataPropertyName = "PricEgar"
        DataGridViewCellStyle6.Format = "n2"
        DataGridViewCellStyle6.NullValue = ""
        Me.PricEgarDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.PricEgarDataGridViewTextBoxColumn.HeaderText = "المدة"
        Me.PricEgarDataGridViewTextBoxColumn.Name = "PricEgarDataGridViewTextBoxColumn"
        Me.PricEgarDataGridViewTextBoxColumn.ReadOnly = True
        Me.PricEgarDataGridViewTextBoxColumn.Width = 80
        '
        'SomPric
        '
        Me.SomPric.DataPropertyName = "SomPric"
        DataGridViewCellStyle7.Format = "n2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.SomPric.DefaultCellStyle = DataGridViewCellStyle7
        Me.SomPric.HeaderText = "التكلفة "
        Me.SomPric.Name = "SomPric"
        Me.SomPric.ReadOnly = True
        Me.SomPric.Width = 80
        '
        'Mesah
        '
        Me.Mesah.DataPropertyName = "Mesah"
        Me.Mesah.HeaderText = "منسوب الشراء"
        Me.Mesah.Name = "Mesah"
        Me.Mesah.ReadOnly = True
        Me.Mesah.Width = 80
        '
        'AdresA
        '
        Me.AdresA.DataPropertyName = "AdresA"
        Me.AdresA.HeaderText = "تاريخ الشراء"
        Me.AdresA.Name = "AdresA"
        Me.AdresA.ReadOnly = True
        Me.AdresA.Width = 160
        '
        'RomAdd
        '
        Me.RomAdd.DataPropertyName = "RomAdd"
        Me.RomAdd.HeaderText = "رقم القرار"
        Me.RomAdd.Name = "RomAdd"
        Me.RomAdd.ReadOnly = True
        Me.RomAdd.Width = 50
        '
        'HamamatAdd
        '
        Me.HamamatAdd.DataPropertyName = "HamamatAdd"
        Me.HamamatAdd.HeaderText = "تاريخ القرار"
        Me.HamamatAdd.Name = "HamamatAdd"
        Me.HamamatAdd.ReadOnly = True
        Me.HamamatAdd.Width = 50
        '
        'MrafqeOkhra
        '
        Me.MrafqeOkhra.DataPropertyName = "MrafqeOkhra"
        Me.MrafqeOkhra.HeaderText = "اقرب محطة وقود"
        Me.MrafqeOkhra.Name = "MrafqeOkhra"
        Me.MrafqeOkhra.ReadOnly = True
        '
        'ShmalTol
        '
        Me.ShmalTol.DataPropertyName = "ShmalTol"
        Me.ShmalTol.HeaderText = "شمال"
        Me.ShmalTol.Name = "ShmalTol"
        Me.ShmalTol.ReadOnly = True
        Me.ShmalTol.Width = 50
        '
        'GnobTol
        '
        Me.GnobTol.DataPropertyName = "GnobTol"
        Me.GnobTol.HeaderText = "جنوب"
        Me.GnobTol.Name = "GnobTol"
        Me.GnobTol.ReadOnly = True
        Me.GnobTol.Width = 50
        '
        'ShrqTol
        '
        Me.ShrqTol.DataPropertyName = "ShrqTol"
        Me.ShrqTol.HeaderText = "شرق"
        Me.ShrqTol.Name = "ShrqTol"
        Me.ShrqTol.ReadOnly = True
        Me.ShrqTol.Width = 50
        '
        'GrbTol
        '
        Me.GrbTol.DataPropertyName = "GrbTol"
        Me.GrbTol.HeaderText = "غرب"
        Me.GrbTol.Name = "GrbTol"
        Me.GrbTol.ReadOnly = True
        Me.GrbTol.Width = 50
        '
        'Khraba
        '
        Me.Khraba.DataPropertyName = "Khraba"
        Me.Khraba.HeaderText = "خربانة"
        Me.Khraba.Name = "Khraba"
        Me.Khraba.ReadOnly = True
        Me.Khraba.Width = 50
        '
        'MaaBear
        '
        Me.MaaBear.DataPropertyName = "MaaBear"
        Me.MaaBear.HeaderText = "مياة"
        Me.MaaBear.Name = "MaaBear"
        Me.MaaBear.ReadOnly = True
        Me.MaaBear.Width = 50
        '
        'Asflt
        '
        Me.Asflt.DataPropertyName = "Asflt"
        Me.Asflt.HeaderText = "أسفلت"
        Me.Asflt.Name = "Asflt"
        Me.Asflt.ReadOnly = True
        Me.Asflt.Width = 50
        '
        'Mstoda
        '
        Me.Mstoda.DataPropertyName = "Mstoda"
        Me.Mstoda.HeaderText = "مستودات"
        Me.Mstoda.Name = "Mstoda"
        Me.Mstoda.ReadOnly = True
        Me.Mstoda.Width = 50
        '
        'MoashyRoom
        '
        Me.MoashyRoom.DataPropertyName = "MoashyRoom"
        Me.MoashyRoom.HeaderText = "مرافق صحية"
        Me.MoashyRoom.Name = "MoashyRoom"
        Me.MoashyRoom.ReadOnly = True
        Me.MoashyRoom.Width = 50
        '
        'OleDbSelectCommand1
        '
        '
        'OleDbInsertCommand1
        '
        '
        'OleDbUpdateCommand1
        '
        '
        'OleDbDeleteCommand1
        '
        '
        'FormTA
        '
        Me.FormTA.DeleteCommand = Me.OleDbDeleteCommand1
        Me.FormTA.InsertCommand = Me.OleDbInsertCommand1
        Me.FormTA.SelectCommand = Me.OleDbSelectCommand1
        Me.FormTA.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'MathraDGV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ArodDGV)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "MathraDGV"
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
    Friend WithEvents AqarNamADataGridViewTextBoxColumn As DataGridViewLinkColumn
    Friend WithEvents MalkNamADataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Waghh As DataGridViewTextBoxColumn
    Friend WithEvents PricEgarDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SomPric As DataGridViewTextBoxColumn
    Friend WithEvents Mesah As DataGridViewTextBoxColumn
    Friend WithEvents AdresA As DataGridViewTextBoxColumn
    Friend WithEvents RomAdd As DataGridViewTextBoxColumn
    Friend WithEvents HamamatAdd As DataGridViewTextBoxColumn
    Friend WithEvents MrafqeOkhra As DataGridViewTextBoxColumn
    Friend WithEvents ShmalTol As DataGridViewTextBoxColumn
    Friend WithEvents GnobTol As DataGridViewTextBoxColumn
    Friend WithEvents ShrqTol As DataGridViewTextBoxColumn
    Friend WithEvents GrbTol As DataGridViewTextBoxColumn
    Friend WithEvents Khraba As DataGridViewCheckBoxColumn
    Friend WithEvents MaaBear As DataGridViewCheckBoxColumn
    Friend WithEvents Asflt As DataGridViewCheckBoxColumn
    Friend WithEvents Mstoda As DataGridViewCheckBoxColumn
    Friend WithEvents MoashyRoom As DataGridViewCheckBoxColumn
End Class
