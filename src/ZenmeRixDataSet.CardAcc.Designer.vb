Option Strict Off
Option Explicit On

' The parts of the typed DataSet's CardAcc table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class CardAccDataTable
        Inherits Global.System.Data.TypedTableBase(Of CardAccRow)

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2546)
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

        Public ReadOnly Property BranchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBranchID
            End Get
        End Property

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CardAccRowDeleting(Me, New CardAccRowChangeEvent(CType(e.Row,CardAccRow), e.Action))
        End Sub

        Public Sub RemoveCardAccRow(ByVal row As CardAccRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    Partial Public Class CardAccRow
        Inherits Global.System.Data.DataRow

        Private tableCardAcc As CardAccDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCardAcc = CType(Me.Table,CardAccDataTable)
        End Sub

    End Class

    Public Delegate Sub CardAccRowChangeEventHandler(ByVal sender As Object, ByVal e As CardAccRowChangeEvent)

    Public Class CardAccRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CardAccRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CardAccRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CardAccRow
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
