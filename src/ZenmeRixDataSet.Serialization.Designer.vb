Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
     Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables(StringResources.Decoder.GetString(2502))) Is Nothing) Then
                MyBase.Tables.Add(New AlbumDataTable(ds.Tables(StringResources.Decoder.GetString(2502))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(2516))) Is Nothing) Then
                MyBase.Tables.Add(New AmaerDataTable(ds.Tables(StringResources.Decoder.GetString(2516))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(272))) Is Nothing) Then
                MyBase.Tables.Add(New AradyDataTable(ds.Tables(StringResources.Decoder.GetString(272))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(2530))) Is Nothing) Then
                MyBase.Tables.Add(New BranchDataTable(ds.Tables(StringResources.Decoder.GetString(2530))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(2546))) Is Nothing) Then
                MyBase.Tables.Add(New CardAccDataTable(ds.Tables(StringResources.Decoder.GetString(2546))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(2564))) Is Nothing) Then
                MyBase.Tables.Add(New CitiesDataTable(ds.Tables(StringResources.Decoder.GetString(2564))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(2580))) Is Nothing) Then
                MyBase.Tables.Add(New CountriesDataTable(ds.Tables(StringResources.Decoder.GetString(2580))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(2602))) Is Nothing) Then
                MyBase.Tables.Add(New CustomersDataTable(ds.Tables(StringResources.Decoder.GetString(2602))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(2624))) Is Nothing) Then
                MyBase.Tables.Add(New DofatDataTable(ds.Tables(StringResources.Decoder.GetString(2624))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(2638))) Is Nothing) Then
                MyBase.Tables.Add(New DofatTbleDataTable(ds.Tables(StringResources.Decoder.GetString(2638))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(2660))) Is Nothing) Then
                MyBase.Tables.Add(New EsharDataTable(ds.Tables(StringResources.Decoder.GetString(2660))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(2674))) Is Nothing) Then
                MyBase.Tables.Add(New EstrhaDataTable(ds.Tables(StringResources.Decoder.GetString(2674))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(2690))) Is Nothing) Then
                MyBase.Tables.Add(New MahalDataTable(ds.Tables(StringResources.Decoder.GetString(2690))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(2704))) Is Nothing) Then
                MyBase.Tables.Add(New MalakDataTable(ds.Tables(StringResources.Decoder.GetString(2704))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(2718))) Is Nothing) Then
                MyBase.Tables.Add(New MardDataTable(ds.Tables(StringResources.Decoder.GetString(2718))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(2730))) Is Nothing) Then
                MyBase.Tables.Add(New MathraDataTable(ds.Tables(StringResources.Decoder.GetString(2730))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(2746))) Is Nothing) Then
                MyBase.Tables.Add(New MkhatatDataTable(ds.Tables(StringResources.Decoder.GetString(2746))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(2764))) Is Nothing) Then
                MyBase.Tables.Add(New MostagreenDataTable(ds.Tables(StringResources.Decoder.GetString(2764))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(2788))) Is Nothing) Then
                MyBase.Tables.Add(New MostodatDataTable(ds.Tables(StringResources.Decoder.GetString(2788))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(2808))) Is Nothing) Then
                MyBase.Tables.Add(New MotakhratDataTable(ds.Tables(StringResources.Decoder.GetString(2808))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(2830))) Is Nothing) Then
                MyBase.Tables.Add(New MrakezDataTable(ds.Tables(StringResources.Decoder.GetString(2830))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(2846))) Is Nothing) Then
                MyBase.Tables.Add(New NashatDataTable(ds.Tables(StringResources.Decoder.GetString(2846))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(2862))) Is Nothing) Then
                MyBase.Tables.Add(New ReqAqarDataTable(ds.Tables(StringResources.Decoder.GetString(2862))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(2880))) Is Nothing) Then
                MyBase.Tables.Add(New RoomDataTable(ds.Tables(StringResources.Decoder.GetString(2880))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(2892))) Is Nothing) Then
                MyBase.Tables.Add(New Servc_FilDataTable(ds.Tables(StringResources.Decoder.GetString(2892))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(2914))) Is Nothing) Then
                MyBase.Tables.Add(New ShaqaqeDataTable(ds.Tables(StringResources.Decoder.GetString(2914))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(2932))) Is Nothing) Then
                MyBase.Tables.Add(New ShrotDataTable(ds.Tables(StringResources.Decoder.GetString(2932))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(2946))) Is Nothing) Then
                MyBase.Tables.Add(New Snd_KabdDataTable(ds.Tables(StringResources.Decoder.GetString(2946))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(2966))) Is Nothing) Then
                MyBase.Tables.Add(New Snd_SarfDataTable(ds.Tables(StringResources.Decoder.GetString(2966))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(2986))) Is Nothing) Then
                MyBase.Tables.Add(New SyanaDataTable(ds.Tables(StringResources.Decoder.GetString(2986))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(3000))) Is Nothing) Then
                MyBase.Tables.Add(New User_PwDataTable(ds.Tables(StringResources.Decoder.GetString(3000))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(3018))) Is Nothing) Then
                MyBase.Tables.Add(New VailgeDataTable(ds.Tables(StringResources.Decoder.GetString(3018))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(3034))) Is Nothing) Then
                MyBase.Tables.Add(New WarshDataTable(ds.Tables(StringResources.Decoder.GetString(3034))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(384))) Is Nothing) Then
                MyBase.Tables.Add(New BrosDataTable(ds.Tables(StringResources.Decoder.GetString(384))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(3048))) Is Nothing) Then
                MyBase.Tables.Add(New CompanyDataTable(ds.Tables(StringResources.Decoder.GetString(3048))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(3066))) Is Nothing) Then
                MyBase.Tables.Add(New CanclCustmerDataTable(ds.Tables(StringResources.Decoder.GetString(3066))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(3094))) Is Nothing) Then
                MyBase.Tables.Add(New BrosNumDataTable(ds.Tables(StringResources.Decoder.GetString(3094))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(3112))) Is Nothing) Then
                MyBase.Tables.Add(New HrktSndoqDataTable(ds.Tables(StringResources.Decoder.GetString(3112))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(3134))) Is Nothing) Then
                MyBase.Tables.Add(New DofatTahselDataTable(ds.Tables(StringResources.Decoder.GetString(3134))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(3160))) Is Nothing) Then
                MyBase.Tables.Add(New BankDataTable(ds.Tables(StringResources.Decoder.GetString(3160))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(3172))) Is Nothing) Then
                MyBase.Tables.Add(New MydanyDataTable(ds.Tables(StringResources.Decoder.GetString(3172))))
            End If
            If (Not (ds.Tables(StringResources.Decoder.GetString(3188))) Is Nothing) Then
                MyBase.Tables.Add(New MydanyDDataTable(ds.Tables(StringResources.Decoder.GetString(3188))))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
     Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
     Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining)> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

End Class
