Option Strict Off
Option Explicit On

Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AmaerDataTable
        Inherits Global.System.Data.TypedTableBase(Of AmaerRow)
        
        Private ECK1VzjyGEV As Global.System.Data.DataColumn
        
        Private cuO1uPBGHql As Global.System.Data.DataColumn
        
        Private ctE1uI6h1Mj As Global.System.Data.DataColumn
        
        Private rPt1u1ryld7 As Global.System.Data.DataColumn
        
        Private KtI1uxm80hT As Global.System.Data.DataColumn
        
        Private Tgk1uZyQY0S As Global.System.Data.DataColumn
        
        Private YUX1ubA86FX As Global.System.Data.DataColumn
        
        Private Yuy1usgnD4Q As Global.System.Data.DataColumn
        
        Private IMd1uNIubS5 As Global.System.Data.DataColumn
        
        Private T8g1uAWwfhc As Global.System.Data.DataColumn
        
        Private jrd1uFSFIj7 As Global.System.Data.DataColumn
        
        Private GUk1uvVkYGE As Global.System.Data.DataColumn
        
        Private a2Q1ukgLT6b As Global.System.Data.DataColumn
        
        Private PWu1uyPVo4U As Global.System.Data.DataColumn
        
        Private Muy1ufwKcWb As Global.System.Data.DataColumn
        
        Private kiq1urn5k3C As Global.System.Data.DataColumn
        
        Private euF1uhmMl35 As Global.System.Data.DataColumn
        
        Private kya1ul9rape As Global.System.Data.DataColumn
        
        Private EuD1u46Ae8N As Global.System.Data.DataColumn
        
        Private MFt1uaWM5cT As Global.System.Data.DataColumn
        
        Private EZX1uXYPypZ As Global.System.Data.DataColumn
        
        Private Q8a1uip8DHl As Global.System.Data.DataColumn
        
        Private t9B1ug3RebU As Global.System.Data.DataColumn
        
        Private fZZ1uDuWAZS As Global.System.Data.DataColumn
        
        Private WpR1u9uIhCp As Global.System.Data.DataColumn
        
        Private V3K1uMpylcd As Global.System.Data.DataColumn
        
        Private oNf1ucT6GG9 As Global.System.Data.DataColumn
        
        Private HcE1udfeY1g As Global.System.Data.DataColumn
        
        Private QG41uVFePP8 As Global.System.Data.DataColumn
        
        Private y5d1uuLTwC6 As Global.System.Data.DataColumn
        
        Private mJW1uSyRIwy As Global.System.Data.DataColumn
        
        Private gEk1uoa3Z8A As Global.System.Data.DataColumn
        
        Private HHC1upRfLl4 As Global.System.Data.DataColumn
        
        Private FQb1uUBbcKf As Global.System.Data.DataColumn
        
        Private aDS1u3PqUgs As Global.System.Data.DataColumn
        
        Private vvV1uWM5td5 As Global.System.Data.DataColumn
        
        Private Nnl1uBuFPZs As Global.System.Data.DataColumn
        
        Private T251u26UN1o As Global.System.Data.DataColumn
        
        Private on61uTD9ZBA As Global.System.Data.DataColumn
        
        Private CoF1uJGXFVP As Global.System.Data.DataColumn
        
        Private vMJ1u7ttaw9 As Global.System.Data.DataColumn
        
        Private fPR1u8tFMF2 As Global.System.Data.DataColumn
        
        Private zew1utFleIP As Global.System.Data.DataColumn
        
        Private qwe1umTOEyq As Global.System.Data.DataColumn
        
        Private N6M1ujRuOYo As Global.System.Data.DataColumn
        
        Private ULu1u6Bj39C As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AmaerRowChanging As AmaerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AmaerRowChanged As AmaerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AmaerRowDeleting As AmaerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AmaerRowDeleted As AmaerRowChangeEventHandler
        
        Private columnEgar_No As Global.System.Data.DataColumn
        Private columnMalk_Id As Global.System.Data.DataColumn
        Private columnEgar_Status As Global.System.Data.DataColumn
        Private columnnasab3 As Global.System.Data.DataColumn
        Private columnSoa3 As Global.System.Data.DataColumn
        Private columnEgar_Price As Global.System.Data.DataColumn
        Private columnEgar_col As Global.System.Data.DataColumn
        Private columnRas_Mal_Ramz_Rkam As Global.System.Data.DataColumn
        Private columnEgar_age As Global.System.Data.DataColumn
        Private columnEgar_Date As Global.System.Data.DataColumn
        Private columnEgar_sakn As Global.System.Data.DataColumn
        Private columnTaht7yd_type As Global.System.Data.DataColumn
        Private columnMalk_No As Global.System.Data.DataColumn
        Private columnMalk_Name As Global.System.Data.DataColumn
        Private columnZmza As Global.System.Data.DataColumn
        Private columnCity_Id As Global.System.Data.DataColumn
        Private columnAqar_Address As Global.System.Data.DataColumn
        Private columnEgar_Name As Global.System.Data.DataColumn
        Private columnEgar_No_eng As Global.System.Data.DataColumn
        Private columnsha2a_raqam As Global.System.Data.DataColumn
        Private columnEgar_NO_2 As Global.System.Data.DataColumn
        Private columnMahl_NO As Global.System.Data.DataColumn
        Private columnGnob_gba2s As Global.System.Data.DataColumn
        Private columnTakeefKahrba2y As Global.System.Data.DataColumn
        Private columnsharq As Global.System.Data.DataColumn
        Private columnServce As Global.System.Data.DataColumn
        Private columnShmal_gba2s As Global.System.Data.DataColumn
        Private columnTawb_raqam As Global.System.Data.DataColumn
        Private columnGrb_gba2s As Global.System.Data.DataColumn
        Private columnMesahh As Global.System.Data.DataColumn
        Private columnNotes As Global.System.Data.DataColumn
        Private columnloction As Global.System.Data.DataColumn
        Private columnAnother_Desc_Egar As Global.System.Data.DataColumn
        Private columnAkd_No As Global.System.Data.DataColumn
        Private columnAqarNameA As Global.System.Data.DataColumn
        Private columnMalkNameA As Global.System.Data.DataColumn
        Private columnPricEgar As Global.System.Data.DataColumn
        Private columnAdres As Global.System.Data.DataColumn
        Private columnCityName As Global.System.Data.DataColumn
        Private columnCountry As Global.System.Data.DataColumn
        Private columnamarName As Global.System.Data.DataColumn
        Private columnMalkName As Global.System.Data.DataColumn
        Private columnAqarPricm As Global.System.Data.DataColumn
        Private columnWKDAK As Global.System.Data.DataColumn
        Private columnRakmMelkiatAr As Global.System.Data.DataColumn
        Private columnRakmTot As Global.System.Data.DataColumn
        Private columnRakmSt3 As Global.System.Data.DataColumn
        Private columnRakmSf As Global.System.Data.DataColumn
        Private columnAqarGhrdt As Global.System.Data.DataColumn
        Private columnرقم_المالك As Global.System.Data.DataColumn
        Private columnالمالك As Global.System.Data.DataColumn
        Private columnالعقار As Global.System.Data.DataColumn
        Private columnاسم_المالك As Global.System.Data.DataColumn
        Private columnالرقم As Global.System.Data.DataColumn
        Private columnصندوق_بريد As Global.System.Data.DataColumn
        Private columnتلفون_عمل As Global.System.Data.DataColumn
        Private columnتلفون_محمول As Global.System.Data.DataColumn
        Private columnالمساحة As Global.System.Data.DataColumn
        Private columnبطاقة As Global.System.Data.DataColumn
        Private columnتاريخ_انتهاء_الهوية As Global.System.Data.DataColumn
        Private columnتاريخ_اصدار_الهوية As Global.System.Data.DataColumn
        Private columnرقم_الهوية As Global.System.Data.DataColumn
        Private columnملاحظات As Global.System.Data.DataColumn
        Private columnمصادر_اخرى As Global.System.Data.DataColumn
        Private columnموقع_التسليم As Global.System.Data.DataColumn
        Private columnعنوان As Global.System.Data.DataColumn
        Private columnمدينة_دولة As Global.System.Data.DataColumn
        Private columnغرض_التكليف As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.ECK1VzjyGEV = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4758), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.ECK1VzjyGEV)
            Me.cuO1uPBGHql = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4742), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.cuO1uPBGHql)
            Me.ctE1uI6h1Mj = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4774), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.ctE1uI6h1Mj)
            Me.rPt1u1ryld7 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4794), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.rPt1u1ryld7)
            Me.KtI1uxm80hT = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7954), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.KtI1uxm80hT)
            Me.Tgk1uZyQY0S = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7970), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Tgk1uZyQY0S)
            Me.YUX1ubA86FX = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7990), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.YUX1ubA86FX)
            Me.Yuy1usgnD4Q = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8010), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Yuy1usgnD4Q)
            Me.IMd1uNIubS5 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8024), GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.IMd1uNIubS5)
            Me.T8g1uAWwfhc = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8034), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.T8g1uAWwfhc)
            Me.jrd1uFSFIj7 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8048), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.jrd1uFSFIj7)
            Me.GUk1uvVkYGE = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8068), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.GUk1uvVkYGE)
            Me.a2Q1ukgLT6b = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8082), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.a2Q1ukgLT6b)
            Me.PWu1uyPVo4U = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8100), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.PWu1uyPVo4U)
            Me.Muy1ufwKcWb = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8118), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Muy1ufwKcWb)
            Me.kiq1urn5k3C = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8138), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.kiq1urn5k3C)
            Me.euF1uhmMl35 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8158), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.euF1uhmMl35)
            Me.kya1ul9rape = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8176), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.kya1ul9rape)
            Me.EuD1u46Ae8N = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8194), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.EuD1u46Ae8N)
            Me.MFt1uaWM5cT = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8210), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.MFt1uaWM5cT)
            Me.EZX1uXYPypZ = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8224), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.EZX1uXYPypZ)
            Me.Q8a1uip8DHl = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8236), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Q8a1uip8DHl)
            Me.t9B1ug3RebU = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8252), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.t9B1ug3RebU)
            Me.fZZ1uDuWAZS = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8268), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.fZZ1uDuWAZS)
            Me.WpR1u9uIhCp = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8290), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.WpR1u9uIhCp)
            Me.V3K1uMpylcd = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8306), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.V3K1uMpylcd)
            Me.oNf1ucT6GG9 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8324), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.oNf1ucT6GG9)
            Me.HcE1udfeY1g = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8350), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.HcE1udfeY1g)
            Me.QG41uVFePP8 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8368), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.QG41uVFePP8)
            Me.y5d1uuLTwC6 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8392), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.y5d1uuLTwC6)
            Me.mJW1uSyRIwy = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8406), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.mJW1uSyRIwy)
            Me.gEk1uoa3Z8A = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8422), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.gEk1uoa3Z8A)
            Me.HHC1upRfLl4 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8442), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.HHC1upRfLl4)
            Me.FQb1uUBbcKf = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8472), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.FQb1uUBbcKf)
            Me.aDS1u3PqUgs = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8488), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.aDS1u3PqUgs)
            Me.vvV1uWM5td5 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8514), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.vvV1uWM5td5)
            Me.Nnl1uBuFPZs = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8532), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Nnl1uBuFPZs)
            Me.T251u26UN1o = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8560), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.T251u26UN1o)
            Me.on61uTD9ZBA = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8580), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.on61uTD9ZBA)
            Me.CoF1uJGXFVP = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4858), GetType(System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CoF1uJGXFVP)
            Me.vMJ1u7ttaw9 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8600), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.vMJ1u7ttaw9)
            Me.fPR1u8tFMF2 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8616), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.fPR1u8tFMF2)
            Me.zew1utFleIP = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8630), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.zew1utFleIP)
            Me.qwe1umTOEyq = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8646), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.qwe1umTOEyq)
            Me.N6M1ujRuOYo = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8666), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.N6M1ujRuOYo)
            Me.ULu1u6Bj39C = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8682), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.ULu1u6Bj39C)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(404516), New Global.System.Data.DataColumn() {Me.ECK1VzjyGEV}, true))
            Me.ECK1VzjyGEV.AutoIncrement = true
            Me.ECK1VzjyGEV.AutoIncrementSeed = -1
            Me.ECK1VzjyGEV.AutoIncrementStep = -1
            Me.ECK1VzjyGEV.AllowDBNull = false
            Me.ECK1VzjyGEV.Unique = true
            Me.KtI1uxm80hT.MaxLength = 20
            Me.Tgk1uZyQY0S.MaxLength = 60
            Me.YUX1ubA86FX.MaxLength = 60
            Me.Yuy1usgnD4Q.MaxLength = 15
            Me.T8g1uAWwfhc.MaxLength = 10
            Me.jrd1uFSFIj7.MaxLength = 20
            Me.GUk1uvVkYGE.MaxLength = 20
            Me.a2Q1ukgLT6b.DefaultValue = false
            Me.EZX1uXYPypZ.MaxLength = 200
            Me.Q8a1uip8DHl.MaxLength = 100
            Me.t9B1ug3RebU.MaxLength = 100
            Me.V3K1uMpylcd.MaxLength = 10
            Me.oNf1ucT6GG9.MaxLength = 1073741823
            Me.HcE1udfeY1g.MaxLength = 15
            Me.QG41uVFePP8.MaxLength = 10
            Me.y5d1uuLTwC6.DefaultValue = false
            Me.mJW1uSyRIwy.DefaultValue = false
            Me.on61uTD9ZBA.MaxLength = 50
            Me.fPR1u8tFMF2.MaxLength = 20
            Me.zew1utFleIP.MaxLength = 20
            Me.qwe1umTOEyq.MaxLength = 60
            Me.N6M1ujRuOYo.MaxLength = 20
            Me.ULu1u6Bj39C.MaxLength = 60
            Me.columnEgar_No = New Global.System.Data.DataColumn("Egar_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEgar_No)
            Me.columnMalk_Id = New Global.System.Data.DataColumn("Malk_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalk_Id)
            Me.columnEgar_Status = New Global.System.Data.DataColumn("Egar_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEgar_Status)
            Me.columnnasab3 = New Global.System.Data.DataColumn("nasab3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnasab3)
            Me.columnSoa3 = New Global.System.Data.DataColumn("Soa3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoa3)
            Me.columnEgar_Price = New Global.System.Data.DataColumn("Egar_Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEgar_Price)
            Me.columnEgar_col = New Global.System.Data.DataColumn("Egar_col", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEgar_col)
            Me.columnRas_Mal_Ramz_Rkam = New Global.System.Data.DataColumn("Ras_Mal_Ramz_Rkam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRas_Mal_Ramz_Rkam)
            Me.columnEgar_age = New Global.System.Data.DataColumn("Egar_age", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEgar_age)
            Me.columnEgar_Date = New Global.System.Data.DataColumn("Egar_Date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEgar_Date)
            Me.columnEgar_sakn = New Global.System.Data.DataColumn("Egar_sakn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEgar_sakn)
            Me.columnTaht7yd_type = New Global.System.Data.DataColumn("Taht7yd_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaht7yd_type)
            Me.columnMalk_No = New Global.System.Data.DataColumn("Malk_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalk_No)
            Me.columnMalk_Name = New Global.System.Data.DataColumn("Malk_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalk_Name)
            Me.columnZmza = New Global.System.Data.DataColumn("Zmza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZmza)
            Me.columnCity_Id = New Global.System.Data.DataColumn("City_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity_Id)
            Me.columnAqar_Address = New Global.System.Data.DataColumn("Aqar_Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqar_Address)
            Me.columnEgar_Name = New Global.System.Data.DataColumn("Egar_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEgar_Name)
            Me.columnEgar_No_eng = New Global.System.Data.DataColumn("Egar_No_eng", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEgar_No_eng)
            Me.columnsha2a_raqam = New Global.System.Data.DataColumn("sha2a_raqam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsha2a_raqam)
            Me.columnEgar_NO_2 = New Global.System.Data.DataColumn("Egar_NO_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEgar_NO_2)
            Me.columnMahl_NO = New Global.System.Data.DataColumn("Mahl_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMahl_NO)
            Me.columnGnob_gba2s = New Global.System.Data.DataColumn("Gnob_gba2s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGnob_gba2s)
            Me.columnTakeefKahrba2y = New Global.System.Data.DataColumn("TakeefKahrba2y", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakeefKahrba2y)
            Me.columnsharq = New Global.System.Data.DataColumn("sharq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsharq)
            Me.columnServce = New Global.System.Data.DataColumn("Servce", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServce)
            Me.columnShmal_gba2s = New Global.System.Data.DataColumn("Shmal_gba2s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShmal_gba2s)
            Me.columnTawb_raqam = New Global.System.Data.DataColumn("Tawb_raqam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTawb_raqam)
            Me.columnGrb_gba2s = New Global.System.Data.DataColumn("Grb_gba2s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrb_gba2s)
            Me.columnMesahh = New Global.System.Data.DataColumn("Mesahh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesahh)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnloction = New Global.System.Data.DataColumn("loction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnloction)
            Me.columnAnother_Desc_Egar = New Global.System.Data.DataColumn("Another_Desc_Egar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnother_Desc_Egar)
            Me.columnAkd_No = New Global.System.Data.DataColumn("Akd_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAkd_No)
            Me.columnAqarNameA = New Global.System.Data.DataColumn("AqarNameA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarNameA)
            Me.columnMalkNameA = New Global.System.Data.DataColumn("MalkNameA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalkNameA)
            Me.columnPricEgar = New Global.System.Data.DataColumn("PricEgar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPricEgar)
            Me.columnAdres = New Global.System.Data.DataColumn("Adres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdres)
            Me.columnCityName = New Global.System.Data.DataColumn("CityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCityName)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnamarName = New Global.System.Data.DataColumn("amarName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamarName)
            Me.columnMalkName = New Global.System.Data.DataColumn("MalkName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalkName)
            Me.columnAqarPricm = New Global.System.Data.DataColumn("AqarPricm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarPricm)
            Me.columnWKDAK = New Global.System.Data.DataColumn("WKDAK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWKDAK)
            Me.columnRakmMelkiatAr = New Global.System.Data.DataColumn("RakmMelkiatAr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRakmMelkiatAr)
            Me.columnRakmTot = New Global.System.Data.DataColumn("RakmTot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRakmTot)
            Me.columnRakmSt3 = New Global.System.Data.DataColumn("RakmSt3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRakmSt3)
            Me.columnRakmSf = New Global.System.Data.DataColumn("RakmSf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRakmSf)
            Me.columnAqarGhrdt = New Global.System.Data.DataColumn("AqarGhrdt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarGhrdt)
            Me.columnرقم_المالك = New Global.System.Data.DataColumn("رقم_المالك", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnرقم_المالك)
            Me.columnالمالك = New Global.System.Data.DataColumn("المالك", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالمالك)
            Me.columnالعقار = New Global.System.Data.DataColumn("العقار", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالعقار)
            Me.columnاسم_المالك = New Global.System.Data.DataColumn("اسم_المالك", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnاسم_المالك)
            Me.columnالرقم = New Global.System.Data.DataColumn("الرقم", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالرقم)
            Me.columnصندوق_بريد = New Global.System.Data.DataColumn("صندوق_بريد", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnصندوق_بريد)
            Me.columnتلفون_عمل = New Global.System.Data.DataColumn("تلفون_عمل", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnتلفون_عمل)
            Me.columnتلفون_محمول = New Global.System.Data.DataColumn("تلفون_محمول", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnتلفون_محمول)
            Me.columnالمساحة = New Global.System.Data.DataColumn("المساحة", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالمساحة)
            Me.columnبطاقة = New Global.System.Data.DataColumn("بطاقة", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnبطاقة)
            Me.columnتاريخ_انتهاء_الهوية = New Global.System.Data.DataColumn("تاريخ_انتهاء_الهوية", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnتاريخ_انتهاء_الهوية)
            Me.columnتاريخ_اصدار_الهوية = New Global.System.Data.DataColumn("تاريخ_اصدار_الهوية", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnتاريخ_اصدار_الهوية)
            Me.columnرقم_الهوية = New Global.System.Data.DataColumn("رقم_الهوية", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnرقم_الهوية)
            Me.columnملاحظات = New Global.System.Data.DataColumn("ملاحظات", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnملاحظات)
            Me.columnمصادر_اخرى = New Global.System.Data.DataColumn("مصادر_اخرى", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnمصادر_اخرى)
            Me.columnموقع_التسليم = New Global.System.Data.DataColumn("موقع_التسليم", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnموقع_التسليم)
            Me.columnعنوان = New Global.System.Data.DataColumn("عنوان", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnعنوان)
            Me.columnمدينة_دولة = New Global.System.Data.DataColumn("مدينة_دولة", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnمدينة_دولة)
            Me.columnغرض_التكليف = New Global.System.Data.DataColumn("غرض_التكليف", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnغرض_التكليف)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewAmaerRow() As AmaerRow
            Return CType(Me.NewRow,AmaerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AmaerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AmaerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AmaerRowChanged(Me, New AmaerRowChangeEvent(CType(e.Row,AmaerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AmaerRowChanging(Me, New AmaerRowChangeEvent(CType(e.Row,AmaerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AmaerRowDeleted(Me, New AmaerRowChangeEvent(CType(e.Row,AmaerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AmaerRowDeleting(Me, New AmaerRowChangeEvent(CType(e.Row,AmaerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveAmaerRow(ByVal row As AmaerRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
