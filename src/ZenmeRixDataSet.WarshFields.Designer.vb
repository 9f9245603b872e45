Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class WarshDataTable
        Inherits Global.System.Data.TypedTableBase(Of WarshRow)

        Private JF21Ed6I9iy As Global.System.Data.DataColumn

        Private o7Z1EV9mVLr As Global.System.Data.DataColumn

        Private B5E1Eu7pWH7 As Global.System.Data.DataColumn

        Private qMl1ESZ7U7u As Global.System.Data.DataColumn

        Private w7F1EoaeSTb As Global.System.Data.DataColumn

        Private jf91Epe7Dsh As Global.System.Data.DataColumn

        Private L4H1EUq5Wme As Global.System.Data.DataColumn

        Private MPk1E3IAjFt As Global.System.Data.DataColumn

        Private mQf1EWAkPEF As Global.System.Data.DataColumn

        Private kkL1EBpXwry As Global.System.Data.DataColumn

        Private c5C1E2qW3lE As Global.System.Data.DataColumn

        Private Fec1ETegww4 As Global.System.Data.DataColumn

        Private YQA1EJvZhSs As Global.System.Data.DataColumn

        Private LDZ1E782050 As Global.System.Data.DataColumn

        Private scB1E8f4bpB As Global.System.Data.DataColumn

        Private a9W1EtMcnHk As Global.System.Data.DataColumn

        Private Dp91Emregc9 As Global.System.Data.DataColumn

        Private BnF1EjDC8eW As Global.System.Data.DataColumn

        Private A0F1E6q3S66 As Global.System.Data.DataColumn

        Private UHj1EE348gs As Global.System.Data.DataColumn

        Private X351EnIGLnZ As Global.System.Data.DataColumn

        Private x9w1EHX6qjP As Global.System.Data.DataColumn

        Private ce61E0hMF6X As Global.System.Data.DataColumn

        Private P0a1EYGgNRd As Global.System.Data.DataColumn

        Private lCm1EqFKdC4 As Global.System.Data.DataColumn

        Private IYO1Eedes8H As Global.System.Data.DataColumn

        Private kej1EKPK79x As Global.System.Data.DataColumn

        Private nky1ELXgT9X As Global.System.Data.DataColumn

        Private OVD1EOpxknE As Global.System.Data.DataColumn

        Private kw71ERfymN6 As Global.System.Data.DataColumn

        Private h4I1EG2rTpZ As Global.System.Data.DataColumn

        Private l7W1EQPn6W8 As Global.System.Data.DataColumn

        Private wxU1E5jh2Iq As Global.System.Data.DataColumn

        Private ajG1EC7vPAs As Global.System.Data.DataColumn

        Private tZ91EwZ1k8I As Global.System.Data.DataColumn

        Private WCI1EzMWAJ5 As Global.System.Data.DataColumn

        Private gW81nPngU2U As Global.System.Data.DataColumn

        Private vQa1nI4gqUd As Global.System.Data.DataColumn

        Private zKH1n11qmJQ As Global.System.Data.DataColumn

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Event WarshRowChanged As WarshRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Event WarshRowDeleting As WarshRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Event WarshRowDeleted As WarshRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Overloads Sub AddWarshRow(ByVal row As WarshRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Overloads Function AddWarshRow(ByVal parentMalakRowByWarsh_FK01 As MalakRow, ByVal parentBranchRowByCustomers_FK001 As BranchRow, ByVal UserID As Integer, ByVal AqarNo As String, ByVal AqarNamA As String, ByVal AqarNamE As String, ByVal SakNo As String, ByVal Dat As Date, ByVal DatTx As String, ByVal AqarStat As String, ByVal Waghh As String, ByVal Moagrah As Boolean, ByVal SomPric As Decimal, ByVal EgarPric As Decimal, ByVal ShmalTol As Double, ByVal GnobTol As Double, ByVal ShrqTol As Double, ByVal GrbTol As Double, ByVal Mesah As Double, ByVal Nots As String, ByVal AdresA As String, ByVal AdresE As String, ByVal CountryID As Integer, ByVal CityID As Integer, ByVal AqarAge As String, ByVal LinkLoction As String, ByVal TashtebTyp As String, ByVal Takeef As Boolean, ByVal RomAdd As Integer, ByVal HamamatAdd As Integer, ByVal AqarGhrd As String, ByVal Dat_Now As Date, ByVal VatTax As Decimal, ByVal AkdNo As String, ByVal MalkNo As String, ByVal MalkNamA As String, ByVal AmelNo As String, ByVal AmelNamA As String) As WarshRow
            Dim rowWarshRow As WarshRow = CType(Me.NewRow, WarshRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, UserID, AqarNo, AqarNamA, AqarNamE, SakNo, Dat, DatTx, AqarStat, Waghh, Moagrah, SomPric, EgarPric, ShmalTol, GnobTol, ShrqTol, GrbTol, Mesah, Nots, AdresA, AdresE, CountryID, CityID, AqarAge, LinkLoction, TashtebTyp, Takeef, RomAdd, HamamatAdd, AqarGhrd, Dat_Now, VatTax, AkdNo, MalkNo, MalkNamA, AmelNo, AmelNamA}
            If (Not (parentMalakRowByWarsh_FK01) Is Nothing) Then
                columnValuesArray(1) = parentMalakRowByWarsh_FK01(0)
            End If
            If (Not (parentBranchRowByCustomers_FK001) Is Nothing) Then
                columnValuesArray(2) = parentBranchRowByCustomers_FK001(0)
            End If
            rowWarshRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowWarshRow)
            Return rowWarshRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Function FindByAqarID(ByVal AqarID As Integer) As WarshRow
            Return CType(Me.Rows.Find(New Object() {AqarID}), WarshRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WarshDataTable = CType(MyBase.Clone, WarshDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WarshDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>
        Friend Sub InitVars()
            JF21Ed6I9iy = Me.Columns(0)
            o7Z1EV9mVLr = Me.Columns(1)
            B5E1Eu7pWH7 = Me.Columns(2)
            qMl1ESZ7U7u = Me.Columns(3)
            w7F1EoaeSTb = Me.Columns(4)
            jf91Epe7Dsh = Me.Columns(5)
            L4H1EUq5Wme = Me.Columns(6)
            MPk1E3IAjFt = Me.Columns(7)
            mQf1EWAkPEF = Me.Columns(8)
            kkL1EBpXwry = Me.Columns(9)
            c5C1E2qW3lE = Me.Columns(10)
            Fec1ETegww4 = Me.Columns(11)
            YQA1EJvZhSs = Me.Columns(12)
            LDZ1E782050 = Me.Columns(13)
            scB1E8f4bpB = Me.Columns(14)
            a9W1EtMcnHk = Me.Columns(15)
            Dp91Emregc9 = Me.Columns(16)
            BnF1EjDC8eW = Me.Columns(17)
            A0F1E6q3S66 = Me.Columns(18)
            UHj1EE348gs = Me.Columns(19)
            X351EnIGLnZ = Me.Columns(20)
            x9w1EHX6qjP = Me.Columns(21)
            ce61E0hMF6X = Me.Columns(22)
            P0a1EYGgNRd = Me.Columns(23)
            lCm1EqFKdC4 = Me.Columns(24)
            IYO1Eedes8H = Me.Columns(25)
            kej1EKPK79x = Me.Columns(26)
            nky1ELXgT9X = Me.Columns(27)
            OVD1EOpxknE = Me.Columns(28)
            kw71ERfymN6 = Me.Columns(29)
            h4I1EG2rTpZ = Me.Columns(30)
            l7W1EQPn6W8 = Me.Columns(31)
            wxU1E5jh2Iq = Me.Columns(32)
            ajG1EC7vPAs = Me.Columns(33)
            tZ91EwZ1k8I = Me.Columns(34)
            WCI1EzMWAJ5 = Me.Columns(35)
            gW81nPngU2U = Me.Columns(36)
            vQa1nI4gqUd = Me.Columns(37)
            zKH1n11qmJQ = Me.Columns(38)
            Me.columnMalkNam = MyBase.Columns("MalkNam")
            Me.columnPricEgar = MyBase.Columns("PricEgar")
        End Sub

    End Class

End Class
