' Holds the form's per-instance state (query helpers, a serial port, system-number parts, bill
' text and date strings), all field-initialized before the constructor builds the designer
' controls.
Partial Public Class MainAqar
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim SQLS As New ClssQyery
    Private ReadOnly SerialPort1 As New System.IO.Ports.SerialPort
    Private ReadOnly ClssQyery_Net As New ClssQyery_Net

#Region "رقم النظام"
    Dim No1 As String = ""
    Dim No2 As String = ""
    Dim No3 As String = ""
    Dim No4 As String = ""
    Dim No5 As String = ""
#End Region

    Dim CountNo As Integer = 1
    Public BillQ1 As New ClssQyery
    Public BillQ2 As New ClssQyery
    Dim sendBill As String = ""
    Dim sendBill2 As String = ""
    Dim FooterSetting As String = ""
    Dim st_Start_Date As String = ""
    Dim st_Start_Date2 As String = ""
    Dim st_End_Date As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Skips component disposal when called from the finalizer or when the designer created
            ' no components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so base disposal runs even if disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
