<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShaqaqeDGV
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.FormBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.AqareDS = New ZenmeRix.ZenmeRixDataSet()
        Me.ArodDGV = New System.Windows.Forms.DataGridView()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.FormTA = New System.Data.OleDb.OleDbDataAdapter()
        Me.AqarID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AqarNo = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.AqarNam = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.MalkNamA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Waghh = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PricEgarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SomPric = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mesah = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TashtebTyp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MagalsAdd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabeqNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomAdd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaishaAdd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MatabkhAdd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Hamamatadd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sharfatadd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kahrbaadad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Asas = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AqarGhrd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Takeef = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Gaze = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MatabkhRofof = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AqareDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArodDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FormBS
        '
        Me.FormBS.AllowNew = True
        Me.FormBS.DataMember = "Shaqaqe"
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
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial", 10.0!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ArodDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.ArodDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ArodDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AqarID, Me.AqarNo, Me.AqarNam, Me.MalkNamA, Me.Waghh, Me.PricEgarDataGridViewTextBoxColumn, Me.SomPric, Me.Mesah, Me.TashtebTyp, Me.MagalsAdd, Me.TabeqNo, Me.NomAdd, Me.MaishaAdd, Me.MatabkhAdd, Me.Hamamatadd, Me.Sharfatadd, Me.Kahrbaadad, Me.Asas, Me.AqarGhrd, Me.Takeef, Me.Gaze, Me.MatabkhRofof})
        Me.ArodDGV.DataSource = Me.FormBS
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial", 10.0!)
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.SkyBlue
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ArodDGV.DefaultCellStyle = DataGridViewCellStyle5
        Me.ArodDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ArodDGV.Location = New System.Drawing.Point(0, 0)
        Me.ArodDGV.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ArodDGV.Name = "ArodDGV"
        Me.ArodDGV.ReadOnly = True
        Me.ArodDGV.RowHeadersWidth = 30
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ArodDGV.RowsDefaultCellStyle = DataGridViewCellStyle11
        Me.ArodDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ArodDGV.Size = New System.Drawing.Size(1027, 143)
        Me.ArodDGV.TabIndex = 6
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
        Me.AqarNo.HeaderText = "رقم العقار"
        Me.AqarNo.Name = "AqarNo"
        Me.AqarNo.ReadOnly = True
        Me.AqarNo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AqarNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.AqarNo.Width = 50
        '
        'AqarNam
        '
        Me.AqarNam.DataPropertyName = "AqarNam"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AqarNam.DefaultCellStyle = DataGridViewCellStyle12
        Me.AqarNam.HeaderText = "اسم العقار"
        Me.AqarNam.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.AqarNam.Name = "AqarNam"
        Me.AqarNam.ReadOnly = True
        Me.AqarNam.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AqarNam.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.AqarNam.Width = 160
        '
        'MalkNamA
        '
        Me.MalkNamA.DataPropertyName = "MalkNamA"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MalkNamA.DefaultCellStyle = DataGridViewCellStyle13
        Me.MalkNamA.HeaderText = "اسم المالك"
        Me.MalkNamA.Name = "MalkNamA"
        Me.MalkNamA.ReadOnly = True
        Me.MalkNamA.Width = 160
        '
        'Waghh
        '
        Me.Waghh.DataPropertyName = "Waghh"
        Me.Waghh.HeaderText = "الوقف"
        Me.Waghh.Name = "Waghh"
        Me.Waghh.ReadOnly = True
        Me.Waghh.Width = 80
        '
        'PricEgarDataGridViewTextBoxColumn
        '
        Me.PricEgarDataGridViewTextBoxColumn.DataPropertyName = "PricE"
        DataGridViewCellStyle14.Format = "C2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.PricEgarDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle14
        Me.PricEgarDataGridViewTextBoxColumn.HeaderText = "التقييم"
        Me.PricEgarDataGridViewTextBoxColumn.Name = "PricEgarDataGridViewTextBoxColumn"
        Me.PricEgarDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SomPric
        '
        Me.SomPric.DataPropertyName = "PricS"
        DataGridViewCellStyle15.Format = "C2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.SomPric.DefaultCellStyle = DataGridViewCellStyle15
        Me.SomPric.HeaderText = "ثمن م2 المثل"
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
        'TashtebTyp
        '
        Me.TashtebTyp.DataPropertyName = "TashtebTyp"
        Me.TashtebTyp.HeaderText = "نوع التصنيف"
        Me.TashtebTyp.Name = "TashtebTyp"
        Me.TashtebTyp.ReadOnly = True
        Me.TashtebTyp.Width = 80
        '
        'MagalsAdd
        '
        Me.MagalsAdd.DataPropertyName = "MagalsAdd"
        Me.MagalsAdd.HeaderText = "المحافظة"
        Me.MagalsAdd.Name = "MagalsAdd"
        Me.MagalsAdd.ReadOnly = True
        Me.MagalsAdd.Width = 50
        '
        'TabeqNo
        '
        Me.TabeqNo.DataPropertyName = "TabeqNo"
        Me.TabeqNo.HeaderText = "الطابق"
        Me.TabeqNo.Name = "TabeqNo"
        Me.TabeqNo.ReadOnly = True
        Me.TabeqNo.Width = 50
        '
        'NomAdd
        '
        Me.NomAdd.DataPropertyName = "NomAdd"
        Me.NomAdd.HeaderText = "الرقم"
        Me.NomAdd.Name = "NomAdd"
        Me.NomAdd.ReadOnly = True
        Me.NomAdd.Width = 50
        '
        'MaishaAdd
        '
        Me.MaishaAdd.DataPropertyName = "MaishaAdd"
        Me.MaishaAdd.HeaderText = "المعيشة"
        Me.MaishaAdd.Name = "MaishaAdd"
        Me.MaishaAdd.ReadOnly = True
        Me.MaishaAdd.Width = 50
        '
        'MatabkhAdd
        '
        Me.MatabkhAdd.DataPropertyName = "MatabkhAdd"
        Me.MatabkhAdd.HeaderText = "المطبخ"
        Me.MatabkhAdd.Name = "MatabkhAdd"
        Me.MatabkhAdd.ReadOnly = True
        Me.MatabkhAdd.Width = 50
        '
        'Hamamatadd
        '
        Me.Hamamatadd.DataPropertyName = "Hamamatadd"
        Me.Hamamatadd.HeaderText = "الحمامات"
        Me.Hamamatadd.Name = "Hamamatadd"
        Me.Hamamatadd.ReadOnly = True
        Me.Hamamatadd.Width = 50
        '
        'Sharfatadd
        '
        Me.Sharfatadd.DataPropertyName = "Sharfatadd"
        Me.Sharfatadd.HeaderText = "الشرفات"
        Me.Sharfatadd.Name = "Sharfatadd"
        Me.Sharfatadd.ReadOnly = True
        Me.Sharfatadd.Width = 50
        '
        'Kahrbaadad
        '
        Me.Kahrbaadad.DataPropertyName = "Kahrbaadad"
        Me.Kahrbaadad.HeaderText = "مولد كهرباء"
        Me.Kahrbaadad.Name = "Kahrbaadad"
        Me.Kahrbaadad.ReadOnly = True
        Me.Kahrbaadad.Width = 80
        '
        'Asas
        '
        Me.Asas.DataPropertyName = "Asas"
        Me.Asas.HeaderText = "الاساس"
        Me.Asas.Name = "Asas"
        Me.Asas.ReadOnly = True
        Me.Asas.Width = 80
        '
        'AqarGhrd
        '
        Me.AqarGhrd.DataPropertyName = "AqarGhrd"
        Me.AqarGhrd.HeaderText = "العقار مقترح للغرض"
        Me.AqarGhrd.Name = "AqarGhrd"
        Me.AqarGhrd.ReadOnly = True
        '
        'Takeef
        '
        Me.Takeef.DataPropertyName = "Takeef"
        Me.Takeef.HeaderText = "الوضع التصنيفى"
        Me.Takeef.Name = "Takeef"
        Me.Takeef.ReadOnly = True
        Me.Takeef.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Takeef.Width = 50
        '
        'Gaze
        '
        Me.Gaze.DataPropertyName = "Gaze"
        Me.Gaze.HeaderText = "تجهيز"
        Me.Gaze.Name = "Gaze"
        Me.Gaze.ReadOnly = True
        '
        'MatabkhRofof
        '
        Me.MatabkhRofof.DataPropertyName = "MatabkhRofof"
        Me.MatabkhRofof.HeaderText = "الحالة"
        Me.MatabkhRofof.Name = "MatabkhRofof"
        Me.MatabkhRofof.ReadOnly = True
        '
        'ShaqaqeDGV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ArodDGV)
        Me.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "ShaqaqeDGV"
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
    Friend WithEvents AqarNam As DataGridViewLinkColumn
    Friend WithEvents MalkNamA As DataGridViewTextBoxColumn
    Friend WithEvents Waghh As DataGridViewTextBoxColumn
    Friend WithEvents PricEgarDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SomPric As DataGridViewTextBoxColumn
    Friend WithEvents Mesah As DataGridViewTextBoxColumn
    Friend WithEvents TashtebTyp As DataGridViewTextBoxColumn
    Friend WithEvents MagalsAdd As DataGridViewTextBoxColumn
    Friend WithEvents TabeqNo As DataGridViewTextBoxColumn
    Friend WithEvents NomAdd As DataGridViewTextBoxColumn
    Friend WithEvents MaishaAdd As DataGridViewTextBoxColumn
    Friend WithEvents MatabkhAdd As DataGridViewTextBoxColumn
    Friend WithEvents Hamamatadd As DataGridViewTextBoxColumn
    Friend WithEvents Sharfatadd As DataGridViewTextBoxColumn
    Friend WithEvents Kahrbaadad As DataGridViewTextBoxColumn
    Friend WithEvents Asas As DataGridViewTextBoxColumn
    Friend WithEvents AqarGhrd As DataGridViewTextBoxColumn
    Friend WithEvents Takeef As DataGridViewCheckBoxColumn
    Friend WithEvents Gaze As DataGridViewCheckBoxColumn
    Friend WithEvents MatabkhRofof As DataGridViewCheckBoxColumn
End Class
