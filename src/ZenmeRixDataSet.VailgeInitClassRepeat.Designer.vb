Option Strict Off
Option Explicit On

Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VailgeDataTable
        Inherits Global.System.Data.TypedTableBase(Of VailgeRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCodeG = New Global.System.Data.DataColumn("CodeG", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodeG)
            Me.columnCodeDailal = New Global.System.Data.DataColumn("CodeDailal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodeDailal)
            Me.columnCodeAmall = New Global.System.Data.DataColumn("CodeAmall", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodeAmall)
            Me.columnNamemne = New Global.System.Data.DataColumn("Namemne", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNamemne)
            Me.columnMnegd = New Global.System.Data.DataColumn("Mnegd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMnegd)
            Me.columnMnegt = New Global.System.Data.DataColumn("Mnegt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMnegt)
            Me.columnMnsobHesab = New Global.System.Data.DataColumn("MnsobHesab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMnsobHesab)
            Me.columnShabaIr = New Global.System.Data.DataColumn("ShabaIr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShabaIr)
            Me.columnMalekHesab = New Global.System.Data.DataColumn("MalekHesab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalekHesab)
            Me.columnShobeHesab = New Global.System.Data.DataColumn("ShobeHesab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShobeHesab)
            Me.columnCodePostyHesab = New Global.System.Data.DataColumn("CodePostyHesab", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodePostyHesab)
            Me.columnNumberNsah = New Global.System.Data.DataColumn("NumberNsah", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberNsah)
            Me.columnNameBankN = New Global.System.Data.DataColumn("NameBankN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameBankN)
            Me.columnWday = New Global.System.Data.DataColumn("Wday", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWday)
            Me.columnDayState = New Global.System.Data.DataColumn("DayState", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayState)
            Me.columnDailyInfo = New Global.System.Data.DataColumn("DailyInfo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDailyInfo)
            Me.columnDailyInfoReport = New Global.System.Data.DataColumn("DailyInfoReport", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDailyInfoReport)
            Me.columnTimeStart = New Global.System.Data.DataColumn("TimeStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStart)
            Me.columnTimeEnd = New Global.System.Data.DataColumn("TimeEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeEnd)
            Me.columnDate1 = New Global.System.Data.DataColumn("Date1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate1)
            Me.columnMony = New Global.System.Data.DataColumn("Mony", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMony)
            Me.columnSabtM = New Global.System.Data.DataColumn("SabtM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSabtM)
            Me.columnMony500 = New Global.System.Data.DataColumn("Mony500", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMony500)
            Me.columnMony1000 = New Global.System.Data.DataColumn("Mony1000", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMony1000)
            Me.columnMony2000 = New Global.System.Data.DataColumn("Mony2000", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMony2000)
            Me.columnMony4000 = New Global.System.Data.DataColumn("Mony4000", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMony4000)
            Me.columnMonyC100 = New Global.System.Data.DataColumn("MonyC100", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonyC100)
            Me.columnMonyC200 = New Global.System.Data.DataColumn("MonyC200", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonyC200)
            Me.columnMonyC50 = New Global.System.Data.DataColumn("MonyC50", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonyC50)
            Me.columnTozihat = New Global.System.Data.DataColumn("Tozihat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTozihat)
            Me.columnPrint = New Global.System.Data.DataColumn("Print", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrint)
            Me.columnNsahMe = New Global.System.Data.DataColumn("NsahMe", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNsahMe)
            Me.columnCountM = New Global.System.Data.DataColumn("CountM", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountM)
            Me.columnPelak = New Global.System.Data.DataColumn("Pelak", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPelak)
            Me.columnSabtSK = New Global.System.Data.DataColumn("SabtSK", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSabtSK)
            Me.columnNsahES = New Global.System.Data.DataColumn("NsahES", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNsahES)
            Me.columnFish = New Global.System.Data.DataColumn("Fish", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFish)
            Me.columnImages = New Global.System.Data.DataColumn("Images", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImages)
            Me.columnNumberSerial = New Global.System.Data.DataColumn("NumberSerial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberSerial)
            Me.columnNumberPiger = New Global.System.Data.DataColumn("NumberPiger", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberPiger)
            Me.columnTozihatRep = New Global.System.Data.DataColumn("TozihatRep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTozihatRep)
            Me.columnIdSos = New Global.System.Data.DataColumn("IdSos", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdSos)
            Me.columnValyGed = New Global.System.Data.DataColumn("ValyGed", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValyGed)
            Me.columnNumberSh = New Global.System.Data.DataColumn("NumberSh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumberSh)
            Me.columnSum = New Global.System.Data.DataColumn("Sum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSum)
            Me.columnBanks = New Global.System.Data.DataColumn("Banks", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBanks)
            Me.columnNameEx1 = New Global.System.Data.DataColumn("NameEx1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameEx1)
            Me.columnNameEx2 = New Global.System.Data.DataColumn("NameEx2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameEx2)
            Me.columnNameUni = New Global.System.Data.DataColumn("NameUni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameUni)
            Me.columnType1 = New Global.System.Data.DataColumn("Type1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType1)
            Me.columnBarcode = New Global.System.Data.DataColumn("Barcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarcode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnNamemne.MaxLength = 20
            Me.columnMnegd.MaxLength = 60
            Me.columnMnegt.MaxLength = 60
            Me.columnMnsobHesab.MaxLength = 15
            Me.columnMalekHesab.MaxLength = 10
            Me.columnShobeHesab.MaxLength = 20
            Me.columnCodePostyHesab.MaxLength = 20
            Me.columnNumberNsah.MaxLength = 10
            Me.columnNameBankN.MaxLength = 10
            Me.columnSabtM.DefaultValue = false
            Me.columnTozihat.MaxLength = 15
            Me.columnPrint.DefaultValue = false
            Me.columnNsahMe.DefaultValue = false
            Me.columnCountM.DefaultValue = false
            Me.columnPelak.DefaultValue = false
            Me.columnSabtSK.DefaultValue = false
            Me.columnNsahES.DefaultValue = false
            Me.columnFish.DefaultValue = false
            Me.columnImages.MaxLength = 1073741823
            Me.columnNumberSerial.MaxLength = 200
            Me.columnNumberPiger.MaxLength = 100
            Me.columnTozihatRep.MaxLength = 100
            Me.columnNumberSh.MaxLength = 50
            Me.columnNameEx1.MaxLength = 20
            Me.columnNameEx2.MaxLength = 20
            Me.columnNameUni.MaxLength = 60
            Me.columnType1.MaxLength = 20
            Me.columnBarcode.MaxLength = 60
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewVailgeRow() As VailgeRow
            Return CType(Me.NewRow,VailgeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VailgeRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VailgeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VailgeRowChanged(Me, New VailgeRowChangeEvent(CType(e.Row,VailgeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VailgeRowChanging(Me, New VailgeRowChangeEvent(CType(e.Row,VailgeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VailgeRowDeleted(Me, New VailgeRowChangeEvent(CType(e.Row,VailgeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VailgeRowDeleting(Me, New VailgeRowChangeEvent(CType(e.Row,VailgeRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveVailgeRow(ByVal row As VailgeRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
