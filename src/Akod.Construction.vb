' Builds the Akod form through InitializeComponent and, on disposal, frees its components before
' the base form cleans up.
Imports System.IO, System.Drawing.Drawing2D, System.Drawing.Printing, Microsoft.VisualBasic
Imports Microsoft.Reporting.WinForms

Partial Public Class Akod
    Inherits System.Windows.Forms.Form

#Region "Declarations"
    Private SYDI6cplIFQ As System.ComponentModel.IContainer
    ''' <summary>
    ''' ReadOnly binds these four query objects to this form for its lifetime, though their contents
    ''' can still change.
    ''' </summary>
    Private ReadOnly AkdQry, uemIHyL4pDB, i9vIHfnFtPZ, a00IH4m7Gmj As New ClssQyery
    Public AkodFiltr As String = ""
    Public typidx As Integer = -1
    Public PricEgarAkod As Double = 0, VatTaxAkod As Double = 0
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sits in Finally so the base form still disposes even if freeing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
