Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Private relationFK_Album_MOSTAGREEN As Global.System.Data.DataRelation
    
    Private relationFK_Amaer_MOSTAGREEN As Global.System.Data.DataRelation
    
    Private relationFK_Amaer_Mkhatat As Global.System.Data.DataRelation
    
    Private relationFK_MardID_ShaqaqeID As Global.System.Data.DataRelation
    
    Private relationFK_ArdyID_MOSTAGREEN As Global.System.Data.DataRelation
    
    Private relationFK_BranchID_Arady As Global.System.Data.DataRelation
    
    Private relationFK_BranchID_CardAcc As Global.System.Data.DataRelation
    
    Private relationFK_BranchID_Mkhatat As Global.System.Data.DataRelation
    
    Private relationFK_BranchID_User_PW As Global.System.Data.DataRelation
    
    Private relationFK_CitiesID_Arady As Global.System.Data.DataRelation
    
    Private relationFK_CountriesID_Cities As Global.System.Data.DataRelation
    
    Private relationFK_CustomerID_Mkhatat As Global.System.Data.DataRelation
    
    Private relationFK_CustomerID_MOSTAGREEN As Global.System.Data.DataRelation
    
    Private relationFK_DofatID_Mkhatat As Global.System.Data.DataRelation
    
    Private relationFK_DofatID_DofatTble As Global.System.Data.DataRelation
    
    Private relationFK_EsharID_MOSTAGREEN As Global.System.Data.DataRelation
    
    Private relationFK_EstrhaID_MOSTAGREEN As Global.System.Data.DataRelation
    
    Private relationFK_MahalID_MOSTAGREEN As Global.System.Data.DataRelation
    
    Private relationFK_MalakID_MOSTAGREEN As Global.System.Data.DataRelation
    
    Private relationFK_MartbtAqarID_MOSTAGREEN As Global.System.Data.DataRelation
    
    Private relationFK_MrakezID_Arady As Global.System.Data.DataRelation
    
    Private relationFK_MathraId_MOSTAGREEN As Global.System.Data.DataRelation
    
    Private relationFK_MrakezID_CardAcc As Global.System.Data.DataRelation
    
    Private relationFK_MrakezID_Mkhatat As Global.System.Data.DataRelation
    
    Private relationFK_MrakezID_User_PW As Global.System.Data.DataRelation
    
    Private relationFK_MostagreenId_Servc_Fil As Global.System.Data.DataRelation
    
    Private relationFK_MostagreenId_Room As Global.System.Data.DataRelation
    
    Private relationFK_MostodaatId_MOSTAGREEN As Global.System.Data.DataRelation
    
    Private relationFK_MrakezID_Nashat As Global.System.Data.DataRelation
    
    Private relationFK_NashatID_MOSTAGREEN As Global.System.Data.DataRelation
    
    Private relationFK_ShrotID_MOSTAGREEN As Global.System.Data.DataRelation
    
    Private relationFK_Snd_Sarf_Snd_Kabd As Global.System.Data.DataRelation
    
    Private relationFK_ServcID_Servc_Fil As Global.System.Data.DataRelation
    
    Private relationFK_VailgeID_MOSTAGREEN As Global.System.Data.DataRelation
    
    Private relationFK_WarshID_MOSTAGREEN As Global.System.Data.DataRelation
    
    Private relationFK_ShaqaqeId_Room As Global.System.Data.DataRelation
    
    Private relationUnqshro As Global.System.Data.DataRelation
    
    Private relationFK_CompanyID_Customers As Global.System.Data.DataRelation
    
    Private relationFK_CanC_CustomerID_Customers As Global.System.Data.DataRelation
    
    Private relationFK_CustomerID_Snd_KABD As Global.System.Data.DataRelation
    
    Private relationFK_CustomerID_Snd_Sarf As Global.System.Data.DataRelation
    
    Private relationFK_CustomerID_MOSTAGREEN_Snd_KABD As Global.System.Data.DataRelation
    
    Private relationUnqCan_Cust As Global.System.Data.DataRelation
    
    Private relationFK_CustomerId_Bros As Global.System.Data.DataRelation
    
    Private relationFK_MOSTAGREENID_Bros As Global.System.Data.DataRelation
    
    Private relationUnqBros_Num As Global.System.Data.DataRelation
    
    Private relationFK_BrosID_Brosnum As Global.System.Data.DataRelation
    
    Private relationFK_BrosID_HrktSndoq As Global.System.Data.DataRelation
    
    Private relationFK_DofatID_DofatTahsel As Global.System.Data.DataRelation
    
    Private relationFK_DofatID_MOSTAGREEN_DofatTahsel As Global.System.Data.DataRelation
    
    Private relationUnqDofTah As Global.System.Data.DataRelation
    
    Private relationFK_BankID_Snd_Sarf As Global.System.Data.DataRelation
    
    Private relationFK_TableID_MydanyD As Global.System.Data.DataRelation
    
    Private relationFK_MydanyId_Mkhatat As Global.System.Data.DataRelation
    
    Private relationFK_MrakezID_Mydany As Global.System.Data.DataRelation
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAlbum = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2502)),AlbumDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlbum) Is Nothing) Then
                Me.tableAlbum.InitVars
            End If
        End If
        Me.tableAmaer = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2516)),AmaerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAmaer) Is Nothing) Then
                Me.tableAmaer.InitVars
            End If
        End If
        Me.tableArady = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(272)),AradyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArady) Is Nothing) Then
                Me.tableArady.InitVars
            End If
        End If
        Me.tableBranch = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2530)),BranchDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBranch) Is Nothing) Then
                Me.tableBranch.InitVars
            End If
        End If
        Me.tableCardAcc = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2546)),CardAccDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCardAcc) Is Nothing) Then
                Me.tableCardAcc.InitVars
            End If
        End If
        Me.tableCities = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2564)),CitiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCities) Is Nothing) Then
                Me.tableCities.InitVars
            End If
        End If
        Me.tableCountries = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2580)),CountriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCountries) Is Nothing) Then
                Me.tableCountries.InitVars
            End If
        End If
        Me.tableCustomers = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2602)),CustomersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomers) Is Nothing) Then
                Me.tableCustomers.InitVars
            End If
        End If
        Me.tableDofat = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2624)),DofatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDofat) Is Nothing) Then
                Me.tableDofat.InitVars
            End If
        End If
        Me.tableDofatTble = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2638)),DofatTbleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDofatTble) Is Nothing) Then
                Me.tableDofatTble.InitVars
            End If
        End If
        Me.tableEshar = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2660)),EsharDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEshar) Is Nothing) Then
                Me.tableEshar.InitVars
            End If
        End If
        Me.tableEstrha = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2674)),EstrhaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEstrha) Is Nothing) Then
                Me.tableEstrha.InitVars
            End If
        End If
        Me.tableMahal = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2690)),MahalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMahal) Is Nothing) Then
                Me.tableMahal.InitVars
            End If
        End If
        Me.tableMalak = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2704)),MalakDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMalak) Is Nothing) Then
                Me.tableMalak.InitVars
            End If
        End If
        Me.tableMard = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2718)),MardDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMard) Is Nothing) Then
                Me.tableMard.InitVars
            End If
        End If
        Me.tableMathra = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2730)),MathraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMathra) Is Nothing) Then
                Me.tableMathra.InitVars
            End If
        End If
        Me.tableMkhatat = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2746)),MkhatatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMkhatat) Is Nothing) Then
                Me.tableMkhatat.InitVars
            End If
        End If
        Me.tableMostagreen = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2764)),MostagreenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMostagreen) Is Nothing) Then
                Me.tableMostagreen.InitVars
            End If
        End If
        Me.tableMostodat = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2788)),MostodatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMostodat) Is Nothing) Then
                Me.tableMostodat.InitVars
            End If
        End If
        Me.tableMotakhrat = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2808)),MotakhratDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMotakhrat) Is Nothing) Then
                Me.tableMotakhrat.InitVars
            End If
        End If
        Me.tableMrakez = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2830)),MrakezDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMrakez) Is Nothing) Then
                Me.tableMrakez.InitVars
            End If
        End If
        Me.tableNashat = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2846)),NashatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNashat) Is Nothing) Then
                Me.tableNashat.InitVars
            End If
        End If
        Me.tableReqAqar = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2862)),ReqAqarDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReqAqar) Is Nothing) Then
                Me.tableReqAqar.InitVars
            End If
        End If
        Me.tableRoom = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2880)),RoomDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRoom) Is Nothing) Then
                Me.tableRoom.InitVars
            End If
        End If
        Me.tableServc_Fil = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2892)),Servc_FilDataTable)
        If (initTable = true) Then
            If (Not (Me.tableServc_Fil) Is Nothing) Then
                Me.tableServc_Fil.InitVars
            End If
        End If
        Me.tableShaqaqe = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2914)),ShaqaqeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShaqaqe) Is Nothing) Then
                Me.tableShaqaqe.InitVars
            End If
        End If
        Me.tableShrot = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2932)),ShrotDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShrot) Is Nothing) Then
                Me.tableShrot.InitVars
            End If
        End If
        Me.tableSnd_Kabd = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2946)),Snd_KabdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSnd_Kabd) Is Nothing) Then
                Me.tableSnd_Kabd.InitVars
            End If
        End If
        Me.tableSnd_Sarf = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2966)),Snd_SarfDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSnd_Sarf) Is Nothing) Then
                Me.tableSnd_Sarf.InitVars
            End If
        End If
        Me.tableSyana = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2986)),SyanaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSyana) Is Nothing) Then
                Me.tableSyana.InitVars
            End If
        End If
        Me.tableUser_Pw = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3000)),User_PwDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUser_Pw) Is Nothing) Then
                Me.tableUser_Pw.InitVars
            End If
        End If
        Me.tableVailge = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3018)),VailgeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVailge) Is Nothing) Then
                Me.tableVailge.InitVars
            End If
        End If
        Me.tableWarsh = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3034)),WarshDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWarsh) Is Nothing) Then
                Me.tableWarsh.InitVars
            End If
        End If
        Me.tableBros = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(384)),BrosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBros) Is Nothing) Then
                Me.tableBros.InitVars
            End If
        End If
        Me.tableCompany = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3048)),CompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompany) Is Nothing) Then
                Me.tableCompany.InitVars
            End If
        End If
        Me.tableCanclCustmer = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3066)),CanclCustmerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCanclCustmer) Is Nothing) Then
                Me.tableCanclCustmer.InitVars
            End If
        End If
        Me.tableBrosNum = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3094)),BrosNumDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBrosNum) Is Nothing) Then
                Me.tableBrosNum.InitVars
            End If
        End If
        Me.tableHrktSndoq = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3112)),HrktSndoqDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHrktSndoq) Is Nothing) Then
                Me.tableHrktSndoq.InitVars
            End If
        End If
        Me.tableDofatTahsel = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3134)),DofatTahselDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDofatTahsel) Is Nothing) Then
                Me.tableDofatTahsel.InitVars
            End If
        End If
        Me.tableBank = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3160)),BankDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBank) Is Nothing) Then
                Me.tableBank.InitVars
            End If
        End If
        Me.tableMydany = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3172)),MydanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMydany) Is Nothing) Then
                Me.tableMydany.InitVars
            End If
        End If
        Me.tableMydanyD = CType(MyBase.Tables(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3188)),MydanyDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMydanyD) Is Nothing) Then
                Me.tableMydanyD.InitVars
            End If
        End If
        Me.relationFK_Album_Branch = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3206))
        Me.relationFK_Cities_Countries = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3232))
        Me.relationFK_Customers_Branch = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3266))
        Me.relationFK_DofatTble_Dofat = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3300))
        Me.relationFK_Eshar_Branch = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3332))
        Me.relationFK_Malak_Branch = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3358))
        Me.relationFK_Mkhatat_Branch = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3384))
        Me.relationFK_Motakhrat_Branch = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3414))
        Me.relationFK_Motakhrat_Malak = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3448))
        Me.relationFK_Snd_Kabd_Branch = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3484))
        Me.relationFK_Snd_Sarf_Branch = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3516))
        Me.relationFK_Syana_Branch = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3548))
        Me.relationFK_Servc_Fil_Branch = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3574))
        Me.relationFK_ReqAqar_Branch = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3610))
        Me.relationFK_Vailge_Branch = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3636))
        Me.relationFK_Warsh_Branch = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3668))
        Me.relationFK_Mostodat_Branch = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3702))
        Me.relationFK_Mathra_Branch = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3736))
        Me.relationFK_Estrha_Branch = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3770))
        Me.relationFK_Arady_Branch = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3804))
        Me.relationFK_Arady_Malak = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3828))
        Me.relationFK_Room_Branch = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3852))
        Me.relationFK_Mahal_Branch = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3886))
        Me.relationFK_Mrakez_Branch = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3920))
        Me.relationFK_Mard_Branch = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3954))
        Me.relationFK_Dofat_Branch = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3988))
        Me.relationFK_Bros_Malak = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4012))
        Me.relationFK_Amaer_Branch = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4036))
        Me.relationFK_Amaer_Malak = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4060))
        Me.relationFK_Shaqaqe_Branch = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4086))
        Me.relationFK_Estrha_Malak = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4112))
        Me.relationFK_Mathra_Malak = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4138))
        Me.relationFK_Bros_Mathra = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4164))
        Me.relationFK_Mostodat_Malak = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4190))
        Me.relationFK_Bros_Mostodat = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4220))
        Me.relationFK_Mrakez_Malak = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4246))
        Me.relationFK_Bros_Mrakez = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4280))
        Me.relationFK_Bros_Amaer = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4306))
        Me.relationFK_Bros_Arady = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4332))
        Me.relationFK_Bros_Estrha = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4358))
        Me.relationFK_Warsh_Malak = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4384))
        Me.relationFK_Bros_Warsh = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4408))
        Me.relationFK_Vailge_Malak = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4434))
        Me.relationFK_Bros_Vailge = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4460))
        Me.relationFK_DofatTble_DofatTahsel = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4486))
        Me.relationFK_Bros_Snd_Sarf = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4520))
        Me.relationFK_Shrot_Branch = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4548))
        Me.relationFK_MydanyD_Mydany = Me.Relations(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4572))
    End Sub
    
End Class
