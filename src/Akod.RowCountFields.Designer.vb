Partial Class Akod
    Inherits System.Windows.Forms.Form

    Friend WithEvents MO3 As ToolStripMenuItem
    Friend WithEvents MO4 As ToolStripMenuItem
    Friend WithEvents MO6 As ToolStripMenuItem
    Friend WithEvents YER1 As ToolStripMenuItem
    Friend WithEvents MonteL As Label
    Friend WithEvents EgarNoTaxL As Label
    Friend WithEvents MrafqeenTx As Label
    Friend WithEvents AmelIDTx As Label
    Friend WithEvents MalkIDTx As Label
    Friend WithEvents DofatIDTx As Label
    Friend WithEvents MrafqeenAddTx As Label
    Friend WithEvents MrafqeenTypTx As Label
    Friend WithEvents TypTx As Label
    Friend WithEvents MultiTx As Label
    Friend WithEvents AqarIDTx As Label
    Friend WithEvents AqarIdMultiTx As Label
    Friend WithEvents AqarNoTx As TextBox
    Friend WithEvents AqarNamATx As TextBox
    Friend WithEvents TSDViowRow As ToolStripDropDownButton
    Friend WithEvents TSMAll As ToolStripMenuItem
    Friend WithEvents TSM1000 As ToolStripMenuItem
    Friend WithEvents TSM500 As ToolStripMenuItem
    Friend WithEvents TSM100 As ToolStripMenuItem
    Friend WithEvents TSM50 As ToolStripMenuItem
    Friend WithEvents TSM25 As ToolStripMenuItem
    Friend WithEvents TSM10 As ToolStripMenuItem
    Friend WithEvents TSM5 As ToolStripMenuItem
    Friend WithEvents TSM1 As ToolStripMenuItem
    Friend WithEvents ViowRowLbl As ToolStripLabel
    Friend WithEvents BPrnt As ToolStripDropDownButton
    Friend WithEvents TsM_0 As ToolStripMenuItem
    Friend WithEvents TsM_1 As ToolStripMenuItem
    Friend WithEvents TsM_3 As ToolStripMenuItem
    Friend WithEvents Butadd As Button
    Friend WithEvents TM6m As ToolStripMenuItem
    Friend WithEvents TM1y As ToolStripMenuItem
    Friend WithEvents TStripS As ToolStripSeparator
    Friend WithEvents TM2y As ToolStripMenuItem
    Friend WithEvents TM3y As ToolStripMenuItem
End Class
