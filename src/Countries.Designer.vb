<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Countries
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BrosNam = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.LstBx = New System.Windows.Forms.DataGridView()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CKey = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FormBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenmeRixDS = New ZenmeRix.ZenmeRixDataSet()
        Me.TolBtn = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BNew = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BSav = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BEdt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BDelt = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BExt = New System.Windows.Forms.ToolStripButton()
        Me.LstBx_Cont = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Serch_Tx = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.NationTx = New System.Windows.Forms.TextBox()
        Me.CKeyTx = New System.Windows.Forms.TextBox()
        Me.CountryTx = New System.Windows.Forms.TextBox()
        Me.IDTx = New System.Windows.Forms.TextBox()
        Me.SQlTxt = New System.Windows.Forms.TextBox()
        Me.TblNam = New System.Windows.Forms.TextBox()
        Me.Labl = New System.Windows.Forms.Label()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.FormTA = New System.Data.OleDb.OleDbDataAdapter()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.LstBx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TolBtn.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(375, 7)
        Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(82, 19)
        Label4.TabIndex = 119
        Label4.Text = "رقم الاستدلال"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(375, 36)
        Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(59, 19)
        Label5.TabIndex = 121
        Label5.Text = "الجنسية"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(183, 36)
        Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(111, 19)
        Label6.TabIndex = 123
        Label6.Text = "المختصر باللغة العربية"
        '
        'BrosNam
        '
        Me.BrosNam.Enabled = False
        Me.BrosNam.Location = New System.Drawing.Point(485, -10)
        Me.BrosNam.Margin = New System.Windows.Forms.Padding(4)
        Me.BrosNam.Name = "BrosNam"
        Me.BrosNam.ReadOnly = True
        Me.BrosNam.Size = New System.Drawing.Size(27, 26)
        Me.BrosNam.TabIndex = 2
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.LstBx, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.TolBtn, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LstBx_Cont, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(481, 461)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'LstBx
        '
        Me.LstBx.AllowUserToAddRows = False
        Me.LstBx.AllowUserToDeleteRows = False
        Me.LstBx.AutoGenerateColumns = False
        Me.LstBx.BackgroundColor = System.Drawing.Color.White
        Me.LstBx.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LstBx.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.LstBx.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LstBx.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.AName, Me.CKey, Me.Nation})
        Me.LstBx.DataSource = Me.FormBS
        Me.LstBx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LstBx.Location = New System.Drawing.Point(5, 153)
        Me.LstBx.Margin = New System.Windows.Forms.Padding(4)
        Me.LstBx.Name = "LstBx"
        Me.LstBx.ReadOnly = True
        Me.LstBx.RowHeadersVisible = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.LstBx.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.LstBx.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.LstBx.Size = New System.Drawing.Size(471, 277)
        Me.LstBx.TabIndex = 25
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.MinimumWidth = 2
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        Me.ID.Visible = False
        Me.ID.Width = 2
        '
        'AName
        '
        Me.AName.DataPropertyName = "Country"
        Me.AName.HeaderText = "بلد الميلاد"
        Me.AName.Name = "Country"
        Me.AName.ReadOnly = True
        Me.AName.Width = 170
        '
        'CKey
        '
        Me.CKey.DataPropertyName = "CKey"
        Me.CKey.HeaderText = "المختصر الرقمي"
        Me.CKey.Name = "CKey"
        Me.CKey.ReadOnly = True
        Me.CKey.Width = 50
        '
        'Nation
        '
        Me.Nation.DataPropertyName = "Nation"
        Me.Nation.HeaderText = "الجنسية"
        Me.Nation.Name = "Nation"
        Me.Nation.ReadOnly = True
        Me.Nation.Width = 150
        '
        'FormBS
        '
        Me.FormBS.DataMember = "Countries"
        Me.FormBS.DataSource = Me.ZenmeRixDS
        '
        'ZenmeRixDS
        '
        Me.ZenmeRixDS.DataSetName = "ZenmeRixDataSet"
        Me.ZenmeRixDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TolBtn
        '
        Me.TolBtn.AddNewItem = Nothing
        Me.TolBtn.AutoSize = False
        Me.TolBtn.BackColor = NavBCol
        Me.TolBtn.CountItem = Nothing
        Me.TolBtn.DeleteItem = Nothing
        Me.TolBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TolBtn.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TolBtn.ImageScalingSize = New System.Drawing.Size(10, 10)
        Me.TolBtn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BNew, Me.ToolStripSeparator1, Me.BSav, Me.ToolStripSeparator2, Me.BEdt, Me.ToolStripSeparator3, Me.BDelt, Me.ToolStripSeparator4, Me.BExt})
        Me.TolBtn.Location = New System.Drawing.Point(1, 1)
        Me.TolBtn.MoveFirstItem = Nothing
        Me.TolBtn.MoveLastItem = Nothing
        Me.TolBtn.MoveNextItem = Nothing
        Me.TolBtn.MovePreviousItem = Nothing
        Me.TolBtn.Name = "TolBtn"
        Me.TolBtn.PositionItem = Nothing
        Me.TolBtn.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.TolBtn.Size = New System.Drawing.Size(479, 39)
        Me.TolBtn.TabIndex = 24
        Me.TolBtn.TabStop = True
        Me.TolBtn.Text = "BindingNavigator1"
        '
        'BNew
        '
        Me.BNew.ForeColor = NavFCol
        Me.BNew.Image = My.Resources.Resources.[New]
        Me.BNew.Name = "BNew"
        Me.BNew.RightToLeftAutoMirrorImage = True
        Me.BNew.Size = New System.Drawing.Size(78, 36)
        Me.BNew.Text = "إضافة"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'BSav
        '
        Me.BSav.ForeColor = NavFCol
        Me.BSav.Image = My.Resources.Resources.OK
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(76, 36)
        Me.BSav.Text = "حفظ"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'BEdt
        '
        Me.BEdt.ForeColor = NavFCol
        Me.BEdt.Image = My.Resources.Resources.Edit
        Me.BEdt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(85, 36)
        Me.BEdt.Text = "تعديل"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 39)
        '
        'BDelt
        '
        Me.BDelt.ForeColor = NavFCol
        Me.BDelt.Image = My.Resources.Resources.Delt
        Me.BDelt.Name = "BDelt"
        Me.BDelt.RightToLeftAutoMirrorImage = True
        Me.BDelt.Size = New System.Drawing.Size(79, 36)
        Me.BDelt.Text = "ازالة"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 39)
        '
        'BExt
        '
        Me.BExt.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExt.ForeColor = NavFCol
        Me.BExt.Image = My.Resources.Resources.Exts
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(87, 36)
        Me.BExt.Text = "خروج"
        '
        'LstBx_Cont
        '
        Me.LstBx_Cont.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LstBx_Cont.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LstBx_Cont.Location = New System.Drawing.Point(5, 435)
        Me.LstBx_Cont.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LstBx_Cont.Name = "LstBx_Cont"
        Me.LstBx_Cont.Size = New System.Drawing.Size(471, 25)
        Me.LstBx_Cont.TabIndex = 0
        Me.LstBx_Cont.Text = "Label7"
        Me.LstBx_Cont.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.18037!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 83.81963!))
        Me.TableLayoutPanel3.Controls.Add(Me.Serch_Tx, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(5, 114)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(471, 30)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'Serch_Tx
        '
        Me.Serch_Tx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Serch_Tx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Serch_Tx.Location = New System.Drawing.Point(4, 4)
        Me.Serch_Tx.Margin = New System.Windows.Forms.Padding(4)
        Me.Serch_Tx.Multiline = True
        Me.Serch_Tx.Name = "Serch_Tx"
        Me.Serch_Tx.Size = New System.Drawing.Size(387, 22)
        Me.Serch_Tx.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(399, 0)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 30)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "بحث..."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.NationTx)
        Me.Panel1.Controls.Add(Me.CKeyTx)
        Me.Panel1.Controls.Add(Label5)
        Me.Panel1.Controls.Add(Me.CountryTx)
        Me.Panel1.Controls.Add(Label4)
        Me.Panel1.Controls.Add(Me.IDTx)
        Me.Panel1.Controls.Add(Label6)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(5, 45)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(471, 60)
        Me.Panel1.TabIndex = 3
        Me.Panel1.Visible = False
        '
        'NationTx
        '
        Me.NationTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Nation", True))
        Me.NationTx.Location = New System.Drawing.Point(8, 32)
        Me.NationTx.Margin = New System.Windows.Forms.Padding(4)
        Me.NationTx.Name = "NationTx"
        Me.NationTx.Size = New System.Drawing.Size(174, 26)
        Me.NationTx.TabIndex = 124
        '
        'CKeyTx
        '
        Me.CKeyTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "CKey", True))
        Me.CKeyTx.Location = New System.Drawing.Point(297, 33)
        Me.CKeyTx.Margin = New System.Windows.Forms.Padding(4)
        Me.CKeyTx.Name = "CKeyTx"
        Me.CKeyTx.Size = New System.Drawing.Size(75, 26)
        Me.CKeyTx.TabIndex = 122
        '
        'CountryTx
        '
        Me.CountryTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Country", True))
        Me.CountryTx.Location = New System.Drawing.Point(8, 3)
        Me.CountryTx.Margin = New System.Windows.Forms.Padding(4)
        Me.CountryTx.Name = "CountryTx"
        Me.CountryTx.Size = New System.Drawing.Size(364, 26)
        Me.CountryTx.TabIndex = 120
        '
        'IDTx
        '
        Me.IDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.IDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "ID", True))
        Me.IDTx.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!)
        Me.IDTx.Location = New System.Drawing.Point(293, 10)
        Me.IDTx.Margin = New System.Windows.Forms.Padding(4)
        Me.IDTx.Name = "IDTx"
        Me.IDTx.Size = New System.Drawing.Size(17, 10)
        Me.IDTx.TabIndex = 125
        '
        'SQlTxt
        '
        Me.SQlTxt.Enabled = False
        Me.SQlTxt.Location = New System.Drawing.Point(485, -10)
        Me.SQlTxt.Margin = New System.Windows.Forms.Padding(4)
        Me.SQlTxt.Name = "SQlTxt"
        Me.SQlTxt.ReadOnly = True
        Me.SQlTxt.Size = New System.Drawing.Size(27, 26)
        Me.SQlTxt.TabIndex = 3
        '
        'TblNam
        '
        Me.TblNam.Enabled = False
        Me.TblNam.Location = New System.Drawing.Point(485, -10)
        Me.TblNam.Margin = New System.Windows.Forms.Padding(4)
        Me.TblNam.Name = "TblNam"
        Me.TblNam.ReadOnly = True
        Me.TblNam.Size = New System.Drawing.Size(27, 26)
        Me.TblNam.TabIndex = 4
        '
        'Labl
        '
        Me.Labl.AutoSize = True
        Me.Labl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Labl.ForeColor = System.Drawing.Color.Blue
        Me.Labl.Location = New System.Drawing.Point(224, -4)
        Me.Labl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Labl.Name = "Labl"
        Me.Labl.Size = New System.Drawing.Size(67, 14)
        Me.Labl.TabIndex = 7
        Me.Labl.Text = "Label8"
        Me.Labl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FormTA
        '
        Me.FormTA.DeleteCommand = Me.OleDbDeleteCommand1
        Me.FormTA.InsertCommand = Me.OleDbInsertCommand1
        Me.FormTA.SelectCommand = Me.OleDbSelectCommand1
        Me.FormTA.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'Countries
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(481, 461)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TblNam)
        Me.Controls.Add(Me.SQlTxt)
        Me.Controls.Add(Me.BrosNam)
        Me.Controls.Add(Me.Labl)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Countries"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "الجنسيات"
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.LstBx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenmeRixDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TolBtn.ResumeLayout(False)
        Me.TolBtn.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents LstBx_Cont As Label
    Friend WithEvents SQlTxt As TextBox
    Friend WithEvents TblNam As TextBox
    Friend WithEvents BrosNam As TextBox
    Friend WithEvents Labl As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents NationTx As TextBox
    Friend WithEvents CKeyTx As TextBox
    Friend WithEvents CountryTx As TextBox
    Friend WithEvents TolBtn As BindingNavigator
    Friend WithEvents BNew As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents BSav As ToolStripButton
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents BEdt As ToolStripButton
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents BDelt As ToolStripButton
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents BExt As ToolStripButton
    Friend WithEvents ZenmeRixDS As ZenmeRixDataSet
    Friend WithEvents FormBS As BindingSource
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents FormTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents Serch_Tx As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents IDTx As TextBox
    Friend WithEvents LstBx As DataGridView
    Friend WithEvents ID As DataGridViewTextBoxColumn
    Friend WithEvents AName As DataGridViewTextBoxColumn
    Friend WithEvents CKey As DataGridViewTextBoxColumn
    Friend WithEvents Nation As DataGridViewTextBoxColumn
End Class
