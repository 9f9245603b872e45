Partial Class Akod
    Inherits System.Windows.Forms.Form

    Friend WithEvents TolBtn As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BDofat As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BEdt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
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
    Friend WithEvents AkodTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SelectCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents InsertCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents UpdateCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents DeleteCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents AkdNoTx As System.Windows.Forms.TextBox
    Friend WithEvents GBdetls As System.Windows.Forms.GroupBox
    Friend WithEvents BFind As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents Amarlst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Amar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Shaqaq As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Grf As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mahal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MrakezLst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VillLst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EstrahaLst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MazraLst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AradyLst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WrshLst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MostodaLst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents إلغاءالأمرToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
End Class
