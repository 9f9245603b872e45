Option Strict Off
Option Explicit On

Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DofatTahselDataTable
        Inherits Global.System.Data.TypedTableBase(Of DofatTahselRow)
        
        Private HbZ10TAdOhx As Global.System.Data.DataColumn
        
        Private QfP10J7jleW As Global.System.Data.DataColumn
        
        Private VuB107BSYgG As Global.System.Data.DataColumn
        
        Private jVm108k6jGj As Global.System.Data.DataColumn
        
        Private h5w10tIdEWc As Global.System.Data.DataColumn
        
        Private E0w10mWPcGV As Global.System.Data.DataColumn
        
        Private XvE10jj7FkN As Global.System.Data.DataColumn
        
        Private Kv7106Uumc8 As Global.System.Data.DataColumn
        
        Private zm810ERD9IX As Global.System.Data.DataColumn
        
        Private M8Q10ny7kMx As Global.System.Data.DataColumn
        
        Private rC210HatOK4 As Global.System.Data.DataColumn
        
        Private a4U100dq5xL As Global.System.Data.DataColumn
        
        Private CCM10Yyd73v As Global.System.Data.DataColumn
        
        Private GQS10qeAo3M As Global.System.Data.DataColumn
        
        Private WNf10eCbNpj As Global.System.Data.DataColumn
        
        Private vMY10KmD6Iy As Global.System.Data.DataColumn
        
        Private Yxq10Lu977N As Global.System.Data.DataColumn
        
        Private OkG10Oqj5X6 As Global.System.Data.DataColumn
        
        Private xEf10RuTGEJ As Global.System.Data.DataColumn
        
        Private rNT10GDC2eT As Global.System.Data.DataColumn
        
        Private aCv10QlFor7 As Global.System.Data.DataColumn
        
        Private uhQ105n78GK As Global.System.Data.DataColumn
        
        Private vHu10C6oivu As Global.System.Data.DataColumn
        
        Private V8V10w04u8O As Global.System.Data.DataColumn
        
        Private vRB10zHK7vU As Global.System.Data.DataColumn
        
        Private hMB1YPRODRv As Global.System.Data.DataColumn
        
        Private S5Q1YIr1jto As Global.System.Data.DataColumn
        
        Private e8y1Y1SAg0S As Global.System.Data.DataColumn
        
        Private Jl21YxDChGD As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DofatTahselRowChanging As DofatTahselRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DofatTahselRowChanged As DofatTahselRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DofatTahselRowDeleting As DofatTahselRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DofatTahselRowDeleted As DofatTahselRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDofatTahselRow(ByVal AmelID As Integer, ByVal DofatNo As Integer, ByVal DatMn As Date, ByVal DatTo As Date, ByVal DatMnTx As String, ByVal DatToTx As String, ByVal Monte As Decimal, ByVal Msdd As Boolean, ByVal SandID As Integer, ByVal SandNo As String, ByVal Emil As Integer, ByVal Smss As Integer, ByVal VatTax As Decimal, ByVal BillNo As String, ByVal AqarNamA As String, ByVal AkdNo As String, ByVal PricEgar As Decimal, ByVal Baqy As Decimal, ByVal Madfoa As Decimal, ByVal ContDofa As Integer, ByVal MalkNamA As String, ByVal AmelNamA As String, ByVal Mobil As String, ByVal EmilCust As String, ByVal MontNonVat As Decimal, ByVal Wsf As String, ByVal Nots As String) As DofatTahselRow
            Dim rowDofatTahselRow As DofatTahselRow = CType(Me.NewRow,DofatTahselRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, AmelID, DofatNo, DatMn, DatTo, DatMnTx, DatToTx, Monte, Msdd, SandID, SandNo, Emil, Smss, VatTax, BillNo, AqarNamA, AkdNo, PricEgar, Baqy, Madfoa, ContDofa, MalkNamA, AmelNamA, Mobil, EmilCust, MontNonVat, Wsf, Nots}
            rowDofatTahselRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDofatTahselRow)
            Return rowDofatTahselRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByTblID(ByVal TblID As Integer) As DofatTahselRow
            Return CType(Me.Rows.Find(New Object() {TblID}),DofatTahselRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DofatTahselDataTable = CType(MyBase.Clone,DofatTahselDataTable)
            cln.InitVars()
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DofatTahselDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.HbZ10TAdOhx = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45356))
            Me.QfP10J7jleW = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44222))
            Me.VuB107BSYgG = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25800))
            Me.jVm108k6jGj = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45382))
            Me.h5w10tIdEWc = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45400))
            Me.E0w10mWPcGV = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45414))
            Me.XvE10jj7FkN = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45428))
            Me.Kv7106Uumc8 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45446))
            Me.zm810ERD9IX = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45464))
            Me.M8Q10ny7kMx = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45478))
            Me.rC210HatOK4 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45490))
            Me.a4U100dq5xL = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45506))
            Me.CCM10Yyd73v = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26052))
            Me.GQS10qeAo3M = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2110))
            Me.WNf10eCbNpj = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8600))
            Me.vMY10KmD6Iy = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45522))
            Me.Yxq10Lu977N = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7970))
            Me.OkG10Oqj5X6 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8616))
            Me.xEf10RuTGEJ = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44240))
            Me.rNT10GDC2eT = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(120474))
            Me.aCv10QlFor7 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(120486))
            Me.uhQ105n78GK = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(120502))
            Me.vHu10C6oivu = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8646))
            Me.V8V10w04u8O = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8682))
            Me.vRB10zHK7vU = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26002))
            Me.hMB1YPRODRv = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44542))
            Me.S5Q1YIr1jto = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44518))
            Me.e8y1Y1SAg0S = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45538))
            Me.Jl21YxDChGD = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8224))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.HbZ10TAdOhx = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45356), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.HbZ10TAdOhx)
            Me.QfP10J7jleW = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44222), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.QfP10J7jleW)
            Me.VuB107BSYgG = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25800), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.VuB107BSYgG)
            Me.jVm108k6jGj = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45382), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.jVm108k6jGj)
            Me.h5w10tIdEWc = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45400), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.h5w10tIdEWc)
            Me.E0w10mWPcGV = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45414), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.E0w10mWPcGV)
            Me.XvE10jj7FkN = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45428), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.XvE10jj7FkN)
            Me.Kv7106Uumc8 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45446), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Kv7106Uumc8)
            Me.zm810ERD9IX = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45464), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.zm810ERD9IX)
            Me.M8Q10ny7kMx = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45478), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.M8Q10ny7kMx)
            Me.rC210HatOK4 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45490), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.rC210HatOK4)
            Me.a4U100dq5xL = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45506), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.a4U100dq5xL)
            Me.CCM10Yyd73v = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26052), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.CCM10Yyd73v)
            Me.GQS10qeAo3M = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2110), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.GQS10qeAo3M)
            Me.WNf10eCbNpj = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8600), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.WNf10eCbNpj)
            Me.vMY10KmD6Iy = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45522), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.vMY10KmD6Iy)
            Me.Yxq10Lu977N = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7970), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Yxq10Lu977N)
            Me.OkG10Oqj5X6 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8616), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.OkG10Oqj5X6)
            Me.xEf10RuTGEJ = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44240), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.xEf10RuTGEJ)
            Me.rNT10GDC2eT = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(120474), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.rNT10GDC2eT)
            Me.aCv10QlFor7 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(120486), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.aCv10QlFor7)
            Me.uhQ105n78GK = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(120502), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.uhQ105n78GK)
            Me.vHu10C6oivu = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8646), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.vHu10C6oivu)
            Me.V8V10w04u8O = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8682), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.V8V10w04u8O)
            Me.vRB10zHK7vU = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26002), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.vRB10zHK7vU)
            Me.hMB1YPRODRv = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44542), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.hMB1YPRODRv)
            Me.S5Q1YIr1jto = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44518), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.S5Q1YIr1jto)
            Me.e8y1Y1SAg0S = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45538), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.e8y1Y1SAg0S)
            Me.Jl21YxDChGD = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8224), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Jl21YxDChGD)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(404516), New Global.System.Data.DataColumn() {Me.HbZ10TAdOhx}, true))
            Me.HbZ10TAdOhx.AutoIncrement = true
            Me.HbZ10TAdOhx.AutoIncrementSeed = -1
            Me.HbZ10TAdOhx.AutoIncrementStep = -1
            Me.HbZ10TAdOhx.AllowDBNull = false
            Me.HbZ10TAdOhx.ReadOnly = true
            Me.HbZ10TAdOhx.Unique = true
            Me.QfP10J7jleW.AutoIncrement = true
            Me.QfP10J7jleW.AutoIncrementSeed = -1
            Me.QfP10J7jleW.AutoIncrementStep = -1
            Me.QfP10J7jleW.ReadOnly = true
            Me.XvE10jj7FkN.MaxLength = 10
            Me.Kv7106Uumc8.MaxLength = 10
            Me.M8Q10ny7kMx.AllowDBNull = false
            Me.M8Q10ny7kMx.DefaultValue = CType(false,Object)
            Me.a4U100dq5xL.MaxLength = 255
            Me.vMY10KmD6Iy.MaxLength = 20
            Me.Yxq10Lu977N.MaxLength = 255
            Me.OkG10Oqj5X6.MaxLength = 20
            Me.rNT10GDC2eT.ReadOnly = true
            Me.aCv10QlFor7.ReadOnly = true
            Me.uhQ105n78GK.ReadOnly = true
            Me.vHu10C6oivu.ReadOnly = true
            Me.vHu10C6oivu.MaxLength = 255
            Me.V8V10w04u8O.ReadOnly = true
            Me.V8V10w04u8O.MaxLength = 255
            Me.vRB10zHK7vU.ReadOnly = true
            Me.vRB10zHK7vU.MaxLength = 60
            Me.hMB1YPRODRv.ReadOnly = true
            Me.hMB1YPRODRv.MaxLength = 255
            Me.e8y1Y1SAg0S.MaxLength = 150
            Me.Jl21YxDChGD.MaxLength = 250
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDofatTahselRow() As DofatTahselRow
            Return CType(Me.NewRow,DofatTahselRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DofatTahselRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DofatTahselRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DofatTahselRowChanged(Me, New DofatTahselRowChangeEvent(CType(e.Row,DofatTahselRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DofatTahselRowChanging(Me, New DofatTahselRowChangeEvent(CType(e.Row,DofatTahselRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DofatTahselRowDeleted(Me, New DofatTahselRowChangeEvent(CType(e.Row,DofatTahselRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DofatTahselRowDeleting(Me, New DofatTahselRowChangeEvent(CType(e.Row,DofatTahselRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveDofatTahselRow(ByVal row As DofatTahselRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
