' Declares the state of a Windows form: a typed dataset, binding sources, three OleDb data
' adapters with their select, insert, update and delete commands, a query helper object, four
' string fields and a public id string.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports TextBox = System.Windows.Forms.TextBox
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Mostodat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stays Nothing until something assigns a container to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ZenmeRixDataSet As ZenmeRixDataSet
    Friend WithEvents MftyhBindingSource As BindingSource
    Friend WithEvents MasaryfAardyBindingSource As BindingSource
    Friend WithEvents MftyhGrMoasasBindingSource2 As BindingSource
    ''' <summary>
    ''' WithEvents lets methods with a Handles clause attach to this adapter's events.
    ''' </summary>
    Friend WithEvents OleDbDataAdapter_Moste As OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand6 As OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter_Mst_doc As OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand3 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand7 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As OleDb.OleDbCommand
    ''' <summary>
    ''' This single declaration gives all three commands the OleDbCommand type and WithEvents.
    ''' </summary>
    Friend WithEvents OleDbInsertCommand8, OleDbUpdateCommand, OleDbDeleteCommand3 As OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter_Mstgr As OleDb.OleDbDataAdapter

    ''' <summary>
    ''' ReadOnly fixes the reference once the form is constructed, though the object's own state can
    ''' still change.
    ''' </summary>
    Private ReadOnly QueryObj As New ClssQyery
    Private TextValue1 As String
    Private TextValue2 As String
    Private TextValue3 As String
    Private TextValue4 As String
    ''' <summary>
    ''' Public, so code outside the form can set it; it starts as Nothing.
    ''' </summary>
    Public idmost As String
End Class
