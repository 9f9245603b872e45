' Holds the field declarations of a Windows Forms form: a typed ZenmeRixDataSet, three
' BindingSource objects, three OleDbDataAdapter objects with eight OleDbCommand fields, and the
' link label, button, label, check box and toolstrip controls. Declaring them WithEvents lets
' methods handle their events through Handles clauses, and the DesignerGenerated attribute marks
' the class for the Windows Forms Designer.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Arady
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents AqareDS As ZenmeRixDataSet
    Friend WithEvents FormBS As BindingSource
    Friend WithEvents CountryBindingSource As BindingSource
    Friend WithEvents CityBindingSource As BindingSource
    Friend WithEvents FormTA As OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand3 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As OleDb.OleDbCommand
    Friend WithEvents CountriesTA As OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand5 As OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As OleDb.OleDbCommand
    Friend WithEvents CitiesTA As OleDb.OleDbDataAdapter
    Friend WithEvents AkdNoTx As LinkLabel
    Friend WithEvents AqdEgar As Button
    Friend WithEvents RaqmTx As Label
    Friend WithEvents MoagrahCB As CheckBox
    Friend WithEvents ToolStripLabel2 As ToolStripLabel
    ''' <summary>
    ''' TSDViowRow is a dropdown button declared next to the menu items TSMAll through TSM1, and
    ''' ViowRowLbl is a separate toolstrip label.
    ''' </summary>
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
    Friend WithEvents ToolStripSeparator9 As ToolStripSeparator
    Friend WithEvents BReport As ToolStripDropDownButton
    Friend WithEvents RB_Mstagry As ToolStripMenuItem
    Friend WithEvents RB_Mosafat As ToolStripMenuItem

    ''' <summary>
    ''' Qry is ReadOnly, so the one ClssQyery instance created when the form is constructed can
    ''' never be replaced afterwards.
    ''' </summary>
    Private ReadOnly Qry As New ClssQyery
    ''' <summary>
    ''' Str1 through Str4 hold Nothing until code assigns them.
    ''' </summary>
    Private Str1 As String, Str2 As String
    Private Str3 As String, Str4 As String
End Class
