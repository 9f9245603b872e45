' Stand-in for System.Data.SqlClient (SQL Server), which can't be reached here: the members the
' program calls, over SQLite through StandIn.Data.SqlEngine. Initial Catalog names a database file in
' the data folder (see SqlEngine.vb); parameters are named (@name); every engine error is a SqlException.
Imports System.Data.Common
Imports ZenmeRix.StandIn.Data

Namespace Global.System.Data.SqlClient
    Public NotInheritable Class SqlConnection
        Inherits EngineConnection
        Public Sub New()
        End Sub
        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub
        Friend Overrides ReadOnly Property IsSqlClient As Boolean
            Get
                Return True
            End Get
        End Property
        Friend Overrides Function Fail(message As String, inner As Exception) As DbException
            Return If(TryCast(inner, SqlException), New SqlException(message, inner))
        End Function
        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCommand("", Me)
        End Function
    End Class

    Public NotInheritable Class SqlCommand
        Inherits EngineCommand
        Private ReadOnly Params As New SqlParameterCollection
        Public Sub New()
        End Sub
        Public Sub New(cmdText As String)
            CommandText = cmdText
        End Sub
        Public Sub New(cmdText As String, connection As SqlConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub
        Public Shadows Property Connection As SqlConnection
            Get
                Return DirectCast(DbConnection, SqlConnection)
            End Get
            Set(value As SqlConnection)
                DbConnection = value
            End Set
        End Property
        Public Shadows ReadOnly Property Parameters As SqlParameterCollection
            Get
                Return Params
            End Get
        End Property
        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return Params
            End Get
        End Property
        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlParameter()
        End Function
        Public Shadows Function ExecuteReader() As SqlDataReader
            Return DirectCast(ExecuteDbDataReader(CommandBehavior.Default), SqlDataReader)
        End Function
        Friend Overrides Function NewReader(result As SqlEngine.Result) As EngineReader
            Return New SqlDataReader(result)
        End Function
    End Class

    Public NotInheritable Class SqlParameter
        Inherits EngineParameter
        Public Sub New()
        End Sub
        Public Sub New(name As String, value As Object)
            ParameterName = name
            Me.Value = value
        End Sub
    End Class

    Public NotInheritable Class SqlParameterCollection
        Inherits EngineParameterCollection
        Public Function AddWithValue(parameterName As String, value As Object) As SqlParameter
            Dim p As New SqlParameter(parameterName, value)
            Add(p)
            Return p
        End Function
    End Class

    Public NotInheritable Class SqlDataReader
        Inherits EngineReader
        Friend Sub New(result As SqlEngine.Result)
            MyBase.New(result)
        End Sub
    End Class

    Public NotInheritable Class SqlDataAdapter
        Inherits DbDataAdapter
        Public Sub New()
        End Sub
        Public Sub New(selectCommand As SqlCommand)
            Me.SelectCommand = selectCommand
        End Sub
        Public Sub New(selectCommandText As String, selectConnection As SqlConnection)
            SelectCommand = New SqlCommand(selectCommandText, selectConnection)
        End Sub
        Public Sub New(selectCommandText As String, selectConnectionString As String)
            SelectCommand = New SqlCommand(selectCommandText, New SqlConnection(selectConnectionString))
        End Sub
        Public Shadows Property SelectCommand As SqlCommand
            Get
                Return DirectCast(MyBase.SelectCommand, SqlCommand)
            End Get
            Set(value As SqlCommand)
                MyBase.SelectCommand = value
            End Set
        End Property
        Public Shadows Property InsertCommand As SqlCommand
            Get
                Return DirectCast(MyBase.InsertCommand, SqlCommand)
            End Get
            Set(value As SqlCommand)
                MyBase.InsertCommand = value
            End Set
        End Property
        Public Shadows Property UpdateCommand As SqlCommand
            Get
                Return DirectCast(MyBase.UpdateCommand, SqlCommand)
            End Get
            Set(value As SqlCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property
        Public Shadows Property DeleteCommand As SqlCommand
            Get
                Return DirectCast(MyBase.DeleteCommand, SqlCommand)
            End Get
            Set(value As SqlCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

    ''' <summary>Every error of the engine behind a SqlConnection.</summary>
    Public NotInheritable Class SqlException
        Inherits DbException
        ''' <summary>
        ''' Only a message and an inner exception are kept, while the real SqlException also reports
        ''' Number, Class, State and an Errors collection, which callers cannot read here.
        ''' </summary>
        Friend Sub New(message As String, inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class
End Namespace
