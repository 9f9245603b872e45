<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MnThsel
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GetKashfHsabEntryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZenmeRixDataSet1 As Global.ZenmeRix.ZenmeRixDataSet
    Friend WithEvents GetSQLTbetTableAdapter As System.Data.OleDb.OleDbCommand
    Friend WithEvents GetAqarDyehTableAdapter As System.Data.OleDb.OleDbCommand
    Friend WithEvents LastNumTableAdapter As System.Data.OleDb.OleDbCommand
    Friend WithEvents LastNo2TableAdapter2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents KaymaKashfhsabBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OleDbCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents GetShahrTableAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents GetAqarTypeTableAdapter As System.Data.OleDb.OleDbCommand
    Friend WithEvents GetAqarTypeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GetMalekTableAdapter As System.Data.OleDb.OleDbCommand
    Friend WithEvents GetDalelFromSrfTableAdapter As System.Data.OleDb.OleDbCommand
    Friend WithEvents LastNo2TableAdapter As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents GetInMalCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents ZenmeRixDS As ZenmeRixDataSet
    Friend WithEvents GetUpdateSumMylakBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BCMStrip As ContextMenuStrip
    Friend WithEvents BStatMentAmel As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents MAWCStrip As ContextMenuStrip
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

    Private ReadOnly Tanfezat As New ClssQyery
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
