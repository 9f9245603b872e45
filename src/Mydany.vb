' Declares the designer-managed fields of a Windows Forms form: a typed dataset, binding sources,
' two OleDb data adapters with their command objects, context menus, text boxes and a grid with
' individually declared columns. Because these fields are WithEvents, handlers elsewhere in the
' class can attach through Handles clauses. The private fields at the end hold two query helpers,
' several strings and an integer.
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Mydany
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents AqareDS As ZenmeRixDataSet
    Friend WithEvents MydanyBS As BindingSource
    Friend WithEvents MydanyDBindingSource As BindingSource
    Friend WithEvents OleDbSelectCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As OleDb.OleDbCommand
    ''' <summary>
    ''' MydanyTA is an OleDbDataAdapter rather than a typed table adapter, so it exposes the generic
    ''' Fill and Update methods.
    ''' </summary>
    Friend WithEvents MydanyTA As OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand2 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter2 As OleDb.OleDbDataAdapter
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents CMAqare As ContextMenuStrip
    Friend WithEvents SerchTx As TextBox
    Friend WithEvents DGV2 As DataGridView
    Friend WithEvents ContextMenuStrip3 As ContextMenuStrip
    Friend WithEvents BViw As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents BFind As ToolStripButton
    Friend WithEvents ID_2 As DataGridViewTextBoxColumn
    Friend WithEvents No_DGV As DataGridViewTextBoxColumn
    Friend WithEvents Mozf As DataGridViewTextBoxColumn
    Friend WithEvents AqarNo As DataGridViewTextBoxColumn
    Friend WithEvents AqarNamA As DataGridViewTextBoxColumn
    Friend WithEvents Malk As DataGridViewTextBoxColumn
    Friend WithEvents Amel As DataGridViewTextBoxColumn
    Friend WithEvents Adrss As DataGridViewTextBoxColumn
    Friend WithEvents Mob1 As DataGridViewTextBoxColumn
    Friend WithEvents Mob2 As DataGridViewTextBoxColumn
    Friend WithEvents MountTx As TextBox

    ''' <summary>
    ''' Each form gets its own two instances. ReadOnly fixes the references, but each object's state
    ''' can still change.
    ''' </summary>
    Private ReadOnly MsorMydany As New ClssQyery
    Private ReadOnly MsorAqr As New ClssQyery
    ''' <summary>
    ''' These strings start as Nothing until they are assigned.
    ''' </summary>
    Private SrchMozf As String
    Private DatMglsTx As String
    Private MslsltBynMglsTx As String
    Private Ag5r_RkMglsTx As String
    ''' <summary>
    ''' Starts at 0 when the form is constructed.
    ''' </summary>
    Private RktemDGV As Integer

End Class
