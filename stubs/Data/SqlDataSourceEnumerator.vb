' Stand-in for System.Data.Sql.SqlDataSourceEnumerator, whose network search Mono doesn't implement
' (GetDataSources throws NotImplementedException): the one SQL Server here is the database stand-in on
' this machine, listed as its default instance.
Namespace Global.System.Data.Sql
    Public NotInheritable Class SqlDataSourceEnumerator
        Public Shared ReadOnly Property Instance As New SqlDataSourceEnumerator

        Private Sub New()
        End Sub

        ''' <summary>The servers found: this machine, with an empty instance name.</summary>
        Public Function GetDataSources() As DataTable
            Dim t As New DataTable("SqlDataSources")
            t.Columns.Add("ServerName", GetType(String))
            t.Columns.Add("InstanceName", GetType(String))
            t.Rows.Add(Environment.MachineName, "")
            Return t
        End Function
    End Class
End Namespace
