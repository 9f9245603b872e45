' Frees the form's designer-held components only on explicit disposal, then always runs the base
' form's cleanup.
Imports Microsoft.Reporting.WinForms
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports ExcelDataReader
Imports QRCoder

Partial Public Class ReqAqar
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Skipped when called from a finalizer (disposing False) or when no components
            ' container exists.
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            ' Sits in Finally so base cleanup still runs if disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
