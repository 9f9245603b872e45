<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mrafqeen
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
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.MrafqeenAddTx = New System.Windows.Forms.TextBox()
        Me.MrafqeenTx = New System.Windows.Forms.TextBox()
        Me.MrafqeenTypTx = New System.Windows.Forms.TextBox()
        Me.BrosNam = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.MrafqeenDGV = New System.Windows.Forms.DataGridView()
        Me.FormBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenmeRixDS = New ZenmeRix.ZenmeRixDataSet()
        Me.LstBx_Cont = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Serch_Tx = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TypFld = New System.Windows.Forms.ComboBox()
        Me.TypSerch = New System.Windows.Forms.CheckBox()
        Me.SQlTxt = New System.Windows.Forms.TextBox()
        Me.TblNam = New System.Windows.Forms.TextBox()
        Me.Labl = New System.Windows.Forms.Label()
        Me.AmelIDTx = New System.Windows.Forms.TextBox()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.FormTA = New System.Data.OleDb.OleDbDataAdapter()
        Me.AmelID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AmelNamA = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.IqamaNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mobil = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MrafqTyp = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Selct = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.MrafqeenDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 69.93243!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.06757!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 94.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 114.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 2, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 410)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(599, 38)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.BackColor = Global.ZenmeRix.My.Resources.My_Icons.MainColor
        Me.OK_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OK_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.OK_Button.ForeColor = Global.ZenmeRix.My.Resources.My_Icons.FontColor
        Me.OK_Button.Image = Global.ZenmeRix.My.Resources.My_Icons_16.SaveChngAqar_16
        Me.OK_Button.Location = New System.Drawing.Point(230, 4)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 30)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "اختر"
        Me.OK_Button.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Cancel_Button)
        Me.Panel1.Controls.Add(Me.MrafqeenAddTx)
        Me.Panel1.Controls.Add(Me.MrafqeenTx)
        Me.Panel1.Controls.Add(Me.MrafqeenTypTx)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(118, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(88, 32)
        Me.Panel1.TabIndex = 2
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.BackColor = Global.ZenmeRix.My.Resources.My_Icons.MainColor
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cancel_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Cancel_Button.ForeColor = Global.ZenmeRix.My.Resources.My_Icons.FontColor
        Me.Cancel_Button.Image = Global.ZenmeRix.My.Resources.My_Icons_16.Close_16
        Me.Cancel_Button.Location = New System.Drawing.Point(2, 0)
        Me.Cancel_Button.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(88, 30)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "اغلاق"
        Me.Cancel_Button.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Cancel_Button.UseVisualStyleBackColor = False
        '
        'MrafqeenAddTx
        '
        Me.MrafqeenAddTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MrafqeenAddTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.MrafqeenAddTx.Location = New System.Drawing.Point(34, 11)
        Me.MrafqeenAddTx.Name = "MrafqeenAddTx"
        Me.MrafqeenAddTx.ReadOnly = True
        Me.MrafqeenAddTx.Size = New System.Drawing.Size(20, 10)
        Me.MrafqeenAddTx.TabIndex = 150
        '
        'MrafqeenTx
        '
        Me.MrafqeenTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MrafqeenTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.MrafqeenTx.Location = New System.Drawing.Point(34, 11)
        Me.MrafqeenTx.Name = "MrafqeenTx"
        Me.MrafqeenTx.ReadOnly = True
        Me.MrafqeenTx.Size = New System.Drawing.Size(20, 10)
        Me.MrafqeenTx.TabIndex = 149
        '
        'MrafqeenTypTx
        '
        Me.MrafqeenTypTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MrafqeenTypTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.MrafqeenTypTx.Location = New System.Drawing.Point(34, 11)
        Me.MrafqeenTypTx.Name = "MrafqeenTypTx"
        Me.MrafqeenTypTx.ReadOnly = True
        Me.MrafqeenTypTx.Size = New System.Drawing.Size(20, 10)
        Me.MrafqeenTypTx.TabIndex = 151
        '
        'BrosNam
        '
        Me.BrosNam.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BrosNam.Enabled = False
        Me.BrosNam.Location = New System.Drawing.Point(353, 24)
        Me.BrosNam.Name = "BrosNam"
        Me.BrosNam.ReadOnly = True
        Me.BrosNam.Size = New System.Drawing.Size(10, 13)
        Me.BrosNam.TabIndex = 2
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.MrafqeenDGV, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.LstBx_Cont, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(7, 12)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(585, 391)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'MrafqeenDGV
        '
        Me.MrafqeenDGV.AllowUserToAddRows = False
        Me.MrafqeenDGV.AllowUserToDeleteRows = False
        Me.MrafqeenDGV.AutoGenerateColumns = False
        Me.MrafqeenDGV.BackgroundColor = System.Drawing.Color.White
        Me.MrafqeenDGV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MrafqeenDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.MrafqeenDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MrafqeenDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AmelID, Me.AmelNamA, Me.IqamaNo, Me.Mobil, Me.MrafqTyp, Me.Selct})
        Me.MrafqeenDGV.DataSource = Me.FormBS
        Me.MrafqeenDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MrafqeenDGV.Location = New System.Drawing.Point(4, 42)
        Me.MrafqeenDGV.Name = "MrafqeenDGV"
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MrafqeenDGV.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.MrafqeenDGV.RowHeadersVisible = False
        Me.MrafqeenDGV.RowHeadersWidth = 20
        Me.MrafqeenDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MrafqeenDGV.Size = New System.Drawing.Size(577, 320)
        Me.MrafqeenDGV.TabIndex = 8
        '
        'FormBS
        '
        Me.FormBS.DataMember = "Customers"
        Me.FormBS.DataSource = Me.ZenmeRixDS
        Me.FormBS.Sort = ""
        '
        'ZenmeRixDS
        '
        Me.ZenmeRixDS.DataSetName = "ZenmeRixDataSet"
        Me.ZenmeRixDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LstBx_Cont
        '
        Me.LstBx_Cont.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LstBx_Cont.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LstBx_Cont.Location = New System.Drawing.Point(4, 366)
        Me.LstBx_Cont.Name = "LstBx_Cont"
        Me.LstBx_Cont.Size = New System.Drawing.Size(577, 24)
        Me.LstBx_Cont.TabIndex = 0
        Me.LstBx_Cont.Text = "عدد السجلات= "
        Me.LstBx_Cont.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 38.21656!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 61.78344!))
        Me.TableLayoutPanel3.Controls.Add(Me.Serch_Tx, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(4, 4)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(577, 31)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'Serch_Tx
        '
        Me.Serch_Tx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Serch_Tx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Serch_Tx.Location = New System.Drawing.Point(3, 3)
        Me.Serch_Tx.Multiline = True
        Me.Serch_Tx.Name = "Serch_Tx"
        Me.Serch_Tx.Size = New System.Drawing.Size(351, 25)
        Me.Serch_Tx.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TypFld)
        Me.Panel2.Controls.Add(Me.TypSerch)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(360, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(214, 25)
        Me.Panel2.TabIndex = 2
        '
        'TypFld
        '
        Me.TypFld.BackColor = Global.ZenmeRix.My.Resources.My_Icons.Title_Color
        Me.TypFld.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "ClintTyp", True))
        Me.TypFld.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TypFld.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TypFld.FormattingEnabled = True
        Me.TypFld.Items.AddRange(New Object() {"عميل", "رقم الهوية", "اسم المبنى", "نوع المبنى", "التليفون", "نوعية العداد", "رقم لوحة العداد", "رقم الشقة", "رقم التعاقد", "عقد ايجار", "التصنيف", "حالة التعاقد"})
        Me.TypFld.Location = New System.Drawing.Point(3, 1)
        Me.TypFld.Name = "TypFld"
        Me.TypFld.Size = New System.Drawing.Size(132, 24)
        Me.TypFld.TabIndex = 5
        '
        'TypSerch
        '
        Me.TypSerch.AutoSize = True
        Me.TypSerch.Checked = True
        Me.TypSerch.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TypSerch.Location = New System.Drawing.Point(140, 2)
        Me.TypSerch.Name = "TypSerch"
        Me.TypSerch.Size = New System.Drawing.Size(63, 21)
        Me.TypSerch.TabIndex = 6
        Me.TypSerch.Text = "يحتوى"
        Me.TypSerch.UseVisualStyleBackColor = True
        '
        'SQlTxt
        '
        Me.SQlTxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SQlTxt.Enabled = False
        Me.SQlTxt.Location = New System.Drawing.Point(353, 24)
        Me.SQlTxt.Name = "SQlTxt"
        Me.SQlTxt.ReadOnly = True
        Me.SQlTxt.Size = New System.Drawing.Size(10, 13)
        Me.SQlTxt.TabIndex = 3
        '
        'TblNam
        '
        Me.TblNam.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TblNam.Enabled = False
        Me.TblNam.Location = New System.Drawing.Point(353, 24)
        Me.TblNam.Name = "TblNam"
        Me.TblNam.ReadOnly = True
        Me.TblNam.Size = New System.Drawing.Size(10, 13)
        Me.TblNam.TabIndex = 4
        '
        'Labl
        '
        Me.Labl.AutoSize = True
        Me.Labl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Labl.ForeColor = System.Drawing.Color.Blue
        Me.Labl.Location = New System.Drawing.Point(198, -3)
        Me.Labl.Name = "Labl"
        Me.Labl.Size = New System.Drawing.Size(106, 14)
        Me.Labl.TabIndex = 7
        Me.Labl.Text = "نوعية المتعاقد"
        Me.Labl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'AmelIDTx
        '
        Me.AmelIDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AmelIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "AmelID", True))
        Me.AmelIDTx.Enabled = False
        Me.AmelIDTx.Location = New System.Drawing.Point(353, 24)
        Me.AmelIDTx.Name = "AmelIDTx"
        Me.AmelIDTx.ReadOnly = True
        Me.AmelIDTx.Size = New System.Drawing.Size(10, 13)
        Me.AmelIDTx.TabIndex = 5
        '
        'FormTA
        '
        Me.FormTA.DeleteCommand = Me.OleDbDeleteCommand1
        Me.FormTA.InsertCommand = Me.OleDbInsertCommand1
        Me.FormTA.SelectCommand = Me.OleDbSelectCommand1
        Me.FormTA.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'AmelID
        '
        Me.AmelID.DataPropertyName = "AmelID"
        Me.AmelID.HeaderText = "AmelID"
        Me.AmelID.Name = "AmelID"
        Me.AmelID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.AmelID.Visible = False
        Me.AmelID.Width = 5
        '
        'AmelNamA
        '
        Me.AmelNamA.DataPropertyName = "AmelNamA"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.AmelNamA.DefaultCellStyle = DataGridViewCellStyle13
        Me.AmelNamA.HeaderText = "اسم العميل"
        Me.AmelNamA.Name = "AmelNamA"
        Me.AmelNamA.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.AmelNamA.Width = 190
        '
        'IqamaNo
        '
        Me.IqamaNo.DataPropertyName = "IqamaNo"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.IqamaNo.DefaultCellStyle = DataGridViewCellStyle14
        Me.IqamaNo.HeaderText = "رقم الهوية"
        Me.IqamaNo.Name = "IqamaNo"
        Me.IqamaNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.IqamaNo.Width = 110
        '
        'Mobil
        '
        Me.Mobil.DataPropertyName = "Mobil"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Mobil.DefaultCellStyle = DataGridViewCellStyle15
        Me.Mobil.HeaderText = "التليفون"
        Me.Mobil.Name = "Mobil"
        Me.Mobil.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Mobil.Width = 110
        '
        'MrafqTyp
        '
        Me.MrafqTyp.HeaderText = "النوع"
        Me.MrafqTyp.Items.AddRange(New Object() {"جهة حكومية", "مؤسسة", "شركة", "سجل", "جمعية", "مدرسة", "وزارة", "فيلا / شقة", ""})
        Me.MrafqTyp.Name = "MrafqTyp"
        Me.MrafqTyp.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Selct
        '
        Me.Selct.HeaderText = "اخـتــر"
        Me.Selct.Name = "Selct"
        Me.Selct.Width = 50
        '
        'Mrafqeen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(599, 448)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Labl)
        Me.Controls.Add(Me.AmelIDTx)
        Me.Controls.Add(Me.TblNam)
        Me.Controls.Add(Me.SQlTxt)
        Me.Controls.Add(Me.BrosNam)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Mrafqeen"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "المرافقين"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.MrafqeenDGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenmeRixDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LstBx_Cont As Label
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents Serch_Tx As TextBox
    Friend WithEvents SQlTxt As TextBox
    Friend WithEvents TblNam As TextBox
    Friend WithEvents BrosNam As TextBox
    Friend WithEvents Labl As Label
    Friend WithEvents AmelIDTx As TextBox
    Friend WithEvents MrafqeenDGV As DataGridView
    Friend WithEvents ZenmeRixDS As ZenmeRixDataSet
    Friend WithEvents FormBS As BindingSource
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents FormTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MrafqeenAddTx As Windows.Forms.TextBox
    Friend WithEvents MrafqeenTx As Windows.Forms.TextBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents TypFld As ComboBox
    Friend WithEvents TypSerch As CheckBox
    Friend WithEvents MrafqeenTypTx As Windows.Forms.TextBox
    Friend WithEvents AmelID As DataGridViewTextBoxColumn
    Friend WithEvents AmelNamA As DataGridViewLinkColumn
    Friend WithEvents IqamaNo As DataGridViewTextBoxColumn
    Friend WithEvents Mobil As DataGridViewTextBoxColumn
    Friend WithEvents MrafqTyp As DataGridViewComboBoxColumn
    Friend WithEvents Selct As DataGridViewCheckBoxColumn
End Class
