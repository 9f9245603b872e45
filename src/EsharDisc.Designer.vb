<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EsharDisc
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
            ReleaseMemory()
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
        Me.FormBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.AqareDS = New ZenmeRixDataSet()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SndSum = New System.Windows.Forms.TextBox()
        Me.SheqNoLb = New System.Windows.Forms.Label()
        Me.SndCont = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.SndTitl = New System.Windows.Forms.Label()
        Me.SndDGV = New System.Windows.Forms.DataGridView()
        Me.SandID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MoqablDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatTx = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FormTA = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.CMStr = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeltRec = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AqareDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.SndDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMStr.SuspendLayout()
        Me.SuspendLayout()
        '
        'FormBS
        '
        Me.FormBS.AllowNew = True
        Me.FormBS.DataMember = "Snd_Kabd"
        Me.FormBS.DataSource = Me.AqareDS
        Me.FormBS.Sort = "ID ASC"
        '
        'AqareDS
        '
        Me.AqareDS.DataSetName = "ZenmeRixDataSet"
        Me.AqareDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.SndDGV, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1046, 558)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.SndSum)
        Me.Panel1.Controls.Add(Me.SheqNoLb)
        Me.Panel1.Controls.Add(Me.SndCont)
        Me.Panel1.Location = New System.Drawing.Point(7, 533)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1039, 25)
        Me.Panel1.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arabic Typesetting", 12.0!)
        Me.Label1.Location = New System.Drawing.Point(594, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 20)
        Me.Label1.TabIndex = 142
        Me.Label1.Text = "الإجمالي :"
        '
        'SndSum
        '
        Me.SndSum.BackColor = System.Drawing.Color.White
        Me.SndSum.Font = New System.Drawing.Font("Arabic Typesetting", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SndSum.Location = New System.Drawing.Point(451, 0)
        Me.SndSum.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.SndSum.MaxLength = 12
        Me.SndSum.Name = "SndSum"
        Me.SndSum.Size = New System.Drawing.Size(140, 24)
        Me.SndSum.TabIndex = 141
        Me.SndSum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SheqNoLb
        '
        Me.SheqNoLb.AutoSize = True
        Me.SheqNoLb.Font = New System.Drawing.Font("Arabic Typesetting", 12.0!)
        Me.SheqNoLb.Location = New System.Drawing.Point(880, 3)
        Me.SheqNoLb.Name = "SheqNoLb"
        Me.SheqNoLb.Size = New System.Drawing.Size(90, 20)
        Me.SheqNoLb.TabIndex = 140
        Me.SheqNoLb.Text = "العدد الكلي :"
        '
        'SndCont
        '
        Me.SndCont.BackColor = System.Drawing.Color.White
        Me.SndCont.Font = New System.Drawing.Font("Arabic Typesetting", 10.0!, System.Drawing.FontStyle.Bold)
        Me.SndCont.Location = New System.Drawing.Point(736, 0)
        Me.SndCont.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.SndCont.MaxLength = 12
        Me.SndCont.Name = "SndCont"
        Me.SndCont.Size = New System.Drawing.Size(140, 24)
        Me.SndCont.TabIndex = 139
        Me.SndCont.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.SndTitl)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Font = New System.Drawing.Font("Arabic Typesetting", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Panel2.Location = New System.Drawing.Point(3, 4)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1040, 25)
        Me.Panel2.TabIndex = 4
        '
        'SndTitl
        '
        Me.SndTitl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SndTitl.Font = New System.Drawing.Font("Arabic Typesetting", 14.0!)
        Me.SndTitl.Location = New System.Drawing.Point(0, 0)
        Me.SndTitl.Name = "SndTitl"
        Me.SndTitl.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SndTitl.Size = New System.Drawing.Size(1040, 25)
        Me.SndTitl.TabIndex = 1
        Me.SndTitl.Text = "دفتر السندات"
        Me.SndTitl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SndDGV
        '
        Me.SndDGV.AllowUserToAddRows = False
        Me.SndDGV.AllowUserToDeleteRows = False
        Me.SndDGV.AutoGenerateColumns = False
        Me.SndDGV.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.SndDGV.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arabic Typesetting", 10.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SndDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.SndDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SndDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SandID, Me.Dat, Me.Nam, Me.Mount, Me.MoqablDataGridViewTextBoxColumn, Me.DatTx})
        Me.SndDGV.DataSource = Me.FormBS
        Me.SndDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SndDGV.Location = New System.Drawing.Point(0, 33)
        Me.SndDGV.Margin = New System.Windows.Forms.Padding(0)
        Me.SndDGV.Name = "SndDGV"
        Me.SndDGV.ReadOnly = True
        Me.SndDGV.RowHeadersWidth = 30
        Me.SndDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.SndDGV.Size = New System.Drawing.Size(1046, 500)
        Me.SndDGV.TabIndex = 5
        '
        'SandID
        '
        Me.SandID.DataPropertyName = "ID"
        Me.SandID.HeaderText = "ID"
        Me.SandID.MinimumWidth = 2
        Me.SandID.Name = "ID"
        Me.SandID.ReadOnly = True
        Me.SandID.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SandID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.SandID.Width = 2
        '
        'Dat
        '
        Me.Dat.DataPropertyName = "Dat"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Format = DateFmt
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Dat.DefaultCellStyle = DataGridViewCellStyle2
        Me.Dat.HeaderText = "التاريخ"
        Me.Dat.Name = "Dat"
        Me.Dat.ReadOnly = True
        '
        'Nam
        '
        Me.Nam.DataPropertyName = "Nam"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Nam.DefaultCellStyle = DataGridViewCellStyle3
        Me.Nam.HeaderText = "البيان"
        Me.Nam.Name = "Nam"
        Me.Nam.ReadOnly = True
        Me.Nam.Width = 200
        '
        'Mount
        '
        Me.Mount.DataPropertyName = "Mount"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Format = "#,##0.00"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Mount.DefaultCellStyle = DataGridViewCellStyle4
        Me.Mount.HeaderText = "المبلغ"
        Me.Mount.Name = "Mount"
        Me.Mount.ReadOnly = True
        '
        'MoqablDataGridViewTextBoxColumn
        '
        Me.MoqablDataGridViewTextBoxColumn.DataPropertyName = "Moqabl"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MoqablDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.MoqablDataGridViewTextBoxColumn.HeaderText = "مقابل"
        Me.MoqablDataGridViewTextBoxColumn.Name = "MoqablDataGridViewTextBoxColumn"
        Me.MoqablDataGridViewTextBoxColumn.ReadOnly = True
        Me.MoqablDataGridViewTextBoxColumn.Width = 650
        '
        'DatTx
        '
        Me.DatTx.DataPropertyName = "DatTx"
        Me.DatTx.HeaderText = "DatTx"
        Me.DatTx.MinimumWidth = 2
        Me.DatTx.Name = "DatTx"
        Me.DatTx.ReadOnly = True
        Me.DatTx.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DatTx.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DatTx.Width = 2
        '
        'FormTA
        '
        Me.FormTA.DeleteCommand = Me.OleDbDeleteCommand1
        Me.FormTA.InsertCommand = Me.OleDbInsertCommand1
        Me.FormTA.SelectCommand = Me.OleDbSelectCommand1
        Me.FormTA.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'CMStr
        '
        Me.CMStr.Font = New System.Drawing.Font("Arabic Typesetting", 12.0!)
        Me.CMStr.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeltRec})
        Me.CMStr.Name = "CMStr"
        Me.CMStr.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CMStr.Size = New System.Drawing.Size(181, 50)
        '
        'DeltRec
        '
        Me.DeltRec.ForeColor = System.Drawing.Color.Black
        Me.DeltRec.Image = Global.ZenmeRix.My.Resources.Resources.error1
        Me.DeltRec.Name = "DeltRec"
        Me.DeltRec.Size = New System.Drawing.Size(180, 24)
        Me.DeltRec.Text = "حذف السند"
        '
        'EsharDisc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = WinBCol
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Arabic Typesetting", 10.0!)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "EsharDisc"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Size = New System.Drawing.Size(1046, 558)
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AqareDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.SndDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMStr.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FormBS As System.Windows.Forms.BindingSource
    Friend WithEvents AqareDS As ZenmeRixDataSet
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents SndSum As TextBox
    Friend WithEvents SheqNoLb As Label
    Friend WithEvents SndCont As TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents SndTitl As System.Windows.Forms.Label
    Friend WithEvents SndDGV As DataGridView
    Friend WithEvents SandID As DataGridViewTextBoxColumn
    Friend WithEvents Dat As DataGridViewTextBoxColumn
    Friend WithEvents Nam As DataGridViewTextBoxColumn
    Friend WithEvents Mount As DataGridViewTextBoxColumn
    Friend WithEvents MoqablDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DatTx As DataGridViewTextBoxColumn
    Friend WithEvents FormTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CMStr As ContextMenuStrip
    Friend WithEvents DeltRec As ToolStripMenuItem
End Class
