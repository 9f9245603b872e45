<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Amaer
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents fields are visible across the assembly, and reassigning one detaches the
    ''' Handles-clause handlers from the old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents AqareDS As ZenmeRixDataSet
    Friend WithEvents Mst_BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SelctEgarCMD As System.Data.OleDb.OleDbCommand
    Friend WithEvents InsertEgarCMD As System.Data.OleDb.OleDbCommand
    Friend WithEvents UpdateEgarCMD As System.Data.OleDb.OleDbCommand
    Friend WithEvents DltEgarCMD As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Despite its name this is an OleDbDataAdapter, not a generated TableAdapter, so filling and
    ''' saving go through its Select, Insert, Update and Delete command properties rather than typed
    ''' query methods.
    ''' </summary>
    Friend WithEvents Mst_TableAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Tnql_BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Holds a BindingSource object distinct from the one in Mst_BindingSource, each with its own
    ''' Position and Filter properties.
    ''' </summary>
    Friend WithEvents Mst_BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Tnql_TableAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DeleteMalk As System.Data.OleDb.OleDbCommand
    Friend WithEvents InsertMalk As System.Data.OleDb.OleDbCommand
    Friend WithEvents SelctMalk As System.Data.OleDb.OleDbCommand
    Friend WithEvents UpdateMalk As System.Data.OleDb.OleDbCommand
    Friend WithEvents MostagryTableAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents SelctCarCMD As System.Data.OleDb.OleDbCommand
    Friend WithEvents InsertCarCMD As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Both names take the OleDbCommand type and the WithEvents modifier from this single
    ''' declaration.
    ''' </summary>
    Friend WithEvents UpdateCarCMD, DeletCarCMD As System.Data.OleDb.OleDbCommand
    Friend WithEvents AqarGhrdTX As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' Despite the Tx suffix this is a LinkLabel, so clicks arrive through LinkClicked rather than
    ''' through text-editing events.
    ''' </summary>
    Friend WithEvents AkdNoTx As System.Windows.Forms.LinkLabel
    Friend WithEvents AqdEgar As System.Windows.Forms.Button
    ''' <summary>
    ''' A plain Label, so its Text is display-only and cannot be edited by the user.
    ''' </summary>
    Friend WithEvents RaqmTx As System.Windows.Forms.Label
    Friend WithEvents MoagrahCB As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' A ToolStripDropDownButton opens a menu of ToolStripItems when clicked; the TSM fields below
    ''' are individual menu items, each able to carry its own Click handler.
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
    ''' <summary>
    ''' Another ToolStripDropDownButton; RB_Mstagry and RB_Mosafat are ToolStripMenuItem fields, not
    ''' RadioButtons, despite the RB prefix.
    ''' </summary>
    Friend WithEvents BReport As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents RB_Mstagry As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RB_Mosafat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator

    ''' <summary>
    ''' Dim at class level makes this field Private, and a String field starts as Nothing until it
    ''' is assigned.
    ''' </summary>
    Dim SSAlss As String
    ''' <summary>
    ''' All three fields share the String type from the single As clause, are Private, and start as
    ''' Nothing.
    ''' </summary>
    Dim SCAqarID, SCMalkID, AdrsTwn As String

End Class
