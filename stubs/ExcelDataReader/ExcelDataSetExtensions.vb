' Stand-in for the NuGet package ExcelDataReader.DataSet (not served here): AsDataSet over the
' ExcelDataReader package's IExcelDataReader, one DataTable a sheet, with the configuration members
' the program sets (ConfigureDataTable, UseHeaderRow).
Imports System.Runtime.CompilerServices

Namespace Global.ExcelDataReader
    Public Class ExcelDataSetConfiguration
        ''' <summary>Gives each sheet's table settings; called with the reader placed on that sheet.</summary>
        Public Property ConfigureDataTable As Func(Of IExcelDataReader, ExcelDataTableConfiguration)
    End Class

    Public Class ExcelDataTableConfiguration
        ''' <summary>The sheet's first row names the columns and is not read as data.</summary>
        Public Property UseHeaderRow As Boolean
    End Class

    Public Module ExcelDataReaderExtensions
        ''' <summary>Every sheet of the workbook as a table named after the sheet; columns are Column0, Column1, … unless the header row names them.</summary>
        <Extension>
        Public Function AsDataSet(reader As IExcelDataReader, Optional configuration As ExcelDataSetConfiguration = Nothing) As DataSet
            Dim result As New DataSet()
            reader.Reset()
            Do
                Dim tableConf As ExcelDataTableConfiguration = Nothing
                If configuration IsNot Nothing AndAlso configuration.ConfigureDataTable IsNot Nothing Then tableConf = configuration.ConfigureDataTable(reader)
                Dim useHeader = tableConf IsNot Nothing AndAlso tableConf.UseHeaderRow
                Dim table As New DataTable(reader.Name)
                For i = 0 To reader.FieldCount - 1
                    table.Columns.Add("Column" & i, GetType(Object))
                Next
                Dim first = True
                While reader.Read()
                    If first AndAlso useHeader Then
                        For i = 0 To reader.FieldCount - 1
                            Dim name = Convert.ToString(reader.GetValue(i))
                            If name <> "" AndAlso Not table.Columns.Contains(name) Then table.Columns(i).ColumnName = name
                        Next
                    Else
                        Dim values(reader.FieldCount - 1) As Object
                        For i = 0 To reader.FieldCount - 1
                            values(i) = If(reader.GetValue(i), DBNull.Value)
                        Next
                        table.Rows.Add(values)
                    End If
                    first = False
                End While
                result.Tables.Add(table)
            Loop While reader.NextResult()
            Return result
        End Function
    End Module
End Namespace
