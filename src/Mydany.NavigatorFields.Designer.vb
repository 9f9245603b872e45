Partial Class Mydany
    Inherits System.Windows.Forms.Form

    Friend WithEvents AdrssTx As System.Windows.Forms.TextBox
    Friend WithEvents ByanTx As System.Windows.Forms.TextBox
    Friend WithEvents DeltBut As System.Windows.Forms.Button
    Friend WithEvents BNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents IDTx As System.Windows.Forms.Label
    Friend WithEvents MozfTx As System.Windows.Forms.TextBox
    Friend WithEvents Tnql As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Add_New As System.Windows.Forms.ToolStripLabel
    Friend WithEvents MovFrst As System.Windows.Forms.ToolStripButton
    Friend WithEvents Movprv As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MovNxt As System.Windows.Forms.ToolStripButton
    Friend WithEvents MovLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ID2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Byan As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents daylb As System.Windows.Forms.Label
    Friend WithEvents Bros3 As System.Windows.Forms.Button
    Friend WithEvents Bros1 As System.Windows.Forms.Button
    Friend WithEvents Bros2 As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Amarlst2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Amar2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Shaqaq2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Grf2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mahal2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MrakezLst2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mrakez2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MardLst2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VillLst2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EstrahaLst2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MazraLst2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AradyLst2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WrshLst2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MostodaLst2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PnlHom As System.Windows.Forms.Panel
    Friend WithEvents PnlSrch As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
