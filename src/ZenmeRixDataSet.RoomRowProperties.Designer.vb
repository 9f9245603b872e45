Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RoomRow
        Inherits Global.System.Data.DataRow
        
        Private tableRoom As RoomDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRoom = CType(Me.Table,RoomDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AqarID() As Integer
            Get
                Return CType(Me(Me.tableRoom.AqarIDColumn),Integer)
            End Get
            Set
                Me(Me.tableRoom.AqarIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmaerID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRoom.AmaerIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((""&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1607)&Global.Microsoft.VisualBasic.ChrW(1584)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(32)&"AmaerID"&Global.Microsoft.VisualBasic.ChrW(1601)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(46)),e)
                End Try
            End Get
            Set
                Me(Me.tableRoom.AmaerIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BranchID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRoom.BranchIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((""&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1607)&Global.Microsoft.VisualBasic.ChrW(1584)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1581)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1585)&Global.Microsoft.VisualBasic.ChrW(1577)&Global.Microsoft.VisualBasic.ChrW(46)),e)
                End Try
            End Get
            Set
                Me(Me.tableRoom.BranchIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property UserID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableRoom.UserIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((""&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1607)&Global.Microsoft.VisualBasic.ChrW(1584)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1662)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1587)&Global.Microsoft.VisualBasic.ChrW(1578)&Global.Microsoft.VisualBasic.ChrW(1582)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(46)),e)
                End Try
            End Get
            Set
                Me(Me.tableRoom.UserIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AqarNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRoom.AqarNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((""&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1607)&Global.Microsoft.VisualBasic.ChrW(1584)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1581)&Global.Microsoft.VisualBasic.ChrW(1602)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1577)&Global.Microsoft.VisualBasic.ChrW(46)),e)
                End Try
            End Get
            Set
                Me(Me.tableRoom.AqarNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SakNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableRoom.SakNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((""&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1607)&Global.Microsoft.VisualBasic.ChrW(1584)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1587)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1602)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1602)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(46)),e)
                End Try
            End Get
            Set
                Me(Me.tableRoom.SakNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AqarStat() As String
            Get
                Try 
                    Return CType(Me(Me.tableRoom.AqarStatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((""&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1607)&Global.Microsoft.VisualBasic.ChrW(1584)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1581)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1577)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1602)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1585)&Global.Microsoft.VisualBasic.ChrW(46)),e)
                End Try
            End Get
            Set
                Me(Me.tableRoom.AqarStatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Waghh() As String
            Get
                Try 
                    Return CType(Me(Me.tableRoom.WaghhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((""&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1607)&Global.Microsoft.VisualBasic.ChrW(1584)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1587)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1578)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1602)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(46)),e)
                End Try
            End Get
            Set
                Me(Me.tableRoom.WaghhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TashtebTyp() As String
            Get
                Try 
                    Return CType(Me(Me.tableRoom.TashtebTypColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((""&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1607)&Global.Microsoft.VisualBasic.ChrW(1584)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1578)&Global.Microsoft.VisualBasic.ChrW(1588)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1607)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1578)&Global.Microsoft.VisualBasic.ChrW(46)),e)
                End Try
            End Get
            Set
                Me(Me.tableRoom.TashtebTypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AqarAge() As String
            Get
                Try 
                    Return CType(Me(Me.tableRoom.AqarAgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((""&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1607)&Global.Microsoft.VisualBasic.ChrW(1584)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1585)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1602)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1585)&Global.Microsoft.VisualBasic.ChrW(46)),e)
                End Try
            End Get
            Set
                Me(Me.tableRoom.AqarAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Masad() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRoom.MasadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((""&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1607)&Global.Microsoft.VisualBasic.ChrW(1584)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1587)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1577)&Global.Microsoft.VisualBasic.ChrW(46)),e)
                End Try
            End Get
            Set
                Me(Me.tableRoom.MasadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Takeef() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRoom.TakeefColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((""&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1607)&Global.Microsoft.VisualBasic.ChrW(1584)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1588)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1585)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(46)),e)
                End Try
            End Get
            Set
                Me(Me.tableRoom.TakeefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Mesah() As Double
            Get
                Try 
                    Return CType(Me(Me.tableRoom.MesahColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((""&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1607)&Global.Microsoft.VisualBasic.ChrW(1584)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1587)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1581)&Global.Microsoft.VisualBasic.ChrW(1577)&Global.Microsoft.VisualBasic.ChrW(46)),e)
                End Try
            End Get
            Set
                Me(Me.tableRoom.MesahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TabeqNo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRoom.TabeqNoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((""&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1607)&Global.Microsoft.VisualBasic.ChrW(1584)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1587)&Global.Microsoft.VisualBasic.ChrW(1578)&Global.Microsoft.VisualBasic.ChrW(1571)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1585)&Global.Microsoft.VisualBasic.ChrW(46)),e)
                End Try
            End Get
            Set
                Me(Me.tableRoom.TabeqNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Moagrah() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRoom.MoagrahColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((""&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1607)&Global.Microsoft.VisualBasic.ChrW(1584)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1585)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1590)&Global.Microsoft.VisualBasic.ChrW(46)),e)
                End Try
            End Get
            Set
                Me(Me.tableRoom.MoagrahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SomPric() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRoom.SomPricColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((""&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1607)&Global.Microsoft.VisualBasic.ChrW(1584)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1587)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1585)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1588)&Global.Microsoft.VisualBasic.ChrW(1585)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1569)&Global.Microsoft.VisualBasic.ChrW(46)),e)
                End Try
            End Get
            Set
                Me(Me.tableRoom.SomPricColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EgarPric() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRoom.EgarPricColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((""&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1607)&Global.Microsoft.VisualBasic.ChrW(1584)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1587)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1585)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1573)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1585)&Global.Microsoft.VisualBasic.ChrW(46)),e)
                End Try
            End Get
            Set
                Me(Me.tableRoom.EgarPricColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Hamamat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRoom.HamamatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((""&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1607)&Global.Microsoft.VisualBasic.ChrW(1584)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1581)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1578)&Global.Microsoft.VisualBasic.ChrW(46)),e)
                End Try
            End Get
            Set
                Me(Me.tableRoom.HamamatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Sharfat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRoom.SharfatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((""&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1607)&Global.Microsoft.VisualBasic.ChrW(1584)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1588)&Global.Microsoft.VisualBasic.ChrW(1585)&Global.Microsoft.VisualBasic.ChrW(1601)&Global.Microsoft.VisualBasic.ChrW(1577)&Global.Microsoft.VisualBasic.ChrW(46)),e)
                End Try
            End Get
            Set
                Me(Me.tableRoom.SharfatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AqarTyp() As String
            Get
                Try 
                    Return CType(Me(Me.tableRoom.AqarTypColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((""&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1607)&Global.Microsoft.VisualBasic.ChrW(1584)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1602)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1585)&Global.Microsoft.VisualBasic.ChrW(46)),e)
                End Try
            End Get
            Set
                Me(Me.tableRoom.AqarTypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Matabkh() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRoom.MatabkhColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((""&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1607)&Global.Microsoft.VisualBasic.ChrW(1584)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1591)&Global.Microsoft.VisualBasic.ChrW(1576)&Global.Microsoft.VisualBasic.ChrW(1582)&Global.Microsoft.VisualBasic.ChrW(46)),e)
                End Try
            End Get
            Set
                Me(Me.tableRoom.MatabkhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Scurty() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRoom.ScurtyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((""&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1607)&Global.Microsoft.VisualBasic.ChrW(1584)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1587)&Global.Microsoft.VisualBasic.ChrW(1578)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1585)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(46)),e)
                End Try
            End Get
            Set
                Me(Me.tableRoom.ScurtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Gaze() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRoom.GazeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((""&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1607)&Global.Microsoft.VisualBasic.ChrW(1584)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1587)&Global.Microsoft.VisualBasic.ChrW(1578)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1590)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1577)&Global.Microsoft.VisualBasic.ChrW(46)),e)
                End Try
            End Get
            Set
                Me(Me.tableRoom.GazeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KahrbaAdad() As String
            Get
                Try 
                    Return CType(Me(Me.tableRoom.KahrbaAdadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((""&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1607)&Global.Microsoft.VisualBasic.ChrW(1584)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1603)&Global.Microsoft.VisualBasic.ChrW(1607)&Global.Microsoft.VisualBasic.ChrW(1585)&Global.Microsoft.VisualBasic.ChrW(1576)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1569)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(46)),e)
                End Try
            End Get
            Set
                Me(Me.tableRoom.KahrbaAdadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Asas() As String
            Get
                Try 
                    Return CType(Me(Me.tableRoom.AsasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((""&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1607)&Global.Microsoft.VisualBasic.ChrW(1584)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1571)&Global.Microsoft.VisualBasic.ChrW(1587)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1587)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1577)&Global.Microsoft.VisualBasic.ChrW(46)),e)
                End Try
            End Get
            Set
                Me(Me.tableRoom.AsasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AqarGhrd() As String
            Get
                Try 
                    Return CType(Me(Me.tableRoom.AqarGhrdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((""&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1607)&Global.Microsoft.VisualBasic.ChrW(1584)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1585)&Global.Microsoft.VisualBasic.ChrW(46)),e)
                End Try
            End Get
            Set
                Me(Me.tableRoom.AqarGhrdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LinkLoction() As String
            Get
                Try 
                    Return CType(Me(Me.tableRoom.LinkLoctionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException((""&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1607)&Global.Microsoft.VisualBasic.ChrW(1584)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1575)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1583)&Global.Microsoft.VisualBasic.ChrW(1580)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1593)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(1571)&Global.Microsoft.VisualBasic.ChrW(1604)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1605)&Global.Microsoft.VisualBasic.ChrW(1608)&Global.Microsoft.VisualBasic.ChrW(1606)&Global.Microsoft.VisualBasic.ChrW(1610)&Global.Microsoft.VisualBasic.ChrW(1577)&Global.Microsoft.VisualBasic.ChrW(46)),e)
                End Try
            End Get
            Set
                Me(Me.tableRoom.LinkLoctionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
