' Declares a Windows Form's controls, an OleDb data adapter with select, insert, update and delete
' commands, a binding source and a dataset, along with private state fields. Disposal releases the
' component container before the base form.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UsersPro
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents FormBS As System.Windows.Forms.BindingSource
    Friend WithEvents AqareDS As ZenmeRixDataSet
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents FormTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents UserIDTx As System.Windows.Forms.TextBox
    Friend WithEvents Import_P As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents EmilTx As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox

    ''' <summary>
    ''' Qry is created once with the form and, being ReadOnly, cannot be replaced afterwards.
    ''' </summary>
    Private ReadOnly Qry As New ClssQyery
    Dim RowPos As Integer = 0
    Dim KeyValue As String = ""
    Private StrA As String
    Private StrB As String
    Dim StrC As String
    ''' <summary>
    ''' ReadOnly fixes only the list reference; nodes can still be added or removed.
    ''' </summary>
    Private ReadOnly NodeList As New List(Of TreeNode)

    ''' <summary>
    ''' Until InitializeComponent runs, the WithEvents control fields above are Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees MyBase.Dispose runs even if components.Dispose throws.
        Try
            ' components stays Nothing when no container was created, and disposing is False
            ' during finalization, so managed components are released only on explicit disposal.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
