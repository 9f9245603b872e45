' Sets up the Amaer form: the constructor builds its designer controls, and Dispose frees them
' before the base form is released.
Imports System.Data.SqlClient
Partial Public Class Amaer
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private ReadOnly Query As New ClssQyery
    Private tmr As String = ""
    Private str As String = ""
    Private result As String = ""
    Private Result2 As String = ""
    Public idamr As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form is disposed even if freeing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
