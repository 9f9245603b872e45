' A partial Windows Forms user control that declares the components and state its other part works
' with: a binding source, a typed data set, an OleDb data adapter, grid columns and a group of
' string and table fields. The constructor builds the designer components, and Dispose releases
' them when the control is disposed.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Import_Exl
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' InitializeComponent creates the WithEvents fields, so any code added here that touches them
    ''' must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is disposed only on an explicit Dispose call (disposing is True) and
            ' only if one was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Being in Finally, the base dispose still runs even if disposing the container
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these WithEvents lets handler methods bind to their events through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents FormBS As System.Windows.Forms.BindingSource
    Friend WithEvents AqareDS As ZenmeRixDataSet
    Friend WithEvents FormTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents FildNam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FildTNam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FildENam As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Unlike the text-box columns around it, this column is a link column, so its cells render as
    ''' clickable links.
    ''' </summary>
    Friend WithEvents Delt As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NamARDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NamENDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BrnchNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PersonADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PersonEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PhoneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdressADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdressEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BrnchBnkDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CanclDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatTxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' ReadOnly means the field is assigned once, when the control is constructed, and is never
    ''' replaced.
    ''' </summary>
    Private ReadOnly Qry As New ClssQyery
    ''' <summary>
    ''' Dim at class level makes these fields Private; the strings start as Nothing until assigned.
    ''' </summary>
    Dim ExlPath As String
    Dim ExlExt As String
    Dim ExlTables As DataTableCollection
    Dim ConnStr As String
    Dim TablNam As String
    Dim FildsStr As String
    Dim ValsStr As String
End Class
