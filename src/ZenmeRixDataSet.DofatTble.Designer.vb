Option Strict Off
Option Explicit On

' The parts of the typed DataSet's DofatTble table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class DofatTbleDataTable
        Inherits Global.System.Data.TypedTableBase(Of DofatTbleRow)

        Private columnID As Global.System.Data.DataColumn
        Private columnDofatID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2638)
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

        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        Public ReadOnly Property DofatIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofatID
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DofatTbleRow
            Get
                Return CType(Me.Rows(index),DofatTbleRow)
            End Get
        End Property

        Public Event DofatTbleRowChanging As DofatTbleRowChangeEventHandler

        Public Event DofatTbleRowChanged As DofatTbleRowChangeEventHandler

        Public Event DofatTbleRowDeleting As DofatTbleRowChangeEventHandler

        Public Event DofatTbleRowDeleted As DofatTbleRowChangeEventHandler

        Public Overloads Sub AddDofatTbleRow(ByVal row As DofatTbleRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByID(ByVal ID As Integer) As DofatTbleRow
            Return CType(Me.Rows.Find(New Object() {ID}),DofatTbleRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DofatTbleDataTable = CType(MyBase.Clone,DofatTbleDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DofatTbleDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDofatID = MyBase.Columns("DofatID")
        End Sub

        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDofatID = New Global.System.Data.DataColumn("DofatID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDofatID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Public Function NewDofatTbleRow() As DofatTbleRow
            Return CType(Me.NewRow,DofatTbleRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DofatTbleRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DofatTbleRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DofatTbleRowChanged(Me, New DofatTbleRowChangeEvent(CType(e.Row,DofatTbleRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DofatTbleRowChanging(Me, New DofatTbleRowChangeEvent(CType(e.Row,DofatTbleRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DofatTbleRowDeleted(Me, New DofatTbleRowChangeEvent(CType(e.Row,DofatTbleRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DofatTbleRowDeleting(Me, New DofatTbleRowChangeEvent(CType(e.Row,DofatTbleRow), e.Action))
        End Sub

        Public Sub RemoveDofatTbleRow(ByVal row As DofatTbleRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    Partial Public Class DofatTbleRow
        Inherits Global.System.Data.DataRow

        Private tableDofatTble As DofatTbleDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDofatTble = CType(Me.Table,DofatTbleDataTable)
        End Sub

    End Class

    Public Delegate Sub DofatTbleRowChangeEventHandler(ByVal sender As Object, ByVal e As DofatTbleRowChangeEvent)

    Public Class DofatTbleRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DofatTbleRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DofatTbleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DofatTbleRow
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
