Option Strict Off
Option Explicit On

' The parts of the typed DataSet's Servc_Fil table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class Servc_FilDataTable
        Inherits Global.System.Data.TypedTableBase(Of Servc_FilRow)

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2892)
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
                Return Me.Fbo1tPFNIx7
            End Get
        End Property

        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.l1h1tIMNkkV
            End Get
        End Property

        Public ReadOnly Property DatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.K581tZbonCH
            End Get
        End Property

        Public ReadOnly Property DatTxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Ui11tbwDOdK
            End Get
        End Property

        Public ReadOnly Property MountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.e5l1tshJfYn
            End Get
        End Property

        Public ReadOnly Property AqarIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Y4g1tAdFsSk
            End Get
        End Property

        Public ReadOnly Property AmelIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.zLY1tFFdn21
            End Get
        End Property

        Public ReadOnly Property MalkIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Rmr1tvbZJkY
            End Get
        End Property

        Public ReadOnly Property TypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.k2Q1tkZ5H5Q
            End Get
        End Property

        Public ReadOnly Property Dat_NowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.FSD1tyDIIKZ
            End Get
        End Property

        Public ReadOnly Property AqarNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.tPr1tfATp8c
            End Get
        End Property

        Public ReadOnly Property AqarNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.xgw1treaOoj
            End Get
        End Property

        Public ReadOnly Property MalkNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Bln1th9drRg
            End Get
        End Property

        Public ReadOnly Property MalkNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.LII1tlVtLDo
            End Get
        End Property

        Public ReadOnly Property AmelNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.NHs1t4r7o2p
            End Get
        End Property

        Public ReadOnly Property AmelNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.fJQ1tacZ4Vb
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Servc_FilRow
            Get
                Return CType(Me.Rows(index),Servc_FilRow)
            End Get
        End Property

        Public Event Servc_FilRowChanging As Servc_FilRowChangeEventHandler

        Public Event Servc_FilRowChanged As Servc_FilRowChangeEventHandler

        Public Event Servc_FilRowDeleting As Servc_FilRowChangeEventHandler

        Public Event Servc_FilRowDeleted As Servc_FilRowChangeEventHandler

        Public Overloads Sub AddServc_FilRow(ByVal row As Servc_FilRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Servc_FilDataTable = CType(MyBase.Clone,Servc_FilDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Servc_FilDataTable()
        End Function

    End Class

    Partial Public Class Servc_FilRow
        Inherits Global.System.Data.DataRow

        Private tableServc_Fil As Servc_FilDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableServc_Fil = CType(Me.Table,Servc_FilDataTable)
        End Sub

    End Class

    Public Delegate Sub Servc_FilRowChangeEventHandler(ByVal sender As Object, ByVal e As Servc_FilRowChangeEvent)

    Public Class Servc_FilRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Servc_FilRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Servc_FilRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Servc_FilRow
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
