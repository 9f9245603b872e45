Option Strict Off
Option Explicit On

' The parts of the typed DataSet's Vailge table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class VailgeDataTable
        Inherits Global.System.Data.TypedTableBase(Of VailgeRow)

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3018)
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
                Return Me.tE216oN9Pct
            End Get
        End Property

        Public ReadOnly Property MalkIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.EJ616pn27V6
            End Get
        End Property

        Public ReadOnly Property BranchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.yfS16UTeie7
            End Get
        End Property

        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Vld1634BAB0
            End Get
        End Property

        Public ReadOnly Property AqarNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.yQQ16WlSNss
            End Get
        End Property

        Public ReadOnly Property AqarNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.OX116BKYudU
            End Get
        End Property

        Public ReadOnly Property AqarNamEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.qGU1623K1EG
            End Get
        End Property

        Public ReadOnly Property SakNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.ua716Tu7Epg
            End Get
        End Property

        Public ReadOnly Property DatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Qgq16JfWWwd
            End Get
        End Property

        Public ReadOnly Property DatTxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.FlD167ZZJlt
            End Get
        End Property

        Public ReadOnly Property AqarStatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.obq168Zbioc
            End Get
        End Property

        Public ReadOnly Property WaghhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.e4516tAPE3y
            End Get
        End Property

        Public ReadOnly Property TashtebTypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.eog16mfrdjk
            End Get
        End Property

        Public ReadOnly Property AqarAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.UuI16jWTEHm
            End Get
        End Property

        Public ReadOnly Property SomPricColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Prk166nWxY3
            End Get
        End Property

        Public ReadOnly Property EgarPricColumn() As Global.System.Data.DataColumn
            Get
                Return Me.wqM16E6lulT
            End Get
        End Property

        Public ReadOnly Property ShmalTolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.XDv16nfB4Lx
            End Get
        End Property

        Public ReadOnly Property GnobTolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.RUZ16HNMaUR
            End Get
        End Property

        Public ReadOnly Property ShrqTolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.rDE160I7r1o
            End Get
        End Property

        Public ReadOnly Property GrbTolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.TGr16Y2Igam
            End Get
        End Property

        Public ReadOnly Property MesahColumn() As Global.System.Data.DataColumn
            Get
                Return Me.jUQ16qXAvxg
            End Get
        End Property

        Public ReadOnly Property MoagrahColumn() As Global.System.Data.DataColumn
            Get
                Return Me.S5y16KRC1AB
            End Get
        End Property

        Public ReadOnly Property MagalsAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.zcd16LLpQAy
            End Get
        End Property

        Public ReadOnly Property NomAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.OGD16OyrJQF
            End Get
        End Property

        Public ReadOnly Property MaishaAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.ool16R1kqaf
            End Get
        End Property

        Public ReadOnly Property MatabkhAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.y9p16GsjEGd
            End Get
        End Property

        Public ReadOnly Property HamamatAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Sqr16QYS3ek
            End Get
        End Property

        Public ReadOnly Property SharfatAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.D2s165sG8to
            End Get
        End Property

        Public ReadOnly Property GrafSumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dmA16CvxORx
            End Get
        End Property

        Public ReadOnly Property TakeefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.LQ016zsJW73
            End Get
        End Property

        Public ReadOnly Property BrkatSbahaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.V6w1E1O3DYn
            End Get
        End Property

        Public ReadOnly Property MatabkhRofofColumn() As Global.System.Data.DataColumn
            Get
                Return Me.aFc1Exx2NIX
            End Get
        End Property

        Public ReadOnly Property CarKrageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.fA01EZ6nCnT
            End Get
        End Property

        Public ReadOnly Property LinkLoctionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.PfU1Es9BEU6
            End Get
        End Property

        Public ReadOnly Property NotsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.zok1ENQYYSP
            End Get
        End Property

        Public ReadOnly Property AdresAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.F4J1EAmy5KE
            End Get
        End Property

        Public ReadOnly Property AdresEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.nKn1EFCGKi4
            End Get
        End Property

        Public ReadOnly Property CountryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.wge1EvQQ9K9
            End Get
        End Property

        Public ReadOnly Property CityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.qRq1EktARAx
            End Get
        End Property

        Public ReadOnly Property AqarGhrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Xc21Eygso9G
            End Get
        End Property

        Public ReadOnly Property Dat_NowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.MrI1EfbULif
            End Get
        End Property

        Public ReadOnly Property VatTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.nyF1ErdDoba
            End Get
        End Property

        Public ReadOnly Property AkdNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.tWb1EhG9QOy
            End Get
        End Property

        Public ReadOnly Property MalkNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.TpA1ElZVQiD
            End Get
        End Property

        Public ReadOnly Property MalkNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.ycw1E4oZIit
            End Get
        End Property

        Public ReadOnly Property AmelNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.mDb1Eakx7LR
            End Get
        End Property

        Public ReadOnly Property AmelNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.qYq1EXTeLDh
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As VailgeRow
            Get
                Return CType(Me.Rows(index),VailgeRow)
            End Get
        End Property

        Private columnghraf_sakn As Global.System.Data.DataColumn
        Private columnguraf_Mbany As Global.System.Data.DataColumn
        Private columnAlwarq_distace As Global.System.Data.DataColumn
        Private columnmoaddl_Alsahm As Global.System.Data.DataColumn
        Private columnsanh_altgary As Global.System.Data.DataColumn
        Private columnMbanyMsnaa As Global.System.Data.DataColumn
        Private columnScurtyFloor As Global.System.Data.DataColumn
        Private columnTakeeFDawla As Global.System.Data.DataColumn
        Private columnaqarGhard As Global.System.Data.DataColumn
        Private columnAqarLoction As Global.System.Data.DataColumn
        Private columnLoction As Global.System.Data.DataColumn
        Private columnAqar_Daf3Al_Oly As Global.System.Data.DataColumn
        Private columnMahlat_Grb As Global.System.Data.DataColumn
        Private columnMahlat_Shmal As Global.System.Data.DataColumn
        Private columnMahlat_Sharq As Global.System.Data.DataColumn
        Private columnMahlat_Gnob As Global.System.Data.DataColumn
        Private columnstaat As Global.System.Data.DataColumn
        Private columnnom_shqa As Global.System.Data.DataColumn
        Private columnalaaMdaName As Global.System.Data.DataColumn
        Private columnalaaMdaId As Global.System.Data.DataColumn
        Private columnnmt_tshtib As Global.System.Data.DataColumn
        Private columnEGaratId As Global.System.Data.DataColumn
        Private columndate_Anthaa As Global.System.Data.DataColumn
        Private columnEgar_bldon_tax As Global.System.Data.DataColumn
        Private columnED_Alaagd As Global.System.Data.DataColumn
        Private columnsalary As Global.System.Data.DataColumn
        Private columnEmployeid As Global.System.Data.DataColumn
        Private columnID As Global.System.Data.DataColumn
        Private columnalaaServiceNam As Global.System.Data.DataColumn
        Private columnslaMahls As Global.System.Data.DataColumn
        Private columnAqarNam As Global.System.Data.DataColumn
        Private columnMalkNam As Global.System.Data.DataColumn
        Private columnPricEgar As Global.System.Data.DataColumn
        Private columnCarStop As Global.System.Data.DataColumn
        Private columnMasad As Global.System.Data.DataColumn

        Private Sub InitClass()
            Me.tE216oN9Pct = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4758), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.tE216oN9Pct)
            Me.EJ616pn27V6 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4742), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.EJ616pn27V6)
            Me.yfS16UTeie7 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4774), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.yfS16UTeie7)
            Me.Vld1634BAB0 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4794), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Vld1634BAB0)
            Me.yQQ16WlSNss = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7954), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.yQQ16WlSNss)
            Me.OX116BKYudU = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7970), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.OX116BKYudU)
            Me.qGU1623K1EG = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7990), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.qGU1623K1EG)
            Me.ua716Tu7Epg = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8010), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.ua716Tu7Epg)
            Me.Qgq16JfWWwd = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8024), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Qgq16JfWWwd)
            Me.FlD167ZZJlt = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8034), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.FlD167ZZJlt)
            Me.obq168Zbioc = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8048), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.obq168Zbioc)
            Me.e4516tAPE3y = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8068), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.e4516tAPE3y)
            Me.eog16mfrdjk = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8368), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.eog16mfrdjk)
            Me.UuI16jWTEHm = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8306), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.UuI16jWTEHm)
            Me.Prk166nWxY3 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8100), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Prk166nWxY3)
            Me.wqM16E6lulT = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8118), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.wqM16E6lulT)
            Me.XDv16nfB4Lx = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8138), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.XDv16nfB4Lx)
            Me.RUZ16HNMaUR = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8158), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RUZ16HNMaUR)
            Me.rDE160I7r1o = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8176), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.rDE160I7r1o)
            Me.TGr16Y2Igam = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8194), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.TGr16Y2Igam)
            Me.jUQ16qXAvxg = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8210), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.jUQ16qXAvxg)
            Me.sPq16eB7WKN = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(102078), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.sPq16eB7WKN)
            Me.S5y16KRC1AB = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8082), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.S5y16KRC1AB)
            Me.zcd16LLpQAy = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51604), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.zcd16LLpQAy)
            Me.OGD16OyrJQF = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51626), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.OGD16OyrJQF)
            Me.ool16R1kqaf = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(86350), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.ool16R1kqaf)
            Me.y9p16GsjEGd = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51664), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.y9p16GsjEGd)
            Me.Sqr16QYS3ek = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51688), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Sqr16QYS3ek)
            Me.D2s165sG8to = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(102098), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.D2s165sG8to)
            Me.dmA16CvxORx = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51712), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dmA16CvxORx)
            Me.Goe16wuZIKZ = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(102122), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Goe16wuZIKZ)
            Me.LQ016zsJW73 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8406), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.LQ016zsJW73)
            Me.nx81EPR7lqq = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(102140), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.nx81EPR7lqq)
            Me.Uxs1EIKnbSm = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(102164), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Uxs1EIKnbSm)
            Me.V6w1E1O3DYn = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51752), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.V6w1E1O3DYn)
            Me.aFc1Exx2NIX = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(86438), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.aFc1Exx2NIX)
            Me.fA01EZ6nCnT = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(102186), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.fA01EZ6nCnT)
            Me.IAr1EbvQ1d4 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51804), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.IAr1EbvQ1d4)
            Me.PfU1Es9BEU6 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8324), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.PfU1Es9BEU6)
            Me.zok1ENQYYSP = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8224), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.zok1ENQYYSP)
            Me.F4J1EAmy5KE = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8236), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.F4J1EAmy5KE)
            Me.nKn1EFCGKi4 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8252), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.nKn1EFCGKi4)
            Me.wge1EvQQ9K9 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8268), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.wge1EvQQ9K9)
            Me.qRq1EktARAx = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8290), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.qRq1EktARAx)
            Me.Xc21Eygso9G = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8580), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Xc21Eygso9G)
            Me.MrI1EfbULif = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4858), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.MrI1EfbULif)
            Me.nyF1ErdDoba = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8600), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.nyF1ErdDoba)
            Me.tWb1EhG9QOy = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8616), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.tWb1EhG9QOy)
            Me.TpA1ElZVQiD = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8630), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.TpA1ElZVQiD)
            Me.ycw1E4oZIit = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8646), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.ycw1E4oZIit)
            Me.mDb1Eakx7LR = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8666), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.mDb1Eakx7LR)
            Me.qYq1EXTeLDh = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8682), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.qYq1EXTeLDh)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(404516), New Global.System.Data.DataColumn() {Me.tE216oN9Pct}, true))
            Me.tE216oN9Pct.AutoIncrement = true
            Me.tE216oN9Pct.AutoIncrementSeed = -1
            Me.tE216oN9Pct.AutoIncrementStep = -1
            Me.tE216oN9Pct.AllowDBNull = false
            Me.tE216oN9Pct.Unique = true
            Me.columnghraf_sakn = New Global.System.Data.DataColumn("ghraf_sakn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnghraf_sakn)
            Me.columnguraf_Mbany = New Global.System.Data.DataColumn("guraf_Mbany", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnguraf_Mbany)
            Me.columnAlwarq_distace = New Global.System.Data.DataColumn("Alwarq_distace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlwarq_distace)
            Me.columnmoaddl_Alsahm = New Global.System.Data.DataColumn("moaddl_Alsahm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmoaddl_Alsahm)
            Me.columnsanh_altgary = New Global.System.Data.DataColumn("sanh_altgary", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsanh_altgary)
            Me.columnMbanyMsnaa = New Global.System.Data.DataColumn("MbanyMsnaa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMbanyMsnaa)
            Me.columnScurtyFloor = New Global.System.Data.DataColumn("ScurtyFloor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScurtyFloor)
            Me.columnTakeeFDawla = New Global.System.Data.DataColumn("TakeeFDawla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakeeFDawla)
            Me.columnaqarGhard = New Global.System.Data.DataColumn("aqarGhard", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaqarGhard)
            Me.columnAqarLoction = New Global.System.Data.DataColumn("AqarLoction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarLoction)
            Me.columnLoction = New Global.System.Data.DataColumn("Loction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoction)
            Me.columnAqar_Daf3Al_Oly = New Global.System.Data.DataColumn("Aqar_Daf3Al_Oly", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqar_Daf3Al_Oly)
            Me.columnMahlat_Grb = New Global.System.Data.DataColumn("Mahlat_Grb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMahlat_Grb)
            Me.columnMahlat_Shmal = New Global.System.Data.DataColumn("Mahlat_Shmal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMahlat_Shmal)
            Me.columnMahlat_Sharq = New Global.System.Data.DataColumn("Mahlat_Sharq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMahlat_Sharq)
            Me.columnMahlat_Gnob = New Global.System.Data.DataColumn("Mahlat_Gnob", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMahlat_Gnob)
            Me.columnstaat = New Global.System.Data.DataColumn("staat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstaat)
            Me.columnnom_shqa = New Global.System.Data.DataColumn("nom_shqa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnom_shqa)
            Me.columnalaaMdaName = New Global.System.Data.DataColumn("alaaMdaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalaaMdaName)
            Me.columnalaaMdaId = New Global.System.Data.DataColumn("alaaMdaId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalaaMdaId)
            Me.columnnmt_tshtib = New Global.System.Data.DataColumn("nmt_tshtib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnmt_tshtib)
            Me.columnEGaratId = New Global.System.Data.DataColumn("EGaratId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEGaratId)
            Me.columndate_Anthaa = New Global.System.Data.DataColumn("date_Anthaa", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_Anthaa)
            Me.columnEgar_bldon_tax = New Global.System.Data.DataColumn("Egar_bldon_tax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEgar_bldon_tax)
            Me.columnED_Alaagd = New Global.System.Data.DataColumn("ED_Alaagd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnED_Alaagd)
            Me.columnsalary = New Global.System.Data.DataColumn("salary", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsalary)
            Me.columnEmployeid = New Global.System.Data.DataColumn("Employeid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeid)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnalaaServiceNam = New Global.System.Data.DataColumn("alaaServiceNam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnalaaServiceNam)
            Me.columnslaMahls = New Global.System.Data.DataColumn("slaMahls", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnslaMahls)
            Me.columnAqarNam = New Global.System.Data.DataColumn("AqarNam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarNam)
            Me.columnMalkNam = New Global.System.Data.DataColumn("MalkNam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalkNam)
            Me.columnPricEgar = New Global.System.Data.DataColumn("PricEgar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPricEgar)
            Me.columnCarStop = New Global.System.Data.DataColumn("CarStop", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarStop)
            Me.columnMasad = New Global.System.Data.DataColumn("Masad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasad)
        End Sub

        Public Function NewVailgeRow() As VailgeRow
            Return CType(Me.NewRow,VailgeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VailgeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VailgeRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VailgeRowChanged(Me, New VailgeRowChangeEvent(CType(e.Row,VailgeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VailgeRowChanging(Me, New VailgeRowChangeEvent(CType(e.Row,VailgeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VailgeRowDeleted(Me, New VailgeRowChangeEvent(CType(e.Row,VailgeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VailgeRowDeleting(Me, New VailgeRowChangeEvent(CType(e.Row,VailgeRow), e.Action))
        End Sub

        Public Sub RemoveVailgeRow(ByVal row As VailgeRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    Partial Public Class VailgeRow
        Inherits Global.System.Data.DataRow

        Private tableVailge As VailgeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVailge = CType(Me.Table,VailgeDataTable)
        End Sub

    End Class

    Public Delegate Sub VailgeRowChangeEventHandler(ByVal sender As Object, ByVal e As VailgeRowChangeEvent)

    Public Class VailgeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As VailgeRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As VailgeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VailgeRow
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
