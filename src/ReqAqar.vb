' Declares the designer-side half of a Windows Forms form: a typed data set, binding sources,
' OleDb data adapters with select, insert, update and delete commands, tool strip menu items and a
' label, plus a few private string fields. The constructor runs the designer's setup so these
' components exist before other form code uses them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ReqAqar
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in the other half of this partial class handle these objects' events
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents AqareDS As ZenmeRixDataSet
    Friend WithEvents ReqAqarInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AqarInfoDataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents ReqAqarInfoTable1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReqAqarInfoTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SqlDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents SqlSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SqlSelectCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SqlInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SqlInsertCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SqlUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SqlUpdateCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SqlDeleteCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SqlDeleteCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ZenmeRixDataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents NationTableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TSM25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSM1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViowRowLbl As System.Windows.Forms.ToolStripLabel

    ''' <summary>
    ''' ReadOnly fixes this reference once the instance is created, so it cannot be replaced later.
    ''' </summary>
    ReadOnly ReqQuery As New ClssQyery
    ''' <summary>
    ''' Starts as an empty string, while the three fields below start as Nothing.
    ''' </summary>
    Dim SQLite As String = ""
    Dim Id As String
    Dim ReqTyp As String
    Dim TypAqar As String

    ''' <summary>
    ''' Until InitializeComponent returns, the WithEvents fields above are still Nothing.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
