Option Strict Off
Option Explicit On

' The parts of the typed DataSet's Mydany table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class MydanyDataTable
        Inherits Global.System.Data.TypedTableBase(Of MydanyRow)

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3172)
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
                Return Me.Dak1YX5uI4c
            End Get
        End Property

        Public ReadOnly Property BranchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.gi91YiTE32X
            End Get
        End Property

        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.adV1YgPInMa
            End Get
        End Property

        Public ReadOnly Property AqarNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.WJw1YdiaRRJ
            End Get
        End Property

        Public ReadOnly Property AqarNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.uEO1YVdw7BO
            End Get
        End Property

        Public ReadOnly Property TypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.iSK1YpG3cAF
            End Get
        End Property

        Public ReadOnly Property DatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Ird1YUffbjT
            End Get
        End Property

        Public ReadOnly Property DatTxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Jo21Y3Wj9AS
            End Get
        End Property

        Public ReadOnly Property MountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.GdW1YWVxrv4
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As MydanyRow
            Get
                Return CType(Me.Rows(index),MydanyRow)
            End Get
        End Property

        Public Event MydanyRowChanging As MydanyRowChangeEventHandler

        Public Event MydanyRowChanged As MydanyRowChangeEventHandler

        Public Event MydanyRowDeleting As MydanyRowChangeEventHandler

        Public Event MydanyRowDeleted As MydanyRowChangeEventHandler

        Public Overloads Sub AddMydanyRow(ByVal row As MydanyRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByID(ByVal ID As Integer) As MydanyRow
            Return CType(Me.Rows.Find(New Object() {ID}),MydanyRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MydanyDataTable = CType(MyBase.Clone,MydanyDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MydanyDataTable()
        End Function

        Friend Sub InitVars()
            Me.Dak1YX5uI4c = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(9600))
            Me.gi91YiTE32X = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4774))
            Me.adV1YgPInMa = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4794))
            Me.dhN1YDqrrb4 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(122282))
            Me.gqC1Y94nnbq = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(122292))
            Me.das1YMIXF0v = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(122304))
            Me.ST51YcwAPPv = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(122316))
            Me.WJw1YdiaRRJ = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7954))
            Me.uEO1YVdw7BO = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7970))
            Me.Knd1YuDw3ol = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(122328))
            Me.Hne1YSRYLVo = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(122342))
            Me.TR91Yo3pLaC = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(122354))
            Me.iSK1YpG3cAF = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4828))
            Me.Ird1YUffbjT = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8024))
            Me.Jo21Y3Wj9AS = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8034))
            Me.GdW1YWVxrv4 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(74578))
            Me.IUC1YBaLRqs = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(85746))
            Me.QrV1Y20hPZD = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45370))
        End Sub

    End Class

    Partial Public Class MydanyRow
        Inherits Global.System.Data.DataRow

        Private tableMydany As MydanyDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMydany = CType(Me.Table,MydanyDataTable)
        End Sub

    End Class

    Public Delegate Sub MydanyRowChangeEventHandler(ByVal sender As Object, ByVal e As MydanyRowChangeEvent)

    Public Class MydanyRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MydanyRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MydanyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MydanyRow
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
