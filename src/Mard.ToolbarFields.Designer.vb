Partial Class Mard
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tol_Btn As BindingNavigator
    Friend WithEvents BNew As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents BSav As ToolStripButton
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents BEdt As ToolStripButton
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents BDelt As ToolStripButton
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents BFind As ToolStripButton
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents BPrnt As ToolStripButton
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents BExt As ToolStripButton
    Friend WithEvents Tnql As BindingNavigator
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents Add_New As ToolStripLabel
    Friend WithEvents MovFrst As ToolStripButton
    Friend WithEvents Movprv As ToolStripButton
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents MovNxt As ToolStripButton
    Friend WithEvents MovLast As ToolStripButton
    Friend WithEvents ZenmeRixDataSet As ZenmeRixDataSet
    Friend WithEvents ToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents MardBindingSource As BindingSource
    Friend WithEvents MardBindingSource1 As BindingSource
    Friend WithEvents ImgBindingSource As BindingSource
    Friend WithEvents OleDbCommand9 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand10 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand11 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand12 As OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter3 As OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand13 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand14 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand15 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand16 As OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter4 As OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand17 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand18 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand19 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand20 As OleDb.OleDbCommand
End Class
