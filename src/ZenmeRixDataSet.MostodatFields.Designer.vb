Option Strict Off
Option Explicit On

Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MostodatDataTable
        Inherits Global.System.Data.TypedTableBase(Of MostodatRow)
        
        Private columnAqarID As Global.System.Data.DataColumn
        
        Private columnMalakID As Global.System.Data.DataColumn
        
        Private columnBranchID As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnAqarNo As Global.System.Data.DataColumn
        
        Private columnAqarNamA As Global.System.Data.DataColumn
        
        Private columnAqarNamE As Global.System.Data.DataColumn
        
        Private columnSakNo As Global.System.Data.DataColumn
        
        Private columnDat As Global.System.Data.DataColumn
        
        Private columnDatTx As Global.System.Data.DataColumn
        
        Private columnAqarStat As Global.System.Data.DataColumn
        
        Private columnWaghh As Global.System.Data.DataColumn
        
        Private columnMoagrah As Global.System.Data.DataColumn
        
        Private columnSomPric As Global.System.Data.DataColumn
        
        Private columnEgarPric As Global.System.Data.DataColumn
        
        Private columnShmalTol As Global.System.Data.DataColumn
        
        Private columnGnobTol As Global.System.Data.DataColumn
        
        Private columnShrqTol As Global.System.Data.DataColumn
        
        Private columnGrbTol As Global.System.Data.DataColumn
        
        Private columnMesah As Global.System.Data.DataColumn
        
        Private columnNots As Global.System.Data.DataColumn
        
        Private columnAdresA As Global.System.Data.DataColumn
        
        Private columnAdresE As Global.System.Data.DataColumn
        
        Private columnCountryID As Global.System.Data.DataColumn
        
        Private columnCityID As Global.System.Data.DataColumn
        
        Private columnAqarAge As Global.System.Data.DataColumn
        
        Private columnLinkLoction As Global.System.Data.DataColumn
        
        Private columnTashtebTyp As Global.System.Data.DataColumn
        
        Private columnTakeef As Global.System.Data.DataColumn
        
        Private columnRomAdd As Global.System.Data.DataColumn
        
        Private columnHamamatAdd As Global.System.Data.DataColumn
        
        Private columnAqarGhrd As Global.System.Data.DataColumn
        
        Private columnDat_Now As Global.System.Data.DataColumn
        
        Private columnVatTax As Global.System.Data.DataColumn
        
        Private columnAkdNo As Global.System.Data.DataColumn
        
        Private columnMalkNo As Global.System.Data.DataColumn
        
        Private columnMalkNamA As Global.System.Data.DataColumn
        
        Private columnAmelNo As Global.System.Data.DataColumn
        
        Private columnAmelNamA As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MostodatRowChanged As MostodatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MostodatRowDeleting As MostodatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MostodatRowDeleted As MostodatRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddMostodatRow(ByVal row As MostodatRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddMostodatRow( _
                    ByVal parentMalakRowByMostodat_FK01 As MalakRow,  _
                    ByVal parentBranchRowByCustomers_FK002 As BranchRow,  _
                    ByVal UserID As Integer,  _
                    ByVal AqarNo As String,  _
                    ByVal AqarNamA As String,  _
                    ByVal AqarNamE As String,  _
                    ByVal SakNo As String,  _
                    ByVal Dat As Date,  _
                    ByVal DatTx As String,  _
                    ByVal AqarStat As String,  _
                    ByVal Waghh As String,  _
                    ByVal Moagrah As Boolean,  _
                    ByVal SomPric As Decimal,  _
                    ByVal EgarPric As Decimal,  _
                    ByVal ShmalTol As Double,  _
                    ByVal GnobTol As Double,  _
                    ByVal ShrqTol As Double,  _
                    ByVal GrbTol As Double,  _
                    ByVal Mesah As Double,  _
                    ByVal Nots As String,  _
                    ByVal AdresA As String,  _
                    ByVal AdresE As String,  _
                    ByVal CountryID As Integer,  _
                    ByVal CityID As Integer,  _
                    ByVal AqarAge As String,  _
                    ByVal LinkLoction As String,  _
                    ByVal TashtebTyp As String,  _
                    ByVal Takeef As Boolean,  _
                    ByVal RomAdd As Integer,  _
                    ByVal HamamatAdd As Integer,  _
                    ByVal AqarGhrd As String,  _
                    ByVal Dat_Now As Date,  _
                    ByVal VatTax As Decimal,  _
                    ByVal AkdNo As String,  _
                    ByVal MalkNo As String,  _
                    ByVal MalkNamA As String,  _
                    ByVal AmelNo As String,  _
                    ByVal AmelNamA As String) As MostodatRow
            Dim rowMostodatRow As MostodatRow = CType(Me.NewRow,MostodatRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, UserID, AqarNo, AqarNamA, AqarNamE, SakNo, Dat, DatTx, AqarStat, Waghh, Moagrah, SomPric, EgarPric, ShmalTol, GnobTol, ShrqTol, GrbTol, Mesah, Nots, AdresA, AdresE, CountryID, CityID, AqarAge, LinkLoction, TashtebTyp, Takeef, RomAdd, HamamatAdd, AqarGhrd, Dat_Now, VatTax, AkdNo, MalkNo, MalkNamA, AmelNo, AmelNamA}
            If (Not (parentMalakRowByMostodat_FK01) Is Nothing) Then
                columnValuesArray(1) = parentMalakRowByMostodat_FK01(0)
            End If
            If (Not (parentBranchRowByCustomers_FK002) Is Nothing) Then
                columnValuesArray(2) = parentBranchRowByCustomers_FK002(0)
            End If
            rowMostodatRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMostodatRow)
            Return rowMostodatRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByAqarID(ByVal AqarID As Integer) As MostodatRow
            Return CType(Me.Rows.Find(New Object() {AqarID}),MostodatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MostodatDataTable = CType(MyBase.Clone,MostodatDataTable)
            cln.InitVars()
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MostodatDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAqarID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4758))
            Me.columnMalakID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4742))
            Me.columnBranchID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4774))
            Me.columnUserID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4794))
            Me.columnAqarNo = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7954))
            Me.columnAqarNamA = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7970))
            Me.columnAqarNamE = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7990))
            Me.columnSakNo = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8010))
            Me.columnDat = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8024))
            Me.columnDatTx = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8034))
            Me.columnAqarStat = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8048))
            Me.columnWaghh = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8068))
            Me.columnMoagrah = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8082))
            Me.columnSomPric = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8100))
            Me.columnEgarPric = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8118))
            Me.columnShmalTol = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8138))
            Me.columnGnobTol = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8158))
            Me.columnShrqTol = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8176))
            Me.columnGrbTol = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8194))
            Me.columnMesah = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8210))
            Me.columnNots = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8224))
            Me.columnAdresA = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8236))
            Me.columnAdresE = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8252))
            Me.columnCountryID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8268))
            Me.columnCityID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8290))
            Me.columnAqarAge = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8306))
            Me.columnLinkLoction = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8324))
            Me.columnTashtebTyp = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8368))
            Me.columnTakeef = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8406))
            Me.columnRomAdd = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8472))
            Me.columnHamamatAdd = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51688))
            Me.columnAqarGhrd = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8580))
            Me.columnDat_Now = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4858))
            Me.columnVatTax = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8600))
            Me.columnAkdNo = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8616))
            Me.columnMalkNo = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8630))
            Me.columnMalkNamA = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8646))
            Me.columnAmelNo = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8666))
            Me.columnAmelNamA = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8682))
            Me.columnh = MyBase.Columns("h")
            Me.columnr = MyBase.Columns("r")
            Me.columnt = MyBase.Columns("t")
            Me.columnAqargh = MyBase.Columns("Aqargh")
            Me.columnLctn = MyBase.Columns("Lctn")
            Me.columnAqarMsh = MyBase.Columns("AqarMsh")
            Me.columnAqarGrb = MyBase.Columns("AqarGrb")
            Me.columnAqarShmal = MyBase.Columns("AqarShmal")
            Me.columnAqarShrq = MyBase.Columns("AqarShrq")
            Me.columnAqarGnob = MyBase.Columns("AqarGnob")
            Me.columnAqarAdresA = MyBase.Columns("AqarAdresA")
            Me.columnCty = MyBase.Columns("Cty")
            Me.columnCnt = MyBase.Columns("Cnt")
            Me.columnMalkNam = MyBase.Columns("MalkNam")
            Me.columnTashTyp = MyBase.Columns("TashTyp")
            Me.columnWaggh = MyBase.Columns("Waggh")
            Me.columnSomEgar = MyBase.Columns("SomEgar")
            Me.columnMalk = MyBase.Columns("Malk")
            Me.columnAgeg = MyBase.Columns("Ageg")
            Me.columnAgod = MyBase.Columns("Agod")
            Me.columnMostNam = MyBase.Columns("MostNam")
            Me.columnFatermob = MyBase.Columns("Fatermob")
        End Sub
        
    End Class
    
End Class
