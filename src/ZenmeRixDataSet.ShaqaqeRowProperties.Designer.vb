Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ShaqaqeRow
        Inherits Global.System.Data.DataRow
        
        Private tableShaqaqe As ShaqaqeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SakNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableShaqaqe.SakNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ProtectedStrings.StringDecoder.Decode(488248), e)
                End Try
            End Get
            Set
                Me(Me.tableShaqaqe.SakNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AqarStat() As String
            Get
                Try 
                    Return CType(Me(Me.tableShaqaqe.AqarStatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ProtectedStrings.StringDecoder.Decode(488368), e)
                End Try
            End Get
            Set
                Me(Me.tableShaqaqe.AqarStatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Waghh() As String
            Get
                Try 
                    Return CType(Me(Me.tableShaqaqe.WaghhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ProtectedStrings.StringDecoder.Decode(488494), e)
                End Try
            End Get
            Set
                Me(Me.tableShaqaqe.WaghhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TashtebTyp() As String
            Get
                Try 
                    Return CType(Me(Me.tableShaqaqe.TashtebTypColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ProtectedStrings.StringDecoder.Decode(488614), e)
                End Try
            End Get
            Set
                Me(Me.tableShaqaqe.TashtebTypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AqarAge() As String
            Get
                Try 
                    Return CType(Me(Me.tableShaqaqe.AqarAgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ProtectedStrings.StringDecoder.Decode(488744), e)
                End Try
            End Get
            Set
                Me(Me.tableShaqaqe.AqarAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Masad() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShaqaqe.MasadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ProtectedStrings.StringDecoder.Decode(488868), e)
                End Try
            End Get
            Set
                Me(Me.tableShaqaqe.MasadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Takeef() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShaqaqe.TakeefColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ProtectedStrings.StringDecoder.Decode(488988), e)
                End Try
            End Get
            Set
                Me(Me.tableShaqaqe.TakeefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Mesah() As Double
            Get
                Try 
                    Return CType(Me(Me.tableShaqaqe.MesahColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ProtectedStrings.StringDecoder.Decode(489110), e)
                End Try
            End Get
            Set
                Me(Me.tableShaqaqe.MesahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TabeqNo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableShaqaqe.TabeqNoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ProtectedStrings.StringDecoder.Decode(489230), e)
                End Try
            End Get
            Set
                Me(Me.tableShaqaqe.TabeqNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Moagrah() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShaqaqe.MoagrahColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ProtectedStrings.StringDecoder.Decode(489354), e)
                End Try
            End Get
            Set
                Me(Me.tableShaqaqe.MoagrahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SomPric() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableShaqaqe.SomPricColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ProtectedStrings.StringDecoder.Decode(489478), e)
                End Try
            End Get
            Set
                Me(Me.tableShaqaqe.SomPricColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EgarPric() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableShaqaqe.EgarPricColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ProtectedStrings.StringDecoder.Decode(489602), e)
                End Try
            End Get
            Set
                Me(Me.tableShaqaqe.EgarPricColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MagalsAdd() As Short
            Get
                Try 
                    Return CType(Me(Me.tableShaqaqe.MagalsAddColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ProtectedStrings.StringDecoder.Decode(489728), e)
                End Try
            End Get
            Set
                Me(Me.tableShaqaqe.MagalsAddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NomAdd() As Short
            Get
                Try 
                    Return CType(Me(Me.tableShaqaqe.NomAddColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ProtectedStrings.StringDecoder.Decode(489856), e)
                End Try
            End Get
            Set
                Me(Me.tableShaqaqe.NomAddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MaishaAdd() As Short
            Get
                Try 
                    Return CType(Me(Me.tableShaqaqe.MaishaAddColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ProtectedStrings.StringDecoder.Decode(489978), e)
                End Try
            End Get
            Set
                Me(Me.tableShaqaqe.MaishaAddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MatabkhAdd() As Short
            Get
                Try 
                    Return CType(Me(Me.tableShaqaqe.MatabkhAddColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ProtectedStrings.StringDecoder.Decode(490106), e)
                End Try
            End Get
            Set
                Me(Me.tableShaqaqe.MatabkhAddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Hamamatadd() As Short
            Get
                Try 
                    Return CType(Me(Me.tableShaqaqe.HamamataddColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ProtectedStrings.StringDecoder.Decode(490236), e)
                End Try
            End Get
            Set
                Me(Me.tableShaqaqe.HamamataddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Sharfatadd() As Short
            Get
                Try 
                    Return CType(Me(Me.tableShaqaqe.SharfataddColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ProtectedStrings.StringDecoder.Decode(490366), e)
                End Try
            End Get
            Set
                Me(Me.tableShaqaqe.SharfataddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Grafsum() As Short
            Get
                Try 
                    Return CType(Me(Me.tableShaqaqe.GrafsumColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ProtectedStrings.StringDecoder.Decode(490496), e)
                End Try
            End Get
            Set
                Me(Me.tableShaqaqe.GrafsumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AqarTyp() As String
            Get
                Try 
                    Return CType(Me(Me.tableShaqaqe.AqarTypColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ProtectedStrings.StringDecoder.Decode(490620), e)
                End Try
            End Get
            Set
                Me(Me.tableShaqaqe.AqarTypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MatabkhRofof() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShaqaqe.MatabkhRofofColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ProtectedStrings.StringDecoder.Decode(490744), e)
                End Try
            End Get
            Set
                Me(Me.tableShaqaqe.MatabkhRofofColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Scurty() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShaqaqe.ScurtyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ProtectedStrings.StringDecoder.Decode(490878), e)
                End Try
            End Get
            Set
                Me(Me.tableShaqaqe.ScurtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Gaze() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableShaqaqe.GazeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ProtectedStrings.StringDecoder.Decode(491000), e)
                End Try
            End Get
            Set
                Me(Me.tableShaqaqe.GazeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Kahrbaadad() As String
            Get
                Try 
                    Return CType(Me(Me.tableShaqaqe.KahrbaadadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ProtectedStrings.StringDecoder.Decode(491118), e)
                End Try
            End Get
            Set
                Me(Me.tableShaqaqe.KahrbaadadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Asas() As String
            Get
                Try 
                    Return CType(Me(Me.tableShaqaqe.AsasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ProtectedStrings.StringDecoder.Decode(491248), e)
                End Try
            End Get
            Set
                Me(Me.tableShaqaqe.AsasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AqarGhrd() As String
            Get
                Try 
                    Return CType(Me(Me.tableShaqaqe.AqarGhrdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ProtectedStrings.StringDecoder.Decode(491366), e)
                End Try
            End Get
            Set
                Me(Me.tableShaqaqe.AqarGhrdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LinkLoction() As String
            Get
                Try 
                    Return CType(Me(Me.tableShaqaqe.LinkLoctionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ProtectedStrings.StringDecoder.Decode(491492), e)
                End Try
            End Get
            Set
                Me(Me.tableShaqaqe.LinkLoctionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
