Option Strict Off
Option Explicit On

Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MathraDataTable
        Inherits Global.System.Data.TypedTableBase(Of MathraRow)
        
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
        
        Private columnAqarAge As Global.System.Data.DataColumn
        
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
        
        Private columnLinkLoction As Global.System.Data.DataColumn
        
        Private columnRomAdd As Global.System.Data.DataColumn
        
        Private columnHamamatAdd As Global.System.Data.DataColumn
        
        Private columnMrafqeOkhra As Global.System.Data.DataColumn
        
        Private columnKhraba As Global.System.Data.DataColumn
        
        Private columnMaaBear As Global.System.Data.DataColumn
        
        Private columnAsflt As Global.System.Data.DataColumn
        
        Private columnMstoda As Global.System.Data.DataColumn
        
        Private columnMoashyRoom As Global.System.Data.DataColumn
        
        Private columnAqarGhrd As Global.System.Data.DataColumn
        
        Private columnDat_Now As Global.System.Data.DataColumn
        
        Private columnVatTax As Global.System.Data.DataColumn
        
        Private columnAkdNo As Global.System.Data.DataColumn
        
        Private columnMalkNo As Global.System.Data.DataColumn
        
        Private columnMalkNamA As Global.System.Data.DataColumn
        
        Private columnAmelNo As Global.System.Data.DataColumn
        
        Private columnAmelNamA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function AddMathraRow(ByVal parentMalakRowByMathra_FK01 As MalakRow, ByVal parentBranchRowByCustomers_FK003 As BranchRow, ByVal UserID As Integer, ByVal AqarNo As String, ByVal AqarNamA As String, ByVal AqarNamE As String, ByVal SakNo As String, ByVal Dat As Date, ByVal DatTx As String, ByVal AqarStat As String, ByVal Waghh As String, ByVal AqarAge As String, ByVal Moagrah As Boolean, ByVal SomPric As Decimal, ByVal EgarPric As Decimal, ByVal ShmalTol As Double, ByVal GnobTol As Double, ByVal ShrqTol As Double, ByVal GrbTol As Double, ByVal Mesah As Double, ByVal Nots As String, ByVal AdresA As String, ByVal AdresE As String, ByVal CountryID As Integer, ByVal CityID As Integer, ByVal LinkLoction As String, ByVal RomAdd As Integer, ByVal HamamatAdd As Integer, ByVal MrafqeOkhra As String, ByVal Khraba As Boolean, ByVal MaaBear As Boolean, ByVal Asflt As Boolean, ByVal Mstoda As Boolean, ByVal MoashyRoom As Boolean, ByVal AqarGhrd As String, ByVal Dat_Now As Date, ByVal VatTax As Decimal, ByVal AkdNo As String, ByVal MalkNo As String, ByVal MalkNamA As String, ByVal AmelNo As String, ByVal AmelNamA As String) As MathraRow
            Dim rowMathraRow As MathraRow = CType(Me.NewRow,MathraRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, UserID, AqarNo, AqarNamA, AqarNamE, SakNo, Dat, DatTx, AqarStat, Waghh, AqarAge, Moagrah, SomPric, EgarPric, ShmalTol, GnobTol, ShrqTol, GrbTol, Mesah, Nots, AdresA, AdresE, CountryID, CityID, LinkLoction, RomAdd, HamamatAdd, MrafqeOkhra, Khraba, MaaBear, Asflt, Mstoda, MoashyRoom, AqarGhrd, Dat_Now, VatTax, AkdNo, MalkNo, MalkNamA, AmelNo, AmelNamA}
            If (Not (parentMalakRowByMathra_FK01) Is Nothing) Then
                columnValuesArray(1) = parentMalakRowByMathra_FK01(0)
            End If
            If (Not (parentBranchRowByCustomers_FK003) Is Nothing) Then
                columnValuesArray(2) = parentBranchRowByCustomers_FK003(0)
            End If
            rowMathraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMathraRow)
            Return rowMathraRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByAqarID(ByVal AqarID As Integer) As MathraRow
            Return CType(Me.Rows.Find(New Object() {AqarID}),MathraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MathraDataTable = CType(MyBase.Clone,MathraDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MathraDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAqarID = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(4758))
            Me.columnMalakID = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(4742))
            Me.columnBranchID = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(4774))
            Me.columnUserID = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(4794))
            Me.columnAqarNo = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(7954))
            Me.columnAqarNamA = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(7970))
            Me.columnAqarNamE = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(7990))
            Me.columnSakNo = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(8010))
            Me.columnDat = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(8024))
            Me.columnDatTx = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(8034))
            Me.columnAqarStat = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(8048))
            Me.columnWaghh = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(8068))
            Me.columnAqarAge = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(8306))
            Me.columnMoagrah = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(8082))
            Me.columnSomPric = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(8100))
            Me.columnEgarPric = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(8118))
            Me.columnShmalTol = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(8138))
            Me.columnGnobTol = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(8158))
            Me.columnShrqTol = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(8176))
            Me.columnGrbTol = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(8194))
            Me.columnMesah = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(8210))
            Me.columnNots = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(8224))
            Me.columnAdresA = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(8236))
            Me.columnAdresE = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(8252))
            Me.columnCountryID = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(8268))
            Me.columnCityID = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(8290))
            Me.columnLinkLoction = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(8324))
            Me.columnRomAdd = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(8472))
            Me.columnHamamatAdd = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(51688))
            Me.columnMrafqeOkhra = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(62808))
            Me.columnKhraba = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(9118))
            Me.columnMaaBear = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(62834))
            Me.columnAsflt = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(9154))
            Me.columnMstoda = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(62852))
            Me.columnMoashyRoom = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(62868))
            Me.columnAqarGhrd = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(8580))
            Me.columnDat_Now = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(4858))
            Me.columnVatTax = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(8600))
            Me.columnAkdNo = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(8616))
            Me.columnMalkNo = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(8630))
            Me.columnMalkNamA = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(8646))
            Me.columnAmelNo = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(8666))
            Me.columnAmelNamA = MyBase.Columns(Global.StringProtection.StringDecoder.Decode(8682))
            Me.columnLoction = MyBase.Columns("Loction")
            Me.columnCity = MyBase.Columns("City")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnMalkName = MyBase.Columns("MalkName")
            Me.columnPricEgar = MyBase.Columns("PricEgar")
        End Sub
        
    End Class
    
End Class
