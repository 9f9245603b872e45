Option Strict Off
Option Explicit On

' The parts of the typed DataSet's Snd_Sarf table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class Snd_SarfDataTable
        Inherits Global.System.Data.TypedTableBase(Of Snd_SarfRow)

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2966)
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
                Return Me.columnNumber2
            End Get
        End Property

        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber3
            End Get
        End Property

        Public ReadOnly Property SandNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText4
            End Get
        End Property

        Public ReadOnly Property DatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount5
            End Get
        End Property

        Public ReadOnly Property DatTxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText6
            End Get
        End Property

        Public ReadOnly Property NamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText7
            End Get
        End Property

        Public ReadOnly Property AmelIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber9
            End Get
        End Property

        Public ReadOnly Property AqarIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber10
            End Get
        End Property

        Public ReadOnly Property MalkIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber11
            End Get
        End Property

        Public ReadOnly Property NaqdyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlag12
            End Get
        End Property

        Public ReadOnly Property PayWayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText13
            End Get
        End Property

        Public ReadOnly Property SheqNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText14
            End Get
        End Property

        Public ReadOnly Property BankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText15
            End Get
        End Property

        Public ReadOnly Property SheqDatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount16
            End Get
        End Property

        Public ReadOnly Property ComisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate18
            End Get
        End Property

        Public ReadOnly Property MountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate19
            End Get
        End Property

        Public ReadOnly Property TypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText21
            End Get
        End Property

        Public ReadOnly Property Dat_NowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount22
            End Get
        End Property

        Public ReadOnly Property AqarNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText23
            End Get
        End Property

        Public ReadOnly Property AqarNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText24
            End Get
        End Property

        Public ReadOnly Property MalkNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText25
            End Get
        End Property

        Public ReadOnly Property MalkNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText26
            End Get
        End Property

        Public ReadOnly Property AqarIdMultiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText28
            End Get
        End Property

        Public ReadOnly Property AmelNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText29
            End Get
        End Property

        Public ReadOnly Property AmelNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnText30
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Snd_SarfRow
            Get
                Return CType(Me.Rows(index),Snd_SarfRow)
            End Get
        End Property

        Public Overloads Sub AddSnd_SarfRow(ByVal row As Snd_SarfRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindBySandID(ByVal SandID As Integer) As Snd_SarfRow
            Return CType(Me.Rows.Find(New Object() {SandID}),Snd_SarfRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Snd_SarfDataTable = CType(MyBase.Clone,Snd_SarfDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Snd_SarfDataTable()
        End Function

    End Class

    Partial Public Class Snd_SarfRow
        Inherits Global.System.Data.DataRow

        Private tableSnd_Sarf As Snd_SarfDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSnd_Sarf = CType(Me.Table,Snd_SarfDataTable)
        End Sub

    End Class

    Public Delegate Sub Snd_SarfRowChangeEventHandler(ByVal sender As Object, ByVal e As Snd_SarfRowChangeEvent)

    Public Class Snd_SarfRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Snd_SarfRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Snd_SarfRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Snd_SarfRow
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
