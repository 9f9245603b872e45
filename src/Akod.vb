' Declares the state of a designer-generated form class: WithEvents controls and data components
' (a typed dataset, a BindingSource and an OleDb data adapter), ReadOnly query helper objects, SQL
' text fragments, Double amounts and Public fields that outside code can set.
Imports System.Data.OleDb
Imports System.Math
Imports System.String

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Akod
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents AqareDS As ZenmeRixDataSet
    Friend WithEvents DofatBS As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' With WithEvents, this adapter's events can be handled by methods using Handles clauses.
    ''' </summary>
    Friend WithEvents DofatTA As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents CMmore As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ContextMenuStrip3 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TM4y As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TM5y As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TM3m As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GbDafa As System.Windows.Forms.GroupBox
    Friend WithEvents DatTx As System.Windows.Forms.TextBox
    Friend WithEvents DatDb As System.Windows.Forms.DateTimePicker
    Friend WithEvents AkdTypCB As System.Windows.Forms.ComboBox
    Friend WithEvents aqrTypTx As System.Windows.Forms.TextBox
    Friend WithEvents Rqm7Tx As System.Windows.Forms.TextBox
    Friend WithEvents KhdmatTx As System.Windows.Forms.TextBox
    Friend WithEvents TaminTx As System.Windows.Forms.TextBox

    ''' <summary>
    ''' ReadOnly fixes each helper reference once the form is constructed, so each form instance
    ''' keeps its own objects.
    ''' </summary>
    Private ReadOnly AqarRsDr As New ClssQyery
    Private ReadOnly MlakRsDr As New ClssQyery
    Private ReadOnly TableRsDr As New ClssQyery

    ''' <summary>
    ''' Dim at class level makes these fields Private; the strings stay Nothing until assigned.
    ''' </summary>
    Dim DGsqlQurey As String
    Dim DGsqlWhere As String
    Dim DGsqlOrder As String
    Private ReadOnly DofatRsDr As New ClssQyery
    Dim CustOmSql As String
    Dim CustOmOrdrBy As String
    Dim fuc As Integer
    Dim RowIndx As Integer
    ''' <summary>
    ''' Not WithEvents and never created here, so it is Nothing until code assigns a picker.
    ''' </summary>
    Dim DoFatDatDat As DateTimePicker
    Dim EgarStr As String
    Dim StartEgarStr As String
    Dim EndEgarStr As String

    ''' <summary>
    ''' Each Double starts at 0 until assigned.
    ''' </summary>
    Dim PricEgarCust As Double
    Dim SpuCust As Double
    Dim KhdmateCust As Double
    Dim SnadCust As Double
    Dim QrarCust As Double
    Dim RqmCust As Double
    Dim TaminCust As Double
    Dim MlkRqmCust As Double
    Dim DfaeCust As Double
    Dim JdyedCust As Double

    ''' <summary>
    ''' Public, so code outside the form can set these.
    ''' </summary>
    Public AqarIdMultiAkod As String
    Public AqarNoAkod As String
    Public AqarNamAkod As String
    Public MalkNoAkod As String
    Public MalkNamAkod As String
    Public TypAkod As String
    ''' <summary>
    ''' One As clause makes all three Integer, each starting at 0.
    ''' </summary>
    Public MultiAkod, MalkIdAkod, AqarIdAkod As Integer
End Class
