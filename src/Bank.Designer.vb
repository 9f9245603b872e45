<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Bank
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
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Bank))
        Me.BrosNam = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Tnql = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.FormBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZenmeRixDS = New ZenmeRix.ZenmeRixDataSet()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Add_New = New System.Windows.Forms.ToolStripLabel()
        Me.MovFrst = New System.Windows.Forms.ToolStripButton()
        Me.Movprv = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.MovNxt = New System.Windows.Forms.ToolStripButton()
        Me.MovLast = New System.Windows.Forms.ToolStripButton()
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ANameTx = New System.Windows.Forms.TextBox()
        Me.IDTx = New System.Windows.Forms.TextBox()
        Me.SQlTxt = New System.Windows.Forms.TextBox()
        Me.TblNam = New System.Windows.Forms.TextBox()
        Me.Labl = New System.Windows.Forms.Label()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.FormTA = New System.Data.OleDb.OleDbDataAdapter()
        Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tnql.SuspendLayout()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenmeRixDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TolBtn.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(369, 5)
        Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(67, 19)
        Label1.TabIndex = 119
        Label1.Text = "رقم البنك:"
        '
        'BrosNam
        '
        Me.BrosNam.Enabled = False
        Me.BrosNam.Location = New System.Drawing.Point(485, -10)
        Me.BrosNam.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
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
        Me.TableLayoutPanel2.Controls.Add(Me.Tnql, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TolBtn, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(454, 166)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'Tnql
        '
        Me.Tnql.AddNewItem = Nothing
        Me.Tnql.BackColor = NavBCol
        Me.Tnql.BindingSource = Me.FormBS
        Me.Tnql.CountItem = Me.ToolStripLabel1
        Me.Tnql.CountItemFormat = "من {0}"
        Me.Tnql.DeleteItem = Nothing
        Me.Tnql.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Tnql.Enabled = False
        Me.Tnql.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Tnql.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tnql.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Add_New, Me.MovFrst, Me.Movprv, Me.ToolStripSeparator7, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.ToolStripSeparator8, Me.MovNxt, Me.MovLast})
        Me.Tnql.Location = New System.Drawing.Point(1, 140)
        Me.Tnql.MoveFirstItem = Me.MovFrst
        Me.Tnql.MoveLastItem = Me.MovLast
        Me.Tnql.MoveNextItem = Me.MovNxt
        Me.Tnql.MovePreviousItem = Me.Movprv
        Me.Tnql.Name = "Tnql"
        Me.Tnql.PositionItem = Me.ToolStripTextBox1
        Me.Tnql.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tnql.Size = New System.Drawing.Size(452, 25)
        Me.Tnql.TabIndex = 80
        Me.Tnql.Text = "BindingNavigator1"
        '
        'FormBS
        '
        Me.FormBS.DataMember = "Bank"
        Me.FormBS.DataSource = Me.ZenmeRixDS
        '
        'ZenmeRixDS
        '
        Me.ZenmeRixDS.DataSetName = "ZenmeRixDataSet"
        Me.ZenmeRixDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = NavFCol
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripLabel1.Text = "من {0}"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripLabel1.ToolTipText = "العدد الكلى"
        '
        'Add_New
        '
        Me.Add_New.AutoSize = False
        Me.Add_New.Enabled = False
        Me.Add_New.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Add_New.ForeColor = NavFCol
        Me.Add_New.Name = "Add_New"
        Me.Add_New.Size = New System.Drawing.Size(50, 22)
        '
        'MovFrst
        '
        Me.MovFrst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovFrst.Image = Global.ZenmeRix.My.Resources.Resources.MoveFirstRecord
        Me.MovFrst.Name = "MovFrst"
        Me.MovFrst.RightToLeftAutoMirrorImage = True
        Me.MovFrst.Size = New System.Drawing.Size(23, 22)
        Me.MovFrst.Text = "سجل أول"
        '
        'Movprv
        '
        Me.Movprv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Movprv.Image = Global.ZenmeRix.My.Resources.Resources.MovePreviousRecord
        Me.Movprv.Name = "Movprv"
        Me.Movprv.RightToLeftAutoMirrorImage = True
        Me.Movprv.Size = New System.Drawing.Size(23, 22)
        Me.Movprv.Text = "سجل سابق"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.BackColor = NavBCol
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripTextBox1.ForeColor = NavFCol
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(133, 25)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolStripTextBox1.ToolTipText = "تحديد السجل"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'MovNxt
        '
        Me.MovNxt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovNxt.Image = Global.ZenmeRix.My.Resources.Resources.MoveNextRecord
        Me.MovNxt.Name = "MovNxt"
        Me.MovNxt.RightToLeftAutoMirrorImage = True
        Me.MovNxt.Size = New System.Drawing.Size(23, 22)
        Me.MovNxt.Text = "سجل تالى"
        '
        'MovLast
        '
        Me.MovLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovLast.Image = Global.ZenmeRix.My.Resources.Resources.MoveLastRecord
        Me.MovLast.Name = "MovLast"
        Me.MovLast.RightToLeftAutoMirrorImage = True
        Me.MovLast.Size = New System.Drawing.Size(23, 22)
        Me.MovLast.Text = "سجل أخير"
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
        Me.TolBtn.Location = New System.Drawing.Point(1, 1)
        Me.TolBtn.MoveFirstItem = Nothing
        Me.TolBtn.MoveLastItem = Nothing
        Me.TolBtn.MoveNextItem = Nothing
        Me.TolBtn.MovePreviousItem = Nothing
        Me.TolBtn.Name = "TolBtn"
        Me.TolBtn.PositionItem = Nothing
        Me.TolBtn.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.TolBtn.Size = New System.Drawing.Size(452, 39)
        Me.TolBtn.TabIndex = 24
        Me.TolBtn.TabStop = True
        Me.TolBtn.Text = "BindingNavigator1"
        '
        'BNew
        '
        Me.BNew.ForeColor = NavFCol
        Me.BNew.Image = CType(resources.GetObject("BNew.Image"), System.Drawing.Image)
        Me.BNew.Name = "BNew"
        Me.BNew.RightToLeftAutoMirrorImage = True
        Me.BNew.Size = New System.Drawing.Size(78, 36)
        Me.BNew.Text = "جديد(F2)"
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
        Me.BSav.Text = "حفظ(F5)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 28)
        '
        'BEdt
        '
        Me.BEdt.ForeColor = NavFCol
        Me.BEdt.Image = CType(resources.GetObject("BEdt.Image"), System.Drawing.Image)
        Me.BEdt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Size = New System.Drawing.Size(66, 25)
        Me.BEdt.Text = "تعديل(F3)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 28)
        '
        'BDelt
        '
        Me.BDelt.ForeColor = NavFCol
        Me.BDelt.Image = CType(resources.GetObject("BDelt.Image"), System.Drawing.Image)
        Me.BDelt.Name = "BDelt"
        Me.BDelt.RightToLeftAutoMirrorImage = True
        Me.BDelt.Size = New System.Drawing.Size(63, 25)
        Me.BDelt.Text = "ازالة(F8)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 28)
        '
        'BExt
        '
        Me.BExt.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExt.ForeColor = NavFCol
        Me.BExt.Image = CType(resources.GetObject("BExt.Image"), System.Drawing.Image)
        Me.BExt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BExt.Name = "BExt"
        Me.BExt.Size = New System.Drawing.Size(87, 36)
        Me.BExt.Text = "خروج(Esc)"
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.ANameTx)
        Me.Panel1.Controls.Add(Label1)
        Me.Panel1.Controls.Add(Me.IDTx)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(5, 45)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(444, 90)
        Me.Panel1.TabIndex = 3
        '
        'ANameTx
        '
        Me.ANameTx.BackColor = System.Drawing.Color.White
        Me.ANameTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Description", True))
        Me.ANameTx.Location = New System.Drawing.Point(5, 28)
        Me.ANameTx.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.ANameTx.Multiline = True
        Me.ANameTx.Name = "ANameTx"
        Me.ANameTx.Size = New System.Drawing.Size(433, 56)
        Me.ANameTx.TabIndex = 120
        '
        'IDTx
        '
        Me.IDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.IDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Sec_Key", True))
        Me.IDTx.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.IDTx.Location = New System.Drawing.Point(244, 69)
        Me.IDTx.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.IDTx.Name = "IDTx"
        Me.IDTx.Size = New System.Drawing.Size(17, 10)
        Me.IDTx.TabIndex = 125
        '
        'SQlTxt
        '
        Me.SQlTxt.Enabled = False
        Me.SQlTxt.Location = New System.Drawing.Point(485, -10)
        Me.SQlTxt.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SQlTxt.Name = "SQlTxt"
        Me.SQlTxt.ReadOnly = True
        Me.SQlTxt.Size = New System.Drawing.Size(27, 26)
        Me.SQlTxt.TabIndex = 3
        '
        'TblNam
        '
        Me.TblNam.Enabled = False
        Me.TblNam.Location = New System.Drawing.Point(485, -10)
        Me.TblNam.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TblNam.Name = "TblNam"
        Me.TblNam.ReadOnly = True
        Me.TblNam.Size = New System.Drawing.Size(27, 26)
        Me.TblNam.TabIndex = 4
        '
        'Labl
        '
        Me.Labl.AutoSize = True
        Me.Labl.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Labl.ForeColor = System.Drawing.Color.Blue
        Me.Labl.Location = New System.Drawing.Point(224, -4)
        Me.Labl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Labl.Name = "Labl"
        Me.Labl.Size = New System.Drawing.Size(67, 14)
        Me.Labl.TabIndex = 7
        Me.Labl.Text = "اسم الشركه:"
        Me.Labl.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FormTA
        '
        Me.FormTA.DeleteCommand = Me.OleDbDeleteCommand1
        Me.FormTA.InsertCommand = Me.OleDbInsertCommand1
        Me.FormTA.SelectCommand = Me.OleDbSelectCommand1
        Me.FormTA.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'Bank
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(454, 166)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TblNam)
        Me.Controls.Add(Me.SQlTxt)
        Me.Controls.Add(Me.BrosNam)
        Me.Controls.Add(Me.Labl)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Bank"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Tag = ""
        Me.Text = "البنوك"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tnql.ResumeLayout(False)
        Me.Tnql.PerformLayout()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenmeRixDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TolBtn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TolBtn.ResumeLayout(False)
        Me.TolBtn.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents SQlTxt As System.Windows.Forms.TextBox
    Friend WithEvents TblNam As System.Windows.Forms.TextBox
    Friend WithEvents BrosNam As System.Windows.Forms.TextBox
    Friend WithEvents Labl As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ANameTx As System.Windows.Forms.TextBox
    Friend WithEvents TolBtn As System.Windows.Forms.BindingNavigator
    Friend WithEvents BNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BSav As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BEdt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BDelt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BExt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ZenmeRixDS As ZenmeRixDataSet
    Friend WithEvents FormBS As System.Windows.Forms.BindingSource
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents FormTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents IDTx As System.Windows.Forms.TextBox
    Friend WithEvents Tnql As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Add_New As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MovFrst As System.Windows.Forms.ToolStripButton
    Friend WithEvents Movprv As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MovNxt As System.Windows.Forms.ToolStripButton
    Friend WithEvents MovLast As System.Windows.Forms.ToolStripButton
End Class
