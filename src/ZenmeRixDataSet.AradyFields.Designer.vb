Option Strict Off
Option Explicit On

Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AradyDataTable
        Inherits Global.System.Data.TypedTableBase(Of AradyRow)
        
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
        
        Private columnRkhstBna As Global.System.Data.DataColumn
        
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
        
        Private columnLinkLoction As Global.System.Data.DataColumn
        
        Private columnMrafqeokhra As Global.System.Data.DataColumn
        
        Private columnKhraba As Global.System.Data.DataColumn
        
        Private columnMaa As Global.System.Data.DataColumn
        
        Private columnNor As Global.System.Data.DataColumn
        
        Private columnAsflt As Global.System.Data.DataColumn
        
        Private columnTasrif As Global.System.Data.DataColumn
        
        Private columnDat_Now As Global.System.Data.DataColumn
        
        Private columnVatTax As Global.System.Data.DataColumn
        
        Private columnAkdNo As Global.System.Data.DataColumn
        
        Private columnMalkNo As Global.System.Data.DataColumn
        
        Private columnMalkNamA As Global.System.Data.DataColumn
        
        Private columnAmelNo As Global.System.Data.DataColumn
        
        Private columnAmelNamA As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AradyRowChanged As AradyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AradyRowDeleting As AradyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event AradyRowDeleted As AradyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddAradyRow(ByVal row As AradyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddAradyRow(ByVal parentMalakRowByArady_FK01 As MalakRow, ByVal parentBranchRowByArady_FK00 As BranchRow, ByVal UserID As Integer, ByVal AqarNo As String, ByVal AqarNamA As String, ByVal AqarNamE As String, ByVal SakNo As String, ByVal Dat As Date, ByVal DatTx As String, ByVal AqarStat As String, ByVal RkhstBna As String, ByVal Waghh As String, ByVal Moagrah As Boolean, ByVal SomPric As Decimal, ByVal EgarPric As Decimal, ByVal ShmalTol As Double, ByVal GnobTol As Double, ByVal ShrqTol As Double, ByVal GrbTol As Double, ByVal Mesah As Double, ByVal Nots As String, ByVal AdresA As String, ByVal AdresE As String, ByVal CountryID As Integer, ByVal CityID As Integer, ByVal LinkLoction As String, ByVal Mrafqeokhra As String, ByVal Khraba As Boolean, ByVal Maa As Boolean, ByVal Nor As Boolean, ByVal Asflt As Boolean, ByVal Tasrif As Boolean, ByVal Dat_Now As Date, ByVal VatTax As Decimal, ByVal AkdNo As String, ByVal MalkNo As String, ByVal MalkNamA As String, ByVal AmelNo As String, ByVal AmelNamA As String) As AradyRow
            Dim rowAradyRow As AradyRow = CType(Me.NewRow,AradyRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, UserID, AqarNo, AqarNamA, AqarNamE, SakNo, Dat, DatTx, AqarStat, RkhstBna, Waghh, Moagrah, SomPric, EgarPric, ShmalTol, GnobTol, ShrqTol, GrbTol, Mesah, Nots, AdresA, AdresE, CountryID, CityID, LinkLoction, Mrafqeokhra, Khraba, Maa, Nor, Asflt, Tasrif, Dat_Now, VatTax, AkdNo, MalkNo, MalkNamA, AmelNo, AmelNamA}
            If (Not (parentMalakRowByArady_FK01) Is Nothing) Then
                columnValuesArray(1) = parentMalakRowByArady_FK01(0)
            End If
            If (Not (parentBranchRowByArady_FK00) Is Nothing) Then
                columnValuesArray(2) = parentBranchRowByArady_FK00(0)
            End If
            rowAradyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAradyRow)
            Return rowAradyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByAqarID(ByVal AqarID As Integer) As AradyRow
            Return CType(Me.Rows.Find(New Object() {AqarID}),AradyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AradyDataTable = CType(MyBase.Clone,AradyDataTable)
            cln.InitVars()
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AradyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAqarID = MyBase.Columns(StringTable.Strings.GetString(4758))
            Me.columnMalakID = MyBase.Columns(StringTable.Strings.GetString(4742))
            Me.columnBranchID = MyBase.Columns(StringTable.Strings.GetString(4774))
            Me.columnUserID = MyBase.Columns(StringTable.Strings.GetString(4794))
            Me.columnAqarNo = MyBase.Columns(StringTable.Strings.GetString(7954))
            Me.columnAqarNamA = MyBase.Columns(StringTable.Strings.GetString(7970))
            Me.columnAqarNamE = MyBase.Columns(StringTable.Strings.GetString(7990))
            Me.columnSakNo = MyBase.Columns(StringTable.Strings.GetString(8010))
            Me.columnDat = MyBase.Columns(StringTable.Strings.GetString(8024))
            Me.columnDatTx = MyBase.Columns(StringTable.Strings.GetString(8034))
            Me.columnAqarStat = MyBase.Columns(StringTable.Strings.GetString(8048))
            Me.columnRkhstBna = MyBase.Columns(StringTable.Strings.GetString(9072))
            Me.columnWaghh = MyBase.Columns(StringTable.Strings.GetString(8068))
            Me.columnMoagrah = MyBase.Columns(StringTable.Strings.GetString(8082))
            Me.columnSomPric = MyBase.Columns(StringTable.Strings.GetString(8100))
            Me.columnEgarPric = MyBase.Columns(StringTable.Strings.GetString(8118))
            Me.columnShmalTol = MyBase.Columns(StringTable.Strings.GetString(8138))
            Me.columnGnobTol = MyBase.Columns(StringTable.Strings.GetString(8158))
            Me.columnShrqTol = MyBase.Columns(StringTable.Strings.GetString(8176))
            Me.columnGrbTol = MyBase.Columns(StringTable.Strings.GetString(8194))
            Me.columnMesah = MyBase.Columns(StringTable.Strings.GetString(8210))
            Me.columnNots = MyBase.Columns(StringTable.Strings.GetString(8224))
            Me.columnAdresA = MyBase.Columns(StringTable.Strings.GetString(8236))
            Me.columnAdresE = MyBase.Columns(StringTable.Strings.GetString(8252))
            Me.columnCountryID = MyBase.Columns(StringTable.Strings.GetString(8268))
            Me.columnCityID = MyBase.Columns(StringTable.Strings.GetString(8290))
            Me.columnLinkLoction = MyBase.Columns(StringTable.Strings.GetString(8324))
            Me.columnMrafqeokhra = MyBase.Columns(StringTable.Strings.GetString(9092))
            Me.columnKhraba = MyBase.Columns(StringTable.Strings.GetString(9118))
            Me.columnMaa = MyBase.Columns(StringTable.Strings.GetString(9134))
            Me.columnNor = MyBase.Columns(StringTable.Strings.GetString(9144))
            Me.columnAsflt = MyBase.Columns(StringTable.Strings.GetString(9154))
            Me.columnTasrif = MyBase.Columns(StringTable.Strings.GetString(9168))
            Me.columnDat_Now = MyBase.Columns(StringTable.Strings.GetString(4858))
            Me.columnVatTax = MyBase.Columns(StringTable.Strings.GetString(8600))
            Me.columnAkdNo = MyBase.Columns(StringTable.Strings.GetString(8616))
            Me.columnMalkNo = MyBase.Columns(StringTable.Strings.GetString(8630))
            Me.columnMalkNamA = MyBase.Columns(StringTable.Strings.GetString(8646))
            Me.columnAmelNo = MyBase.Columns(StringTable.Strings.GetString(8666))
            Me.columnAmelNamA = MyBase.Columns(StringTable.Strings.GetString(8682))
            Me.columnHojratStra = MyBase.Columns("HojratStra")
            Me.columnMro_O_Tx = MyBase.Columns("Mro_O_Tx")
            Me.columnAslfl = MyBase.Columns("Aslfl")
            Me.columnTsrf = MyBase.Columns("Tsrf")
            Me.columnMapTx = MyBase.Columns("MapTx")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnMsah = MyBase.Columns("Msah")
            Me.columnAqar_Sartage = MyBase.Columns("Aqar_Sartage")
            Me.columnShmal = MyBase.Columns("Shmal")
            Me.columnShrq = MyBase.Columns("Shrq")
            Me.columnGnob = MyBase.Columns("Gnob")
            Me.columnAqarNoS = MyBase.Columns("AqarNoS")
            Me.columnAqarAddTafsel = MyBase.Columns("AqarAddTafsel")
            Me.columnCity = MyBase.Columns("City")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnMlkName_NS = MyBase.Columns("MlkName_NS")
            Me.columnMlkNoN = MyBase.Columns("MlkNoN")
            Me.columnSakDate = MyBase.Columns("SakDate")
            Me.columnWaghhdhNo = MyBase.Columns("WaghhdhNo")
            Me.columnVatAqar = MyBase.Columns("VatAqar")
            Me.columnEgarAqar = MyBase.Columns("EgarAqar")
            Me.columnsomPriceAqar = MyBase.Columns("somPriceAqar")
            Me.columnMlkNo = MyBase.Columns("MlkNo")
            Me.columnContractNo = MyBase.Columns("ContractNo")
            Me.columnAqarLock = MyBase.Columns("AqarLock")
            Me.columnidardy = MyBase.Columns("idardy")
            Me.columncodeAqar = MyBase.Columns("codeAqar")
            Me.columnNamAqar = MyBase.Columns("NamAqar")
            Me.columnMalkName = MyBase.Columns("MalkName")
            Me.columnpriceeegar = MyBase.Columns("priceeegar")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnmsaha = MyBase.Columns("msaha")
            Me.columnazqa = MyBase.Columns("azqa")
            Me.columnsharqtol = MyBase.Columns("sharqtol")
            Me.columngharbtol = MyBase.Columns("gharbtol")
            Me.columnkharaba = MyBase.Columns("kharaba")
            Me.columnma = MyBase.Columns("ma")
            Me.columnaasfalt = MyBase.Columns("aasfalt")
        End Sub
        
    End Class
    
End Class
