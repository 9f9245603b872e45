<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Syana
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label1 As System.Windows.Forms.Label
        Me.ZenmeRixDS = New ZenmeRix.ZenmeRixDataSet()
        Me.FormBS = New System.Windows.Forms.BindingSource(Me.components)
        Me.TolBtn = New System.Windows.Forms.ToolStrip()
        Me.BNew = New System.Windows.Forms.ToolStripButton()
        Me.BSav = New System.Windows.Forms.ToolStripButton()
        Me.BEdt = New System.Windows.Forms.ToolStripButton()
        Me.BDelt = New System.Windows.Forms.ToolStripButton()
        Me.BExt = New System.Windows.Forms.ToolStripButton()
        Me.Tnql = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.MovFrst = New System.Windows.Forms.ToolStripButton()
        Me.Movprv = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.MovNxt = New System.Windows.Forms.ToolStripButton()
        Me.MovLast = New System.Windows.Forms.ToolStripButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ANameTx = New System.Windows.Forms.TextBox()
        Me.IDTx = New System.Windows.Forms.TextBox()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.FormTA = New System.Data.OleDb.OleDbDataAdapter()
        Label1 = New System.Windows.Forms.Label()
        CType(Me.ZenmeRixDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TolBtn.SuspendLayout()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tnql.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ZenmeRixDS
        '
        Me.ZenmeRixDS.DataSetName = "ZenmeRixDataSet"
        Me.ZenmeRixDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FormBS
        '
        Me.FormBS.DataSource = Me.ZenmeRixDS.Syana
        '
        'TolBtn
        '
        Me.TolBtn.BackColor = NavBCol
        Me.TolBtn.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TolBtn.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TolBtn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BNew, Me.BSav, Me.BEdt, Me.BDelt, Me.BExt})
        Me.TolBtn.Name = "TolBtn"
        Me.TolBtn.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.TolBtn.TabIndex = 0
        '
        'BNew
        '
        Me.BNew.ForeColor = NavFCol
        Me.BNew.Image = Global.ZenmeRix.My.Resources.Resources._New
        Me.BNew.Name = "BNew"
        Me.BNew.Text = "جديد(F2)"
        '
        'BSav
        '
        Me.BSav.ForeColor = NavFCol
        Me.BSav.Image = Global.ZenmeRix.My.Resources.Resources.Save
        Me.BSav.Name = "BSav"
        Me.BSav.Text = "حفظ(F5)"
        '
        'BEdt
        '
        Me.BEdt.ForeColor = NavFCol
        Me.BEdt.Image = Global.ZenmeRix.My.Resources.Resources.Edit
        Me.BEdt.Name = "BEdt"
        Me.BEdt.Text = "تعديل(F3)"
        '
        'BDelt
        '
        Me.BDelt.ForeColor = NavFCol
        Me.BDelt.Image = Global.ZenmeRix.My.Resources.Resources.Delt
        Me.BDelt.Name = "BDelt"
        Me.BDelt.Text = "ازالة(F8)"
        '
        'BExt
        '
        Me.BExt.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.BExt.ForeColor = NavFCol
        Me.BExt.Image = Global.ZenmeRix.My.Resources.Resources.Exit1
        Me.BExt.Name = "BExt"
        Me.BExt.Text = "خروج"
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
        Me.Tnql.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.Tnql.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MovFrst, Me.Movprv, Me.ToolStripTextBox1, Me.ToolStripLabel1, Me.MovNxt, Me.MovLast})
        Me.Tnql.MoveFirstItem = Me.MovFrst
        Me.Tnql.MoveLastItem = Me.MovLast
        Me.Tnql.MoveNextItem = Me.MovNxt
        Me.Tnql.MovePreviousItem = Me.Movprv
        Me.Tnql.Name = "Tnql"
        Me.Tnql.PositionItem = Me.ToolStripTextBox1
        Me.Tnql.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.Tnql.TabIndex = 2
        '
        'MovFrst
        '
        Me.MovFrst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovFrst.Image = Global.ZenmeRix.My.Resources.Resources.MoveFirstRecord
        Me.MovFrst.Name = "MovFrst"
        Me.MovFrst.RightToLeftAutoMirrorImage = True
        Me.MovFrst.Text = "سجل أول"
        '
        'Movprv
        '
        Me.Movprv.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Movprv.Image = Global.ZenmeRix.My.Resources.Resources.MovePreviousRecord
        Me.Movprv.Name = "Movprv"
        Me.Movprv.RightToLeftAutoMirrorImage = True
        Me.Movprv.Text = "سجل سابق"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.AccessibleName = "Position"
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(60, 25)
        Me.ToolStripTextBox1.Text = "0"
        Me.ToolStripTextBox1.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.ForeColor = NavFCol
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "من {0}"
        '
        'MovNxt
        '
        Me.MovNxt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovNxt.Image = Global.ZenmeRix.My.Resources.Resources.MoveNextRecord
        Me.MovNxt.Name = "MovNxt"
        Me.MovNxt.RightToLeftAutoMirrorImage = True
        Me.MovNxt.Text = "سجل تالى"
        '
        'MovLast
        '
        Me.MovLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.MovLast.Image = Global.ZenmeRix.My.Resources.Resources.MoveLastRecord
        Me.MovLast.Name = "MovLast"
        Me.MovLast.RightToLeftAutoMirrorImage = True
        Me.MovLast.Text = "سجل أخير"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.ANameTx)
        Me.Panel1.Controls.Add(Label1)
        Me.Panel1.Controls.Add(Me.IDTx)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Name = "Panel1"
        Me.Panel1.TabIndex = 1
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(340, 8)
        Label1.Name = "Label1"
        Label1.Text = "اسم الجهة:"
        '
        'ANameTx
        '
        Me.ANameTx.BackColor = System.Drawing.Color.White
        Me.ANameTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "Name", True))
        Me.ANameTx.Location = New System.Drawing.Point(10, 34)
        Me.ANameTx.Name = "ANameTx"
        Me.ANameTx.Size = New System.Drawing.Size(430, 26)
        Me.ANameTx.TabIndex = 0
        '
        'IDTx
        '
        Me.IDTx.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.IDTx.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FormBS, "ID", True))
        Me.IDTx.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.IDTx.Location = New System.Drawing.Point(10, 66)
        Me.IDTx.Name = "IDTx"
        Me.IDTx.ReadOnly = True
        Me.IDTx.Size = New System.Drawing.Size(30, 10)
        Me.IDTx.TabStop = False
        '
        'OleDbSelectCommand1
        '
        '
        'FormTA
        '
        Me.FormTA.SelectCommand = Me.OleDbSelectCommand1
        '
        'Syana
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(454, 166)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Tnql)
        Me.Controls.Add(Me.TolBtn)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Syana"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "جهات الصرف"
        CType(Me.ZenmeRixDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FormBS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TolBtn.ResumeLayout(False)
        Me.TolBtn.PerformLayout()
        CType(Me.Tnql, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tnql.ResumeLayout(False)
        Me.Tnql.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ZenmeRixDS As ZenmeRixDataSet
    Friend WithEvents FormBS As System.Windows.Forms.BindingSource
    Friend WithEvents TolBtn As System.Windows.Forms.ToolStrip
    Friend WithEvents BNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents BSav As System.Windows.Forms.ToolStripButton
    Friend WithEvents BEdt As System.Windows.Forms.ToolStripButton
    Friend WithEvents BDelt As System.Windows.Forms.ToolStripButton
    Friend WithEvents BExt As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tnql As System.Windows.Forms.BindingNavigator
    Friend WithEvents MovFrst As System.Windows.Forms.ToolStripButton
    Friend WithEvents Movprv As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MovNxt As System.Windows.Forms.ToolStripButton
    Friend WithEvents MovLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ANameTx As System.Windows.Forms.TextBox
    Friend WithEvents IDTx As System.Windows.Forms.TextBox
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents FormTA As System.Data.OleDb.OleDbDataAdapter
End Class
