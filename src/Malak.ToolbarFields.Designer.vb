Partial Class Malak
    Inherits System.Windows.Forms.Form

    Friend WithEvents TolBtn As BindingNavigator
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
    Friend WithEvents BindingSource1 As BindingSource
    Friend WithEvents MalkIDTx As TextBox
    Friend WithEvents SelectCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents InsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents UpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents bindingSource As BindingSource
    Friend WithEvents BindingSource2 As BindingSource
    Friend WithEvents OleDbCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents InsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents UpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter4 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As OleDb.OleDbCommand
End Class
