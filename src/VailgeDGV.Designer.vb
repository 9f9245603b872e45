<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VailgeDGV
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
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.BaytTyp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomAdd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaishaAdd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MatabkhAdd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HamamatAdd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SharfatAdd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShmalTol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GnobTol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShrqTol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GrbTol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScurtyRoom = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.KhadmRoom = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.BrkatSbaha = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MatabkhRofof = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CarKrage = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Hadiqa = New System.Windows.Forms.DataGridViewCheckBoxColumn()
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
        Me.FormBS.DataMember = "Vailge"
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
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Droid Arabic Kufi", 10.0!)
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ArodDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.ArodDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ArodDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AqarID, Me.AqarNo, Me.AqarNamADataGridViewTextBoxColumn, Me.MalkNamADataGridViewTextBoxColumn, Me.Waghh, Me.PricEgarDataGridViewTextBoxColumn, Me.SomPric, Me.Mesah, Me.AdresA, Me.CarStop, Me.TashtebTyp, Me.BaytTyp, Me.NomAdd, Me.MaishaAdd, Me.MatabkhAdd, Me.HamamatAdd, Me.SharfatAdd, Me.ShmalTol, Me.GnobTol, Me.ShrqTol, Me.GrbTol, Me.ScurtyRoom, Me.KhadmRoom, Me.BrkatSbaha, Me.MatabkhRofof, Me.CarKrage, Me.Hadiqa, Me.Masad, Me.Takeef})
        Me.ArodDGV.DataSource = Me.FormBS
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Droid Arabic Kufi", 10.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.SkyBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ArodDGV.DefaultCellStyle = DataGridViewCellStyle1
        Me.ArodDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ArodDGV.Location = New System.Drawing.Point(0, 0)
        Me.ArodDGV.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ArodDGV.Name = "ArodDGV"
        Me.ArodDGV.ReadOnly = True
        Me.ArodDGV.RowHeadersWidth = 30
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.ArodDGV.RowsDefaultCellStyle = DataGridViewCellStyle2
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
        Me.AqarNo.HeaderText = "كود"
        Me.AqarNo.Name = "AqarNo"
        Me.AqarNo.ReadOnly = True
        Me.AqarNo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AqarNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.AqarNo.Width = 50
        '
        'AqarNamADataGridViewTextBoxColumn
        '
        Me.AqarNamADataGridViewTextBoxColumn.DataPropertyName = "AqarNam"
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AqarNamADataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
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
        Me.MalkNamADataGridViewTextBoxColumn.DataPropertyName = "MalkNam"
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MalkNamADataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.MalkNamADataGridViewTextBoxColumn.HeaderText = "اسم المالك"
        Me.MalkNamADataGridViewTextBoxColumn.Name = "MalkNamADataGridViewTextBoxColumn"
        Me.MalkNamADataGridViewTextBoxColumn.ReadOnly = True
        Me.MalkNamADataGridViewTextBoxColumn.Width = 160
        '
        'Waghh
        '
        Me.Waghh.DataPropertyName = "Waghh"
        Me.Waghh.HeaderText = "وجه بحرى"
        Me.Waghh.Name = "Waghh"
        Me.Waghh.ReadOnly = True
        Me.Waghh.Width = 80
        '
        'PricEgarDataGridViewTextBoxColumn
        '
        Me.PricEgarDataGridViewTextBoxColumn.DataPropertyName = "PricEgar"
        DataGridViewCellStyle5.Format = "n0"
        DataGridViewCellStyle5.NullValue = "0"
        Me.PricEgarDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.PricEgarDataGridViewTextBoxColumn.HeaderText = "سعر الإيجار"
        Me.PricEgarDataGridViewTextBoxColumn.Name = "PricEgarDataGridViewTextBoxColumn"
        Me.PricEgarDataGridViewTextBoxColumn.ReadOnly = True
        Me.PricEgarDataGridViewTextBoxColumn.Width = 80
        '
        'SomPric
        '
        Me.SomPric.DataPropertyName = "SomPric"
        DataGridViewCellStyle6.Format = "n0"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.SomPric.DefaultCellStyle = DataGridViewCellStyle6
        Me.SomPric.HeaderText = "سومر"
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
        Me.CarStop.HeaderText = "كراج سيارة"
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
        'BaytTyp
        '
        Me.BaytTyp.DataPropertyName = "BaytTyp"
        Me.BaytTyp.HeaderText = "نوع البيت"
        Me.BaytTyp.Name = "BaytTyp"
        Me.BaytTyp.ReadOnly = True
        Me.BaytTyp.Width = 80
        '
        'NomAdd
        '
        Me.NomAdd.DataPropertyName = "NomAdd"
        Me.NomAdd.HeaderText = "نمرة"
        Me.NomAdd.Name = "NomAdd"
        Me.NomAdd.ReadOnly = True
        Me.NomAdd.Width = 50
        '
        'MaishaAdd
        '
        Me.MaishaAdd.DataPropertyName = "MaishaAdd"
        Me.MaishaAdd.HeaderText = "مايشة"
        Me.MaishaAdd.Name = "MaishaAdd"
        Me.MaishaAdd.ReadOnly = True
        Me.MaishaAdd.Width = 50
        '
        'MatabkhAdd
        '
        Me.MatabkhAdd.DataPropertyName = "MatabkhAdd"
        Me.MatabkhAdd.HeaderText = "مطبخ"
        Me.MatabkhAdd.Name = "MatabkhAdd"
        Me.MatabkhAdd.ReadOnly = True
        Me.MatabkhAdd.Width = 50
        '
        'HamamatAdd
        '
        Me.HamamatAdd.DataPropertyName = "HamamatAdd"
        Me.HamamatAdd.HeaderText = "حمامات"
        Me.HamamatAdd.Name = "HamamatAdd"
        Me.HamamatAdd.ReadOnly = True
        Me.HamamatAdd.Width = 50
        '
        'SharfatAdd
        '
        Me.SharfatAdd.DataPropertyName = "SharfatAdd"
        Me.SharfatAdd.HeaderText = "شرفات"
        Me.SharfatAdd.Name = "SharfatAdd"
        Me.SharfatAdd.ReadOnly = True
        Me.SharfatAdd.Width = 50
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
        'ScurtyRoom
        '
        Me.ScurtyRoom.DataPropertyName = "ScurtyRoom"
        Me.ScurtyRoom.HeaderText = "غرفة أمن"
        Me.ScurtyRoom.Name = "ScurtyRoom"
        Me.ScurtyRoom.ReadOnly = True
        Me.ScurtyRoom.Width = 50
        '
        'KhadmRoom
        '
        Me.KhadmRoom.DataPropertyName = "KhadmRoom"
        Me.KhadmRoom.HeaderText = "غرفة خدم"
        Me.KhadmRoom.Name = "KhadmRoom"
        Me.KhadmRoom.ReadOnly = True
        Me.KhadmRoom.Width = 50
        '
        'BrkatSbaha
        '
        Me.BrkatSbaha.DataPropertyName = "BrkatSbaha"
        Me.BrkatSbaha.HeaderText = "بركة سباحة"
        Me.BrkatSbaha.Name = "BrkatSbaha"
        Me.BrkatSbaha.ReadOnly = True
        Me.BrkatSbaha.Width = 50
        '
        'MatabkhRofof
        '
        Me.MatabkhRofof.DataPropertyName = "MatabkhRofof"
        Me.MatabkhRofof.HeaderText = "مطبخ رفوف"
        Me.MatabkhRofof.Name = "MatabkhRofof"
        Me.MatabkhRofof.ReadOnly = True
        Me.MatabkhRofof.Width = 50
        '
        'CarKrage
        '
        Me.CarKrage.DataPropertyName = "CarKrage"
        Me.CarKrage.HeaderText = "كراج سيارة"
        Me.CarKrage.Name = "CarKrage"
        Me.CarKrage.ReadOnly = True
        Me.CarKrage.Width = 50
        '
        'Hadiqa
        '
        Me.Hadiqa.DataPropertyName = "Hadiqa"
        Me.Hadiqa.HeaderText = "حديقة"
        Me.Hadiqa.Name = "Hadiqa"
        Me.Hadiqa.ReadOnly = True
        Me.Hadiqa.Width = 50
        '
        'Masad
        '
        Me.Masad.DataPropertyName = "Masad"
        Me.Masad.HeaderText = "مصعد"
        Me.Masad.Name = "Masad"
        Me.Masad.ReadOnly = True
        Me.Masad.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Masad.Width = 50
        '
        'Takeef
        '
        Me.Takeef.DataPropertyName = "Takeef"
        Me.Takeef.HeaderText = "تكيف"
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
        'VailgeDGV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ArodDGV)
        Me.Font = New System.Drawing.Font("Droid Arabic Kufi", 10.0!)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "VailgeDGV"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(1027, 143)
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
    Friend WithEvents BaytTyp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomAdd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaishaAdd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MatabkhAdd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HamamatAdd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SharfatAdd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShmalTol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GnobTol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShrqTol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GrbTol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScurtyRoom As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents KhadmRoom As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents BrkatSbaha As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MatabkhRofof As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CarKrage As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Hadiqa As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Masad As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Takeef As System.Windows.Forms.DataGridViewCheckBoxColumn

End Class
