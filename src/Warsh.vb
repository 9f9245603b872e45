' Declares the controls and data objects of a designer-generated Windows Forms form: a typed
' dataset, three binding sources, three OleDb data adapters, sixteen OleDb commands, a button, a
' label, a check box and tool strip items. Every field declared WithEvents lets methods of this
' class handle its events through Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Warsh
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Typed dataset instance; WithEvents lets this form handle the dataset's own events.
    ''' </summary>
    Friend WithEvents AqareDS As ZenmeRixDataSet
    ''' <summary>
    ''' The three binding sources are separate, so each keeps its own current position and filter.
    ''' </summary>
    Friend WithEvents FormBS As System.Windows.Forms.BindingSource
    Friend WithEvents CountriesBS As System.Windows.Forms.BindingSource
    Friend WithEvents CitiesBS As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Each command below is declared alone; linking it to an adapter takes a separate assignment
    ''' to that adapter's command properties.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents FormTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CountriesTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents CitiesTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents AqdEgar As System.Windows.Forms.Button
    Friend WithEvents RaqmTx As System.Windows.Forms.Label
    Friend WithEvents MoagrahCB As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TSDViowRow As System.Windows.Forms.ToolStripDropDownButton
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
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents BReport As ToolStripDropDownButton
    Friend WithEvents RB_Mstagry As ToolStripMenuItem
    Friend WithEvents RB_Mosafat As ToolStripMenuItem

    ''' <summary>
    ''' ReadOnly fixes the reference once the form is constructed, so every call through it uses
    ''' this one instance.
    ''' </summary>
    Private ReadOnly QueryHelper As New ClssQyery

    ''' <summary>
    ''' All four fields are String, because the single As clause covers every name in the list; each
    ''' starts as Nothing until assigned.
    ''' </summary>
    Private StrValue1, StrValue2, StrValue3, StrValue4 As String

    ''' <summary>
    ''' Public, so any code holding this form can read or set it; it is Nothing until assigned.
    ''' </summary>
    Public idwrsh As String

End Class
