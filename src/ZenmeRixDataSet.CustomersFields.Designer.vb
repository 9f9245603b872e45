Option Strict Off
Option Explicit On

Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustomersDataTable
        Inherits Global.System.Data.TypedTableBase(Of CustomersRow)
        
        Private columnAmelID As Global.System.Data.DataColumn

        Private columnBranchID As Global.System.Data.DataColumn

        Private columnUserID As Global.System.Data.DataColumn

        Private columnAmelNo As Global.System.Data.DataColumn

        Private columnAmelNamA As Global.System.Data.DataColumn

        Private columnAmelNamE As Global.System.Data.DataColumn

        Private columnNation As Global.System.Data.DataColumn

        Private columnNationalID As Global.System.Data.DataColumn

        Private columnIDCopy As Global.System.Data.DataColumn

        Private columnIqamaNo As Global.System.Data.DataColumn

        Private columnAmelTyp As Global.System.Data.DataColumn

        Private columnIDTyp As Global.System.Data.DataColumn

        Private columnDat As Global.System.Data.DataColumn

        Private columnDatTX As Global.System.Data.DataColumn

        Private columnMasdrha As Global.System.Data.DataColumn

        Private columnJob As Global.System.Data.DataColumn

        Private columnWorkTel As Global.System.Data.DataColumn

        Private columnHomTel As Global.System.Data.DataColumn

        Private columnMobil As Global.System.Data.DataColumn

        Private columnFaxNo As Global.System.Data.DataColumn

        Private columnAdresA As Global.System.Data.DataColumn

        Private columnAdresE As Global.System.Data.DataColumn

        Private columnBox As Global.System.Data.DataColumn

        Private columnPbox As Global.System.Data.DataColumn

        Private columnCountryID As Global.System.Data.DataColumn

        Private columnCityID As Global.System.Data.DataColumn

        Private columnEmil As Global.System.Data.DataColumn

        Private columnURL As Global.System.Data.DataColumn

        Private columnNots As Global.System.Data.DataColumn

        Private columnKafilNamA As Global.System.Data.DataColumn

        Private columnKafilNamE As Global.System.Data.DataColumn

        Private columnKafilNationalID As Global.System.Data.DataColumn

        Private columnKafilNo As Global.System.Data.DataColumn

        Private columnKafilDat As Global.System.Data.DataColumn

        Private columnKafilDatTx As Global.System.Data.DataColumn

        Private columnKafilMasdr As Global.System.Data.DataColumn

        Private columnKafilAdresA As Global.System.Data.DataColumn

        Private columnKafilAdresE As Global.System.Data.DataColumn

        Private columnKafilCountryID As Global.System.Data.DataColumn

        Private columnKafilCityID As Global.System.Data.DataColumn

        Private columnKafilBox As Global.System.Data.DataColumn

        Private columnKafilPbox As Global.System.Data.DataColumn

        Private columnKafilTel As Global.System.Data.DataColumn

        Private columnKafilTel2 As Global.System.Data.DataColumn

        Private columnKafilMobil As Global.System.Data.DataColumn

        Private columnKafilFax As Global.System.Data.DataColumn

        Private columnBankNam As Global.System.Data.DataColumn

        Private columnBankAccNo As Global.System.Data.DataColumn

        Private columnPayWay As Global.System.Data.DataColumn

        Private columnComision As Global.System.Data.DataColumn

        Private columnDat_Now As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property KafilFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKafilFax
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BankNamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankNam
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property BankAccNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankAccNo
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PayWayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayWay
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ComisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComision
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Dat_NowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDat_Now
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As CustomersRow
            Get
                Return CType(Me.Rows(index),CustomersRow)
            End Get
        End Property

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event CustomersRowChanging As CustomersRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event CustomersRowChanged As CustomersRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event CustomersRowDeleting As CustomersRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event CustomersRowDeleted As CustomersRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddCustomersRow(ByVal row As CustomersRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddCustomersRow( _
                    ByVal parentBranchRowByBranchCustomers As BranchRow,  _
                    ByVal UserID As Integer,  _
                    ByVal AmelNo As String,  _
                    ByVal AmelNamA As String,  _
                    ByVal AmelNamE As String,  _
                    ByVal Nation As String,  _
                    ByVal NationalID As Integer,  _
                    ByVal IDCopy As Integer,  _
                    ByVal IqamaNo As String,  _
                    ByVal AmelTyp As String,  _
                    ByVal IDTyp As String,  _
                    ByVal Dat As Date,  _
                    ByVal DatTX As String,  _
                    ByVal Masdrha As String,  _
                    ByVal Job As String,  _
                    ByVal WorkTel As String,  _
                    ByVal HomTel As String,  _
                    ByVal Mobil As String,  _
                    ByVal FaxNo As String,  _
                    ByVal AdresA As String,  _
                    ByVal AdresE As String,  _
                    ByVal Box As String,  _
                    ByVal Pbox As String,  _
                    ByVal CountryID As Integer,  _
                    ByVal CityID As Integer,  _
                    ByVal Emil As String,  _
                    ByVal URL As String,  _
                    ByVal Nots As String,  _
                    ByVal KafilNamA As String,  _
                    ByVal KafilNamE As String,  _
                    ByVal KafilNationalID As Integer,  _
                    ByVal KafilNo As String,  _
                    ByVal KafilDat As Date,  _
                    ByVal KafilDatTx As String,  _
                    ByVal KafilMasdr As String,  _
                    ByVal KafilAdresA As String,  _
                    ByVal KafilAdresE As String,  _
                    ByVal KafilCountryID As Integer,  _
                    ByVal KafilCityID As Integer,  _
                    ByVal KafilBox As String,  _
                    ByVal KafilPbox As String,  _
                    ByVal KafilTel As String,  _
                    ByVal KafilTel2 As String,  _
                    ByVal KafilMobil As String,  _
                    ByVal KafilFax As String,  _
                    ByVal BankNam As String,  _
                    ByVal BankAccNo As String,  _
                    ByVal PayWay As String,  _
                    ByVal Comision As Decimal,  _
                    ByVal Dat_Now As Date) As CustomersRow
            Dim rowCustomersRow As CustomersRow = CType(Me.NewRow,CustomersRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, UserID, AmelNo, AmelNamA, AmelNamE, Nation, NationalID, IDCopy, IqamaNo, AmelTyp, IDTyp, Dat, DatTX, Masdrha, Job, WorkTel, HomTel, Mobil, FaxNo, AdresA, AdresE, Box, Pbox, CountryID, CityID, Emil, URL, Nots, KafilNamA, KafilNamE, KafilNationalID, KafilNo, KafilDat, KafilDatTx, KafilMasdr, KafilAdresA, KafilAdresE, KafilCountryID, KafilCityID, KafilBox, KafilPbox, KafilTel, KafilTel2, KafilMobil, KafilFax, BankNam, BankAccNo, PayWay, Comision, Dat_Now}
            If (Not (parentBranchRowByBranchCustomers) Is Nothing) Then
                columnValuesArray(1) = parentBranchRowByBranchCustomers(0)
            End If
            rowCustomersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCustomersRow)
            Return rowCustomersRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByAmelID(ByVal AmelID As Integer) As CustomersRow
            Return CType(Me.Rows.Find(New Object() {AmelID}),CustomersRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CustomersDataTable = CType(MyBase.Clone,CustomersDataTable)
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CustomersDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAmelID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25800))
            Me.columnBranchID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4774))
            Me.columnUserID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4794))
            Me.columnAmelNo = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8666))
            Me.columnAmelNamA = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8682))
            Me.columnAmelNamE = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25816))
            Me.columnNation = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(24318))
            Me.columnNationalID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25836))
            Me.columnIDCopy = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25860))
            Me.columnIqamaNo = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25876))
            Me.columnAmelTyp = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25894))
            Me.columnIDTyp = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25912))
            Me.columnDat = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8024))
            Me.columnDatTX = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25926))
            Me.columnMasdrha = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25940))
            Me.columnJob = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25958))
            Me.columnWorkTel = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25968))
            Me.columnHomTel = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25986))
            Me.columnMobil = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26002))
            Me.columnFaxNo = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26016))
            Me.columnAdresA = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8236))
            Me.columnAdresE = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8252))
            Me.columnBox = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26030))
            Me.columnPbox = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26040))
            Me.columnCountryID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8268))
            Me.columnCityID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8290))
            Me.columnEmil = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26052))
            Me.columnURL = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26064))
            Me.columnNots = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8224))
            Me.columnKafilNamA = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26074))
            Me.columnKafilNamE = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26096))
            Me.columnKafilNationalID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26118))
            Me.columnKafilNo = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26152))
            Me.columnKafilDat = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26170))
            Me.columnKafilDatTx = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26190))
            Me.columnKafilMasdr = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26214))
            Me.columnKafilAdresA = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26238))
            Me.columnKafilAdresE = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26264))
            Me.columnKafilCountryID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26290))
            Me.columnKafilCityID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26322))
            Me.columnKafilBox = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26348))
            Me.columnKafilPbox = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26368))
            Me.columnKafilTel = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26390))
            Me.columnKafilTel2 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26410))
            Me.columnKafilMobil = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26432))
            Me.columnKafilFax = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26456))
            Me.columnBankNam = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26476))
            Me.columnBankAccNo = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26494))
            Me.columnPayWay = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26516))
            Me.columnComision = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26532))
            Me.columnDat_Now = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4858))
            Me.columnCustomers_Nationality_ID = MyBase.Columns("Customers_Nationality_ID")
            Me.columnCustomers_Name_A = MyBase.Columns("Customers_Name_A")
            Me.columnCustomers_ID_Copy = MyBase.Columns("Customers_ID_Copy")
            Me.columnCustomers_IDType = MyBase.Columns("Customers_IDType")
            Me.columnCustomers_Type = MyBase.Columns("Customers_Type")
            Me.columnCustomers_City_ID = MyBase.Columns("Customers_City_ID")
            Me.columnMobile = MyBase.Columns("Mobile")
            Me.columnAdres = MyBase.Columns("Adres")
            Me.columnTel4 = MyBase.Columns("Tel4")
            Me.columnTel3 = MyBase.Columns("Tel3")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnFax_No = MyBase.Columns("Fax_No")
            Me.columnKafel_Masdr = MyBase.Columns("Kafel_Masdr")
            Me.columnKafil_Mobile = MyBase.Columns("Kafil_Mobile")
            Me.columnKafil_Adres_Amel = MyBase.Columns("Kafil_Adres_Amel")
            Me.columnKafel_Name_A = MyBase.Columns("Kafel_Name_A")
            Me.columnKafel_No = MyBase.Columns("Kafel_No")
            Me.columnKafil_Nationalty_ID = MyBase.Columns("Kafil_Nationalty_ID")
            Me.columnKafel_Dat = MyBase.Columns("Kafel_Dat")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnBank_Name = MyBase.Columns("Bank_Name")
            Me.columnbank_acc_no = MyBase.Columns("bank_acc_no")
            Me.columnIqama_No = MyBase.Columns("Iqama_No")
            Me.columnKafel_Pox_NO = MyBase.Columns("Kafel_Pox_NO")
            Me.columnCustomers_IDS = MyBase.Columns("Customers_IDS")
            Me.columnBox_No = MyBase.Columns("Box_No")
            Me.columnNaam = MyBase.Columns("Naam")
            Me.columnMail = MyBase.Columns("Mail")
            Me.columnClintTyp = MyBase.Columns("ClintTyp")
        End Sub

    End Class

End Class
