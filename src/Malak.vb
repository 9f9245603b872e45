' Declares the fields of a designer-generated Windows Forms form: a typed data set, binding
' sources for several lists, OleDb data adapters and separate OleDb commands, toolbar items
' including a drop-down button with nine menu items, and four text boxes, a check box, a label and
' a combo box. Each of these is Friend WithEvents, so event handlers in other parts of this
' partial class can attach to them with Handles clauses. Alongside them are a read-only query
' helper, four SQL-related strings, a public identifier string, a file dialog and two character
' constants.
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Malak
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents, so the data set's events, such as table or row changes, can be handled
    ''' by name. Being Friend, it is also reachable from any code in the same assembly.
    ''' </summary>
    Friend WithEvents AqareDS As ZenmeRixDataSet
    Friend WithEvents MalakBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Only the adapters and commands are declared here. Which adapter uses which select, insert,
    ''' update or delete command is set where these objects are built.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents MALKOleDbDataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents COUNTRYBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CITYBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OleDbCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents InsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents UpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CitiesTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents InsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents UpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents NATIONALITY_BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BANKBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OleDbCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand12 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbCommand19 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents BImag As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MasdrhaTx As System.Windows.Forms.TextBox
    Friend WithEvents Teltx1 As System.Windows.Forms.TextBox
    Friend WithEvents Teltx0 As System.Windows.Forms.TextBox
    Friend WithEvents Comision_totalCb As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComisionTx As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' The nine menu items below belong to this drop-down button only if its item collection is
    ''' filled with them when the form is built.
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
    Friend WithEvents IDTypTx As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' A ReadOnly field can only be assigned in its declaration or in a constructor. Because it has
    ''' no initializer here, it stays Nothing unless a constructor assigns it.
    ''' </summary>
    ReadOnly ACS As ClssQyery
    ''' <summary>
    ''' Class-level Dim fields are Private. With no initializer, all four strings start as Nothing,
    ''' not as an empty string, so code must assign them before it concatenates or compares them.
    ''' </summary>
    Dim SQLstr As String
    Dim SQLstr2 As String
    Dim WHStr As String
    Dim WHStr2 As String
    ''' <summary>
    ''' This is the only Public non-constant field in the class, so other forms can set or read it
    ''' directly. It starts as Nothing.
    ''' </summary>
    Public idmalk As String
    ''' <summary>
    ''' The picture file dialog; its filter follows the chosen country.
    ''' </summary>
    Private ReadOnly OpenFile As New OpenFileDialog
    ''' <summary>
    ''' The extra characters the key filter lets through: "/" in a date, none in the other boxes.
    ''' </summary>
    Private Const SlashReplace As String = "/"
    Private Const NtReplace As String = ""
End Class
