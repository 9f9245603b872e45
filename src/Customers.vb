' Declares, as a designer-generated partial form class, the data components of a Windows Forms
' form: a typed dataset, binding sources, OleDb data adapters and OleDb commands, plus private
' string fields and one public string field.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Customers
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Fields declared WithEvents let methods subscribe to these components' events through Handles
    ''' clauses, and Friend access opens them to code in the same assembly.
    ''' </summary>
    Friend WithEvents AqareDS As ZenmeRix.ZenmeRixDataSet
    Friend WithEvents FormBS As System.Windows.Forms.BindingSource
    Friend WithEvents FormTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents TabArab_Countris_ByCodeksBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Customers_Images_Cities_DataSet1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OleDbDataAdapter3 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Despite its name, this field and the other TableAdapter fields typed as OleDbCommand are
    ''' commands, not data adapters.
    ''' </summary>
    Friend WithEvents Tab_Loks_TableAdapter As System.Data.OleDb.OleDbCommand
    Friend WithEvents Customers_Images_Cities_TableAdapter As System.Data.OleDb.OleDbCommand
    Friend WithEvents Tab_Loka_Amlak_Units_TableAdapter As System.Data.OleDb.OleDbCommand
    Friend WithEvents Cities_ByCodeksTableAdapter As System.Data.OleDb.OleDbCommand
    Friend WithEvents Tab_Abo_Amel_KafelTableAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents TabArab_Countris_ByCodeksBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Tab_Abo_Amel_KafelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tab_Money_CompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Cities_ByCodeksTableAdapter1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Tab_Abo_Amel_Kafel_TableAdapter1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Tab_Money_Company_TableAdapter1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Tab_Loks_TableAdapter1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents BankTA As System.Data.OleDb.OleDbDataAdapter

    ''' <summary>
    ''' ReadOnly allows assignment only in this declaration or in a constructor.
    ''' </summary>
    Private ReadOnly Query As ClssQyery
    Private SqlQuery As String
    Private Val1 As String
    Private Val2 As String
    Private Val3 As String
    Private Val4 As String
    ''' <summary>
    ''' Unlike the private strings above, this field is Public, so code outside the form can read
    ''' and set it.
    ''' </summary>
    Public idamil As String
End Class
