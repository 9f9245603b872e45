' Builds the Motakhrat form's controls when it is constructed and releases its component container
' when it is disposed.
Imports System.ComponentModel
Imports Microsoft.Reporting.WinForms


Partial Public Class Motakhrat
    Inherits System.Windows.Forms.Form

#Region "Deceleration"

    Private MkoIL3yQNIG As IContainer
    Private ReadOnly yywIRrZ1uAI As New ClssQyery
    Private ReadOnly K3HIRhDBAu3 As New ClssQyery
    Private ReadOnly G9YIRlcD1Uv As String = ""


#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block still disposes the base form if releasing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
