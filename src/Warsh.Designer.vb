Partial Class Warsh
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
    Friend WithEvents ZenmeRixDataSet As ZenmeRix.ZenmeRixDataSet
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents EmpNoLbl As System.Windows.Forms.BindingSource
    Friend WithEvents TakeefCB As System.Windows.Forms.CheckBox
    Friend WithEvents RomAddTx As System.Windows.Forms.NumericUpDown
    Friend WithEvents TakeefLbl As System.Windows.Forms.BindingSource
    Friend WithEvents ImgFn1 As System.Windows.Forms.BindingSource
    Friend WithEvents CMDReadRT_PRICE_LIST As System.Data.OleDb.OleDbCommand
    Friend WithEvents CmdRegTakeefAdd As System.Data.OleDb.OleDbCommand
    Friend WithEvents CmdRegTakeefRz As System.Data.OleDb.OleDbCommand
    Friend WithEvents CmdRegTakeefIsm As System.Data.OleDb.OleDbCommand
    Friend WithEvents YerBtn As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents CmdRegTakeefDelete As System.Data.OleDb.OleDbCommand
    Friend WithEvents CMDReadRegestry_TAKRER As System.Data.OleDb.OleDbCommand
    Friend WithEvents CMDReadT_MSTSHAR As System.Data.OleDb.OleDbCommand
    Friend WithEvents CMDReadT_TARGM As System.Data.OleDb.OleDbCommand
    Friend WithEvents DammamAdp As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents CMDReadT_Normal_Date_Of_Drags As System.Data.OleDb.OleDbCommand
    Friend WithEvents CMDReadT_Area_OF_points As System.Data.OleDb.OleDbCommand
End Class
