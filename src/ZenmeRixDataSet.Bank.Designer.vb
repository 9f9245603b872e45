Option Strict Off
Option Explicit On

' The parts of the typed DataSet's Bank table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class BankDataTable
        Inherits Global.System.Data.TypedTableBase(Of BankRow)

        Private columnSec_Key As Global.System.Data.DataColumn
        Private columnDescription As Global.System.Data.DataColumn
        Private columnBnk_ID As Global.System.Data.DataColumn
        Private columnBnk_Bank As Global.System.Data.DataColumn
        Private columnName As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3160)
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

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As BankRow
            Get
                Return CType(Me.Rows(index),BankRow)
            End Get
        End Property

        Public Event BankRowChanging As BankRowChangeEventHandler

        Public Event BankRowChanged As BankRowChangeEventHandler

        Public Event BankRowDeleting As BankRowChangeEventHandler

        Public Event BankRowDeleted As BankRowChangeEventHandler

        Public Overloads Sub AddBankRow(ByVal row As BankRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindBySec_Key(ByVal Sec_Key As Integer) As BankRow
            Return CType(Me.Rows.Find(New Object() {Sec_Key}),BankRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BankDataTable = CType(MyBase.Clone,BankDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BankDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnSec_Key = MyBase.Columns("Sec_Key")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnBnk_ID = MyBase.Columns("Bnk_ID")
            Me.columnBnk_Bank = MyBase.Columns("Bnk_Bank")
            Me.columnName = MyBase.Columns("Name")
            Me.columnMoney_Name = MyBase.Columns("Money_Name")
            Me.columnNAM = MyBase.Columns("NAM")
            Me.columnBank_T = MyBase.Columns("Bank_T")
            Me.columnNamA = MyBase.Columns("NamA")
            Me.columnBankName = MyBase.Columns("BankName")
        End Sub

        Private columnMoney_Name As Global.System.Data.DataColumn
        Private columnNAM As Global.System.Data.DataColumn
        Private columnBank_T As Global.System.Data.DataColumn
        Private columnNamA As Global.System.Data.DataColumn
        Private columnBankName As Global.System.Data.DataColumn

        Private Sub InitClass()
            Me.columnSec_Key = New Global.System.Data.DataColumn("Sec_Key", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSec_Key)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnBnk_ID = New Global.System.Data.DataColumn("Bnk_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBnk_ID)
            Me.columnBnk_Bank = New Global.System.Data.DataColumn("Bnk_Bank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBnk_Bank)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSec_Key}, true))
            Me.columnSec_Key.AutoIncrement = true
            Me.columnSec_Key.AutoIncrementSeed = -1
            Me.columnSec_Key.AutoIncrementStep = -1
            Me.columnSec_Key.AllowDBNull = false
            Me.columnSec_Key.Unique = true
            Me.columnMoney_Name = New Global.System.Data.DataColumn("Money_Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoney_Name)
            Me.columnNAM = New Global.System.Data.DataColumn("NAM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAM)
            Me.columnBank_T = New Global.System.Data.DataColumn("Bank_T", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBank_T)
            Me.columnNamA = New Global.System.Data.DataColumn("NamA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNamA)
            Me.columnBankName = New Global.System.Data.DataColumn("BankName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankName)
        End Sub

        Public Function NewBankRow() As BankRow
            Return CType(Me.NewRow,BankRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BankRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BankRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BankRowChanged(Me, New BankRowChangeEvent(CType(e.Row,BankRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BankRowChanging(Me, New BankRowChangeEvent(CType(e.Row,BankRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BankRowDeleted(Me, New BankRowChangeEvent(CType(e.Row,BankRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BankRowDeleting(Me, New BankRowChangeEvent(CType(e.Row,BankRow), e.Action))
        End Sub

        Public Sub RemoveBankRow(ByVal row As BankRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    Partial Public Class BankRow
        Inherits Global.System.Data.DataRow

        Private tableBank As BankDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBank = CType(Me.Table,BankDataTable)
        End Sub

    End Class

    Public Delegate Sub BankRowChangeEventHandler(ByVal sender As Object, ByVal e As BankRowChangeEvent)

    Public Class BankRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As BankRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As BankRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As BankRow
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
