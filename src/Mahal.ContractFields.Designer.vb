Partial Class Mahal
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents AmarNamTx As Label
    Friend WithEvents AmarNoTx As Label
    Friend WithEvents MalkNamATx As Label
    Friend WithEvents MalkNoTx As Label
    Friend WithEvents MalkBros As Button
    Friend WithEvents MalkNew As Button
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents AkdNoTx As LinkLabel
    Friend WithEvents AqdEgar As Button
    Friend WithEvents RaqmTx As Label
    Friend WithEvents MoagrahCB As CheckBox
    Friend WithEvents ZenmeRixDataSet1 As ZenmeRixDataSet
    Friend WithEvents OleDbDataAdapter1 As Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand1 As Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand2 As Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand3 As Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand4 As Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand5 As Data.OleDb.OleDbCommand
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
