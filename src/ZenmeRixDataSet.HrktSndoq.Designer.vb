Option Strict Off
Option Explicit On

' The parts of the typed DataSet's HrktSndoq table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class HrktSndoqDataTable
        Inherits Global.System.Data.TypedTableBase(Of HrktSndoqRow)

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3112)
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

        Public ReadOnly Property SandNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSandNo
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

        Public ReadOnly Property NamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNam
            End Get
        End Property

        Public ReadOnly Property AqarNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAqarNamA
            End Get
        End Property

        Public ReadOnly Property MoqablColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoqabl
            End Get
        End Property

        Public ReadOnly Property PayWayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayWay
            End Get
        End Property

        Public ReadOnly Property SheqNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSheqNo
            End Get
        End Property

        Public ReadOnly Property BankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBank
            End Get
        End Property

        Public ReadOnly Property SheqDatTxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSheqDatTx
            End Get
        End Property

        Public ReadOnly Property SheqDatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSheqDat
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

        Public ReadOnly Property AqarIdMultiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAqarIdMulti
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As HrktSndoqRow
            Get
                Return CType(Me.Rows(index),HrktSndoqRow)
            End Get
        End Property

    End Class

    Partial Public Class HrktSndoqRow
        Inherits Global.System.Data.DataRow

        Private tableHrktSndoq As HrktSndoqDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableHrktSndoq = CType(Me.Table,HrktSndoqDataTable)
        End Sub

    End Class

    Public Delegate Sub HrktSndoqRowChangeEventHandler(ByVal sender As Object, ByVal e As HrktSndoqRowChangeEvent)

    Public Class HrktSndoqRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As HrktSndoqRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As HrktSndoqRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As HrktSndoqRow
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
