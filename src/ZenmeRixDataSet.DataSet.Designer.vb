Option Strict Off
Option Explicit On

' The DataSet members that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Private relationFK_Album_Branch As Global.System.Data.DataRelation

    Private relationFK_Cities_Countries As Global.System.Data.DataRelation

    Private relationFK_Customers_Branch As Global.System.Data.DataRelation

    Private relationFK_DofatTble_Dofat As Global.System.Data.DataRelation

    Private relationFK_Eshar_Branch As Global.System.Data.DataRelation

    Private relationFK_Malak_Branch As Global.System.Data.DataRelation

    Private relationFK_Mkhatat_Branch As Global.System.Data.DataRelation

    Private relationFK_Motakhrat_Branch As Global.System.Data.DataRelation

    Private relationFK_Motakhrat_Malak As Global.System.Data.DataRelation

    Private relationFK_Snd_Kabd_Branch As Global.System.Data.DataRelation

    Private relationFK_Snd_Sarf_Branch As Global.System.Data.DataRelation

    Private relationFK_Syana_Branch As Global.System.Data.DataRelation

    Private relationFK_Servc_Fil_Branch As Global.System.Data.DataRelation

    Private relationFK_ReqAqar_Branch As Global.System.Data.DataRelation

    Private relationFK_Vailge_Branch As Global.System.Data.DataRelation

    Private relationFK_Warsh_Branch As Global.System.Data.DataRelation

    Private relationFK_Mostodat_Branch As Global.System.Data.DataRelation

    Private relationFK_Mathra_Branch As Global.System.Data.DataRelation

    Private relationFK_Estrha_Branch As Global.System.Data.DataRelation

    Private relationFK_Arady_Branch As Global.System.Data.DataRelation

    Private relationFK_Arady_Malak As Global.System.Data.DataRelation

    Private relationFK_Room_Branch As Global.System.Data.DataRelation

    Private relationFK_Mahal_Branch As Global.System.Data.DataRelation

    Private relationFK_Mrakez_Branch As Global.System.Data.DataRelation

    Private relationFK_Mard_Branch As Global.System.Data.DataRelation

    Private relationFK_Dofat_Branch As Global.System.Data.DataRelation

    Private relationFK_Bros_Malak As Global.System.Data.DataRelation

    Private relationFK_Amaer_Branch As Global.System.Data.DataRelation

    Private relationFK_Amaer_Malak As Global.System.Data.DataRelation

    Private relationFK_Shaqaqe_Branch As Global.System.Data.DataRelation

    Private relationFK_Estrha_Malak As Global.System.Data.DataRelation

    Private relationFK_Mathra_Malak As Global.System.Data.DataRelation

    Private relationFK_Bros_Mathra As Global.System.Data.DataRelation

    Private relationFK_Mostodat_Malak As Global.System.Data.DataRelation

    Private relationFK_Bros_Mostodat As Global.System.Data.DataRelation

    Private relationFK_Mrakez_Malak As Global.System.Data.DataRelation

    Private relationFK_Bros_Mrakez As Global.System.Data.DataRelation

    Private relationFK_Bros_Amaer As Global.System.Data.DataRelation

    Private relationFK_Bros_Arady As Global.System.Data.DataRelation

    Private relationFK_Bros_Estrha As Global.System.Data.DataRelation

    Private relationFK_Warsh_Malak As Global.System.Data.DataRelation

    Private relationFK_Bros_Warsh As Global.System.Data.DataRelation

    Private relationFK_Vailge_Malak As Global.System.Data.DataRelation

    Private relationFK_Bros_Vailge As Global.System.Data.DataRelation

    Private relationFK_DofatTble_DofatTahsel As Global.System.Data.DataRelation

    Private relationFK_Bros_Snd_Sarf As Global.System.Data.DataRelation

    Private relationFK_Shrot_Branch As Global.System.Data.DataRelation

    Private relationFK_MydanyD_Mydany As Global.System.Data.DataRelation

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Dofat() As DofatDataTable
        Get
            Return Me.tableDofat
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DofatTble() As DofatTbleDataTable
        Get
            Return Me.tableDofatTble
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Eshar() As EsharDataTable
        Get
            Return Me.tableEshar
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Estrha() As EstrhaDataTable
        Get
            Return Me.tableEstrha
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Mahal() As MahalDataTable
        Get
            Return Me.tableMahal
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Malak() As MalakDataTable
        Get
            Return Me.tableMalak
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Mard() As MardDataTable
        Get
            Return Me.tableMard
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Mathra() As MathraDataTable
        Get
            Return Me.tableMathra
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Mkhatat() As MkhatatDataTable
        Get
            Return Me.tableMkhatat
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Mostagreen() As MostagreenDataTable
        Get
            Return Me.tableMostagreen
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Mostodat() As MostodatDataTable
        Get
            Return Me.tableMostodat
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Motakhrat() As MotakhratDataTable
        Get
            Return Me.tableMotakhrat
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Mrakez() As MrakezDataTable
        Get
            Return Me.tableMrakez
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Nashat() As NashatDataTable
        Get
            Return Me.tableNashat
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReqAqar() As ReqAqarDataTable
        Get
            Return Me.tableReqAqar
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Room() As RoomDataTable
        Get
            Return Me.tableRoom
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Servc_Fil() As Servc_FilDataTable
        Get
            Return Me.tableServc_Fil
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Shaqaqe() As ShaqaqeDataTable
        Get
            Return Me.tableShaqaqe
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Shrot() As ShrotDataTable
        Get
            Return Me.tableShrot
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Snd_Kabd() As Snd_KabdDataTable
        Get
            Return Me.tableSnd_Kabd
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Snd_Sarf() As Snd_SarfDataTable
        Get
            Return Me.tableSnd_Sarf
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Syana() As SyanaDataTable
        Get
            Return Me.tableSyana
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property User_Pw() As User_PwDataTable
        Get
            Return Me.tableUser_Pw
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vailge() As VailgeDataTable
        Get
            Return Me.tableVailge
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Warsh() As WarshDataTable
        Get
            Return Me.tableWarsh
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Bros() As BrosDataTable
        Get
            Return Me.tableBros
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Company() As CompanyDataTable
        Get
            Return Me.tableCompany
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CanclCustmer() As CanclCustmerDataTable
        Get
            Return Me.tableCanclCustmer
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BrosNum() As BrosNumDataTable
        Get
            Return Me.tableBrosNum
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HrktSndoq() As HrktSndoqDataTable
        Get
            Return Me.tableHrktSndoq
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DofatTahsel() As DofatTahselDataTable
        Get
            Return Me.tableDofatTahsel
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Bank() As BankDataTable
        Get
            Return Me.tableBank
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Mydany() As MydanyDataTable
        Get
            Return Me.tableMydany
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MydanyD() As MydanyDDataTable
        Get
            Return Me.tableMydanyD
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ZenmeRixDataSet = CType(MyBase.Clone,ZenmeRixDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ZenmeRixDataSet = New ZenmeRixDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If Not xs.Contains(dsSchema.TargetNamespace) Then
            xs.Add(dsSchema)
        End If
        Return type
    End Function

End Class
