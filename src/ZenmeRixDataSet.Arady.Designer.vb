Option Strict Off
Option Explicit On

' The parts of the typed DataSet's Arady table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class AradyDataTable
        Inherits Global.System.Data.TypedTableBase(Of AradyRow)

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(272)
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

        Public ReadOnly Property MalkIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMalakID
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

        Public ReadOnly Property AqarNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAqarNamA
            End Get
        End Property

        Public ReadOnly Property AqarNamEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAqarNamE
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

        Public ReadOnly Property ShmalTolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShmalTol
            End Get
        End Property

        Public ReadOnly Property GnobTolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGnobTol
            End Get
        End Property

        Public ReadOnly Property ShrqTolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShrqTol
            End Get
        End Property

        Public ReadOnly Property GrbTolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrbTol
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

        Public ReadOnly Property LinkLoctionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkLoction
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As AradyRow
            Get
                Return CType(Me.Rows(index),AradyRow)
            End Get
        End Property

        Public Event AradyRowChanging As AradyRowChangeEventHandler

        Private columnHojratStra As Global.System.Data.DataColumn
        Private columnMro_O_Tx As Global.System.Data.DataColumn
        Private columnAslfl As Global.System.Data.DataColumn
        Private columnTsrf As Global.System.Data.DataColumn
        Private columnMapTx As Global.System.Data.DataColumn
        Private columnNotes As Global.System.Data.DataColumn
        Private columnMsah As Global.System.Data.DataColumn
        Private columnAqar_Sartage As Global.System.Data.DataColumn
        Private columnShmal As Global.System.Data.DataColumn
        Private columnShrq As Global.System.Data.DataColumn
        Private columnGnob As Global.System.Data.DataColumn
        Private columnAqarNoS As Global.System.Data.DataColumn
        Private columnAqarAddTafsel As Global.System.Data.DataColumn
        Private columnCity As Global.System.Data.DataColumn
        Private columnCountry As Global.System.Data.DataColumn
        Private columnMlkName_NS As Global.System.Data.DataColumn
        Private columnMlkNoN As Global.System.Data.DataColumn
        Private columnSakDate As Global.System.Data.DataColumn
        Private columnWaghhdhNo As Global.System.Data.DataColumn
        Private columnVatAqar As Global.System.Data.DataColumn
        Private columnEgarAqar As Global.System.Data.DataColumn
        Private columnsomPriceAqar As Global.System.Data.DataColumn
        Private columnMlkNo As Global.System.Data.DataColumn
        Private columnContractNo As Global.System.Data.DataColumn
        Private columnAqarLock As Global.System.Data.DataColumn
        Private columnidardy As Global.System.Data.DataColumn
        Private columncodeAqar As Global.System.Data.DataColumn
        Private columnNamAqar As Global.System.Data.DataColumn
        Private columnMalkName As Global.System.Data.DataColumn
        Private columnpriceeegar As Global.System.Data.DataColumn
        Private columnPrice As Global.System.Data.DataColumn
        Private columnmsaha As Global.System.Data.DataColumn
        Private columnazqa As Global.System.Data.DataColumn
        Private columnsharqtol As Global.System.Data.DataColumn
        Private columngharbtol As Global.System.Data.DataColumn
        Private columnkharaba As Global.System.Data.DataColumn
        Private columnma As Global.System.Data.DataColumn
        Private columnaasfalt As Global.System.Data.DataColumn

        Private Sub InitClass()
            Me.columnAqarID = New Global.System.Data.DataColumn(StringTable.Strings.GetString(4758), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarID)
            Me.columnMalakID = New Global.System.Data.DataColumn(StringTable.Strings.GetString(4742), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalakID)
            Me.columnBranchID = New Global.System.Data.DataColumn(StringTable.Strings.GetString(4774), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranchID)
            Me.columnUserID = New Global.System.Data.DataColumn(StringTable.Strings.GetString(4794), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnAqarNo = New Global.System.Data.DataColumn(StringTable.Strings.GetString(7954), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarNo)
            Me.columnAqarNamA = New Global.System.Data.DataColumn(StringTable.Strings.GetString(7970), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarNamA)
            Me.columnAqarNamE = New Global.System.Data.DataColumn(StringTable.Strings.GetString(7990), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarNamE)
            Me.columnSakNo = New Global.System.Data.DataColumn(StringTable.Strings.GetString(8010), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSakNo)
            Me.columnDat = New Global.System.Data.DataColumn(StringTable.Strings.GetString(8024), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDat)
            Me.columnDatTx = New Global.System.Data.DataColumn(StringTable.Strings.GetString(8034), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatTx)
            Me.columnAqarStat = New Global.System.Data.DataColumn(StringTable.Strings.GetString(8048), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarStat)
            Me.columnRkhstBna = New Global.System.Data.DataColumn(StringTable.Strings.GetString(9072), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRkhstBna)
            Me.columnWaghh = New Global.System.Data.DataColumn(StringTable.Strings.GetString(8068), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaghh)
            Me.columnMoagrah = New Global.System.Data.DataColumn(StringTable.Strings.GetString(8082), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoagrah)
            Me.columnSomPric = New Global.System.Data.DataColumn(StringTable.Strings.GetString(8100), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSomPric)
            Me.columnEgarPric = New Global.System.Data.DataColumn(StringTable.Strings.GetString(8118), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEgarPric)
            Me.columnShmalTol = New Global.System.Data.DataColumn(StringTable.Strings.GetString(8138), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShmalTol)
            Me.columnGnobTol = New Global.System.Data.DataColumn(StringTable.Strings.GetString(8158), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGnobTol)
            Me.columnShrqTol = New Global.System.Data.DataColumn(StringTable.Strings.GetString(8176), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShrqTol)
            Me.columnGrbTol = New Global.System.Data.DataColumn(StringTable.Strings.GetString(8194), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrbTol)
            Me.columnMesah = New Global.System.Data.DataColumn(StringTable.Strings.GetString(8210), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesah)
            Me.columnNots = New Global.System.Data.DataColumn(StringTable.Strings.GetString(8224), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNots)
            Me.columnAdresA = New Global.System.Data.DataColumn(StringTable.Strings.GetString(8236), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresA)
            Me.columnAdresE = New Global.System.Data.DataColumn(StringTable.Strings.GetString(8252), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresE)
            Me.columnCountryID = New Global.System.Data.DataColumn(StringTable.Strings.GetString(8268), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryID)
            Me.columnCityID = New Global.System.Data.DataColumn(StringTable.Strings.GetString(8290), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCityID)
            Me.columnLinkLoction = New Global.System.Data.DataColumn(StringTable.Strings.GetString(8324), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkLoction)
            Me.columnMrafqeokhra = New Global.System.Data.DataColumn(StringTable.Strings.GetString(9092), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMrafqeokhra)
            Me.columnKhraba = New Global.System.Data.DataColumn(StringTable.Strings.GetString(9118), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKhraba)
            Me.columnMaa = New Global.System.Data.DataColumn(StringTable.Strings.GetString(9134), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaa)
            Me.columnNor = New Global.System.Data.DataColumn(StringTable.Strings.GetString(9144), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNor)
            Me.columnAsflt = New Global.System.Data.DataColumn(StringTable.Strings.GetString(9154), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAsflt)
            Me.columnTasrif = New Global.System.Data.DataColumn(StringTable.Strings.GetString(9168), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTasrif)
            Me.columnDat_Now = New Global.System.Data.DataColumn(StringTable.Strings.GetString(4858), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDat_Now)
            Me.columnVatTax = New Global.System.Data.DataColumn(StringTable.Strings.GetString(8600), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVatTax)
            Me.columnAkdNo = New Global.System.Data.DataColumn(StringTable.Strings.GetString(8616), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAkdNo)
            Me.columnMalkNo = New Global.System.Data.DataColumn(StringTable.Strings.GetString(8630), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalkNo)
            Me.columnMalkNamA = New Global.System.Data.DataColumn(StringTable.Strings.GetString(8646), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalkNamA)
            Me.columnAmelNo = New Global.System.Data.DataColumn(StringTable.Strings.GetString(8666), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmelNo)
            Me.columnAmelNamA = New Global.System.Data.DataColumn(StringTable.Strings.GetString(8682), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmelNamA)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(404516), New Global.System.Data.DataColumn() {Me.columnAqarID}, true))
            Me.columnAqarID.AutoIncrement = true
            Me.columnAqarID.AutoIncrementSeed = -1
            Me.columnAqarID.AutoIncrementStep = -1
            Me.columnAqarID.AllowDBNull = false
            Me.columnAqarID.Unique = true
            Me.columnAqarNo.MaxLength = 20
            Me.columnAqarNamA.MaxLength = 60
            Me.columnAqarNamE.MaxLength = 60
            Me.columnSakNo.MaxLength = 15
            Me.columnDatTx.MaxLength = 10
            Me.columnAqarStat.MaxLength = 20
            Me.columnRkhstBna.MaxLength = 40
            Me.columnWaghh.MaxLength = 20
            Me.columnNots.MaxLength = 200
            Me.columnAdresA.MaxLength = 100
            Me.columnAdresE.MaxLength = 100
            Me.columnLinkLoction.MaxLength = 250
            Me.columnMrafqeokhra.MaxLength = 30
            Me.columnAkdNo.MaxLength = 20
            Me.columnMalkNo.MaxLength = 20
            Me.columnMalkNamA.MaxLength = 60
            Me.columnAmelNo.MaxLength = 20
            Me.columnAmelNamA.MaxLength = 60
            Me.columnHojratStra = New Global.System.Data.DataColumn("HojratStra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHojratStra)
            Me.columnMro_O_Tx = New Global.System.Data.DataColumn("Mro_O_Tx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMro_O_Tx)
            Me.columnAslfl = New Global.System.Data.DataColumn("Aslfl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAslfl)
            Me.columnTsrf = New Global.System.Data.DataColumn("Tsrf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTsrf)
            Me.columnMapTx = New Global.System.Data.DataColumn("MapTx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMapTx)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnMsah = New Global.System.Data.DataColumn("Msah", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsah)
            Me.columnAqar_Sartage = New Global.System.Data.DataColumn("Aqar_Sartage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqar_Sartage)
            Me.columnShmal = New Global.System.Data.DataColumn("Shmal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShmal)
            Me.columnShrq = New Global.System.Data.DataColumn("Shrq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShrq)
            Me.columnGnob = New Global.System.Data.DataColumn("Gnob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGnob)
            Me.columnAqarNoS = New Global.System.Data.DataColumn("AqarNoS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarNoS)
            Me.columnAqarAddTafsel = New Global.System.Data.DataColumn("AqarAddTafsel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarAddTafsel)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnMlkName_NS = New Global.System.Data.DataColumn("MlkName_NS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMlkName_NS)
            Me.columnMlkNoN = New Global.System.Data.DataColumn("MlkNoN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMlkNoN)
            Me.columnSakDate = New Global.System.Data.DataColumn("SakDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSakDate)
            Me.columnWaghhdhNo = New Global.System.Data.DataColumn("WaghhdhNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaghhdhNo)
            Me.columnVatAqar = New Global.System.Data.DataColumn("VatAqar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVatAqar)
            Me.columnEgarAqar = New Global.System.Data.DataColumn("EgarAqar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEgarAqar)
            Me.columnsomPriceAqar = New Global.System.Data.DataColumn("somPriceAqar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsomPriceAqar)
            Me.columnMlkNo = New Global.System.Data.DataColumn("MlkNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMlkNo)
            Me.columnContractNo = New Global.System.Data.DataColumn("ContractNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContractNo)
            Me.columnAqarLock = New Global.System.Data.DataColumn("AqarLock", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarLock)
            Me.columnidardy = New Global.System.Data.DataColumn("idardy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidardy)
            Me.columncodeAqar = New Global.System.Data.DataColumn("codeAqar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodeAqar)
            Me.columnNamAqar = New Global.System.Data.DataColumn("NamAqar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNamAqar)
            Me.columnMalkName = New Global.System.Data.DataColumn("MalkName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalkName)
            Me.columnpriceeegar = New Global.System.Data.DataColumn("priceeegar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpriceeegar)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnmsaha = New Global.System.Data.DataColumn("msaha", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmsaha)
            Me.columnazqa = New Global.System.Data.DataColumn("azqa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnazqa)
            Me.columnsharqtol = New Global.System.Data.DataColumn("sharqtol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsharqtol)
            Me.columngharbtol = New Global.System.Data.DataColumn("gharbtol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngharbtol)
            Me.columnkharaba = New Global.System.Data.DataColumn("kharaba", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkharaba)
            Me.columnma = New Global.System.Data.DataColumn("ma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnma)
            Me.columnaasfalt = New Global.System.Data.DataColumn("aasfalt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaasfalt)
        End Sub

        Public Function NewAradyRow() As AradyRow
            Return CType(Me.NewRow,AradyRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AradyRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AradyRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AradyRowChanged(Me, New AradyRowChangeEvent(CType(e.Row,AradyRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AradyRowChanging(Me, New AradyRowChangeEvent(CType(e.Row,AradyRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AradyRowDeleted(Me, New AradyRowChangeEvent(CType(e.Row,AradyRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AradyRowDeleting(Me, New AradyRowChangeEvent(CType(e.Row,AradyRow), e.Action))
        End Sub

        Public Sub RemoveAradyRow(ByVal row As AradyRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    Partial Public Class AradyRow
        Inherits Global.System.Data.DataRow

        Private tableArady As AradyDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArady = CType(Me.Table,AradyDataTable)
        End Sub

    End Class

    Public Delegate Sub AradyRowChangeEventHandler(ByVal sender As Object, ByVal e As AradyRowChangeEvent)

    Public Class AradyRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As AradyRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As AradyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As AradyRow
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
