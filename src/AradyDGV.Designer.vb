<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AradyDGV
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
        Me.RkhstBna = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PricEgarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SomPric = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mesah = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdresA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mrafqeokhra = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShmalTol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GnobTol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShrqTol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GrbTol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Khraba = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Maa = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Asflt = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Tasrif = New System.Windows.Forms.DataGridViewCheckBoxColumn()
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
        Me.FormBS.DataMember = "Arady"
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
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Koodak", 10.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ArodDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.ArodDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ArodDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AqarID, Me.AqarNo, Me.AqarNamADataGridViewTextBoxColumn, Me.MalkNamADataGridViewTextBoxColumn, Me.Waghh, Me.RkhstBna, Me.PricEgarDataGridViewTextBoxColumn, Me.SomPric, Me.Mesah, Me.AdresA, Me.Mrafqeokhra, Me.ShmalTol, Me.GnobTol, Me.ShrqTol, Me.GrbTol, Me.Khraba, Me.Maa, Me.Asflt, Me.Tasrif})
        Me.ArodDGV.DataSource = Me.FormBS
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Koodak", 10.0!)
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
        Me.AqarID.DataPropertyName = "idardy"
        Me.AqarID.HeaderText = "idardy"
        Me.AqarID.Name = "idardy"
        Me.AqarID.ReadOnly = True
        Me.AqarID.Visible = False
        Me.AqarID.Width = 5
        '
        'AqarNo
        '
        Me.AqarNo.DataPropertyName = "codeAqar"
        Me.AqarNo.HeaderText = "كود العقار"
        Me.AqarNo.Name = "codeAqar"
        Me.AqarNo.ReadOnly = True
        Me.AqarNo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AqarNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.AqarNo.Width = 50
        '
        'AqarNamADataGridViewTextBoxColumn
        '
        Me.AqarNamADataGridViewTextBoxColumn.DataPropertyName = "NamAqar"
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
        Me.MalkNamADataGridViewTextBoxColumn.HeaderText = "المالك"
        Me.MalkNamADataGridViewTextBoxColumn.Name = "MalkNamADataGridViewTextBoxColumn"
        Me.MalkNamADataGridViewTextBoxColumn.ReadOnly = True
        Me.MalkNamADataGridViewTextBoxColumn.Width = 160
        '
        'Waghh
        '
        Me.Waghh.DataPropertyName = "waghh"
        Me.Waghh.HeaderText = "الوقفة"
        Me.Waghh.Name = "waghh"
        Me.Waghh.ReadOnly = True
        Me.Waghh.Width = 80
        '
        'RkhstBna
        '
        Me.RkhstBna.DataPropertyName = "rkhstBna"
        Me.RkhstBna.HeaderText = "رخصة بناء"
        Me.RkhstBna.Name = "rkhstBna"
        Me.RkhstBna.ReadOnly = True
        Me.RkhstBna.Width = 80
        '
        'PricEgarDataGridViewTextBoxColumn
        '
        Me.PricEgarDataGridViewTextBoxColumn.DataPropertyName = "priceeegar"
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = ""
        Me.PricEgarDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.PricEgarDataGridViewTextBoxColumn.HeaderText = "ايجار"
        Me.PricEgarDataGridViewTextBoxColumn.Name = "PricEgarDataGridViewTextBoxColumn"
        Me.PricEgarDataGridViewTextBoxColumn.ReadOnly = True
        Me.PricEgarDataGridViewTextBoxColumn.Width = 80
        '
        'SomPric
        '
        Me.SomPric.DataPropertyName = "Price"
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.SomPric.DefaultCellStyle = DataGridViewCellStyle7
        Me.SomPric.HeaderText = "ثمن بيع"
        Me.SomPric.Name = "Price"
        Me.SomPric.ReadOnly = True
        Me.SomPric.Width = 80
        '
        'Mesah
        '
        Me.Mesah.DataPropertyName = "msaha"
        Me.Mesah.HeaderText = "مساحة"
        Me.Mesah.Name = "msaha"
        Me.Mesah.ReadOnly = True
        Me.Mesah.Width = 80
        '
        'AdresA
        '
        Me.AdresA.DataPropertyName = "azqa"
        Me.AdresA.HeaderText = "العنوان"
        Me.AdresA.Name = "azqa"
        Me.AdresA.ReadOnly = True
        Me.AdresA.Width = 160
        '
        'Mrafqeokhra
        '
        Me.Mrafqeokhra.DataPropertyName = "mrafqeokhra"
        Me.Mrafqeokhra.HeaderText = "مرافق اخرى"
        Me.Mrafqeokhra.Name = "mrafqeokhra"
        Me.Mrafqeokhra.ReadOnly = True
        '
        'ShmalTol
        '
        Me.ShmalTol.DataPropertyName = "shmaltol"
        Me.ShmalTol.HeaderText = "شمالى طول"
        Me.ShmalTol.Name = "shmaltol"
        Me.ShmalTol.ReadOnly = True
        Me.ShmalTol.Width = 50
        '
        'GnobTol
        '
        Me.GnobTol.DataPropertyName = "gnobtol"
        Me.GnobTol.HeaderText = "جنوبى طول"
        Me.GnobTol.Name = "gnobtol"
        Me.GnobTol.ReadOnly = True
        Me.GnobTol.Width = 50
        '
        'ShrqTol
        '
        Me.ShrqTol.DataPropertyName = "sharqtol"
        Me.ShrqTol.HeaderText = "شرقى طول"
        Me.ShrqTol.Name = "sharqtol"
        Me.ShrqTol.ReadOnly = True
        Me.ShrqTol.Width = 50
        '
        'GrbTol
        '
        Me.GrbTol.DataPropertyName = "gharbtol"
        Me.GrbTol.HeaderText = "غربى طول"
        Me.GrbTol.Name = "gharbtol"
        Me.GrbTol.ReadOnly = True
        Me.GrbTol.Width = 50
        '
        'Khraba
        '
        Me.Khraba.DataPropertyName = "kharaba"
        Me.Khraba.HeaderText = "خرابة"
        Me.Khraba.Name = "kharaba"
        Me.Khraba.ReadOnly = True
        Me.Khraba.Width = 50
        '
        'Maa
        '
        Me.Maa.DataPropertyName = "ma"
        Me.Maa.HeaderText = "مياة"
        Me.Maa.Name = "ma"
        Me.Maa.ReadOnly = True
        Me.Maa.Width = 50
        '
        'Asflt
        '
        Me.Asflt.DataPropertyName = "aasfalt"
        Me.Asflt.HeaderText = "اسفلت"
        Me.Asflt.Name = "aasfalt"
        Me.Asflt.ReadOnly = True
        Me.Asflt.Width = 50
        '
        'Tasrif
        '
        Me.Tasrif.DataPropertyName = "tasrif"
        Me.Tasrif.HeaderText = "صرف صحى"
        Me.Tasrif.Name = "tasrif"
        Me.Tasrif.ReadOnly = True
        Me.Tasrif.Width = 50
        '
        'FormTA
        '
        Me.FormTA.DeleteCommand = Me.OleDbDeleteCommand1
        Me.FormTA.InsertCommand = Me.OleDbInsertCommand1
        Me.FormTA.SelectCommand = Me.OleDbSelectCommand1
        Me.FormTA.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'AradyDGV
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ArodDGV)
        Me.Font = New System.Drawing.Font("Koodak", 10.0!)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "AradyDGV"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(1026, 143)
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
    Friend WithEvents RkhstBna As DataGridViewTextBoxColumn
    Friend WithEvents PricEgarDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SomPric As DataGridViewTextBoxColumn
    Friend WithEvents Mesah As DataGridViewTextBoxColumn
    Friend WithEvents AdresA As DataGridViewTextBoxColumn
    Friend WithEvents Mrafqeokhra As DataGridViewTextBoxColumn
    Friend WithEvents ShmalTol As DataGridViewTextBoxColumn
    Friend WithEvents GnobTol As DataGridViewTextBoxColumn
    Friend WithEvents ShrqTol As DataGridViewTextBoxColumn
    Friend WithEvents GrbTol As DataGridViewTextBoxColumn
    Friend WithEvents Khraba As DataGridViewCheckBoxColumn
    Friend WithEvents Maa As DataGridViewCheckBoxColumn
    Friend WithEvents Asflt As DataGridViewCheckBoxColumn
    Friend WithEvents Tasrif As DataGridViewCheckBoxColumn
End Class
