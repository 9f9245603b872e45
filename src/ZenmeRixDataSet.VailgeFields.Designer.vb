Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VailgeDataTable
        Inherits Global.System.Data.TypedTableBase(Of VailgeRow)
        
        Private tE216oN9Pct As Global.System.Data.DataColumn
        
        Private EJ616pn27V6 As Global.System.Data.DataColumn
        
        Private yfS16UTeie7 As Global.System.Data.DataColumn
        
        Private Vld1634BAB0 As Global.System.Data.DataColumn
        
        Private yQQ16WlSNss As Global.System.Data.DataColumn
        
        Private OX116BKYudU As Global.System.Data.DataColumn
        
        Private qGU1623K1EG As Global.System.Data.DataColumn
        
        Private ua716Tu7Epg As Global.System.Data.DataColumn
        
        Private Qgq16JfWWwd As Global.System.Data.DataColumn
        
        Private FlD167ZZJlt As Global.System.Data.DataColumn
        
        Private obq168Zbioc As Global.System.Data.DataColumn
        
        Private e4516tAPE3y As Global.System.Data.DataColumn
        
        Private eog16mfrdjk As Global.System.Data.DataColumn
        
        Private UuI16jWTEHm As Global.System.Data.DataColumn
        
        Private Prk166nWxY3 As Global.System.Data.DataColumn
        
        Private wqM16E6lulT As Global.System.Data.DataColumn
        
        Private XDv16nfB4Lx As Global.System.Data.DataColumn
        
        Private RUZ16HNMaUR As Global.System.Data.DataColumn
        
        Private rDE160I7r1o As Global.System.Data.DataColumn
        
        Private TGr16Y2Igam As Global.System.Data.DataColumn
        
        Private jUQ16qXAvxg As Global.System.Data.DataColumn
        
        Private sPq16eB7WKN As Global.System.Data.DataColumn
        
        Private S5y16KRC1AB As Global.System.Data.DataColumn
        
        Private zcd16LLpQAy As Global.System.Data.DataColumn
        
        Private OGD16OyrJQF As Global.System.Data.DataColumn
        
        Private ool16R1kqaf As Global.System.Data.DataColumn
        
        Private y9p16GsjEGd As Global.System.Data.DataColumn
        
        Private Sqr16QYS3ek As Global.System.Data.DataColumn
        
        Private D2s165sG8to As Global.System.Data.DataColumn
        
        Private dmA16CvxORx As Global.System.Data.DataColumn
        
        Private Goe16wuZIKZ As Global.System.Data.DataColumn
        
        Private LQ016zsJW73 As Global.System.Data.DataColumn
        
        Private nx81EPR7lqq As Global.System.Data.DataColumn
        
        Private Uxs1EIKnbSm As Global.System.Data.DataColumn
        
        Private V6w1E1O3DYn As Global.System.Data.DataColumn
        
        Private aFc1Exx2NIX As Global.System.Data.DataColumn
        
        Private fA01EZ6nCnT As Global.System.Data.DataColumn
        
        Private IAr1EbvQ1d4 As Global.System.Data.DataColumn
        
        Private PfU1Es9BEU6 As Global.System.Data.DataColumn
        
        Private zok1ENQYYSP As Global.System.Data.DataColumn
        
        Private F4J1EAmy5KE As Global.System.Data.DataColumn
        
        Private nKn1EFCGKi4 As Global.System.Data.DataColumn
        
        Private wge1EvQQ9K9 As Global.System.Data.DataColumn
        
        Private qRq1EktARAx As Global.System.Data.DataColumn
        
        Private Xc21Eygso9G As Global.System.Data.DataColumn
        
        Private MrI1EfbULif As Global.System.Data.DataColumn
        
        Private nyF1ErdDoba As Global.System.Data.DataColumn
        
        Private tWb1EhG9QOy As Global.System.Data.DataColumn
        
        Private TpA1ElZVQiD As Global.System.Data.DataColumn
        
        Private ycw1E4oZIit As Global.System.Data.DataColumn
        
        Private mDb1Eakx7LR As Global.System.Data.DataColumn
        
        Private qYq1EXTeLDh As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event VailgeRowChanging As VailgeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event VailgeRowChanged As VailgeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event VailgeRowDeleting As VailgeRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event VailgeRowDeleted As VailgeRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddVailgeRow(ByVal row As VailgeRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddVailgeRow(ByVal parentMalakRowByVailge_FK00 As MalakRow, ByVal parentBranchRowByCustomers_FK00 As BranchRow, ByVal UserID As Integer, ByVal AqarNo As String, ByVal AqarNamA As String, ByVal AqarNamE As String, ByVal SakNo As String, ByVal Dat As Date, ByVal DatTx As String, ByVal AqarStat As String, ByVal Waghh As String, ByVal TashtebTyp As String, ByVal AqarAge As String, ByVal SomPric As Decimal, ByVal EgarPric As Decimal, ByVal ShmalTol As Double, ByVal GnobTol As Double, ByVal ShrqTol As Double, ByVal GrbTol As Double, ByVal Mesah As Double, ByVal TabeqAdd As Short, ByVal Moagrah As Boolean, ByVal MagalsAdd As Short, ByVal NomAdd As Short, ByVal MaishaAdd As Short, ByVal MatabkhAdd As Short, ByVal HamamatAdd As Short, ByVal SharfatAdd As Short, ByVal GrafSum As Short, ByVal BaytTyp As String, ByVal Takeef As Boolean, ByVal ScurtyRoom As Boolean, ByVal KhadmRoom As Boolean, ByVal BrkatSbaha As Boolean, ByVal MatabkhRofof As Boolean, ByVal CarKrage As Boolean, ByVal Hadiqa As Boolean, ByVal LinkLoction As String, ByVal Nots As String, ByVal AdresA As String, ByVal AdresE As String, ByVal CountryID As Integer, ByVal CityID As Integer, ByVal AqarGhrd As String, ByVal Dat_Now As Date, ByVal VatTax As Decimal, ByVal AkdNo As String, ByVal MalkNo As String, ByVal MalkNamA As String, ByVal AmelNo As String, ByVal AmelNamA As String) As VailgeRow
            Dim rowVailgeRow As VailgeRow = CType(Me.NewRow,VailgeRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, UserID, AqarNo, AqarNamA, AqarNamE, SakNo, Dat, DatTx, AqarStat, Waghh, TashtebTyp, AqarAge, SomPric, EgarPric, ShmalTol, GnobTol, ShrqTol, GrbTol, Mesah, TabeqAdd, Moagrah, MagalsAdd, NomAdd, MaishaAdd, MatabkhAdd, HamamatAdd, SharfatAdd, GrafSum, BaytTyp, Takeef, ScurtyRoom, KhadmRoom, BrkatSbaha, MatabkhRofof, CarKrage, Hadiqa, LinkLoction, Nots, AdresA, AdresE, CountryID, CityID, AqarGhrd, Dat_Now, VatTax, AkdNo, MalkNo, MalkNamA, AmelNo, AmelNamA}
            If (Not (parentMalakRowByVailge_FK00) Is Nothing) Then
                columnValuesArray(1) = parentMalakRowByVailge_FK00(0)
            End If
            If (Not (parentBranchRowByCustomers_FK00) Is Nothing) Then
                columnValuesArray(2) = parentBranchRowByCustomers_FK00(0)
            End If
            rowVailgeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVailgeRow)
            Return rowVailgeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByAqarID(ByVal AqarID As Integer) As VailgeRow
            Return CType(Me.Rows.Find(New Object() {AqarID}),VailgeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VailgeDataTable = CType(MyBase.Clone,VailgeDataTable)
            cln.InitVars()
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VailgeDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.tE216oN9Pct = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4758))
            Me.EJ616pn27V6 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4742))
            Me.yfS16UTeie7 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4774))
            Me.Vld1634BAB0 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4794))
            Me.yQQ16WlSNss = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7954))
            Me.OX116BKYudU = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7970))
            Me.qGU1623K1EG = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7990))
            Me.ua716Tu7Epg = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8010))
            Me.Qgq16JfWWwd = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8024))
            Me.FlD167ZZJlt = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8034))
            Me.obq168Zbioc = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8048))
            Me.e4516tAPE3y = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8068))
            Me.eog16mfrdjk = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8368))
            Me.UuI16jWTEHm = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8306))
            Me.Prk166nWxY3 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8100))
            Me.wqM16E6lulT = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8118))
            Me.XDv16nfB4Lx = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8138))
            Me.RUZ16HNMaUR = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8158))
            Me.rDE160I7r1o = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8176))
            Me.TGr16Y2Igam = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8194))
            Me.jUQ16qXAvxg = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8210))
            Me.sPq16eB7WKN = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(102078))
            Me.S5y16KRC1AB = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8082))
            Me.zcd16LLpQAy = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51604))
            Me.OGD16OyrJQF = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51626))
            Me.ool16R1kqaf = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(86350))
            Me.y9p16GsjEGd = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51664))
            Me.Sqr16QYS3ek = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51688))
            Me.D2s165sG8to = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(102098))
            Me.dmA16CvxORx = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51712))
            Me.Goe16wuZIKZ = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(102122))
            Me.LQ016zsJW73 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8406))
            Me.nx81EPR7lqq = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(102140))
            Me.Uxs1EIKnbSm = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(102164))
            Me.V6w1E1O3DYn = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51752))
            Me.aFc1Exx2NIX = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(86438))
            Me.fA01EZ6nCnT = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(102186))
            Me.IAr1EbvQ1d4 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51804))
            Me.PfU1Es9BEU6 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8324))
            Me.zok1ENQYYSP = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8224))
            Me.F4J1EAmy5KE = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8236))
            Me.nKn1EFCGKi4 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8252))
            Me.wge1EvQQ9K9 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8268))
            Me.qRq1EktARAx = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8290))
            Me.Xc21Eygso9G = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8580))
            Me.MrI1EfbULif = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4858))
            Me.nyF1ErdDoba = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8600))
            Me.tWb1EhG9QOy = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8616))
            Me.TpA1ElZVQiD = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8630))
            Me.ycw1E4oZIit = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8646))
            Me.mDb1Eakx7LR = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8666))
            Me.qYq1EXTeLDh = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8682))
            Me.columnghraf_sakn = MyBase.Columns("ghraf_sakn")
            Me.columnguraf_Mbany = MyBase.Columns("guraf_Mbany")
            Me.columnAlwarq_distace = MyBase.Columns("Alwarq_distace")
            Me.columnmoaddl_Alsahm = MyBase.Columns("moaddl_Alsahm")
            Me.columnsanh_altgary = MyBase.Columns("sanh_altgary")
            Me.columnMbanyMsnaa = MyBase.Columns("MbanyMsnaa")
            Me.columnScurtyFloor = MyBase.Columns("ScurtyFloor")
            Me.columnTakeeFDawla = MyBase.Columns("TakeeFDawla")
            Me.columnaqarGhard = MyBase.Columns("aqarGhard")
            Me.columnAqarLoction = MyBase.Columns("AqarLoction")
            Me.columnLoction = MyBase.Columns("Loction")
            Me.columnAqar_Daf3Al_Oly = MyBase.Columns("Aqar_Daf3Al_Oly")
            Me.columnMahlat_Grb = MyBase.Columns("Mahlat_Grb")
            Me.columnMahlat_Shmal = MyBase.Columns("Mahlat_Shmal")
            Me.columnMahlat_Sharq = MyBase.Columns("Mahlat_Sharq")
            Me.columnMahlat_Gnob = MyBase.Columns("Mahlat_Gnob")
            Me.columnstaat = MyBase.Columns("staat")
            Me.columnnom_shqa = MyBase.Columns("nom_shqa")
            Me.columnalaaMdaName = MyBase.Columns("alaaMdaName")
            Me.columnalaaMdaId = MyBase.Columns("alaaMdaId")
            Me.columnnmt_tshtib = MyBase.Columns("nmt_tshtib")
            Me.columnEGaratId = MyBase.Columns("EGaratId")
            Me.columndate_Anthaa = MyBase.Columns("date_Anthaa")
            Me.columnEgar_bldon_tax = MyBase.Columns("Egar_bldon_tax")
            Me.columnED_Alaagd = MyBase.Columns("ED_Alaagd")
            Me.columnsalary = MyBase.Columns("salary")
            Me.columnEmployeid = MyBase.Columns("Employeid")
            Me.columnID = MyBase.Columns("ID")
            Me.columnalaaServiceNam = MyBase.Columns("alaaServiceNam")
            Me.columnslaMahls = MyBase.Columns("slaMahls")
            Me.columnAqarNam = MyBase.Columns("AqarNam")
            Me.columnMalkNam = MyBase.Columns("MalkNam")
            Me.columnPricEgar = MyBase.Columns("PricEgar")
            Me.columnCarStop = MyBase.Columns("CarStop")
            Me.columnMasad = MyBase.Columns("Masad")
        End Sub
        
    End Class
    
End Class
