Option Strict Off
Option Explicit On

Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DofatDataTable
        Inherits Global.System.Data.TypedTableBase(Of DofatRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId_dof = New Global.System.Data.DataColumn("Id_dof", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_dof)
            Me.columnInvoiceId = New Global.System.Data.DataColumn("InvoiceId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceId)
            Me.columnPersonId = New Global.System.Data.DataColumn("PersonId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonId)
            Me.columnBirthdate = New Global.System.Data.DataColumn("Birthdate", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthdate)
            Me.columnAnotherPhone = New Global.System.Data.DataColumn("AnotherPhone", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnotherPhone)
            Me.columnIdStr = New Global.System.Data.DataColumn("IdStr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdStr)
            Me.columnBymiladdate_dof = New Global.System.Data.DataColumn("Bymiladdate_dof", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBymiladdate_dof)
            Me.columnPrice_dof = New Global.System.Data.DataColumn("Price_dof", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice_dof)
            Me.columnaddmoney_dof = New Global.System.Data.DataColumn("addmoney_dof", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddmoney_dof)
            Me.columnNextDateToPay_dof = New Global.System.Data.DataColumn("NextDateToPay_dof", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNextDateToPay_dof)
            Me.columnHalfMonth_dof = New Global.System.Data.DataColumn("HalfMonth_dof", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHalfMonth_dof)
            Me.columnCreatDate_dof = New Global.System.Data.DataColumn("CreatDate_dof", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreatDate_dof)
            Me.columnHasGift_dof = New Global.System.Data.DataColumn("HasGift_dof", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHasGift_dof)
            Me.columndate_dof = New Global.System.Data.DataColumn("date_dof", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_dof)
            Me.columnGiftPrice_dof = New Global.System.Data.DataColumn("GiftPrice_dof", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiftPrice_dof)
            Me.columnisPersonJoz_dof = New Global.System.Data.DataColumn("isPersonJoz_dof", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisPersonJoz_dof)
            Me.columnisPersonEd_dof = New Global.System.Data.DataColumn("isPersonEd_dof", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisPersonEd_dof)
            Me.columnisSchoolStudent_dof = New Global.System.Data.DataColumn("isSchoolStudent_dof", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisSchoolStudent_dof)
            Me.columnPrintCount = New Global.System.Data.DataColumn("PrintCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintCount)
            Me.columnisAzad_dof = New Global.System.Data.DataColumn("isAzad_dof", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnisAzad_dof)
            Me.columnidDatePersonJoz_dof = New Global.System.Data.DataColumn("idDatePersonJoz_dof", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidDatePersonJoz_dof)
            Me.columnDofatTime_dof = New Global.System.Data.DataColumn("DofatTime_dof", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDofatTime_dof)
            Me.columnDescount_dof = New Global.System.Data.DataColumn("Descount_dof", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescount_dof)
            Me.columnLevel_dof = New Global.System.Data.DataColumn("Level_dof", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLevel_dof)
            Me.columnMaktubId_dof = New Global.System.Data.DataColumn("MaktubId_dof", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaktubId_dof)
            Me.columnMaktubPrice_dof = New Global.System.Data.DataColumn("MaktubPrice_dof", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaktubPrice_dof)
            Me.columnJoz = New Global.System.Data.DataColumn("Joz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJoz)
            Me.columnEd = New Global.System.Data.DataColumn("Ed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEd)
            Me.columnuserid_dof = New Global.System.Data.DataColumn("userid_dof", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuserid_dof)
            Me.columntotalAmount_dof = New Global.System.Data.DataColumn("totalAmount_dof", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotalAmount_dof)
            Me.columnSayer = New Global.System.Data.DataColumn("Sayer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSayer)
            Me.columnMeliatNumber = New Global.System.Data.DataColumn("MeliatNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeliatNumber)
            Me.columnMeli = New Global.System.Data.DataColumn("Meli", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeli)
            Me.columnJozTime = New Global.System.Data.DataColumn("JozTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJozTime)
            Me.columnHesabKarbari = New Global.System.Data.DataColumn("HesabKarbari", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHesabKarbari)
            Me.columnDescription_dof = New Global.System.Data.DataColumn("Description_dof", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription_dof)
            Me.columnTimeNavbat = New Global.System.Data.DataColumn("TimeNavbat", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeNavbat)
            Me.columnDeliveryType_dof = New Global.System.Data.DataColumn("DeliveryType_dof", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeliveryType_dof)
            Me.columnTransferType_dof = New Global.System.Data.DataColumn("TransferType_dof", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransferType_dof)
            Me.columnSherkat = New Global.System.Data.DataColumn("Sherkat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSherkat)
            Me.columnenable_login = New Global.System.Data.DataColumn("enable_login", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnenable_login)
            Me.columnusername_login = New Global.System.Data.DataColumn("username_login", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusername_login)
            Me.columnpassword_login = New Global.System.Data.DataColumn("password_login", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpassword_login)
            Me.columnrestAmount_dof = New Global.System.Data.DataColumn("restAmount_dof", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrestAmount_dof)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId_dof}, true))
            Me.columnId_dof.AutoIncrement = true
            Me.columnId_dof.AutoIncrementSeed = -1
            Me.columnId_dof.AutoIncrementStep = -1
            Me.columnId_dof.AllowDBNull = false
            Me.columnId_dof.Unique = true
            Me.columnBymiladdate_dof.MaxLength = 20
            Me.columnaddmoney_dof.MaxLength = 255
            Me.columnNextDateToPay_dof.MaxLength = 255
            Me.columnHalfMonth_dof.MaxLength = 60
            Me.columnHasGift_dof.MaxLength = 10
            Me.columnGiftPrice_dof.MaxLength = 10
            Me.columnisPersonJoz_dof.MaxLength = 20
            Me.columnisAzad_dof.MaxLength = 1073741823
            Me.columnidDatePersonJoz_dof.MaxLength = 1073741823
            Me.columnLevel_dof.MaxLength = 255
            Me.columnMaktubPrice_dof.MaxLength = 20
            Me.columnJoz.MaxLength = 60
            Me.columnSayer.MaxLength = 20
            Me.columnMeliatNumber.MaxLength = 60
            Me.columnMeli.MaxLength = 20
            Me.columnJozTime.MaxLength = 60
            Me.columnHesabKarbari.MaxLength = 20
            Me.columnDescription_dof.MaxLength = 100
            Me.columnDeliveryType_dof.MaxLength = 10
            Me.columnTransferType_dof.MaxLength = 20
            Me.columnSherkat.MaxLength = 250
            Me.columnenable_login.MaxLength = 150
            Me.columnusername_login.MaxLength = 50
            Me.columnpassword_login.MaxLength = 50
            Me.columnrestAmount_dof.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDofatRow() As DofatRow
            Return CType(Me.NewRow,DofatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DofatRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DofatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DofatRowChanged(Me, New DofatRowChangeEvent(CType(e.Row,DofatRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DofatRowChanging(Me, New DofatRowChangeEvent(CType(e.Row,DofatRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DofatRowDeleted(Me, New DofatRowChangeEvent(CType(e.Row,DofatRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DofatRowDeleting(Me, New DofatRowChangeEvent(CType(e.Row,DofatRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveDofatRow(ByVal row As DofatRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZenmeRixDataSet = New ZenmeRixDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DofatDataTable"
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
