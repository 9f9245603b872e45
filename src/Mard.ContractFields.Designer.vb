Partial Class Mard
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label8 As Label
    Friend WithEvents BLoction As Button
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents MasadCB As CheckBox
    Friend WithEvents LoctionTx As TextBox
    Friend WithEvents AdresATx As TextBox
    Friend WithEvents CityCb As ComboBox
    Friend WithEvents AqarGhrdTX As TextBox
    Friend WithEvents CountryCb As ComboBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents AkdNoTx As LinkLabel
    Friend WithEvents AqdEgar As Button
    Friend WithEvents RaqmTx As Label
    Friend WithEvents MoagrahCB As CheckBox
    Friend WithEvents BindingSource As BindingSource
    Friend WithEvents OleDbDataAdapter1 As OleDb.OleDbDataAdapter
    Friend WithEvents OleDbDeleteCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand1 As OleDb.OleDbCommand
    Friend WithEvents ToolStripLabel2 As ToolStripLabel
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
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents BReport As ToolStripDropDownButton
    Friend WithEvents RB_Mstagry As ToolStripMenuItem
    Friend WithEvents RB_Mosafat As ToolStripMenuItem
End Class
