' Builds the SandK form and releases its designer components on disposal, while holding per-form
' state: six ClssQyery objects, two SQL strings, idsnd and indx.
Partial Public Class SandK
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim CQR As New ClssQyery
    Dim CUQ As New ClssQyery
    Dim CQQ As New ClssQyery
    Dim CSD As New ClssQyery
    Dim CRY As New ClssQyery
    Dim CRQ As New ClssQyery
    Dim Sql As String = ""
    Dim NewSql As String = ""
    Public idsnd As String = ""
    Dim indx As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on explicit disposal, and only if the designer created
            ' the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Inside Finally, so the base Form is always disposed even if disposing components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
