Imports System.ComponentModel
Imports System.Data.OleDb
Imports TextBox = System.Windows.Forms.TextBox
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Mostodat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This file carries the designer attribute, so the Windows Forms designer can rewrite it and
    ''' lose hand edits.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents AqareDS As ZenmeRixDataSet
    Friend WithEvents FormBS As BindingSource
    Friend WithEvents CountriesBS As BindingSource
    Friend WithEvents CitiesBS As BindingSource
    Friend WithEvents FormTA As OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand4 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As OleDb.OleDbCommand
    Friend WithEvents CountriesTA As OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand5 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As OleDb.OleDbCommand
    Friend WithEvents CitiesTA As OleDb.OleDbDataAdapter

    ''' <summary>
    ''' ReadOnly means this can be assigned only in a constructor, and there is no initializer here.
    ''' If no constructor sets it, it stays Nothing.
    ''' </summary>
    Private ReadOnly QueryObj As ClssQyery
    ''' <summary>
    ''' These four strings start as Nothing, not as empty text, until something assigns them.
    ''' </summary>
    Private TextValue1 As String
    Private TextValue2 As String
    Private TextValue3 As String
    Private TextValue4 As String
    ''' <summary>
    ''' This is a public mutable field, so any other code holding the form can overwrite it. It
    ''' starts as Nothing until something assigns it.
    ''' </summary>
    Public idmost As String
End Class
