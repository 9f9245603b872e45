' Declares the components of a Windows form that works with an OLE DB data source through two
' fields of the typed dataset ZenmeRixDataSet, several binding sources, and data adapters
' alongside OleDbCommand fields named for select, insert, update and delete. It also declares
' toolstrip items for a report drop-down and the form's own state: a query helper object and
' string fields for queries. Every control field is Friend WithEvents, so the form's other partial
' code can reach it and handle its events with Handles clauses. Nothing here creates these fields
' except the query helper, so each of the others stays Nothing until assigned.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Shaqaqe
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' AqareDS and WasfDS share one dataset type; if they hold separate instances, rows filled into
    ''' one are not seen through the other.
    ''' </summary>
    Friend WithEvents AqareDS As ZenmeRixDataSet
    Friend WithEvents TasgelAqarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CountryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CityBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter2 As System.Data.OleDb.OleDbDataAdapter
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
    Friend WithEvents MalkBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OleDbDataAdapter5 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Declares eight command fields in one statement, and WithEvents applies to each of them.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand1, OleDbSelectCommand3, OleDbInsertCommand1, OleDbInsertCommand3, OleDbUpdateCommand1, OleDbUpdateCommand3, OleDbDeleteCommand1, OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TasgelAqarBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents WasfTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents WasfDS As ZenmeRixDataSet
    Friend WithEvents TSM1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViowRowLbl As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BReport As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents RB_Mstagry As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RB_Mosafat As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' ReadOnly with an initializer, so one ClssQyery instance is created with the form and can
    ''' never be replaced afterwards.
    ''' </summary>
    Private ReadOnly ObjQyery As New ClssQyery

    ''' <summary>
    ''' Dim at class level makes this Private, and it stays Nothing until assigned.
    ''' </summary>
    Dim AqarID As String

    ''' <summary>
    ''' These four query strings are private form state, each Nothing until some code assigns it.
    ''' </summary>
    Dim FootQuery As String
    Dim Mosafatquery As String
    Dim Amaknquery As String
    Dim Gherefquery As String

End Class
