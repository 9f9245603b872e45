Option Strict Off
Option Explicit On

' The parts of the typed DataSet's Mahal table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class MahalDataTable
        Inherits Global.System.Data.TypedTableBase(Of MahalRow)

        Private columnAqarID As Global.System.Data.DataColumn
        Private columnAmaerID As Global.System.Data.DataColumn
        Private columnBranchID As Global.System.Data.DataColumn
        Private columnUserID As Global.System.Data.DataColumn
        Private columnAqarNo As Global.System.Data.DataColumn
        Private columnNshatMahal As Global.System.Data.DataColumn
        Private columnSakNo As Global.System.Data.DataColumn
        Private columnDat As Global.System.Data.DataColumn
        Private columnDatTx As Global.System.Data.DataColumn
        Private columnAqarStat As Global.System.Data.DataColumn
        Private columnWaghh As Global.System.Data.DataColumn
        Private columnMoagrah As Global.System.Data.DataColumn
        Private columnSomPric As Global.System.Data.DataColumn
        Private columnEgarPric As Global.System.Data.DataColumn
        Private columnMesah As Global.System.Data.DataColumn
        Private columnNots As Global.System.Data.DataColumn
        Private columnAqarAge As Global.System.Data.DataColumn
        Private columnLinkLoction As Global.System.Data.DataColumn
        Private columnTashtebTyp As Global.System.Data.DataColumn
        Private columnTakeef As Global.System.Data.DataColumn
        Private columnRomAdd As Global.System.Data.DataColumn
        Private columnMdakhlAdd As Global.System.Data.DataColumn
        Private columnHamamatAdd As Global.System.Data.DataColumn
        Private columnKahrbaAdad As Global.System.Data.DataColumn
        Private columnDat_Now As Global.System.Data.DataColumn
        Private columnVatTax As Global.System.Data.DataColumn
        Private columnAkdNo As Global.System.Data.DataColumn
        Private columnMalkNo As Global.System.Data.DataColumn
        Private columnMalkNamA As Global.System.Data.DataColumn
        Private columnAmelNo As Global.System.Data.DataColumn
        Private columnAmelNamA As Global.System.Data.DataColumn
        Private columnAqarNam As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2690)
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

        Public ReadOnly Property AmaerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmaerID
            End Get
        End Property

        Public ReadOnly Property BranchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBranchID
            End Get
        End Property

        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property

        Public ReadOnly Property AqarNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAqarNo
            End Get
        End Property

        Public ReadOnly Property SakNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSakNo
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

        Public ReadOnly Property AqarStatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAqarStat
            End Get
        End Property

        Public ReadOnly Property WaghhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWaghh
            End Get
        End Property

        Public ReadOnly Property MoagrahColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoagrah
            End Get
        End Property

        Public ReadOnly Property SomPricColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSomPric
            End Get
        End Property

        Public ReadOnly Property EgarPricColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEgarPric
            End Get
        End Property

        Public ReadOnly Property MesahColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesah
            End Get
        End Property

        Public ReadOnly Property NotsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNots
            End Get
        End Property

        Public ReadOnly Property AqarAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAqarAge
            End Get
        End Property

        Public ReadOnly Property LinkLoctionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkLoction
            End Get
        End Property

        Public ReadOnly Property TashtebTypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTashtebTyp
            End Get
        End Property

        Public ReadOnly Property TakeefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakeef
            End Get
        End Property

        Public ReadOnly Property RomAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRomAdd
            End Get
        End Property

        Public ReadOnly Property MdakhlAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMdakhlAdd
            End Get
        End Property

        Public ReadOnly Property HamamatAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHamamatAdd
            End Get
        End Property

        Public ReadOnly Property KahrbaAdadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKahrbaAdad
            End Get
        End Property

        Public ReadOnly Property Dat_NowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDat_Now
            End Get
        End Property

        Public ReadOnly Property VatTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVatTax
            End Get
        End Property

        Public ReadOnly Property AkdNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAkdNo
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

        Public ReadOnly Property AmelNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmelNo
            End Get
        End Property

        Public ReadOnly Property AmelNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmelNamA
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As MahalRow
            Get
                Return CType(Me.Rows(index),MahalRow)
            End Get
        End Property

        Public Event MahalRowChanging As MahalRowChangeEventHandler

        Public Event MahalRowChanged As MahalRowChangeEventHandler

        Public Event MahalRowDeleting As MahalRowChangeEventHandler

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MahalRowDeleted(Me, New MahalRowChangeEvent(CType(e.Row,MahalRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MahalRowDeleting(Me, New MahalRowChangeEvent(CType(e.Row,MahalRow), e.Action))
        End Sub

        Public Sub RemoveMahalRow(ByVal row As MahalRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    Partial Public Class MahalRow
        Inherits Global.System.Data.DataRow

        Private tableMahal As MahalDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMahal = CType(Me.Table,MahalDataTable)
        End Sub

    End Class

    Public Delegate Sub MahalRowChangeEventHandler(ByVal sender As Object, ByVal e As MahalRowChangeEvent)

    Public Class MahalRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MahalRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MahalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MahalRow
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
