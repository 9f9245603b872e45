Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MrakezDataTable
        Inherits Global.System.Data.TypedTableBase(Of MrakezRow)
        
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
        
        Private columnCarStop As Global.System.Data.DataColumn
        
        Private columnTashtebTyp As Global.System.Data.DataColumn
        
        Private columnMasad As Global.System.Data.DataColumn
        
        Private columnTakeef As Global.System.Data.DataColumn
        
        Private columnMardAdd As Global.System.Data.DataColumn
        
        Private columnMtofrMardAdd As Global.System.Data.DataColumn
        
        Private columnMoolAdd As Global.System.Data.DataColumn
        
        Private columnMtofrMoolAdd As Global.System.Data.DataColumn
        
        Private columnTawbkAdd As Global.System.Data.DataColumn
        
        Private columnAqarGhrd As Global.System.Data.DataColumn
        
        Private columnDat_Now As Global.System.Data.DataColumn
        
        Private columnVatTax As Global.System.Data.DataColumn
        
        Private columnAkdNo As Global.System.Data.DataColumn
        
        Private columnMalkNo As Global.System.Data.DataColumn
        
        Private columnMalkNamA As Global.System.Data.DataColumn
        
        Private columnAmelNo As Global.System.Data.DataColumn
        
        Private columnAmelNamA As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MrakezRowDeleting As MrakezRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MrakezRowDeleted As MrakezRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddMrakezRow(ByVal row As MrakezRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddMrakezRow(ByVal parentMalakRowByFK_Mrakez_Malak As MalakRow, ByVal parentBranchRowByCustomers_FK007 As BranchRow, ByVal UserID As Integer, ByVal AqarNo As String, ByVal AqarNamA As String, ByVal AqarNamE As String, ByVal SakNo As String, ByVal Dat As Date, ByVal DatTx As String, ByVal AqarStat As String, ByVal Waghh As String, ByVal Moagrah As Boolean, ByVal SomPric As Decimal, ByVal EgarPric As Decimal, ByVal ShmalTol As Double, ByVal GnobTol As Double, ByVal ShrqTol As Double, ByVal GrbTol As Double, ByVal Mesah As Double, ByVal Nots As String, ByVal AdresA As String, ByVal AdresE As String, ByVal CountryID As Integer, ByVal CityID As Integer, ByVal AqarAge As String, ByVal LinkLoction As String, ByVal CarStop As String, ByVal TashtebTyp As String, ByVal Masad As Boolean, ByVal Takeef As Boolean, ByVal MardAdd As Integer, ByVal MtofrMardAdd As Integer, ByVal MoolAdd As Integer, ByVal MtofrMoolAdd As Integer, ByVal TawbkAdd As Integer, ByVal AqarGhrd As String, ByVal Dat_Now As Date, ByVal VatTax As Decimal, ByVal AkdNo As String, ByVal MalkNo As String, ByVal MalkNamA As String, ByVal AmelNo As String, ByVal AmelNamA As String) As MrakezRow
            Dim rowMrakezRow As MrakezRow = CType(Me.NewRow,MrakezRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, UserID, AqarNo, AqarNamA, AqarNamE, SakNo, Dat, DatTx, AqarStat, Waghh, Moagrah, SomPric, EgarPric, ShmalTol, GnobTol, ShrqTol, GrbTol, Mesah, Nots, AdresA, AdresE, CountryID, CityID, AqarAge, LinkLoction, CarStop, TashtebTyp, Masad, Takeef, MardAdd, MtofrMardAdd, MoolAdd, MtofrMoolAdd, TawbkAdd, AqarGhrd, Dat_Now, VatTax, AkdNo, MalkNo, MalkNamA, AmelNo, AmelNamA}
            If (Not (parentMalakRowByFK_Mrakez_Malak) Is Nothing) Then
                columnValuesArray(1) = parentMalakRowByFK_Mrakez_Malak(0)
            End If
            If (Not (parentBranchRowByCustomers_FK007) Is Nothing) Then
                columnValuesArray(2) = parentBranchRowByCustomers_FK007(0)
            End If
            rowMrakezRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMrakezRow)
            Return rowMrakezRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByAqarID(ByVal AqarID As Integer) As MrakezRow
            Return CType(Me.Rows.Find(New Object() {AqarID}),MrakezRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MrakezDataTable = CType(MyBase.Clone,MrakezDataTable)
            cln.InitVars()
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MrakezDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAqarID = MyBase.Columns(StringDecoder.Table.GetString(4758))
            Me.columnMalakID = MyBase.Columns(StringDecoder.Table.GetString(4742))
            Me.columnBranchID = MyBase.Columns(StringDecoder.Table.GetString(4774))
            Me.columnUserID = MyBase.Columns(StringDecoder.Table.GetString(4794))
            Me.columnAqarNo = MyBase.Columns(StringDecoder.Table.GetString(7954))
            Me.columnAqarNamA = MyBase.Columns(StringDecoder.Table.GetString(7970))
            Me.columnAqarNamE = MyBase.Columns(StringDecoder.Table.GetString(7990))
            Me.columnSakNo = MyBase.Columns(StringDecoder.Table.GetString(8010))
            Me.columnDat = MyBase.Columns(StringDecoder.Table.GetString(8024))
            Me.columnDatTx = MyBase.Columns(StringDecoder.Table.GetString(8034))
            Me.columnAqarStat = MyBase.Columns(StringDecoder.Table.GetString(8048))
            Me.columnWaghh = MyBase.Columns(StringDecoder.Table.GetString(8068))
            Me.columnMoagrah = MyBase.Columns(StringDecoder.Table.GetString(8082))
            Me.columnSomPric = MyBase.Columns(StringDecoder.Table.GetString(8100))
            Me.columnEgarPric = MyBase.Columns(StringDecoder.Table.GetString(8118))
            Me.columnShmalTol = MyBase.Columns(StringDecoder.Table.GetString(8138))
            Me.columnGnobTol = MyBase.Columns(StringDecoder.Table.GetString(8158))
            Me.columnShrqTol = MyBase.Columns(StringDecoder.Table.GetString(8176))
            Me.columnGrbTol = MyBase.Columns(StringDecoder.Table.GetString(8194))
            Me.columnMesah = MyBase.Columns(StringDecoder.Table.GetString(8210))
            Me.columnNots = MyBase.Columns(StringDecoder.Table.GetString(8224))
            Me.columnAdresA = MyBase.Columns(StringDecoder.Table.GetString(8236))
            Me.columnAdresE = MyBase.Columns(StringDecoder.Table.GetString(8252))
            Me.columnCountryID = MyBase.Columns(StringDecoder.Table.GetString(8268))
            Me.columnCityID = MyBase.Columns(StringDecoder.Table.GetString(8290))
            Me.columnAqarAge = MyBase.Columns(StringDecoder.Table.GetString(8306))
            Me.columnLinkLoction = MyBase.Columns(StringDecoder.Table.GetString(8324))
            Me.columnCarStop = MyBase.Columns(StringDecoder.Table.GetString(8350))
            Me.columnTashtebTyp = MyBase.Columns(StringDecoder.Table.GetString(8368))
            Me.columnMasad = MyBase.Columns(StringDecoder.Table.GetString(8392))
            Me.columnTakeef = MyBase.Columns(StringDecoder.Table.GetString(8406))
            Me.columnMardAdd = MyBase.Columns(StringDecoder.Table.GetString(75308))
            Me.columnMtofrMardAdd = MyBase.Columns(StringDecoder.Table.GetString(75326))
            Me.columnMoolAdd = MyBase.Columns(StringDecoder.Table.GetString(75354))
            Me.columnMtofrMoolAdd = MyBase.Columns(StringDecoder.Table.GetString(75372))
            Me.columnTawbkAdd = MyBase.Columns(StringDecoder.Table.GetString(8560))
            Me.columnAqarGhrd = MyBase.Columns(StringDecoder.Table.GetString(8580))
            Me.columnDat_Now = MyBase.Columns(StringDecoder.Table.GetString(4858))
            Me.columnVatTax = MyBase.Columns(StringDecoder.Table.GetString(8600))
            Me.columnAkdNo = MyBase.Columns(StringDecoder.Table.GetString(8616))
            Me.columnMalkNo = MyBase.Columns(StringDecoder.Table.GetString(8630))
            Me.columnMalkNamA = MyBase.Columns(StringDecoder.Table.GetString(8646))
            Me.columnAmelNo = MyBase.Columns(StringDecoder.Table.GetString(8666))
            Me.columnAmelNamA = MyBase.Columns(StringDecoder.Table.GetString(8682))
            Me.columnIDAqar = MyBase.Columns("IDAqar")
            Me.columnAmarNam = MyBase.Columns("AmarNam")
            Me.columnAmarNo = MyBase.Columns("AmarNo")
            Me.columnMalkNam = MyBase.Columns("MalkNam")
            Me.columnDowr3 = MyBase.Columns("Dowr3")
            Me.columnDowr2 = MyBase.Columns("Dowr2")
            Me.columnDowr1 = MyBase.Columns("Dowr1")
            Me.columnQota = MyBase.Columns("Qota")
            Me.columnTashtebAmmar = MyBase.Columns("TashtebAmmar")
            Me.columnMosahEmlak = MyBase.Columns("MosahEmlak")
            Me.columnGrdEmlak = MyBase.Columns("GrdEmlak")
            Me.columnLoction = MyBase.Columns("Loction")
            Me.columnCity = MyBase.Columns("City")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnMard_Add = MyBase.Columns("Mard_Add")
            Me.columnBetal_Add = MyBase.Columns("Betal_Add")
            Me.columnMol_Add = MyBase.Columns("Mol_Add")
            Me.columnNet_Egar_Bdon_vat = MyBase.Columns("Net_Egar_Bdon_vat")
            Me.columnprk_gthl = MyBase.Columns("prk_gthl")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnMesah_wald = MyBase.Columns("Mesah_wald")
            Me.columnKhars_wald = MyBase.Columns("Khars_wald")
            Me.columnShmal_wald = MyBase.Columns("Shmal_wald")
            Me.columnSharq_wald = MyBase.Columns("Sharq_wald")
            Me.columnGanob_wald = MyBase.Columns("Ganob_wald")
            Me.columnAqar_No = MyBase.Columns("Aqar_No")
            Me.columnAqar_Name = MyBase.Columns("Aqar_Name")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnAdd_date = MyBase.Columns("Add_date")
            Me.columnMdina = MyBase.Columns("Mdina")
            Me.columnKyan = MyBase.Columns("Kyan")
            Me.columnاسم_المالك = MyBase.Columns("اسم المالك")
            Me.columnتعريفه = MyBase.Columns("تعريفه")
            Me.columnNw_Tshteb = MyBase.Columns("Nw_Tshteb")
            Me.columnSak_No = MyBase.Columns("Sak_No")
            Me.columndat_nhayt_sanad = MyBase.Columns("dat_nhayt_sanad")
            Me.columnAqar_Age = MyBase.Columns("Aqar_Age")
            Me.columnMwaky_Syaraat = MyBase.Columns("Mwaky_Syaraat")
            Me.columnVat_Tax_NoEgar = MyBase.Columns("Vat_Tax_NoEgar")
            Me.columnNet_Egar_With_vat = MyBase.Columns("Net_Egar_With_vat")
            Me.columnNet_Egar = MyBase.Columns("Net_Egar")
            Me.columnMostawa_Aqar = MyBase.Columns("Mostawa_Aqar")
            Me.columnMalk_ID = MyBase.Columns("Malk_ID")
            Me.columnAqar_ID = MyBase.Columns("Aqar_ID")
            Me.columnAkd_No = MyBase.Columns("Akd_No")
            Me.columnUsing_Mokarar = MyBase.Columns("Using_Mokarar")
            Me.columnAqarNam = MyBase.Columns("AqarNam")
            Me.columnPricEgar = MyBase.Columns("PricEgar")
        End Sub
        
    End Class
    
End Class
