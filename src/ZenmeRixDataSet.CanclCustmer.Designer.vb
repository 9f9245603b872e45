Option Strict Off
Option Explicit On

' The parts of the typed DataSet's CanclCustmer table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class CanclCustmerDataTable
        Inherits Global.System.Data.TypedTableBase(Of CanclCustmerRow)

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3066)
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

        Public ReadOnly Property AqarIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.LKo1Hnxh3Ma
            End Get
        End Property

        Public ReadOnly Property AmelIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.fZg1HHpMFsb
            End Get
        End Property

        Public ReadOnly Property MalkIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.UeE1H0wW53M
            End Get
        End Property

        Public ReadOnly Property BranchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.VQw1HYp4IhK
            End Get
        End Property

        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.KV91HqQHnXp
            End Get
        End Property

        Public ReadOnly Property AkdNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.lZW1HetcMsn
            End Get
        End Property

        Public ReadOnly Property TypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.CHC1HQOXWHv
            End Get
        End Property

        Public ReadOnly Property NotsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.AwE1H5NksUY
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As CanclCustmerRow
            Get
                Return CType(Me.Rows(index),CanclCustmerRow)
            End Get
        End Property

        Public Event CanclCustmerRowChanging As CanclCustmerRowChangeEventHandler

        Public Event CanclCustmerRowChanged As CanclCustmerRowChangeEventHandler

        Public Event CanclCustmerRowDeleting As CanclCustmerRowChangeEventHandler

        Public Event CanclCustmerRowDeleted As CanclCustmerRowChangeEventHandler

        Public Overloads Sub AddCanclCustmerRow(ByVal row As CanclCustmerRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CanclCustmerDataTable = CType(MyBase.Clone,CanclCustmerDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CanclCustmerDataTable()
        End Function

    End Class

    Partial Public Class CanclCustmerRow
        Inherits Global.System.Data.DataRow

        Private tableCanclCustmer As CanclCustmerDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCanclCustmer = CType(Me.Table,CanclCustmerDataTable)
        End Sub

    End Class

    Public Delegate Sub CanclCustmerRowChangeEventHandler(ByVal sender As Object, ByVal e As CanclCustmerRowChangeEvent)

    Public Class CanclCustmerRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CanclCustmerRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CanclCustmerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CanclCustmerRow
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
