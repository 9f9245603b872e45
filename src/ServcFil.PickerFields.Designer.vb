Partial Class ServcFil
    Inherits System.Windows.Forms.Form

    Friend WithEvents OleDbCommand2 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand3 As OleDb.OleDbCommand
    Friend WithEvents OleDbCommand4 As OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter1 As OleDb.OleDbDataAdapter
    Friend WithEvents AmelNew As Button
    Friend WithEvents KhadmaTypCb As ComboBox
    Friend WithEvents KhadmaNoTx As TextBox
    Friend WithEvents BindingSource1 As BindingSource
    Friend WithEvents ZenmeRixDataSet1 As ZenmeRixDataSet
    Friend WithEvents OleDbDataAdapter2 As OleDb.OleDbDataAdapter
    Friend WithEvents OleDbDeleteCommand2 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand2 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As OleDb.OleDbCommand
    Friend WithEvents Botn_Bros1 As Button
    Friend WithEvents Og6 As ContextMenuStrip
    Friend WithEvents Amarlst As ToolStripMenuItem
    Friend WithEvents Amar As ToolStripMenuItem
    Friend WithEvents Shaqaq As ToolStripMenuItem
    Friend WithEvents Grf As ToolStripMenuItem
    Friend WithEvents Mahal As ToolStripMenuItem
    Friend WithEvents MrakezLst As ToolStripMenuItem
    Friend WithEvents Mrakez As ToolStripMenuItem
    Friend WithEvents MardLst As ToolStripMenuItem
    Friend WithEvents VillLst As ToolStripMenuItem
    Friend WithEvents EstrahaLst As ToolStripMenuItem
    Friend WithEvents MazraLst As ToolStripMenuItem
    Friend WithEvents AradyLst As ToolStripMenuItem
    Friend WithEvents WrshLst As ToolStripMenuItem
    Friend WithEvents MostodaLst As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents إلغاءالآمرToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripLabel2 As ToolStripLabel
    Friend WithEvents TSDViowRow As ToolStripDropDownButton
    Friend WithEvents TSMAll As ToolStripMenuItem
    Friend WithEvents TSM1000 As ToolStripMenuItem
    Friend WithEvents TSM500 As ToolStripMenuItem
End Class
