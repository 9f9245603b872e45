' Declares the designer half of a Windows form holding two OLE DB adapter and dataset pairs, two
' binding sources, a context menu with its items and a tool strip label, plus a few string fields,
' and builds the form in its constructor.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ServcFil
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Being WithEvents, each field here can be named in a Handles clause, and assigning a new
    ''' object to it moves those handlers to that object.
    ''' </summary>
    Friend WithEvents FormBS As System.Windows.Forms.BindingSource
    Friend WithEvents AqareDS As ZenmeRixDataSet
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents FormTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents BindingSource2 As BindingSource
    Friend WithEvents KhadmaDS As ZenmeRixDataSet
    Friend WithEvents KhadmaTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents CMmore As ContextMenuStrip
    Friend WithEvents TSM100 As ToolStripMenuItem
    Friend WithEvents TSM50 As ToolStripMenuItem
    Friend WithEvents TSM25 As ToolStripMenuItem
    Friend WithEvents TSM10 As ToolStripMenuItem
    Friend WithEvents TSM5 As ToolStripMenuItem
    Friend WithEvents TSM1 As ToolStripMenuItem
    Friend WithEvents ViowRowLbl As ToolStripLabel

    Private ReadOnly Cq As New ClssQyery
    ''' <summary>
    ''' Only CuCodeAmily gets an initial value, while CuCodeRtb and IDArkem start as Nothing until
    ''' assigned.
    ''' </summary>
    Dim CuCodeAmily$ = "", CuCodeRtb, IDArkem As String

    ''' <summary>
    ''' Code added here belongs after InitializeComponent, since the WithEvents fields above have no
    ''' initializers and stay Nothing until something sets them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
