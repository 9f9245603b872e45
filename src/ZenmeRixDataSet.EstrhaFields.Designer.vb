Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EstrhaDataTable
        Inherits Global.System.Data.TypedTableBase(Of EstrhaRow)
        
        Private columnAqarID As Global.System.Data.DataColumn
        
        Private columnMalakID As Global.System.Data.DataColumn
        
        Private columnBranchID As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnAqarNo As Global.System.Data.DataColumn
        
        Private columnAqarNamA As Global.System.Data.DataColumn
        
        Private columnAqarNamE As Global.System.Data.DataColumn
        
        Private columnSakNo As Global.System.Data.DataColumn
        
        Private columnDat As Global.System.Data.DataColumn
        
        Private columnDatTx As Global.System.Data.DataColumn
        
        Private columnAqarStat As Global.System.Data.DataColumn
        
        Private columnWaghh As Global.System.Data.DataColumn
        
        Private columnTashtebTyp As Global.System.Data.DataColumn
        
        Private columnAqarAge As Global.System.Data.DataColumn
        
        Private columnSomPric As Global.System.Data.DataColumn
        
        Private columnEgarPric As Global.System.Data.DataColumn
        
        Private columnShmalTol As Global.System.Data.DataColumn
        
        Private columnGnobTol As Global.System.Data.DataColumn
        
        Private columnShrqTol As Global.System.Data.DataColumn
        
        Private columnGrbTol As Global.System.Data.DataColumn
        
        Private columnMesah As Global.System.Data.DataColumn
        
        Private columnMoagrah As Global.System.Data.DataColumn
        
        Private columnMagalsAdd As Global.System.Data.DataColumn
        
        Private columnNomAdd As Global.System.Data.DataColumn
        
        Private columnMdakhlAdd As Global.System.Data.DataColumn
        
        Private columnMatabkhAdd As Global.System.Data.DataColumn
        
        Private columnHamamatAdd As Global.System.Data.DataColumn
        
        Private columnGrafSum As Global.System.Data.DataColumn
        
        Private columnEstrhaTyp As Global.System.Data.DataColumn
        
        Private columnBrkatSbaha As Global.System.Data.DataColumn
        
        Private columnTasreh As Global.System.Data.DataColumn
        
        Private columnMlab As Global.System.Data.DataColumn
        
        Private columnHadiqa As Global.System.Data.DataColumn
        
        Private columnDeptman As Global.System.Data.DataColumn
        
        Private columnDeptWman As Global.System.Data.DataColumn
        
        Private columnLinkLoction As Global.System.Data.DataColumn
        
        Private columnNots As Global.System.Data.DataColumn
        
        Private columnAdresA As Global.System.Data.DataColumn
        
        Private columnAdresE As Global.System.Data.DataColumn
        
        Private columnCountryID As Global.System.Data.DataColumn
        
        Private columnCityID As Global.System.Data.DataColumn
        
        Private columnAqarGhrd As Global.System.Data.DataColumn
        
        Private columnDat_Now As Global.System.Data.DataColumn
        
        Private columnVatTax As Global.System.Data.DataColumn
        
        Private columnAkdNo As Global.System.Data.DataColumn
        
        Private columnMalkNo As Global.System.Data.DataColumn
        
        Private columnMalkNamA As Global.System.Data.DataColumn
        
        Private columnAmelNo As Global.System.Data.DataColumn
        
        Private columnAmelNamA As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MalkNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMalkNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MalkNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMalkNamA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AmelNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmelNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AmelNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmelNamA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EstrhaRow
            Get
                Return CType(Me.Rows(index),EstrhaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event EstrhaRowChanging As EstrhaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event EstrhaRowChanged As EstrhaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event EstrhaRowDeleting As EstrhaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event EstrhaRowDeleted As EstrhaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddEstrhaRow(ByVal row As EstrhaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddEstrhaRow( _
                    ByVal parentMalakRowByEstrha_FK01 As MalakRow,  _
                    ByVal parentBranchRowByCustomers_FK004 As BranchRow,  _
                    ByVal UserID As Integer,  _
                    ByVal AqarNo As String,  _
                    ByVal AqarNamA As String,  _
                    ByVal AqarNamE As String,  _
                    ByVal SakNo As String,  _
                    ByVal Dat As Date,  _
                    ByVal DatTx As String,  _
                    ByVal AqarStat As String,  _
                    ByVal Waghh As String,  _
                    ByVal TashtebTyp As String,  _
                    ByVal AqarAge As String,  _
                    ByVal SomPric As Decimal,  _
                    ByVal EgarPric As Decimal,  _
                    ByVal ShmalTol As Double,  _
                    ByVal GnobTol As Double,  _
                    ByVal ShrqTol As Double,  _
                    ByVal GrbTol As Double,  _
                    ByVal Mesah As Double,  _
                    ByVal Moagrah As Boolean,  _
                    ByVal MagalsAdd As Short,  _
                    ByVal NomAdd As Short,  _
                    ByVal MdakhlAdd As Short,  _
                    ByVal MatabkhAdd As Short,  _
                    ByVal HamamatAdd As Short,  _
                    ByVal GrafSum As Short,  _
                    ByVal EstrhaTyp As String,  _
                    ByVal BrkatSbaha As Boolean,  _
                    ByVal Tasreh As Boolean,  _
                    ByVal Mlab As Boolean,  _
                    ByVal Hadiqa As Boolean,  _
                    ByVal Deptman As String,  _
                    ByVal DeptWman As String,  _
                    ByVal LinkLoction As String,  _
                    ByVal Nots As String,  _
                    ByVal AdresA As String,  _
                    ByVal AdresE As String,  _
                    ByVal CountryID As Integer,  _
                    ByVal CityID As Integer,  _
                    ByVal AqarGhrd As String,  _
                    ByVal Dat_Now As Date,  _
                    ByVal VatTax As Decimal,  _
                    ByVal AkdNo As String,  _
                    ByVal MalkNo As String,  _
                    ByVal MalkNamA As String,  _
                    ByVal AmelNo As String,  _
                    ByVal AmelNamA As String) As EstrhaRow
            Dim rowEstrhaRow As EstrhaRow = CType(Me.NewRow,EstrhaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, UserID, AqarNo, AqarNamA, AqarNamE, SakNo, Dat, DatTx, AqarStat, Waghh, TashtebTyp, AqarAge, SomPric, EgarPric, ShmalTol, GnobTol, ShrqTol, GrbTol, Mesah, Moagrah, MagalsAdd, NomAdd, MdakhlAdd, MatabkhAdd, HamamatAdd, GrafSum, EstrhaTyp, BrkatSbaha, Tasreh, Mlab, Hadiqa, Deptman, DeptWman, LinkLoction, Nots, AdresA, AdresE, CountryID, CityID, AqarGhrd, Dat_Now, VatTax, AkdNo, MalkNo, MalkNamA, AmelNo, AmelNamA}
            If (Not (parentMalakRowByEstrha_FK01) Is Nothing) Then
                columnValuesArray(1) = parentMalakRowByEstrha_FK01(0)
            End If
            If (Not (parentBranchRowByCustomers_FK004) Is Nothing) Then
                columnValuesArray(2) = parentBranchRowByCustomers_FK004(0)
            End If
            rowEstrhaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEstrhaRow)
            Return rowEstrhaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByAqarID(ByVal AqarID As Integer) As EstrhaRow
            Return CType(Me.Rows.Find(New Object() {AqarID}),EstrhaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EstrhaDataTable = CType(MyBase.Clone,EstrhaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EstrhaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAqarID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4758))
            Me.columnMalakID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4742))
            Me.columnBranchID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4774))
            Me.columnUserID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4794))
            Me.columnAqarNo = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7954))
            Me.columnAqarNamA = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7970))
            Me.columnAqarNamE = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7990))
            Me.columnSakNo = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8010))
            Me.columnDat = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8024))
            Me.columnDatTx = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8034))
            Me.columnAqarStat = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8048))
            Me.columnWaghh = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8068))
            Me.columnTashtebTyp = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8368))
            Me.columnAqarAge = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8306))
            Me.columnSomPric = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8100))
            Me.columnEgarPric = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8118))
            Me.columnShmalTol = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8138))
            Me.columnGnobTol = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8158))
            Me.columnShrqTol = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8176))
            Me.columnGrbTol = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8194))
            Me.columnMesah = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8210))
            Me.columnMoagrah = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8082))
            Me.columnMagalsAdd = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51604))
            Me.columnNomAdd = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51626))
            Me.columnMdakhlAdd = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51642))
            Me.columnMatabkhAdd = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51664))
            Me.columnHamamatAdd = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51688))
            Me.columnGrafSum = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51712))
            Me.columnEstrhaTyp = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51730))
            Me.columnBrkatSbaha = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51752))
            Me.columnTasreh = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51776))
            Me.columnMlab = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51792))
            Me.columnHadiqa = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51804))
            Me.columnDeptman = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51820))
            Me.columnDeptWman = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51838))
            Me.columnLinkLoction = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8324))
            Me.columnNots = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8224))
            Me.columnAdresA = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8236))
            Me.columnAdresE = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8252))
            Me.columnCountryID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8268))
            Me.columnCityID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8290))
            Me.columnAqarGhrd = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8580))
            Me.columnDat_Now = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4858))
            Me.columnVatTax = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8600))
            Me.columnAkdNo = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8616))
            Me.columnMalkNo = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8630))
            Me.columnMalkNamA = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8646))
            Me.columnAmelNo = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8666))
            Me.columnAmelNamA = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8682))
            Me.columnLoction = MyBase.Columns("Loction")
            Me.columnDistrict = MyBase.Columns("District")
            Me.columnBeld = MyBase.Columns("Beld")
            Me.columnValTax = MyBase.Columns("ValTax")
            Me.columnAqarNam = MyBase.Columns("AqarNam")
            Me.columnMalkNam = MyBase.Columns("MalkNam")
            Me.columnPricEgar = MyBase.Columns("PricEgar")
            Me.columnRomAdd = MyBase.Columns("RomAdd")
        End Sub
        
    End Class
    
End Class
