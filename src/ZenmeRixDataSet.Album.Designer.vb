Option Strict Off
Option Explicit On

' The parts of the typed DataSet's Album table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class AlbumDataTable
        Inherits Global.System.Data.TypedTableBase(Of AlbumRow)

        Private columnBranchID As Global.System.Data.DataColumn
        Private columnItemID As Global.System.Data.DataColumn
        Private columnTypID As Global.System.Data.DataColumn
        Private columnPiccount As Global.System.Data.DataColumn
        Private columnMalkID As Global.System.Data.DataColumn
        Private columnSernumTx As Global.System.Data.DataColumn
        Private columnSubSernum As Global.System.Data.DataColumn
        Private columnNamFile As Global.System.Data.DataColumn
        Private columnPicFile As Global.System.Data.DataColumn
        Private columnID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2502)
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

        Public ReadOnly Property MalkIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMalkID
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As AlbumRow
            Get
                Return CType(Me.Rows(index),AlbumRow)
            End Get
        End Property

        Public Event AlbumRowChanging As AlbumRowChangeEventHandler

        Public Event AlbumRowChanged As AlbumRowChangeEventHandler

        Public Event AlbumRowDeleting As AlbumRowChangeEventHandler

        Public Event AlbumRowDeleted As AlbumRowChangeEventHandler

        Public Overloads Sub AddAlbumRow(ByVal row As AlbumRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByID(ByVal ID As Integer) As AlbumRow
            Return CType(Me.Rows.Find(New Object() {ID}),AlbumRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AlbumDataTable = CType(MyBase.Clone,AlbumDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AlbumDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnBranchID = MyBase.Columns("BranchID")
            Me.columnItemID = MyBase.Columns("ItemID")
            Me.columnTypID = MyBase.Columns("TypID")
            Me.columnPiccount = MyBase.Columns("Piccount")
            Me.columnMalkID = MyBase.Columns("MalkID")
            Me.columnSernumTx = MyBase.Columns("SernumTx")
            Me.columnSubSernum = MyBase.Columns("SubSernum")
            Me.columnNamFile = MyBase.Columns("NamFile")
            Me.columnPicFile = MyBase.Columns("PicFile")
            Me.columnID = MyBase.Columns("ID")
            Me.columnImgNo = MyBase.Columns("ImgNo")
            Me.columnTyp = MyBase.Columns("Typ")
            Me.columnAqarID = MyBase.Columns("AqarID")
        End Sub

        Private columnImgNo As Global.System.Data.DataColumn
        Private columnTyp As Global.System.Data.DataColumn
        Private columnAqarID As Global.System.Data.DataColumn

        Private Sub InitClass()
            Me.columnBranchID = New Global.System.Data.DataColumn("BranchID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranchID)
            Me.columnItemID = New Global.System.Data.DataColumn("ItemID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnItemID)
            Me.columnTypID = New Global.System.Data.DataColumn("TypID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypID)
            Me.columnPiccount = New Global.System.Data.DataColumn("Piccount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPiccount)
            Me.columnMalkID = New Global.System.Data.DataColumn("MalkID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalkID)
            Me.columnSernumTx = New Global.System.Data.DataColumn("SernumTx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSernumTx)
            Me.columnSubSernum = New Global.System.Data.DataColumn("SubSernum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubSernum)
            Me.columnNamFile = New Global.System.Data.DataColumn("NamFile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNamFile)
            Me.columnPicFile = New Global.System.Data.DataColumn("PicFile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicFile)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnImgNo = New Global.System.Data.DataColumn("ImgNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImgNo)
            Me.columnTyp = New Global.System.Data.DataColumn("Typ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyp)
            Me.columnAqarID = New Global.System.Data.DataColumn("AqarID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarID)
        End Sub

        Public Function NewAlbumRow() As AlbumRow
            Return CType(Me.NewRow,AlbumRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AlbumRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AlbumRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AlbumRowChanged(Me, New AlbumRowChangeEvent(CType(e.Row,AlbumRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AlbumRowChanging(Me, New AlbumRowChangeEvent(CType(e.Row,AlbumRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AlbumRowDeleted(Me, New AlbumRowChangeEvent(CType(e.Row,AlbumRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AlbumRowDeleting(Me, New AlbumRowChangeEvent(CType(e.Row,AlbumRow), e.Action))
        End Sub

        Public Sub RemoveAlbumRow(ByVal row As AlbumRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    Partial Public Class AlbumRow
        Inherits Global.System.Data.DataRow

        Private tableAlbum As AlbumDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAlbum = CType(Me.Table,AlbumDataTable)
        End Sub

    End Class

    Public Delegate Sub AlbumRowChangeEventHandler(ByVal sender As Object, ByVal e As AlbumRowChangeEvent)

    Public Class AlbumRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As AlbumRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As AlbumRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As AlbumRow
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
