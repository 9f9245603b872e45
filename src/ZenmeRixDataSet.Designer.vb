Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ZenmeRixDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableAlbum As AlbumDataTable
    
    Private tableAmaer As AmaerDataTable
    
    Private tableArady As AradyDataTable
    
    Private tableBranch As BranchDataTable
    
    Private tableCardAcc As CardAccDataTable
    
    Private tableCities As CitiesDataTable
    
    Private tableCountries As CountriesDataTable
    
    Private tableCustomers As CustomersDataTable
    
    Private tableDofat As DofatDataTable
    
    Private tableDofatTble As DofatTbleDataTable
    
    Private tableEshar As EsharDataTable
    
    Private tableEstrha As EstrhaDataTable
    
    Private tableMahal As MahalDataTable
    
    Private tableMalak As MalakDataTable
    
    Private tableMard As MardDataTable
    
    Private tableMathra As MathraDataTable
    
    Private tableMkhatat As MkhatatDataTable
    
    Private tableMostagreen As MostagreenDataTable
    
    Private tableMostodat As MostodatDataTable
    
    Private tableMotakhrat As MotakhratDataTable
    
    Private tableMrakez As MrakezDataTable
    
    Private tableNashat As NashatDataTable
    
    Private tableReqAqar As ReqAqarDataTable
    
    Private tableRoom As RoomDataTable
    
    Private tableServc_Fil As Servc_FilDataTable
    
    Private tableShaqaqe As ShaqaqeDataTable
    
    Private tableShrot As ShrotDataTable
    
    Private tableSnd_Kabd As Snd_KabdDataTable
    
    Private tableSnd_Sarf As Snd_SarfDataTable
    
    Private tableSyana As SyanaDataTable
    
    Private tableUser_Pw As User_PwDataTable
    
    Private tableVailge As VailgeDataTable
    
    Private tableWarsh As WarshDataTable
    
    Private tableBros As BrosDataTable
    
    Private tableCompany As CompanyDataTable
    
    Private tableCanclCustmer As CanclCustmerDataTable
    
    Private tableBrosNum As BrosNumDataTable
    
    Private tableHrktSndoq As HrktSndoqDataTable
    
    Private tableDofatTahsel As DofatTahselDataTable
    
    Private tableBank As BankDataTable
    
    Private tableMydany As MydanyDataTable
    
    Private tableMydanyD As MydanyDDataTable
    
    Private relationFK_Shqaq_Company As Global.System.Data.DataRelation
    
    Private relationOwnerAqar_Company As Global.System.Data.DataRelation
    
    Private relationFK_MydanyD_Company As Global.System.Data.DataRelation
    
    Private relationVailgeAqarCompany As Global.System.Data.DataRelation
    
    Private relationFK_Mardة_Company As Global.System.Data.DataRelation
    
    Private relationFK_Mahal_Company As Global.System.Data.DataRelation
    
    Private relationRoomofComp As Global.System.Data.DataRelation
    
    Private relationEstrhatAqarComp As Global.System.Data.DataRelation
    
    Private relationMkhatatComp As Global.System.Data.DataRelation
    
    Private relationSnd_KbdCompany As Global.System.Data.DataRelation
    
    Private relationSnd_SarfComp As Global.System.Data.DataRelation
    
    Private relationFindCustmr As Global.System.Data.DataRelation
    
    Private relationHrktSandoqCust As Global.System.Data.DataRelation
    
    Private relationTector_Mstahker As Global.System.Data.DataRelation
    
    Private relationAqarCanclCustmer As Global.System.Data.DataRelation
    
    Private relationCardAccBrosNum As Global.System.Data.DataRelation
    
    Private relationSayana_DofatTahsel As Global.System.Data.DataRelation
    
    Private relationMDanyD_Dofat As Global.System.Data.DataRelation
    
    Private relationMalakAqar_Owner As Global.System.Data.DataRelation
    
    Private relationMwakaAqarCust As Global.System.Data.DataRelation
    
    Private relationMostagreenReqAqar As Global.System.Data.DataRelation
    
    Private relationRentedAqarMostagreen As Global.System.Data.DataRelation
    
    Private relationAmoudAqarMathra As Global.System.Data.DataRelation
    
    Private relationRentedRowSalesMan As Global.System.Data.DataRelation
    
    Private relationFK_Motakhrat_Company As Global.System.Data.DataRelation
    
    Private relationRentedRoom As Global.System.Data.DataRelation
    
    Private relationMostodatMardة As Global.System.Data.DataRelation
    
    Private relationComp_Aradyy As Global.System.Data.DataRelation
    
    Private relationShro6Owner As Global.System.Data.DataRelation
    
    Private relationFk_Amaer_country As Global.System.Data.DataRelation
    
    Private relationAmarBranch As Global.System.Data.DataRelation
    
    Private relationComp_Shro6 As Global.System.Data.DataRelation
    
    Private relationWarshOwnerComp As Global.System.Data.DataRelation
    
    Private relationSnd_KbdShro6 As Global.System.Data.DataRelation
    
    Private relationSnd_sarfShro6 As Global.System.Data.DataRelation
    
    Private relationAmarRoom As Global.System.Data.DataRelation
    
    Private relationBranchAqare As Global.System.Data.DataRelation
    
    Private relation_MDany_MydanyD As Global.System.Data.DataRelation
    
    Private relationLink01 As Global.System.Data.DataRelation
    
    Private relationLink02 As Global.System.Data.DataRelation
    
    Private relationLink03 As Global.System.Data.DataRelation
    
    Private relationLink04 As Global.System.Data.DataRelation
    
    Private relationLink05 As Global.System.Data.DataRelation
    
    Private relationLink06 As Global.System.Data.DataRelation
    
    Private relationLink07 As Global.System.Data.DataRelation
    
    Private relationLink08 As Global.System.Data.DataRelation
    
    Private relationLink09 As Global.System.Data.DataRelation
    
    Private relationLink10 As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Album")) Is Nothing) Then
                MyBase.Tables.Add(New AlbumDataTable(ds.Tables("Album")))
            End If
            If (Not (ds.Tables("Amaer")) Is Nothing) Then
                MyBase.Tables.Add(New AmaerDataTable(ds.Tables("Amaer")))
            End If
            If (Not (ds.Tables("Arady")) Is Nothing) Then
                MyBase.Tables.Add(New AradyDataTable(ds.Tables("Arady")))
            End If
            If (Not (ds.Tables("Branch")) Is Nothing) Then
                MyBase.Tables.Add(New BranchDataTable(ds.Tables("Branch")))
            End If
            If (Not (ds.Tables("CardAcc")) Is Nothing) Then
                MyBase.Tables.Add(New CardAccDataTable(ds.Tables("CardAcc")))
            End If
            If (Not (ds.Tables("Cities")) Is Nothing) Then
                MyBase.Tables.Add(New CitiesDataTable(ds.Tables("Cities")))
            End If
            If (Not (ds.Tables("Countries")) Is Nothing) Then
                MyBase.Tables.Add(New CountriesDataTable(ds.Tables("Countries")))
            End If
            If (Not (ds.Tables("Customers")) Is Nothing) Then
                MyBase.Tables.Add(New CustomersDataTable(ds.Tables("Customers")))
            End If
            If (Not (ds.Tables("Dofat")) Is Nothing) Then
                MyBase.Tables.Add(New DofatDataTable(ds.Tables("Dofat")))
            End If
            If (Not (ds.Tables("DofatTble")) Is Nothing) Then
                MyBase.Tables.Add(New DofatTbleDataTable(ds.Tables("DofatTble")))
            End If
            If (Not (ds.Tables("Eshar")) Is Nothing) Then
                MyBase.Tables.Add(New EsharDataTable(ds.Tables("Eshar")))
            End If
            If (Not (ds.Tables("Estrha")) Is Nothing) Then
                MyBase.Tables.Add(New EstrhaDataTable(ds.Tables("Estrha")))
            End If
            If (Not (ds.Tables("Mahal")) Is Nothing) Then
                MyBase.Tables.Add(New MahalDataTable(ds.Tables("Mahal")))
            End If
            If (Not (ds.Tables("Malak")) Is Nothing) Then
                MyBase.Tables.Add(New MalakDataTable(ds.Tables("Malak")))
            End If
            If (Not (ds.Tables("Mard")) Is Nothing) Then
                MyBase.Tables.Add(New MardDataTable(ds.Tables("Mard")))
            End If
            If (Not (ds.Tables("Mathra")) Is Nothing) Then
                MyBase.Tables.Add(New MathraDataTable(ds.Tables("Mathra")))
            End If
            If (Not (ds.Tables("Mkhatat")) Is Nothing) Then
                MyBase.Tables.Add(New MkhatatDataTable(ds.Tables("Mkhatat")))
            End If
            If (Not (ds.Tables("Mostagreen")) Is Nothing) Then
                MyBase.Tables.Add(New MostagreenDataTable(ds.Tables("Mostagreen")))
            End If
            If (Not (ds.Tables("Mostodat")) Is Nothing) Then
                MyBase.Tables.Add(New MostodatDataTable(ds.Tables("Mostodat")))
            End If
            If (Not (ds.Tables("Motakhrat")) Is Nothing) Then
                MyBase.Tables.Add(New MotakhratDataTable(ds.Tables("Motakhrat")))
            End If
            If (Not (ds.Tables("Mrakez")) Is Nothing) Then
                MyBase.Tables.Add(New MrakezDataTable(ds.Tables("Mrakez")))
            End If
            If (Not (ds.Tables("Nashat")) Is Nothing) Then
                MyBase.Tables.Add(New NashatDataTable(ds.Tables("Nashat")))
            End If
            If (Not (ds.Tables("ReqAqar")) Is Nothing) Then
                MyBase.Tables.Add(New ReqAqarDataTable(ds.Tables("ReqAqar")))
            End If
            If (Not (ds.Tables("Room")) Is Nothing) Then
                MyBase.Tables.Add(New RoomDataTable(ds.Tables("Room")))
            End If
            If (Not (ds.Tables("Servc_Fil")) Is Nothing) Then
                MyBase.Tables.Add(New Servc_FilDataTable(ds.Tables("Servc_Fil")))
            End If
            If (Not (ds.Tables("Shaqaqe")) Is Nothing) Then
                MyBase.Tables.Add(New ShaqaqeDataTable(ds.Tables("Shaqaqe")))
            End If
            If (Not (ds.Tables("Shrot")) Is Nothing) Then
                MyBase.Tables.Add(New ShrotDataTable(ds.Tables("Shrot")))
            End If
            If (Not (ds.Tables("Snd_Kabd")) Is Nothing) Then
                MyBase.Tables.Add(New Snd_KabdDataTable(ds.Tables("Snd_Kabd")))
            End If
            If (Not (ds.Tables("Snd_Sarf")) Is Nothing) Then
                MyBase.Tables.Add(New Snd_SarfDataTable(ds.Tables("Snd_Sarf")))
            End If
            If (Not (ds.Tables("Syana")) Is Nothing) Then
                MyBase.Tables.Add(New SyanaDataTable(ds.Tables("Syana")))
            End If
            If (Not (ds.Tables("User_Pw")) Is Nothing) Then
                MyBase.Tables.Add(New User_PwDataTable(ds.Tables("User_Pw")))
            End If
            If (Not (ds.Tables("Vailge")) Is Nothing) Then
                MyBase.Tables.Add(New VailgeDataTable(ds.Tables("Vailge")))
            End If
            If (Not (ds.Tables("Warsh")) Is Nothing) Then
                MyBase.Tables.Add(New WarshDataTable(ds.Tables("Warsh")))
            End If
            If (Not (ds.Tables("Bros")) Is Nothing) Then
                MyBase.Tables.Add(New BrosDataTable(ds.Tables("Bros")))
            End If
            If (Not (ds.Tables("Company")) Is Nothing) Then
                MyBase.Tables.Add(New CompanyDataTable(ds.Tables("Company")))
            End If
            If (Not (ds.Tables("CanclCustmer")) Is Nothing) Then
                MyBase.Tables.Add(New CanclCustmerDataTable(ds.Tables("CanclCustmer")))
            End If
            If (Not (ds.Tables("BrosNum")) Is Nothing) Then
                MyBase.Tables.Add(New BrosNumDataTable(ds.Tables("BrosNum")))
            End If
            If (Not (ds.Tables("HrktSndoq")) Is Nothing) Then
                MyBase.Tables.Add(New HrktSndoqDataTable(ds.Tables("HrktSndoq")))
            End If
            If (Not (ds.Tables("DofatTahsel")) Is Nothing) Then
                MyBase.Tables.Add(New DofatTahselDataTable(ds.Tables("DofatTahsel")))
            End If
            If (Not (ds.Tables("Bank")) Is Nothing) Then
                MyBase.Tables.Add(New BankDataTable(ds.Tables("Bank")))
            End If
            If (Not (ds.Tables("Mydany")) Is Nothing) Then
                MyBase.Tables.Add(New MydanyDataTable(ds.Tables("Mydany")))
            End If
            If (Not (ds.Tables("MydanyD")) Is Nothing) Then
                MyBase.Tables.Add(New MydanyDDataTable(ds.Tables("MydanyD")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Album() As AlbumDataTable
        Get
            Return Me.tableAlbum
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Amaer() As AmaerDataTable
        Get
            Return Me.tableAmaer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Arady() As AradyDataTable
        Get
            Return Me.tableArady
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Branch() As BranchDataTable
        Get
            Return Me.tableBranch
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CardAcc() As CardAccDataTable
        Get
            Return Me.tableCardAcc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cities() As CitiesDataTable
        Get
            Return Me.tableCities
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Countries() As CountriesDataTable
        Get
            Return Me.tableCountries
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Customers() As CustomersDataTable
        Get
            Return Me.tableCustomers
        End Get
    End Property
    
End Class
