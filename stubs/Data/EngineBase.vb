' Stand-in for the ADO.NET providers of Jet/ACE OLE DB and SQL Server: the parts that the
' System.Data.OleDb and System.Data.SqlClient stand-ins share, built on System.Data.Common and
' handing the work to SqlEngine (SQLite).
Imports System.Data.Common
Imports System.Threading

Namespace StandIn.Data
    ''' <summary>
    ''' The program shares one connection across threads: Open holds the connection for the calling
    ''' thread until that thread closes it, so other threads wait their turn (30 s at most).
    ''' </summary>
    Public MustInherit Class EngineConnection
        Inherits DbConnection
        Private Text As String = ""
        Private Current As ConnectionState = ConnectionState.Closed
        Private ReadOnly Owner As New Object
        Friend Engine As SqlEngine
        Friend IsServer As Boolean

        Friend MustOverride ReadOnly Property IsSqlClient As Boolean
        Friend MustOverride Function Fail(message As String, inner As Exception) As DbException

        Public Overrides Property ConnectionString As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = If(value, "")
            End Set
        End Property
        Public Overrides ReadOnly Property Database As String
            Get
                Return If(Engine Is Nothing, "", IO.Path.GetFileName(Engine.FilePath))
            End Get
        End Property
        Public Overrides ReadOnly Property DataSource As String
            Get
                Return If(Engine Is Nothing, "", Engine.FilePath)
            End Get
        End Property
        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' ServerVersion is the fixed text "SQLite" here, whereas the real connections
                ' report the server or provider version.
                Return "SQLite"
            End Get
        End Property
        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Current
            End Get
        End Property

        Public Overrides Sub Open()
            ' When another thread holds the connection, Open waits up to 30 seconds and then
            ' throws the same "already open" message; the real providers don't block here and
            ' throw at once only for an object that is already open.
            If Not Monitor.TryEnter(Owner, 30000) Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            If Current = ConnectionState.Open Then
                Monitor.Exit(Owner)
                Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            End If
            Try
                Engine = SqlEngine.Connect(Text, IsSqlClient, IsServer)
            Catch ex As Exception
                Monitor.Exit(Owner)
                Throw Fail(ex.Message, ex)
            End Try
            Current = ConnectionState.Open
        End Sub

        Public Overrides Sub Close()
            ' Close does nothing when it is called from a thread other than the one that opened
            ' the connection, unlike the real providers, where Close works from any thread.
            If Current = ConnectionState.Open AndAlso Monitor.IsEntered(Owner) Then
                Current = ConnectionState.Closed
                Monitor.Exit(Owner)
            End If
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            ' ChangeDatabase here and BeginDbTransaction below both throw NotSupportedException,
            ' whereas the real connections can switch database and begin transactions.
            Throw New NotSupportedException()
        End Sub
        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException()
        End Function
    End Class

    Public MustInherit Class EngineCommand
        Inherits DbCommand
        Private Text As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both
        Protected Overrides Property DbConnection As DbConnection
        Protected Overrides Property DbTransaction As DbTransaction

        Public Overrides Property CommandText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = If(value, "")
            End Set
        End Property

        Friend Function Run() As SqlEngine.Result
            Dim c = TryCast(DbConnection, EngineConnection)
            If c Is Nothing OrElse c.State <> ConnectionState.Open Then Throw New InvalidOperationException("The command requires an open and available Connection.")
            Try
                ' A stored procedure call becomes an EXEC statement with its parameter values
                ' written into the text as literals, whereas the real providers send the procedure
                ' name with bound parameters.
                Dim sql = If(CommandType = CommandType.StoredProcedure, "EXEC " & Text & " " & String.Join(",", DbParameterCollection.Cast(Of DbParameter).Select(Function(p) "@" & p.ParameterName.TrimStart("@"c) & "=" & Literal(p.Value))), Text)
                ' CommandTimeout is not passed to the engine, so no time limit applies, unlike the
                ' real providers.
                Return c.Engine.Execute(sql, DbParameterCollection.Cast(Of DbParameter).ToList(), Not c.IsSqlClient, c.IsServer)
            Catch ex As Exception
                Throw c.Fail(ex.Message, ex)
            End Try
        End Function

        Private Shared Function Literal(v As Object) As String
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return "NULL"
            If TypeOf v Is String OrElse TypeOf v Is Date Then Return "'" & CStr(v).Replace("'", "''") & "'"
            Return Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Run().Affected
        End Function
        Public Overrides Function ExecuteScalar() As Object
            Dim r = Run()
            Return If(r.Tables.Count > 0 AndAlso r.Tables(0).Rows.Count > 0, r.Tables(0).Rows(0)(0), Nothing)
        End Function
        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return NewReader(Run())
        End Function
        Friend MustOverride Function NewReader(result As SqlEngine.Result) As EngineReader

        ''' <summary>
        ''' Cancel and Prepare do nothing, while the real providers try to cancel a running command
        ''' and prepare the statement.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub
        Public Overrides Sub Prepare()
        End Sub
    End Class

    Public MustInherit Class EngineParameter
        Inherits DbParameter
        Public Overrides Property DbType As DbType = DbType.Object
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object
        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub
    End Class

    Public MustInherit Class EngineParameterCollection
        Inherits DbParameterCollection
        Protected ReadOnly Items As New List(Of DbParameter)
        Public Overrides ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property
        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return Items
            End Get
        End Property
        ''' <summary>
        ''' A null value is added to the list here, where the real collections throw
        ''' ArgumentNullException.
        ''' </summary>
        Public Overrides Function Add(value As Object) As Integer
            Items.Add(DirectCast(value, DbParameter))
            Return Items.Count - 1
        End Function
        Public Overrides Sub AddRange(values As Array)
            For Each v In values
                Add(v)
            Next
        End Sub
        Public Overrides Sub Clear()
            Items.Clear()
        End Sub
        Public Overrides Function Contains(value As Object) As Boolean
            Return Items.Contains(TryCast(value, DbParameter))
        End Function
        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function
        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(Items, ICollection).CopyTo(array, index)
        End Sub
        Public Overrides Function GetEnumerator() As IEnumerator
            Return Items.GetEnumerator()
        End Function
        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return Items(index)
        End Function
        ''' <summary>
        ''' An unknown name gives IndexOf -1 and then an ArgumentOutOfRangeException from the list,
        ''' while the real collections throw IndexOutOfRangeException.
        ''' </summary>
        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return Items(IndexOf(parameterName))
        End Function
        Public Overrides Function IndexOf(value As Object) As Integer
            Return Items.IndexOf(TryCast(value, DbParameter))
        End Function
        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return Items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function
        Public Overrides Sub Insert(index As Integer, value As Object)
            Items.Insert(index, DirectCast(value, DbParameter))
        End Sub
        Public Overrides Sub Remove(value As Object)
            Items.Remove(TryCast(value, DbParameter))
        End Sub
        Public Overrides Sub RemoveAt(index As Integer)
            Items.RemoveAt(index)
        End Sub
        Public Overrides Sub RemoveAt(parameterName As String)
            Items.RemoveAt(IndexOf(parameterName))
        End Sub
        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            Items(index) = value
        End Sub
        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            Items(IndexOf(parameterName)) = value
        End Sub
    End Class

    ''' <summary>The rows of a statement, read when it ran, so the engine is free again at once.</summary>
    Public MustInherit Class EngineReader
        Inherits DbDataReader
        Private ReadOnly R As DataTableReader
        Private ReadOnly Affected As Integer
        Friend Sub New(result As SqlEngine.Result)
            R = New DataTableReader(If(result.Tables.Count = 0, {New DataTable}, result.Tables.ToArray()))
            Affected = result.Affected
        End Sub
        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return R(ordinal)
            End Get
        End Property
        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return R(name)
            End Get
        End Property
        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 0
            End Get
        End Property
        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return If(R.IsClosed, 0, R.FieldCount)
            End Get
        End Property
        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return Not R.IsClosed AndAlso R.HasRows
            End Get
        End Property
        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return R.IsClosed
            End Get
        End Property
        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return Affected
            End Get
        End Property
        Public Overrides Sub Close()
            R.Close()
        End Sub
        ''' <summary>
        ''' The typed getters convert the stored value with Convert, so GetInt32 on the string "5"
        ''' returns 5; the real readers do no conversion and throw InvalidCastException.
        ''' </summary>
        Public Overrides Function GetBoolean(i As Integer) As Boolean
            Return Convert.ToBoolean(R(i))
        End Function
        Public Overrides Function GetByte(i As Integer) As Byte
            Return Convert.ToByte(R(i))
        End Function
        Public Overrides Function GetBytes(i As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Return R.GetBytes(i, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetChar(i As Integer) As Char
            Return Convert.ToChar(R(i))
        End Function
        Public Overrides Function GetChars(i As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Return R.GetChars(i, dataOffset, buffer, bufferOffset, length)
        End Function
        Public Overrides Function GetDataTypeName(i As Integer) As String
            Return R.GetDataTypeName(i)
        End Function
        Public Overrides Function GetDateTime(i As Integer) As Date
            Return Convert.ToDateTime(R(i))
        End Function
        Public Overrides Function GetDecimal(i As Integer) As Decimal
            Return Convert.ToDecimal(R(i))
        End Function
        Public Overrides Function GetDouble(i As Integer) As Double
            Return Convert.ToDouble(R(i))
        End Function
        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function
        Public Overrides Function GetFieldType(i As Integer) As Type
            Return R.GetFieldType(i)
        End Function
        Public Overrides Function GetFloat(i As Integer) As Single
            Return Convert.ToSingle(R(i))
        End Function
        Public Overrides Function GetGuid(i As Integer) As Guid
            Return R.GetGuid(i)
        End Function
        Public Overrides Function GetInt16(i As Integer) As Short
            Return Convert.ToInt16(R(i))
        End Function
        Public Overrides Function GetInt32(i As Integer) As Integer
            Return Convert.ToInt32(R(i))
        End Function
        Public Overrides Function GetInt64(i As Integer) As Long
            Return Convert.ToInt64(R(i))
        End Function
        Public Overrides Function GetName(i As Integer) As String
            Return R.GetName(i)
        End Function
        Public Overrides Function GetOrdinal(name As String) As Integer
            Return R.GetOrdinal(name)
        End Function
        Public Overrides Function GetSchemaTable() As DataTable
            Return R.GetSchemaTable()
        End Function
        Public Overrides Function GetString(i As Integer) As String
            ' A DBNull value gives an empty string here, where the real readers throw.
            Return Convert.ToString(R(i))
        End Function
        Public Overrides Function GetValue(i As Integer) As Object
            Return R.GetValue(i)
        End Function
        Public Overrides Function GetValues(values() As Object) As Integer
            Return R.GetValues(values)
        End Function
        Public Overrides Function IsDBNull(i As Integer) As Boolean
            Return R.IsDBNull(i)
        End Function
        Public Overrides Function NextResult() As Boolean
            Return R.NextResult()
        End Function
        Public Overrides Function Read() As Boolean
            Return R.Read()
        End Function
    End Class
End Namespace
