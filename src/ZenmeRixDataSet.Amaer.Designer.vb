Option Strict Off
Option Explicit On

' The parts of the typed DataSet's Amaer table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class AmaerDataTable
        Inherits Global.System.Data.TypedTableBase(Of AmaerRow)

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2516)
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
                Return Me.ECK1VzjyGEV
            End Get
        End Property

        Public ReadOnly Property MalkIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.cuO1uPBGHql
            End Get
        End Property

        Public ReadOnly Property BranchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.ctE1uI6h1Mj
            End Get
        End Property

        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.rPt1u1ryld7
            End Get
        End Property

        Public ReadOnly Property AqarNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.KtI1uxm80hT
            End Get
        End Property

        Public ReadOnly Property AqarNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Tgk1uZyQY0S
            End Get
        End Property

        Public ReadOnly Property AqarNamEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.YUX1ubA86FX
            End Get
        End Property

        Public ReadOnly Property SakNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Yuy1usgnD4Q
            End Get
        End Property

        Public ReadOnly Property DatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.IMd1uNIubS5
            End Get
        End Property

        Public ReadOnly Property DatTxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.T8g1uAWwfhc
            End Get
        End Property

        Public ReadOnly Property AqarStatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.jrd1uFSFIj7
            End Get
        End Property

        Public ReadOnly Property WaghhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.GUk1uvVkYGE
            End Get
        End Property

        Public ReadOnly Property MoagrahColumn() As Global.System.Data.DataColumn
            Get
                Return Me.a2Q1ukgLT6b
            End Get
        End Property

        Public ReadOnly Property SomPricColumn() As Global.System.Data.DataColumn
            Get
                Return Me.PWu1uyPVo4U
            End Get
        End Property

        Public ReadOnly Property EgarPricColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Muy1ufwKcWb
            End Get
        End Property

        Public ReadOnly Property ShmalTolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.kiq1urn5k3C
            End Get
        End Property

        Public ReadOnly Property GnobTolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.euF1uhmMl35
            End Get
        End Property

        Public ReadOnly Property ShrqTolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.kya1ul9rape
            End Get
        End Property

        Public ReadOnly Property GrbTolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.EuD1u46Ae8N
            End Get
        End Property

        Public ReadOnly Property MesahColumn() As Global.System.Data.DataColumn
            Get
                Return Me.MFt1uaWM5cT
            End Get
        End Property

        Public ReadOnly Property NotsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.EZX1uXYPypZ
            End Get
        End Property

        Public ReadOnly Property AdresAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Q8a1uip8DHl
            End Get
        End Property

        Public ReadOnly Property AdresEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.t9B1ug3RebU
            End Get
        End Property

        Public ReadOnly Property CountryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.fZZ1uDuWAZS
            End Get
        End Property

        Public ReadOnly Property CityIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.WpR1u9uIhCp
            End Get
        End Property

        Public ReadOnly Property AqarAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.V3K1uMpylcd
            End Get
        End Property

        Public ReadOnly Property LinkLoctionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.oNf1ucT6GG9
            End Get
        End Property

        Public ReadOnly Property CarStopColumn() As Global.System.Data.DataColumn
            Get
                Return Me.HcE1udfeY1g
            End Get
        End Property

        Public ReadOnly Property TashtebTypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.QG41uVFePP8
            End Get
        End Property

        Public ReadOnly Property MasadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.y5d1uuLTwC6
            End Get
        End Property

        Public ReadOnly Property TakeefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.mJW1uSyRIwy
            End Get
        End Property

        Public ReadOnly Property RomAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.FQb1uUBbcKf
            End Get
        End Property

        Public ReadOnly Property MtofrRomAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.aDS1u3PqUgs
            End Get
        End Property

        Public ReadOnly Property AqarGhrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.on61uTD9ZBA
            End Get
        End Property

        Public ReadOnly Property Dat_NowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.CoF1uJGXFVP
            End Get
        End Property

        Public ReadOnly Property VatTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.vMJ1u7ttaw9
            End Get
        End Property

        Public ReadOnly Property AkdNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.fPR1u8tFMF2
            End Get
        End Property

        Public ReadOnly Property MalkNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.zew1utFleIP
            End Get
        End Property

        Public ReadOnly Property MalkNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.qwe1umTOEyq
            End Get
        End Property

        Public ReadOnly Property AmelNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.N6M1ujRuOYo
            End Get
        End Property

        Public ReadOnly Property AmelNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.ULu1u6Bj39C
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As AmaerRow
            Get
                Return CType(Me.Rows(index),AmaerRow)
            End Get
        End Property

        Public Overloads Sub AddAmaerRow(ByVal row As AmaerRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByAqarID(ByVal AqarID As Integer) As AmaerRow
            Return CType(Me.Rows.Find(New Object() {AqarID}),AmaerRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AmaerDataTable = CType(MyBase.Clone,AmaerDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AmaerDataTable()
        End Function

        Friend Sub InitVars()
            Me.ECK1VzjyGEV = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4758))
            Me.cuO1uPBGHql = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4742))
            Me.ctE1uI6h1Mj = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4774))
            Me.rPt1u1ryld7 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4794))
            Me.KtI1uxm80hT = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7954))
            Me.Tgk1uZyQY0S = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7970))
            Me.YUX1ubA86FX = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7990))
            Me.Yuy1usgnD4Q = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8010))
            Me.IMd1uNIubS5 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8024))
            Me.T8g1uAWwfhc = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8034))
            Me.jrd1uFSFIj7 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8048))
            Me.GUk1uvVkYGE = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8068))
            Me.a2Q1ukgLT6b = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8082))
            Me.PWu1uyPVo4U = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8100))
            Me.Muy1ufwKcWb = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8118))
            Me.kiq1urn5k3C = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8138))
            Me.euF1uhmMl35 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8158))
            Me.kya1ul9rape = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8176))
            Me.EuD1u46Ae8N = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8194))
            Me.MFt1uaWM5cT = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8210))
            Me.EZX1uXYPypZ = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8224))
            Me.Q8a1uip8DHl = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8236))
            Me.t9B1ug3RebU = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8252))
            Me.fZZ1uDuWAZS = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8268))
            Me.WpR1u9uIhCp = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8290))
            Me.V3K1uMpylcd = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8306))
            Me.oNf1ucT6GG9 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8324))
            Me.HcE1udfeY1g = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8350))
            Me.QG41uVFePP8 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8368))
            Me.y5d1uuLTwC6 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8392))
            Me.mJW1uSyRIwy = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8406))
            Me.gEk1uoa3Z8A = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8422))
            Me.HHC1upRfLl4 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8442))
            Me.FQb1uUBbcKf = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8472))
            Me.aDS1u3PqUgs = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8488))
            Me.vvV1uWM5td5 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8514))
            Me.Nnl1uBuFPZs = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8532))
            Me.T251u26UN1o = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8560))
            Me.on61uTD9ZBA = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8580))
            Me.CoF1uJGXFVP = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4858))
            Me.vMJ1u7ttaw9 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8600))
            Me.fPR1u8tFMF2 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8616))
            Me.zew1utFleIP = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8630))
            Me.qwe1umTOEyq = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8646))
            Me.N6M1ujRuOYo = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8666))
            Me.ULu1u6Bj39C = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8682))
            Me.columnEgar_No = MyBase.Columns("Egar_No")
            Me.columnMalk_Id = MyBase.Columns("Malk_Id")
            Me.columnEgar_Status = MyBase.Columns("Egar_Status")
            Me.columnnasab3 = MyBase.Columns("nasab3")
            Me.columnSoa3 = MyBase.Columns("Soa3")
            Me.columnEgar_Price = MyBase.Columns("Egar_Price")
            Me.columnEgar_col = MyBase.Columns("Egar_col")
            Me.columnRas_Mal_Ramz_Rkam = MyBase.Columns("Ras_Mal_Ramz_Rkam")
            Me.columnEgar_age = MyBase.Columns("Egar_age")
            Me.columnEgar_Date = MyBase.Columns("Egar_Date")
            Me.columnEgar_sakn = MyBase.Columns("Egar_sakn")
            Me.columnTaht7yd_type = MyBase.Columns("Taht7yd_type")
            Me.columnMalk_No = MyBase.Columns("Malk_No")
            Me.columnMalk_Name = MyBase.Columns("Malk_Name")
            Me.columnZmza = MyBase.Columns("Zmza")
            Me.columnCity_Id = MyBase.Columns("City_Id")
            Me.columnAqar_Address = MyBase.Columns("Aqar_Address")
            Me.columnEgar_Name = MyBase.Columns("Egar_Name")
            Me.columnEgar_No_eng = MyBase.Columns("Egar_No_eng")
            Me.columnsha2a_raqam = MyBase.Columns("sha2a_raqam")
            Me.columnEgar_NO_2 = MyBase.Columns("Egar_NO_2")
            Me.columnMahl_NO = MyBase.Columns("Mahl_NO")
            Me.columnGnob_gba2s = MyBase.Columns("Gnob_gba2s")
            Me.columnTakeefKahrba2y = MyBase.Columns("TakeefKahrba2y")
            Me.columnsharq = MyBase.Columns("sharq")
            Me.columnServce = MyBase.Columns("Servce")
            Me.columnShmal_gba2s = MyBase.Columns("Shmal_gba2s")
            Me.columnTawb_raqam = MyBase.Columns("Tawb_raqam")
            Me.columnGrb_gba2s = MyBase.Columns("Grb_gba2s")
            Me.columnMesahh = MyBase.Columns("Mesahh")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnloction = MyBase.Columns("loction")
            Me.columnAnother_Desc_Egar = MyBase.Columns("Another_Desc_Egar")
            Me.columnAkd_No = MyBase.Columns("Akd_No")
            Me.columnAqarNameA = MyBase.Columns("AqarNameA")
            Me.columnMalkNameA = MyBase.Columns("MalkNameA")
            Me.columnPricEgar = MyBase.Columns("PricEgar")
            Me.columnAdres = MyBase.Columns("Adres")
            Me.columnCityName = MyBase.Columns("CityName")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnamarName = MyBase.Columns("amarName")
            Me.columnMalkName = MyBase.Columns("MalkName")
            Me.columnAqarPricm = MyBase.Columns("AqarPricm")
            Me.columnWKDAK = MyBase.Columns("WKDAK")
            Me.columnRakmMelkiatAr = MyBase.Columns("RakmMelkiatAr")
            Me.columnRakmTot = MyBase.Columns("RakmTot")
            Me.columnRakmSt3 = MyBase.Columns("RakmSt3")
            Me.columnRakmSf = MyBase.Columns("RakmSf")
            Me.columnAqarGhrdt = MyBase.Columns("AqarGhrdt")
            Me.columnرقم_المالك = MyBase.Columns("رقم_المالك")
            Me.columnالمالك = MyBase.Columns("المالك")
            Me.columnالعقار = MyBase.Columns("العقار")
            Me.columnاسم_المالك = MyBase.Columns("اسم_المالك")
            Me.columnالرقم = MyBase.Columns("الرقم")
            Me.columnصندوق_بريد = MyBase.Columns("صندوق_بريد")
            Me.columnتلفون_عمل = MyBase.Columns("تلفون_عمل")
            Me.columnتلفون_محمول = MyBase.Columns("تلفون_محمول")
            Me.columnالمساحة = MyBase.Columns("المساحة")
            Me.columnبطاقة = MyBase.Columns("بطاقة")
            Me.columnتاريخ_انتهاء_الهوية = MyBase.Columns("تاريخ_انتهاء_الهوية")
            Me.columnتاريخ_اصدار_الهوية = MyBase.Columns("تاريخ_اصدار_الهوية")
            Me.columnرقم_الهوية = MyBase.Columns("رقم_الهوية")
            Me.columnملاحظات = MyBase.Columns("ملاحظات")
            Me.columnمصادر_اخرى = MyBase.Columns("مصادر_اخرى")
            Me.columnموقع_التسليم = MyBase.Columns("موقع_التسليم")
            Me.columnعنوان = MyBase.Columns("عنوان")
            Me.columnمدينة_دولة = MyBase.Columns("مدينة_دولة")
            Me.columnغرض_التكليف = MyBase.Columns("غرض_التكليف")
        End Sub

    End Class

    Partial Public Class AmaerRow
        Inherits Global.System.Data.DataRow

        Private tableAmaer As AmaerDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAmaer = CType(Me.Table,AmaerDataTable)
        End Sub

    End Class

    Public Delegate Sub AmaerRowChangeEventHandler(ByVal sender As Object, ByVal e As AmaerRowChangeEvent)

    Public Class AmaerRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As AmaerRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As AmaerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As AmaerRow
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
