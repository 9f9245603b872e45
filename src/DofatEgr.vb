' Declares the parts of a Windows Forms window: a typed dataset filled through two OleDb data
' adapters and shown through two binding sources, plus labels, a text box, panel, grid columns, a
' context menu and a timer. It also holds SQL Server connection objects, a query helper and a few
' private values kept across the form's lifetime.
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DofatEgr
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class bind to these objects' events with Handles clauses,
    ''' and assigning a new object to one of these fields moves those handlers onto it.
    ''' </summary>
    Friend WithEvents AqareDS As ZenmeRix.ZenmeRixDataSet
    Friend WithEvents DofatBS As System.Windows.Forms.BindingSource
    Friend WithEvents DofatTbleBS As System.Windows.Forms.BindingSource
    Friend WithEvents DofatTA As OleDb.OleDbDataAdapter
    Friend WithEvents DofatTbleTA As OleDb.OleDbDataAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MsddDG As System.Windows.Forms.Label
    Friend WithEvents VatDG As System.Windows.Forms.Label
    Friend WithEvents DofatIDTx As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Egar_PricLabel As System.Windows.Forms.Label
    Friend WithEvents AkdTyplb As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents WsfTx As System.Windows.Forms.TextBox
    Friend WithEvents DofatNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatMnTx As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatToTx As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Wsf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MontNonVat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VatTax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Monte As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Msdd As System.Windows.Forms.DataGridViewCheckBoxColumn
    ''' <summary>
    ''' SandNo is a link column, so its cells show their value as a link and clicks on that link
    ''' reach the grid's cell-content click event.
    ''' </summary>
    Friend WithEvents SandNo As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents TblID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DofatID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SandID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatMn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatTo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Emil As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Smss As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Srch As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BillNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SadadF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bill As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CM_Sadad As System.Windows.Forms.ContextMenuStrip
    ''' <summary>Ticks the licence check (ChkActv) while the schedule is open.</summary>
    Friend WithEvents CheckTimer As System.Windows.Forms.Timer

    ''' <summary>
    ''' One query helper is created with each form instance; ReadOnly fixes the reference, not the
    ''' helper's own state.
    ''' </summary>
    ReadOnly Wzi1 As New ClssQyery
    ''' <summary>
    ''' These ReadOnly fields have no initializer, so Cnn1, SqlDataAdapter1 and clk can be set only
    ''' in a constructor of this class and otherwise stay Nothing, Nothing and False.
    ''' </summary>
    ReadOnly Cnn1 As SqlConnection
    ReadOnly SqlDataAdapter1 As SqlDataAdapter
    ''' <summary>
    ''' These three strings start as Nothing and hd_md as 0 until code in the class assigns them.
    ''' </summary>
    Private agr_kyd As String
    Private md_id As String
    Private id_md As String
    Private hd_md As Integer
    ReadOnly clk As Boolean

End Class
