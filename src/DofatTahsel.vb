' A data-entry user control whose designer part declares its OleDb commands, adapter, binding
' sources and typed dataset, alongside query-helper objects, string fields for holding SQL text,
' and edit-state fields. The constructor builds the designer components, and Dispose releases them
' before the base control.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DofatTahsel
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SndDGVBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DatabaseDataSet As ZenmeRixDataSet
    Friend WithEvents aqarOleDbSelectCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents aqarOleDbInsertCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents aqarOleDbUpdateCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents aqarOleDbDeleteCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents aqarOleDbDataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents AmelNamADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DofatTbl6BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TableDofatBindingSource As System.Windows.Forms.BindingSource

    ''' <summary>
    ''' ReadOnly fixes only these references, so each ClssQyery object can still change its own
    ''' state.
    ''' </summary>
    Private ReadOnly AQarSQLJml As New ClssQyery
    Private ReadOnly AQarSQLQry As New ClssQyery

    Private ReadOnly AmelNamSQLQry As New ClssQyery
    ''' <summary>
    ''' Ameln and Baqe start as empty strings, while the other SQL_TEMP fields stay Nothing until
    ''' assigned.
    ''' </summary>
    Dim SQL_TEMP_Ameln As String = ""
    Dim SQL_TEMP_Mlknn As String
    Dim SQL_TEMP_Dofat As String
    Dim SQL_TEMP_Monh As String
    Dim SQL_TEMP_Baqe As String = ""

    Dim EditMode As String = ""
    Dim DofatNoTemp As String = ""
    ''' <summary>
    ''' AmelEnt starts at 1, unlike the empty string fields above.
    ''' </summary>
    Dim AmelEnt As Integer = 1

    'برمجة طباعة الفواتير
    Private ReadOnly Prnt As Boolean = True
    Dim Msgs As String

    ''' <summary>
    ''' InitializeComponent must run first so the designer-declared fields are created before any
    ''' other code touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally ensures the base control is disposed even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
