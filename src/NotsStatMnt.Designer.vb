<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NotsStatMnt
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
        Dim NotesLas As System.Windows.Forms.Label
        Dim StkAcc As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NotsStatMnt))
        Me.BrosNam = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TolBtn = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.StateMent = New System.Windows.Forms.ToolStripDropDownButton()
        Me.NotsMalk = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotsAmel = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BSav = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BExt = New System.Windows.Forms.ToolStripButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButInsrt = New System.Windows.Forms.Button()
        Me.NoteTx = New System.Windows.Forms.TextBox()
        Me.FormBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenmeRixDS = New ZenmeRix.ZenmeRixDataSet()
        Me.SQlTxt = New System.Windows.Forms.TextBox()
        Me.TblNam = New System.Windows.Forms.TextBox()
        Me.Labl = New System.Windows.Forms.Label()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.FormTA = New System.Data.OleDb.OleDbDataAdapter()
        NotesLas = New System.Windows.Forms.Label()
        StkAcc = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TolBtn.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NotesLas
        '
        NotesLas.AutoSize = True
        NotesLas.Location = New System.Drawing.Point(627, 11)
        NotesLas.Name = "NotesLas"
        NotesLas.Size = New System.Drawing.Size(64, 17)
        NotesLas.TabIndex = 119
        NotesLas.Text = "ملاحظة"
        '
        'StkAcc
        '
        StkAcc.AutoSize = True
        StkAcc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        StkAcc.Location = New System.Drawing.Point(80, 11)
        StkAcc.Name = "StkAcc"
        StkAcc.Size = New System.Drawing.Size(403, 14)
        StkAcc.TabIndex = 121
        StkAcc.Text = "ملاحظات سجلات الخاصة بحركات (إستلامات / تسليمات / مرجع مشتريات / مرجع مبيعات)"
        '
        'BrosNam
        '
        Me.BrosNam.Enabled = False
        Me.BrosNam.Location = New System.Drawing.Point(364, -7)
        Me.BrosNam.Name = "BrosNam"
        Me.BrosNam.ReadOnly = True
        Me.BrosNam.Size = New System.Drawing.Size(21, 20)
        Me.BrosNam.TabIndex = 2
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TolBtn, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(711, 102)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'TolBtn
        '
        Me.TolBtn.AddNewItem = Nothing
        Me.TolBtn.AutoSize = False
        Me.TolBtn.BackColor = WinBCol
        Me.TolBtn.CountItem = Nothing
        Me.TolBtn.DeleteItem = Nothing
        Me.TolBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TolBtn.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TolBtn.ImageScalingSize = New System.Drawing.Size(10, 10)
        Me.TolBtn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StateMent, Me.ToolStripSeparator1, Me.BSav, Me.ToolStripSeparator2, Me.BExt})
        Me.TolBtn.Location = New System.Drawing.Point(1, 1)
        Me.TolBtn.MoveFirstItem = Nothing
        Me.TolBtn.MoveLastItem = Nothing
        Me.TolBtn.MoveNextItem = Nothing
        Me.TolBtn.MovePreviousItem = Nothing
        Me.TolBtn.Name = "TolBtn"
        Me.TolBtn.PositionItem = Nothing
        Me.TolBtn.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.TolBtn.Size = New System.Drawing.Size(709, 28)
        Me.TolBtn.TabIndex = 24
        Me.TolBtn.TabStop = True
        Me.TolBtn.Text = "BindingNavigator1"
        '
        'StateMent
        '
        Me.StateMent.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NotsMalk, Me.NotsAmel})
        Me.StateMent.ForeColor = NavFCol
        Me.StateMent.Image = Global.ZenmeRix.My.Resources.Resources.ReportLibrary_16x
        Me.StateMent.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.StateMent.Name = "StateMent"
        Me.StateMent.Size = New System.Drawing.Size(99, 25)
        Me.StateMent.Text = "ملاحظة :"
        '
        'NotsMalk
        '
        Me.NotsMalk.Name = "NotsMalk"
        Me.NotsMalk.Size = New System.Drawing.Size(206, 22)
        Me.NotsMalk.Text = "ملاحظة :"
        '
        'NotsAmel
        '
        Me.NotsAmel.Name = "NotsAmel"
        Me.NotsAmel.Size = New System.Drawing.Size(206, 22)
        Me.NotsAmel.Text = "ملاحظة عامة :"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 28)
        '
        'BSav
        '
        Me.BSav.ForeColor = NavFCol
        Me.BSav.Image = CType(resources.GetObject("BSav.Image"), System.Drawing.Image)
        Me.BSav.Name = "BSav"
        Me.BSav.Size = New System.Drawing.Size(60, 25)
        Me.BSav.Text = "حفظ"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 28)
        '
        'BExt
        '
        Me.BExt.ForeColor = NavFCol
        Me.BExt.Image = CType(resources.GetObject("BExt.Image"), System.Drawing.Image)
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(68, 25)
        Me.BExt.Text = "رجوع"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.ButInsrt)
        Me.Panel1.Controls.Add(Me.NoteTx)
        Me.Panel1.Controls.Add(NotesLas)
        Me.Panel1.Controls.Add(StkAcc)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Panel1.Location = New System.Drawing.Point(4, 33)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(703, 65)
        Me.Panel1.TabIndex = 3
        '
        'ButInsrt
        '
        Me.ButInsrt.BackColor = WinBCol
        Me.ButInsrt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButInsrt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ButInsrt.ForeColor = NavFCol
        Me.ButInsrt.Image = Global.ZenmeRix.My.Resources.Resources.ReportLibrary_16x
        Me.ButInsrt.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButInsrt.Location = New System.Drawing.Point(10, 5)
        Me.ButInsrt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButInsrt.Name = "ButInsrt"
        Me.ButInsrt.Size = New System.Drawing.Size(64, 23)
        Me.ButInsrt.TabIndex = 150
        Me.ButInsrt.Text = "تاريخ"
        Me.ButInsrt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButInsrt.UseVisualStyleBackColor = False
        '
        'NoteTx
        '
        Me.NoteTx.BackColor = System.Drawing.Color.White
        Me.NoteTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "NotesLas", True))
        Me.NoteTx.Location = New System.Drawing.Point(8, 33)
        Me.NoteTx.Name = "NoteTx"
        Me.NoteTx.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NoteTx.Size = New System.Drawing.Size(687, 24)
        Me.NoteTx.TabIndex = 120
        '
        'FormBS
        '
        Me.FormBS.DataMember = "StkAccDes"
        Me.FormBS.DataSource = Me.ZenmeRixDS
        '
        'ZenmeRixDS
        '
        Me.ZenmeRixDS.DataSetName = "ZenmeRixDataSet"
        Me.ZenmeRixDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SQlTxt
        '
        Me.SQlTxt.Enabled = False
        Me.SQlTxt.Location = New System.Drawing.Point(364, -7)
        Me.SQlTxt.Name = "SQlTxt"
        Me.SQlTxt.ReadOnly = True
        Me.SQlTxt.Size = New System.Drawing.Size(21, 20)
        Me.SQlTxt.TabIndex = 3
        '
        'TblNam
        '
        Me.TblNam.Enabled = False
        Me.TblNam.Location = New System.Drawing.Point(364, -7)
        Me.TblNam.Name = "TblNam"
        Me.TblNam.ReadOnly = True
        Me.TblNam.Size = New System.Drawing.Size(21, 20)
        Me.TblNam.TabIndex = 4
        '
        'Labl
        '
        Me.Labl.AutoSize = True
        Me.Labl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Labl.ForeColor = System.Drawing.Color.Blue
        Me.Labl.Location = New System.Drawing.Point(168, -3)
        Me.Labl.Name = "Labl"
        Me.Labl.Size = New System.Drawing.Size(67, 14)
        Me.Labl.TabIndex = 7
        Me.Labl.Text = "LablingYes"
        Me.Labl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FormTA
        '
        Me.FormTA.DeleteCommand = Me.OleDbDeleteCommand1
        Me.FormTA.InsertCommand = Me.OleDbInsertCommand1
        Me.FormTA.SelectCommand = Me.OleDbSelectCommand1
        Me.FormTA.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'NotsStatMnt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(711, 102)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TblNam)
        Me.Controls.Add(Me.SQlTxt)
        Me.Controls.Add(Me.BrosNam)
        Me.Controls.Add(Me.Labl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NotsStatMnt"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Tag = ""
        Me.Text = "ملاحظات الحركات المخزنية"
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TolBtn.ResumeLayout(False)
        Me.TolBtn.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenmeRixDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents SQlTxt As System.Windows.Forms.TextBox
    Friend WithEvents TblNam As System.Windows.Forms.TextBox
    Friend WithEvents BrosNam As System.Windows.Forms.TextBox
    Friend WithEvents Labl As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents NoteTx As System.Windows.Forms.TextBox
    Friend WithEvents TolBtn As BindingNavigator
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents BSav As ToolStripButton
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents BExt As ToolStripButton
    Friend WithEvents ZenmeRixDS As ZenmeRixDataSet
    Friend WithEvents FormBS As BindingSource
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents FormTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents StateMent As ToolStripDropDownButton
    Friend WithEvents NotsMalk As ToolStripMenuItem
    Friend WithEvents NotsAmel As ToolStripMenuItem
    Friend WithEvents ButInsrt As Button
End Class
