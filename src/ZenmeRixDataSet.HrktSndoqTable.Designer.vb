Option Strict Off
Option Explicit On

Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class HrktSndoqDataTable
        Inherits Global.System.Data.TypedTableBase(Of HrktSndoqRow)
        
        Private columnSandID As Global.System.Data.DataColumn
        
        Private columnSandNo As Global.System.Data.DataColumn
        
        Private columnDat As Global.System.Data.DataColumn
        
        Private columnDatTx As Global.System.Data.DataColumn
        
        Private columnDebt As Global.System.Data.DataColumn
        
        Private columnCredt As Global.System.Data.DataColumn
        
        Private columnAkodServ As Global.System.Data.DataColumn
        
        Private columnBalnc As Global.System.Data.DataColumn
        
        Private columnNam As Global.System.Data.DataColumn
        
        Private columnAqarNamA As Global.System.Data.DataColumn
        
        Private columnMoqabl As Global.System.Data.DataColumn
        
        Private columnPayWay As Global.System.Data.DataColumn
        
        Private columnSheqNo As Global.System.Data.DataColumn
        
        Private columnBank As Global.System.Data.DataColumn
        
        Private columnSheqDatTx As Global.System.Data.DataColumn
        
        Private columnSheqDat As Global.System.Data.DataColumn
        
        Private columnAmelID As Global.System.Data.DataColumn
        
        Private columnMalkID As Global.System.Data.DataColumn
        
        Private columnAqarIdMulti As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event HrktSndoqRowChanging As HrktSndoqRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event HrktSndoqRowChanged As HrktSndoqRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event HrktSndoqRowDeleting As HrktSndoqRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event HrktSndoqRowDeleted As HrktSndoqRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddHrktSndoqRow(ByVal row As HrktSndoqRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddHrktSndoqRow(ByVal SandNo As String, ByVal Dat As Date, ByVal DatTx As String, ByVal Debt As Decimal, ByVal Credt As Decimal, ByVal AkodServ As Decimal, ByVal Balnc As Decimal, ByVal Nam As String, ByVal AqarNamA As String, ByVal Moqabl As String, ByVal PayWay As String, ByVal SheqNo As String, ByVal Bank As String, ByVal SheqDatTx As String, ByVal SheqDat As Date, ByVal AmelID As Integer, ByVal MalkID As Integer, ByVal AqarIdMulti As String) As HrktSndoqRow
            Dim rowHrktSndoqRow As HrktSndoqRow = CType(Me.NewRow,HrktSndoqRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SandNo, Dat, DatTx, Debt, Credt, AkodServ, Balnc, Nam, AqarNamA, Moqabl, PayWay, SheqNo, Bank, SheqDatTx, SheqDat, AmelID, MalkID, AqarIdMulti}
            rowHrktSndoqRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowHrktSndoqRow)
            Return rowHrktSndoqRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindBySandID(ByVal SandID As Integer) As HrktSndoqRow
            Return CType(Me.Rows.Find(New Object() {SandID}),HrktSndoqRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As HrktSndoqDataTable = CType(MyBase.Clone,HrktSndoqDataTable)
            cln.InitVars()
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New HrktSndoqDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSandID = MyBase.Columns("SandID")
            Me.columnSandNo = MyBase.Columns("SandNo")
            Me.columnDat = MyBase.Columns("Dat")
            Me.columnDatTx = MyBase.Columns("DatTx")
            Me.columnDebt = MyBase.Columns("Debt")
            Me.columnCredt = MyBase.Columns("Credt")
            Me.columnAkodServ = MyBase.Columns("AkodServ")
            Me.columnBalnc = MyBase.Columns("Balnc")
            Me.columnNam = MyBase.Columns("Nam")
            Me.columnAqarNamA = MyBase.Columns("AqarNamA")
            Me.columnMoqabl = MyBase.Columns("Moqabl")
            Me.columnPayWay = MyBase.Columns("PayWay")
            Me.columnSheqNo = MyBase.Columns("SheqNo")
            Me.columnBank = MyBase.Columns("Bank")
            Me.columnSheqDatTx = MyBase.Columns("SheqDatTx")
            Me.columnSheqDat = MyBase.Columns("SheqDat")
            Me.columnAmelID = MyBase.Columns("AmelID")
            Me.columnMalkID = MyBase.Columns("MalkID")
            Me.columnAqarIdMulti = MyBase.Columns("AqarIdMulti")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSandID = New Global.System.Data.DataColumn("SandID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSandID)
            Me.columnSandNo = New Global.System.Data.DataColumn("SandNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSandNo)
            Me.columnDat = New Global.System.Data.DataColumn("Dat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDat)
            Me.columnDatTx = New Global.System.Data.DataColumn("DatTx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatTx)
            Me.columnDebt = New Global.System.Data.DataColumn("Debt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebt)
            Me.columnCredt = New Global.System.Data.DataColumn("Credt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCredt)
            Me.columnAkodServ = New Global.System.Data.DataColumn("AkodServ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAkodServ)
            Me.columnBalnc = New Global.System.Data.DataColumn("Balnc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalnc)
            Me.columnNam = New Global.System.Data.DataColumn("Nam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNam)
            Me.columnAqarNamA = New Global.System.Data.DataColumn("AqarNamA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarNamA)
            Me.columnMoqabl = New Global.System.Data.DataColumn("Moqabl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoqabl)
            Me.columnPayWay = New Global.System.Data.DataColumn("PayWay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayWay)
            Me.columnSheqNo = New Global.System.Data.DataColumn("SheqNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSheqNo)
            Me.columnBank = New Global.System.Data.DataColumn("Bank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBank)
            Me.columnSheqDatTx = New Global.System.Data.DataColumn("SheqDatTx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSheqDatTx)
            Me.columnSheqDat = New Global.System.Data.DataColumn("SheqDat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSheqDat)
            Me.columnAmelID = New Global.System.Data.DataColumn("AmelID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmelID)
            Me.columnMalkID = New Global.System.Data.DataColumn("MalkID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalkID)
            Me.columnAqarIdMulti = New Global.System.Data.DataColumn("AqarIdMulti", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarIdMulti)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSandID}, true))
            Me.columnSandID.AutoIncrement = true
            Me.columnSandID.AutoIncrementSeed = -1
            Me.columnSandID.AutoIncrementStep = -1
            Me.columnSandID.AllowDBNull = false
            Me.columnSandID.Unique = true
            Me.columnSandNo.MaxLength = 20
            Me.columnDatTx.MaxLength = 10
            Me.columnNam.MaxLength = 60
            Me.columnAqarNamA.MaxLength = 255
            Me.columnMoqabl.MaxLength = 255
            Me.columnPayWay.MaxLength = 30
            Me.columnSheqNo.MaxLength = 30
            Me.columnBank.MaxLength = 50
            Me.columnSheqDatTx.MaxLength = 10
            Me.columnAqarIdMulti.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewHrktSndoqRow() As HrktSndoqRow
            Return CType(Me.NewRow,HrktSndoqRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New HrktSndoqRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(HrktSndoqRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent HrktSndoqRowChanged(Me, New HrktSndoqRowChangeEvent(CType(e.Row,HrktSndoqRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent HrktSndoqRowChanging(Me, New HrktSndoqRowChangeEvent(CType(e.Row,HrktSndoqRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent HrktSndoqRowDeleted(Me, New HrktSndoqRowChangeEvent(CType(e.Row,HrktSndoqRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent HrktSndoqRowDeleting(Me, New HrktSndoqRowChangeEvent(CType(e.Row,HrktSndoqRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveHrktSndoqRow(ByVal row As HrktSndoqRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
