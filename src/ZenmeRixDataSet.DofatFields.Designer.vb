Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DofatDataTable
        Inherits Global.System.Data.TypedTableBase(Of DofatRow)
        
        Private columnDofatID As Global.System.Data.DataColumn
        
        Private columnAqarID As Global.System.Data.DataColumn
        
        Private columnMalkID As Global.System.Data.DataColumn
        
        Private columnAmelID As Global.System.Data.DataColumn
        
        Private columnBranchID As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnAkdNo As Global.System.Data.DataColumn
        
        Private columnPricEgar As Global.System.Data.DataColumn
        
        Private columnAqarNo As Global.System.Data.DataColumn
        
        Private columnAqarNamA As Global.System.Data.DataColumn
        
        Private columnAqarNamE As Global.System.Data.DataColumn
        
        Private columnStartEgar As Global.System.Data.DataColumn
        
        Private columnStartEgarTx As Global.System.Data.DataColumn
        
        Private columnEndEgar As Global.System.Data.DataColumn
        
        Private columnEndEgarTx As Global.System.Data.DataColumn
        
        Private columnTyp As Global.System.Data.DataColumn
        
        Private columnEmil As Global.System.Data.DataColumn
        
        Private columnSmss As Global.System.Data.DataColumn
        
        Private columnMrafqeenAdd As Global.System.Data.DataColumn
        
        Private columnMrafqeen As Global.System.Data.DataColumn
        
        Private columnMrafqeenTyp As Global.System.Data.DataColumn
        
        Private columnDat_Now As Global.System.Data.DataColumn
        
        Private columnVatTax As Global.System.Data.DataColumn
        
        Private columnAqarIdMulti As Global.System.Data.DataColumn
        
        Private columnPirodRqm As Global.System.Data.DataColumn
        
        Private columnPirodTyp As Global.System.Data.DataColumn
        
        Private columnPayRent As Global.System.Data.DataColumn
        
        Private columnNots As Global.System.Data.DataColumn
        
        Private columnMulti As Global.System.Data.DataColumn
        
        Private columnMontNonVat As Global.System.Data.DataColumn
        
        Private columnMalkNo As Global.System.Data.DataColumn
        
        Private columnMalkNamA As Global.System.Data.DataColumn
        
        Private columnAmelNo As Global.System.Data.DataColumn
        
        Private columnAmelNamA As Global.System.Data.DataColumn
        
        Private columnMobil As Global.System.Data.DataColumn
        
        Private columnEmilCust As Global.System.Data.DataColumn
        
        Private columnDat As Global.System.Data.DataColumn
        
        Private columnDatTx As Global.System.Data.DataColumn
        
        Private columnAkdTyp As Global.System.Data.DataColumn
        
        Private columnPyWy As Global.System.Data.DataColumn
        
        Private columnaqrTyp As Global.System.Data.DataColumn
        
        Private columnTamin As Global.System.Data.DataColumn
        
        Private columnKhdmat As Global.System.Data.DataColumn
        
        Private columnRqm7 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DofatRowChanging As DofatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DofatRowChanged As DofatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DofatRowDeleting As DofatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DofatRowDeleted As DofatRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddDofatRow(ByVal row As DofatRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDofatRow(ByVal AqarID As Integer, ByVal MalkID As Integer, ByVal AmelID As Integer, ByVal parentBranchRowByDofat_FK00 As BranchRow, ByVal UserID As Integer, ByVal AkdNo As String, ByVal PricEgar As Decimal, ByVal AqarNo As String, ByVal AqarNamA As String, ByVal AqarNamE As String, ByVal StartEgar As Date, ByVal StartEgarTx As String, ByVal EndEgar As Date, ByVal EndEgarTx As String, ByVal Typ As String, ByVal Emil As Integer, ByVal Smss As Integer, ByVal MrafqeenAdd As Integer, ByVal Mrafqeen As String, ByVal MrafqeenTyp As String, ByVal Dat_Now As Date, ByVal VatTax As Decimal, ByVal AqarIdMulti As String, ByVal PirodRqm As Integer, ByVal PirodTyp As String, ByVal PayRent As String, ByVal Nots As String, ByVal Multi As Integer, ByVal MontNonVat As Decimal, ByVal MalkNo As String, ByVal MalkNamA As String, ByVal AmelNo As String, ByVal AmelNamA As String, ByVal Mobil As String, ByVal EmilCust As String, ByVal Dat As Date, ByVal DatTx As String, ByVal AkdTyp As String, ByVal PyWy As String, ByVal aqrTyp As String, ByVal Tamin As String, ByVal Khdmat As String, ByVal Rqm7 As String) As DofatRow
            Dim rowDofatRow As DofatRow = CType(Me.NewRow,DofatRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, AqarID, MalkID, AmelID, Nothing, UserID, AkdNo, PricEgar, AqarNo, AqarNamA, AqarNamE, StartEgar, StartEgarTx, EndEgar, EndEgarTx, Typ, Emil, Smss, MrafqeenAdd, Mrafqeen, MrafqeenTyp, Dat_Now, VatTax, AqarIdMulti, PirodRqm, PirodTyp, PayRent, Nots, Multi, MontNonVat, MalkNo, MalkNamA, AmelNo, AmelNamA, Mobil, EmilCust, Dat, DatTx, AkdTyp, PyWy, aqrTyp, Tamin, Khdmat, Rqm7}
            If (Not (parentBranchRowByDofat_FK00) Is Nothing) Then
                columnValuesArray(4) = parentBranchRowByDofat_FK00(0)
            End If
            rowDofatRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDofatRow)
            Return rowDofatRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByDofatID(ByVal DofatID As Integer) As DofatRow
            Return CType(Me.Rows.Find(New Object() {DofatID}),DofatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DofatDataTable = CType(MyBase.Clone,DofatDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DofatDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDofatID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44222))
            Me.columnAqarID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4758))
            Me.columnMalkID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4742))
            Me.columnAmelID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25800))
            Me.columnBranchID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4774))
            Me.columnUserID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4794))
            Me.columnAkdNo = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8616))
            Me.columnPricEgar = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44240))
            Me.columnAqarNo = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7954))
            Me.columnAqarNamA = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7970))
            Me.columnAqarNamE = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7990))
            Me.columnStartEgar = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44260))
            Me.columnStartEgarTx = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44282))
            Me.columnEndEgar = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44308))
            Me.columnEndEgarTx = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44326))
            Me.columnTyp = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4828))
            Me.columnEmil = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26052))
            Me.columnSmss = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2110))
            Me.columnMrafqeenAdd = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44348))
            Me.columnMrafqeen = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44374))
            Me.columnMrafqeenTyp = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44394))
            Me.columnDat_Now = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4858))
            Me.columnVatTax = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8600))
            Me.columnAqarIdMulti = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44420))
            Me.columnPirodRqm = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44446))
            Me.columnPirodTyp = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44466))
            Me.columnPayRent = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44486))
            Me.columnNots = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8224))
            Me.columnMulti = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44504))
            Me.columnMontNonVat = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44518))
            Me.columnMalkNo = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8630))
            Me.columnMalkNamA = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8646))
            Me.columnAmelNo = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8666))
            Me.columnAmelNamA = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8682))
            Me.columnMobil = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26002))
            Me.columnEmilCust = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44542))
            Me.columnDat = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8024))
            Me.columnDatTx = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8034))
            Me.columnAkdTyp = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44562))
            Me.columnPyWy = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44578))
            Me.columnaqrTyp = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44590))
            Me.columnTamin = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44606))
            Me.columnKhdmat = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44620))
            Me.columnRqm7 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44636))
        End Sub
        
    End Class
    
End Class
