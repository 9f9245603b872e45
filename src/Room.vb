' A Windows Forms window holding OLE DB data-access components: two ZenmeRixDataSet instances,
' BindingSource fields, OleDbDataAdapter fields and loose OleDbCommand fields, plus two menu
' items. Because the class is Partial, other Room declarations in the project can use these Friend
' fields directly.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Room
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents AqarElecDataSet As ZenmeRixDataSet
    Friend WithEvents MalkBindSor As System.Windows.Forms.BindingSource
    Friend WithEvents UoitBindSor As System.Windows.Forms.BindingSource
    Friend WithEvents ImgBindSor As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' WithEvents lets adapter events be handled through Handles clauses, and assigning a new
    ''' adapter to this field moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents FormTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter4 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents AqarBindSor As System.Windows.Forms.BindingSource
    Friend WithEvents OleDbDataAdapter5 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Both datasets share the ZenmeRixDataSet type, so the same table names exist in each.
    ''' Binding a control to the wrong one still compiles but shows different rows.
    ''' </summary>
    Friend WithEvents AqarElecDataSet1 As ZenmeRixDataSet
    Friend WithEvents WasfTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents MalkNamBindSor As System.Windows.Forms.BindingSource
    Friend WithEvents OleDbCommand9 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' All eight names in this one declaration share the OleDbCommand type and the WithEvents
    ''' modifier.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand1, OleDbSelectCommand3, OleDbInsertCommand3, OleDbUpdateCommand1, OleDbUpdateCommand3, OleDbDeleteCommand1, OleDbDeleteCommand5, OleDbDeleteCommand24 As System.Data.OleDb.OleDbCommand
    Friend WithEvents RB_Mstagry As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RB_Mosafat As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' ReadOnly means this one helper is created with the form and cannot be replaced, so every use
    ''' within the form shares it.
    ''' </summary>
    Private ReadOnly queryHelper As New ClssQyery
    ''' <summary>
    ''' These five strings start as Nothing rather than an empty string until something assigns
    ''' them.
    ''' </summary>
    Private strValue1 As String
    Private strValue2 As String
    Private strValue3 As String
    Private strValue4 As String
    Private strValue5 As String

End Class
