Option Strict Off
Option Explicit On

' The parts of the typed DataSet's Mkhatat table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class MkhatatDataTable
        Inherits Global.System.Data.TypedTableBase(Of MkhatatRow)

        Private columnBranchID As Global.System.Data.DataColumn
        Private columnKhatat_Nw1 As Global.System.Data.DataColumn
        Private columnMkhatat_upuid As Global.System.Data.DataColumn
        Private columnMkhatat_Kod As Global.System.Data.DataColumn
        Private columnownerName As Global.System.Data.DataColumn
        Private columnMkhatat_Shmal_vl As Global.System.Data.DataColumn
        Private columnMkhatat_Jnob_vl As Global.System.Data.DataColumn
        Private columnMkhatat_Shrq_vl As Global.System.Data.DataColumn
        Private columnMkhatat_Grb_vl As Global.System.Data.DataColumn
        Private columnMkhatat_inc6h1Kod As Global.System.Data.DataColumn
        Private columnBldd_LL2 As Global.System.Data.DataColumn
        Private columnMkhatat_nts As Global.System.Data.DataColumn
        Private columnMkhatat_Adresat As Global.System.Data.DataColumn
        Private columnlocalnam_c2 As Global.System.Data.DataColumn
        Private columnlocalnam_b2 As Global.System.Data.DataColumn
        Private columnID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2746)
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

        Public ReadOnly Property BranchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBranchID
            End Get
        End Property

        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As MkhatatRow
            Get
                Return CType(Me.Rows(index),MkhatatRow)
            End Get
        End Property

        Public Event MkhatatRowChanging As MkhatatRowChangeEventHandler

        Public Event MkhatatRowChanged As MkhatatRowChangeEventHandler

        Public Event MkhatatRowDeleting As MkhatatRowChangeEventHandler

        Public Event MkhatatRowDeleted As MkhatatRowChangeEventHandler

        Public Overloads Sub AddMkhatatRow(ByVal row As MkhatatRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByID(ByVal ID As Integer) As MkhatatRow
            Return CType(Me.Rows.Find(New Object() {ID}),MkhatatRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MkhatatDataTable = CType(MyBase.Clone,MkhatatDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MkhatatDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnBranchID = MyBase.Columns("BranchID")
            Me.columnKhatat_Nw1 = MyBase.Columns("Khatat_Nw1")
            Me.columnMkhatat_upuid = MyBase.Columns("Mkhatat_upuid")
            Me.columnMkhatat_Kod = MyBase.Columns("Mkhatat_Kod")
            Me.columnownerName = MyBase.Columns("ownerName")
            Me.columnMkhatat_Shmal_vl = MyBase.Columns("Mkhatat_Shmal_vl")
            Me.columnMkhatat_Jnob_vl = MyBase.Columns("Mkhatat_Jnob_vl")
            Me.columnMkhatat_Shrq_vl = MyBase.Columns("Mkhatat_Shrq_vl")
            Me.columnMkhatat_Grb_vl = MyBase.Columns("Mkhatat_Grb_vl")
            Me.columnMkhatat_inc6h1Kod = MyBase.Columns("Mkhatat_inc6h1Kod")
            Me.columnBldd_LL2 = MyBase.Columns("Bldd_LL2")
            Me.columnMkhatat_nts = MyBase.Columns("Mkhatat_nts")
            Me.columnMkhatat_Adresat = MyBase.Columns("Mkhatat_Adresat")
            Me.columnlocalnam_c2 = MyBase.Columns("localnam_c2")
            Me.columnlocalnam_b2 = MyBase.Columns("localnam_b2")
            Me.columnID = MyBase.Columns("ID")
        End Sub

        Private Sub InitClass()
            Me.columnBranchID = New Global.System.Data.DataColumn("BranchID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranchID)
            Me.columnKhatat_Nw1 = New Global.System.Data.DataColumn("Khatat_Nw1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKhatat_Nw1)
            Me.columnMkhatat_upuid = New Global.System.Data.DataColumn("Mkhatat_upuid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMkhatat_upuid)
            Me.columnMkhatat_Kod = New Global.System.Data.DataColumn("Mkhatat_Kod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMkhatat_Kod)
            Me.columnownerName = New Global.System.Data.DataColumn("ownerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnownerName)
            Me.columnMkhatat_Shmal_vl = New Global.System.Data.DataColumn("Mkhatat_Shmal_vl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMkhatat_Shmal_vl)
            Me.columnMkhatat_Jnob_vl = New Global.System.Data.DataColumn("Mkhatat_Jnob_vl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMkhatat_Jnob_vl)
            Me.columnMkhatat_Shrq_vl = New Global.System.Data.DataColumn("Mkhatat_Shrq_vl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMkhatat_Shrq_vl)
            Me.columnMkhatat_Grb_vl = New Global.System.Data.DataColumn("Mkhatat_Grb_vl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMkhatat_Grb_vl)
            Me.columnMkhatat_inc6h1Kod = New Global.System.Data.DataColumn("Mkhatat_inc6h1Kod", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMkhatat_inc6h1Kod)
            Me.columnBldd_LL2 = New Global.System.Data.DataColumn("Bldd_LL2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBldd_LL2)
            Me.columnMkhatat_nts = New Global.System.Data.DataColumn("Mkhatat_nts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMkhatat_nts)
            Me.columnMkhatat_Adresat = New Global.System.Data.DataColumn("Mkhatat_Adresat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMkhatat_Adresat)
            Me.columnlocalnam_c2 = New Global.System.Data.DataColumn("localnam_c2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocalnam_c2)
            Me.columnlocalnam_b2 = New Global.System.Data.DataColumn("localnam_b2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocalnam_b2)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub

        Public Function NewMkhatatRow() As MkhatatRow
            Return CType(Me.NewRow,MkhatatRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MkhatatRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MkhatatRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MkhatatRowChanged(Me, New MkhatatRowChangeEvent(CType(e.Row,MkhatatRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MkhatatRowChanging(Me, New MkhatatRowChangeEvent(CType(e.Row,MkhatatRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MkhatatRowDeleted(Me, New MkhatatRowChangeEvent(CType(e.Row,MkhatatRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MkhatatRowDeleting(Me, New MkhatatRowChangeEvent(CType(e.Row,MkhatatRow), e.Action))
        End Sub

        Public Sub RemoveMkhatatRow(ByVal row As MkhatatRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    Partial Public Class MkhatatRow
        Inherits Global.System.Data.DataRow

        Private tableMkhatat As MkhatatDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMkhatat = CType(Me.Table,MkhatatDataTable)
        End Sub

    End Class

    Public Delegate Sub MkhatatRowChangeEventHandler(ByVal sender As Object, ByVal e As MkhatatRowChangeEvent)

    Public Class MkhatatRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MkhatatRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MkhatatRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MkhatatRow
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
