<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AlbumAll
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AlbumAll))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BrosNam = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.DGV = New System.Windows.Forms.DataGridView()
        Me.FormBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenmeRixDS = New ZenmeRix.ZenmeRixDataSet()
        Me.LstBx_Cont = New System.Windows.Forms.Label()
        Me.Pnl_edt = New System.Windows.Forms.Panel()
        Me.PicFileTx = New System.Windows.Forms.TextBox()
        Me.Bros = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NamFileTx = New System.Windows.Forms.TextBox()
        Me.PiccountTx = New System.Windows.Forms.TextBox()
        Me.TypTx = New System.Windows.Forms.Label()
        Me.ItemIDTx = New System.Windows.Forms.Label()
        Me.Add_New = New System.Windows.Forms.Label()
        Me.MalkIDTx = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TblNam = New System.Windows.Forms.TextBox()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.FormTA = New System.Data.OleDb.OleDbDataAdapter()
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
        Me.OpenFileImg = New System.Windows.Forms.OpenFileDialog()
        Me.Piccount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NamFileDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PicFile = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pnl_edt.SuspendLayout()
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TolBtn.SuspendLayout()
        Me.SuspendLayout()
        '
        'BrosNam
        '
        Me.BrosNam.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BrosNam.Enabled = False
        Me.BrosNam.Location = New System.Drawing.Point(471, 33)
        Me.BrosNam.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BrosNam.Name = "BrosNam"
        Me.BrosNam.ReadOnly = True
        Me.BrosNam.Size = New System.Drawing.Size(13, 19)
        Me.BrosNam.TabIndex = 2
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.DGV, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.LstBx_Cont, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Pnl_edt, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 51)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(664, 560)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'DGV
        '
        Me.DGV.AllowUserToAddRows = False
        Me.DGV.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = WinBCol
        Me.DGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV.AutoGenerateColumns = False
        Me.DGV.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DGV.BackgroundColor = System.Drawing.Color.White
        Me.DGV.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.DGV.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Piccount, Me.NamFileDataGridViewTextBoxColumn, Me.PicFile})
        Me.DGV.DataSource = Me.FormBS
        Me.DGV.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV.Location = New System.Drawing.Point(5, 81)
        Me.DGV.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DGV.Name = "DGV"
        Me.DGV.ReadOnly = True
        Me.DGV.RowHeadersVisible = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DGV.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DGV.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGV.Size = New System.Drawing.Size(654, 440)
        Me.DGV.TabIndex = 8
        '
        'FormBS
        '
        Me.FormBS.DataMember = "Album"
        Me.FormBS.DataSource = Me.ZenmeRixDS
        Me.FormBS.Sort = "Piccount"
        '
        'ZenmeRixDS
        '
        Me.ZenmeRixDS.DataSetName = "ZenmeRixDataSet"
        Me.ZenmeRixDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LstBx_Cont
        '
        Me.LstBx_Cont.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LstBx_Cont.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.LstBx_Cont.Location = New System.Drawing.Point(5, 526)
        Me.LstBx_Cont.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LstBx_Cont.Name = "LstBx_Cont"
        Me.LstBx_Cont.Size = New System.Drawing.Size(654, 33)
        Me.LstBx_Cont.TabIndex = 0
        Me.LstBx_Cont.Text = "LstBx_Cont"
        Me.LstBx_Cont.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pnl_edt
        '
        Me.Pnl_edt.BackColor = WinBCol
        Me.Pnl_edt.Controls.Add(Me.PicFileTx)
        Me.Pnl_edt.Controls.Add(Me.Bros)
        Me.Pnl_edt.Controls.Add(Me.Label2)
        Me.Pnl_edt.Controls.Add(Me.NamFileTx)
        Me.Pnl_edt.Controls.Add(Me.PiccountTx)
        Me.Pnl_edt.Controls.Add(Me.TypTx)
        Me.Pnl_edt.Controls.Add(Me.ItemIDTx)
        Me.Pnl_edt.Controls.Add(Me.Add_New)
        Me.Pnl_edt.Controls.Add(Me.MalkIDTx)
        Me.Pnl_edt.Controls.Add(Me.Label3)
        Me.Pnl_edt.Controls.Add(Me.Label1)
        Me.Pnl_edt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pnl_edt.Location = New System.Drawing.Point(5, 5)
        Me.Pnl_edt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Pnl_edt.Name = "Pnl_edt"
        Me.Pnl_edt.Size = New System.Drawing.Size(654, 67)
        Me.Pnl_edt.TabIndex = 9
        '
        'PicFileTx
        '
        Me.PicFileTx.BackColor = System.Drawing.Color.White
        Me.PicFileTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "PicFile", True))
        Me.PicFileTx.Location = New System.Drawing.Point(39, 37)
        Me.PicFileTx.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PicFileTx.Name = "PicFileTx"
        Me.PicFileTx.ReadOnly = True
        Me.PicFileTx.Size = New System.Drawing.Size(517, 26)
        Me.PicFileTx.TabIndex = 19
        '
        'Bros
        '
        Me.Bros.BackColor = NavBCol
        Me.Bros.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Bros.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Bros.ForeColor = NavFCol
        Me.Bros.Image = My.Resources.Bros
        Me.Bros.Location = New System.Drawing.Point(4, 37)
        Me.Bros.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Bros.Name = "Bros"
        Me.Bros.Size = New System.Drawing.Size(32, 26)
        Me.Bros.TabIndex = 24
        Me.Bros.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(345, 11)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 19)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "OSMOGRAM:"
        '
        'NamFileTx
        '
        Me.NamFileTx.BackColor = System.Drawing.Color.White
        Me.NamFileTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "NamFile", True))
        Me.NamFileTx.Location = New System.Drawing.Point(4, 7)
        Me.NamFileTx.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.NamFileTx.Name = "NamFileTx"
        Me.NamFileTx.Size = New System.Drawing.Size(338, 26)
        Me.NamFileTx.TabIndex = 20
        '
        'PiccountTx
        '
        Me.PiccountTx.BackColor = System.Drawing.Color.White
        Me.PiccountTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Piccount", True))
        Me.PiccountTx.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.PiccountTx.ForeColor = System.Drawing.Color.Red
        Me.PiccountTx.Location = New System.Drawing.Point(459, 6)
        Me.PiccountTx.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PiccountTx.Name = "PiccountTx"
        Me.PiccountTx.Size = New System.Drawing.Size(97, 26)
        Me.PiccountTx.TabIndex = 20
        '
        'TypTx
        '
        Me.TypTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "TypID", True))
        Me.TypTx.Location = New System.Drawing.Point(87, 48)
        Me.TypTx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.TypTx.Name = "TypTx"
        Me.TypTx.Size = New System.Drawing.Size(7, 7)
        Me.TypTx.TabIndex = 23
        Me.TypTx.Text = "0"
        '
        'ItemIDTx
        '
        Me.ItemIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "ItemID", True))
        Me.ItemIDTx.Location = New System.Drawing.Point(87, 48)
        Me.ItemIDTx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ItemIDTx.Name = "ItemIDTx"
        Me.ItemIDTx.Size = New System.Drawing.Size(7, 7)
        Me.ItemIDTx.TabIndex = 23
        Me.ItemIDTx.Text = "0"
        '
        'Add_New
        '
        Me.Add_New.Location = New System.Drawing.Point(87, 48)
        Me.Add_New.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Add_New.Name = "Add_New"
        Me.Add_New.Size = New System.Drawing.Size(7, 7)
        Me.Add_New.TabIndex = 23
        Me.Add_New.Text = "0"
        '
        'MalkIDTx
        '
        Me.MalkIDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "MalkID", True))
        Me.MalkIDTx.Location = New System.Drawing.Point(87, 48)
        Me.MalkIDTx.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MalkIDTx.Name = "MalkIDTx"
        Me.MalkIDTx.Size = New System.Drawing.Size(7, 7)
        Me.MalkIDTx.TabIndex = 23
        Me.MalkIDTx.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(556, 41)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 19)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "التكويد السلسل"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(556, 10)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 19)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "اسم الملف: "
        '
        'TblNam
        '
        Me.TblNam.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TblNam.Enabled = False
        Me.TblNam.Location = New System.Drawing.Point(471, 33)
        Me.TblNam.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TblNam.Name = "TblNam"
        Me.TblNam.ReadOnly = True
        Me.TblNam.Size = New System.Drawing.Size(13, 19)
        Me.TblNam.TabIndex = 4
        '
        'FormTA
        '
        Me.FormTA.DeleteCommand = Me.OleDbDeleteCommand1
        Me.FormTA.InsertCommand = Me.OleDbInsertCommand1
        Me.FormTA.SelectCommand = Me.OleDbSelectCommand1
        Me.FormTA.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'TolBtn
        '
        Me.TolBtn.AddNewItem = Nothing
        Me.TolBtn.AutoSize = False
        Me.TolBtn.BackColor = NavBCol
        Me.TolBtn.CountItem = Nothing
        Me.TolBtn.DeleteItem = Nothing
        Me.TolBtn.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TolBtn.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TolBtn.ImageScalingSize = New System.Drawing.Size(10, 10)
        Me.TolBtn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BNew, Me.ToolStripSeparator1, Me.BSav, Me.ToolStripSeparator2, Me.BEdt, Me.ToolStripSeparator3, Me.BDelt, Me.ToolStripSeparator4, Me.BExt})
        Me.TolBtn.Location = New System.Drawing.Point(0, 0)
        Me.TolBtn.MoveFirstItem = Nothing
        Me.TolBtn.MoveLastItem = Nothing
        Me.TolBtn.MoveNextItem = Nothing
        Me.TolBtn.MovePreviousItem = Nothing
        Me.TolBtn.Name = "TolBtn"
        Me.TolBtn.PositionItem = Nothing
        Me.TolBtn.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.TolBtn.Size = New System.Drawing.Size(664, 51)
        Me.TolBtn.TabIndex = 25
        Me.TolBtn.TabStop = True
        Me.TolBtn.Text = "BindingNavigator2"
        '
        'BNew
        '
        Me.BNew.ForeColor = NavFCol
        Me.BNew.Image = CType(resources.GetObject("BNew.Image"), System.Drawing.Image)
        Me.BNew.Name = "BNew"
        Me.BNew.RightToLeftAutoMirrorImage = True
        Me.BNew.Size = New System.Drawing.Size(78, 48)
        Me.BNew.Text = "ملف جديد"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 51)
        '
        'BSav
        '
        Me.BSav.ForeColor = NavFCol
        Me.BSav.Image = CType(resources.GetObject("BSav.Image"), System.Drawing.Image)
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(76, 48)
        Me.BSav.Text = "حفظ الملف"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 51)
        '
        'BEdt
        '
        Me.BEdt.ForeColor = NavFCol
        Me.BEdt.Image = CType(resources.GetObject("BEdt.Image"), System.Drawing.Image)
        Me.BEdt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(85, 48)
        Me.BEdt.Text = "تعديل ملف"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 51)
        '
        'BDelt
        '
        Me.BDelt.ForeColor = NavFCol
        Me.BDelt.Image = CType(resources.GetObject("BDelt.Image"), System.Drawing.Image)
        Me.BDelt.Name = "BDelt"
        Me.BDelt.RightToLeftAutoMirrorImage = True
        Me.BDelt.Size = New System.Drawing.Size(79, 48)
        Me.BDelt.Text = "حذف ملف"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 51)
        '
        'BExt
        '
        Me.BExt.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExt.ForeColor = NavFCol
        Me.BExt.Image = CType(resources.GetObject("BExt.Image"), System.Drawing.Image)
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(87, 48)
        Me.BExt.Text = "خـــروج"
        '
        'OpenFileImg
        '
        Me.OpenFileImg.FileName = "OpenFileImg"
        '
        'Piccount
        '
        Me.Piccount.DataPropertyName = "Piccount"
        Me.Piccount.HeaderText = "سلسل"
        Me.Piccount.Name = "Piccount"
        Me.Piccount.ReadOnly = True
        Me.Piccount.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Piccount.Width = 45
        '
        'NamFileDataGridViewTextBoxColumn
        '
        Me.NamFileDataGridViewTextBoxColumn.DataPropertyName = "NamFile"
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.NamFileDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.NamFileDataGridViewTextBoxColumn.HeaderText = "اسم الملف"
        Me.NamFileDataGridViewTextBoxColumn.Name = "NamFileDataGridViewTextBoxColumn"
        Me.NamFileDataGridViewTextBoxColumn.ReadOnly = True
        Me.NamFileDataGridViewTextBoxColumn.Width = 220
        '
        'PicFile
        '
        Me.PicFile.DataPropertyName = "PicFile"
        Me.PicFile.HeaderText = "الموقع"
        Me.PicFile.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.PicFile.Name = "PicFile"
        Me.PicFile.ReadOnly = True
        Me.PicFile.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PicFile.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.PicFile.Width = 360
        '
        'AlbumAll
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(664, 611)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TolBtn)
        Me.Controls.Add(Me.TblNam)
        Me.Controls.Add(Me.BrosNam)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AlbumAll"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "القائمة"
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenmeRixDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pnl_edt.ResumeLayout(False)
        Me.Pnl_edt.PerformLayout()
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TolBtn.ResumeLayout(False)
        Me.TolBtn.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents LstBx_Cont As Label
    Friend WithEvents TblNam As TextBox
    Friend WithEvents BrosNam As TextBox
    Friend WithEvents DGV As DataGridView
    Friend WithEvents ZenmeRixDS As ZenmeRixDataSet
    Friend WithEvents FormBS As BindingSource
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents FormTA As System.Data.OleDb.OleDbDataAdapter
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
    Friend WithEvents Pnl_edt As Panel
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents NamFileTx As TextBox
    Friend WithEvents PiccountTx As TextBox
    Friend WithEvents PicFileTx As TextBox
    Friend WithEvents MalkIDTx As Label
    Friend WithEvents Add_New As Label
    Private WithEvents Bros As Button
    Friend WithEvents OpenFileImg As OpenFileDialog
    Friend WithEvents ItemIDTx As Label
    Friend WithEvents TypTx As Label
    Friend WithEvents Piccount As DataGridViewTextBoxColumn
    Friend WithEvents NamFileDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PicFile As DataGridViewLinkColumn
End Class
