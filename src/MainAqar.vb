' Holds the shared state of the MainAqar form: a binding source, a timer, a read-only serial port,
' two thread references, working strings and counters, and a data row and table.
Imports System.IO.Ports
Imports System.Net.Mail
Imports System.Net.Sockets
Imports System.Threading
Imports System.Drawing.Drawing2D
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainAqar
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CardAccBindingSource As BindingSource
    Friend WithEvents Timer2 As System.Windows.Forms.Timer

    Dim mClssQyery As ClssQyery
    ''' <summary>
    ''' Being ReadOnly, the port can be assigned only in its declaration or a constructor of this
    ''' class, and it is Nothing until then.
    ''' </summary>
    Private ReadOnly TMstagr As SerialPort
    Dim ReadMasg As String
    Private ReadOnly mClssQyery_Net As ClssQyery_Net

    Private tKurient As Threading.Thread
    Dim mNamTem As String, mVlutTem As String
    Dim BrTgk As String, usBrnch As String, usRol As String
    Dim pts As Integer
    Dim AutMtl As String
    Dim AutStat As Boolean
    Dim AutTx As String
    Dim BackAut As Threading.Thread
    Dim NumX As String
    Dim xxx As String
    Dim Newx As Integer
    Dim defTbl As Integer
    Dim clm As Integer
    Dim TmpTmkel As String
    Dim WSF As String
    ''' <summary>
    ''' Public, so code outside the form can set it; it starts as False.
    ''' </summary>
    Public Block_Openning_Form As Boolean
    Dim rowdVal As DataRow
    Dim dtb As DataTable
    Dim TextZkr As String
    Dim TextZkr2 As String
    Dim TextZkr3 As String

End Class
