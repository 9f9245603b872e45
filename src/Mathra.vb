' Declares the controls, data components and fields of a Windows Forms form; the DesignerGenerated
' attribute marks this part of the partial class as Windows Form Designer code. Data access rests
' on three OleDb data adapters, each with its own select, insert, update and delete commands,
' beside a typed dataset and three binding sources. The members are declared WithEvents, so
' methods elsewhere in the class can attach to their events with Handles clauses.
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Mathra
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents AqarElecDataSet As ZenmeRix.ZenmeRixDataSet
    Friend WithEvents AqarElecDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CountryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GheratListBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Each adapter goes with the four commands that share its number.
    ''' </summary>
    Friend WithEvents OleDbDataAdapter14 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand14 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter15 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand15 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter16 As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Visual Basic lets several WithEvents fields share one type in a single comma-separated
    ''' declaration, so this line declares the four commands for adapter 16.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand16, OleDbInsertCommand16, OleDbUpdateCommand16, OleDbDeleteCommand16 As System.Data.OleDb.OleDbCommand
    Friend WithEvents AqarStatCB As System.Windows.Forms.ComboBox
    Friend WithEvents MalkIDTx As System.Windows.Forms.TextBox
    Friend WithEvents AqarIDTx As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents AkdNoTx As System.Windows.Forms.LinkLabel
    Friend WithEvents AqdEgar As System.Windows.Forms.Button
    Friend WithEvents RaqmTx As System.Windows.Forms.Label
    Friend WithEvents MoagrahCB As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' A drop-down button whose menu items are the TSM fields declared just below it.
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
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' A second drop-down button that holds the two RB_ menu items below it.
    ''' </summary>
    Friend WithEvents BReport As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents RB_Mstagry As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RB_Mosafat As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' ReadOnly keeps this reference fixed once the form is constructed, and the New clause gives
    ''' each form instance its own helper.
    ''' </summary>
    Private ReadOnly MQr As New ClssQyery
    ''' <summary>
    ''' At class level, Dim declares private instance fields, so these four strings are Nothing
    ''' until they are assigned.
    ''' </summary>
    Dim RoomsQtyStr As String
    Dim EgarNoTaxStr As String
    Dim VatValueStr As String
    Dim SomPricStr As String
End Class
