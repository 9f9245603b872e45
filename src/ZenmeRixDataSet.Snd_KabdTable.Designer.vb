Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Snd_KabdDataTable
        Inherits Global.System.Data.TypedTableBase(Of Snd_KabdRow)
        
        Private RA31mM3xbDr As Global.System.Data.DataColumn
        
        Private dIu1mcjo58u As Global.System.Data.DataColumn
        
        Private hE31md3Auv2 As Global.System.Data.DataColumn
        
        Private N051mVNywOV As Global.System.Data.DataColumn
        
        Private VbN1muDyJI6 As Global.System.Data.DataColumn
        
        Private egK1mS76ryd As Global.System.Data.DataColumn
        
        Private HZq1mosWkuj As Global.System.Data.DataColumn
        
        Private oq61mpDcFCa As Global.System.Data.DataColumn
        
        Private m9W1mUt2ms9 As Global.System.Data.DataColumn
        
        Private fdU1m3f4Itw As Global.System.Data.DataColumn
        
        Private aIb1mWbBeJA As Global.System.Data.DataColumn
        
        Private GxF1mBVoBno As Global.System.Data.DataColumn
        
        Private iHb1m2xUbx0 As Global.System.Data.DataColumn
        
        Private aVp1mTuqooX As Global.System.Data.DataColumn
        
        Private mcC1mJSUIwl As Global.System.Data.DataColumn
        
        Private SR01m7p1Yxi As Global.System.Data.DataColumn
        
        Private TA31m8CZyKx As Global.System.Data.DataColumn
        
        Private rPU1mt71i5T As Global.System.Data.DataColumn
        
        Private QIv1mmh3GN3 As Global.System.Data.DataColumn
        
        Private TDl1mjioJFU As Global.System.Data.DataColumn
        
        Private H6V1m6Na3uC As Global.System.Data.DataColumn
        
        Private LmN1mEcynh2 As Global.System.Data.DataColumn
        
        Private Bl01mnRtWN5 As Global.System.Data.DataColumn
        
        Private uaR1mHK3Icw As Global.System.Data.DataColumn
        
        Private HPh1m0sZ9WH As Global.System.Data.DataColumn
        
        Private B4j1mYf20xK As Global.System.Data.DataColumn
        
        Private yg21mqXjibO As Global.System.Data.DataColumn
        
        Private jHu1menWmFT As Global.System.Data.DataColumn
        
        Private cHc1mKuGX3o As Global.System.Data.DataColumn
        
        Private pLQ1mLF1cph As Global.System.Data.DataColumn
        
        Private R641mOZFZQy As Global.System.Data.DataColumn
        
        Private He51mRabf0U As Global.System.Data.DataColumn
        
        Private G8K1mGeIcjK As Global.System.Data.DataColumn
        
        Private UuU1mQWvF0x As Global.System.Data.DataColumn
        
        Private STd1m5AWQ06 As Global.System.Data.DataColumn
        
        Private dZ01mCa9ne6 As Global.System.Data.DataColumn
        
        Private wBM1mwg8XR5 As Global.System.Data.DataColumn
        
        Private l3J1mz8EgUy As Global.System.Data.DataColumn
        
        Private xvq1jPlWmLf As Global.System.Data.DataColumn
        
        Private UFh1jIlWJZO As Global.System.Data.DataColumn
        
        Public Event Snd_KabdRowChanged As Snd_KabdRowChangeEventHandler
        
        Public Event Snd_KabdRowChanging As Snd_KabdRowChangeEventHandler
        
        Public Event Snd_KabdRowDeleted As Snd_KabdRowChangeEventHandler
        
        Public Event Snd_KabdRowDeleting As Snd_KabdRowChangeEventHandler
        
        Private columnMoqabl As Global.System.Data.DataColumn
        Private columnSand_No As Global.System.Data.DataColumn
        Private columnReiptDat As Global.System.Data.DataColumn
        Private columnPayMtNum As Global.System.Data.DataColumn
        Private columnPayCheqDat As Global.System.Data.DataColumn
        Private columnSheqDatTx As Global.System.Data.DataColumn
        Private columnPayDsc As Global.System.Data.DataColumn
        Private columnAKDDsc As Global.System.Data.DataColumn
        Private columnAmelNameA As Global.System.Data.DataColumn
        Private columnMalkNameA As Global.System.Data.DataColumn
        Private columnAqarNameA As Global.System.Data.DataColumn
        Private columnNoted As Global.System.Data.DataColumn
        Private columnBnk1 As Global.System.Data.DataColumn
        Private columnMountPy As Global.System.Data.DataColumn
        Private columnID_On As Global.System.Data.DataColumn
        Private columnType As Global.System.Data.DataColumn
        Private columnDofat_ID_Multi As Global.System.Data.DataColumn
        Private columnAqar_ID_Multi As Global.System.Data.DataColumn
        Private columnMontLabl As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.RA31mM3xbDr = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45490), GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.RA31mM3xbDr)
            Me.dIu1mcjo58u = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4774), GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dIu1mcjo58u)
            Me.hE31md3Auv2 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4794), GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.hE31md3Auv2)
            Me.N051mVNywOV = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45506), GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.N051mVNywOV)
            Me.VbN1muDyJI6 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8024), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.VbN1muDyJI6)
            Me.egK1mS76ryd = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8034), GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.egK1mS76ryd)
            Me.HZq1mosWkuj = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(68750), GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.HZq1mosWkuj)
            Me.oq61mpDcFCa = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(25800), GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.oq61mpDcFCa)
            Me.m9W1mUt2ms9 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4758), GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.m9W1mUt2ms9)
            Me.fdU1m3f4Itw = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4742), GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.fdU1m3f4Itw)
            Me.aIb1mWbBeJA = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44222), GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.aIb1mWbBeJA)
            Me.GxF1mBVoBno = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(74646), GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.GxF1mBVoBno)
            Me.iHb1m2xUbx0 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(26516), GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.iHb1m2xUbx0)
            Me.aVp1mTuqooX = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(74660), GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.aVp1mTuqooX)
            Me.mcC1mJSUIwl = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(3160), GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.mcC1mJSUIwl)
            Me.SR01m7p1Yxi = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(74676), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.SR01m7p1Yxi)
            Me.TA31m8CZyKx = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(89252), GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.TA31m8CZyKx)
            Me.rPU1mt71i5T = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(74578), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.rPU1mt71i5T)
            Me.QIv1mmh3GN3 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(89274), GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.QIv1mmh3GN3)
            Me.TDl1mjioJFU = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8616), GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.TDl1mjioJFU)
            Me.H6V1m6Na3uC = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(45382), GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.H6V1m6Na3uC)
            Me.LmN1mEcynh2 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4828), GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.LmN1mEcynh2)
            Me.Bl01mnRtWN5 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(89290), GetType(System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.Bl01mnRtWN5)
            Me.uaR1mHK3Icw = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(4858), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.uaR1mHK3Icw)
            Me.HPh1m0sZ9WH = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8600), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.HPh1m0sZ9WH)
            Me.B4j1mYf20xK = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7954), GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.B4j1mYf20xK)
            Me.yg21mqXjibO = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(7970), GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.yg21mqXjibO)
            Me.jHu1menWmFT = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44420), GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.jHu1menWmFT)
            Me.cHc1mKuGX3o = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(89308), GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.cHc1mKuGX3o)
            Me.pLQ1mLF1cph = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44504), GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.pLQ1mLF1cph)
            Me.R641mOZFZQy = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(44518), GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.R641mOZFZQy)
            Me.He51mRabf0U = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8630), GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.He51mRabf0U)
            Me.G8K1mGeIcjK = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8646), GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.G8K1mGeIcjK)
            Me.UuU1mQWvF0x = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8666), GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.UuU1mQWvF0x)
            Me.STd1m5AWQ06 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(8682), GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.STd1m5AWQ06)
            Me.dZ01mCa9ne6 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(89336), GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dZ01mCa9ne6)
            Me.wBM1mwg8XR5 = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(89354), GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.wBM1mwg8XR5)
            Me.l3J1mz8EgUy = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(89378), GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.l3J1mz8EgUy)
            Me.xvq1jPlWmLf = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(89398), GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.xvq1jPlWmLf)
            Me.UFh1jIlWJZO = New Global.System.Data.DataColumn(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(89422), GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.UFh1jIlWJZO)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(404516), New Global.System.Data.DataColumn() {Me.RA31mM3xbDr}, true))
            Me.RA31mM3xbDr.AutoIncrement = true
            Me.RA31mM3xbDr.AutoIncrementSeed = -1
            Me.RA31mM3xbDr.AutoIncrementStep = -1
            Me.RA31mM3xbDr.AllowDBNull = false
            Me.RA31mM3xbDr.Unique = true
            Me.N051mVNywOV.MaxLength = 20
            Me.egK1mS76ryd.MaxLength = 10
            Me.HZq1mosWkuj.MaxLength = 60
            Me.iHb1m2xUbx0.MaxLength = 30
            Me.aVp1mTuqooX.MaxLength = 30
            Me.mcC1mJSUIwl.MaxLength = 50
            Me.TA31m8CZyKx.MaxLength = 10
            Me.QIv1mmh3GN3.MaxLength = 255
            Me.TDl1mjioJFU.MaxLength = 255
            Me.H6V1m6Na3uC.MaxLength = 255
            Me.LmN1mEcynh2.MaxLength = 20
            Me.Bl01mnRtWN5.AllowDBNull = false
            Me.Bl01mnRtWN5.DefaultValue = false
            Me.B4j1mYf20xK.MaxLength = 255
            Me.yg21mqXjibO.MaxLength = 255
            Me.jHu1menWmFT.MaxLength = 255
            Me.cHc1mKuGX3o.MaxLength = 255
            Me.He51mRabf0U.MaxLength = 20
            Me.G8K1mGeIcjK.MaxLength = 60
            Me.UuU1mQWvF0x.MaxLength = 20
            Me.STd1m5AWQ06.MaxLength = 60
            Me.dZ01mCa9ne6.ReadOnly = true
            Me.dZ01mCa9ne6.MaxLength = 255
            Me.wBM1mwg8XR5.ReadOnly = true
            Me.wBM1mwg8XR5.MaxLength = 255
            Me.l3J1mz8EgUy.ReadOnly = true
            Me.l3J1mz8EgUy.MaxLength = 255
            Me.xvq1jPlWmLf.ReadOnly = true
            Me.xvq1jPlWmLf.MaxLength = 255
            Me.UFh1jIlWJZO.ReadOnly = true
            Me.UFh1jIlWJZO.MaxLength = 255
            Me.columnMoqabl = New Global.System.Data.DataColumn("Moqabl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoqabl)
            Me.columnSand_No = New Global.System.Data.DataColumn("Sand_No", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSand_No)
            Me.columnReiptDat = New Global.System.Data.DataColumn("ReiptDat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReiptDat)
            Me.columnPayMtNum = New Global.System.Data.DataColumn("PayMtNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayMtNum)
            Me.columnPayCheqDat = New Global.System.Data.DataColumn("PayCheqDat", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayCheqDat)
            Me.columnSheqDatTx = New Global.System.Data.DataColumn("SheqDatTx", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSheqDatTx)
            Me.columnPayDsc = New Global.System.Data.DataColumn("PayDsc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDsc)
            Me.columnAKDDsc = New Global.System.Data.DataColumn("AKDDsc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKDDsc)
            Me.columnAmelNameA = New Global.System.Data.DataColumn("AmelNameA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmelNameA)
            Me.columnMalkNameA = New Global.System.Data.DataColumn("MalkNameA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMalkNameA)
            Me.columnAqarNameA = New Global.System.Data.DataColumn("AqarNameA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqarNameA)
            Me.columnNoted = New Global.System.Data.DataColumn("Noted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoted)
            Me.columnBnk1 = New Global.System.Data.DataColumn("Bnk1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBnk1)
            Me.columnMountPy = New Global.System.Data.DataColumn("MountPy", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMountPy)
            Me.columnID_On = New Global.System.Data.DataColumn("ID_On", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_On)
            Me.columnType = New Global.System.Data.DataColumn("Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnType)
            Me.columnDofat_ID_Multi = New Global.System.Data.DataColumn("Dofat_ID_Multi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDofat_ID_Multi)
            Me.columnAqar_ID_Multi = New Global.System.Data.DataColumn("Aqar_ID_Multi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAqar_ID_Multi)
            Me.columnMontLabl = New Global.System.Data.DataColumn("MontLabl", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontLabl)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewSnd_KabdRow() As Snd_KabdRow
            Return CType(Me.NewRow,Snd_KabdRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Snd_KabdRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Snd_KabdRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Snd_KabdRowChanged(Me, New Snd_KabdRowChangeEvent(CType(e.Row,Snd_KabdRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Snd_KabdRowChanging(Me, New Snd_KabdRowChangeEvent(CType(e.Row,Snd_KabdRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Snd_KabdRowDeleted(Me, New Snd_KabdRowChangeEvent(CType(e.Row,Snd_KabdRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Snd_KabdRowDeleting(Me, New Snd_KabdRowChangeEvent(CType(e.Row,Snd_KabdRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveSnd_KabdRow(ByVal row As Snd_KabdRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ZenmeRixDataSet = New ZenmeRixDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(404542)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(404610)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(404696)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(404718)
            attribute2.FixedValue = AtiHqc5ImvPlXPnd3X.iXRtWpt9SquZynyosQ.lJk1KNiAJ1f(405718)
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
