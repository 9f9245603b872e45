Option Strict Off
Option Explicit On

' The parts of the typed DataSet's Malak table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class MalakDataTable
        Inherits Global.System.Data.TypedTableBase(Of MalakRow)

        Private columnMalkID As Global.System.Data.DataColumn
        Private columnBranchId As Global.System.Data.DataColumn
        Private columnUserID As Global.System.Data.DataColumn
        Private columnMalkNo As Global.System.Data.DataColumn
        Private columnMalkNamA As Global.System.Data.DataColumn
        Private columnMalkNamE As Global.System.Data.DataColumn
        Private columnNation As Global.System.Data.DataColumn
        Private columnNationalID As Global.System.Data.DataColumn
        Private columnIqamaNo As Global.System.Data.DataColumn
        Private columnDat As Global.System.Data.DataColumn
        Private columnDatTx As Global.System.Data.DataColumn
        Private columnMasdrha As Global.System.Data.DataColumn
        Private columnJob As Global.System.Data.DataColumn
        Private columnWorkTel As Global.System.Data.DataColumn
        Private columnHomTel As Global.System.Data.DataColumn
        Private columnMobil As Global.System.Data.DataColumn
        Private columnFaxNo As Global.System.Data.DataColumn
        Private columnAdresA As Global.System.Data.DataColumn
        Private columnAdresE As Global.System.Data.DataColumn
        Private columnCountryID As Global.System.Data.DataColumn
        Private columnCityID As Global.System.Data.DataColumn
        Private columnEmil As Global.System.Data.DataColumn
        Private columnURL As Global.System.Data.DataColumn
        Private columnBox As Global.System.Data.DataColumn
        Private columnPBox As Global.System.Data.DataColumn
        Private columnBankNam As Global.System.Data.DataColumn
        Private columnBankAccNo As Global.System.Data.DataColumn
        Private columnPayWay As Global.System.Data.DataColumn
        Private columnComision As Global.System.Data.DataColumn
        Private columnComision_total As Global.System.Data.DataColumn
        Private columnNots As Global.System.Data.DataColumn
        Private columnDat_Now As Global.System.Data.DataColumn
        Private columnIDTyp As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2704)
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

        Public ReadOnly Property MalkIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMalkID
            End Get
        End Property

        Public ReadOnly Property BranchIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBranchId
            End Get
        End Property

        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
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

        Public ReadOnly Property NationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNation
            End Get
        End Property

        Public ReadOnly Property NationalIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNationalID
            End Get
        End Property

        Public ReadOnly Property IqamaNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIqamaNo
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

        Public ReadOnly Property MasdrhaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasdrha
            End Get
        End Property

        Public ReadOnly Property JobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJob
            End Get
        End Property

        Public ReadOnly Property WorkTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkTel
            End Get
        End Property

        Public ReadOnly Property HomTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomTel
            End Get
        End Property

        Public ReadOnly Property MobilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobil
            End Get
        End Property

        Public ReadOnly Property FaxNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaxNo
            End Get
        End Property

        Public ReadOnly Property AdresAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdresA
            End Get
        End Property

        Public ReadOnly Property AdresEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdresE
            End Get
        End Property

        Public ReadOnly Property CountryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryID
            End Get
        End Property

        Public ReadOnly Property CityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCityID
            End Get
        End Property

        Public ReadOnly Property EmilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmil
            End Get
        End Property

        Public ReadOnly Property URLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnURL
            End Get
        End Property

        Public ReadOnly Property BoxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBox
            End Get
        End Property

        Public ReadOnly Property PBoxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPBox
            End Get
        End Property

        Public ReadOnly Property BankNamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankNam
            End Get
        End Property

        Public ReadOnly Property BankAccNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAccNo
            End Get
        End Property

        Public ReadOnly Property PayWayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayWay
            End Get
        End Property

        Public ReadOnly Property ComisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComision
            End Get
        End Property

        Public ReadOnly Property NotsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNots
            End Get
        End Property

        Public ReadOnly Property Dat_NowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDat_Now
            End Get
        End Property

        Public ReadOnly Property IDTypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDTyp
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As MalakRow
            Get
                Return CType(Me.Rows(index),MalakRow)
            End Get
        End Property

        Public Event MalakRowChanging As MalakRowChangeEventHandler

        Public Event MalakRowChanged As MalakRowChangeEventHandler

        Public Function NewMalakRow() As MalakRow
            Return CType(Me.NewRow,MalakRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MalakRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MalakRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MalakRowChanged(Me, New MalakRowChangeEvent(CType(e.Row,MalakRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MalakRowChanging(Me, New MalakRowChangeEvent(CType(e.Row,MalakRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MalakRowDeleted(Me, New MalakRowChangeEvent(CType(e.Row,MalakRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MalakRowDeleting(Me, New MalakRowChangeEvent(CType(e.Row,MalakRow), e.Action))
        End Sub

        Public Sub RemoveMalakRow(ByVal row As MalakRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    Partial Public Class MalakRow
        Inherits Global.System.Data.DataRow

        Private tableMalak As MalakDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMalak = CType(Me.Table,MalakDataTable)
        End Sub

    End Class

    Public Delegate Sub MalakRowChangeEventHandler(ByVal sender As Object, ByVal e As MalakRowChangeEvent)

    Public Class MalakRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MalakRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MalakRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MalakRow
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
