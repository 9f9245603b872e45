' Declares the fields of a Windows Forms options form: an OLE DB adapter with select, insert,
' update and delete commands, a dataset and binding source, a print document, input controls,
' dialogs, and a SQL Server connection and command.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class OptionSys
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these objects' events through Handles clauses.
    ''' </summary>
    Friend WithEvents AqareDS As ZenmeRixDataSet
    Friend WithEvents IddB1BindingSource As BindingSource
    Friend WithEvents PrintDoc As PrintDocument
    Friend WithEvents OleDbSelectCommand1 As OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As OleDbCommand
    Friend WithEvents FormTA As OleDbDataAdapter
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents SecWaTx As NumericUpDown
    Friend WithEvents QR_Sa As CheckBox
    Friend WithEvents QR_lb As Label
    Friend WithEvents CurCbox As ComboBox
    Friend WithEvents Currency2 As TextBox
    Friend WithEvents Currency1 As TextBox
    Friend WithEvents MySubCb As CheckBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Tel2Tx As TextBox

    ''' <summary>
    ''' ReadOnly fields can be assigned only in a constructor or initializer.
    ''' </summary>
    Private ReadOnly openDialog As OpenFileDialog
    Private ReadOnly basePath As String
    Private imagePath As String
    Private ReadOnly query As ClssQyery
    Private sqlText As String

    ''' <summary>
    ''' Being ReadOnly, the form keeps one connection object once constructed.
    ''' </summary>
    Private ReadOnly connection As SqlConnection

    ''' <summary>
    ''' Unlike the connection, the command may be reassigned.
    ''' </summary>
    Private command As SqlCommand
    Private ReadOnly folderDialog As FolderBrowserDialog

End Class
