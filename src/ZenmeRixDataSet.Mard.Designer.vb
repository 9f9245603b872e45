Option Strict Off
Option Explicit On

' The parts of the typed DataSet's Mard table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class MardDataTable
        Inherits Global.System.Data.TypedTableBase(Of MardRow)

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2718)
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

        Public ReadOnly Property AqarIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Y0c1BDh3GsC
            End Get
        End Property

        Public ReadOnly Property BranchIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.TaY1BM2jt1H
            End Get
        End Property

        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dX31BcbvFNa
            End Get
        End Property

        Public ReadOnly Property AqarNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.EMB1BdmLckb
            End Get
        End Property

        Public ReadOnly Property SakNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.WbD1BukWSAL
            End Get
        End Property

        Public ReadOnly Property DatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Cbf1BSYsFih
            End Get
        End Property

        Public ReadOnly Property DatTxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.u8I1BokEQeP
            End Get
        End Property

        Public ReadOnly Property AqarStatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.O311BpBAlAK
            End Get
        End Property

        Public ReadOnly Property WaghhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.DLb1BURE3dw
            End Get
        End Property

        Public ReadOnly Property TabeqNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.cfB1B3fWytX
            End Get
        End Property

        Public ReadOnly Property MoagrahColumn() As Global.System.Data.DataColumn
            Get
                Return Me.ay71BWOe6jL
            End Get
        End Property

        Public ReadOnly Property SomPricColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Oqp1BBN2cmE
            End Get
        End Property

        Public ReadOnly Property EgarPricColumn() As Global.System.Data.DataColumn
            Get
                Return Me.gKj1B2PI6kM
            End Get
        End Property

        Public ReadOnly Property MesahColumn() As Global.System.Data.DataColumn
            Get
                Return Me.aCP1BTsTuVV
            End Get
        End Property

        Public ReadOnly Property NotsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.uaR1BJdKDBL
            End Get
        End Property

        Public ReadOnly Property AqarAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Hl61B78Peqe
            End Get
        End Property

        Public ReadOnly Property LinkLoctionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.cq21B8gZDD8
            End Get
        End Property

        Public ReadOnly Property TashtebTypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.IQ51BtGqlIL
            End Get
        End Property

        Public ReadOnly Property TakeefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.GXA1Bmnd4GB
            End Get
        End Property

        Public ReadOnly Property RomAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.BCP1BjumRvU
            End Get
        End Property

        Public ReadOnly Property MtofrRomAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.sdk1B69bwEo
            End Get
        End Property

        Public ReadOnly Property MdakhlAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.jjn1BEcPeF1
            End Get
        End Property

        Public ReadOnly Property HamamatAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.lN21Bn9YiDU
            End Get
        End Property

        Public ReadOnly Property KahrbaAdadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.FLr1BHsqdsi
            End Get
        End Property

        Public ReadOnly Property Dat_NowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.PAq1B0pAXTa
            End Get
        End Property

        Public ReadOnly Property VatTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.OHh1BYTUcfg
            End Get
        End Property

        Public ReadOnly Property AkdNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Spg1BqYlWCB
            End Get
        End Property

        Public ReadOnly Property MalkNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.XVc1BeA6kue
            End Get
        End Property

        Public ReadOnly Property MalkNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.KTB1BK2uSyS
            End Get
        End Property

        Public ReadOnly Property AmelNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.O1k1BLgw9Lc
            End Get
        End Property

        Public ReadOnly Property AmelNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.fd91BOcwOtS
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As MardRow
            Get
                Return CType(Me.Rows(index),MardRow)
            End Get
        End Property

        Private columnHaka As Global.System.Data.DataColumn
        Private columnKahrbaa As Global.System.Data.DataColumn
        Private columnIsTakeef As Global.System.Data.DataColumn
        Private columnAmarNo As Global.System.Data.DataColumn
        Private columnMarakez As Global.System.Data.DataColumn
        Private columnIsMoagrah As Global.System.Data.DataColumn
        Private columnMalkNam As Global.System.Data.DataColumn
        Private columnPricEgar As Global.System.Data.DataColumn

        Private Sub InitClass()
            Me.Y0c1BDh3GsC = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4758), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Y0c1BDh3GsC)
            Me.Nxh1B9KIoaW = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(62134), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Nxh1B9KIoaW)
            Me.TaY1BM2jt1H = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4774), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.TaY1BM2jt1H)
            Me.dX31BcbvFNa = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4794), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dX31BcbvFNa)
            Me.EMB1BdmLckb = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7954), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.EMB1BdmLckb)
            Me.x761BVc6PDy = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(62154), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.x761BVc6PDy)
            Me.WbD1BukWSAL = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8010), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.WbD1BukWSAL)
            Me.Cbf1BSYsFih = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8024), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Cbf1BSYsFih)
            Me.u8I1BokEQeP = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8034), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.u8I1BokEQeP)
            Me.O311BpBAlAK = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8048), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.O311BpBAlAK)
            Me.DLb1BURE3dw = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8068), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.DLb1BURE3dw)
            Me.cfB1B3fWytX = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(62176), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.cfB1B3fWytX)
            Me.ay71BWOe6jL = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8082), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.ay71BWOe6jL)
            Me.Oqp1BBN2cmE = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8100), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Oqp1BBN2cmE)
            Me.gKj1B2PI6kM = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8118), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.gKj1B2PI6kM)
            Me.aCP1BTsTuVV = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8210), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.aCP1BTsTuVV)
            Me.uaR1BJdKDBL = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8224), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.uaR1BJdKDBL)
            Me.Hl61B78Peqe = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8306), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Hl61B78Peqe)
            Me.cq21B8gZDD8 = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8324), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.cq21B8gZDD8)
            Me.IQ51BtGqlIL = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8368), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.IQ51BtGqlIL)
            Me.GXA1Bmnd4GB = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8406), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.GXA1Bmnd4GB)
            Me.BCP1BjumRvU = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8472), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.BCP1BjumRvU)
            Me.sdk1B69bwEo = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8488), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.sdk1B69bwEo)
            Me.jjn1BEcPeF1 = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51642), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.jjn1BEcPeF1)
            Me.lN21Bn9YiDU = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51688), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.lN21Bn9YiDU)
            Me.FLr1BHsqdsi = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(52320), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.FLr1BHsqdsi)
            Me.PAq1B0pAXTa = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4858), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.PAq1B0pAXTa)
            Me.OHh1BYTUcfg = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8600), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.OHh1BYTUcfg)
            Me.Spg1BqYlWCB = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8616), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Spg1BqYlWCB)
            Me.XVc1BeA6kue = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8630), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.XVc1BeA6kue)
            Me.KTB1BK2uSyS = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8646), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.KTB1BK2uSyS)
            Me.O1k1BLgw9Lc = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8666), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.O1k1BLgw9Lc)
            Me.fd91BOcwOtS = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8682), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.fd91BOcwOtS)
            Me.Qhe1BRRqHM9 = New Global.System.Data.DataColumn(Global.AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(52344), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Qhe1BRRqHM9)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(404516), New Global.System.Data.DataColumn() {Me.Y0c1BDh3GsC}, true))
            Me.Y0c1BDh3GsC.AutoIncrement = true
            Me.Y0c1BDh3GsC.AutoIncrementSeed = -1
            Me.Y0c1BDh3GsC.AutoIncrementStep = -1
            Me.Y0c1BDh3GsC.AllowDBNull = false
            Me.Y0c1BDh3GsC.Unique = true
            Me.EMB1BdmLckb.MaxLength = 20
            Me.x761BVc6PDy.MaxLength = 25
            Me.WbD1BukWSAL.MaxLength = 15
            Me.u8I1BokEQeP.MaxLength = 10
            Me.O311BpBAlAK.MaxLength = 20
            Me.DLb1BURE3dw.MaxLength = 20
            Me.uaR1BJdKDBL.MaxLength = 200
            Me.Hl61B78Peqe.MaxLength = 10
            Me.cq21B8gZDD8.MaxLength = 1073741823
            Me.IQ51BtGqlIL.MaxLength = 10
            Me.FLr1BHsqdsi.MaxLength = 10
            Me.Spg1BqYlWCB.MaxLength = 20
            Me.XVc1BeA6kue.MaxLength = 20
            Me.KTB1BK2uSyS.MaxLength = 60
            Me.O1k1BLgw9Lc.MaxLength = 20
            Me.fd91BOcwOtS.MaxLength = 60
            Me.Qhe1BRRqHM9.MaxLength = 60
            Me.columnHaka = New Global.System.Data.DataColumn("Haka", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaka)
            Me.columnKahrbaa = New Global.System.Data.DataColumn("Kahrbaa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKahrbaa)
            Me.columnIsTakeef = New Global.System.Data.DataColumn("IsTakeef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsTakeef)
            Me.columnAmarNo = New Global.System.Data.DataColumn("AmarNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmarNo)
            Me.columnMarakez = New Global.System.Data.DataColumn("Marakez", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarakez)
            Me.columnIsMoagrah = New Global.System.Data.DataColumn("IsMoagrah", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsMoagrah)
            Me.columnMalkNam = New Global.System.Data.DataColumn("MalkNam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalkNam)
            Me.columnPricEgar = New Global.System.Data.DataColumn("PricEgar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPricEgar)
        End Sub

        Public Function NewMardRow() As MardRow
            Return CType(Me.NewRow,MardRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MardRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MardRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MardRowChanged(Me, New MardRowChangeEvent(CType(e.Row,MardRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MardRowChanging(Me, New MardRowChangeEvent(CType(e.Row,MardRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MardRowDeleted(Me, New MardRowChangeEvent(CType(e.Row,MardRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MardRowDeleting(Me, New MardRowChangeEvent(CType(e.Row,MardRow), e.Action))
        End Sub

        Public Sub RemoveMardRow(ByVal row As MardRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    Partial Public Class MardRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMard = CType(Me.Table,MardDataTable)
        End Sub

    End Class

    Public Delegate Sub MardRowChangeEventHandler(ByVal sender As Object, ByVal e As MardRowChangeEvent)

    Public Class MardRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MardRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MardRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MardRow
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
