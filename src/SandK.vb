' Declares the fields of a Windows Forms form that works with an OleDb database. They cover two
' data adapters, two sets of select, insert, update and delete commands, a typed dataset with
' three binding sources, two context menus, eight menu items and a timer. Private fields hold five
' ClssQyery instances and the form's text and numeric state.
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SandK
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the form attach handlers to each component, and assigning
    ''' a new object to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ZenmeRixDataSet As ZenmeRix.ZenmeRixDataSet
    Friend WithEvents SelectCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents InsertCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents UpdateCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DeleteCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents BindingSource15 As System.Windows.Forms.BindingSource
    Friend WithEvents OleDbDataAdapter8 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents InsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents UpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ContextMenuStrip4 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents BindingSource11 As System.Windows.Forms.BindingSource
    Friend WithEvents TSM1000 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM500 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>Ticks the licence check (CheckTimer_Tick) while the voucher form is open.</summary>
    Friend WithEvents CheckTimer As System.Windows.Forms.Timer

    ''' <summary>
    ''' Each ClssQyery instance is created when the form is constructed, and ReadOnly keeps each
    ''' field on that same instance for the form's lifetime.
    ''' </summary>
    Private ReadOnly Sql1 As New ClssQyery
    Private ReadOnly Sql12 As New ClssQyery
    Private ReadOnly Sql2 As New ClssQyery
    Private ReadOnly Sql123 As New ClssQyery
    Private ReadOnly Sql1231 As New ClssQyery
    ''' <summary>
    ''' Dim at class level declares a Private field; MSEg2 starts as Nothing, and the numeric fields
    ''' below start at 0 until assigned.
    ''' </summary>
    Dim MSEg2 As String
    Private PaidCollect, Walfifference As Double
    Dim MoanTS, MaklGeriSan, MaklGeriAqar As String
    '''''''''''''''''''''''''''
    Private ReadOnly App As Double
    Private Ragoch, GeriRagoch As Double
    Private QistNo As Integer

End Class
