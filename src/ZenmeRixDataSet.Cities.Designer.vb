Option Strict Off
Option Explicit On

' The parts of the typed DataSet's Cities table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class CitiesDataTable
        Inherits Global.System.Data.TypedTableBase(Of CitiesRow)

        Private columnCountryID As Global.System.Data.DataColumn
        Private columnCKey As Global.System.Data.DataColumn
        Private columnCCode As Global.System.Data.DataColumn
        Private columnAName As Global.System.Data.DataColumn
        Private columnID As Global.System.Data.DataColumn
        Private columnCity As Global.System.Data.DataColumn
        Private columnnamC As Global.System.Data.DataColumn
        Private columnnamB As Global.System.Data.DataColumn
        Private columnCountry_Kod As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2564)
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

        Public ReadOnly Property CountryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountryID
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As CitiesRow
            Get
                Return CType(Me.Rows(index),CitiesRow)
            End Get
        End Property

        Public Event CitiesRowChanging As CitiesRowChangeEventHandler

        Public Event CitiesRowChanged As CitiesRowChangeEventHandler

        Public Event CitiesRowDeleting As CitiesRowChangeEventHandler

        Public Event CitiesRowDeleted As CitiesRowChangeEventHandler

        Public Overloads Sub AddCitiesRow(ByVal row As CitiesRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByID(ByVal ID As Integer) As CitiesRow
            Return CType(Me.Rows.Find(New Object() {ID}),CitiesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CitiesDataTable = CType(MyBase.Clone,CitiesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CitiesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCountryID = MyBase.Columns("CountryID")
            Me.columnCKey = MyBase.Columns("CKey")
            Me.columnCCode = MyBase.Columns("CCode")
            Me.columnAName = MyBase.Columns("AName")
            Me.columnID = MyBase.Columns("ID")
            Me.columnCity = MyBase.Columns("City")
            Me.columnnamC = MyBase.Columns("namC")
            Me.columnnamB = MyBase.Columns("namB")
            Me.columnCountry_Kod = MyBase.Columns("Country_Kod")
            Me.columnCity_Name = MyBase.Columns("City_Name")
            Me.columnCode = MyBase.Columns("Code")
            Me.columnCity_Str = MyBase.Columns("City_Str")
            Me.columnTel_Code = MyBase.Columns("Tel_Code")
            Me.columnMoney_Name = MyBase.Columns("Money_Name")
            Me.columnCountrY_ID = MyBase.Columns("CountrY_ID")
            Me.columnDistrict = MyBase.Columns("District")
            Me.columnKhTar_Add = MyBase.Columns("KhTar_Add")
            Me.columnCityName = MyBase.Columns("CityName")
            Me.columnKafel = MyBase.Columns("Kafel")
            Me.columnNAM = MyBase.Columns("NAM")
            Me.columnEmlak = MyBase.Columns("Emlak")
            Me.columnName = MyBase.Columns("Name")
            Me.columnNameA = MyBase.Columns("NameA")
            Me.columnGrMoasas = MyBase.Columns("GrMoasas")
            Me.columnMk = MyBase.Columns("Mk")
            Me.columnDescs = MyBase.Columns("Descs")
            Me.columnالاسم = MyBase.Columns("الاسم")
        End Sub

        Private columnCity_Name As Global.System.Data.DataColumn
        Private columnCode As Global.System.Data.DataColumn
        Private columnCity_Str As Global.System.Data.DataColumn
        Private columnTel_Code As Global.System.Data.DataColumn
        Private columnMoney_Name As Global.System.Data.DataColumn
        Private columnCountrY_ID As Global.System.Data.DataColumn
        Private columnDistrict As Global.System.Data.DataColumn
        Private columnKhTar_Add As Global.System.Data.DataColumn
        Private columnCityName As Global.System.Data.DataColumn
        Private columnKafel As Global.System.Data.DataColumn
        Private columnNAM As Global.System.Data.DataColumn
        Private columnEmlak As Global.System.Data.DataColumn
        Private columnName As Global.System.Data.DataColumn
        Private columnNameA As Global.System.Data.DataColumn
        Private columnGrMoasas As Global.System.Data.DataColumn
        Private columnMk As Global.System.Data.DataColumn
        Private columnDescs As Global.System.Data.DataColumn
        Private columnالاسم As Global.System.Data.DataColumn

        Private Sub InitClass()
            Me.columnCountryID = New Global.System.Data.DataColumn("CountryID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryID)
            Me.columnCKey = New Global.System.Data.DataColumn("CKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCKey)
            Me.columnCCode = New Global.System.Data.DataColumn("CCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCCode)
            Me.columnAName = New Global.System.Data.DataColumn("AName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAName)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnnamC = New Global.System.Data.DataColumn("namC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnamC)
            Me.columnnamB = New Global.System.Data.DataColumn("namB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnamB)
            Me.columnCountry_Kod = New Global.System.Data.DataColumn("Country_Kod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry_Kod)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnCity_Name = New Global.System.Data.DataColumn("City_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity_Name)
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnCity_Str = New Global.System.Data.DataColumn("City_Str", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity_Str)
            Me.columnTel_Code = New Global.System.Data.DataColumn("Tel_Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Code)
            Me.columnMoney_Name = New Global.System.Data.DataColumn("Money_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoney_Name)
            Me.columnCountrY_ID = New Global.System.Data.DataColumn("CountrY_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountrY_ID)
            Me.columnDistrict = New Global.System.Data.DataColumn("District", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistrict)
            Me.columnKhTar_Add = New Global.System.Data.DataColumn("KhTar_Add", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKhTar_Add)
            Me.columnCityName = New Global.System.Data.DataColumn("CityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCityName)
            Me.columnKafel = New Global.System.Data.DataColumn("Kafel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKafel)
            Me.columnNAM = New Global.System.Data.DataColumn("NAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAM)
            Me.columnEmlak = New Global.System.Data.DataColumn("Emlak", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmlak)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnNameA = New Global.System.Data.DataColumn("NameA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameA)
            Me.columnGrMoasas = New Global.System.Data.DataColumn("GrMoasas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrMoasas)
            Me.columnMk = New Global.System.Data.DataColumn("Mk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMk)
            Me.columnDescs = New Global.System.Data.DataColumn("Descs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescs)
            Me.columnالاسم = New Global.System.Data.DataColumn("الاسم", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالاسم)
        End Sub

        Public Function NewCitiesRow() As CitiesRow
            Return CType(Me.NewRow,CitiesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CitiesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CitiesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CitiesRowChanged(Me, New CitiesRowChangeEvent(CType(e.Row,CitiesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CitiesRowChanging(Me, New CitiesRowChangeEvent(CType(e.Row,CitiesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CitiesRowDeleted(Me, New CitiesRowChangeEvent(CType(e.Row,CitiesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CitiesRowDeleting(Me, New CitiesRowChangeEvent(CType(e.Row,CitiesRow), e.Action))
        End Sub

        Public Sub RemoveCitiesRow(ByVal row As CitiesRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    Partial Public Class CitiesRow
        Inherits Global.System.Data.DataRow

        Private tableCities As CitiesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCities = CType(Me.Table,CitiesDataTable)
        End Sub

    End Class

    Public Delegate Sub CitiesRowChangeEventHandler(ByVal sender As Object, ByVal e As CitiesRowChangeEvent)

    Public Class CitiesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CitiesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CitiesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CitiesRow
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
