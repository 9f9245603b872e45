Option Strict Off
Option Explicit On

Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MardDataTable
        Inherits Global.System.Data.TypedTableBase(Of MardRow)
        
        Private Y0c1BDh3GsC As Global.System.Data.DataColumn
        
        Private Nxh1B9KIoaW As Global.System.Data.DataColumn
        
        Private TaY1BM2jt1H As Global.System.Data.DataColumn
        
        Private dX31BcbvFNa As Global.System.Data.DataColumn
        
        Private EMB1BdmLckb As Global.System.Data.DataColumn
        
        Private x761BVc6PDy As Global.System.Data.DataColumn
        
        Private WbD1BukWSAL As Global.System.Data.DataColumn
        
        Private Cbf1BSYsFih As Global.System.Data.DataColumn
        
        Private u8I1BokEQeP As Global.System.Data.DataColumn
        
        Private O311BpBAlAK As Global.System.Data.DataColumn
        
        Private DLb1BURE3dw As Global.System.Data.DataColumn
        
        Private cfB1B3fWytX As Global.System.Data.DataColumn
        
        Private ay71BWOe6jL As Global.System.Data.DataColumn
        
        Private Oqp1BBN2cmE As Global.System.Data.DataColumn
        
        Private gKj1B2PI6kM As Global.System.Data.DataColumn
        
        Private aCP1BTsTuVV As Global.System.Data.DataColumn
        
        Private uaR1BJdKDBL As Global.System.Data.DataColumn
        
        Private Hl61B78Peqe As Global.System.Data.DataColumn
        
        Private cq21B8gZDD8 As Global.System.Data.DataColumn
        
        Private IQ51BtGqlIL As Global.System.Data.DataColumn
        
        Private GXA1Bmnd4GB As Global.System.Data.DataColumn
        
        Private BCP1BjumRvU As Global.System.Data.DataColumn
        
        Private sdk1B69bwEo As Global.System.Data.DataColumn
        
        Private jjn1BEcPeF1 As Global.System.Data.DataColumn
        
        Private lN21Bn9YiDU As Global.System.Data.DataColumn
        
        Private FLr1BHsqdsi As Global.System.Data.DataColumn
        
        Private PAq1B0pAXTa As Global.System.Data.DataColumn
        
        Private OHh1BYTUcfg As Global.System.Data.DataColumn
        
        Private Spg1BqYlWCB As Global.System.Data.DataColumn
        
        Private XVc1BeA6kue As Global.System.Data.DataColumn
        
        Private KTB1BK2uSyS As Global.System.Data.DataColumn
        
        Private O1k1BLgw9Lc As Global.System.Data.DataColumn
        
        Private fd91BOcwOtS As Global.System.Data.DataColumn
        
        Private Qhe1BRRqHM9 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MardRowChanging As MardRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MardRowChanged As MardRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MardRowDeleting As MardRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MardRowDeleted As MardRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddMardRow(ByVal row As MardRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddMardRow( _
                    ByVal MrakezID As Integer,  _
                    ByVal parentBranchRowByCustomers_FK008 As BranchRow,  _
                    ByVal UserID As Integer,  _
                    ByVal AqarNo As String,  _
                    ByVal NshatMard As String,  _
                    ByVal SakNo As String,  _
                    ByVal Dat As Date,  _
                    ByVal DatTx As String,  _
                    ByVal AqarStat As String,  _
                    ByVal Waghh As String,  _
                    ByVal TabeqNo As Short,  _
                    ByVal Moagrah As Boolean,  _
                    ByVal SomPric As Decimal,  _
                    ByVal EgarPric As Decimal,  _
                    ByVal Mesah As Double,  _
                    ByVal Nots As String,  _
                    ByVal AqarAge As String,  _
                    ByVal LinkLoction As String,  _
                    ByVal TashtebTyp As String,  _
                    ByVal Takeef As Boolean,  _
                    ByVal RomAdd As Integer,  _
                    ByVal MtofrRomAdd As Integer,  _
                    ByVal MdakhlAdd As Integer,  _
                    ByVal HamamatAdd As Integer,  _
                    ByVal KahrbaAdad As String,  _
                    ByVal Dat_Now As Date,  _
                    ByVal VatTax As Decimal,  _
                    ByVal AkdNo As String,  _
                    ByVal MalkNo As String,  _
                    ByVal MalkNamA As String,  _
                    ByVal AmelNo As String,  _
                    ByVal AmelNamA As String,  _
                    ByVal AqarNam As String) As MardRow
            Dim rowMardRow As MardRow = CType(Me.NewRow,MardRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, MrakezID, Nothing, UserID, AqarNo, NshatMard, SakNo, Dat, DatTx, AqarStat, Waghh, TabeqNo, Moagrah, SomPric, EgarPric, Mesah, Nots, AqarAge, LinkLoction, TashtebTyp, Takeef, RomAdd, MtofrRomAdd, MdakhlAdd, HamamatAdd, KahrbaAdad, Dat_Now, VatTax, AkdNo, MalkNo, MalkNamA, AmelNo, AmelNamA, AqarNam}
            If (Not (parentBranchRowByCustomers_FK008) Is Nothing) Then
                columnValuesArray(2) = parentBranchRowByCustomers_FK008(0)
            End If
            rowMardRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMardRow)
            Return rowMardRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByAqarID(ByVal AqarID As Integer) As MardRow
            Return CType(Me.Rows.Find(New Object() {AqarID}),MardRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MardDataTable = CType(MyBase.Clone,MardDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MardDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.Y0c1BDh3GsC = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4758))
            Me.Nxh1B9KIoaW = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(62134))
            Me.TaY1BM2jt1H = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4774))
            Me.dX31BcbvFNa = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4794))
            Me.EMB1BdmLckb = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7954))
            Me.x761BVc6PDy = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(62154))
            Me.WbD1BukWSAL = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8010))
            Me.Cbf1BSYsFih = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8024))
            Me.u8I1BokEQeP = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8034))
            Me.O311BpBAlAK = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8048))
            Me.DLb1BURE3dw = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8068))
            Me.cfB1B3fWytX = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(62176))
            Me.ay71BWOe6jL = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8082))
            Me.Oqp1BBN2cmE = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8100))
            Me.gKj1B2PI6kM = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8118))
            Me.aCP1BTsTuVV = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8210))
            Me.uaR1BJdKDBL = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8224))
            Me.Hl61B78Peqe = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8306))
            Me.cq21B8gZDD8 = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8324))
            Me.IQ51BtGqlIL = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8368))
            Me.GXA1Bmnd4GB = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8406))
            Me.BCP1BjumRvU = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8472))
            Me.sdk1B69bwEo = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8488))
            Me.jjn1BEcPeF1 = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51642))
            Me.lN21Bn9YiDU = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51688))
            Me.FLr1BHsqdsi = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(52320))
            Me.PAq1B0pAXTa = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4858))
            Me.OHh1BYTUcfg = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8600))
            Me.Spg1BqYlWCB = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8616))
            Me.XVc1BeA6kue = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8630))
            Me.KTB1BK2uSyS = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8646))
            Me.O1k1BLgw9Lc = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8666))
            Me.fd91BOcwOtS = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8682))
            Me.Qhe1BRRqHM9 = MyBase.Columns(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(52344))
            Me.columnHaka = MyBase.Columns("Haka")
            Me.columnKahrbaa = MyBase.Columns("Kahrbaa")
            Me.columnIsTakeef = MyBase.Columns("IsTakeef")
            Me.columnAmarNo = MyBase.Columns("AmarNo")
            Me.columnMarakez = MyBase.Columns("Marakez")
            Me.columnIsMoagrah = MyBase.Columns("IsMoagrah")
            Me.columnMalkNam = MyBase.Columns("MalkNam")
            Me.columnPricEgar = MyBase.Columns("PricEgar")
        End Sub
        
    End Class
    
End Class
