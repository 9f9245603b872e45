' Constructs the form by running its designer setup, and on disposal releases the component
' container before the base form's own cleanup.
Imports System.Data.SqlClient

Partial Public Class DofatEgr
    Inherits System.Windows.Forms.Form

    Private ReadOnly queryHelper As New ClssQyery
    Public dofat_feltr As String = ""
    Dim modeValue As Integer = 1
    Private ReadOnly isReady As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            ' Finally makes sure the base form still disposes if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
