<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DofatBros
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.BrosNam = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DofatNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MonteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatMnTxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatToTxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DofatTbleBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenmeRixDS = New ZenmeRix.ZenmeRixDataSet()
        Me.LstBx_Cont = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Serch_Tx = New System.Windows.Forms.TextBox()
        Me.Labl = New System.Windows.Forms.Label()
        Me.SQlTxt = New System.Windows.Forms.TextBox()
        Me.TblNam = New System.Windows.Forms.TextBox()
        Me.TblID = New System.Windows.Forms.TextBox()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.DofatTbleTA = New System.Data.OleDb.OleDbDataAdapter()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DofatTbleBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 53.58852!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 46.41148!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 136.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 500)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(474, 41)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Cancel_Button
        '
        Me.Cancel_Button.BackColor = NavBCol
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cancel_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cancel_Button.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Cancel_Button.ForeColor = NavFCol
        Me.Cancel_Button.Image = Global.ZenmeRix.My.Resources.Resources.AgreeCancel_24
        Me.Cancel_Button.Location = New System.Drawing.Point(140, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(119, 35)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "ڕەتکردنەوە"
        Me.Cancel_Button.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Cancel_Button.UseVisualStyleBackColor = False
        '
        'OK_Button
        '
        Me.OK_Button.BackColor = NavBCol
        Me.OK_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OK_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OK_Button.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.OK_Button.ForeColor = NavFCol
        Me.OK_Button.Image = Global.ZenmeRix.My.Resources.Resources.Agree_24
        Me.OK_Button.Location = New System.Drawing.Point(265, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(92, 35)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "باشە"
        Me.OK_Button.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'BrosNam
        '
        Me.BrosNam.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BrosNam.Enabled = False
        Me.BrosNam.Location = New System.Drawing.Point(471, 33)
        Me.BrosNam.Margin = New System.Windows.Forms.Padding(4)
        Me.BrosNam.Name = "BrosNam"
        Me.BrosNam.ReadOnly = True
        Me.BrosNam.Size = New System.Drawing.Size(13, 19)
        Me.BrosNam.TabIndex = 2
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.DataGridView1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.LstBx_Cont, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(7, 5)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.676789!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 91.32321!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(460, 490)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 10.0!)
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DofatNoDataGridViewTextBoxColumn, Me.MonteDataGridViewTextBoxColumn, Me.DatMnTxDataGridViewTextBoxColumn, Me.DatToTxDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.DofatTbleBS
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(5, 45)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(450, 412)
        Me.DataGridView1.TabIndex = 8
        '
        'DofatNoDataGridViewTextBoxColumn
        '
        Me.DofatNoDataGridViewTextBoxColumn.DataPropertyName = "DofatNo"
        Me.DofatNoDataGridViewTextBoxColumn.HeaderText = "#"
        Me.DofatNoDataGridViewTextBoxColumn.Name = "DofatNoDataGridViewTextBoxColumn"
        Me.DofatNoDataGridViewTextBoxColumn.ReadOnly = True
        Me.DofatNoDataGridViewTextBoxColumn.Width = 50
        '
        'MonteDataGridViewTextBoxColumn
        '
        Me.MonteDataGridViewTextBoxColumn.DataPropertyName = "Monte"
        Me.MonteDataGridViewTextBoxColumn.HeaderText = "ناوی کە سایەتی"
        Me.MonteDataGridViewTextBoxColumn.Name = "MonteDataGridViewTextBoxColumn"
        Me.MonteDataGridViewTextBoxColumn.ReadOnly = True
        Me.MonteDataGridViewTextBoxColumn.Width = 140
        '
        'DatMnTxDataGridViewTextBoxColumn
        '
        Me.DatMnTxDataGridViewTextBoxColumn.DataPropertyName = "DatMnTx"
        Me.DatMnTxDataGridViewTextBoxColumn.HeaderText = "بەروار"
        Me.DatMnTxDataGridViewTextBoxColumn.Name = "DatMnTxDataGridViewTextBoxColumn"
        Me.DatMnTxDataGridViewTextBoxColumn.ReadOnly = True
        Me.DatMnTxDataGridViewTextBoxColumn.Width = 120
        '
        'DatToTxDataGridViewTextBoxColumn
        '
        Me.DatToTxDataGridViewTextBoxColumn.DataPropertyName = "DatToTx"
        Me.DatToTxDataGridViewTextBoxColumn.HeaderText = "بەروار"
        Me.DatToTxDataGridViewTextBoxColumn.Name = "DatToTxDataGridViewTextBoxColumn"
        Me.DatToTxDataGridViewTextBoxColumn.ReadOnly = True
        Me.DatToTxDataGridViewTextBoxColumn.Width = 120
        '
        'DofatTbleBS
        '
        Me.DofatTbleBS.DataMember = "DofatTble"
        Me.DofatTbleBS.DataSource = Me.ZenmeRixDS
        Me.DofatTbleBS.Sort = "Monte ASC"
        '
        'ZenmeRixDS
        '
        Me.ZenmeRixDS.DataSetName = "ZenmeRixDataSet"
        Me.ZenmeRixDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LstBx_Cont
        '
        Me.LstBx_Cont.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LstBx_Cont.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LstBx_Cont.Location = New System.Drawing.Point(5, 462)
        Me.LstBx_Cont.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LstBx_Cont.Name = "LstBx_Cont"
        Me.LstBx_Cont.Size = New System.Drawing.Size(450, 27)
        Me.LstBx_Cont.TabIndex = 0
        Me.LstBx_Cont.Text = "Listt"
        Me.LstBx_Cont.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.Controls.Add(Me.Serch_Tx, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Labl, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(4, 4)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(452, 33)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'Serch_Tx
        '
        Me.Serch_Tx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Serch_Tx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Serch_Tx.Location = New System.Drawing.Point(4, 4)
        Me.Serch_Tx.Margin = New System.Windows.Forms.Padding(4)
        Me.Serch_Tx.Name = "Serch_Tx"
        Me.Serch_Tx.Size = New System.Drawing.Size(364, 26)
        Me.Serch_Tx.TabIndex = 1
        '
        'Labl
        '
        Me.Labl.AutoSize = True
        Me.Labl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Labl.ForeColor = System.Drawing.Color.Blue
        Me.Labl.Location = New System.Drawing.Point(375, 3)
        Me.Labl.Margin = New System.Windows.Forms.Padding(3)
        Me.Labl.Name = "Labl"
        Me.Labl.Size = New System.Drawing.Size(74, 27)
        Me.Labl.TabIndex = 7
        Me.Labl.Text = "گەڕان"
        Me.Labl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SQlTxt
        '
        Me.SQlTxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SQlTxt.Enabled = False
        Me.SQlTxt.Location = New System.Drawing.Point(471, 33)
        Me.SQlTxt.Margin = New System.Windows.Forms.Padding(4)
        Me.SQlTxt.Name = "SQlTxt"
        Me.SQlTxt.ReadOnly = True
        Me.SQlTxt.Size = New System.Drawing.Size(13, 19)
        Me.SQlTxt.TabIndex = 3
        '
        'TblNam
        '
        Me.TblNam.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TblNam.Enabled = False
        Me.TblNam.Location = New System.Drawing.Point(471, 33)
        Me.TblNam.Margin = New System.Windows.Forms.Padding(4)
        Me.TblNam.Name = "TblNam"
        Me.TblNam.ReadOnly = True
        Me.TblNam.Size = New System.Drawing.Size(13, 19)
        Me.TblNam.TabIndex = 4
        '
        'TblID
        '
        Me.TblID.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TblID.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DofatTbleBS, "ID", True))
        Me.TblID.Enabled = False
        Me.TblID.Location = New System.Drawing.Point(471, 33)
        Me.TblID.Margin = New System.Windows.Forms.Padding(4)
        Me.TblID.Name = "ID"
        Me.TblID.ReadOnly = True
        Me.TblID.Size = New System.Drawing.Size(13, 19)
        Me.TblID.TabIndex = 5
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
        'DofatTbleTA
        '
        Me.DofatTbleTA.DeleteCommand = Me.OleDbDeleteCommand1
        Me.DofatTbleTA.InsertCommand = Me.OleDbInsertCommand1
        Me.DofatTbleTA.SelectCommand = Me.OleDbSelectCommand1
        Me.DofatTbleTA.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'DofatBros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(474, 541)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.TblID)
        Me.Controls.Add(Me.TblNam)
        Me.Controls.Add(Me.SQlTxt)
        Me.Controls.Add(Me.BrosNam)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DofatBros"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "هەڵگرتنی دۆفەت"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DofatTbleBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenmeRixDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Cancel_Button As Button
    Friend WithEvents OK_Button As Button
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents LstBx_Cont As Label
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents Serch_Tx As TextBox
    Friend WithEvents SQlTxt As TextBox
    Friend WithEvents TblNam As TextBox
    Friend WithEvents BrosNam As TextBox
    Friend WithEvents Labl As Label
    Friend WithEvents TblID As TextBox
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents ZenmeRixDS As ZenmeRixDataSet
    Friend WithEvents DofatTbleBS As BindingSource
    Friend WithEvents OleDbSelectCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As OleDb.OleDbCommand
    Friend WithEvents DofatTbleTA As OleDb.OleDbDataAdapter
    Friend WithEvents DofatNoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MonteDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DatMnTxDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DatToTxDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
