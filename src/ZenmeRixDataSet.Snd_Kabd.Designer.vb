Option Strict Off
Option Explicit On

' The parts of the typed DataSet's Snd_Kabd table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class Snd_KabdDataTable
        Inherits Global.System.Data.TypedTableBase(Of Snd_KabdRow)

        Public Sub New()
            MyBase.New
            Me.TableName = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(2946)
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
                Return Me.dIu1mcjo58u
            End Get
        End Property

        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.hE31md3Auv2
            End Get
        End Property

        Public ReadOnly Property SandNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.N051mVNywOV
            End Get
        End Property

        Public ReadOnly Property DatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.VbN1muDyJI6
            End Get
        End Property

        Public ReadOnly Property DatTxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.egK1mS76ryd
            End Get
        End Property

        Public ReadOnly Property NamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.HZq1mosWkuj
            End Get
        End Property

        Public ReadOnly Property AmelIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.oq61mpDcFCa
            End Get
        End Property

        Public ReadOnly Property AqarIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.m9W1mUt2ms9
            End Get
        End Property

        Public ReadOnly Property MalkIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.fdU1m3f4Itw
            End Get
        End Property

        Public ReadOnly Property DofatIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.aIb1mWbBeJA
            End Get
        End Property

        Public ReadOnly Property NaqdyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.GxF1mBVoBno
            End Get
        End Property

        Public ReadOnly Property PayWayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.iHb1m2xUbx0
            End Get
        End Property

        Public ReadOnly Property SheqNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.aVp1mTuqooX
            End Get
        End Property

        Public ReadOnly Property BankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.mcC1mJSUIwl
            End Get
        End Property

        Public ReadOnly Property SheqDatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.SR01m7p1Yxi
            End Get
        End Property

        Public ReadOnly Property MountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.rPU1mt71i5T
            End Get
        End Property

        Public ReadOnly Property AkdNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.TDl1mjioJFU
            End Get
        End Property

        Public ReadOnly Property TypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.LmN1mEcynh2
            End Get
        End Property

        Public ReadOnly Property Dat_NowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.uaR1mHK3Icw
            End Get
        End Property

        Public ReadOnly Property VatTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.HPh1m0sZ9WH
            End Get
        End Property

        Public ReadOnly Property AqarNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.B4j1mYf20xK
            End Get
        End Property

        Public ReadOnly Property AqarNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.yg21mqXjibO
            End Get
        End Property

        Public ReadOnly Property AqarIdMultiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.jHu1menWmFT
            End Get
        End Property

        Public ReadOnly Property MalkNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.He51mRabf0U
            End Get
        End Property

        Public ReadOnly Property MalkNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.G8K1mGeIcjK
            End Get
        End Property

        Public ReadOnly Property AmelNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.UuU1mQWvF0x
            End Get
        End Property

        Public ReadOnly Property AmelNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.STd1m5AWQ06
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Snd_KabdRow
            Get
                Return CType(Me.Rows(index),Snd_KabdRow)
            End Get
        End Property

        Public Overloads Sub AddSnd_KabdRow(ByVal row As Snd_KabdRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindBySandID(ByVal SandID As Integer) As Snd_KabdRow
            Return CType(Me.Rows.Find(New Object() {SandID}),Snd_KabdRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Snd_KabdDataTable = CType(MyBase.Clone,Snd_KabdDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Snd_KabdDataTable()
        End Function

        Friend Sub InitVars()
            Me.RA31mM3xbDr = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45490))
            Me.dIu1mcjo58u = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4774))
            Me.hE31md3Auv2 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4794))
            Me.N051mVNywOV = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45506))
            Me.VbN1muDyJI6 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8024))
            Me.egK1mS76ryd = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8034))
            Me.HZq1mosWkuj = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(68750))
            Me.oq61mpDcFCa = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25800))
            Me.m9W1mUt2ms9 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4758))
            Me.fdU1m3f4Itw = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4742))
            Me.aIb1mWbBeJA = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44222))
            Me.GxF1mBVoBno = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(74646))
            Me.iHb1m2xUbx0 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26516))
            Me.aVp1mTuqooX = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(74660))
            Me.mcC1mJSUIwl = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3160))
            Me.SR01m7p1Yxi = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(74676))
            Me.TA31m8CZyKx = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(89252))
            Me.rPU1mt71i5T = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(74578))
            Me.QIv1mmh3GN3 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(89274))
            Me.TDl1mjioJFU = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8616))
            Me.H6V1m6Na3uC = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45382))
            Me.LmN1mEcynh2 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4828))
            Me.Bl01mnRtWN5 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(89290))
            Me.uaR1mHK3Icw = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4858))
            Me.HPh1m0sZ9WH = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8600))
            Me.B4j1mYf20xK = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7954))
            Me.yg21mqXjibO = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7970))
            Me.jHu1menWmFT = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44420))
            Me.cHc1mKuGX3o = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(89308))
            Me.pLQ1mLF1cph = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44504))
            Me.R641mOZFZQy = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44518))
            Me.He51mRabf0U = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8630))
            Me.G8K1mGeIcjK = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8646))
            Me.UuU1mQWvF0x = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8666))
            Me.STd1m5AWQ06 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8682))
            Me.dZ01mCa9ne6 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(89336))
            Me.wBM1mwg8XR5 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(89354))
            Me.l3J1mz8EgUy = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(89378))
            Me.xvq1jPlWmLf = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(89398))
            Me.UFh1jIlWJZO = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(89422))
            Me.columnMoqabl = MyBase.Columns("Moqabl")
            Me.columnSand_No = MyBase.Columns("Sand_No")
            Me.columnReiptDat = MyBase.Columns("ReiptDat")
            Me.columnPayMtNum = MyBase.Columns("PayMtNum")
            Me.columnPayCheqDat = MyBase.Columns("PayCheqDat")
            Me.columnSheqDatTx = MyBase.Columns("SheqDatTx")
            Me.columnPayDsc = MyBase.Columns("PayDsc")
            Me.columnAKDDsc = MyBase.Columns("AKDDsc")
            Me.columnAmelNameA = MyBase.Columns("AmelNameA")
            Me.columnMalkNameA = MyBase.Columns("MalkNameA")
            Me.columnAqarNameA = MyBase.Columns("AqarNameA")
            Me.columnNoted = MyBase.Columns("Noted")
            Me.columnBnk1 = MyBase.Columns("Bnk1")
            Me.columnMountPy = MyBase.Columns("MountPy")
            Me.columnID_On = MyBase.Columns("ID_On")
            Me.columnType = MyBase.Columns("Type")
            Me.columnDofat_ID_Multi = MyBase.Columns("Dofat_ID_Multi")
            Me.columnAqar_ID_Multi = MyBase.Columns("Aqar_ID_Multi")
            Me.columnMontLabl = MyBase.Columns("MontLabl")
        End Sub

    End Class

    Partial Public Class Snd_KabdRow
        Inherits Global.System.Data.DataRow

        Private tableSnd_Kabd As Snd_KabdDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSnd_Kabd = CType(Me.Table,Snd_KabdDataTable)
        End Sub

    End Class

    Public Delegate Sub Snd_KabdRowChangeEventHandler(ByVal sender As Object, ByVal e As Snd_KabdRowChangeEvent)

    Public Class Snd_KabdRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Snd_KabdRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Snd_KabdRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Snd_KabdRow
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
