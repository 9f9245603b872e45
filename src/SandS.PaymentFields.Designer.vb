Partial Class SandS
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents VillSelectCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents VillInsertCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents VillUpdateCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents VillDeleteCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents AmelNew As System.Windows.Forms.Button
    Friend WithEvents SheqPanl As Panel
    Private WithEvents BankNew As Button
    Friend WithEvents SheqDatTx As TextBox
    Friend WithEvents Sheq_DatLb As Label
    Friend WithEvents BankLb As Label
    Friend WithEvents SheqNoLb As Label
    Friend WithEvents SheqDatDP As DateTimePicker
    Friend WithEvents SheqNoTx As TextBox
    Private WithEvents BankTx As ComboBox
    Friend WithEvents EmpBindSrs As BindingSource
    Friend WithEvents EmpPayDA As OleDb.OleDbDataAdapter
    Friend WithEvents EmpPayDelAll As OleDb.OleDbCommand
    Friend WithEvents EmpPayIns As OleDb.OleDbCommand
    Friend WithEvents EmpPaySel As OleDb.OleDbCommand
    Friend WithEvents EmpPayUpd As OleDb.OleDbCommand
    Friend WithEvents PayWayCB As ComboBox
    Friend WithEvents ComisionTx As TextBox
    Friend WithEvents AmelIDTx As TextBox
    Friend WithEvents MalkBros As Button
    Friend WithEvents Botn_Bros1 As Button
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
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
End Class
