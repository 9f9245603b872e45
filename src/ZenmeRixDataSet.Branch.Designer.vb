Option Strict Off
Option Explicit On

' The parts of the typed DataSet's Branch table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class BranchDataTable
        Inherits Global.System.Data.TypedTableBase(Of BranchRow)

        Private columnID As Global.System.Data.DataColumn
        Private columnEditFlg As Global.System.Data.DataColumn
        Private columnBrnch_No As Global.System.Data.DataColumn
        Private columnEmp_Dat As Global.System.Data.DataColumn
        Private columnDatTx As Global.System.Data.DataColumn
        Private columnBrnch_BosNam As Global.System.Data.DataColumn
        Private columnEmp_Nam As Global.System.Data.DataColumn
        Private columnBrnch_Phon As Global.System.Data.DataColumn
        Private columnBrnch_Fax As Global.System.Data.DataColumn
        Private columnBrnch_Adres As Global.System.Data.DataColumn
        Private columnBranch_ID As Global.System.Data.DataColumn
        Private columnMerg As Global.System.Data.DataColumn
        Private columnCode As Global.System.Data.DataColumn
        Private columnarb_name As Global.System.Data.DataColumn
        Private columnParent As Global.System.Data.DataColumn
        Private columnBranch As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2530)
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

        Public ReadOnly Property DatTxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatTx
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As BranchRow
            Get
                Return CType(Me.Rows(index),BranchRow)
            End Get
        End Property

        Public Event BranchRowChanging As BranchRowChangeEventHandler

        Public Event BranchRowChanged As BranchRowChangeEventHandler

        Public Event BranchRowDeleting As BranchRowChangeEventHandler

        Public Event BranchRowDeleted As BranchRowChangeEventHandler

        Public Overloads Sub AddBranchRow(ByVal row As BranchRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByBranch_ID(ByVal Branch_ID As Integer) As BranchRow
            Return CType(Me.Rows.Find(New Object() {Branch_ID}),BranchRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BranchDataTable = CType(MyBase.Clone,BranchDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BranchDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnEditFlg = MyBase.Columns("EditFlg")
            Me.columnBrnch_No = MyBase.Columns("Brnch_No")
            Me.columnEmp_Dat = MyBase.Columns("Emp_Dat")
            Me.columnDatTx = MyBase.Columns("DatTx")
            Me.columnBrnch_BosNam = MyBase.Columns("Brnch_BosNam")
            Me.columnEmp_Nam = MyBase.Columns("Emp_Nam")
            Me.columnBrnch_Phon = MyBase.Columns("Brnch_Phon")
            Me.columnBrnch_Fax = MyBase.Columns("Brnch_Fax")
            Me.columnBrnch_Adres = MyBase.Columns("Brnch_Adres")
            Me.columnBranch_ID = MyBase.Columns("Branch_ID")
            Me.columnMerg = MyBase.Columns("Merg")
            Me.columnCode = MyBase.Columns("Code")
            Me.columnarb_name = MyBase.Columns("arb_name")
            Me.columnParent = MyBase.Columns("Parent")
            Me.columnBranch = MyBase.Columns("Branch")
        End Sub

        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnEditFlg = New Global.System.Data.DataColumn("EditFlg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditFlg)
            Me.columnBrnch_No = New Global.System.Data.DataColumn("Brnch_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrnch_No)
            Me.columnEmp_Dat = New Global.System.Data.DataColumn("Emp_Dat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmp_Dat)
            Me.columnDatTx = New Global.System.Data.DataColumn("DatTx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatTx)
            Me.columnBrnch_BosNam = New Global.System.Data.DataColumn("Brnch_BosNam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrnch_BosNam)
            Me.columnEmp_Nam = New Global.System.Data.DataColumn("Emp_Nam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmp_Nam)
            Me.columnBrnch_Phon = New Global.System.Data.DataColumn("Brnch_Phon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrnch_Phon)
            Me.columnBrnch_Fax = New Global.System.Data.DataColumn("Brnch_Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrnch_Fax)
            Me.columnBrnch_Adres = New Global.System.Data.DataColumn("Brnch_Adres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrnch_Adres)
            Me.columnBranch_ID = New Global.System.Data.DataColumn("Branch_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranch_ID)
            Me.columnMerg = New Global.System.Data.DataColumn("Merg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMerg)
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnarb_name = New Global.System.Data.DataColumn("arb_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnarb_name)
            Me.columnParent = New Global.System.Data.DataColumn("Parent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParent)
            Me.columnBranch = New Global.System.Data.DataColumn("Branch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranch)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBranch_ID}, true))
            Me.columnBranch_ID.AutoIncrement = true
            Me.columnBranch_ID.AutoIncrementSeed = -1
            Me.columnBranch_ID.AutoIncrementStep = -1
            Me.columnBranch_ID.AllowDBNull = false
            Me.columnBranch_ID.Unique = true
        End Sub

        Public Function NewBranchRow() As BranchRow
            Return CType(Me.NewRow,BranchRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BranchRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BranchRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BranchRowChanged(Me, New BranchRowChangeEvent(CType(e.Row,BranchRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BranchRowChanging(Me, New BranchRowChangeEvent(CType(e.Row,BranchRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BranchRowDeleted(Me, New BranchRowChangeEvent(CType(e.Row,BranchRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BranchRowDeleting(Me, New BranchRowChangeEvent(CType(e.Row,BranchRow), e.Action))
        End Sub

        Public Sub RemoveBranchRow(ByVal row As BranchRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    Partial Public Class BranchRow
        Inherits Global.System.Data.DataRow

        Private tableBranch As BranchDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBranch = CType(Me.Table,BranchDataTable)
        End Sub

    End Class

    Public Delegate Sub BranchRowChangeEventHandler(ByVal sender As Object, ByVal e As BranchRowChangeEvent)

    Public Class BranchRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As BranchRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As BranchRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As BranchRow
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
