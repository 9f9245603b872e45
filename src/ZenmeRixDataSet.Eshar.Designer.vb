Option Strict Off
Option Explicit On

' The parts of the typed DataSet's Eshar table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class EsharDataTable
        Inherits Global.System.Data.TypedTableBase(Of EsharRow)

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2660)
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
                Return Me.columnAqarID
            End Get
        End Property

        Public ReadOnly Property AmelIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmelID
            End Get
        End Property

        Public ReadOnly Property MalkIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMalkID
            End Get
        End Property

        Public ReadOnly Property BranchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBranchEsharID
            End Get
        End Property

        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property

        Public ReadOnly Property DatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDat
            End Get
        End Property

        Public ReadOnly Property DatTxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatTx
            End Get
        End Property

        Public ReadOnly Property AkdNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAkdNo
            End Get
        End Property

        Public ReadOnly Property TypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTyp
            End Get
        End Property

        Public ReadOnly Property Dat_NowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDat_Now
            End Get
        End Property

        Public ReadOnly Property AqarNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAqarNo
            End Get
        End Property

        Public ReadOnly Property AqarNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAqarNamA
            End Get
        End Property

        Public ReadOnly Property MalkNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMalkNo
            End Get
        End Property

        Public ReadOnly Property MalkNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMalkNamA
            End Get
        End Property

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EsharRowDeleting(Me, New EsharRowChangeEvent(CType(e.Row,EsharRow), e.Action))
        End Sub

        Public Sub RemoveEsharRow(ByVal row As EsharRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    Partial Public Class EsharRow
        Inherits Global.System.Data.DataRow

        Private tableEshar As EsharDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEshar = CType(Me.Table,EsharDataTable)
        End Sub

    End Class

    Public Delegate Sub EsharRowChangeEventHandler(ByVal sender As Object, ByVal e As EsharRowChangeEvent)

    Public Class EsharRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As EsharRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As EsharRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As EsharRow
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
