Option Strict Off
Option Explicit On

' The parts of the typed DataSet's DofatTahsel table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class DofatTahselDataTable
        Inherits Global.System.Data.TypedTableBase(Of DofatTahselRow)

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3134)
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

        Public ReadOnly Property DofatIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.QfP10J7jleW
            End Get
        End Property

        Public ReadOnly Property AmelIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.VuB107BSYgG
            End Get
        End Property

        Public ReadOnly Property SandNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.a4U100dq5xL
            End Get
        End Property

        Public ReadOnly Property EmilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.CCM10Yyd73v
            End Get
        End Property

        Public ReadOnly Property VatTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.WNf10eCbNpj
            End Get
        End Property

        Public ReadOnly Property AqarNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Yxq10Lu977N
            End Get
        End Property

        Public ReadOnly Property AkdNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.OkG10Oqj5X6
            End Get
        End Property

        Public ReadOnly Property MalkNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.vHu10C6oivu
            End Get
        End Property

        Public ReadOnly Property AmelNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.V8V10w04u8O
            End Get
        End Property

        Public ReadOnly Property MobilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.vRB10zHK7vU
            End Get
        End Property

        Public ReadOnly Property NotsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Jl21YxDChGD
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DofatTahselRow
            Get
                Return CType(Me.Rows(index),DofatTahselRow)
            End Get
        End Property

    End Class

    Partial Public Class DofatTahselRow
        Inherits Global.System.Data.DataRow

        Private tableDofatTahsel As DofatTahselDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDofatTahsel = CType(Me.Table,DofatTahselDataTable)
        End Sub

    End Class

    Public Delegate Sub DofatTahselRowChangeEventHandler(ByVal sender As Object, ByVal e As DofatTahselRowChangeEvent)

    Public Class DofatTahselRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DofatTahselRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DofatTahselRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DofatTahselRow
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
