Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MalakDataTable
        Inherits Global.System.Data.TypedTableBase(Of MalakRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MalakRowDeleting As MalakRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MalakRowDeleted As MalakRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddMalakRow(ByVal row As MalakRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddMalakRow(ByVal parentBranchRowByBranchMalak As BranchRow, ByVal UserID As Integer, ByVal MalkNo As String, ByVal MalkNamA As String, ByVal MalkNamE As String, ByVal Nation As String, ByVal NationalID As Integer, ByVal IqamaNo As String, ByVal Dat As Date, ByVal DatTx As String, ByVal Masdrha As String, ByVal Job As String, ByVal WorkTel As String, ByVal HomTel As String, ByVal Mobil As String, ByVal FaxNo As String, ByVal AdresA As String, ByVal AdresE As String, ByVal CountryID As Integer, ByVal CityID As Integer, ByVal Emil As String, ByVal URL As String, ByVal Box As String, ByVal PBox As String, ByVal BankNam As String, ByVal BankAccNo As String, ByVal PayWay As String, ByVal Comision As Decimal, ByVal Comision_total As Boolean, ByVal Nots As String, ByVal Dat_Now As Date, ByVal IDTyp As String) As MalakRow
            Dim rowMalakRow As MalakRow = CType(Me.NewRow,MalakRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, UserID, MalkNo, MalkNamA, MalkNamE, Nation, NationalID, IqamaNo, Dat, DatTx, Masdrha, Job, WorkTel, HomTel, Mobil, FaxNo, AdresA, AdresE, CountryID, CityID, Emil, URL, Box, PBox, BankNam, BankAccNo, PayWay, Comision, Comision_total, Nots, Dat_Now, IDTyp}
            If (Not (parentBranchRowByBranchMalak) Is Nothing) Then
                columnValuesArray(1) = parentBranchRowByBranchMalak(0)
            End If
            rowMalakRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMalakRow)
            Return rowMalakRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByMalkID(ByVal MalkID As Integer) As MalakRow
            Return CType(Me.Rows.Find(New Object() {MalkID}),MalakRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MalakDataTable = CType(MyBase.Clone,MalakDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MalakDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnMalkID = MyBase.Columns("MalkID")
            Me.columnBranchId = MyBase.Columns("BranchId")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnMalkNo = MyBase.Columns("MalkNo")
            Me.columnMalkNamA = MyBase.Columns("MalkNamA")
            Me.columnMalkNamE = MyBase.Columns("MalkNamE")
            Me.columnNation = MyBase.Columns("Nation")
            Me.columnNationalID = MyBase.Columns("NationalID")
            Me.columnIqamaNo = MyBase.Columns("IqamaNo")
            Me.columnDat = MyBase.Columns("Dat")
            Me.columnDatTx = MyBase.Columns("DatTx")
            Me.columnMasdrha = MyBase.Columns("Masdrha")
            Me.columnJob = MyBase.Columns("Job")
            Me.columnWorkTel = MyBase.Columns("WorkTel")
            Me.columnHomTel = MyBase.Columns("HomTel")
            Me.columnMobil = MyBase.Columns("Mobil")
            Me.columnFaxNo = MyBase.Columns("FaxNo")
            Me.columnAdresA = MyBase.Columns("AdresA")
            Me.columnAdresE = MyBase.Columns("AdresE")
            Me.columnCountryID = MyBase.Columns("CountryID")
            Me.columnCityID = MyBase.Columns("CityID")
            Me.columnEmil = MyBase.Columns("Emil")
            Me.columnURL = MyBase.Columns("URL")
            Me.columnBox = MyBase.Columns("Box")
            Me.columnPBox = MyBase.Columns("PBox")
            Me.columnBankNam = MyBase.Columns("BankNam")
            Me.columnBankAccNo = MyBase.Columns("BankAccNo")
            Me.columnPayWay = MyBase.Columns("PayWay")
            Me.columnComision = MyBase.Columns("Comision")
            Me.columnComision_total = MyBase.Columns("Comision_total")
            Me.columnNots = MyBase.Columns("Nots")
            Me.columnDat_Now = MyBase.Columns("Dat_Now")
            Me.columnIDTyp = MyBase.Columns("IDTyp")
            Me.columnPaywayactive = MyBase.Columns("Paywayactive")
            Me.columnBankName = MyBase.Columns("BankName")
            Me.columnNationID = MyBase.Columns("NationID")
            Me.columnBirthCity = MyBase.Columns("BirthCity")
            Me.columnBirthCountry = MyBase.Columns("BirthCountry")
            Me.columnRegistration_NO = MyBase.Columns("Registration_NO")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnBirthDate = MyBase.Columns("BirthDate")
            Me.columnAdress = MyBase.Columns("Adress")
            Me.columnName = MyBase.Columns("Name")
            Me.columnCode = MyBase.Columns("Code")
        End Sub
        
        Private columnPaywayactive As Global.System.Data.DataColumn
        Private columnBankName As Global.System.Data.DataColumn
        Private columnNationID As Global.System.Data.DataColumn
        Private columnBirthCity As Global.System.Data.DataColumn
        Private columnBirthCountry As Global.System.Data.DataColumn
        Private columnRegistration_NO As Global.System.Data.DataColumn
        Private columnTitle As Global.System.Data.DataColumn
        Private columnBirthDate As Global.System.Data.DataColumn
        Private columnAdress As Global.System.Data.DataColumn
        Private columnName As Global.System.Data.DataColumn
        Private columnCode As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnMalkID = New Global.System.Data.DataColumn("MalkID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalkID)
            Me.columnBranchId = New Global.System.Data.DataColumn("BranchId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranchId)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnMalkNo = New Global.System.Data.DataColumn("MalkNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalkNo)
            Me.columnMalkNamA = New Global.System.Data.DataColumn("MalkNamA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalkNamA)
            Me.columnMalkNamE = New Global.System.Data.DataColumn("MalkNamE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalkNamE)
            Me.columnNation = New Global.System.Data.DataColumn("Nation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNation)
            Me.columnNationalID = New Global.System.Data.DataColumn("NationalID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationalID)
            Me.columnIqamaNo = New Global.System.Data.DataColumn("IqamaNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIqamaNo)
            Me.columnDat = New Global.System.Data.DataColumn("Dat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDat)
            Me.columnDatTx = New Global.System.Data.DataColumn("DatTx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatTx)
            Me.columnMasdrha = New Global.System.Data.DataColumn("Masdrha", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasdrha)
            Me.columnJob = New Global.System.Data.DataColumn("Job", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJob)
            Me.columnWorkTel = New Global.System.Data.DataColumn("WorkTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkTel)
            Me.columnHomTel = New Global.System.Data.DataColumn("HomTel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomTel)
            Me.columnMobil = New Global.System.Data.DataColumn("Mobil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobil)
            Me.columnFaxNo = New Global.System.Data.DataColumn("FaxNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaxNo)
            Me.columnAdresA = New Global.System.Data.DataColumn("AdresA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresA)
            Me.columnAdresE = New Global.System.Data.DataColumn("AdresE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresE)
            Me.columnCountryID = New Global.System.Data.DataColumn("CountryID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryID)
            Me.columnCityID = New Global.System.Data.DataColumn("CityID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCityID)
            Me.columnEmil = New Global.System.Data.DataColumn("Emil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmil)
            Me.columnURL = New Global.System.Data.DataColumn("URL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURL)
            Me.columnBox = New Global.System.Data.DataColumn("Box", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBox)
            Me.columnPBox = New Global.System.Data.DataColumn("PBox", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPBox)
            Me.columnBankNam = New Global.System.Data.DataColumn("BankNam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankNam)
            Me.columnBankAccNo = New Global.System.Data.DataColumn("BankAccNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankAccNo)
            Me.columnPayWay = New Global.System.Data.DataColumn("PayWay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayWay)
            Me.columnComision = New Global.System.Data.DataColumn("Comision", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComision)
            Me.columnComision_total = New Global.System.Data.DataColumn("Comision_total", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComision_total)
            Me.columnNots = New Global.System.Data.DataColumn("Nots", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNots)
            Me.columnDat_Now = New Global.System.Data.DataColumn("Dat_Now", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDat_Now)
            Me.columnIDTyp = New Global.System.Data.DataColumn("IDTyp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDTyp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMalkID}, true))
            Me.columnMalkID.AutoIncrement = true
            Me.columnMalkID.AutoIncrementSeed = -1
            Me.columnMalkID.AutoIncrementStep = -1
            Me.columnMalkID.AllowDBNull = false
            Me.columnMalkID.Unique = true
            Me.columnMalkNo.MaxLength = 20
            Me.columnMalkNamA.MaxLength = 60
            Me.columnMalkNamE.MaxLength = 60
            Me.columnNation.MaxLength = 25
            Me.columnIqamaNo.MaxLength = 15
            Me.columnDatTx.MaxLength = 10
            Me.columnMasdrha.MaxLength = 50
            Me.columnJob.MaxLength = 30
            Me.columnWorkTel.MaxLength = 255
            Me.columnHomTel.MaxLength = 255
            Me.columnMobil.MaxLength = 255
            Me.columnFaxNo.MaxLength = 255
            Me.columnAdresA.MaxLength = 100
            Me.columnAdresE.MaxLength = 100
            Me.columnEmil.MaxLength = 100
            Me.columnURL.MaxLength = 100
            Me.columnBox.MaxLength = 8
            Me.columnPBox.MaxLength = 8
            Me.columnBankNam.MaxLength = 100
            Me.columnBankAccNo.MaxLength = 100
            Me.columnPayWay.MaxLength = 100
            Me.columnComision_total.AllowDBNull = false
            Me.columnComision_total.DefaultValue = false
            Me.columnNots.MaxLength = 255
            Me.columnIDTyp.MaxLength = 50
            Me.columnPaywayactive = New Global.System.Data.DataColumn("Paywayactive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaywayactive)
            Me.columnBankName = New Global.System.Data.DataColumn("BankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankName)
            Me.columnNationID = New Global.System.Data.DataColumn("NationID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNationID)
            Me.columnBirthCity = New Global.System.Data.DataColumn("BirthCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthCity)
            Me.columnBirthCountry = New Global.System.Data.DataColumn("BirthCountry", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthCountry)
            Me.columnRegistration_NO = New Global.System.Data.DataColumn("Registration_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegistration_NO)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnBirthDate = New Global.System.Data.DataColumn("BirthDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthDate)
            Me.columnAdress = New Global.System.Data.DataColumn("Adress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdress)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
        End Sub
        
    End Class
    
End Class
