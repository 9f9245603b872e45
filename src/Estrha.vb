' Designer-generated half of a Windows form that declares a typed dataset, three binding sources
' and three OleDb data adapters with their commands, plus a query helper and some string fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Estrha
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents AqareDS As ZenmeRix.ZenmeRixDataSet
    ''' <summary>
    ''' WithEvents lets handlers in any part of this partial class attach to these sources through
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents FormBS As System.Windows.Forms.BindingSource
    Friend WithEvents CountriesBS As System.Windows.Forms.BindingSource
    Friend WithEvents CitiesBS As System.Windows.Forms.BindingSource
    Friend WithEvents FormTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CountriesTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CitiesTA As System.Data.OleDb.OleDbDataAdapter

    ''' <summary>
    ''' ReadOnly, so the one ClssQyery instance made with the form can never be swapped for another.
    ''' </summary>
    Private ReadOnly Qry As New ClssQyery
    Dim StrText1 As String
    Dim StrText2 As String
    Dim MsgText1 As String
    Dim MsgText2 As String
    ''' <summary>
    ''' Public, unlike the other string fields, so code outside the form can read or set it.
    ''' </summary>
    Public idestra As String
End Class
