' Stand-in for System.Data.OleDb (the Jet/ACE OLE DB providers and SQLOLEDB), which Mono doesn't
' implement: the members the program calls, over SQLite through StandIn.Data.SqlEngine. Parameters
' are positional "?" as in OLE DB; every engine error is an OleDbException.
Imports System.Data.Common
Imports ZenmeRix.StandIn.Data

Namespace Global.System.Data.OleDb
    Public NotInheritable Class OleDbConnection
        Inherits EngineConnection
        Public Sub New()
        End Sub
        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub
        Friend Overrides ReadOnly Property IsSqlClient As Boolean
            Get
                Return False
            End Get
        End Property
        Friend Overrides Function Fail(message As String, inner As Exception) As DbException
            Return If(TryCast(inner, OleDbException), New OleDbException(message, inner))
        End Function
        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function
    End Class

    Public NotInheritable Class OleDbCommand
        Inherits EngineCommand
        Private ReadOnly Params As New OleDbParameterCollection
        Public Sub New()
        End Sub
        Public Sub New(cmdText As String)
            CommandText = cmdText
        End Sub
        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub
        Public Shadows Property Connection As OleDbConnection
            Get
                Return DirectCast(DbConnection, OleDbConnection)
            End Get
            Set(value As OleDbConnection)
                DbConnection = value
            End Set
        End Property
        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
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
            Return New OleDbParameter()
        End Function
        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return DirectCast(ExecuteDbDataReader(CommandBehavior.Default), OleDbDataReader)
        End Function
        Friend Overrides Function NewReader(result As SqlEngine.Result) As EngineReader
            Return New OleDbDataReader(result)
        End Function
    End Class

    Public NotInheritable Class OleDbParameter
        Inherits EngineParameter
        Public Sub New()
        End Sub
        Public Sub New(name As String, value As Object)
            ParameterName = name
            Me.Value = value
        End Sub
    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits EngineParameterCollection
        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Dim p As New OleDbParameter(parameterName, value)
            Add(p)
            Return p
        End Function
    End Class

    Public NotInheritable Class OleDbDataReader
        Inherits EngineReader
        Friend Sub New(result As SqlEngine.Result)
            MyBase.New(result)
        End Sub
    End Class

    Public NotInheritable Class OleDbDataAdapter
        Inherits DbDataAdapter
        Public Sub New()
        End Sub
        Public Sub New(selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub
        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub
        Public Sub New(selectCommandText As String, selectConnectionString As String)
            SelectCommand = New OleDbCommand(selectCommandText, New OleDbConnection(selectConnectionString))
        End Sub
        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property
        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property
        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property
        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

    ''' <summary>Every error of the engine behind an OleDbConnection.</summary>
    Public NotInheritable Class OleDbException
        Inherits DbException
        ''' <summary>
        ''' Only a message and an inner exception are kept, while the real OleDbException also
        ''' carries an ErrorCode and an Errors collection of provider errors.
        ''' </summary>
        Friend Sub New(message As String, inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class
End Namespace
