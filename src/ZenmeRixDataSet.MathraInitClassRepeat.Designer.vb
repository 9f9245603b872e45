Imports AtiHqc5ImvPlXPnd3X

Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MathraDataTable
        Inherits Global.System.Data.TypedTableBase(Of MathraRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Private Sub InitClass()
            Me.txB12PeUA63 = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4758), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.txB12PeUA63)
            Me.PLQ12I9gdfy = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4742), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.PLQ12I9gdfy)
            Me.QH4121eu9nF = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4774), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.QH4121eu9nF)
            Me.Pyh12xac2qY = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4794), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Pyh12xac2qY)
            Me.B5G12ZMABQS = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7954), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.B5G12ZMABQS)
            Me.MaA12byasJs = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7970), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.MaA12byasJs)
            Me.Y3k12spslvh = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7990), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Y3k12spslvh)
            Me.OL612N0xvDl = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8010), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.OL612N0xvDl)
            Me.eK712AYaKsD = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8024), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.eK712AYaKsD)
            Me.QR512Ff6MSE = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8034), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.QR512Ff6MSE)
            Me.H0312vmX4jK = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8048), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.H0312vmX4jK)
            Me.zXK12kebt2O = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8068), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.zXK12kebt2O)
            Me.Nw512ylVhLD = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8306), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Nw512ylVhLD)
            Me.PUW12f7GbtF = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8082), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.PUW12f7GbtF)
            Me.ylw12rv7A9M = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8100), GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.ylw12rv7A9M)
            Me.H3G12hG8uIR = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8118), GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.H3G12hG8uIR)
            Me.KPI12lE9o6v = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8138), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.KPI12lE9o6v)
            Me.WMm1248KJKT = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8158), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.WMm1248KJKT)
            Me.tJV12aP42tK = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8176), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.tJV12aP42tK)
            Me.hFi12XAcaCu = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8194), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.hFi12XAcaCu)
            Me.K8f12id3WMk = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8210), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.K8f12id3WMk)
            Me.c5P12gwQ6TS = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8224), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.c5P12gwQ6TS)
            Me.Ruo12DrLP4q = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8236), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Ruo12DrLP4q)
            Me.rAR129dhEI7 = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8252), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.rAR129dhEI7)
            Me.FMR12Mqpsk1 = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8268), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.FMR12Mqpsk1)
            Me.w1y12c8cx3f = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8290), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.w1y12c8cx3f)
            Me.Qj812daVs6Z = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8324), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Qj812daVs6Z)
            Me.BSJ12VUqQtg = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8472), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.BSJ12VUqQtg)
            Me.JsH12uX9QYo = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51688), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.JsH12uX9QYo)
            Me.JLC12S8RDEI = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(62808), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.JLC12S8RDEI)
            Me.vU512okvY5X = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(9118), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.vU512okvY5X)
            Me.lq312pc0rgo = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(62834), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.lq312pc0rgo)
            Me.rsY12U6Onjr = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(9154), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.rsY12U6Onjr)
            Me.qEd123RydVb = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(62852), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.qEd123RydVb)
            Me.GYJ12WNCTrN = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(62868), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.GYJ12WNCTrN)
            Me.DF512Be0tv1 = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8580), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.DF512Be0tv1)
            Me.rnK122mAQik = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4858), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.rnK122mAQik)
            Me.qZO12TMTwDR = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8600), GetType(Global.System.TimeSpan), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.qZO12TMTwDR)
            Me.gOv12JliURx = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8616), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.gOv12JliURx)
            Me.kpe1272KQpx = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8630), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.kpe1272KQpx)
            Me.Mkw128w8XAe = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8646), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.Mkw128w8XAe)
            Me.S4f12t7McIe = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8666), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.S4f12t7McIe)
            Me.S7j12mRQ0KH = New Global.System.Data.DataColumn(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8682), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.S7j12mRQ0KH)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(404516), New Global.System.Data.DataColumn() {Me.txB12PeUA63}, True))
            Me.txB12PeUA63.AutoIncrement = True
            Me.txB12PeUA63.AutoIncrementSeed = -1
            Me.txB12PeUA63.AutoIncrementStep = -1
            Me.txB12PeUA63.AllowDBNull = False
            Me.txB12PeUA63.Unique = True
            Me.B5G12ZMABQS.MaxLength = 20
            Me.MaA12byasJs.MaxLength = 60
            Me.Y3k12spslvh.MaxLength = 60
            Me.OL612N0xvDl.MaxLength = 15
            Me.QR512Ff6MSE.MaxLength = 10
            Me.H0312vmX4jK.MaxLength = 20
            Me.zXK12kebt2O.MaxLength = 20
            Me.Nw512ylVhLD.MaxLength = 10
            Me.PUW12f7GbtF.DefaultValue = CType(False, Boolean)
            Me.c5P12gwQ6TS.MaxLength = 200
            Me.Ruo12DrLP4q.MaxLength = 100
            Me.rAR129dhEI7.MaxLength = 100
            Me.Qj812daVs6Z.MaxLength = 1073741823
            Me.JLC12S8RDEI.MaxLength = 255
            Me.vU512okvY5X.DefaultValue = CType(False, Boolean)
            Me.lq312pc0rgo.DefaultValue = CType(False, Boolean)
            Me.rsY12U6Onjr.DefaultValue = CType(False, Boolean)
            Me.qEd123RydVb.DefaultValue = CType(False, Boolean)
            Me.GYJ12WNCTrN.DefaultValue = CType(False, Boolean)
            Me.DF512Be0tv1.MaxLength = 50
            Me.gOv12JliURx.MaxLength = 20
            Me.kpe1272KQpx.MaxLength = 20
            Me.Mkw128w8XAe.MaxLength = 60
            Me.S4f12t7McIe.MaxLength = 20
            Me.S7j12mRQ0KH.MaxLength = 60
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Function NewMathraRow() As MathraRow
            Return DirectCast(Me.NewRow, MathraRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Function NewRowFromBuilder(builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MathraRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MathraRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Sub OnRowChanged(e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MathraRowChangedEvent) Is Nothing) Then
                RaiseEvent MathraRowChanged(Me, New MathraRowChangeEvent(CType(e.Row, MathraRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Sub OnRowChanging(e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MathraRowChangingEvent) Is Nothing) Then
                RaiseEvent MathraRowChanging(Me, New MathraRowChangeEvent(CType(e.Row, MathraRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Sub OnRowDeleted(e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MathraRowDeletedEvent) Is Nothing) Then
                RaiseEvent MathraRowDeleted(Me, New MathraRowChangeEvent(CType(e.Row, MathraRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Sub OnRowDeleting(e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MathraRowDeletingEvent) Is Nothing) Then
                RaiseEvent MathraRowDeleting(Me, New MathraRowChangeEvent(CType(e.Row, MathraRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Sub RemoveMathraRow(row As MathraRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Shared Function GetTypedTableSchema(xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZenmeRixDataSet = New ZenmeRixDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(404542)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(404610)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(404696)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(404718)
            attribute2.FixedValue = iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(405260)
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

End Class
