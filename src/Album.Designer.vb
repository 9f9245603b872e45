<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Album
    Inherits System.Windows.Forms.Form

    Private ReadOnly _query As New ClssQyery()
    Private _sqlText As String
    Private _picFolder As String
    Private _rotateAngle As Integer = 0
    Private _panStart As Point = Nothing
    Private _isPanning As Boolean = False
    Private _selectRect As Rectangle
    Private _imgLeft As Integer
    Private _imgTop As Integer
    Private _imgWidth As Integer
    Private _imgHeight As Integer
    Private _picPath As String = Nothing
    Private _curImage As Image = Nothing
    Private _fileName As String = Nothing
    Private _picType As String

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents BinNavig As BindingNavigator
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents ListViewImg As ListView
    Friend WithEvents PicturViw As PictureBox
    Friend WithEvents OpenFileImg As OpenFileDialog
    Friend WithEvents ImageBS As BindingSource
    Friend WithEvents SlctCmd As OleDb.OleDbCommand
    Friend WithEvents InsrCmd As OleDb.OleDbCommand
    Friend WithEvents UpdtCmd As OleDb.OleDbCommand
    Friend WithEvents DltCmd As OleDb.OleDbCommand
    Friend WithEvents ImageTA As OleDb.OleDbDataAdapter
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents PicFileTx As TextBox
    Friend WithEvents ItemIDTx As TextBox
    Friend WithEvents CntMnuImgList As ContextMenuStrip
    Friend WithEvents CopyPic As ToolStripMenuItem
    Friend WithEvents LoadPic As ToolStripMenuItem
    Friend WithEvents PanPic As ToolStripMenuItem
    Friend WithEvents PrintPic As ToolStripMenuItem
    Friend WithEvents ResetPic As ToolStripMenuItem
    Friend WithEvents RotatePic As ToolStripMenuItem
    Friend WithEvents SelectPic As ToolStripMenuItem
    Friend WithEvents ZoomPic As ToolStripMenuItem
    Friend WithEvents Zoom200 As ToolStripMenuItem
    Friend WithEvents Zoom100 As ToolStripMenuItem
    Friend WithEvents Zoom75 As ToolStripMenuItem
    Friend WithEvents Zoom50 As ToolStripMenuItem
    Friend WithEvents Zoom25 As ToolStripMenuItem
    Friend WithEvents PrintImgDocm As System.Drawing.Printing.PrintDocument
    Friend WithEvents Zoom250 As ToolStripMenuItem
    Friend WithEvents Zoom500 As ToolStripMenuItem
    Friend WithEvents Zoom400 As ToolStripMenuItem
    Friend WithEvents Zoom300 As ToolStripMenuItem
    Friend WithEvents Zoom150 As ToolStripMenuItem
    Friend WithEvents SelectImg As ToolStripButton
    Friend WithEvents ToolStripLabel2 As ToolStripLabel
    Friend WithEvents ToolStripLabel3 As ToolStripLabel
    Friend WithEvents ToolStripLabel4 As ToolStripLabel
    Friend WithEvents PanImg As ToolStripButton
    Friend WithEvents RotatImg As ToolStripButton
    Friend WithEvents ToolStripLabel6 As ToolStripLabel
    Friend WithEvents ResetImg As ToolStripButton
    Friend WithEvents ToolStripLabel7 As ToolStripLabel
    Friend WithEvents Bhid As ToolStripButton
    Friend WithEvents ToolStripLabel9 As ToolStripLabel
    Friend WithEvents ToolStripLabel8 As ToolStripLabel
    Friend WithEvents PrntImg As ToolStripButton
    Friend WithEvents ToolStripLabel10 As ToolStripLabel
    Friend WithEvents Z0M As TrackBar
    Friend WithEvents Z00M As ToolStripSplitButton
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents BNew As ToolStripButton
    Friend WithEvents BSav As ToolStripButton
    Friend WithEvents BEdt As ToolStripButton
    Friend WithEvents BDelt As ToolStripButton
    Friend WithEvents BExt As ToolStripButton
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents BPrnt As ToolStripButton
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents TypTx As TextBox
    Friend WithEvents AqarIDTx As TextBox
    Friend WithEvents MalkIDTx As TextBox
    Friend WithEvents ImgNoTx As TextBox
    Friend WithEvents Add_New As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Tnql As BindingNavigator
    Friend WithEvents ToolStripLabel11 As ToolStripLabel
    Friend WithEvents MovFrst As ToolStripButton
    Friend WithEvents Movprv As ToolStripButton
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents ToolStripTextBox1 As ToolStripTextBox
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents MovNxt As ToolStripButton
    Friend WithEvents MovLast As ToolStripButton
    Friend WithEvents ZenmeRixDataSet As ZenmeRixDataSet
End Class
