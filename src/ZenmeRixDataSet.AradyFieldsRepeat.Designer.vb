Option Strict Off
Option Explicit On
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AradyDataTable
        Inherits Global.System.Data.TypedTableBase(Of AradyRow)
        
        Private Yrn1ueM7Dma As Global.System.Data.DataColumn
        
        Private QZg1uKfM0Wm As Global.System.Data.DataColumn
        
        Private eCm1uL67GbY As Global.System.Data.DataColumn
        
        Private kKO1uOPlIvF As Global.System.Data.DataColumn
        
        Private M8s1uRINroa As Global.System.Data.DataColumn
        
        Private u7W1uGme4hs As Global.System.Data.DataColumn
        
        Private lMx1uQgf4ke As Global.System.Data.DataColumn
        
        Private WFa1u5FNk8k As Global.System.Data.DataColumn
        
        Private RsH1uCXkB19 As Global.System.Data.DataColumn
        
        Private p2u1uwXPiHM As Global.System.Data.DataColumn
        
        Private B0i1uz85wkg As Global.System.Data.DataColumn
        
        Private eOa1SPsfxdM As Global.System.Data.DataColumn
        
        Private vCx1SIB9fv6 As Global.System.Data.DataColumn
        
        Private Sbh1S14lsoO As Global.System.Data.DataColumn
        
        Private jEH1SxOV3On As Global.System.Data.DataColumn
        
        Private PiD1SZahkeU As Global.System.Data.DataColumn
        
        Private voA1SbjQijF As Global.System.Data.DataColumn
        
        Private zjP1Ssp5m9r As Global.System.Data.DataColumn
        
        Private hS21SN3D3By As Global.System.Data.DataColumn
        
        Private O951SAive5y As Global.System.Data.DataColumn
        
        Private yRh1SFEHq0M As Global.System.Data.DataColumn
        
        Private fIs1SvkxCW3 As Global.System.Data.DataColumn
        
        Private AMg1SklTrEc As Global.System.Data.DataColumn
        
        Private NRP1SyHmtmf As Global.System.Data.DataColumn
        
        Private Mrw1SfAiAmm As Global.System.Data.DataColumn
        
        Private ISI1Sr5FTDq As Global.System.Data.DataColumn
        
        Private yYK1ShRXNFW As Global.System.Data.DataColumn
        
        Private wVy1SlbYc9M As Global.System.Data.DataColumn
        
        Private Kiv1S4V91sJ As Global.System.Data.DataColumn
        
        Private UpL1SaVJ6s8 As Global.System.Data.DataColumn
        
        Private MKI1SXxDrjL As Global.System.Data.DataColumn
        
        Private nQo1SiHdABd As Global.System.Data.DataColumn
        
        Private nx51SgTSJkg As Global.System.Data.DataColumn
        
        Private TJ21SDRimcG As Global.System.Data.DataColumn
        
        Private Njp1S9AkmVM As Global.System.Data.DataColumn
        
        Private FKB1SMhhit2 As Global.System.Data.DataColumn
        
        Private oUO1SctbunN As Global.System.Data.DataColumn
        
        Private L7I1Sd8rDm9 As Global.System.Data.DataColumn
        
        Private WCk1SVfutBq As Global.System.Data.DataColumn
        
        Private lDB1SuPcter As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.Yrn1ueM7Dma = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4758), GetType(Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Yrn1ueM7Dma)
            Me.QZg1uKfM0Wm = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4742), GetType(Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.QZg1uKfM0Wm)
            Me.eCm1uL67GbY = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4774), GetType(Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.eCm1uL67GbY)
            Me.kKO1uOPlIvF = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4794), GetType(Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.kKO1uOPlIvF)
            Me.M8s1uRINroa = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7954), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.M8s1uRINroa)
            Me.u7W1uGme4hs = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7970), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.u7W1uGme4hs)
            Me.lMx1uQgf4ke = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7990), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.lMx1uQgf4ke)
            Me.WFa1u5FNk8k = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8010), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.WFa1u5FNk8k)
            Me.RsH1uCXkB19 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8024), GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RsH1uCXkB19)
            Me.p2u1uwXPiHM = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8034), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.p2u1uwXPiHM)
            Me.B0i1uz85wkg = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8048), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.B0i1uz85wkg)
            Me.eOa1SPsfxdM = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(9072), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.eOa1SPsfxdM)
            Me.vCx1SIB9fv6 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8068), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.vCx1SIB9fv6)
            Me.Sbh1S14lsoO = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8082), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Sbh1S14lsoO)
            Me.jEH1SxOV3On = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8100), GetType(Global.System.Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.jEH1SxOV3On)
            Me.PiD1SZahkeU = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8118), GetType(Global.System.Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.PiD1SZahkeU)
            Me.voA1SbjQijF = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8138), GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.voA1SbjQijF)
            Me.zjP1Ssp5m9r = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8158), GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.zjP1Ssp5m9r)
            Me.hS21SN3D3By = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8176), GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.hS21SN3D3By)
            Me.O951SAive5y = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8194), GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.O951SAive5y)
            Me.yRh1SFEHq0M = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8210), GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.yRh1SFEHq0M)
            Me.fIs1SvkxCW3 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8224), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.fIs1SvkxCW3)
            Me.AMg1SklTrEc = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8236), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.AMg1SklTrEc)
            Me.NRP1SyHmtmf = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8252), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.NRP1SyHmtmf)
            Me.Mrw1SfAiAmm = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8268), GetType(Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Mrw1SfAiAmm)
            Me.ISI1Sr5FTDq = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8290), GetType(Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.ISI1Sr5FTDq)
            Me.yYK1ShRXNFW = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8324), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.yYK1ShRXNFW)
            Me.wVy1SlbYc9M = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(9092), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.wVy1SlbYc9M)
            Me.Kiv1S4V91sJ = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(9118), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Kiv1S4V91sJ)
            Me.UpL1SaVJ6s8 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(9134), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.UpL1SaVJ6s8)
            Me.MKI1SXxDrjL = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(9144), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.MKI1SXxDrjL)
            Me.nQo1SiHdABd = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(9154), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.nQo1SiHdABd)
            Me.nx51SgTSJkg = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(9168), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.nx51SgTSJkg)
            Me.TJ21SDRimcG = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4858), GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.TJ21SDRimcG)
            Me.Njp1S9AkmVM = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8600), GetType(Global.System.Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Njp1S9AkmVM)
            Me.FKB1SMhhit2 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8616), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.FKB1SMhhit2)
            Me.oUO1SctbunN = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8630), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.oUO1SctbunN)
            Me.L7I1Sd8rDm9 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8646), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.L7I1Sd8rDm9)
            Me.WCk1SVfutBq = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8666), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.WCk1SVfutBq)
            Me.lDB1SuPcter = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8682), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.lDB1SuPcter)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(404516), New Global.System.Data.DataColumn() {Me.Yrn1ueM7Dma}, true))
            Me.Yrn1ueM7Dma.AutoIncrement = true
            Me.Yrn1ueM7Dma.AutoIncrementSeed = -1
            Me.Yrn1ueM7Dma.AutoIncrementStep = -1
            Me.Yrn1ueM7Dma.AllowDBNull = false
            Me.Yrn1ueM7Dma.Unique = true
            Me.M8s1uRINroa.MaxLength = 20
            Me.u7W1uGme4hs.MaxLength = 60
            Me.lMx1uQgf4ke.MaxLength = 60
            Me.WFa1u5FNk8k.MaxLength = 15
            Me.p2u1uwXPiHM.MaxLength = 10
            Me.B0i1uz85wkg.MaxLength = 20
            Me.eOa1SPsfxdM.MaxLength = 40
            Me.vCx1SIB9fv6.MaxLength = 20
            Me.Sbh1S14lsoO.DefaultValue = false
            Me.fIs1SvkxCW3.MaxLength = 200
            Me.AMg1SklTrEc.MaxLength = 100
            Me.NRP1SyHmtmf.MaxLength = 100
            Me.yYK1ShRXNFW.MaxLength = 250
            Me.wVy1SlbYc9M.MaxLength = 30
            Me.Kiv1S4V91sJ.DefaultValue = false
            Me.UpL1SaVJ6s8.DefaultValue = false
            Me.MKI1SXxDrjL.DefaultValue = false
            Me.nQo1SiHdABd.DefaultValue = false
            Me.nx51SgTSJkg.DefaultValue = false
            Me.FKB1SMhhit2.MaxLength = 20
            Me.oUO1SctbunN.MaxLength = 20
            Me.L7I1Sd8rDm9.MaxLength = 60
            Me.WCk1SVfutBq.MaxLength = 20
            Me.lDB1SuPcter.MaxLength = 60
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewAradyRow() As AradyRow
            Return CType(Me.NewRow,AradyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AradyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AradyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RowChanged(Me, New AradyRowChangeEvent(CType(e.Row,AradyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RowChanging(Me, New AradyRowChangeEvent(CType(e.Row,AradyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RowDeleted(Me, New AradyRowChangeEvent(CType(e.Row,AradyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RowDeleting(Me, New AradyRowChangeEvent(CType(e.Row,AradyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveAradyRow(ByVal row As AradyRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZenmeRixDataSet = New ZenmeRixDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(404542)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(404610)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(404696)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(404718)
            attribute2.FixedValue = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(404812)
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
