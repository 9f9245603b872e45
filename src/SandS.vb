' Declares the components of a designer-maintained Windows Forms class: two binding sources, a
' typed dataset, two OleDb data adapters, four standalone OleDb commands, a context menu and a
' toolbar drop-down with their items, a button and a tooltip. Every control field is declared
' WithEvents, so handlers elsewhere in the partial class can attach with Handles clauses. A query
' object and three string fields are kept alongside for the class's own use.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class SandS
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SandsBS As System.Windows.Forms.BindingSource
    Friend WithEvents AqareDS As ZenmeRixDataSet
    ''' <summary>
    ''' Despite its name this is a plain OleDbDataAdapter rather than a generated table adapter, so
    ''' it runs only the OleDbCommand objects assigned to it.
    ''' </summary>
    Friend WithEvents VillTableAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents BankBS As System.Windows.Forms.BindingSource
    Friend WithEvents BanksTableAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DeletCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents InsertCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents SelectCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents UpdateCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents CMmore As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MazraLst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AradyLst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WrshLst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MostodaLst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents إلغاءالآمرToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TSDViowRow As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents TSMAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM1000 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM500 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViowRowLbl As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BSyana As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    ''' <summary>
    ''' ReadOnly only stops the field from being reassigned; the object it holds can still change,
    ''' and a new one is created for each form instance.
    ''' </summary>
    ReadOnly SicUse As New ClssQyery
    ''' <summary>
    ''' Dim at class level makes these fields private, and they stay Nothing until code assigns
    ''' them.
    ''' </summary>
    Dim STRDbLocat As String
    Dim STRDbaseName As String
    Dim STRCon As String

End Class
