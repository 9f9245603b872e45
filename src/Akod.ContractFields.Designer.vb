Partial Class Akod
    Inherits System.Windows.Forms.Form

    Friend WithEvents BFltr As ToolStripButton
    Friend WithEvents Mrakez As ToolStripMenuItem
    Friend WithEvents MardLst As ToolStripMenuItem
    Friend WithEvents GBprnt As GroupBox
    Friend WithEvents EndEgar As DateTimePicker
    Friend WithEvents StartEgar As DateTimePicker
    Friend WithEvents BMrafqeen As ToolStripDropDownButton
    Friend WithEvents MrafqAdd As ToolStripMenuItem
    Friend WithEvents MrafqSelct As ToolStripMenuItem
    Friend WithEvents MrafqViw As ToolStripMenuItem
    Friend WithEvents BExt As ToolStripButton
    Friend WithEvents ButAkdEnd As ToolStripButton
    Friend WithEvents PyWyTx As TextBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents MonteTx As TextBox
    Friend WithEvents VatTaxL As Label
    Friend WithEvents EgarNoTaxTx As TextBox
    Friend WithEvents VatTaxTx As TextBox
    Friend WithEvents MalkNamATx As Label
    Friend WithEvents MalkNoTx As Label
    Friend WithEvents AqarBros As Button
    Friend WithEvents Start_egarTx As TextBox
    Friend WithEvents End_egarTx As TextBox
    Friend WithEvents Start_egarDP As DateTimePicker
    Friend WithEvents End_egarDP As DateTimePicker
    Friend WithEvents AmelNamATx As Label
    Friend WithEvents AmelNoTx As Label
    Friend WithEvents AmelBros As Button
    Friend WithEvents AmelNew As Button
    Friend WithEvents GBdata As GroupBox
    Friend WithEvents PirodRqmTx As NumericUpDown
    Friend WithEvents PirodTypCB As ComboBox
    Friend WithEvents BPirod As Button
    Friend WithEvents NotsTx As TextBox
    Friend WithEvents BNew As ToolStripButton
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents BSav As ToolStripButton
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents AkdNoLst As ToolStripMenuItem
    Friend WithEvents BEdtShrot As ToolStripButton
    Friend WithEvents BReNew As ToolStripDropDownButton
End Class
