<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MnThsel
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FormBS As System.Windows.Forms.BindingSource
    Friend WithEvents FormDS As Global.ZenmeRix.ZenmeRixDataSet
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents FormTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents MalkBS As System.Windows.Forms.BindingSource
    Friend WithEvents OleDbCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents MalkTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents AqarBS As System.Windows.Forms.BindingSource
    Friend WithEvents OleDbCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents AqarTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ZenmeRixDS As ZenmeRixDataSet
    Friend WithEvents CustBS As System.Windows.Forms.BindingSource
    Friend WithEvents CMmore As ContextMenuStrip
    Friend WithEvents BStatMentAmel As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents CMprnt As ContextMenuStrip
    Friend WithEvents BStatMentBalnc As ToolStripMenuItem
    Friend WithEvents BStatMentDiatls As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents AqarIdMultiLb As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents Panel7 As Panel
    Friend WithEvents MlkNoTx As TextBox
    Friend WithEvents AqrNoTx As TextBox
    Friend WithEvents AqrTypTx As TextBox

    Private ReadOnly QueryObj As ClssQyery
    Private Str1 As String
    Private Str2 As String
    Private IntVal As Integer
    Private Str3 As String
    Private Str4 As String
    Private Str5 As String
    Private Str6 As String
    Private Str7 As String
    Private Str8 As String
    Private Str9 As String
    Private Str10 As String
    Private Str11 As String
    Private Str12 As String
    Private Str13 As String
    Private Str14 As String
    Private Str15 As String
    Private Str16 As String
End Class
