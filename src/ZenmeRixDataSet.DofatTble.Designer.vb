Option Strict Off
Option Explicit On

' The parts of the typed DataSet's DofatTble table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class DofatTbleDataTable
        Inherits Global.System.Data.TypedTableBase(Of DofatTbleRow)

        Private columnID As Global.System.Data.DataColumn
        Private columnDofatID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2638)
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub

        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        Public ReadOnly Property DofatIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDofatID
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DofatTbleRow
            Get
                Return CType(Me.Rows(index),DofatTbleRow)
            End Get
        End Property

        Public Event DofatTbleRowChanging As DofatTbleRowChangeEventHandler

        Public Event DofatTbleRowChanged As DofatTbleRowChangeEventHandler

        Public Event DofatTbleRowDeleting As DofatTbleRowChangeEventHandler

        Public Event DofatTbleRowDeleted As DofatTbleRowChangeEventHandler

        Public Overloads Sub AddDofatTbleRow(ByVal row As DofatTbleRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByID(ByVal ID As Integer) As DofatTbleRow
            Return CType(Me.Rows.Find(New Object() {ID}),DofatTbleRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DofatTbleDataTable = CType(MyBase.Clone,DofatTbleDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DofatTbleDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnDofatID = MyBase.Columns("DofatID")
            Me.columnDofatNo = MyBase.Columns("DofatNo")
            Me.columnMonte = MyBase.Columns("Monte")
            Me.columnDatMnTx = MyBase.Columns("DatMnTx")
            Me.columnDatToTx = MyBase.Columns("DatToTx")
            Me.columnSandNo = MyBase.Columns("SandNo")
            Me.columnWsf = MyBase.Columns("Wsf")
            Me.columnMsdd = MyBase.Columns("Msdd")
            Me.columnVatTax = MyBase.Columns("VatTax")
            Me.columnMontNonVat = MyBase.Columns("MontNonVat")
            Me.columnTblID = MyBase.Columns("TblID")
            Me.columnDatMn = MyBase.Columns("DatMn")
            Me.columnSandID = MyBase.Columns("SandID")
            Me.columnDatTo = MyBase.Columns("DatTo")
            Me.columnEmil = MyBase.Columns("Emil")
            Me.columnSmss = MyBase.Columns("Smss")
            Me.columnSrch = MyBase.Columns("Srch")
            Me.columnBillNo = MyBase.Columns("BillNo")
        End Sub

        Private columnDofatNo As Global.System.Data.DataColumn
        Private columnMonte As Global.System.Data.DataColumn
        Private columnDatMnTx As Global.System.Data.DataColumn
        Private columnDatToTx As Global.System.Data.DataColumn
        Private columnSandNo As Global.System.Data.DataColumn
        Private columnWsf As Global.System.Data.DataColumn
        Private columnMsdd As Global.System.Data.DataColumn
        Private columnVatTax As Global.System.Data.DataColumn
        Private columnMontNonVat As Global.System.Data.DataColumn
        Private columnTblID As Global.System.Data.DataColumn
        Private columnDatMn As Global.System.Data.DataColumn
        Private columnSandID As Global.System.Data.DataColumn
        Private columnDatTo As Global.System.Data.DataColumn
        Private columnEmil As Global.System.Data.DataColumn
        Private columnSmss As Global.System.Data.DataColumn
        Private columnSrch As Global.System.Data.DataColumn
        Private columnBillNo As Global.System.Data.DataColumn

        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnDofatID = New Global.System.Data.DataColumn("DofatID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDofatID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnDofatNo = New Global.System.Data.DataColumn("DofatNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDofatNo)
            Me.columnMonte = New Global.System.Data.DataColumn("Monte", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonte)
            Me.columnDatMnTx = New Global.System.Data.DataColumn("DatMnTx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatMnTx)
            Me.columnDatToTx = New Global.System.Data.DataColumn("DatToTx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatToTx)
            Me.columnSandNo = New Global.System.Data.DataColumn("SandNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSandNo)
            Me.columnWsf = New Global.System.Data.DataColumn("Wsf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWsf)
            Me.columnMsdd = New Global.System.Data.DataColumn("Msdd", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsdd)
            Me.columnVatTax = New Global.System.Data.DataColumn("VatTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVatTax)
            Me.columnMontNonVat = New Global.System.Data.DataColumn("MontNonVat", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontNonVat)
            Me.columnTblID = New Global.System.Data.DataColumn("TblID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTblID)
            Me.columnDatMn = New Global.System.Data.DataColumn("DatMn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatMn)
            Me.columnSandID = New Global.System.Data.DataColumn("SandID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSandID)
            Me.columnDatTo = New Global.System.Data.DataColumn("DatTo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatTo)
            Me.columnEmil = New Global.System.Data.DataColumn("Emil", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmil)
            Me.columnSmss = New Global.System.Data.DataColumn("Smss", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmss)
            Me.columnSrch = New Global.System.Data.DataColumn("Srch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSrch)
            Me.columnBillNo = New Global.System.Data.DataColumn("BillNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillNo)
        End Sub

        Public Function NewDofatTbleRow() As DofatTbleRow
            Return CType(Me.NewRow,DofatTbleRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DofatTbleRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DofatTbleRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DofatTbleRowChanged(Me, New DofatTbleRowChangeEvent(CType(e.Row,DofatTbleRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DofatTbleRowChanging(Me, New DofatTbleRowChangeEvent(CType(e.Row,DofatTbleRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DofatTbleRowDeleted(Me, New DofatTbleRowChangeEvent(CType(e.Row,DofatTbleRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DofatTbleRowDeleting(Me, New DofatTbleRowChangeEvent(CType(e.Row,DofatTbleRow), e.Action))
        End Sub

        Public Sub RemoveDofatTbleRow(ByVal row As DofatTbleRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    Partial Public Class DofatTbleRow
        Inherits Global.System.Data.DataRow

        Private tableDofatTble As DofatTbleDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDofatTble = CType(Me.Table,DofatTbleDataTable)
        End Sub

    End Class

    Public Delegate Sub DofatTbleRowChangeEventHandler(ByVal sender As Object, ByVal e As DofatTbleRowChangeEvent)

    Public Class DofatTbleRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DofatTbleRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DofatTbleRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DofatTbleRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
