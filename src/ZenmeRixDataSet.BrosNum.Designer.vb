Option Strict Off
Option Explicit On

' The parts of the typed DataSet's BrosNum table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class BrosNumDataTable
        Inherits Global.System.Data.TypedTableBase(Of BrosNumRow)

        Public Event BrosNumRowDeleted As BrosNumRowChangeEventHandler

        Public Overloads Sub AddBrosNumRow(ByVal row As BrosNumRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByBrosID(ByVal BrosID As Integer) As BrosNumRow
            Return CType(Me.Rows.Find(New Object() {BrosID}),BrosNumRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BrosNumDataTable = CType(MyBase.Clone,BrosNumDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BrosNumDataTable()
        End Function

        Friend Sub InitVars()
            Me.n3010xIORsf = MyBase.Columns("BrosID")
            Me.V6a10ZVvXmZ = MyBase.Columns("BrosNO")
            Me.z1W10bAGuXj = MyBase.Columns("BrosNam")
        End Sub

        Private Sub InitClass()
            Me.n3010xIORsf = New Global.System.Data.DataColumn("BrosID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.n3010xIORsf)
            Me.V6a10ZVvXmZ = New Global.System.Data.DataColumn("BrosNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.V6a10ZVvXmZ)
            Me.z1W10bAGuXj = New Global.System.Data.DataColumn("BrosNam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.z1W10bAGuXj)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.n3010xIORsf}, true))
            Me.n3010xIORsf.AutoIncrement = true
            Me.n3010xIORsf.AutoIncrementSeed = -1
            Me.n3010xIORsf.AutoIncrementStep = -1
            Me.n3010xIORsf.AllowDBNull = false
            Me.n3010xIORsf.Unique = true
        End Sub

        Public Function NewBrosNumRow() As BrosNumRow
            Return CType(Me.NewRow,BrosNumRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BrosNumRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BrosNumRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BrosNumRowChanged(Me, New BrosNumRowChangeEvent(CType(e.Row,BrosNumRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BrosNumRowChanging(Me, New BrosNumRowChangeEvent(CType(e.Row,BrosNumRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BrosNumRowDeleted(Me, New BrosNumRowChangeEvent(CType(e.Row,BrosNumRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BrosNumRowDeleting(Me, New BrosNumRowChangeEvent(CType(e.Row,BrosNumRow), e.Action))
        End Sub

        Public Sub RemoveBrosNumRow(ByVal row As BrosNumRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    Partial Public Class BrosNumRow
        Inherits Global.System.Data.DataRow

        Private tableBrosNum As BrosNumDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBrosNum = CType(Me.Table,BrosNumDataTable)
        End Sub

    End Class

    Public Delegate Sub BrosNumRowChangeEventHandler(ByVal sender As Object, ByVal e As BrosNumRowChangeEvent)

    Public Class BrosNumRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As BrosNumRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As BrosNumRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As BrosNumRow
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
