' Declares the designer-managed half of a form that reads and writes data through OleDb: a typed
' ZenmeRixDataSet, several BindingSources, and plain OleDbDataAdapters, each of which can run
' select, insert, update and delete OleDbCommands. All designer components are held WithEvents, so
' methods elsewhere in the class can attach to their events with Handles clauses. The last few
' fields hold the form's own state: a query helper and string values.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Mard
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents AqarElecDataSet As ZenmeRixDataSet
    Friend WithEvents AqarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EmlakTypesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MwakaleinBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Despite the TableAdapter name, this is a plain OleDbDataAdapter: it fills and updates tables
    ''' only through the command objects assigned to it.
    ''' </summary>
    Friend WithEvents NqlATableAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents EmlakTypesTableAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents MwakaleinTableAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents GnwanalatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QqlasTableAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents RomAddTable1BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The name suggests a binding source, but the type is a second ZenmeRixDataSet instance,
    ''' separate from AqarElecDataSet.
    ''' </summary>
    Friend WithEvents RomAddTable1BindingSource1 As ZenmeRixDataSet
    Friend WithEvents WasfTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' One As clause applies to both names, so each is an OleDbCommand.
    ''' </summary>
    Friend WithEvents QqlasBindingSource, ArabyDataTableAdapter As System.Data.OleDb.OleDbCommand

    ''' <summary>
    ''' ReadOnly with New: one instance is created with the form and is never replaced.
    ''' </summary>
    Private ReadOnly Qry As New ClssQyery
    ''' <summary>
    ''' These five strings start as Nothing until assigned.
    ''' </summary>
    Private textValue1 As String
    Private textValue2 As String
    Private textValue3 As String
    Private textValue4 As String
    Private textValue5 As String
    ''' <summary>
    ''' Public, so other code can set it, and it is Nothing until then.
    ''' </summary>
    Public idmard As String
End Class
