Option Strict Off
Option Explicit On

' The parts of the typed DataSet's Motakhrat table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class MotakhratDataTable
        Inherits Global.System.Data.TypedTableBase(Of MotakhratRow)

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2808)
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

        Public ReadOnly Property AqarIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInteger1
            End Get
        End Property

        Public ReadOnly Property MalkIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInteger2
            End Get
        End Property

        Public ReadOnly Property AmelIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInteger3
            End Get
        End Property

        Public ReadOnly Property BranchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInteger4
            End Get
        End Property

        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInteger5
            End Get
        End Property

        Public ReadOnly Property DatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlag1
            End Get
        End Property

        Public ReadOnly Property MountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property

        Public ReadOnly Property BayanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText1
            End Get
        End Property

        Public ReadOnly Property TypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText2
            End Get
        End Property

        Public ReadOnly Property SandNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText3
            End Get
        End Property

        Public ReadOnly Property DatSandColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlag2
            End Get
        End Property

        Public ReadOnly Property DatSandTxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText4
            End Get
        End Property

        Public ReadOnly Property NamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText5
            End Get
        End Property

        Public ReadOnly Property NaqdyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property

        Public ReadOnly Property SheqNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText6
            End Get
        End Property

        Public ReadOnly Property BankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText7
            End Get
        End Property

        Public ReadOnly Property SheqDatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlag3
            End Get
        End Property

        Public ReadOnly Property SheqDattxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText8
            End Get
        End Property

        Public ReadOnly Property Dat_NowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlag4
            End Get
        End Property

        Public ReadOnly Property AqarNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText9
            End Get
        End Property

        Public ReadOnly Property AqarNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText10
            End Get
        End Property

        Public ReadOnly Property MalkNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText11
            End Get
        End Property

        Public ReadOnly Property MalkNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText12
            End Get
        End Property

        Public ReadOnly Property AmelNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText13
            End Get
        End Property

        Public ReadOnly Property AmelNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText14
            End Get
        End Property

        Public ReadOnly Property AqarIdMultiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText15
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As MotakhratRow
            Get
                Return CType(Me.Rows(index),MotakhratRow)
            End Get
        End Property

        Public Overloads Sub AddMotakhratRow(ByVal row As MotakhratRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByID(ByVal ID As Integer) As MotakhratRow
            Return CType(Me.Rows.Find(New Object() {ID}),MotakhratRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MotakhratDataTable = CType(MyBase.Clone,MotakhratDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MotakhratDataTable()
        End Function

    End Class

    Partial Public Class MotakhratRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMotakhrat = CType(Me.Table,MotakhratDataTable)
        End Sub

    End Class

    Public Delegate Sub MotakhratRowChangeEventHandler(ByVal sender As Object, ByVal e As MotakhratRowChangeEvent)

    Public Class MotakhratRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MotakhratRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MotakhratRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MotakhratRow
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
