Partial Class SandK
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SheqPanl As System.Windows.Forms.Panel
    Friend WithEvents SheqNoLb As System.Windows.Forms.Label
    Friend WithEvents Sheq_DatLb As System.Windows.Forms.Label
    Friend WithEvents BankLb As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents OleFetchRec As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleInsertCard As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleAddDeleteList As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleInsert As System.Data.OleDb.OleDbCommand
    Friend WithEvents Da As System.Data.OleDb.OleDbDataAdapter
    Private WithEvents BankNew As System.Windows.Forms.Button
    Private WithEvents BankTx As System.Windows.Forms.ComboBox
    Friend WithEvents PayWayCB As System.Windows.Forms.ComboBox
    Friend WithEvents BindingSource4 As System.Windows.Forms.BindingSource
    Friend WithEvents DA2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleFetch3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleInsertBank As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleSelectIRowCount As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleCheq As System.Data.OleDb.OleDbCommand
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ViowRowLbl As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents VatTaxTx As System.Windows.Forms.TextBox
    Friend WithEvents MountTx As System.Windows.Forms.TextBox
    Friend WithEvents TaxLb As System.Windows.Forms.Label
    Friend WithEvents EgarNoTaxTx As System.Windows.Forms.TextBox
    Friend WithEvents LtacListBox As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Amarlst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MrakezLst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VillLst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EstrahaLst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MazraLst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Amar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Shaqaq As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Grf As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mahal As System.Windows.Forms.ToolStripMenuItem
End Class
