Option Strict Off
Option Explicit On

' The parts of the typed DataSet's Bros table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class BrosDataTable
        Inherits Global.System.Data.TypedTableBase(Of BrosRow)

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

        Public ReadOnly Property BrosNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column2
            End Get
        End Property

        Public ReadOnly Property BrosNamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column3
            End Get
        End Property

        Public ReadOnly Property BrosIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column5
            End Get
        End Property

        Public ReadOnly Property MalkIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column6
            End Get
        End Property

        Public ReadOnly Property EgarPricColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column7
            End Get
        End Property

        Public ReadOnly Property VatTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column8
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As BrosRow
            Get
                Return CType(Me.Rows(index),BrosRow)
            End Get
        End Property

        Public Overloads Sub AddBrosRow(ByVal row As BrosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BrosDataTable = CType(MyBase.Clone,BrosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BrosDataTable()
        End Function

        Friend Sub InitVars()
            Me.column1 = MyBase.Columns("Selct")
            Me.column2 = MyBase.Columns("BrosNo")
            Me.column3 = MyBase.Columns("BrosNam")
            Me.column4 = MyBase.Columns("Serch")
            Me.column5 = MyBase.Columns("BrosID")
            Me.column6 = MyBase.Columns("MalkID")
            Me.column7 = MyBase.Columns("EgarPric")
            Me.column8 = MyBase.Columns("VatTax")
            Me.columnType = MyBase.Columns("Type")
            Me.columnShortGroub = MyBase.Columns("ShortGroub")
            Me.columnID = MyBase.Columns("ID")
        End Sub

        Private columnType As Global.System.Data.DataColumn
        Private columnShortGroub As Global.System.Data.DataColumn
        Private columnID As Global.System.Data.DataColumn

        Private Sub InitClass()
            Me.column1 = New Global.System.Data.DataColumn("Selct", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column1)
            Me.column2 = New Global.System.Data.DataColumn("BrosNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column2)
            Me.column3 = New Global.System.Data.DataColumn("BrosNam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column3)
            Me.column4 = New Global.System.Data.DataColumn("Serch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column4)
            Me.column5 = New Global.System.Data.DataColumn("BrosID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column5)
            Me.column6 = New Global.System.Data.DataColumn("MalkID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column6)
            Me.column7 = New Global.System.Data.DataColumn("EgarPric", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column7)
            Me.column8 = New Global.System.Data.DataColumn("VatTax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column8)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnShortGroub = New Global.System.Data.DataColumn("ShortGroub", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShortGroub)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
        End Sub

        Public Function NewBrosRow() As BrosRow
            Return CType(Me.NewRow,BrosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BrosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BrosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BrosRowChanged(Me, New BrosRowChangeEvent(CType(e.Row,BrosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BrosRowChanging(Me, New BrosRowChangeEvent(CType(e.Row,BrosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BrosRowDeleted(Me, New BrosRowChangeEvent(CType(e.Row,BrosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BrosRowDeleting(Me, New BrosRowChangeEvent(CType(e.Row,BrosRow), e.Action))
        End Sub

        Public Sub RemoveBrosRow(ByVal row As BrosRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    Partial Public Class BrosRow
        Inherits Global.System.Data.DataRow

        Private tableBros As BrosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBros = CType(Me.Table,BrosDataTable)
        End Sub

    End Class

    Public Delegate Sub BrosRowChangeEventHandler(ByVal sender As Object, ByVal e As BrosRowChangeEvent)

    Public Class BrosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As BrosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As BrosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As BrosRow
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
