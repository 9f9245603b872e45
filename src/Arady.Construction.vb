Partial Public Class Arady
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private tig8jlIYBF As System.ComponentModel.IContainer

    ReadOnly JLomc1BPWU As New ClssQyery
    Dim B5hmdu53MX As String = ""
    Dim wVPmSOWWjG As String = ""
    Public idardy As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Skipped when called from the finalizer.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form still releases its resources if component disposal
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
