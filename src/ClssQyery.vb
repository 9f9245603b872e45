' Exposes the query, command and scalar helpers of WorkTable unchanged under another class name.
Imports System.Data.OleDb

Public Class ClssQyery
    Inherits WorkTable
End Class
