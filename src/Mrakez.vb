' Declares the form's data-access and interface members: a typed dataset exposed through binding
' sources, OleDb data adapters with their select, insert, update and delete commands, and the
' controls and tool-strip items the form shows. The fields are declared WithEvents so handlers
' elsewhere in the partial class can attach through Handles clauses, and the designer-generated
' attribute marks the class for the Windows Forms designer.
Imports System.ComponentModel
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Mrakez
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents AqarElecDataSet As ZenmeRixDataSet
    Friend WithEvents MrakezBindingSource As BindingSource
    Friend WithEvents OleDbSelectCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As OleDb.OleDbCommand
    Friend WithEvents FormTA As OleDb.OleDbDataAdapter
    Friend WithEvents Mrakez_CountryBindingSource As BindingSource
    Friend WithEvents Mrakez_CityBindingSource As BindingSource
    Friend WithEvents OleDbDataAdapter2 As OleDb.OleDbDataAdapter
    Friend WithEvents OleDbInsertCommand3 As OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand3 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter3 As OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand2 As OleDb.OleDbCommand
    ''' <summary>
    ''' Both names on this line are typed OleDbCommand, because in VB.NET the As clause applies to
    ''' every variable in the list.
    ''' </summary>
    Friend WithEvents OleDbInsertCommand2, OleDbUpdateCommand2 As OleDb.OleDbCommand
    Friend WithEvents AkdNoTx As LinkLabel
    Friend WithEvents AqdEgar As Button
    Friend WithEvents RaqmTx As Label
    Friend WithEvents MoagrahCB As CheckBox
    Friend WithEvents ToolStripLabel2 As ToolStripLabel
    Friend WithEvents TSDViowRow As ToolStripDropDownButton
    Friend WithEvents TSMAll As ToolStripMenuItem
    Friend WithEvents TSM1000 As ToolStripMenuItem
    Friend WithEvents TSM500 As ToolStripMenuItem
    Friend WithEvents TSM100 As ToolStripMenuItem
    Friend WithEvents TSM50 As ToolStripMenuItem
    Friend WithEvents TSM25 As ToolStripMenuItem
    Friend WithEvents TSM10 As ToolStripMenuItem
    Friend WithEvents TSM5 As ToolStripMenuItem
    Friend WithEvents TSM1 As ToolStripMenuItem
    Friend WithEvents ViowRowLbl As ToolStripLabel
    Friend WithEvents ToolStripSeparator10 As ToolStripSeparator
    Friend WithEvents BReport As ToolStripDropDownButton
    Friend WithEvents RB_Mstagry As ToolStripMenuItem
    Friend WithEvents RB_Mosafat As ToolStripMenuItem

    ''' <summary>
    ''' ReadOnly fixes this reference once the form is constructed, and each form instance creates
    ''' its own query object.
    ''' </summary>
    Private ReadOnly Qry As New ClssQyery
    ''' <summary>
    ''' A class-level Dim makes these private fields, all four typed String, and each starts as
    ''' Nothing.
    ''' </summary>
    Dim Str1, Str2, Str3, Str4 As String
    ''' <summary>
    ''' Public, so code outside the form can set it, and it stays Nothing until something assigns
    ''' it.
    ''' </summary>
    Public idmrkz As String
End Class
