Imports StringProtection

Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReqAqarDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReqAqarRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns(StringTable.GetString(77316))
            Me.columnInt1 = MyBase.Columns(StringTable.GetString(4774))
            Me.columnInt2 = MyBase.Columns(StringTable.GetString(4794))
            Me.columnText1 = MyBase.Columns(StringTable.GetString(77330))
            Me.columnDate1 = MyBase.Columns(StringTable.GetString(77348))
            Me.columnText2 = MyBase.Columns(StringTable.GetString(8034))
            Me.columnText3 = MyBase.Columns(StringTable.GetString(63332))
            Me.columnText4 = MyBase.Columns(StringTable.GetString(63346))
            Me.columnText5 = MyBase.Columns(StringTable.GetString(26002))
            Me.columnText6 = MyBase.Columns(StringTable.GetString(77358))
            Me.columnText7 = MyBase.Columns(StringTable.GetString(45538))
            Me.columnText8 = MyBase.Columns(StringTable.GetString(26052))
            Me.columnInt3 = MyBase.Columns(StringTable.GetString(8268))
            Me.columnInt4 = MyBase.Columns(StringTable.GetString(8290))
            Me.columnText9 = MyBase.Columns(StringTable.GetString(8236))
            Me.columnText10 = MyBase.Columns(StringTable.GetString(8252))
            Me.columnDecimal1 = MyBase.Columns(StringTable.GetString(8118))
            Me.columnText11 = MyBase.Columns(StringTable.GetString(8068))
            Me.columnText12 = MyBase.Columns(StringTable.GetString(8048))
            Me.columnDouble1 = MyBase.Columns(StringTable.GetString(8210))
            Me.columnText13 = MyBase.Columns(StringTable.GetString(8580))
            Me.columnInt5 = MyBase.Columns(StringTable.GetString(8472))
            Me.columnInt6 = MyBase.Columns(StringTable.GetString(25836))
            Me.columnText14 = MyBase.Columns(StringTable.GetString(4828))
            Me.columnDate2 = MyBase.Columns(StringTable.GetString(4858))
            Me.columnText15 = MyBase.Columns(StringTable.GetString(7954))
            Me.columnText16 = MyBase.Columns(StringTable.GetString(7970))
            Me.columnOrderNo = MyBase.Columns("OrderNo")
            Me.columnaqardat = MyBase.Columns("aqardat")
            Me.columnaqarGhr = MyBase.Columns("aqarGhr")
            Me.columnaqarstate = MyBase.Columns("aqarstate")
            Me.columnWagh = MyBase.Columns("Wagh")
            Me.columnaqarmesah = MyBase.Columns("aqarmesah")
            Me.columnRomad = MyBase.Columns("Romad")
            Me.columnPersonalityy = MyBase.Columns("Personalityy")
            Me.columnCurAddrss = MyBase.Columns("CurAddrss")
            Me.columnOwnersInfo = MyBase.Columns("OwnersInfo")
            Me.columnCellphone = MyBase.Columns("Cellphone")
            Me.columndescribtionAqar = MyBase.Columns("describtionAqar")
            Me.columnEMAIL = MyBase.Columns("EMAIL")
            Me.columnCusName = MyBase.Columns("CusName")
            Me.columndocement_type = MyBase.Columns("docement_type")
        End Sub
        
        Private columnOrderNo As Global.System.Data.DataColumn
        Private columnaqardat As Global.System.Data.DataColumn
        Private columnaqarGhr As Global.System.Data.DataColumn
        Private columnaqarstate As Global.System.Data.DataColumn
        Private columnWagh As Global.System.Data.DataColumn
        Private columnaqarmesah As Global.System.Data.DataColumn
        Private columnRomad As Global.System.Data.DataColumn
        Private columnPersonalityy As Global.System.Data.DataColumn
        Private columnCurAddrss As Global.System.Data.DataColumn
        Private columnOwnersInfo As Global.System.Data.DataColumn
        Private columnCellphone As Global.System.Data.DataColumn
        Private columndescribtionAqar As Global.System.Data.DataColumn
        Private columnEMAIL As Global.System.Data.DataColumn
        Private columnCusName As Global.System.Data.DataColumn
        Private columndocement_type As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn(StringTable.GetString(77316), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnInt1 = New Global.System.Data.DataColumn(StringTable.GetString(4774), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInt1)
            Me.columnInt2 = New Global.System.Data.DataColumn(StringTable.GetString(4794), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInt2)
            Me.columnText1 = New Global.System.Data.DataColumn(StringTable.GetString(77330), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText1)
            Me.columnDate1 = New Global.System.Data.DataColumn(StringTable.GetString(77348), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate1)
            Me.columnText2 = New Global.System.Data.DataColumn(StringTable.GetString(8034), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText2)
            Me.columnText3 = New Global.System.Data.DataColumn(StringTable.GetString(63332), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText3)
            Me.columnText4 = New Global.System.Data.DataColumn(StringTable.GetString(63346), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText4)
            Me.columnText5 = New Global.System.Data.DataColumn(StringTable.GetString(26002), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText5)
            Me.columnText6 = New Global.System.Data.DataColumn(StringTable.GetString(77358), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText6)
            Me.columnText7 = New Global.System.Data.DataColumn(StringTable.GetString(45538), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText7)
            Me.columnText8 = New Global.System.Data.DataColumn(StringTable.GetString(26052), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText8)
            Me.columnInt3 = New Global.System.Data.DataColumn(StringTable.GetString(8268), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInt3)
            Me.columnInt4 = New Global.System.Data.DataColumn(StringTable.GetString(8290), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInt4)
            Me.columnText9 = New Global.System.Data.DataColumn(StringTable.GetString(8236), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText9)
            Me.columnText10 = New Global.System.Data.DataColumn(StringTable.GetString(8252), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText10)
            Me.columnDecimal1 = New Global.System.Data.DataColumn(StringTable.GetString(8118), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDecimal1)
            Me.columnText11 = New Global.System.Data.DataColumn(StringTable.GetString(8068), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText11)
            Me.columnText12 = New Global.System.Data.DataColumn(StringTable.GetString(8048), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText12)
            Me.columnDouble1 = New Global.System.Data.DataColumn(StringTable.GetString(8210), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDouble1)
            Me.columnText13 = New Global.System.Data.DataColumn(StringTable.GetString(8580), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText13)
            Me.columnInt5 = New Global.System.Data.DataColumn(StringTable.GetString(8472), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInt5)
            Me.columnInt6 = New Global.System.Data.DataColumn(StringTable.GetString(25836), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInt6)
            Me.columnText14 = New Global.System.Data.DataColumn(StringTable.GetString(4828), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText14)
            Me.columnDate2 = New Global.System.Data.DataColumn(StringTable.GetString(4858), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate2)
            Me.columnText15 = New Global.System.Data.DataColumn(StringTable.GetString(7954), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText15)
            Me.columnText16 = New Global.System.Data.DataColumn(StringTable.GetString(7970), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText16)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringTable.GetString(405518), New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnText1.MaxLength = 20
            Me.columnText2.MaxLength = 15
            Me.columnText3.MaxLength = 60
            Me.columnText4.MaxLength = 60
            Me.columnText5.MaxLength = 15
            Me.columnText6.MaxLength = 15
            Me.columnText7.MaxLength = 1073741823
            Me.columnText8.MaxLength = 50
            Me.columnText9.MaxLength = 100
            Me.columnText10.MaxLength = 100
            Me.columnText11.MaxLength = 20
            Me.columnText12.MaxLength = 20
            Me.columnText13.MaxLength = 50
            Me.columnText14.MaxLength = 20
            Me.columnText15.MaxLength = 255
            Me.columnText16.MaxLength = 255
            Me.columnOrderNo = New Global.System.Data.DataColumn("OrderNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrderNo)
            Me.columnaqardat = New Global.System.Data.DataColumn("aqardat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaqardat)
            Me.columnaqarGhr = New Global.System.Data.DataColumn("aqarGhr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaqarGhr)
            Me.columnaqarstate = New Global.System.Data.DataColumn("aqarstate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaqarstate)
            Me.columnWagh = New Global.System.Data.DataColumn("Wagh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWagh)
            Me.columnaqarmesah = New Global.System.Data.DataColumn("aqarmesah", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaqarmesah)
            Me.columnRomad = New Global.System.Data.DataColumn("Romad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRomad)
            Me.columnPersonalityy = New Global.System.Data.DataColumn("Personalityy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonalityy)
            Me.columnCurAddrss = New Global.System.Data.DataColumn("CurAddrss", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurAddrss)
            Me.columnOwnersInfo = New Global.System.Data.DataColumn("OwnersInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnersInfo)
            Me.columnCellphone = New Global.System.Data.DataColumn("Cellphone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellphone)
            Me.columndescribtionAqar = New Global.System.Data.DataColumn("describtionAqar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescribtionAqar)
            Me.columnEMAIL = New Global.System.Data.DataColumn("EMAIL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAIL)
            Me.columnCusName = New Global.System.Data.DataColumn("CusName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCusName)
            Me.columndocement_type = New Global.System.Data.DataColumn("docement_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndocement_type)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Public Function NewReqAqarRow() As ReqAqarRow
            Return CType(Me.NewRow,ReqAqarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ReqAqarRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ReqAqarRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ReqAqarRowChanged(Me, New ReqAqarRowChangeEvent(CType(e.Row,ReqAqarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ReqAqarRowChanging(Me, New ReqAqarRowChangeEvent(CType(e.Row,ReqAqarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ReqAqarRowDeleted(Me, New ReqAqarRowChangeEvent(CType(e.Row,ReqAqarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ReqAqarRowDeleting(Me, New ReqAqarRowChangeEvent(CType(e.Row,ReqAqarRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
        Public Sub RemoveReqAqarRow(ByVal row As ReqAqarRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.Runtime.CompilerServices.MethodImplAttribute(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>  _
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
            attribute2.FixedValue = StringTable.GetString(405544)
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
    Partial Public Class RoomDataTable
        Inherits Global.System.Data.TypedTableBase(Of RoomRow)
        
        Private columnField1 As Global.System.Data.DataColumn
        
        Private columnField2 As Global.System.Data.DataColumn
        
        Private columnField3 As Global.System.Data.DataColumn
        
        Private columnField4 As Global.System.Data.DataColumn
        
        Private columnField5 As Global.System.Data.DataColumn
        
        Private columnField6 As Global.System.Data.DataColumn
        
        Private columnField7 As Global.System.Data.DataColumn
        
        Private columnField8 As Global.System.Data.DataColumn
        
        Private columnField9 As Global.System.Data.DataColumn
        
        Private columnField10 As Global.System.Data.DataColumn
        
        Private columnField11 As Global.System.Data.DataColumn
        
        Private columnField12 As Global.System.Data.DataColumn
        
        Private columnField13 As Global.System.Data.DataColumn
        
        Private columnField14 As Global.System.Data.DataColumn
        
        Private columnField15 As Global.System.Data.DataColumn
        
        Private columnField16 As Global.System.Data.DataColumn
        
        Private columnField17 As Global.System.Data.DataColumn
        
        Private columnField18 As Global.System.Data.DataColumn
        
        Private columnField19 As Global.System.Data.DataColumn
        
        Private columnField20 As Global.System.Data.DataColumn
        
        Private columnField21 As Global.System.Data.DataColumn
        
        Private columnField22 As Global.System.Data.DataColumn
        
        Private columnField23 As Global.System.Data.DataColumn
        
        Private columnField24 As Global.System.Data.DataColumn
        
        Private columnField25 As Global.System.Data.DataColumn
        
        Private columnField26 As Global.System.Data.DataColumn
        
        Private columnField27 As Global.System.Data.DataColumn
        
        Private columnField28 As Global.System.Data.DataColumn
        
        Private columnField29 As Global.System.Data.DataColumn
        
        Private columnField30 As Global.System.Data.DataColumn
        
        Private columnField31 As Global.System.Data.DataColumn
        
        Private columnField32 As Global.System.Data.DataColumn
        
        Private columnField33 As Global.System.Data.DataColumn
        
        Private columnField34 As Global.System.Data.DataColumn
        
        Private columnField35 As Global.System.Data.DataColumn
        
        Private columnField36 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RoomRowChanging As RoomRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RoomRowChanged As RoomRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RoomRowDeleting As RoomRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RoomRowDeleted As RoomRowChangeEventHandler
        
    End Class
    
End Class
