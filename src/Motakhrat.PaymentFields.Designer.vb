Partial Class Motakhrat
    Inherits System.Windows.Forms.Form


    Friend WithEvents NaqdyPanl As Panel
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents BindingSource1 As BindingSource
    Friend WithEvents OleDbDataAdapter1 As OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSaveSocks As OleDb.OleDbCommand
    Friend WithEvents SaveBarcode As OleDb.OleDbCommand
    Friend WithEvents SaveQMahudh As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdate_A3da2 As OleDb.OleDbCommand
    Friend WithEvents SheqPanl As Panel
    Private WithEvents BankNew As Button
    Friend WithEvents SheqDatTx As TextBox
    Friend WithEvents Sheq_DatLb As Label
    Friend WithEvents BankLb As Label
    Friend WithEvents SheqNoLb As Label
    Friend WithEvents SheqDatDP As DateTimePicker
    Friend WithEvents SheqNoTx As TextBox
    Private WithEvents BankTx As ComboBox
    Friend WithEvents PayWayCB As ComboBox
    Friend WithEvents IDTx As Label
    Friend WithEvents AmelIDTx As Label
    Friend WithEvents MalkIDTx As Label
    Friend WithEvents AqarIDTx As Label
    Friend WithEvents TypTx As Label
    Friend WithEvents BrosAmel As Button
    Friend WithEvents AqarTypeMenu As ContextMenuStrip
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
End Class
