Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MahalDataTable
        Inherits Global.System.Data.TypedTableBase(Of MahalRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MahalRowDeleted As MahalRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddMahalRow(ByVal row As MahalRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddMahalRow( _
                    ByVal AmaerID As Integer,  _
                    ByVal parentBranchRowByCustomers_FK006 As BranchRow,  _
                    ByVal UserID As Integer,  _
                    ByVal AqarNo As String,  _
                    ByVal NshatMahal As String,  _
                    ByVal SakNo As String,  _
                    ByVal Dat As Date,  _
                    ByVal DatTx As String,  _
                    ByVal AqarStat As String,  _
                    ByVal Waghh As String,  _
                    ByVal Moagrah As Boolean,  _
                    ByVal SomPric As Decimal,  _
                    ByVal EgarPric As Decimal,  _
                    ByVal Mesah As Double,  _
                    ByVal Nots As String,  _
                    ByVal AqarAge As String,  _
                    ByVal LinkLoction As String,  _
                    ByVal TashtebTyp As String,  _
                    ByVal Takeef As Boolean,  _
                    ByVal RomAdd As Integer,  _
                    ByVal MdakhlAdd As Integer,  _
                    ByVal HamamatAdd As Integer,  _
                    ByVal KahrbaAdad As String,  _
                    ByVal Dat_Now As Date,  _
                    ByVal VatTax As Decimal,  _
                    ByVal AkdNo As String,  _
                    ByVal MalkNo As String,  _
                    ByVal MalkNamA As String,  _
                    ByVal AmelNo As String,  _
                    ByVal AmelNamA As String,  _
                    ByVal AqarNam As String) As MahalRow
            Dim rowMahalRow As MahalRow = CType(Me.NewRow,MahalRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, AmaerID, Nothing, UserID, AqarNo, NshatMahal, SakNo, Dat, DatTx, AqarStat, Waghh, Moagrah, SomPric, EgarPric, Mesah, Nots, AqarAge, LinkLoction, TashtebTyp, Takeef, RomAdd, MdakhlAdd, HamamatAdd, KahrbaAdad, Dat_Now, VatTax, AkdNo, MalkNo, MalkNamA, AmelNo, AmelNamA, AqarNam}
            If (Not (parentBranchRowByCustomers_FK006) Is Nothing) Then
                columnValuesArray(2) = parentBranchRowByCustomers_FK006(0)
            End If
            rowMahalRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMahalRow)
            Return rowMahalRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByAqarID(ByVal AqarID As Integer) As MahalRow
            Return CType(Me.Rows.Find(New Object() {AqarID}),MahalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MahalDataTable = CType(MyBase.Clone,MahalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MahalDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAqarID = MyBase.Columns("AqarID")
            Me.columnAmaerID = MyBase.Columns("AmaerID")
            Me.columnBranchID = MyBase.Columns("BranchID")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnAqarNo = MyBase.Columns("AqarNo")
            Me.columnNshatMahal = MyBase.Columns("NshatMahal")
            Me.columnSakNo = MyBase.Columns("SakNo")
            Me.columnDat = MyBase.Columns("Dat")
            Me.columnDatTx = MyBase.Columns("DatTx")
            Me.columnAqarStat = MyBase.Columns("AqarStat")
            Me.columnWaghh = MyBase.Columns("Waghh")
            Me.columnMoagrah = MyBase.Columns("Moagrah")
            Me.columnSomPric = MyBase.Columns("SomPric")
            Me.columnEgarPric = MyBase.Columns("EgarPric")
            Me.columnMesah = MyBase.Columns("Mesah")
            Me.columnNots = MyBase.Columns("Nots")
            Me.columnAqarAge = MyBase.Columns("AqarAge")
            Me.columnLinkLoction = MyBase.Columns("LinkLoction")
            Me.columnTashtebTyp = MyBase.Columns("TashtebTyp")
            Me.columnTakeef = MyBase.Columns("Takeef")
            Me.columnRomAdd = MyBase.Columns("RomAdd")
            Me.columnMdakhlAdd = MyBase.Columns("MdakhlAdd")
            Me.columnHamamatAdd = MyBase.Columns("HamamatAdd")
            Me.columnKahrbaAdad = MyBase.Columns("KahrbaAdad")
            Me.columnDat_Now = MyBase.Columns("Dat_Now")
            Me.columnVatTax = MyBase.Columns("VatTax")
            Me.columnAkdNo = MyBase.Columns("AkdNo")
            Me.columnMalkNo = MyBase.Columns("MalkNo")
            Me.columnMalkNamA = MyBase.Columns("MalkNamA")
            Me.columnAmelNo = MyBase.Columns("AmelNo")
            Me.columnAmelNamA = MyBase.Columns("AmelNamA")
            Me.columnAqarNam = MyBase.Columns("AqarNam")
            Me.columnTypTshtib = MyBase.Columns("TypTshtib")
            Me.columnNshatMahalR = MyBase.Columns("NshatMahalR")
            Me.columnWaghah = MyBase.Columns("Waghah")
            Me.columnVatktax = MyBase.Columns("Vatktax")
            Me.columnEgar = MyBase.Columns("Egar")
            Me.columnKhardAdd = MyBase.Columns("KhardAdd")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnSomPrice = MyBase.Columns("SomPrice")
            Me.columnChTakif = MyBase.Columns("ChTakif")
            Me.columnAkd = MyBase.Columns("Akd")
            Me.columnIqarID = MyBase.Columns("IqarID")
            Me.columnIqarNo = MyBase.Columns("IqarNo")
            Me.columnMalkNam = MyBase.Columns("MalkNam")
            Me.columnPricEgar = MyBase.Columns("PricEgar")
        End Sub
        
        Private columnTypTshtib As Global.System.Data.DataColumn
        Private columnNshatMahalR As Global.System.Data.DataColumn
        Private columnWaghah As Global.System.Data.DataColumn
        Private columnVatktax As Global.System.Data.DataColumn
        Private columnEgar As Global.System.Data.DataColumn
        Private columnKhardAdd As Global.System.Data.DataColumn
        Private columnNotes As Global.System.Data.DataColumn
        Private columnSomPrice As Global.System.Data.DataColumn
        Private columnChTakif As Global.System.Data.DataColumn
        Private columnAkd As Global.System.Data.DataColumn
        Private columnIqarID As Global.System.Data.DataColumn
        Private columnIqarNo As Global.System.Data.DataColumn
        Private columnMalkNam As Global.System.Data.DataColumn
        Private columnPricEgar As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAqarID = New Global.System.Data.DataColumn("AqarID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarID)
            Me.columnAmaerID = New Global.System.Data.DataColumn("AmaerID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmaerID)
            Me.columnBranchID = New Global.System.Data.DataColumn("BranchID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranchID)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnAqarNo = New Global.System.Data.DataColumn("AqarNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarNo)
            Me.columnNshatMahal = New Global.System.Data.DataColumn("NshatMahal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNshatMahal)
            Me.columnSakNo = New Global.System.Data.DataColumn("SakNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSakNo)
            Me.columnDat = New Global.System.Data.DataColumn("Dat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDat)
            Me.columnDatTx = New Global.System.Data.DataColumn("DatTx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatTx)
            Me.columnAqarStat = New Global.System.Data.DataColumn("AqarStat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarStat)
            Me.columnWaghh = New Global.System.Data.DataColumn("Waghh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaghh)
            Me.columnMoagrah = New Global.System.Data.DataColumn("Moagrah", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoagrah)
            Me.columnSomPric = New Global.System.Data.DataColumn("SomPric", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSomPric)
            Me.columnEgarPric = New Global.System.Data.DataColumn("EgarPric", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEgarPric)
            Me.columnMesah = New Global.System.Data.DataColumn("Mesah", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesah)
            Me.columnNots = New Global.System.Data.DataColumn("Nots", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNots)
            Me.columnAqarAge = New Global.System.Data.DataColumn("AqarAge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarAge)
            Me.columnLinkLoction = New Global.System.Data.DataColumn("LinkLoction", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkLoction)
            Me.columnTashtebTyp = New Global.System.Data.DataColumn("TashtebTyp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTashtebTyp)
            Me.columnTakeef = New Global.System.Data.DataColumn("Takeef", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakeef)
            Me.columnRomAdd = New Global.System.Data.DataColumn("RomAdd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRomAdd)
            Me.columnMdakhlAdd = New Global.System.Data.DataColumn("MdakhlAdd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMdakhlAdd)
            Me.columnHamamatAdd = New Global.System.Data.DataColumn("HamamatAdd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHamamatAdd)
            Me.columnKahrbaAdad = New Global.System.Data.DataColumn("KahrbaAdad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKahrbaAdad)
            Me.columnDat_Now = New Global.System.Data.DataColumn("Dat_Now", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDat_Now)
            Me.columnVatTax = New Global.System.Data.DataColumn("VatTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVatTax)
            Me.columnAkdNo = New Global.System.Data.DataColumn("AkdNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAkdNo)
            Me.columnMalkNo = New Global.System.Data.DataColumn("MalkNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalkNo)
            Me.columnMalkNamA = New Global.System.Data.DataColumn("MalkNamA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalkNamA)
            Me.columnAmelNo = New Global.System.Data.DataColumn("AmelNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmelNo)
            Me.columnAmelNamA = New Global.System.Data.DataColumn("AmelNamA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmelNamA)
            Me.columnAqarNam = New Global.System.Data.DataColumn("AqarNam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarNam)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("SQL002", New Global.System.Data.DataColumn() {Me.columnAqarID}, true))
            Me.columnAqarID.AutoIncrement = true
            Me.columnAqarID.AutoIncrementSeed = -1
            Me.columnAqarID.AutoIncrementStep = -1
            Me.columnAqarID.AllowDBNull = false
            Me.columnAqarID.Unique = true
            Me.columnAqarNo.MaxLength = 20
            Me.columnNshatMahal.MaxLength = 25
            Me.columnSakNo.MaxLength = 15
            Me.columnDatTx.MaxLength = 10
            Me.columnAqarStat.MaxLength = 20
            Me.columnWaghh.MaxLength = 20
            Me.columnMoagrah.DefaultValue = false
            Me.columnNots.MaxLength = 200
            Me.columnAqarAge.MaxLength = 10
            Me.columnLinkLoction.MaxLength = 1073741823
            Me.columnTashtebTyp.MaxLength = 10
            Me.columnTakeef.DefaultValue = false
            Me.columnKahrbaAdad.MaxLength = 10
            Me.columnAkdNo.MaxLength = 20
            Me.columnMalkNo.MaxLength = 20
            Me.columnMalkNamA.MaxLength = 60
            Me.columnAmelNo.MaxLength = 20
            Me.columnAmelNamA.MaxLength = 60
            Me.columnAqarNam.MaxLength = 60
            Me.columnTypTshtib = New Global.System.Data.DataColumn("TypTshtib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypTshtib)
            Me.columnNshatMahalR = New Global.System.Data.DataColumn("NshatMahalR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNshatMahalR)
            Me.columnWaghah = New Global.System.Data.DataColumn("Waghah", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWaghah)
            Me.columnVatktax = New Global.System.Data.DataColumn("Vatktax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVatktax)
            Me.columnEgar = New Global.System.Data.DataColumn("Egar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEgar)
            Me.columnKhardAdd = New Global.System.Data.DataColumn("KhardAdd", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKhardAdd)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnSomPrice = New Global.System.Data.DataColumn("SomPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSomPrice)
            Me.columnChTakif = New Global.System.Data.DataColumn("ChTakif", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChTakif)
            Me.columnAkd = New Global.System.Data.DataColumn("Akd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAkd)
            Me.columnIqarID = New Global.System.Data.DataColumn("IqarID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIqarID)
            Me.columnIqarNo = New Global.System.Data.DataColumn("IqarNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIqarNo)
            Me.columnMalkNam = New Global.System.Data.DataColumn("MalkNam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalkNam)
            Me.columnPricEgar = New Global.System.Data.DataColumn("PricEgar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPricEgar)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewMahalRow() As MahalRow
            Return CType(Me.NewRow,MahalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MahalRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MahalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MahalRowChangedEvent) Is Nothing) Then
                RaiseEvent MahalRowChanged(Me, New MahalRowChangeEvent(CType(e.Row,MahalRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MahalRowChangingEvent) Is Nothing) Then
                RaiseEvent MahalRowChanging(Me, New MahalRowChangeEvent(CType(e.Row,MahalRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
