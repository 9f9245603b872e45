Option Strict Off
Option Explicit On

' The parts of the typed DataSet's Shrot table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class ShrotDataTable
        Inherits Global.System.Data.TypedTableBase(Of ShrotRow)

        Private columnBranchID As Global.System.Data.DataColumn
        Private columnUsrID As Global.System.Data.DataColumn
        Private columnYrID As Global.System.Data.DataColumn
        Private columnLst As Global.System.Data.DataColumn
        Private columnArg As Global.System.Data.DataColumn
        Private columnNme As Global.System.Data.DataColumn
        Private columnBayan As Global.System.Data.DataColumn
        Private columnID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2932)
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

        Public ReadOnly Property BayanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBayan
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As ShrotRow
            Get
                Return CType(Me.Rows(index),ShrotRow)
            End Get
        End Property

        Public Event ShrotRowChanging As ShrotRowChangeEventHandler

        Public Event ShrotRowChanged As ShrotRowChangeEventHandler

        Public Event ShrotRowDeleting As ShrotRowChangeEventHandler

        Public Event ShrotRowDeleted As ShrotRowChangeEventHandler

        Public Overloads Sub AddShrotRow(ByVal row As ShrotRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByID(ByVal ID As Integer) As ShrotRow
            Return CType(Me.Rows.Find(New Object() {ID}),ShrotRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ShrotDataTable = CType(MyBase.Clone,ShrotDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ShrotDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnBranchID = MyBase.Columns("BranchID")
            Me.columnUsrID = MyBase.Columns("UsrID")
            Me.columnYrID = MyBase.Columns("YrID")
            Me.columnLst = MyBase.Columns("Lst")
            Me.columnArg = MyBase.Columns("Arg")
            Me.columnNme = MyBase.Columns("Nme")
            Me.columnBayan = MyBase.Columns("Bayan")
            Me.columnID = MyBase.Columns("ID")
            Me.columnShrotNo = MyBase.Columns("ShrotNo")
            Me.columnTyp = MyBase.Columns("Typ")
        End Sub

        Private columnShrotNo As Global.System.Data.DataColumn
        Private columnTyp As Global.System.Data.DataColumn

        Private Sub InitClass()
            Me.columnBranchID = New Global.System.Data.DataColumn("BranchID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranchID)
            Me.columnUsrID = New Global.System.Data.DataColumn("UsrID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsrID)
            Me.columnYrID = New Global.System.Data.DataColumn("YrID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYrID)
            Me.columnLst = New Global.System.Data.DataColumn("Lst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLst)
            Me.columnArg = New Global.System.Data.DataColumn("Arg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArg)
            Me.columnNme = New Global.System.Data.DataColumn("Nme", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNme)
            Me.columnBayan = New Global.System.Data.DataColumn("Bayan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBayan)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnShrotNo = New Global.System.Data.DataColumn("ShrotNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShrotNo)
            Me.columnTyp = New Global.System.Data.DataColumn("Typ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyp)
        End Sub

        Public Function NewShrotRow() As ShrotRow
            Return CType(Me.NewRow,ShrotRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ShrotRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ShrotRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ShrotRowChanged(Me, New ShrotRowChangeEvent(CType(e.Row,ShrotRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ShrotRowChanging(Me, New ShrotRowChangeEvent(CType(e.Row,ShrotRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ShrotRowDeleted(Me, New ShrotRowChangeEvent(CType(e.Row,ShrotRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ShrotRowDeleting(Me, New ShrotRowChangeEvent(CType(e.Row,ShrotRow), e.Action))
        End Sub

        Public Sub RemoveShrotRow(ByVal row As ShrotRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    Partial Public Class ShrotRow
        Inherits Global.System.Data.DataRow

        Private tableShrot As ShrotDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableShrot = CType(Me.Table,ShrotDataTable)
        End Sub

    End Class

    Public Delegate Sub ShrotRowChangeEventHandler(ByVal sender As Object, ByVal e As ShrotRowChangeEvent)

    Public Class ShrotRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ShrotRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ShrotRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ShrotRow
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
