Partial Class Mydany
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tol_Btn As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BSav As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BEdt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BDelt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BPrnt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BExt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ZenmeRixDataSet As ZenmeRix.ZenmeRixDataSet
    Friend WithEvents MydanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NamefBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents SelectaqarCmd As System.Data.OleDb.OleDbCommand
    Friend WithEvents UpdateaqarCmd As System.Data.OleDb.OleDbCommand
    Friend WithEvents InsertaqarCmd As System.Data.OleDb.OleDbCommand
    Friend WithEvents DeleteaqarCmd As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents SelectaamalCmd As System.Data.OleDb.OleDbCommand
    Friend WithEvents UpdateaamalCmd As System.Data.OleDb.OleDbCommand
    Friend WithEvents DeleteaamalCmd As System.Data.OleDb.OleDbCommand
    Friend WithEvents InsertaamalCmd As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents AqarNoTx As System.Windows.Forms.TextBox
    Friend WithEvents MalkTx As System.Windows.Forms.TextBox
    Friend WithEvents AqarNamATx As System.Windows.Forms.TextBox
    Friend WithEvents AmelTx As System.Windows.Forms.TextBox
    Friend WithEvents N_oTx As System.Windows.Forms.TextBox
    Friend WithEvents DatDB As System.Windows.Forms.DateTimePicker
    Friend WithEvents DatTx As System.Windows.Forms.TextBox
    Friend WithEvents PanelEdt As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel14 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents MydanyDDGV As System.Windows.Forms.DataGridView
    Friend WithEvents DeltBn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MCtxmnu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Mob2Tx As System.Windows.Forms.TextBox
    Friend WithEvents Mob1Tx As System.Windows.Forms.TextBox
End Class
