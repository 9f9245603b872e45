Option Strict Off
Option Explicit On

Namespace ZenmeRixDataSetTableAdapters

    ' The parts of CustomersTableAdapter that its other files do not hold, in the generated shape. It works
    ' on the program's one connection, DataModule.Connection. Insert and Update (the other files) fill the
    ' parameters of InsertCommand (0-49) and UpdateCommand (0-49 new values, 50 the original AmelID,
    ' 51-150 an is-null flag and the original value of each column) by position.
    Partial Public Class CustomersTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private Shared ReadOnly Columns() As String = {"BranchID", "UserID", "AmelNo", "AmelNamA", "AmelNamE", "Nation", "NationalID", "IDCopy", "IqamaNo", "AmelTyp", "IDTyp", "Dat", "DatTX", "Masdrha", "Job", "WorkTel", "HomTel", "Mobil", "FaxNo", "AdresA", "AdresE", "Box", "Pbox", "CountryID", "CityID", "Emil", "URL", "Nots", "KafilNamA", "KafilNamE", "KafilNationalID", "KafilNo", "KafilDat", "KafilDatTx", "KafilMasdr", "KafilAdresA", "KafilAdresE", "KafilCountryID", "KafilCityID", "KafilBox", "KafilPbox", "KafilTel", "KafilTel2", "KafilMobil", "KafilFax", "BankNam", "BankAccNo", "PayWay", "Comision", "Dat_Now"}

        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private _connection As Global.System.Data.OleDb.OleDbConnection

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Me.Adapter.SelectCommand.Connection = value
            End Set
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Shared Function NewParameter(ByVal sourceColumn As String, ByVal version As Global.System.Data.DataRowVersion, ByVal nullMapping As Boolean) As Global.System.Data.OleDb.OleDbParameter
            Dim p As Global.System.Data.OleDb.OleDbParameter = New Global.System.Data.OleDb.OleDbParameter()
            p.ParameterName = If(version = Global.System.Data.DataRowVersion.Original, If(nullMapping, "IsNull_", "Original_"), "") & sourceColumn
            p.SourceColumn = sourceColumn
            p.SourceVersion = version
            p.SourceColumnNullMapping = nullMapping
            Return p
        End Function

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim table As Global.ZenmeRix.ZenmeRixDataSet.CustomersDataTable = New Global.ZenmeRix.ZenmeRixDataSet.CustomersDataTable()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = table.TableName
            tableMapping.ColumnMappings.Add("AmelID", table.Columns(0).ColumnName)
            For i As Integer = 0 To Columns.Length - 1
                tableMapping.ColumnMappings.Add(Columns(i), table.Columns(i + 1).ColumnName)
            Next
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.SelectCommand.Connection = Me.Connection
            Me._adapter.SelectCommand.CommandText = "SELECT [AmelID], [" & String.Join("], [", Columns) & "] FROM [Customers]"
            Me._adapter.SelectCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Customers] ([" & String.Join("], [", Columns) & "]) VALUES (" & String.Join(", ", Global.System.Linq.Enumerable.Repeat("?", Columns.Length)) & ")"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            For Each c As String In Columns
                Me._adapter.InsertCommand.Parameters.Add(NewParameter(c, Global.System.Data.DataRowVersion.Current, false))
            Next
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Dim where As String = "([AmelID] = ?)"
            For Each c As String In Columns
                where = where & " AND ((? = 1 AND [" & c & "] IS NULL) OR ([" & c & "] = ?))"
            Next
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Customers] SET [" & String.Join("] = ?, [", Columns) & "] = ? WHERE (" & where & ")"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            For Each c As String In Columns
                Me._adapter.UpdateCommand.Parameters.Add(NewParameter(c, Global.System.Data.DataRowVersion.Current, false))
            Next
            Me._adapter.UpdateCommand.Parameters.Add(NewParameter("AmelID", Global.System.Data.DataRowVersion.Original, false))
            For Each c As String In Columns
                Me._adapter.UpdateCommand.Parameters.Add(NewParameter(c, Global.System.Data.DataRowVersion.Original, true))
                Me._adapter.UpdateCommand.Parameters.Add(NewParameter(c, Global.System.Data.DataRowVersion.Original, false))
            Next
        End Sub

        Private Sub InitConnection()
            Me._connection = Global.ZenmeRix.DataModule.Connection
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As Global.ZenmeRix.ZenmeRixDataSet.CustomersDataTable) As Integer
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        Public Overloads Overridable Function GetData() As Global.ZenmeRix.ZenmeRixDataSet.CustomersDataTable
            Dim dataTable As Global.ZenmeRix.ZenmeRixDataSet.CustomersDataTable = New Global.ZenmeRix.ZenmeRixDataSet.CustomersDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As Global.ZenmeRix.ZenmeRixDataSet.CustomersDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
    End Class

End Namespace
