Partial Class Akod
    Inherits System.Windows.Forms.Form

    Friend WithEvents LstM As ToolStripMenuItem
    Friend WithEvents Lst6M As ToolStripMenuItem
    Friend WithEvents LstY As ToolStripMenuItem
    Friend WithEvents Lst2Y As ToolStripMenuItem
    Friend WithEvents Lst3Y As ToolStripMenuItem
    Friend WithEvents Lst4Y As ToolStripMenuItem
    Friend WithEvents Lst5Y As ToolStripMenuItem
    Friend WithEvents LstCustom As ToolStripMenuItem
    Friend WithEvents shr1 As ContextMenuStrip
    Friend WithEvents DY1 As ToolStripMenuItem
    Friend WithEvents DY2 As ToolStripMenuItem
    Friend WithEvents DY3 As ToolStripMenuItem
    Friend WithEvents WEK1 As ToolStripMenuItem
    Friend WithEvents WEK2 As ToolStripMenuItem
    Friend WithEvents WEK3 As ToolStripMenuItem
    Friend WithEvents TolS As ToolStripSeparator
    Friend WithEvents Cancel As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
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
    Friend WithEvents ToolStripMenuItem16 As ToolStripMenuItem
    Friend WithEvents MO1 As ToolStripMenuItem
    Friend WithEvents MO2 As ToolStripMenuItem
End Class
