' Sets up a form with two ClssQyery instances and a selected-text string, building its designer
' components when created and releasing them when disposed.
Imports System.Data.OleDb
Imports System.ComponentModel

Partial Public Class Mydany
    Inherits Form

    Private ReadOnly mainQuery As New ClssQyery()
    Private ReadOnly secondQuery As New ClssQyery()
    Private selectedText As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    <DebuggerNonUserCode>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            ' The Finally block ensures the base form is disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
