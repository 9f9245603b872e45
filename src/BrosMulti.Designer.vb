<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BrosMulti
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.LstBx_Cont = New System.Windows.Forms.Label()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.BrosDGV = New System.Windows.Forms.DataGridView()
        Me.Selct = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.BrosNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BrosNam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Serch = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BrosID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MalkID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EgarPric = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VatTax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BrosBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.BrosDS = New ZenmeRix.ZenmeRixDataSet()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Serch_Tx = New System.Windows.Forms.TextBox()
        Me.TypSerch = New System.Windows.Forms.CheckBox()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.BrosTA = New System.Data.OleDb.OleDbDataAdapter()
        Me.BrosNamTx = New System.Windows.Forms.Label()
        Me.TblNamTx = New System.Windows.Forms.Label()
        Me.SQlTxtTx = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.BrosDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrosBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BrosDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 59.1623!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.8377!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 131.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 164.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LstBx_Cont, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 471)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4, 6, 4, 6)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(528, 40)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Cancel_Button
        '
        Me.Cancel_Button.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cancel_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cancel_Button.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Cancel_Button.ForeColor = System.Drawing.Color.White
        Me.Cancel_Button.Image = Global.ZenmeRix.My.Resources.Resources.Exit
        Me.Cancel_Button.Location = New System.Drawing.Point(168, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(125, 34)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "اغلاق"
        Me.Cancel_Button.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Cancel_Button.UseVisualStyleBackColor = False
        '
        'LstBx_Cont
        '
        Me.LstBx_Cont.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LstBx_Cont.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LstBx_Cont.Location = New System.Drawing.Point(4, 0)
        Me.LstBx_Cont.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LstBx_Cont.Name = "LstBx_Cont"
        Me.LstBx_Cont.Size = New System.Drawing.Size(157, 40)
        Me.LstBx_Cont.TabIndex = 2
        Me.LstBx_Cont.Text = "العدد"
        Me.LstBx_Cont.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OK_Button
        '
        Me.OK_Button.BackColor = System.Drawing.SystemColors.HotTrack
        Me.OK_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OK_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OK_Button.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.OK_Button.ForeColor = System.Drawing.Color.White
        Me.OK_Button.Image = Global.ZenmeRix.My.Resources.Resources.OK
        Me.OK_Button.Location = New System.Drawing.Point(299, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(89, 34)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "تأكيد"
        Me.OK_Button.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.BrosDGV, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(5, 4)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(518, 458)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'BrosDGV
        '
        Me.BrosDGV.AllowUserToAddRows = False
        Me.BrosDGV.AllowUserToDeleteRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.SkyBlue
        Me.BrosDGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.BrosDGV.AutoGenerateColumns = False
        Me.BrosDGV.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.BrosDGV.BackgroundColor = System.Drawing.Color.White
        Me.BrosDGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.HotTrack
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 10.0!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BrosDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.BrosDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BrosDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Selct, Me.BrosNo, Me.BrosNam, Me.Serch, Me.BrosID, Me.MalkID, Me.EgarPric, Me.VatTax})
        Me.BrosDGV.DataSource = Me.BrosBS
        Me.BrosDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrosDGV.Location = New System.Drawing.Point(5, 44)
        Me.BrosDGV.Margin = New System.Windows.Forms.Padding(4)
        Me.BrosDGV.Name = "BrosDGV"
        Me.BrosDGV.RowHeadersVisible = False
        Me.BrosDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BrosDGV.Size = New System.Drawing.Size(508, 409)
        Me.BrosDGV.TabIndex = 1
        '
        'Selct
        '
        Me.Selct.DataPropertyName = "Selct"
        Me.Selct.HeaderText = "اختيار"
        Me.Selct.Name = "Selct"
        Me.Selct.Width = 30
        '
        'BrosNo
        '
        Me.BrosNo.DataPropertyName = "BrosNo"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.BrosNo.DefaultCellStyle = DataGridViewCellStyle9
        Me.BrosNo.HeaderText = "رقم البروسة"
        Me.BrosNo.Name = "BrosNo"
        Me.BrosNo.ReadOnly = True
        '
        'BrosNam
        '
        Me.BrosNam.DataPropertyName = "BrosNam"
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BrosNam.DefaultCellStyle = DataGridViewCellStyle10
        Me.BrosNam.HeaderText = "اسم البروسة"
        Me.BrosNam.Name = "BrosNam"
        Me.BrosNam.ReadOnly = True
        Me.BrosNam.Width = 350
        '
        'Serch
        '
        Me.Serch.DataPropertyName = "Serch"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Serch.DefaultCellStyle = DataGridViewCellStyle11
        Me.Serch.HeaderText = "Serch"
        Me.Serch.Name = "Serch"
        Me.Serch.ReadOnly = True
        Me.Serch.Visible = False
        Me.Serch.Width = 5
        '
        'BrosID
        '
        Me.BrosID.DataPropertyName = "BrosID"
        Me.BrosID.HeaderText = "BrosID"
        Me.BrosID.Name = "BrosID"
        Me.BrosID.ReadOnly = True
        Me.BrosID.Visible = False
        Me.BrosID.Width = 5
        '
        'MalkID
        '
        Me.MalkID.DataPropertyName = "MalkID"
        Me.MalkID.HeaderText = "MalkID"
        Me.MalkID.Name = "MalkID"
        Me.MalkID.Visible = False
        Me.MalkID.Width = 5
        '
        'EgarPric
        '
        Me.EgarPric.DataPropertyName = "EgarPric"
        Me.EgarPric.HeaderText = "EgarPric"
        Me.EgarPric.Name = "EgarPric"
        Me.EgarPric.Visible = False
        Me.EgarPric.Width = 5
        '
        'VatTax
        '
        Me.VatTax.DataPropertyName = "VatTax"
        Me.VatTax.HeaderText = "VatTax"
        Me.VatTax.Name = "VatTax"
        Me.VatTax.Visible = False
        Me.VatTax.Width = 5
        '
        'BrosBS
        '
        Me.BrosBS.DataMember = "Bros"
        Me.BrosBS.DataSource = Me.BrosDS
        Me.BrosBS.Sort = "BrosID Asc"
        '
        'BrosDS
        '
        Me.BrosDS.DataSetName = "ZenmeRixDataSet"
        Me.BrosDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.Controls.Add(Me.Serch_Tx, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TypSerch, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(5, 5)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(508, 30)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'Serch_Tx
        '
        Me.Serch_Tx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Serch_Tx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Serch_Tx.Location = New System.Drawing.Point(1, 2)
        Me.Serch_Tx.Margin = New System.Windows.Forms.Padding(1, 2, 1, 1)
        Me.Serch_Tx.Name = "Serch_Tx"
        Me.Serch_Tx.Size = New System.Drawing.Size(443, 26)
        Me.Serch_Tx.TabIndex = 1
        '
        'TypSerch
        '
        Me.TypSerch.AutoSize = True
        Me.TypSerch.Location = New System.Drawing.Point(449, 4)
        Me.TypSerch.Margin = New System.Windows.Forms.Padding(4)
        Me.TypSerch.Name = "TypSerch"
        Me.TypSerch.Size = New System.Drawing.Size(55, 22)
        Me.TypSerch.TabIndex = 0
        Me.TypSerch.Text = "الكل"
        Me.TypSerch.UseVisualStyleBackColor = True
        '
        'BrosTA
        '
        Me.BrosTA.DeleteCommand = Me.OleDbDeleteCommand1
        Me.BrosTA.InsertCommand = Me.OleDbInsertCommand1
        Me.BrosTA.SelectCommand = Me.OleDbSelectCommand1
        Me.BrosTA.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'BrosNamTx
        '
        Me.BrosNamTx.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.BrosNamTx.Location = New System.Drawing.Point(57, 33)
        Me.BrosNamTx.Name = "BrosNamTx"
        Me.BrosNamTx.Size = New System.Drawing.Size(5, 5)
        Me.BrosNamTx.TabIndex = 8
        '
        'TblNamTx
        '
        Me.TblNamTx.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.TblNamTx.Location = New System.Drawing.Point(57, 32)
        Me.TblNamTx.Name = "TblNamTx"
        Me.TblNamTx.Size = New System.Drawing.Size(5, 5)
        Me.TblNamTx.TabIndex = 8
        '
        'SQlTxtTx
        '
        Me.SQlTxtTx.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.SQlTxtTx.Location = New System.Drawing.Point(57, 32)
        Me.SQlTxtTx.Name = "SQlTxtTx"
        Me.SQlTxtTx.Size = New System.Drawing.Size(5, 5)
        Me.SQlTxtTx.TabIndex = 8
        '
        'BrosMulti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(528, 511)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.SQlTxtTx)
        Me.Controls.Add(Me.TblNamTx)
        Me.Controls.Add(Me.BrosNamTx)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BrosMulti"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "اختيار اكثر من بروسة"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.BrosDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrosBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BrosDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel_Button As Windows.Forms.Button
    Friend WithEvents OK_Button As Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As Windows.Forms.TableLayoutPanel
    Friend WithEvents LstBx_Cont As Windows.Forms.Label
    Friend WithEvents TableLayoutPanel3 As Windows.Forms.TableLayoutPanel
    Friend WithEvents Serch_Tx As Windows.Forms.TextBox
    Friend WithEvents TypSerch As Windows.Forms.CheckBox
    Friend WithEvents BrosDGV As Windows.Forms.DataGridView
    Friend WithEvents BrosDS As ZenmeRixDataSet
    Friend WithEvents BrosBS As Windows.Forms.BindingSource
    Friend WithEvents OleDbSelectCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As OleDb.OleDbCommand
    Friend WithEvents BrosTA As OleDb.OleDbDataAdapter
    Friend WithEvents BrosNamTx As Windows.Forms.Label
    Friend WithEvents TblNamTx As Windows.Forms.Label
    Friend WithEvents SQlTxtTx As Windows.Forms.Label
    Friend WithEvents MultiF As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Multi As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DofatID As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AqarID As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PricEgar As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AqarNo As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AqarNamA As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Selct As Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents BrosNo As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BrosNam As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Serch As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BrosID As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MalkID As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EgarPric As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VatTax As Windows.Forms.DataGridViewTextBoxColumn
End Class
