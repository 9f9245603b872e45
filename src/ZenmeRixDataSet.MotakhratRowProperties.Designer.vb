Option Strict Off
Option Explicit On

Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MotakhratRow
        Inherits Global.System.Data.DataRow
        
        Private tableMotakhrat As MotakhratDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableMotakhrat.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableMotakhrat.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AqarID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMotakhrat.AqarIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ChrW(1575)&ChrW(1604)&ChrW(1602)&ChrW(1610)&ChrW(1605)&ChrW(1577)&ChrW(32)&ChrW(1601)&ChrW(1610)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1608)&ChrW(1583)&ChrW(32)&ChrW(39)&ChrW(1605)&ChrW(39)&ChrW(32)&ChrW(1605)&ChrW(1606)&ChrW(32)&ChrW(1606)&ChrW(1608)&ChrW(1593)&ChrW(32)&ChrW(39)&ChrW(3)&ChrW(2)&ChrW(35)&ChrW(1594)&ChrW(1610)&ChrW(1585)&ChrW(32)&ChrW(1602)&ChrW(1575)&ChrW(1578)&ChrW(1604)&ChrW(33)&ChrW(39),e)
                End Try
            End Get
            Set
                Me(Me.tableMotakhrat.AqarIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MalkID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMotakhrat.MalkIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ChrW(1575)&ChrW(1604)&ChrW(1602)&ChrW(1610)&ChrW(1605)&ChrW(1577)&ChrW(32)&ChrW(1601)&ChrW(1610)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1608)&ChrW(1583)&ChrW(32)&ChrW(39)&ChrW(1605)&ChrW(39)&ChrW(32)&ChrW(1605)&ChrW(1606)&ChrW(32)&ChrW(1606)&ChrW(1608)&ChrW(1593)&ChrW(32)&ChrW(39)&ChrW(3)&ChrW(2)&ChrW(1605)&ChrW(1575)&ChrW(1604)&ChrW(1603)&ChrW(33)&ChrW(39),e)
                End Try
            End Get
            Set
                Me(Me.tableMotakhrat.MalkIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmelID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMotakhrat.AmelIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ChrW(1575)&ChrW(1604)&ChrW(1602)&ChrW(1610)&ChrW(1605)&ChrW(1577)&ChrW(32)&ChrW(1601)&ChrW(1610)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1608)&ChrW(1583)&ChrW(32)&ChrW(39)&ChrW(1605)&ChrW(39)&ChrW(32)&ChrW(1605)&ChrW(1606)&ChrW(32)&ChrW(1606)&ChrW(1608)&ChrW(1593)&ChrW(32)&ChrW(39)&ChrW(3)&ChrW(2)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1608)&ChrW(1604)&ChrW(33)&ChrW(39),e)
                End Try
            End Get
            Set
                Me(Me.tableMotakhrat.AmelIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BranchID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMotakhrat.BranchIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ChrW(1575)&ChrW(1604)&ChrW(1602)&ChrW(1610)&ChrW(1605)&ChrW(1577)&ChrW(32)&ChrW(1601)&ChrW(1610)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1608)&ChrW(1583)&ChrW(32)&ChrW(39)&ChrW(1605)&ChrW(39)&ChrW(32)&ChrW(1605)&ChrW(1606)&ChrW(32)&ChrW(1606)&ChrW(1608)&ChrW(1593)&ChrW(32)&ChrW(39)&ChrW(3)&ChrW(2)&ChrW(1585)&ChrW(1602)&ChrW(1605)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1601)&ChrW(1585)&ChrW(1593)&ChrW(33)&ChrW(39),e)
                End Try
            End Get
            Set
                Me(Me.tableMotakhrat.BranchIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UserID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMotakhrat.UserIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ChrW(1575)&ChrW(1604)&ChrW(1602)&ChrW(1610)&ChrW(1605)&ChrW(1577)&ChrW(32)&ChrW(1601)&ChrW(1610)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1608)&ChrW(1583)&ChrW(32)&ChrW(39)&ChrW(1605)&ChrW(39)&ChrW(32)&ChrW(1605)&ChrW(1606)&ChrW(32)&ChrW(1606)&ChrW(1608)&ChrW(1593)&ChrW(32)&ChrW(39)&ChrW(3)&ChrW(2)&ChrW(1605)&ChrW(1587)&ChrW(1578)&ChrW(1582)&ChrW(1583)&ChrW(1605)&ChrW(33)&ChrW(39),e)
                End Try
            End Get
            Set
                Me(Me.tableMotakhrat.UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Dat() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMotakhrat.DatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ChrW(1575)&ChrW(1604)&ChrW(1602)&ChrW(1610)&ChrW(1605)&ChrW(1577)&ChrW(32)&ChrW(1601)&ChrW(1610)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1608)&ChrW(1583)&ChrW(32)&ChrW(39)&ChrW(1605)&ChrW(39)&ChrW(32)&ChrW(1605)&ChrW(1606)&ChrW(32)&ChrW(1606)&ChrW(1608)&ChrW(1593)&ChrW(32)&ChrW(39)&ChrW(3)&ChrW(2)&ChrW(1578)&ChrW(1575)&ChrW(1585)&ChrW(1610)&ChrW(1582)&ChrW(33)&ChrW(39),e)
                End Try
            End Get
            Set
                Me(Me.tableMotakhrat.DatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Mount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMotakhrat.MountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ChrW(1575)&ChrW(1604)&ChrW(1602)&ChrW(1610)&ChrW(1605)&ChrW(1577)&ChrW(32)&ChrW(1601)&ChrW(1610)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1608)&ChrW(1583)&ChrW(32)&ChrW(39)&ChrW(1605)&ChrW(39)&ChrW(32)&ChrW(1605)&ChrW(1606)&ChrW(32)&ChrW(1606)&ChrW(1608)&ChrW(1593)&ChrW(32)&ChrW(39)&ChrW(3)&ChrW(2)&ChrW(1605)&ChrW(1587)&ChrW(1578)&ChrW(1582)&ChrW(1583)&ChrW(1605)&ChrW(33)&ChrW(39),e)
                End Try
            End Get
            Set
                Me(Me.tableMotakhrat.MountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Bayan() As String
            Get
                Try 
                    Return CType(Me(Me.tableMotakhrat.BayanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ChrW(1575)&ChrW(1604)&ChrW(1602)&ChrW(1610)&ChrW(1605)&ChrW(1577)&ChrW(32)&ChrW(1601)&ChrW(1610)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1608)&ChrW(1583)&ChrW(32)&ChrW(39)&ChrW(1605)&ChrW(39)&ChrW(32)&ChrW(1605)&ChrW(1606)&ChrW(32)&ChrW(1606)&ChrW(1608)&ChrW(1593)&ChrW(32)&ChrW(39)&ChrW(3)&ChrW(2)&ChrW(1576)&ChrW(1610)&ChrW(1575)&ChrW(1606)&ChrW(33)&ChrW(39),e)
                End Try
            End Get
            Set
                Me(Me.tableMotakhrat.BayanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Typ() As String
            Get
                Try 
                    Return CType(Me(Me.tableMotakhrat.TypColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ChrW(1575)&ChrW(1604)&ChrW(1602)&ChrW(1610)&ChrW(1605)&ChrW(1577)&ChrW(32)&ChrW(1601)&ChrW(1610)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1608)&ChrW(1583)&ChrW(32)&ChrW(39)&ChrW(1605)&ChrW(39)&ChrW(32)&ChrW(1605)&ChrW(1606)&ChrW(32)&ChrW(1606)&ChrW(1608)&ChrW(1593)&ChrW(32)&ChrW(39)&ChrW(3)&ChrW(2)&ChrW(1606)&ChrW(1608)&ChrW(1593)&ChrW(33)&ChrW(39),e)
                End Try
            End Get
            Set
                Me(Me.tableMotakhrat.TypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SandNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableMotakhrat.SandNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ChrW(1575)&ChrW(1604)&ChrW(1602)&ChrW(1610)&ChrW(1605)&ChrW(1577)&ChrW(32)&ChrW(1601)&ChrW(1610)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1608)&ChrW(1583)&ChrW(32)&ChrW(39)&ChrW(1605)&ChrW(39)&ChrW(32)&ChrW(1605)&ChrW(1606)&ChrW(32)&ChrW(1606)&ChrW(1608)&ChrW(1593)&ChrW(32)&ChrW(39)&ChrW(3)&ChrW(2)&ChrW(1585)&ChrW(1602)&ChrW(1605)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1589)&ChrW(1606)&ChrW(1583)&ChrW(1608)&ChrW(1602)&ChrW(33)&ChrW(39),e)
                End Try
            End Get
            Set
                Me(Me.tableMotakhrat.SandNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DatSand() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMotakhrat.DatSandColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ChrW(1575)&ChrW(1604)&ChrW(1602)&ChrW(1610)&ChrW(1605)&ChrW(1577)&ChrW(32)&ChrW(1601)&ChrW(1610)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1608)&ChrW(1583)&ChrW(32)&ChrW(39)&ChrW(1605)&ChrW(39)&ChrW(32)&ChrW(1605)&ChrW(1606)&ChrW(32)&ChrW(1606)&ChrW(1608)&ChrW(1593)&ChrW(32)&ChrW(39)&ChrW(3)&ChrW(2)&ChrW(1578)&ChrW(1575)&ChrW(1585)&ChrW(1610)&ChrW(1582)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1589)&ChrW(1606)&ChrW(1583)&ChrW(1608)&ChrW(1602)&ChrW(33)&ChrW(39),e)
                End Try
            End Get
            Set
                Me(Me.tableMotakhrat.DatSandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DatSandTx() As String
            Get
                Try 
                    Return CType(Me(Me.tableMotakhrat.DatSandTxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ChrW(1575)&ChrW(1604)&ChrW(1602)&ChrW(1610)&ChrW(1605)&ChrW(1577)&ChrW(32)&ChrW(1601)&ChrW(1610)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1608)&ChrW(1583)&ChrW(32)&ChrW(39)&ChrW(1605)&ChrW(39)&ChrW(32)&ChrW(1605)&ChrW(1606)&ChrW(32)&ChrW(1606)&ChrW(1608)&ChrW(1593)&ChrW(32)&ChrW(39)&ChrW(3)&ChrW(2)&ChrW(1578)&ChrW(1575)&ChrW(1585)&ChrW(1610)&ChrW(1582)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1589)&ChrW(1606)&ChrW(1583)&ChrW(1608)&ChrW(1602)&ChrW(32)&ChrW(1605)&ChrW(1606)&ChrW(32)&ChrW(1585)&ChrW(1602)&ChrW(1605)&ChrW(1607)&ChrW(32)&ChrW(1606)&ChrW(1589)&ChrW(1610)&ChrW(33)&ChrW(39),e)
                End Try
            End Get
            Set
                Me(Me.tableMotakhrat.DatSandTxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Nam() As String
            Get
                Try 
                    Return CType(Me(Me.tableMotakhrat.NamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ChrW(1575)&ChrW(1604)&ChrW(1602)&ChrW(1610)&ChrW(1605)&ChrW(1577)&ChrW(32)&ChrW(1601)&ChrW(1610)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1608)&ChrW(1583)&ChrW(32)&ChrW(39)&ChrW(1605)&ChrW(39)&ChrW(32)&ChrW(1605)&ChrW(1606)&ChrW(32)&ChrW(1606)&ChrW(1608)&ChrW(1593)&ChrW(32)&ChrW(39)&ChrW(3)&ChrW(2)&ChrW(1587)&ChrW(1606)&ChrW(1577)&ChrW(33)&ChrW(39),e)
                End Try
            End Get
            Set
                Me(Me.tableMotakhrat.NamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Naqdy() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMotakhrat.NaqdyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ChrW(1575)&ChrW(1604)&ChrW(1602)&ChrW(1610)&ChrW(1605)&ChrW(1577)&ChrW(32)&ChrW(1601)&ChrW(1610)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1608)&ChrW(1583)&ChrW(32)&ChrW(39)&ChrW(1605)&ChrW(39)&ChrW(32)&ChrW(1605)&ChrW(1606)&ChrW(32)&ChrW(1606)&ChrW(1608)&ChrW(1593)&ChrW(32)&ChrW(39)&ChrW(3)&ChrW(2)&ChrW(1606)&ChrW(1575)&ChrW(1602)&ChrW(1583)&ChrW(1610)&ChrW(33)&ChrW(39),e)
                End Try
            End Get
            Set
                Me(Me.tableMotakhrat.NaqdyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SheqNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableMotakhrat.SheqNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ChrW(1575)&ChrW(1604)&ChrW(1602)&ChrW(1610)&ChrW(1605)&ChrW(1577)&ChrW(32)&ChrW(1601)&ChrW(1610)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1608)&ChrW(1583)&ChrW(32)&ChrW(39)&ChrW(1605)&ChrW(39)&ChrW(32)&ChrW(1605)&ChrW(1606)&ChrW(32)&ChrW(1606)&ChrW(1608)&ChrW(1593)&ChrW(32)&ChrW(39)&ChrW(3)&ChrW(2)&ChrW(1585)&ChrW(1602)&ChrW(1605)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1588)&ChrW(1610)&ChrW(1603)&ChrW(33)&ChrW(39),e)
                End Try
            End Get
            Set
                Me(Me.tableMotakhrat.SheqNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Bank() As String
            Get
                Try 
                    Return CType(Me(Me.tableMotakhrat.BankColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ChrW(1575)&ChrW(1604)&ChrW(1602)&ChrW(1610)&ChrW(1605)&ChrW(1577)&ChrW(32)&ChrW(1601)&ChrW(1610)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1608)&ChrW(1583)&ChrW(32)&ChrW(39)&ChrW(1605)&ChrW(39)&ChrW(32)&ChrW(1605)&ChrW(1606)&ChrW(32)&ChrW(1606)&ChrW(1608)&ChrW(1593)&ChrW(32)&ChrW(39)&ChrW(3)&ChrW(2)&ChrW(1576)&ChrW(1606)&ChrW(1603)&ChrW(33)&ChrW(39),e)
                End Try
            End Get
            Set
                Me(Me.tableMotakhrat.BankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SheqDat() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMotakhrat.SheqDatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ChrW(1575)&ChrW(1604)&ChrW(1602)&ChrW(1610)&ChrW(1605)&ChrW(1577)&ChrW(32)&ChrW(1601)&ChrW(1610)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1608)&ChrW(1583)&ChrW(32)&ChrW(39)&ChrW(1605)&ChrW(39)&ChrW(32)&ChrW(1605)&ChrW(1606)&ChrW(32)&ChrW(1606)&ChrW(1608)&ChrW(1593)&ChrW(32)&ChrW(39)&ChrW(3)&ChrW(2)&ChrW(1578)&ChrW(1575)&ChrW(1585)&ChrW(1610)&ChrW(1582)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1588)&ChrW(1610)&ChrW(1603)&ChrW(33)&ChrW(39),e)
                End Try
            End Get
            Set
                Me(Me.tableMotakhrat.SheqDatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SheqDattx() As String
            Get
                Try 
                    Return CType(Me(Me.tableMotakhrat.SheqDattxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ChrW(1575)&ChrW(1604)&ChrW(1602)&ChrW(1610)&ChrW(1605)&ChrW(1577)&ChrW(32)&ChrW(1601)&ChrW(1610)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1608)&ChrW(1583)&ChrW(32)&ChrW(39)&ChrW(1605)&ChrW(39)&ChrW(32)&ChrW(1605)&ChrW(1606)&ChrW(32)&ChrW(1606)&ChrW(1608)&ChrW(1593)&ChrW(32)&ChrW(39)&ChrW(3)&ChrW(2)&ChrW(1578)&ChrW(1575)&ChrW(1585)&ChrW(1610)&ChrW(1582)&ChrW(1607)&ChrW(32)&ChrW(1605)&ChrW(1603)&ChrW(1578)&ChrW(1608)&ChrW(1576)&ChrW(33)&ChrW(39),e)
                End Try
            End Get
            Set
                Me(Me.tableMotakhrat.SheqDattxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Dat_Now() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMotakhrat.Dat_NowColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ChrW(1575)&ChrW(1604)&ChrW(1602)&ChrW(1610)&ChrW(1605)&ChrW(1577)&ChrW(32)&ChrW(1601)&ChrW(1610)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1608)&ChrW(1583)&ChrW(32)&ChrW(39)&ChrW(1605)&ChrW(39)&ChrW(32)&ChrW(1605)&ChrW(1606)&ChrW(32)&ChrW(1606)&ChrW(1608)&ChrW(1593)&ChrW(32)&ChrW(39)&ChrW(3)&ChrW(2)&ChrW(1578)&ChrW(1575)&ChrW(1585)&ChrW(1610)&ChrW(1582)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1602)&ChrW(1610)&ChrW(1605)&ChrW(1577)&ChrW(33)&ChrW(39),e)
                End Try
            End Get
            Set
                Me(Me.tableMotakhrat.Dat_NowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AqarNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableMotakhrat.AqarNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ChrW(1575)&ChrW(1604)&ChrW(1602)&ChrW(1610)&ChrW(1605)&ChrW(1577)&ChrW(32)&ChrW(1601)&ChrW(1610)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1608)&ChrW(1583)&ChrW(32)&ChrW(39)&ChrW(1605)&ChrW(39)&ChrW(32)&ChrW(1605)&ChrW(1606)&ChrW(32)&ChrW(1606)&ChrW(1608)&ChrW(1593)&ChrW(32)&ChrW(39)&ChrW(3)&ChrW(2)&ChrW(1585)&ChrW(1602)&ChrW(1605)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1602)&ChrW(1575)&ChrW(1585)&ChrW(33)&ChrW(39),e)
                End Try
            End Get
            Set
                Me(Me.tableMotakhrat.AqarNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AqarNamA() As String
            Get
                Try 
                    Return CType(Me(Me.tableMotakhrat.AqarNamAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ChrW(1575)&ChrW(1604)&ChrW(1602)&ChrW(1610)&ChrW(1605)&ChrW(1577)&ChrW(32)&ChrW(1601)&ChrW(1610)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1608)&ChrW(1583)&ChrW(32)&ChrW(39)&ChrW(1605)&ChrW(39)&ChrW(32)&ChrW(1605)&ChrW(1606)&ChrW(32)&ChrW(1606)&ChrW(1608)&ChrW(1593)&ChrW(32)&ChrW(39)&ChrW(3)&ChrW(2)&ChrW(1605)&ChrW(1587)&ChrW(1605)&ChrW(1604)&ChrW(1603)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1602)&ChrW(1575)&ChrW(1585)&ChrW(33)&ChrW(39),e)
                End Try
            End Get
            Set
                Me(Me.tableMotakhrat.AqarNamAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MalkNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableMotakhrat.MalkNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ChrW(1575)&ChrW(1604)&ChrW(1602)&ChrW(1610)&ChrW(1605)&ChrW(1577)&ChrW(32)&ChrW(1601)&ChrW(1610)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1608)&ChrW(1583)&ChrW(32)&ChrW(39)&ChrW(1605)&ChrW(39)&ChrW(32)&ChrW(1605)&ChrW(1606)&ChrW(32)&ChrW(1606)&ChrW(1608)&ChrW(1593)&ChrW(32)&ChrW(39)&ChrW(3)&ChrW(2)&ChrW(1585)&ChrW(1602)&ChrW(1605)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1605)&ChrW(1604)&ChrW(1603)&ChrW(33)&ChrW(39),e)
                End Try
            End Get
            Set
                Me(Me.tableMotakhrat.MalkNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MalkNamA() As String
            Get
                Try 
                    Return CType(Me(Me.tableMotakhrat.MalkNamAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ChrW(1575)&ChrW(1604)&ChrW(1602)&ChrW(1610)&ChrW(1605)&ChrW(1577)&ChrW(32)&ChrW(1601)&ChrW(1610)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1608)&ChrW(1583)&ChrW(32)&ChrW(39)&ChrW(1605)&ChrW(39)&ChrW(32)&ChrW(1605)&ChrW(1606)&ChrW(32)&ChrW(1606)&ChrW(1608)&ChrW(1593)&ChrW(32)&ChrW(39)&ChrW(3)&ChrW(2)&ChrW(1605)&ChrW(1587)&ChrW(1605)&ChrW(1604)&ChrW(1603)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1605)&ChrW(1587)&ChrW(1578)&ChrW(1571)&ChrW(1580)&ChrW(1585)&ChrW(33)&ChrW(39),e)
                End Try
            End Get
            Set
                Me(Me.tableMotakhrat.MalkNamAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmelNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableMotakhrat.AmelNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ChrW(1575)&ChrW(1604)&ChrW(1602)&ChrW(1610)&ChrW(1605)&ChrW(1577)&ChrW(32)&ChrW(1601)&ChrW(1610)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1608)&ChrW(1583)&ChrW(32)&ChrW(39)&ChrW(1605)&ChrW(39)&ChrW(32)&ChrW(1605)&ChrW(1606)&ChrW(32)&ChrW(1606)&ChrW(1608)&ChrW(1593)&ChrW(32)&ChrW(39)&ChrW(3)&ChrW(2)&ChrW(1585)&ChrW(1602)&ChrW(1605)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1610)&ChrW(1604)&ChrW(33)&ChrW(39),e)
                End Try
            End Get
            Set
                Me(Me.tableMotakhrat.AmelNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmelNamA() As String
            Get
                Try 
                    Return CType(Me(Me.tableMotakhrat.AmelNamAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ChrW(1575)&ChrW(1604)&ChrW(1602)&ChrW(1610)&ChrW(1605)&ChrW(1577)&ChrW(32)&ChrW(1601)&ChrW(1610)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1608)&ChrW(1583)&ChrW(32)&ChrW(39)&ChrW(1605)&ChrW(39)&ChrW(32)&ChrW(1605)&ChrW(1606)&ChrW(32)&ChrW(1606)&ChrW(1608)&ChrW(1593)&ChrW(32)&ChrW(39)&ChrW(3)&ChrW(2)&ChrW(1605)&ChrW(1587)&ChrW(1605)&ChrW(1604)&ChrW(1603)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1610)&ChrW(1604)&ChrW(33)&ChrW(39),e)
                End Try
            End Get
            Set
                Me(Me.tableMotakhrat.AmelNamAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AqarIdMulti() As String
            Get
                Try 
                    Return CType(Me(Me.tableMotakhrat.AqarIdMultiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ChrW(1575)&ChrW(1604)&ChrW(1602)&ChrW(1610)&ChrW(1605)&ChrW(1577)&ChrW(32)&ChrW(1601)&ChrW(1610)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1605)&ChrW(1608)&ChrW(1583)&ChrW(32)&ChrW(39)&ChrW(1605)&ChrW(39)&ChrW(32)&ChrW(1605)&ChrW(1606)&ChrW(32)&ChrW(1606)&ChrW(1608)&ChrW(1593)&ChrW(32)&ChrW(39)&ChrW(3)&ChrW(2)&ChrW(1591)&ChrW(1585)&ChrW(1602)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1593)&ChrW(1602)&ChrW(1575)&ChrW(1585)&ChrW(1575)&ChrW(1578)&ChrW(32)&ChrW(1575)&ChrW(1604)&ChrW(1605)&ChrW(1578)&ChrW(1593)&ChrW(1583)&ChrW(1583)&ChrW(1577)&ChrW(33)&ChrW(39),e)
                End Try
            End Get
            Set
                Me(Me.tableMotakhrat.AqarIdMultiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BranchRow() As BranchRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations(ChrW(3)&ChrW(2)&ChrW(1589)&ChrW(1604)&ChrW(1577))),BranchRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations(ChrW(3)&ChrW(2)&ChrW(1589)&ChrW(1604)&ChrW(1577)))
            End Set
        End Property
        
    End Class
    
End Class
