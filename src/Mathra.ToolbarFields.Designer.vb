Partial Class Mathra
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
    Friend WithEvents M_Dt As ZenmeRixDataSet
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents MBind As System.Windows.Forms.BindingSource
    Friend WithEvents KhrabaCB As System.Windows.Forms.CheckBox
    Friend WithEvents MaaBearCB As System.Windows.Forms.CheckBox
    Friend WithEvents RomAddTx As System.Windows.Forms.NumericUpDown
    Friend WithEvents HamamatAddTx As System.Windows.Forms.NumericUpDown
    Friend WithEvents ImgFn1T_Bind As System.Windows.Forms.BindingSource
    Friend WithEvents ImgFn1_Bind As System.Windows.Forms.BindingSource
    Friend WithEvents MstodaCB As System.Windows.Forms.CheckBox
    Friend WithEvents MoashyRoomCB As System.Windows.Forms.CheckBox
    Friend WithEvents AsfltCB As System.Windows.Forms.CheckBox
    Friend WithEvents CommandUpdateData As System.Data.OleDb.OleDbCommand
    Friend WithEvents CommandSelectData As System.Data.OleDb.OleDbCommand
    Friend WithEvents CommandInsertData As System.Data.OleDb.OleDbCommand
    Friend WithEvents CommandSelectOrderID As System.Data.OleDb.OleDbCommand
    Friend WithEvents CommandDeleteData As System.Data.OleDb.OleDbCommand
    Friend WithEvents DataAdapterData As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
End Class
