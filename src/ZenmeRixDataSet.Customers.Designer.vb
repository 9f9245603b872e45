Option Strict Off
Option Explicit On

' The parts of the typed DataSet's Customers table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class CustomersDataTable
        Inherits Global.System.Data.TypedTableBase(Of CustomersRow)

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2602)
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

        Public ReadOnly Property AmelIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmelID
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

        Public ReadOnly Property AmelNamEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmelNamE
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

        Public ReadOnly Property IDCopyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDCopy
            End Get
        End Property

        Public ReadOnly Property IqamaNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIqamaNo
            End Get
        End Property

        Public ReadOnly Property AmelTypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmelTyp
            End Get
        End Property

        Public ReadOnly Property IDTypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDTyp
            End Get
        End Property

        Public ReadOnly Property DatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDat
            End Get
        End Property

        Public ReadOnly Property DatTXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatTX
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

        Public ReadOnly Property BoxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBox
            End Get
        End Property

        Public ReadOnly Property PboxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPbox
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

        Public ReadOnly Property NotsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNots
            End Get
        End Property

        Public ReadOnly Property KafilNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKafilNamA
            End Get
        End Property

        Public ReadOnly Property KafilNamEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKafilNamE
            End Get
        End Property

        Public ReadOnly Property KafilNationalIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKafilNationalID
            End Get
        End Property

        Private columnCustomers_Nationality_ID As Global.System.Data.DataColumn
        Private columnCustomers_Name_A As Global.System.Data.DataColumn
        Private columnCustomers_ID_Copy As Global.System.Data.DataColumn
        Private columnCustomers_IDType As Global.System.Data.DataColumn
        Private columnCustomers_Type As Global.System.Data.DataColumn
        Private columnCustomers_City_ID As Global.System.Data.DataColumn
        Private columnMobile As Global.System.Data.DataColumn
        Private columnAdres As Global.System.Data.DataColumn
        Private columnTel4 As Global.System.Data.DataColumn
        Private columnTel3 As Global.System.Data.DataColumn
        Private columnEmail As Global.System.Data.DataColumn
        Private columnFax_No As Global.System.Data.DataColumn
        Private columnKafel_Masdr As Global.System.Data.DataColumn
        Private columnKafil_Mobile As Global.System.Data.DataColumn
        Private columnKafil_Adres_Amel As Global.System.Data.DataColumn
        Private columnKafel_Name_A As Global.System.Data.DataColumn
        Private columnKafel_No As Global.System.Data.DataColumn
        Private columnKafil_Nationalty_ID As Global.System.Data.DataColumn
        Private columnKafel_Dat As Global.System.Data.DataColumn
        Private columnTitle As Global.System.Data.DataColumn
        Private columnBank_Name As Global.System.Data.DataColumn
        Private columnbank_acc_no As Global.System.Data.DataColumn
        Private columnIqama_No As Global.System.Data.DataColumn
        Private columnKafel_Pox_NO As Global.System.Data.DataColumn
        Private columnCustomers_IDS As Global.System.Data.DataColumn
        Private columnBox_No As Global.System.Data.DataColumn
        Private columnNaam As Global.System.Data.DataColumn
        Private columnMail As Global.System.Data.DataColumn
        Private columnClintTyp As Global.System.Data.DataColumn

        Private Sub InitClass()
            Me.columnAmelID = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25800), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmelID)
            Me.columnBranchID = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4774), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranchID)
            Me.columnUserID = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4794), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnAmelNo = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8666), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmelNo)
            Me.columnAmelNamA = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8682), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmelNamA)
            Me.columnAmelNamE = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25816), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmelNamE)
            Me.columnNation = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(24318), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNation)
            Me.columnNationalID = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25836), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationalID)
            Me.columnIDCopy = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25860), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDCopy)
            Me.columnIqamaNo = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25876), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIqamaNo)
            Me.columnAmelTyp = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25894), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmelTyp)
            Me.columnIDTyp = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25912), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDTyp)
            Me.columnDat = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8024), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDat)
            Me.columnDatTX = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25926), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatTX)
            Me.columnMasdrha = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25940), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasdrha)
            Me.columnJob = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25958), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJob)
            Me.columnWorkTel = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25968), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkTel)
            Me.columnHomTel = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25986), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomTel)
            Me.columnMobil = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26002), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobil)
            Me.columnFaxNo = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26016), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaxNo)
            Me.columnAdresA = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8236), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresA)
            Me.columnAdresE = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8252), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresE)
            Me.columnBox = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26030), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBox)
            Me.columnPbox = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26040), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPbox)
            Me.columnCountryID = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8268), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryID)
            Me.columnCityID = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8290), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCityID)
            Me.columnEmil = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26052), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmil)
            Me.columnURL = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26064), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURL)
            Me.columnNots = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8224), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNots)
            Me.columnKafilNamA = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26074), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKafilNamA)
            Me.columnKafilNamE = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26096), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKafilNamE)
            Me.columnKafilNationalID = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26118), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKafilNationalID)
            Me.columnKafilNo = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26152), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKafilNo)
            Me.columnKafilDat = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26170), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKafilDat)
            Me.columnKafilDatTx = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26190), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKafilDatTx)
            Me.columnKafilMasdr = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26214), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKafilMasdr)
            Me.columnKafilAdresA = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26238), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKafilAdresA)
            Me.columnKafilAdresE = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26264), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKafilAdresE)
            Me.columnKafilCountryID = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26290), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKafilCountryID)
            Me.columnKafilCityID = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26322), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKafilCityID)
            Me.columnKafilBox = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26348), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKafilBox)
            Me.columnKafilPbox = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26368), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKafilPbox)
            Me.columnKafilTel = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26390), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKafilTel)
            Me.columnKafilTel2 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26410), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKafilTel2)
            Me.columnKafilMobil = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26432), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKafilMobil)
            Me.columnKafilFax = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26456), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKafilFax)
            Me.columnBankNam = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26476), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankNam)
            Me.columnBankAccNo = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26494), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAccNo)
            Me.columnPayWay = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26516), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayWay)
            Me.columnComision = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26532), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComision)
            Me.columnDat_Now = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4858), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDat_Now)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(404516), New Global.System.Data.DataColumn() {Me.columnAmelID}, true))
            Me.columnAmelID.AutoIncrement = true
            Me.columnAmelID.AutoIncrementSeed = -1
            Me.columnAmelID.AutoIncrementStep = -1
            Me.columnAmelID.AllowDBNull = false
            Me.columnAmelID.Unique = true
            Me.columnCustomers_Nationality_ID = New Global.System.Data.DataColumn("Customers_Nationality_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomers_Nationality_ID)
            Me.columnCustomers_Name_A = New Global.System.Data.DataColumn("Customers_Name_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomers_Name_A)
            Me.columnCustomers_ID_Copy = New Global.System.Data.DataColumn("Customers_ID_Copy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomers_ID_Copy)
            Me.columnCustomers_IDType = New Global.System.Data.DataColumn("Customers_IDType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomers_IDType)
            Me.columnCustomers_Type = New Global.System.Data.DataColumn("Customers_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomers_Type)
            Me.columnCustomers_City_ID = New Global.System.Data.DataColumn("Customers_City_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomers_City_ID)
            Me.columnMobile = New Global.System.Data.DataColumn("Mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobile)
            Me.columnAdres = New Global.System.Data.DataColumn("Adres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdres)
            Me.columnTel4 = New Global.System.Data.DataColumn("Tel4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel4)
            Me.columnTel3 = New Global.System.Data.DataColumn("Tel3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel3)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnFax_No = New Global.System.Data.DataColumn("Fax_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax_No)
            Me.columnKafel_Masdr = New Global.System.Data.DataColumn("Kafel_Masdr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKafel_Masdr)
            Me.columnKafil_Mobile = New Global.System.Data.DataColumn("Kafil_Mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKafil_Mobile)
            Me.columnKafil_Adres_Amel = New Global.System.Data.DataColumn("Kafil_Adres_Amel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKafil_Adres_Amel)
            Me.columnKafel_Name_A = New Global.System.Data.DataColumn("Kafel_Name_A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKafel_Name_A)
            Me.columnKafel_No = New Global.System.Data.DataColumn("Kafel_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKafel_No)
            Me.columnKafil_Nationalty_ID = New Global.System.Data.DataColumn("Kafil_Nationalty_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKafil_Nationalty_ID)
            Me.columnKafel_Dat = New Global.System.Data.DataColumn("Kafel_Dat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKafel_Dat)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnBank_Name = New Global.System.Data.DataColumn("Bank_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBank_Name)
            Me.columnbank_acc_no = New Global.System.Data.DataColumn("bank_acc_no", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbank_acc_no)
            Me.columnIqama_No = New Global.System.Data.DataColumn("Iqama_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIqama_No)
            Me.columnKafel_Pox_NO = New Global.System.Data.DataColumn("Kafel_Pox_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKafel_Pox_NO)
            Me.columnCustomers_IDS = New Global.System.Data.DataColumn("Customers_IDS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomers_IDS)
            Me.columnBox_No = New Global.System.Data.DataColumn("Box_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBox_No)
            Me.columnNaam = New Global.System.Data.DataColumn("Naam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaam)
            Me.columnMail = New Global.System.Data.DataColumn("Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMail)
            Me.columnClintTyp = New Global.System.Data.DataColumn("ClintTyp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClintTyp)
        End Sub

        Public Function NewCustomersRow() As CustomersRow
            Return CType(Me.NewRow,CustomersRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CustomersRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CustomersRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CustomersRowChanged(Me, New CustomersRowChangeEvent(CType(e.Row,CustomersRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CustomersRowChanging(Me, New CustomersRowChangeEvent(CType(e.Row,CustomersRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CustomersRowDeleted(Me, New CustomersRowChangeEvent(CType(e.Row,CustomersRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CustomersRowDeleting(Me, New CustomersRowChangeEvent(CType(e.Row,CustomersRow), e.Action))
        End Sub

        Public Sub RemoveCustomersRow(ByVal row As CustomersRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    Partial Public Class CustomersRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCustomers = CType(Me.Table,CustomersDataTable)
        End Sub

    End Class

    Public Delegate Sub CustomersRowChangeEventHandler(ByVal sender As Object, ByVal e As CustomersRowChangeEvent)

    Public Class CustomersRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CustomersRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CustomersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CustomersRow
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
