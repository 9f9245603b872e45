Option Strict Off
Option Explicit On

' The parts of the typed DataSet's Mrakez table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class MrakezDataTable
        Inherits Global.System.Data.TypedTableBase(Of MrakezRow)

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2830)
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

        Public ReadOnly Property CarStopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarStop
            End Get
        End Property

        Public ReadOnly Property TashtebTypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTashtebTyp
            End Get
        End Property

        Public ReadOnly Property MasadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasad
            End Get
        End Property

        Public ReadOnly Property TakeefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakeef
            End Get
        End Property

        Public ReadOnly Property AqarGhrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAqarGhrd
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As MrakezRow
            Get
                Return CType(Me.Rows(index),MrakezRow)
            End Get
        End Property

        Public Event MrakezRowChanging As MrakezRowChangeEventHandler

        Public Event MrakezRowChanged As MrakezRowChangeEventHandler

        Private columnIDAqar As Global.System.Data.DataColumn
        Private columnAmarNam As Global.System.Data.DataColumn
        Private columnAmarNo As Global.System.Data.DataColumn
        Private columnMalkNam As Global.System.Data.DataColumn
        Private columnDowr3 As Global.System.Data.DataColumn
        Private columnDowr2 As Global.System.Data.DataColumn
        Private columnDowr1 As Global.System.Data.DataColumn
        Private columnQota As Global.System.Data.DataColumn
        Private columnTashtebAmmar As Global.System.Data.DataColumn
        Private columnMosahEmlak As Global.System.Data.DataColumn
        Private columnGrdEmlak As Global.System.Data.DataColumn
        Private columnLoction As Global.System.Data.DataColumn
        Private columnCity As Global.System.Data.DataColumn
        Private columnCountry As Global.System.Data.DataColumn
        Private columnMard_Add As Global.System.Data.DataColumn
        Private columnBetal_Add As Global.System.Data.DataColumn
        Private columnMol_Add As Global.System.Data.DataColumn
        Private columnNet_Egar_Bdon_vat As Global.System.Data.DataColumn
        Private columnprk_gthl As Global.System.Data.DataColumn
        Private columnNotes As Global.System.Data.DataColumn
        Private columnMesah_wald As Global.System.Data.DataColumn
        Private columnKhars_wald As Global.System.Data.DataColumn
        Private columnShmal_wald As Global.System.Data.DataColumn
        Private columnSharq_wald As Global.System.Data.DataColumn
        Private columnGanob_wald As Global.System.Data.DataColumn
        Private columnAqar_No As Global.System.Data.DataColumn
        Private columnAqar_Name As Global.System.Data.DataColumn
        Private columnAddress As Global.System.Data.DataColumn
        Private columnAdd_date As Global.System.Data.DataColumn
        Private columnMdina As Global.System.Data.DataColumn
        Private columnKyan As Global.System.Data.DataColumn
        Private columnاسم_المالك As Global.System.Data.DataColumn
        Private columnتعريفه As Global.System.Data.DataColumn
        Private columnNw_Tshteb As Global.System.Data.DataColumn
        Private columnSak_No As Global.System.Data.DataColumn
        Private columndat_nhayt_sanad As Global.System.Data.DataColumn
        Private columnAqar_Age As Global.System.Data.DataColumn
        Private columnMwaky_Syaraat As Global.System.Data.DataColumn
        Private columnVat_Tax_NoEgar As Global.System.Data.DataColumn
        Private columnNet_Egar_With_vat As Global.System.Data.DataColumn
        Private columnNet_Egar As Global.System.Data.DataColumn
        Private columnMostawa_Aqar As Global.System.Data.DataColumn
        Private columnMalk_ID As Global.System.Data.DataColumn
        Private columnAqar_ID As Global.System.Data.DataColumn
        Private columnAkd_No As Global.System.Data.DataColumn
        Private columnUsing_Mokarar As Global.System.Data.DataColumn
        Private columnAqarNam As Global.System.Data.DataColumn
        Private columnPricEgar As Global.System.Data.DataColumn

        Private Sub InitClass()
            Me.columnAqarID = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(4758), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarID)
            Me.columnMalakID = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(4742), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalakID)
            Me.columnBranchID = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(4774), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranchID)
            Me.columnUserID = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(4794), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnAqarNo = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(7954), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarNo)
            Me.columnAqarNamA = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(7970), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarNamA)
            Me.columnAqarNamE = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(7990), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarNamE)
            Me.columnSakNo = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8010), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSakNo)
            Me.columnDat = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8024), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDat)
            Me.columnDatTx = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8034), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatTx)
            Me.columnAqarStat = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8048), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarStat)
            Me.columnWaghh = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8068), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaghh)
            Me.columnMoagrah = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8082), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoagrah)
            Me.columnSomPric = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8100), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSomPric)
            Me.columnEgarPric = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8118), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEgarPric)
            Me.columnShmalTol = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8138), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShmalTol)
            Me.columnGnobTol = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8158), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGnobTol)
            Me.columnShrqTol = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8176), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShrqTol)
            Me.columnGrbTol = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8194), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrbTol)
            Me.columnMesah = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8210), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesah)
            Me.columnNots = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8224), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNots)
            Me.columnAdresA = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8236), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresA)
            Me.columnAdresE = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8252), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresE)
            Me.columnCountryID = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8268), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryID)
            Me.columnCityID = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8290), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCityID)
            Me.columnAqarAge = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8306), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarAge)
            Me.columnLinkLoction = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8324), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkLoction)
            Me.columnCarStop = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8350), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarStop)
            Me.columnTashtebTyp = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8368), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTashtebTyp)
            Me.columnMasad = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8392), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasad)
            Me.columnTakeef = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8406), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakeef)
            Me.columnMardAdd = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(75308), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMardAdd)
            Me.columnMtofrMardAdd = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(75326), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMtofrMardAdd)
            Me.columnMoolAdd = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(75354), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoolAdd)
            Me.columnMtofrMoolAdd = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(75372), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMtofrMoolAdd)
            Me.columnTawbkAdd = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8560), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTawbkAdd)
            Me.columnAqarGhrd = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8580), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarGhrd)
            Me.columnDat_Now = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(4858), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDat_Now)
            Me.columnVatTax = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8600), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVatTax)
            Me.columnAkdNo = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8616), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAkdNo)
            Me.columnMalkNo = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8630), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalkNo)
            Me.columnMalkNamA = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8646), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalkNamA)
            Me.columnAmelNo = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8666), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmelNo)
            Me.columnAmelNamA = New Global.System.Data.DataColumn(StringDecoder.Table.GetString(8682), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmelNamA)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(404516), New Global.System.Data.DataColumn() {Me.columnAqarID}, true))
            Me.columnAqarID.AutoIncrement = true
            Me.columnAqarID.AutoIncrementSeed = -1
            Me.columnAqarID.AutoIncrementStep = -1
            Me.columnAqarID.AllowDBNull = false
            Me.columnAqarID.Unique = true
            Me.columnIDAqar = New Global.System.Data.DataColumn("IDAqar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDAqar)
            Me.columnAmarNam = New Global.System.Data.DataColumn("AmarNam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmarNam)
            Me.columnAmarNo = New Global.System.Data.DataColumn("AmarNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmarNo)
            Me.columnMalkNam = New Global.System.Data.DataColumn("MalkNam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalkNam)
            Me.columnDowr3 = New Global.System.Data.DataColumn("Dowr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDowr3)
            Me.columnDowr2 = New Global.System.Data.DataColumn("Dowr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDowr2)
            Me.columnDowr1 = New Global.System.Data.DataColumn("Dowr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDowr1)
            Me.columnQota = New Global.System.Data.DataColumn("Qota", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQota)
            Me.columnTashtebAmmar = New Global.System.Data.DataColumn("TashtebAmmar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTashtebAmmar)
            Me.columnMosahEmlak = New Global.System.Data.DataColumn("MosahEmlak", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMosahEmlak)
            Me.columnGrdEmlak = New Global.System.Data.DataColumn("GrdEmlak", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrdEmlak)
            Me.columnLoction = New Global.System.Data.DataColumn("Loction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoction)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnMard_Add = New Global.System.Data.DataColumn("Mard_Add", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMard_Add)
            Me.columnBetal_Add = New Global.System.Data.DataColumn("Betal_Add", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetal_Add)
            Me.columnMol_Add = New Global.System.Data.DataColumn("Mol_Add", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMol_Add)
            Me.columnNet_Egar_Bdon_vat = New Global.System.Data.DataColumn("Net_Egar_Bdon_vat", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNet_Egar_Bdon_vat)
            Me.columnprk_gthl = New Global.System.Data.DataColumn("prk_gthl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprk_gthl)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnMesah_wald = New Global.System.Data.DataColumn("Mesah_wald", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesah_wald)
            Me.columnKhars_wald = New Global.System.Data.DataColumn("Khars_wald", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKhars_wald)
            Me.columnShmal_wald = New Global.System.Data.DataColumn("Shmal_wald", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShmal_wald)
            Me.columnSharq_wald = New Global.System.Data.DataColumn("Sharq_wald", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSharq_wald)
            Me.columnGanob_wald = New Global.System.Data.DataColumn("Ganob_wald", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGanob_wald)
            Me.columnAqar_No = New Global.System.Data.DataColumn("Aqar_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqar_No)
            Me.columnAqar_Name = New Global.System.Data.DataColumn("Aqar_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqar_Name)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnAdd_date = New Global.System.Data.DataColumn("Add_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdd_date)
            Me.columnMdina = New Global.System.Data.DataColumn("Mdina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMdina)
            Me.columnKyan = New Global.System.Data.DataColumn("Kyan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKyan)
            Me.columnاسم_المالك = New Global.System.Data.DataColumn("اسم المالك", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnاسم_المالك)
            Me.columnتعريفه = New Global.System.Data.DataColumn("تعريفه", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnتعريفه)
            Me.columnNw_Tshteb = New Global.System.Data.DataColumn("Nw_Tshteb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNw_Tshteb)
            Me.columnSak_No = New Global.System.Data.DataColumn("Sak_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSak_No)
            Me.columndat_nhayt_sanad = New Global.System.Data.DataColumn("dat_nhayt_sanad", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndat_nhayt_sanad)
            Me.columnAqar_Age = New Global.System.Data.DataColumn("Aqar_Age", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqar_Age)
            Me.columnMwaky_Syaraat = New Global.System.Data.DataColumn("Mwaky_Syaraat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMwaky_Syaraat)
            Me.columnVat_Tax_NoEgar = New Global.System.Data.DataColumn("Vat_Tax_NoEgar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVat_Tax_NoEgar)
            Me.columnNet_Egar_With_vat = New Global.System.Data.DataColumn("Net_Egar_With_vat", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNet_Egar_With_vat)
            Me.columnNet_Egar = New Global.System.Data.DataColumn("Net_Egar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNet_Egar)
            Me.columnMostawa_Aqar = New Global.System.Data.DataColumn("Mostawa_Aqar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMostawa_Aqar)
            Me.columnMalk_ID = New Global.System.Data.DataColumn("Malk_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalk_ID)
            Me.columnAqar_ID = New Global.System.Data.DataColumn("Aqar_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqar_ID)
            Me.columnAkd_No = New Global.System.Data.DataColumn("Akd_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAkd_No)
            Me.columnUsing_Mokarar = New Global.System.Data.DataColumn("Using_Mokarar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsing_Mokarar)
            Me.columnAqarNam = New Global.System.Data.DataColumn("AqarNam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarNam)
            Me.columnPricEgar = New Global.System.Data.DataColumn("PricEgar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPricEgar)
        End Sub

        Public Function NewMrakezRow() As MrakezRow
            Return CType(Me.NewRow,MrakezRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MrakezRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MrakezRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MrakezRowChanged(Me, New MrakezRowChangeEvent(CType(e.Row,MrakezRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MrakezRowChanging(Me, New MrakezRowChangeEvent(CType(e.Row,MrakezRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MrakezRowDeleted(Me, New MrakezRowChangeEvent(CType(e.Row,MrakezRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MrakezRowDeleting(Me, New MrakezRowChangeEvent(CType(e.Row,MrakezRow), e.Action))
        End Sub

        Public Sub RemoveMrakezRow(ByVal row As MrakezRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    Partial Public Class MrakezRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMrakez = CType(Me.Table,MrakezDataTable)
        End Sub

    End Class

    Public Delegate Sub MrakezRowChangeEventHandler(ByVal sender As Object, ByVal e As MrakezRowChangeEvent)

    Public Class MrakezRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MrakezRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MrakezRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MrakezRow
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
