<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Mahal
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents AqareDS As ZenmeRixDataSet
    ''' <summary>
    ''' Call EndEdit on this binding source before updating through the adapter, or the edit still
    ''' open in the bound controls is not written to the DataTable.
    ''' </summary>
    Friend WithEvents FormBS As BindingSource
    Friend WithEvents CountriesBS As BindingSource
    Friend WithEvents CitiesBS As BindingSource
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' OleDb parameters are matched by position, not name, so each adapter command must list its
    ''' parameters in the same order as the ? placeholders in its SQL.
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
    Friend WithEvents AmaerBS As BindingSource
    Friend WithEvents AmaerTA As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' This is a separate field from AqareDS. Unless both refer to the same instance, rows loaded
    ''' into one are not visible through bindings on the other.
    ''' </summary>
    Friend WithEvents WasfDS As ZenmeRixDataSet
    Friend WithEvents WasfTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents WasfBS As BindingSource

    ''' <summary>
    ''' Because it is ReadOnly, it can only be set in its declaration or in a constructor of this
    ''' class.
    ''' </summary>
    Private ReadOnly Q As ClssQyery  'class
    Dim l_qr As String  'ivaribal to load data in fill qyery
    Dim idatgrid As String
    Dim Eddt As String
    Dim simyar As String    'add one simyar
    ''' <summary>
    ''' This is held as a String, so any numeric use needs a conversion. An empty or non-numeric
    ''' value makes CInt or CDbl throw InvalidCastException.
    ''' </summary>
    Dim count As String

    ''' <summary>
    ''' This is Public so other forms can read or set it. The Dim fields above are private to this
    ''' class.
    ''' </summary>
    Public idmhl As String

End Class
