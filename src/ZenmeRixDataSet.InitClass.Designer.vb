Option Strict Off
Option Explicit On

Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
    Private Sub InitClass()
        Me.DataSetName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4594)
        Me.Prefix = ""
        Me.Namespace = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4630)
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAlbum = New AlbumDataTable()
        MyBase.Tables.Add(Me.tableAlbum)
        Me.tableAmaer = New AmaerDataTable()
        MyBase.Tables.Add(Me.tableAmaer)
        Me.tableArady = New AradyDataTable()
        MyBase.Tables.Add(Me.tableArady)
        Me.tableBranch = New BranchDataTable()
        MyBase.Tables.Add(Me.tableBranch)
        Me.tableCardAcc = New CardAccDataTable()
        MyBase.Tables.Add(Me.tableCardAcc)
        Me.tableCities = New CitiesDataTable()
        MyBase.Tables.Add(Me.tableCities)
        Me.tableCountries = New CountriesDataTable()
        MyBase.Tables.Add(Me.tableCountries)
        Me.tableCustomers = New CustomersDataTable()
        MyBase.Tables.Add(Me.tableCustomers)
        Me.tableDofat = New DofatDataTable()
        MyBase.Tables.Add(Me.tableDofat)
        Me.tableDofatTble = New DofatTbleDataTable()
        MyBase.Tables.Add(Me.tableDofatTble)
        Me.tableEshar = New EsharDataTable()
        MyBase.Tables.Add(Me.tableEshar)
        Me.tableEstrha = New EstrhaDataTable()
        MyBase.Tables.Add(Me.tableEstrha)
        Me.tableMahal = New MahalDataTable()
        MyBase.Tables.Add(Me.tableMahal)
        Me.tableMalak = New MalakDataTable()
        MyBase.Tables.Add(Me.tableMalak)
        Me.tableMard = New MardDataTable()
        MyBase.Tables.Add(Me.tableMard)
        Me.tableMathra = New MathraDataTable()
        MyBase.Tables.Add(Me.tableMathra)
        Me.tableMkhatat = New MkhatatDataTable()
        MyBase.Tables.Add(Me.tableMkhatat)
        Me.tableMostagreen = New MostagreenDataTable()
        MyBase.Tables.Add(Me.tableMostagreen)
        Me.tableMostodat = New MostodatDataTable()
        MyBase.Tables.Add(Me.tableMostodat)
        Me.tableMotakhrat = New MotakhratDataTable()
        MyBase.Tables.Add(Me.tableMotakhrat)
        Me.tableMrakez = New MrakezDataTable()
        MyBase.Tables.Add(Me.tableMrakez)
        Me.tableNashat = New NashatDataTable()
        MyBase.Tables.Add(Me.tableNashat)
        Me.tableReqAqar = New ReqAqarDataTable()
        MyBase.Tables.Add(Me.tableReqAqar)
        Me.tableRoom = New RoomDataTable()
        MyBase.Tables.Add(Me.tableRoom)
        Me.tableServc_Fil = New Servc_FilDataTable()
        MyBase.Tables.Add(Me.tableServc_Fil)
        Me.tableShaqaqe = New ShaqaqeDataTable()
        MyBase.Tables.Add(Me.tableShaqaqe)
        Me.tableShrot = New ShrotDataTable()
        MyBase.Tables.Add(Me.tableShrot)
        Me.tableSnd_Kabd = New Snd_KabdDataTable()
        MyBase.Tables.Add(Me.tableSnd_Kabd)
        Me.tableSnd_Sarf = New Snd_SarfDataTable()
        MyBase.Tables.Add(Me.tableSnd_Sarf)
        Me.tableSyana = New SyanaDataTable()
        MyBase.Tables.Add(Me.tableSyana)
        Me.tableUser_Pw = New User_PwDataTable()
        MyBase.Tables.Add(Me.tableUser_Pw)
        Me.tableVailge = New VailgeDataTable()
        MyBase.Tables.Add(Me.tableVailge)
        Me.tableWarsh = New WarshDataTable()
        MyBase.Tables.Add(Me.tableWarsh)
        Me.tableBros = New BrosDataTable()
        MyBase.Tables.Add(Me.tableBros)
        Me.tableCompany = New CompanyDataTable()
        MyBase.Tables.Add(Me.tableCompany)
        Me.tableCanclCustmer = New CanclCustmerDataTable()
        MyBase.Tables.Add(Me.tableCanclCustmer)
        Me.tableBrosNum = New BrosNumDataTable()
        MyBase.Tables.Add(Me.tableBrosNum)
        Me.tableHrktSndoq = New HrktSndoqDataTable()
        MyBase.Tables.Add(Me.tableHrktSndoq)
        Me.tableDofatTahsel = New DofatTahselDataTable()
        MyBase.Tables.Add(Me.tableDofatTahsel)
        Me.tableBank = New BankDataTable()
        MyBase.Tables.Add(Me.tableBank)
        Me.tableMydany = New MydanyDataTable()
        MyBase.Tables.Add(Me.tableMydany)
        Me.tableMydanyD = New MydanyDDataTable()
        MyBase.Tables.Add(Me.tableMydanyD)
        ' The query tables that the collection menu (MnThsel) binds its owner, property and statement lists to.
        MyBase.Tables.Add("GetMalekEntry").Columns.AddRange({New Global.System.Data.DataColumn("MalekID"), New Global.System.Data.DataColumn("MalekIDK")})
        MyBase.Tables.Add("GetAqarTypE").Columns.AddRange({New Global.System.Data.DataColumn("AqarID"), New Global.System.Data.DataColumn("AqarTypeID"), New Global.System.Data.DataColumn("AqarCode"), New Global.System.Data.DataColumn("MultiAqar")})
        MyBase.Tables.Add("GetKashfHsabEntry").Columns.Add("Kod_Clint")
        Me.relationFK_Album_Branch = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3206), New Global.System.Data.DataColumn() {Me.tableBranch.IDColumn}, New Global.System.Data.DataColumn() {Me.tableAlbum.BranchIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Album_Branch)
        Me.relationFK_Cities_Countries = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3232), New Global.System.Data.DataColumn() {Me.tableCountries.IDColumn}, New Global.System.Data.DataColumn() {Me.tableCities.CountryIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Cities_Countries)
        Me.relationFK_Customers_Branch = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3266), New Global.System.Data.DataColumn() {Me.tableBranch.IDColumn}, New Global.System.Data.DataColumn() {Me.tableCustomers.BranchIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Customers_Branch)
        Me.relationFK_DofatTble_Dofat = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3300), New Global.System.Data.DataColumn() {Me.tableDofat.DofatIDColumn}, New Global.System.Data.DataColumn() {Me.tableDofatTble.DofatIDColumn}, false)
        Me.Relations.Add(Me.relationFK_DofatTble_Dofat)
        Me.relationFK_Eshar_Branch = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3332), New Global.System.Data.DataColumn() {Me.tableBranch.IDColumn}, New Global.System.Data.DataColumn() {Me.tableEshar.BranchIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Eshar_Branch)
        Me.relationFK_Malak_Branch = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3358), New Global.System.Data.DataColumn() {Me.tableBranch.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMalak.BranchIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Malak_Branch)
        Me.relationFK_Mkhatat_Branch = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3384), New Global.System.Data.DataColumn() {Me.tableBranch.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMkhatat.BranchIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Mkhatat_Branch)
        Me.relationFK_Motakhrat_Branch = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3414), New Global.System.Data.DataColumn() {Me.tableBranch.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMotakhrat.BranchIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Motakhrat_Branch)
        Me.relationFK_Motakhrat_Malak = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3448), New Global.System.Data.DataColumn() {Me.tableMalak.MalkIDColumn}, New Global.System.Data.DataColumn() {Me.tableMotakhrat.MalkIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Motakhrat_Malak)
        Me.relationFK_Snd_Kabd_Branch = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3484), New Global.System.Data.DataColumn() {Me.tableBranch.IDColumn}, New Global.System.Data.DataColumn() {Me.tableSnd_Kabd.BranchIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Snd_Kabd_Branch)
        Me.relationFK_Snd_Sarf_Branch = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3516), New Global.System.Data.DataColumn() {Me.tableBranch.IDColumn}, New Global.System.Data.DataColumn() {Me.tableSnd_Sarf.BranchIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Snd_Sarf_Branch)
        Me.relationFK_Syana_Branch = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3548), New Global.System.Data.DataColumn() {Me.tableBranch.IDColumn}, New Global.System.Data.DataColumn() {Me.tableSyana.BranchIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Syana_Branch)
        Me.relationFK_Servc_Fil_Branch = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3574), New Global.System.Data.DataColumn() {Me.tableBranch.IDColumn}, New Global.System.Data.DataColumn() {Me.tableServc_Fil.BranchIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Servc_Fil_Branch)
        Me.relationFK_ReqAqar_Branch = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3610), New Global.System.Data.DataColumn() {Me.tableBranch.IDColumn}, New Global.System.Data.DataColumn() {Me.tableReqAqar.BranchIDColumn}, false)
        Me.Relations.Add(Me.relationFK_ReqAqar_Branch)
        Me.relationFK_Vailge_Branch = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3636), New Global.System.Data.DataColumn() {Me.tableBranch.IDColumn}, New Global.System.Data.DataColumn() {Me.tableVailge.BranchIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Vailge_Branch)
        Me.relationFK_Warsh_Branch = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3668), New Global.System.Data.DataColumn() {Me.tableBranch.IDColumn}, New Global.System.Data.DataColumn() {Me.tableWarsh.BranchIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Warsh_Branch)
        Me.relationFK_Mostodat_Branch = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3702), New Global.System.Data.DataColumn() {Me.tableBranch.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMostodat.BranchIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Mostodat_Branch)
        Me.relationFK_Mathra_Branch = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3736), New Global.System.Data.DataColumn() {Me.tableBranch.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMathra.BranchIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Mathra_Branch)
        Me.relationFK_Estrha_Branch = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3770), New Global.System.Data.DataColumn() {Me.tableBranch.IDColumn}, New Global.System.Data.DataColumn() {Me.tableEstrha.BranchIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Estrha_Branch)
        Me.relationFK_Arady_Branch = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3804), New Global.System.Data.DataColumn() {Me.tableBranch.IDColumn}, New Global.System.Data.DataColumn() {Me.tableArady.BranchIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Arady_Branch)
        Me.relationFK_Arady_Malak = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3828), New Global.System.Data.DataColumn() {Me.tableMalak.MalkIDColumn}, New Global.System.Data.DataColumn() {Me.tableArady.MalkIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Arady_Malak)
        Me.relationFK_Room_Branch = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3852), New Global.System.Data.DataColumn() {Me.tableBranch.IDColumn}, New Global.System.Data.DataColumn() {Me.tableRoom.BranchIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Room_Branch)
        Me.relationFK_Mahal_Branch = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3886), New Global.System.Data.DataColumn() {Me.tableBranch.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMahal.BranchIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Mahal_Branch)
        Me.relationFK_Mrakez_Branch = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3920), New Global.System.Data.DataColumn() {Me.tableBranch.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMrakez.BranchIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Mrakez_Branch)
        Me.relationFK_Mard_Branch = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3954), New Global.System.Data.DataColumn() {Me.tableBranch.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMard.BranchIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Mard_Branch)
        Me.relationFK_Dofat_Branch = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3988), New Global.System.Data.DataColumn() {Me.tableBranch.IDColumn}, New Global.System.Data.DataColumn() {Me.tableDofat.BranchIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Dofat_Branch)
        Me.relationFK_Bros_Malak = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4012), New Global.System.Data.DataColumn() {Me.tableMalak.MalkIDColumn}, New Global.System.Data.DataColumn() {Me.tableBros.MalkIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Bros_Malak)
        Me.relationFK_Amaer_Branch = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4036), New Global.System.Data.DataColumn() {Me.tableBranch.IDColumn}, New Global.System.Data.DataColumn() {Me.tableAmaer.BranchIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Amaer_Branch)
        Me.relationFK_Amaer_Malak = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4060), New Global.System.Data.DataColumn() {Me.tableMalak.MalkIDColumn}, New Global.System.Data.DataColumn() {Me.tableAmaer.MalkIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Amaer_Malak)
        Me.relationFK_Shaqaqe_Branch = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4086), New Global.System.Data.DataColumn() {Me.tableBranch.IDColumn}, New Global.System.Data.DataColumn() {Me.tableShaqaqe.BranchIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Shaqaqe_Branch)
        Me.relationFK_Estrha_Malak = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4112), New Global.System.Data.DataColumn() {Me.tableMalak.MalkIDColumn}, New Global.System.Data.DataColumn() {Me.tableEstrha.MalkIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Estrha_Malak)
        Me.relationFK_Mathra_Malak = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4138), New Global.System.Data.DataColumn() {Me.tableMalak.MalkIDColumn}, New Global.System.Data.DataColumn() {Me.tableMathra.MalkIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Mathra_Malak)
        Me.relationFK_Bros_Mathra = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4164), New Global.System.Data.DataColumn() {Me.tableMathra.MalkIDColumn}, New Global.System.Data.DataColumn() {Me.tableBros.MalkIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Bros_Mathra)
        Me.relationFK_Mostodat_Malak = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4190), New Global.System.Data.DataColumn() {Me.tableMalak.MalkIDColumn}, New Global.System.Data.DataColumn() {Me.tableMostodat.MalkIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Mostodat_Malak)
        Me.relationFK_Bros_Mostodat = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4220), New Global.System.Data.DataColumn() {Me.tableMostodat.MalkIDColumn}, New Global.System.Data.DataColumn() {Me.tableBros.MalkIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Bros_Mostodat)
        Me.relationFK_Mrakez_Malak = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4246), New Global.System.Data.DataColumn() {Me.tableMalak.MalkIDColumn}, New Global.System.Data.DataColumn() {Me.tableMrakez.MalkIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Mrakez_Malak)
        Me.relationFK_Bros_Mrakez = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4280), New Global.System.Data.DataColumn() {Me.tableMrakez.MalkIDColumn}, New Global.System.Data.DataColumn() {Me.tableBros.MalkIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Bros_Mrakez)
        Me.relationFK_Bros_Amaer = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4306), New Global.System.Data.DataColumn() {Me.tableAmaer.MalkIDColumn}, New Global.System.Data.DataColumn() {Me.tableBros.MalkIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Bros_Amaer)
        Me.relationFK_Bros_Arady = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4332), New Global.System.Data.DataColumn() {Me.tableArady.MalkIDColumn}, New Global.System.Data.DataColumn() {Me.tableBros.MalkIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Bros_Arady)
        Me.relationFK_Bros_Estrha = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4358), New Global.System.Data.DataColumn() {Me.tableEstrha.MalkIDColumn}, New Global.System.Data.DataColumn() {Me.tableBros.MalkIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Bros_Estrha)
        Me.relationFK_Warsh_Malak = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4384), New Global.System.Data.DataColumn() {Me.tableMalak.MalkIDColumn}, New Global.System.Data.DataColumn() {Me.tableWarsh.MalkIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Warsh_Malak)
        Me.relationFK_Bros_Warsh = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4408), New Global.System.Data.DataColumn() {Me.tableWarsh.MalkIDColumn}, New Global.System.Data.DataColumn() {Me.tableBros.MalkIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Bros_Warsh)
        Me.relationFK_Vailge_Malak = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4434), New Global.System.Data.DataColumn() {Me.tableMalak.MalkIDColumn}, New Global.System.Data.DataColumn() {Me.tableVailge.MalkIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Vailge_Malak)
        Me.relationFK_Bros_Vailge = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4460), New Global.System.Data.DataColumn() {Me.tableVailge.MalkIDColumn}, New Global.System.Data.DataColumn() {Me.tableBros.MalkIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Bros_Vailge)
        Me.relationFK_DofatTble_DofatTahsel = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4486), New Global.System.Data.DataColumn() {Me.tableDofatTahsel.DofatIDColumn}, New Global.System.Data.DataColumn() {Me.tableDofatTble.DofatIDColumn}, false)
        Me.Relations.Add(Me.relationFK_DofatTble_DofatTahsel)
        Me.relationFK_Bros_Snd_Sarf = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4520), New Global.System.Data.DataColumn() {Me.tableSnd_Sarf.MalkIDColumn}, New Global.System.Data.DataColumn() {Me.tableBros.MalkIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Bros_Snd_Sarf)
        Me.relationFK_Shrot_Branch = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4548), New Global.System.Data.DataColumn() {Me.tableBranch.IDColumn}, New Global.System.Data.DataColumn() {Me.tableShrot.BranchIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Shrot_Branch)
        Me.relationFK_MydanyD_Mydany = New Global.System.Data.DataRelation(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4572), New Global.System.Data.DataColumn() {Me.tableMydany.IDColumn}, New Global.System.Data.DataColumn() {Me.tableMydanyD.tbIDColumn}, false)
        Me.Relations.Add(Me.relationFK_MydanyD_Mydany)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
    Private Function ShouldSerializeDofatTahsel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
    Private Function ShouldSerializeHrktSndoq() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
    Private Function ShouldSerializeCanclCustmer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
    Private Function ShouldSerializeBrosNum() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
    Private Function ShouldSerializeBank() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
    Private Function ShouldSerializeBros() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
    Private Function ShouldSerializeCardAcc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
    Private Function ShouldSerializeCities() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
    Private Function ShouldSerializeCompany() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
    Private Function ShouldSerializeCountries() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
    Private Function ShouldSerializeNashat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
    Private Function ShouldSerializeArady() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
    Private Function ShouldSerializeAmaer() As Boolean
        Return false
    End Function
    
End Class
