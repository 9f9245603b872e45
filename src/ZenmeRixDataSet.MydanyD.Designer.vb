Option Strict Off
Option Explicit On

' The parts of the typed DataSet's MydanyD table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class MydanyDDataTable
        Inherits Global.System.Data.TypedTableBase(Of MydanyDRow)

        Public Event MydanyDRowDeleted As MydanyDRowChangeEventHandler

        Public Overloads Sub AddMydanyDRow(ByVal row As MydanyDRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByID(ByVal ID As Integer) As MydanyDRow
            Return CType(Me.Rows.Find(New Object() {ID}),MydanyDRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MydanyDDataTable = CType(MyBase.Clone,MydanyDDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MydanyDDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columntbID = MyBase.Columns("tbID")
            Me.columnByan = MyBase.Columns("Byan")
        End Sub

        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columntbID = New Global.System.Data.DataColumn("tbID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntbID)
            Me.columnByan = New Global.System.Data.DataColumn("Byan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnByan)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Public Function NewMydanyDRow() As MydanyDRow
            Return CType(Me.NewRow,MydanyDRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MydanyDRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MydanyDRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MydanyDRowChanged(Me, New MydanyDRowChangeEvent(CType(e.Row,MydanyDRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MydanyDRowChanging(Me, New MydanyDRowChangeEvent(CType(e.Row,MydanyDRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MydanyDRowDeleted(Me, New MydanyDRowChangeEvent(CType(e.Row,MydanyDRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MydanyDRowDeleting(Me, New MydanyDRowChangeEvent(CType(e.Row,MydanyDRow), e.Action))
        End Sub

        Public Sub RemoveMydanyDRow(ByVal row As MydanyDRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    Partial Public Class MydanyDRow
        Inherits Global.System.Data.DataRow

        Private tableMydanyD As MydanyDDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMydanyD = CType(Me.Table,MydanyDDataTable)
        End Sub

    End Class

    Public Delegate Sub MydanyDRowChangeEventHandler(ByVal sender As Object, ByVal e As MydanyDRowChangeEvent)

    Public Class MydanyDRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MydanyDRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MydanyDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MydanyDRow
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
