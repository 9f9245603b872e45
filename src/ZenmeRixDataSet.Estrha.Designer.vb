Option Strict Off
Option Explicit On

' The parts of the typed DataSet's Estrha table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class EstrhaDataTable
        Inherits Global.System.Data.TypedTableBase(Of EstrhaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2674)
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

        Public ReadOnly Property TashtebTypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTashtebTyp
            End Get
        End Property

        Public ReadOnly Property AqarAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAqarAge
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

        Public ReadOnly Property MoagrahColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoagrah
            End Get
        End Property

        Public ReadOnly Property MagalsAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMagalsAdd
            End Get
        End Property

        Public ReadOnly Property NomAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomAdd
            End Get
        End Property

        Public ReadOnly Property MdakhlAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMdakhlAdd
            End Get
        End Property

        Public ReadOnly Property MatabkhAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatabkhAdd
            End Get
        End Property

        Public ReadOnly Property HamamatAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHamamatAdd
            End Get
        End Property

        Public ReadOnly Property GrafSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrafSum
            End Get
        End Property

        Public ReadOnly Property EstrhaTypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstrhaTyp
            End Get
        End Property

        Public ReadOnly Property BrkatSbahaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrkatSbaha
            End Get
        End Property

        Public ReadOnly Property TasrehColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTasreh
            End Get
        End Property

        Public ReadOnly Property MlabColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMlab
            End Get
        End Property

        Public ReadOnly Property LinkLoctionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinkLoction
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

        Private columnLoction As Global.System.Data.DataColumn
        Private columnDistrict As Global.System.Data.DataColumn
        Private columnBeld As Global.System.Data.DataColumn
        Private columnValTax As Global.System.Data.DataColumn
        Private columnAqarNam As Global.System.Data.DataColumn
        Private columnMalkNam As Global.System.Data.DataColumn
        Private columnPricEgar As Global.System.Data.DataColumn
        Private columnRomAdd As Global.System.Data.DataColumn

        Private Sub InitClass()
            Me.columnAqarID = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4758), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarID)
            Me.columnMalakID = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4742), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalakID)
            Me.columnBranchID = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4774), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranchID)
            Me.columnUserID = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4794), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnAqarNo = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7954), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarNo)
            Me.columnAqarNamA = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7970), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarNamA)
            Me.columnAqarNamE = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7990), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarNamE)
            Me.columnSakNo = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8010), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSakNo)
            Me.columnDat = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8024), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDat)
            Me.columnDatTx = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8034), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatTx)
            Me.columnAqarStat = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8048), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarStat)
            Me.columnWaghh = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8068), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaghh)
            Me.columnTashtebTyp = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8368), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTashtebTyp)
            Me.columnAqarAge = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8306), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarAge)
            Me.columnSomPric = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8100), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSomPric)
            Me.columnEgarPric = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8118), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEgarPric)
            Me.columnShmalTol = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8138), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShmalTol)
            Me.columnGnobTol = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8158), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGnobTol)
            Me.columnShrqTol = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8176), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShrqTol)
            Me.columnGrbTol = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8194), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrbTol)
            Me.columnMesah = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8210), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesah)
            Me.columnMoagrah = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8082), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoagrah)
            Me.columnMagalsAdd = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51604), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMagalsAdd)
            Me.columnNomAdd = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51626), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomAdd)
            Me.columnMdakhlAdd = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51642), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMdakhlAdd)
            Me.columnMatabkhAdd = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51664), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatabkhAdd)
            Me.columnHamamatAdd = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51688), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHamamatAdd)
            Me.columnGrafSum = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51712), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrafSum)
            Me.columnEstrhaTyp = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51730), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstrhaTyp)
            Me.columnBrkatSbaha = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51752), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrkatSbaha)
            Me.columnTasreh = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51776), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTasreh)
            Me.columnMlab = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51792), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMlab)
            Me.columnHadiqa = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51804), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHadiqa)
            Me.columnDeptman = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51820), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeptman)
            Me.columnDeptWman = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51838), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeptWman)
            Me.columnLinkLoction = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8324), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkLoction)
            Me.columnNots = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8224), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNots)
            Me.columnAdresA = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8236), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresA)
            Me.columnAdresE = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8252), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresE)
            Me.columnCountryID = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8268), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryID)
            Me.columnCityID = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8290), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCityID)
            Me.columnAqarGhrd = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8580), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarGhrd)
            Me.columnDat_Now = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4858), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDat_Now)
            Me.columnVatTax = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8600), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVatTax)
            Me.columnAkdNo = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8616), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAkdNo)
            Me.columnMalkNo = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8630), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalkNo)
            Me.columnMalkNamA = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8646), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalkNamA)
            Me.columnAmelNo = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8666), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmelNo)
            Me.columnAmelNamA = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8682), GetType(String), Nothing, Global.System.Data.MappingType.Element)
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
            Me.columnWaghh.MaxLength = 20
            Me.columnTashtebTyp.MaxLength = 10
            Me.columnAqarAge.MaxLength = 10
            Me.columnEstrhaTyp.MaxLength = 15
            Me.columnDeptman.MaxLength = 150
            Me.columnDeptWman.MaxLength = 150
            Me.columnLinkLoction.MaxLength = 1073741823
            Me.columnNots.MaxLength = 200
            Me.columnAdresA.MaxLength = 100
            Me.columnAdresE.MaxLength = 100
            Me.columnAqarGhrd.MaxLength = 50
            Me.columnAkdNo.MaxLength = 20
            Me.columnMalkNo.MaxLength = 20
            Me.columnMalkNamA.MaxLength = 60
            Me.columnAmelNo.MaxLength = 20
            Me.columnAmelNamA.MaxLength = 60
            Me.columnLoction = New Global.System.Data.DataColumn("Loction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoction)
            Me.columnDistrict = New Global.System.Data.DataColumn("District", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistrict)
            Me.columnBeld = New Global.System.Data.DataColumn("Beld", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeld)
            Me.columnValTax = New Global.System.Data.DataColumn("ValTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValTax)
            Me.columnAqarNam = New Global.System.Data.DataColumn("AqarNam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarNam)
            Me.columnMalkNam = New Global.System.Data.DataColumn("MalkNam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalkNam)
            Me.columnPricEgar = New Global.System.Data.DataColumn("PricEgar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPricEgar)
            Me.columnRomAdd = New Global.System.Data.DataColumn("RomAdd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRomAdd)
        End Sub

        Public Function NewEstrhaRow() As EstrhaRow
            Return CType(Me.NewRow,EstrhaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EstrhaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EstrhaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EstrhaRowChanged(Me, New EstrhaRowChangeEvent(CType(e.Row,EstrhaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EstrhaRowChanging(Me, New EstrhaRowChangeEvent(CType(e.Row,EstrhaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EstrhaRowDeleted(Me, New EstrhaRowChangeEvent(CType(e.Row,EstrhaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EstrhaRowDeleting(Me, New EstrhaRowChangeEvent(CType(e.Row,EstrhaRow), e.Action))
        End Sub

        Public Sub RemoveEstrhaRow(ByVal row As EstrhaRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    Partial Public Class EstrhaRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEstrha = CType(Me.Table,EstrhaDataTable)
        End Sub

    End Class

    Public Delegate Sub EstrhaRowChangeEventHandler(ByVal sender As Object, ByVal e As EstrhaRowChangeEvent)

    Public Class EstrhaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As EstrhaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As EstrhaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As EstrhaRow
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
