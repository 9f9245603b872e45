Partial Public Class Shaqaqe
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private S08IfeK44bu As System.ComponentModel.IContainer
    Private ReadOnly EiIIh5wjDde As New ClssQyery()
    Private H5CIhCrQWMg As String = ""
    Private LqhIlIT2nbA As String = ""
    Public idshaq As String = ""

    Public Sub New()
        InitializeComponent
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are skipped when this is called from the finalizer.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Base disposal sits in Finally so it still runs if disposing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
