' Declares the designer-managed parts of a Windows Forms form: two typed datasets, several binding
' sources, and OleDb data adapters with separate select, insert, update and delete commands. It
' also holds one query helper instance and string fields for the form's own state.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Mahal
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents AqarElecDataSet As ZenmeRixDataSet
    Friend WithEvents FormBS As BindingSource
    Friend WithEvents CountryTableBindingSource As BindingSource
    Friend WithEvents CitiesTableBindingSource As BindingSource
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter11 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter7 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter13 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents AqarBindingSource As BindingSource
    Friend WithEvents OleDbDataAdapter14 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' A second instance of the same dataset type, so its tables are separate from those in
    ''' AqarElecDataSet.
    ''' </summary>
    Friend WithEvents AqarElecDataSet1 As ZenmeRixDataSet
    Friend WithEvents OleDbDataAdapter15 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' All twenty commands in this one statement get the same WithEvents OleDbCommand declaration.
    ''' </summary>
    Friend WithEvents DeleteCommand10, InsertCommand10, SelectCommand9, UpdateCommand10, InsertCommand8, SelectCommand3, DeleteCommand8, UpdateCommand8, DeleteCommand29, InsertCommand18, SelectCommand21, UpdateCommand12, InsertCommand17, SelectCommand36, UpdateCommand38, DeleteCommand30, InsertCommand27, SelectCommand24, UpdateCommand17, DeleteCommand37 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents NshatMahalBindingSource As BindingSource

    ''' <summary>
    ''' Because it is ReadOnly, the reference is set once when the form is constructed and cannot be
    ''' replaced later.
    ''' </summary>
    Private ReadOnly Q As New ClssQyery  'class
    ''' <summary>
    ''' Fields declared with Dim at class level are Private, and each of these strings is Nothing
    ''' until it is assigned.
    ''' </summary>
    Dim l_qr As String  'ivaribal to load data in fill qyery
    Dim idatgrid As String
    Dim Eddt As String
    Dim simyar As String    'add one simyar
    ''' <summary>
    ''' Declared as String rather than a number, so any arithmetic on it needs a conversion first.
    ''' </summary>
    Dim count As String

    ''' <summary>
    ''' This is the only Public field here, so code outside the form can read or assign it.
    ''' </summary>
    Public idmhl As String

End Class
