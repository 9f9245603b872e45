Option Strict Off
Option Explicit On

' The parts of the typed DataSet's Shaqaqe table that its other files do not hold, in the generated shape.
Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class ShaqaqeDataTable
        Inherits Global.System.Data.TypedTableBase(Of ShaqaqeRow)

        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column4
            End Get
        End Property

        Public ReadOnly Property AqarNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column5
            End Get
        End Property

        Public ReadOnly Property SakNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column6
            End Get
        End Property

        Public ReadOnly Property AqarStatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column7
            End Get
        End Property

        Public ReadOnly Property WaghhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column8
            End Get
        End Property

        Public ReadOnly Property TashtebTypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column9
            End Get
        End Property

        Public ReadOnly Property AqarAgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column10
            End Get
        End Property

        Public ReadOnly Property MasadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column11
            End Get
        End Property

        Public ReadOnly Property TakeefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column12
            End Get
        End Property

        Public ReadOnly Property MesahColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column13
            End Get
        End Property

        Public ReadOnly Property TabeqNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column14
            End Get
        End Property

        Public ReadOnly Property MoagrahColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column15
            End Get
        End Property

        Public ReadOnly Property SomPricColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column16
            End Get
        End Property

        Public ReadOnly Property EgarPricColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column17
            End Get
        End Property

        Public ReadOnly Property MagalsAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column18
            End Get
        End Property

        Public ReadOnly Property NomAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column19
            End Get
        End Property

        Public ReadOnly Property MaishaAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column20
            End Get
        End Property

        Public ReadOnly Property MatabkhAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column21
            End Get
        End Property

        Public ReadOnly Property HamamataddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column22
            End Get
        End Property

        Public ReadOnly Property SharfataddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column23
            End Get
        End Property

        Public ReadOnly Property GrafsumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column24
            End Get
        End Property

        Public ReadOnly Property AqarTypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column25
            End Get
        End Property

        Public ReadOnly Property MatabkhRofofColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column26
            End Get
        End Property

        Public ReadOnly Property ScurtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column27
            End Get
        End Property

        Public ReadOnly Property GazeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column28
            End Get
        End Property

        Public ReadOnly Property KahrbaadadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column29
            End Get
        End Property

        Public ReadOnly Property AsasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column30
            End Get
        End Property

        Public ReadOnly Property AqarGhrdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column31
            End Get
        End Property

        Public ReadOnly Property LinkLoctionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column32
            End Get
        End Property

        Public ReadOnly Property NotsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column33
            End Get
        End Property

        Public ReadOnly Property Dat_NowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column34
            End Get
        End Property

        Public ReadOnly Property VatTaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column35
            End Get
        End Property

        Public ReadOnly Property AkdNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column36
            End Get
        End Property

        Public ReadOnly Property MalkNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column37
            End Get
        End Property

        Public ReadOnly Property MalkNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column38
            End Get
        End Property

        Public ReadOnly Property AmelNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column39
            End Get
        End Property

        Public ReadOnly Property AmelNamAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column40
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ShaqaqeRow
            Get
                Return CType(Me.Rows(index),ShaqaqeRow)
            End Get
        End Property

        Public Overloads Sub AddShaqaqeRow(ByVal row As ShaqaqeRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByAqarID(ByVal AqarID As Integer) As ShaqaqeRow
            Return CType(Me.Rows.Find(New Object() {AqarID}),ShaqaqeRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ShaqaqeDataTable = CType(MyBase.Clone,ShaqaqeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ShaqaqeDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnAqarID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4758))
            Me.columnAmaerID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(52278))
            Me.columnBranchID = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4774))
            Me.column4 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4794))
            Me.column5 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7954))
            Me.column6 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8010))
            Me.column7 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8048))
            Me.column8 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8068))
            Me.column9 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8368))
            Me.column10 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8306))
            Me.column11 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8392))
            Me.column12 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8406))
            Me.column13 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8210))
            Me.column14 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(62176))
            Me.column15 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8082))
            Me.column16 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8100))
            Me.column17 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8118))
            Me.column18 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51604))
            Me.column19 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51626))
            Me.column20 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(86350))
            Me.column21 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51664))
            Me.column22 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(86372))
            Me.column23 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(86396))
            Me.column24 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(86420))
            Me.column25 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(85004))
            Me.column26 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(86438))
            Me.column27 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(85040))
            Me.column28 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(85056))
            Me.column29 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(86466))
            Me.column30 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(85068))
            Me.column31 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8580))
            Me.column32 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8324))
            Me.column33 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8224))
            Me.column34 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4858))
            Me.column35 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8600))
            Me.column36 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8616))
            Me.column37 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8630))
            Me.column38 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8646))
            Me.column39 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8666))
            Me.column40 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8682))
            Me.column41 = MyBase.Columns(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(52344))
            Me.columnنوع_التسجيل = MyBase.Columns("نوع_التسجيل")
            Me.columnنوع_الملحق = MyBase.Columns("نوع_الملحق")
            Me.columnعدد_الملحق = MyBase.Columns("عدد_الملحق")
            Me.columnعداد_الملحقات = MyBase.Columns("عداد_الملحقات")
            Me.columnمغاسل = MyBase.Columns("مغاسل")
            Me.columnمطبخ = MyBase.Columns("مطبخ")
            Me.columnحمامات = MyBase.Columns("حمامات")
            Me.columnشرفات = MyBase.Columns("شرفات")
            Me.columnمعيشة = MyBase.Columns("معيشة")
            Me.columnغرف_النوم = MyBase.Columns("غرف_النوم")
            Me.columnغاز = MyBase.Columns("غاز")
            Me.columnحالة_العقار = MyBase.Columns("حالة_العقار")
            Me.columnنوع_التشطيب = MyBase.Columns("نوع_التشطيب")
            Me.columnالضريبة = MyBase.Columns("الضريبة")
            Me.columnسعر_الشراء = MyBase.Columns("سعر_الشراء")
            Me.columnواجهة_العمارة = MyBase.Columns("واجهة_العمارة")
            Me.columnواجهات_إضافية = MyBase.Columns("واجهات_إضافية")
            Me.columnملاحظات = MyBase.Columns("ملاحظات")
            Me.columnالسعر_المطلوب = MyBase.Columns("السعر_المطلوب")
            Me.columnتكييف = MyBase.Columns("تكييف")
            Me.columnالمساحة = MyBase.Columns("المساحة")
            Me.columnالعقار = MyBase.Columns("العقار")
            Me.columnمؤجرة = MyBase.Columns("مؤجرة")
            Me.columnمهندس = MyBase.Columns("مهندس")
            Me.columnالعمارة = MyBase.Columns("العمارة")
            Me.columnالعقد = MyBase.Columns("العقد")
            Me.columnAqarNam = MyBase.Columns("AqarNam")
            Me.columnPricE = MyBase.Columns("PricE")
            Me.columnPricS = MyBase.Columns("PricS")
        End Sub

        Private columnنوع_التسجيل As Global.System.Data.DataColumn
        Private columnنوع_الملحق As Global.System.Data.DataColumn
        Private columnعدد_الملحق As Global.System.Data.DataColumn
        Private columnعداد_الملحقات As Global.System.Data.DataColumn
        Private columnمغاسل As Global.System.Data.DataColumn
        Private columnمطبخ As Global.System.Data.DataColumn
        Private columnحمامات As Global.System.Data.DataColumn
        Private columnشرفات As Global.System.Data.DataColumn
        Private columnمعيشة As Global.System.Data.DataColumn
        Private columnغرف_النوم As Global.System.Data.DataColumn
        Private columnغاز As Global.System.Data.DataColumn
        Private columnحالة_العقار As Global.System.Data.DataColumn
        Private columnنوع_التشطيب As Global.System.Data.DataColumn
        Private columnالضريبة As Global.System.Data.DataColumn
        Private columnسعر_الشراء As Global.System.Data.DataColumn
        Private columnواجهة_العمارة As Global.System.Data.DataColumn
        Private columnواجهات_إضافية As Global.System.Data.DataColumn
        Private columnملاحظات As Global.System.Data.DataColumn
        Private columnالسعر_المطلوب As Global.System.Data.DataColumn
        Private columnتكييف As Global.System.Data.DataColumn
        Private columnالمساحة As Global.System.Data.DataColumn
        Private columnالعقار As Global.System.Data.DataColumn
        Private columnمؤجرة As Global.System.Data.DataColumn
        Private columnمهندس As Global.System.Data.DataColumn
        Private columnالعمارة As Global.System.Data.DataColumn
        Private columnالعقد As Global.System.Data.DataColumn
        Private columnAqarNam As Global.System.Data.DataColumn
        Private columnPricE As Global.System.Data.DataColumn
        Private columnPricS As Global.System.Data.DataColumn

        Private Sub InitClass()
            Me.columnAqarID = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4758), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarID)
            Me.columnAmaerID = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(52278), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmaerID)
            Me.columnBranchID = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4774), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranchID)
            Me.column4 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4794), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column4)
            Me.column5 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7954), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column5)
            Me.column6 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8010), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column6)
            Me.column7 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8048), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column7)
            Me.column8 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8068), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column8)
            Me.column9 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8368), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column9)
            Me.column10 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8306), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column10)
            Me.column11 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8392), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column11)
            Me.column12 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8406), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column12)
            Me.column13 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8210), GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column13)
            Me.column14 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(62176), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column14)
            Me.column15 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8082), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column15)
            Me.column16 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8100), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column16)
            Me.column17 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8118), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column17)
            Me.column18 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51604), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column18)
            Me.column19 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51626), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column19)
            Me.column20 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(86350), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column20)
            Me.column21 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(51664), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column21)
            Me.column22 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(86372), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column22)
            Me.column23 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(86396), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column23)
            Me.column24 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(86420), GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column24)
            Me.column25 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(85004), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column25)
            Me.column26 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(86438), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column26)
            Me.column27 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(85040), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column27)
            Me.column28 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(85056), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column28)
            Me.column29 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(86466), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column29)
            Me.column30 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(85068), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column30)
            Me.column31 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8580), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column31)
            Me.column32 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8324), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column32)
            Me.column33 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8224), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column33)
            Me.column34 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4858), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column34)
            Me.column35 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8600), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column35)
            Me.column36 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8616), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column36)
            Me.column37 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8630), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column37)
            Me.column38 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8646), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column38)
            Me.column39 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8666), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column39)
            Me.column40 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8682), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column40)
            Me.column41 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(52344), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column41)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(404516), New Global.System.Data.DataColumn() {Me.columnAqarID}, true))
            Me.columnAqarID.AutoIncrement = true
            Me.columnAqarID.AutoIncrementSeed = -1
            Me.columnAqarID.AutoIncrementStep = -1
            Me.columnAqarID.AllowDBNull = false
            Me.columnAqarID.Unique = true
            Me.column5.MaxLength = 20
            Me.column6.MaxLength = 15
            Me.column7.MaxLength = 20
            Me.column8.MaxLength = 20
            Me.column9.MaxLength = 10
            Me.column10.MaxLength = 10
            Me.column25.MaxLength = 15
            Me.column29.MaxLength = 15
            Me.column30.MaxLength = 15
            Me.column31.MaxLength = 50
            Me.column32.MaxLength = 1073741823
            Me.column33.MaxLength = 200
            Me.column36.MaxLength = 20
            Me.column37.MaxLength = 20
            Me.column38.MaxLength = 60
            Me.column39.MaxLength = 20
            Me.column40.MaxLength = 60
            Me.column41.MaxLength = 60
            Me.columnنوع_التسجيل = New Global.System.Data.DataColumn("نوع_التسجيل", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnنوع_التسجيل)
            Me.columnنوع_الملحق = New Global.System.Data.DataColumn("نوع_الملحق", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnنوع_الملحق)
            Me.columnعدد_الملحق = New Global.System.Data.DataColumn("عدد_الملحق", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnعدد_الملحق)
            Me.columnعداد_الملحقات = New Global.System.Data.DataColumn("عداد_الملحقات", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnعداد_الملحقات)
            Me.columnمغاسل = New Global.System.Data.DataColumn("مغاسل", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnمغاسل)
            Me.columnمطبخ = New Global.System.Data.DataColumn("مطبخ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnمطبخ)
            Me.columnحمامات = New Global.System.Data.DataColumn("حمامات", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnحمامات)
            Me.columnشرفات = New Global.System.Data.DataColumn("شرفات", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnشرفات)
            Me.columnمعيشة = New Global.System.Data.DataColumn("معيشة", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnمعيشة)
            Me.columnغرف_النوم = New Global.System.Data.DataColumn("غرف_النوم", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnغرف_النوم)
            Me.columnغاز = New Global.System.Data.DataColumn("غاز", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnغاز)
            Me.columnحالة_العقار = New Global.System.Data.DataColumn("حالة_العقار", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnحالة_العقار)
            Me.columnنوع_التشطيب = New Global.System.Data.DataColumn("نوع_التشطيب", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnنوع_التشطيب)
            Me.columnالضريبة = New Global.System.Data.DataColumn("الضريبة", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالضريبة)
            Me.columnسعر_الشراء = New Global.System.Data.DataColumn("سعر_الشراء", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnسعر_الشراء)
            Me.columnواجهة_العمارة = New Global.System.Data.DataColumn("واجهة_العمارة", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnواجهة_العمارة)
            Me.columnواجهات_إضافية = New Global.System.Data.DataColumn("واجهات_إضافية", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnواجهات_إضافية)
            Me.columnملاحظات = New Global.System.Data.DataColumn("ملاحظات", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnملاحظات)
            Me.columnالسعر_المطلوب = New Global.System.Data.DataColumn("السعر_المطلوب", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالسعر_المطلوب)
            Me.columnتكييف = New Global.System.Data.DataColumn("تكييف", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnتكييف)
            Me.columnالمساحة = New Global.System.Data.DataColumn("المساحة", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالمساحة)
            Me.columnالعقار = New Global.System.Data.DataColumn("العقار", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالعقار)
            Me.columnمؤجرة = New Global.System.Data.DataColumn("مؤجرة", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnمؤجرة)
            Me.columnمهندس = New Global.System.Data.DataColumn("مهندس", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnمهندس)
            Me.columnالعمارة = New Global.System.Data.DataColumn("العمارة", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالعمارة)
            Me.columnالعقد = New Global.System.Data.DataColumn("العقد", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnالعقد)
            Me.columnAqarNam = New Global.System.Data.DataColumn("AqarNam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarNam)
            Me.columnPricE = New Global.System.Data.DataColumn("PricE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPricE)
            Me.columnPricS = New Global.System.Data.DataColumn("PricS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPricS)
        End Sub

        Public Function NewShaqaqeRow() As ShaqaqeRow
            Return CType(Me.NewRow,ShaqaqeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ShaqaqeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ShaqaqeRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ShaqaqeRowChanged(Me, New ShaqaqeRowChangeEvent(CType(e.Row,ShaqaqeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ShaqaqeRowChanging(Me, New ShaqaqeRowChangeEvent(CType(e.Row,ShaqaqeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ShaqaqeRowDeleted(Me, New ShaqaqeRowChangeEvent(CType(e.Row,ShaqaqeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ShaqaqeRowDeleting(Me, New ShaqaqeRowChangeEvent(CType(e.Row,ShaqaqeRow), e.Action))
        End Sub

        Public Sub RemoveShaqaqeRow(ByVal row As ShaqaqeRow)
            Me.Rows.Remove(row)
        End Sub

    End Class

    Partial Public Class ShaqaqeRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableShaqaqe = CType(Me.Table,ShaqaqeDataTable)
        End Sub

    End Class

    Public Delegate Sub ShaqaqeRowChangeEventHandler(ByVal sender As Object, ByVal e As ShaqaqeRowChangeEvent)

    Public Class ShaqaqeRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ShaqaqeRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ShaqaqeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ShaqaqeRow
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
