Partial Class UsersPro
    Inherits System.Windows.Forms.Form

    Friend WithEvents TolBtn As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents UsersProBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UserCodTX As System.Windows.Forms.TextBox

    Friend WithEvents ZenmeRixDataSet As ZenmeRix.ZenmeRixDataSet
 
    Friend WithEvents MobilTx As System.Windows.Forms.TextBox
    Friend WithEvents PassWrdTX As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
   
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
 
 
    Friend WithEvents SelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SelectCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SelectCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Tab1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TreViwSalhiat As System.Windows.Forms.TreeView
   
    Friend WithEvents PersonNamATX As System.Windows.Forms.TextBox
    Friend WithEvents TreViwBrnch As System.Windows.Forms.TreeView
    Friend WithEvents PassWrd2TX As System.Windows.Forms.TextBox
    Friend WithEvents NoActiveCB As System.Windows.Forms.CheckBox
    Friend WithEvents PermissionTx As System.Windows.Forms.TextBox
    Friend WithEvents UserNamTx As System.Windows.Forms.TextBox
    Friend WithEvents NotsTx As TextBox
End Class
