Imports System.Data.SqlClient
Partial Public Class Mathra
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components is Nothing when the designer created none; skip it during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally guarantees the base form is disposed even if releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

    Private ReadOnly x As ClssQyery = New ClssQyery()
    Public Sub New()
        InitializeComponent()
    End Sub
    Private str As String = ""
    Private str2 As String = ""
    Public idmathra As String = ""

End Class
