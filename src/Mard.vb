<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Mard
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents AqareDS As ZenmeRixDataSet
    Friend WithEvents FormBS As System.Windows.Forms.BindingSource
    Friend WithEvents CountriesBS As System.Windows.Forms.BindingSource
    Friend WithEvents CitiesBS As System.Windows.Forms.BindingSource
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Each OleDbDataAdapter here has its own select, insert, update and delete commands. Only the
    ''' adapter that filled a table can write that table's changes back when its Update method runs.
    ''' </summary>
    Friend WithEvents FormTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CountriesTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CitiesTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents MrakezBS As System.Windows.Forms.BindingSource
    Friend WithEvents MrakezTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents WasfBS As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' WasfDS has the same dataset type as AqareDS but is declared as its own field. Unless both
    ''' fields are set to one instance, rows filled through one are not seen through the other.
    ''' </summary>
    Friend WithEvents WasfDS As ZenmeRixDataSet
    Friend WithEvents WasfTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand

    ''' <summary>
    ''' Qry is ReadOnly, so it can be assigned only in its declaration or in a constructor of this
    ''' class; code elsewhere in the form can call into it but cannot replace it.
    ''' </summary>
    Private ReadOnly Qry As ClssQyery
    ''' <summary>
    ''' textValue1 to textValue5 are Private, so only this class, including its other partial files,
    ''' can set or read them.
    ''' </summary>
    Private textValue1 As String
    Private textValue2 As String
    Private textValue3 As String
    Private textValue4 As String
    Private textValue5 As String
    ''' <summary>
    ''' idmard is Public, so other forms can read or set it directly before or after this form is
    ''' shown. It holds the value as text, so any comparison with a numeric key compares strings
    ''' unless it is converted first.
    ''' </summary>
    Public idmard As String
End Class
