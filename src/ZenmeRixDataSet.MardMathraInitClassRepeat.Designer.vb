Option Strict Off
Option Explicit On

Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MardDataTable
        Inherits Global.System.Data.TypedTableBase(Of MardRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn(StringTable.GetString(4758), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnMardID = New Global.System.Data.DataColumn(StringTable.GetString(62134), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMardID)
            Me.columnName = New Global.System.Data.DataColumn(StringTable.GetString(4774), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnDesc = New Global.System.Data.DataColumn(StringTable.GetString(4794), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc)
            Me.columnBarcode = New Global.System.Data.DataColumn(StringTable.GetString(7954), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarcode)
            Me.columnMardName = New Global.System.Data.DataColumn(StringTable.GetString(62154), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMardName)
            Me.columnMardDetail = New Global.System.Data.DataColumn(StringTable.GetString(8010), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMardDetail)
            Me.columnMardCls = New Global.System.Data.DataColumn(StringTable.GetString(8024), GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMardCls)
            Me.columnMardManufacturer = New Global.System.Data.DataColumn(StringTable.GetString(8034), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMardManufacturer)
            Me.columnMardCode = New Global.System.Data.DataColumn(StringTable.GetString(8048), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMardCode)
            Me.columnMardPureCode = New Global.System.Data.DataColumn(StringTable.GetString(8068), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMardPureCode)
            Me.columnkashk = New Global.System.Data.DataColumn(StringTable.GetString(62176), GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkashk)
            Me.columnhasexpire = New Global.System.Data.DataColumn(StringTable.GetString(8082), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhasexpire)
            Me.columnUser = New Global.System.Data.DataColumn(StringTable.GetString(8100), GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser)
            Me.columnTime = New Global.System.Data.DataColumn(StringTable.GetString(8118), GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTime)
            Me.columnMinHeight = New Global.System.Data.DataColumn(StringTable.GetString(8210), GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinHeight)
            Me.columnMardWeight = New Global.System.Data.DataColumn(StringTable.GetString(8224), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMardWeight)
            Me.columnMardValidDate = New Global.System.Data.DataColumn(StringTable.GetString(8306), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMardValidDate)
            Me.columnMardVirtCode = New Global.System.Data.DataColumn(StringTable.GetString(8324), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMardVirtCode)
            Me.columnMardNoteCode = New Global.System.Data.DataColumn(StringTable.GetString(8368), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMardNoteCode)
            Me.columnMardIsTemplate = New Global.System.Data.DataColumn(StringTable.GetString(8406), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMardIsTemplate)
            Me.columnMardWFM = New Global.System.Data.DataColumn(StringTable.GetString(8472), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMardWFM)
            Me.columnMardFM = New Global.System.Data.DataColumn(StringTable.GetString(8488), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMardFM)
            Me.columnMardOrg = New Global.System.Data.DataColumn(StringTable.GetString(51642), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMardOrg)
            Me.columnMardSarfas = New Global.System.Data.DataColumn(StringTable.GetString(51688), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMardSarfas)
            Me.columnMardFrozeForBuy = New Global.System.Data.DataColumn(StringTable.GetString(52320), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMardFrozeForBuy)
            Me.columnPrice1 = New Global.System.Data.DataColumn(StringTable.GetString(4858), GetType(Global.System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice1)
            Me.columnMardMaxPDFPrice = New Global.System.Data.DataColumn(StringTable.GetString(8600), GetType(Global.System.Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMardMaxPDFPrice)
            Me.columnMardMaxExcelPrice = New Global.System.Data.DataColumn(StringTable.GetString(8616), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMardMaxExcelPrice)
            Me.columnMardDefaultDisc = New Global.System.Data.DataColumn(StringTable.GetString(8630), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMardDefaultDisc)
            Me.columnNoteCode = New Global.System.Data.DataColumn(StringTable.GetString(8646), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteCode)
            Me.columnNationalCode = New Global.System.Data.DataColumn(StringTable.GetString(8666), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationalCode)
            Me.columnImportCode = New Global.System.Data.DataColumn(StringTable.GetString(8682), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportCode)
            Me.columnMardUsef = New Global.System.Data.DataColumn(StringTable.GetString(52344), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMardUsef)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringTable.GetString(404516), New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AutoIncrement = true
            Me.columnId.AutoIncrementSeed = -1
            Me.columnId.AutoIncrementStep = -1
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            Me.columnBarcode.MaxLength = 20
            Me.columnMardName.MaxLength = 25
            Me.columnMardDetail.MaxLength = 15
            Me.columnMardManufacturer.MaxLength = 10
            Me.columnMardCode.MaxLength = 20
            Me.columnMardPureCode.MaxLength = 20
            Me.columnhasexpire.DefaultValue = false
            Me.columnMardWeight.MaxLength = 200
            Me.columnMardValidDate.MaxLength = 10
            Me.columnMardVirtCode.MaxLength = 1073741823
            Me.columnMardNoteCode.MaxLength = 10
            Me.columnMardIsTemplate.DefaultValue = false
            Me.columnMardFrozeForBuy.MaxLength = 10
            Me.columnMardMaxExcelPrice.MaxLength = 20
            Me.columnMardDefaultDisc.MaxLength = 20
            Me.columnNoteCode.MaxLength = 60
            Me.columnNationalCode.MaxLength = 20
            Me.columnImportCode.MaxLength = 60
            Me.columnMardUsef.MaxLength = 60
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewMardRow() As MardRow
            Return CType(Me.NewRow,MardRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MardRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MardRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MardRowChanged(Me, New MardRowChangeEvent(CType(e.Row,MardRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MardRowChanging(Me, New MardRowChangeEvent(CType(e.Row,MardRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MardRowDeleted(Me, New MardRowChangeEvent(CType(e.Row,MardRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MardRowDeleting(Me, New MardRowChangeEvent(CType(e.Row,MardRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveMardRow(ByVal row As MardRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZenmeRixDataSet = New ZenmeRixDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = StringTable.GetString(404542)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = StringTable.GetString(404610)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = StringTable.GetString(404696)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = StringTable.GetString(404718)
            attribute2.FixedValue = StringTable.GetString(405230)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MathraDataTable
        Inherits Global.System.Data.TypedTableBase(Of MathraRow)
        
        Private columnMathra_ID As Global.System.Data.DataColumn
        
        Private columnName_E4 As Global.System.Data.DataColumn
        
        Private columnMathraName As Global.System.Data.DataColumn
        
        Private columnMathraDesc As Global.System.Data.DataColumn
        
        Private columnMathraBarcode As Global.System.Data.DataColumn
        
        Private columnMathraCode As Global.System.Data.DataColumn
        
        Private columnMathraPureCode As Global.System.Data.DataColumn
        
        Private columnMathraCls As Global.System.Data.DataColumn
        
        Private columnMathraManufacturer As Global.System.Data.DataColumn
        
        Private columnPrice As Global.System.Data.DataColumn
        
        Private columnMathraWeight As Global.System.Data.DataColumn
        
        Private columnMathraValidDate As Global.System.Data.DataColumn
        
        Private columnMathraVirtCode As Global.System.Data.DataColumn
        
        Private columnMathraFrozeForBuy As Global.System.Data.DataColumn
        
        Private columnMathraNoteCode As Global.System.Data.DataColumn
        
        Private columnMathraWFM As Global.System.Data.DataColumn
        
        Private columnMathraFM As Global.System.Data.DataColumn
        
        Private columnMathraMax As Global.System.Data.DataColumn
        
        Private columnMathraSarfas As Global.System.Data.DataColumn
        
        Private columnMathraDefaultDisc As Global.System.Data.DataColumn
        
        Private columnMathraPercentMali As Global.System.Data.DataColumn
        
        Private columnMathraPercentAvarez As Global.System.Data.DataColumn
        
        Private columnMathraIsUsankho As Global.System.Data.DataColumn
        
        Private columnMathraCountMaxChap As Global.System.Data.DataColumn
        
        Private columnMathraIsStandard As Global.System.Data.DataColumn
        
        Private columnNoteCode As Global.System.Data.DataColumn
        
        Private columnMathraEXPDA_CodeCounted As Global.System.Data.DataColumn
        
        Private columnMathraEXPDA_CodeCoded As Global.System.Data.DataColumn
        
        Private columnMathraMaxPDFPrice As Global.System.Data.DataColumn
        
        Private columnMathraMaxExcelPrice As Global.System.Data.DataColumn
        
        Private columnMathraEXPDA_Extra1Name As Global.System.Data.DataColumn
        
        Private columnMathraEXPDA_Extra1Code As Global.System.Data.DataColumn
        
        Private columnMathraEXPDA_Extra2Name As Global.System.Data.DataColumn
        
        Private columnMathraEXPDA_Extra2Code As Global.System.Data.DataColumn
        
        Private columnMathraEXPDA_Extra3Name As Global.System.Data.DataColumn
        
        Private columnMathraEXPDA_Extra3Code As Global.System.Data.DataColumn
        
        Private columnMathraEXPDA_Extra4Name As Global.System.Data.DataColumn
        
        Private columnMathraEXPDA_Extra4Code As Global.System.Data.DataColumn
        
        Private columnMathraNationalCode As Global.System.Data.DataColumn
        
        Private columnMathraImportCode As Global.System.Data.DataColumn
        
        Private columnMathraUsef As Global.System.Data.DataColumn
        
        Private columnMathraUser As Global.System.Data.DataColumn
        
        Private columnMathraTime As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MathraRowChanged As MathraRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MathraRowChanging As MathraRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MathraRowDeleted As MathraRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MathraRowDeleting As MathraRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringTable.GetString(2730)
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
