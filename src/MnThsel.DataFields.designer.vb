Partial Class MnThsel
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents OleDbInsertCommand24 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand24 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand24 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter24 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents BindingSource91 As System.Windows.Forms.BindingSource
    Friend WithEvents OleDbInsertCommand25 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand25 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand25 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommandView25 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter25 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents BindingSource92 As System.Windows.Forms.BindingSource
    Friend WithEvents OleDbInsertCommand26 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand26 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand26 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommandView26 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter26 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Panel8 As Panel
    Friend WithEvents CBMalkIDK As ComboBox
    Friend WithEvents Button1 As Button
    Friend WithEvents BindingSource87 As BindingSource
    Friend WithEvents Label10 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents AqarTypCb As ComboBox
    Friend WithEvents Button2 As Button
    Friend WithEvents TypTx As TextBox
    Friend WithEvents GetTimer As Timer
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Ch_Box As CheckBox
    Friend WithEvents TableLayoutPanel5 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel7 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel8 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel9 As TableLayoutPanel
    Friend WithEvents MonthiaCb As CheckBox
    Friend WithEvents TableLayoutPanel10 As TableLayoutPanel
    Friend WithEvents MalkIDTx As TextBox
    Friend WithEvents ContextMenuStrip3 As ContextMenuStrip
    Friend WithEvents BStatMentMalk As ToolStripMenuItem
    Friend WithEvents itemCancl As ToolStripMenuItem
    Friend WithEvents BStatMent As ToolStripMenuItem
End Class
