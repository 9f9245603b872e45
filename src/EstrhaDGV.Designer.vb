<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EstrhaDGV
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
        Me.EstrhaTyp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mesah = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdresA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RomAdd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MdakhlAdd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MatabkhAdd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HamamatAdd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Deptman = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeptWman = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShmalTol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GnobTol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShrqTol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GrbTol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BrkatSbaha = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Tasreh = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Mlab = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Hadiqa = New System.Windows.Forms.DataGridViewCheckBoxColumn()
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
        Me.FormBS.DataMember = "Estrha"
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
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Droid Arabic Kufi", 10.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ArodDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ArodDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ArodDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AqarID, Me.AqarNo, Me.AqarNamADataGridViewTextBoxColumn, Me.MalkNamADataGridViewTextBoxColumn, Me.Waghh, Me.PricEgarDataGridViewTextBoxColumn, Me.SomPric, Me.EstrhaTyp, Me.Mesah, Me.AdresA, Me.RomAdd, Me.MdakhlAdd, Me.MatabkhAdd, Me.HamamatAdd, Me.Deptman, Me.DeptWman, Me.ShmalTol, Me.GnobTol, Me.ShrqTol, Me.GrbTol, Me.BrkatSbaha, Me.Tasreh, Me.Mlab, Me.Hadiqa})
        Me.ArodDGV.DataSource = Me.FormBS
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Droid Arabic Kufi", 10.0!)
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
        Me.AqarNo.HeaderText = "رقم العقار"
        Me.AqarNo.Name = "AqarNo"
        Me.AqarNo.ReadOnly = True
        Me.AqarNo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AqarNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.AqarNo.Width = 50
        '
        'AqarNamADataGridViewTextBoxColumn
        '
        Me.AqarNamADataGridViewTextBoxColumn.DataPropertyName = "AqarNam"
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AqarNamADataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.AqarNamADataGridViewTextBoxColumn.HeaderText = "إسم العقار"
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
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MalkNamADataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.MalkNamADataGridViewTextBoxColumn.HeaderText = "إسم المستأجر"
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
        DataGridViewCellStyle6.NullValue = Nothing
        Me.PricEgarDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.PricEgarDataGridViewTextBoxColumn.HeaderText = "إيجار شهري"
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
        Me.SomPric.HeaderText = "سعــر الم2"
        Me.SomPric.Name = "SomPric"
        Me.SomPric.ReadOnly = True
        Me.SomPric.Width = 80
        '
        'EstrhaTyp
        '
        Me.EstrhaTyp.DataPropertyName = "EstrhaTyp"
        Me.EstrhaTyp.HeaderText = "نوع الإيجار"
        Me.EstrhaTyp.Name = "EstrhaTyp"
        Me.EstrhaTyp.ReadOnly = True
        Me.EstrhaTyp.Width = 80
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
        Me.AdresA.HeaderText = "العنــوان"
        Me.AdresA.Name = "AdresA"
        Me.AdresA.ReadOnly = True
        Me.AdresA.Width = 160
        '
        'RomAdd
        '
        Me.RomAdd.DataPropertyName = "RomAdd"
        Me.RomAdd.HeaderText = "رومات"
        Me.RomAdd.Name = "RomAdd"
        Me.RomAdd.ReadOnly = True
        Me.RomAdd.Width = 50
        '
        'MdakhlAdd
        '
        Me.MdakhlAdd.DataPropertyName = "MdakhlAdd"
        Me.MdakhlAdd.HeaderText = "مدخل"
        Me.MdakhlAdd.Name = "MdakhlAdd"
        Me.MdakhlAdd.ReadOnly = True
        Me.MdakhlAdd.Width = 50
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
        'Deptman
        '
        Me.Deptman.DataPropertyName = "Deptman"
        Me.Deptman.HeaderText = "حالة السداد"
        Me.Deptman.Name = "Deptman"
        Me.Deptman.ReadOnly = True
        '
        'DeptWman
        '
        Me.DeptWman.DataPropertyName = "DeptWman"
        Me.DeptWman.HeaderText = "المدفوع"
        Me.DeptWman.Name = "DeptWman"
        Me.DeptWman.ReadOnly = True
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
        'BrkatSbaha
        '
        Me.BrkatSbaha.DataPropertyName = "BrkatSbaha"
        Me.BrkatSbaha.HeaderText = "الإسنخان"
        Me.BrkatSbaha.Name = "BrkatSbaha"
        Me.BrkatSbaha.ReadOnly = True
        Me.BrkatSbaha.Width = 50
        '
        'Tasreh
        '
        Me.Tasreh.DataPropertyName = "Tasreh"
        Me.Tasreh.HeaderText = "تصريح"
        Me.Tasreh.Name = "Tasreh"
        Me.Tasreh.ReadOnly = True
        Me.Tasreh.Width = 50
        '
        'Mlab
        '
        Me.Mlab.DataPropertyName = "Mlab"
        Me.Mlab.HeaderText = "ملحق"
        Me.Mlab.Name = "Mlab"
        Me.Mlab.ReadOnly = True
        Me.Mlab.Width = 50
        '
        'Hadiqa
        '
        Me.Hadiqa.DataPropertyName = "Hadiqa"
        Me.Hadiqa.HeaderText = "حديقة"
        Me.Hadiqa.Name = "Hadiqa"
        Me.Hadiqa.ReadOnly = True
        Me.Hadiqa.Width = 50
        '
        'FormTA
        '
        Me.FormTA.DeleteCommand = Me.OleDbDeleteCommand1
        Me.FormTA.InsertCommand = Me.OleDbInsertCommand1
        Me.FormTA.SelectCommand = Me.OleDbSelectCommand1
        Me.FormTA.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'EstrhaDGV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ArodDGV)
        Me.Font = New System.Drawing.Font("Droid Arabic Kufi", 10.0!)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "EstrhaDGV"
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
    Friend WithEvents EstrhaTyp As DataGridViewTextBoxColumn
    Friend WithEvents Mesah As DataGridViewTextBoxColumn
    Friend WithEvents AdresA As DataGridViewTextBoxColumn
    Friend WithEvents RomAdd As DataGridViewTextBoxColumn
    Friend WithEvents MdakhlAdd As DataGridViewTextBoxColumn
    Friend WithEvents MatabkhAdd As DataGridViewTextBoxColumn
    Friend WithEvents HamamatAdd As DataGridViewTextBoxColumn
    Friend WithEvents Deptman As DataGridViewTextBoxColumn
    Friend WithEvents DeptWman As DataGridViewTextBoxColumn
    Friend WithEvents ShmalTol As DataGridViewTextBoxColumn
    Friend WithEvents GnobTol As DataGridViewTextBoxColumn
    Friend WithEvents ShrqTol As DataGridViewTextBoxColumn
    Friend WithEvents GrbTol As DataGridViewTextBoxColumn
    Friend WithEvents BrkatSbaha As DataGridViewCheckBoxColumn
    Friend WithEvents Tasreh As DataGridViewCheckBoxColumn
    Friend WithEvents Mlab As DataGridViewCheckBoxColumn
    Friend WithEvents Hadiqa As DataGridViewCheckBoxColumn
End Class
