Option Strict Off
Option Explicit On

' The parts of the typed DataSet's Syana table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class SyanaDataTable
        Inherits Global.System.Data.TypedTableBase(Of SyanaRow)

        Private columnBranchID As Global.System.Data.DataColumn
        Private columnID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2986)
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property BranchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBranchID
            End Get
        End Property

        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SyanaRow
            Get
                Return CType(Me.Rows(index),SyanaRow)
            End Get
        End Property

        Public Event SyanaRowChanging As SyanaRowChangeEventHandler

        Public Event SyanaRowChanged As SyanaRowChangeEventHandler

        Public Event SyanaRowDeleting As SyanaRowChangeEventHandler

        Public Event SyanaRowDeleted As SyanaRowChangeEventHandler

        Public Overloads Sub AddSyanaRow(ByVal row As SyanaRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByID(ByVal ID As Integer) As SyanaRow
            Return CType(Me.Rows.Find(New Object() {ID}),SyanaRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SyanaDataTable = CType(MyBase.Clone,SyanaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SyanaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnBranchID = MyBase.Columns("BranchID")
            Me.columnID = MyBase.Columns("ID")
            Me.columnName = MyBase.Columns("Name")
        End Sub

        Private columnName As Global.System.Data.DataColumn

        Private Sub InitClass()
            Me.columnBranchID = New Global.System.Data.DataColumn("BranchID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranchID)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
        End Sub

        Public Function NewSyanaRow() As SyanaRow
            Return CType(Me.NewRow,SyanaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SyanaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SyanaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SyanaRowChanged(Me, New SyanaRowChangeEvent(CType(e.Row,SyanaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SyanaRowChanging(Me, New SyanaRowChangeEvent(CType(e.Row,SyanaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SyanaRowDeleted(Me, New SyanaRowChangeEvent(CType(e.Row,SyanaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SyanaRowDeleting(Me, New SyanaRowChangeEvent(CType(e.Row,SyanaRow), e.Action))
        End Sub

        Public Sub RemoveSyanaRow(ByVal row As SyanaRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    Partial Public Class SyanaRow
        Inherits Global.System.Data.DataRow

        Private tableSyana As SyanaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSyana = CType(Me.Table,SyanaDataTable)
        End Sub

    End Class

    Public Delegate Sub SyanaRowChangeEventHandler(ByVal sender As Object, ByVal e As SyanaRowChangeEvent)

    Public Class SyanaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SyanaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SyanaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SyanaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
