' Partial designer half of a Windows form. It declares OleDb commands and adapters that move rows
' into a typed dataset, binding sources that connect that data to controls, a toolbar with a
' drop-down of row-count choices, and a date picker paired with a text box. Every control and data
' component is declared WithEvents, so other parts of the class can handle their events with
' Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Motakhrat
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' There are two binding sources over the same dataset type, so two views of the data can keep
    ''' separate current positions.
    ''' </summary>
    Friend WithEvents MotakhratBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AqareDS As ZenmeRix.ZenmeRixDataSet
    Friend WithEvents SelectCommand26 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SelectCommand24 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand22 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SelectCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter8 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents MotakhratBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents OleDbDataAdapter2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DeleteCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents InsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SetSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SelectCommand27 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents إلغاءالآمرToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DatSandTx As System.Windows.Forms.TextBox
    Friend WithEvents DatSand As System.Windows.Forms.DateTimePicker
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BPay As System.Windows.Forms.ToolStripButton
    Friend WithEvents MkhassLst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' This drop-down holds the row-count entries declared below it, from All down to 1.
    ''' </summary>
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
    Friend WithEvents AqarIdMultiLb As System.Windows.Forms.Label

    ''' <summary>
    ''' Each form instance creates its own two query objects. ReadOnly only stops the references
    ''' from being replaced; it does not freeze the objects' state.
    ''' </summary>
    Private ReadOnly MostodaObj As New ClssQyery
    Private ReadOnly MalkObj As New ClssQyery
    ''' <summary>
    ''' Being ReadOnly, this can be assigned only in a constructor or in an initializer.
    ''' </summary>
    Private ReadOnly DataSource As String
    ''' <summary>
    ''' These two fields are mutable strings, so any member of the class can change them.
    ''' </summary>
    Private ParamVal As String
    Private CanClick As String
End Class
