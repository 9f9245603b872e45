Option Strict Off
Option Explicit On

' The parts of the typed DataSet's ReqAqar table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class ReqAqarDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReqAqarRow)

        Private columnID As Global.System.Data.DataColumn
        Private columnInt1 As Global.System.Data.DataColumn
        Private columnInt2 As Global.System.Data.DataColumn
        Private columnText1 As Global.System.Data.DataColumn
        Private columnDate1 As Global.System.Data.DataColumn
        Private columnText2 As Global.System.Data.DataColumn
        Private columnText3 As Global.System.Data.DataColumn
        Private columnText4 As Global.System.Data.DataColumn
        Private columnText5 As Global.System.Data.DataColumn
        Private columnText6 As Global.System.Data.DataColumn
        Private columnText7 As Global.System.Data.DataColumn
        Private columnText8 As Global.System.Data.DataColumn
        Private columnInt3 As Global.System.Data.DataColumn
        Private columnInt4 As Global.System.Data.DataColumn
        Private columnText9 As Global.System.Data.DataColumn
        Private columnText10 As Global.System.Data.DataColumn
        Private columnDecimal1 As Global.System.Data.DataColumn
        Private columnText11 As Global.System.Data.DataColumn
        Private columnText12 As Global.System.Data.DataColumn
        Private columnDouble1 As Global.System.Data.DataColumn
        Private columnText13 As Global.System.Data.DataColumn
        Private columnInt5 As Global.System.Data.DataColumn
        Private columnInt6 As Global.System.Data.DataColumn
        Private columnText14 As Global.System.Data.DataColumn
        Private columnDate2 As Global.System.Data.DataColumn
        Private columnText15 As Global.System.Data.DataColumn
        Private columnText16 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2862)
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
                Return Me.columnInt1
            End Get
        End Property

        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInt2
            End Get
        End Property

        Public ReadOnly Property DatTxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText2
            End Get
        End Property

        Public ReadOnly Property MobilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText5
            End Get
        End Property

        Public ReadOnly Property EmilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText8
            End Get
        End Property

        Public ReadOnly Property CountryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInt3
            End Get
        End Property

        Public ReadOnly Property CityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInt4
            End Get
        End Property

        Public ReadOnly Property AdresAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText9
            End Get
        End Property

        Public ReadOnly Property AdresEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText10
            End Get
        End Property

        Public ReadOnly Property EgarPricColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDecimal1
            End Get
        End Property

        Public ReadOnly Property WaghhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText11
            End Get
        End Property

        Public ReadOnly Property AqarStatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText12
            End Get
        End Property

        Public ReadOnly Property MesahColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDouble1
            End Get
        End Property

        Public ReadOnly Property AqarGhrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText13
            End Get
        End Property

        Public ReadOnly Property RomAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInt5
            End Get
        End Property

        Public ReadOnly Property NationalIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInt6
            End Get
        End Property

        Public ReadOnly Property TypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText14
            End Get
        End Property

        Public ReadOnly Property Dat_NowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate2
            End Get
        End Property

        Public ReadOnly Property AqarNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText15
            End Get
        End Property

        Public ReadOnly Property AqarNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText16
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ReqAqarRow
            Get
                Return CType(Me.Rows(index),ReqAqarRow)
            End Get
        End Property

        Public Event ReqAqarRowChanging As ReqAqarRowChangeEventHandler

        Public Event ReqAqarRowChanged As ReqAqarRowChangeEventHandler

        Public Event ReqAqarRowDeleting As ReqAqarRowChangeEventHandler

        Public Event ReqAqarRowDeleted As ReqAqarRowChangeEventHandler

        Public Overloads Sub AddReqAqarRow(ByVal row As ReqAqarRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ReqAqarDataTable = CType(MyBase.Clone,ReqAqarDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ReqAqarDataTable()
        End Function

    End Class

    Partial Public Class ReqAqarRow
        Inherits Global.System.Data.DataRow

        Private tableReqAqar As ReqAqarDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReqAqar = CType(Me.Table,ReqAqarDataTable)
        End Sub

    End Class

    Public Delegate Sub ReqAqarRowChangeEventHandler(ByVal sender As Object, ByVal e As ReqAqarRowChangeEvent)

    Public Class ReqAqarRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ReqAqarRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ReqAqarRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ReqAqarRow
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
