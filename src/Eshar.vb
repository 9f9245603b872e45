' Declares a Windows Forms window holding OleDb select, insert, update and delete commands with a
' data adapter, a dataset with a binding source, a combo box, a context menu and a tool strip
' drop-down of menu items. The constructor builds these through InitializeComponent, and Dispose
' releases the component container before the base form.
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Eshar
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is disposed even if disposing the container throws.
        Try
            ' Managed components are released only on explicit disposal and only if the container
            ' was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses attach to these controls' events.
    ''' </summary>
    Friend WithEvents FormBS As BindingSource
    Friend WithEvents AqareDS As ZenmeRixDataSet
    Friend WithEvents OleDbSelectCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter1 As OleDb.OleDbDataAdapter
    Friend WithEvents EsharTypCb As ComboBox
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Amarlst As ToolStripMenuItem
    Friend WithEvents Amar As ToolStripMenuItem
    Friend WithEvents Shaqaq As ToolStripMenuItem
    Friend WithEvents Grf As ToolStripMenuItem
    Friend WithEvents Mahal As ToolStripMenuItem
    Friend WithEvents MrakezLst As ToolStripMenuItem
    Friend WithEvents Mrakez As ToolStripMenuItem
    Friend WithEvents MardLst As ToolStripMenuItem
    Friend WithEvents VillLst As ToolStripMenuItem
    Friend WithEvents EstrahaLst As ToolStripMenuItem
    Friend WithEvents MazraLst As ToolStripMenuItem
    Friend WithEvents AradyLst As ToolStripMenuItem
    Friend WithEvents WrshLst As ToolStripMenuItem
    Friend WithEvents MostodaLst As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents إلغاءالآمرToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Botn_Bros1 As Button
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

    ''' <summary>
    ''' ReadOnly means this instance, created with the form, cannot be replaced after construction.
    ''' </summary>
    Private ReadOnly DSCl As New ClssQyery
    ''' <summary>
    ''' FstQy starts as an empty string, while FstQy2 and FstQy3 start as Nothing and InciRate and
    ''' EsharFees start at zero.
    ''' </summary>
    Dim FstQy As String = "", InciRate, EsharFees As Double, FstQy2, FstQy3 As String
End Class
