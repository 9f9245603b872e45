Partial Class Customers
    Inherits System.Windows.Forms.Form

    Friend WithEvents FRec As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents PayWayCB As System.Windows.Forms.ComboBox
    Friend WithEvents BankNamCB As System.Windows.Forms.ComboBox
    Friend WithEvents BankAccNoTx As System.Windows.Forms.TextBox
    Friend WithEvents OleDbCommand4 As System.Data.OleDb.OleDbCommand
    Private WithEvents BankNew As System.Windows.Forms.Button
    Friend WithEvents ImpMalk As System.Windows.Forms.Button
    Friend WithEvents Mrafqeen As System.Windows.Forms.TabPage
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BImag As System.Windows.Forms.ToolStripButton
    Friend WithEvents NotsTx As System.Windows.Forms.TextBox
    Friend WithEvents AmelTypTx As System.Windows.Forms.ComboBox
    Friend WithEvents IDTypTx As System.Windows.Forms.ComboBox
    Friend WithEvents IDCopy As System.Windows.Forms.NumericUpDown
    Friend WithEvents MasdrhaTx As System.Windows.Forms.TextBox
    Friend WithEvents KafilMasdrTx As System.Windows.Forms.TextBox
    Friend WithEvents ButDiale5 As System.Windows.Forms.Button
    Friend WithEvents Teltx1 As System.Windows.Forms.TextBox
    Friend WithEvents Teltx0 As System.Windows.Forms.TextBox
    Friend WithEvents ComisionTx As System.Windows.Forms.TextBox
    Friend WithEvents IqamaNoLabel As System.Windows.Forms.Label
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TSDViowRow As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents TSMAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM1000 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM500 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViowRowLbl As System.Windows.Forms.ToolStripLabel
End Class
