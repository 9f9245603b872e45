Partial Class SandK
    Inherits System.Windows.Forms.Form

    Friend WithEvents Mrakez As ToolStripMenuItem
    Friend WithEvents MardLst As ToolStripMenuItem
    Friend WithEvents AradyLst As ToolStripMenuItem
    Friend WithEvents WrshLst As ToolStripMenuItem
    Friend WithEvents MostodaLst As ToolStripMenuItem
    Friend WithEvents إلغاءالآمرToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Botn_Bros1 As Button
    Friend WithEvents Botn_Bros5 As Button
    Friend WithEvents SandContextMenu As ContextMenuStrip
    Friend WithEvents Amarlst2 As ToolStripMenuItem
    Friend WithEvents Amar2 As ToolStripMenuItem
    Friend WithEvents Shaqaq2 As ToolStripMenuItem
    Friend WithEvents Grf2 As ToolStripMenuItem
    Friend WithEvents Mahal2 As ToolStripMenuItem
    Friend WithEvents MrakezLst2 As ToolStripMenuItem
    Friend WithEvents Mrakez2 As ToolStripMenuItem
    Friend WithEvents MardLst2 As ToolStripMenuItem
    Friend WithEvents VillLst2 As ToolStripMenuItem
    Friend WithEvents EstrahaLst2 As ToolStripMenuItem
    Friend WithEvents MazraLst2 As ToolStripMenuItem
    Friend WithEvents AradyLst2 As ToolStripMenuItem
    Friend WithEvents WrshLst2 As ToolStripMenuItem
    Friend WithEvents MostodaLst2 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem15 As ToolStripMenuItem
    Private WithEvents AmelNew As Button
    Friend WithEvents SandIDTx As Label
    Friend WithEvents MontD As Label
    Friend WithEvents AmelIDTx As Label
    Friend WithEvents AqarIDTx As Label
    Friend WithEvents DofatIDTx As Label
    Friend WithEvents TypTx As Label
    Friend WithEvents MalkIDTx As Label
    Friend WithEvents Bbill As ToolStripButton
    Friend WithEvents SandkBindingSource As BindingSource
    Friend WithEvents DofatIDMultiTx As Label
    Friend WithEvents AqarIdMultiTx As Label
    Friend WithEvents TSDViowRow As ToolStripDropDownButton
    Friend WithEvents TSMAll As ToolStripMenuItem
End Class
