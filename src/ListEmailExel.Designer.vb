<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListEmailExel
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.BrosNam = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.ExlDGV = New System.Windows.Forms.DataGridView()
        Me.Selct = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.LstBx_Cont = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TypSerch = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ExelCb = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PagExlCB = New System.Windows.Forms.ComboBox()
        Me.SQlTxt = New System.Windows.Forms.TextBox()
        Me.TblNam = New System.Windows.Forms.TextBox()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.ContactTyp = New System.Windows.Forms.Label()
        Me.rbHeaderYes = New System.Windows.Forms.RadioButton()
        Me.ButImport = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.rbHeaderNo = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.ExlDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 75.53957!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.46043!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 95.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 190.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 441)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(579, 38)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.BackColor = NavBCol
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cancel_Button.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Cancel_Button.ForeColor = NavFCol
        Me.Cancel_Button.Location = New System.Drawing.Point(199, 4)
        Me.Cancel_Button.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(79, 30)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "&انغاء"
        Me.Cancel_Button.UseVisualStyleBackColor = False
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.BackColor = NavBCol
        Me.OK_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OK_Button.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.OK_Button.ForeColor = NavFCol
        Me.OK_Button.Location = New System.Drawing.Point(289, 4)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(65, 30)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'BrosNam
        '
        Me.BrosNam.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BrosNam.Enabled = False
        Me.BrosNam.Location = New System.Drawing.Point(353, 51)
        Me.BrosNam.Name = "BrosNam"
        Me.BrosNam.ReadOnly = True
        Me.BrosNam.Size = New System.Drawing.Size(10, 13)
        Me.BrosNam.TabIndex = 2
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.ExlDGV, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.LstBx_Cont, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(12, 40)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.25641!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 89.74359!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(555, 395)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'ExlDGV
        '
        Me.ExlDGV.AllowUserToAddRows = False
        Me.ExlDGV.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = WinBCol
        Me.ExlDGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.ExlDGV.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ExlDGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.ExlDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ExlDGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Selct})
        Me.ExlDGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExlDGV.Location = New System.Drawing.Point(4, 42)
        Me.ExlDGV.Name = "ExlDGV"
        Me.ExlDGV.RowHeadersWidth = 30
        Me.ExlDGV.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.ExlDGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ExlDGV.Size = New System.Drawing.Size(547, 323)
        Me.ExlDGV.TabIndex = 11
        '
        'Selct
        '
        Me.Selct.HeaderText = "Check to Select"
        Me.Selct.Name = "Selct"
        Me.Selct.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Selct.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Selct.Width = 50
        '
        'LstBx_Cont
        '
        Me.LstBx_Cont.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LstBx_Cont.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LstBx_Cont.Location = New System.Drawing.Point(4, 369)
        Me.LstBx_Cont.Name = "LstBx_Cont"
        Me.LstBx_Cont.Size = New System.Drawing.Size(547, 25)
        Me.LstBx_Cont.TabIndex = 0
        Me.LstBx_Cont.Text = "لايجاد سجلات اكثر قم بالبحث بغنكليزي"
        Me.LstBx_Cont.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.Controls.Add(Me.TypSerch, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel1, 1, 0)
        Me.TableLayoutPanel3.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(4, 4)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(547, 29)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'TypSerch
        '
        Me.TypSerch.AutoSize = True
        Me.TypSerch.Location = New System.Drawing.Point(493, 3)
        Me.TypSerch.Name = "TypSerch"
        Me.TypSerch.Size = New System.Drawing.Size(51, 21)
        Me.TypSerch.TabIndex = 3
        Me.TypSerch.Text = "تعليم"
        Me.TypSerch.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.ExelCb)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.PagExlCB)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(484, 23)
        Me.Panel1.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(160, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 14)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "عمود الإيميل اكسل"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ExelCb
        '
        Me.ExelCb.BackColor = WinBCol
        Me.ExelCb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ExelCb.Enabled = False
        Me.ExelCb.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ExelCb.FormattingEnabled = True
        Me.ExelCb.Location = New System.Drawing.Point(-3, 0)
        Me.ExelCb.Name = "ExelCb"
        Me.ExelCb.Size = New System.Drawing.Size(160, 24)
        Me.ExelCb.TabIndex = 134
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label4.Location = New System.Drawing.Point(407, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 17)
        Me.Label4.TabIndex = 133
        Me.Label4.Text = "الصفحة اكسل"
        '
        'PagExlCB
        '
        Me.PagExlCB.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PagExlCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.PagExlCB.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PagExlCB.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.PagExlCB.FormattingEnabled = True
        Me.PagExlCB.Location = New System.Drawing.Point(276, 0)
        Me.PagExlCB.Name = "PagExlCB"
        Me.PagExlCB.Size = New System.Drawing.Size(127, 24)
        Me.PagExlCB.TabIndex = 132
        '
        'SQlTxt
        '
        Me.SQlTxt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.SQlTxt.Enabled = False
        Me.SQlTxt.Location = New System.Drawing.Point(353, 51)
        Me.SQlTxt.Name = "SQlTxt"
        Me.SQlTxt.ReadOnly = True
        Me.SQlTxt.Size = New System.Drawing.Size(10, 13)
        Me.SQlTxt.TabIndex = 3
        '
        'TblNam
        '
        Me.TblNam.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TblNam.Enabled = False
        Me.TblNam.Location = New System.Drawing.Point(353, 51)
        Me.TblNam.Name = "TblNam"
        Me.TblNam.ReadOnly = True
        Me.TblNam.Size = New System.Drawing.Size(10, 13)
        Me.TblNam.TabIndex = 4
        '
        'groupBox1
        '
        Me.groupBox1.BackColor = WinBCol
        Me.groupBox1.Controls.Add(Me.ContactTyp)
        Me.groupBox1.Controls.Add(Me.rbHeaderYes)
        Me.groupBox1.Controls.Add(Me.ButImport)
        Me.groupBox1.Controls.Add(Me.Label3)
        Me.groupBox1.Controls.Add(Me.rbHeaderNo)
        Me.groupBox1.Location = New System.Drawing.Point(14, 1)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(553, 37)
        Me.groupBox1.TabIndex = 130
        Me.groupBox1.TabStop = False
        '
        'ContactTyp
        '
        Me.ContactTyp.AutoSize = True
        Me.ContactTyp.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ContactTyp.Location = New System.Drawing.Point(47, 14)
        Me.ContactTyp.Name = "ContactTyp"
        Me.ContactTyp.Size = New System.Drawing.Size(0, 17)
        Me.ContactTyp.TabIndex = 130
        '
        'rbHeaderYes
        '
        Me.rbHeaderYes.AutoSize = True
        Me.rbHeaderYes.Checked = True
        Me.rbHeaderYes.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rbHeaderYes.Location = New System.Drawing.Point(215, 10)
        Me.rbHeaderYes.Name = "rbHeaderYes"
        Me.rbHeaderYes.Size = New System.Drawing.Size(42, 18)
        Me.rbHeaderYes.TabIndex = 7
        Me.rbHeaderYes.TabStop = True
        Me.rbHeaderYes.Text = "نعم"
        Me.rbHeaderYes.UseVisualStyleBackColor = True
        '
        'ButImport
        '
        Me.ButImport.BackColor = NavBCol
        Me.ButImport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButImport.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ButImport.ForeColor = NavFCol
        Me.ButImport.Image = Global.ZenmeRix.My.Resources.Resources.download
        Me.ButImport.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButImport.Location = New System.Drawing.Point(396, 7)
        Me.ButImport.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButImport.Name = "ButImport"
        Me.ButImport.Size = New System.Drawing.Size(145, 26)
        Me.ButImport.TabIndex = 127
        Me.ButImport.Text = "add file Excel"
        Me.ButImport.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButImport.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(271, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(122, 14)
        Me.Label3.TabIndex = 128
        Me.Label3.Text = "أضف ملف اكسل لإستخراجها"
        '
        'rbHeaderNo
        '
        Me.rbHeaderNo.AutoSize = True
        Me.rbHeaderNo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.rbHeaderNo.Location = New System.Drawing.Point(169, 10)
        Me.rbHeaderNo.Name = "rbHeaderNo"
        Me.rbHeaderNo.Size = New System.Drawing.Size(32, 18)
        Me.rbHeaderNo.TabIndex = 6
        Me.rbHeaderNo.Text = "لا"
        Me.rbHeaderNo.UseVisualStyleBackColor = True
        '
        'ListEmailExel
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(579, 479)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.TblNam)
        Me.Controls.Add(Me.SQlTxt)
        Me.Controls.Add(Me.BrosNam)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ListEmailExel"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "قائمة إيميلات (Excel)"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.ExlDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Cancel_Button As Button
    Friend WithEvents OK_Button As Button
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents LstBx_Cont As Label
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents SQlTxt As TextBox
    Friend WithEvents TblNam As TextBox
    Friend WithEvents BrosNam As TextBox
    Friend WithEvents TypSerch As CheckBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents ExlDGV As DataGridView
    Friend WithEvents Selct As DataGridViewCheckBoxColumn
    Private WithEvents Label4 As Label
    Friend WithEvents PagExlCB As ComboBox
    Friend WithEvents ExelCb As ComboBox
    Private WithEvents groupBox1 As GroupBox
    Private WithEvents rbHeaderYes As RadioButton
    Friend WithEvents ButImport As Button
    Private WithEvents Label3 As Label
    Private WithEvents rbHeaderNo As RadioButton
    Friend WithEvents ContactTyp As Label
End Class
