Partial Class Shaqaqe
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tol_Btn As System.Windows.Forms.BindingNavigator
    Friend WithEvents BNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BSav As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BEdt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BDelt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BFind As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BPrnt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BExt As System.Windows.Forms.ToolStripButton
    Friend WithEvents Tnql As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Add_New As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MovFrst As System.Windows.Forms.ToolStripButton
    Friend WithEvents Movprv As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MovNxt As System.Windows.Forms.ToolStripButton
    Friend WithEvents MovLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents ZenmeRixDataSet As ZenmeRixDataSet
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ShaqaqeBS As System.Windows.Forms.BindingSource
    Friend WithEvents AsasCB As System.Windows.Forms.ComboBox
    Friend WithEvents GrafSumTx As System.Windows.Forms.NumericUpDown
    Friend WithEvents MagalsAddTx As System.Windows.Forms.NumericUpDown
    Friend WithEvents MatabkhAddTx As System.Windows.Forms.NumericUpDown
    Friend WithEvents HamamatAddTx As System.Windows.Forms.NumericUpDown
    Friend WithEvents SharfatAddTx As System.Windows.Forms.NumericUpDown
    Friend WithEvents MaishaAddTx As System.Windows.Forms.NumericUpDown
    Friend WithEvents MovhrBS As System.Windows.Forms.BindingSource
    Friend WithEvents GiY_ShaqaqeBS As System.Windows.Forms.BindingSource
    Friend WithEvents GazeCB As System.Windows.Forms.CheckBox
    Friend WithEvents MatabkhRofofCB As System.Windows.Forms.CheckBox
    Friend WithEvents ShwOleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents HamamatOleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents MatabkhRofofOleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents GiY_ShaqaqeOleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents MovhrOleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents MovhrOleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
End Class
