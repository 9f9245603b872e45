Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EstrhaRow
        Inherits Global.System.Data.DataRow
        
        Private tableEstrha As EstrhaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AqarNamA() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstrha.AqarNamAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("قيمة العمود [AqarNamA] ليست DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrha.AqarNamAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AqarNamE() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstrha.AqarNamEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("قيمة العمود [AqarNamE] ليست DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrha.AqarNamEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SakNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstrha.SakNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("قيمة العمود [SakNo] ليست DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrha.SakNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Dat() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEstrha.DatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("قيمة العمود [Dat] ليست DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrha.DatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DatTx() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstrha.DatTxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("قيمة العمود [DatTx] ليست DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrha.DatTxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AqarStat() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstrha.AqarStatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("قيمة العمود [AqarStat] ليست DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrha.AqarStatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Waghh() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstrha.WaghhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("قيمة العمود [Waghh] ليست DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrha.WaghhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TashtebTyp() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstrha.TashtebTypColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("قيمة العمود [TashtebTyp] ليست DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrha.TashtebTypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AqarAge() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstrha.AqarAgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("قيمة العمود [AqarAge] ليست DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrha.AqarAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SomPric() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstrha.SomPricColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("قيمة العمود [SomPric] ليست DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrha.SomPricColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EgarPric() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEstrha.EgarPricColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("قيمة العمود [EgarPric] ليست DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrha.EgarPricColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ShmalTol() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEstrha.ShmalTolColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("قيمة العمود [ShmalTol] ليست DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrha.ShmalTolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GnobTol() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEstrha.GnobTolColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("قيمة العمود [GnobTol] ليست DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrha.GnobTolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ShrqTol() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEstrha.ShrqTolColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("قيمة العمود [ShrqTol] ليست DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrha.ShrqTolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrbTol() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEstrha.GrbTolColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("قيمة العمود [GrbTol] ليست DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrha.GrbTolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Mesah() As Double
            Get
                Try 
                    Return CType(Me(Me.tableEstrha.MesahColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("قيمة العمود [Mesah] ليست DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrha.MesahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Moagrah() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEstrha.MoagrahColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("قيمة العمود [Moagrah] ليست DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrha.MoagrahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MagalsAdd() As Short
            Get
                Try 
                    Return CType(Me(Me.tableEstrha.MagalsAddColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("قيمة العمود [MagalsAdd] ليست DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrha.MagalsAddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NomAdd() As Short
            Get
                Try 
                    Return CType(Me(Me.tableEstrha.NomAddColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("قيمة العمود [NomAdd] ليست DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrha.NomAddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MdakhlAdd() As Short
            Get
                Try 
                    Return CType(Me(Me.tableEstrha.MdakhlAddColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("قيمة العمود [MdakhlAdd] ليست DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrha.MdakhlAddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MatabkhAdd() As Short
            Get
                Try 
                    Return CType(Me(Me.tableEstrha.MatabkhAddColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("قيمة العمود [MatabkhAdd] ليست DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrha.MatabkhAddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HamamatAdd() As Short
            Get
                Try 
                    Return CType(Me(Me.tableEstrha.HamamatAddColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("قيمة العمود [HamamatAdd] ليست DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrha.HamamatAddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GrafSum() As Short
            Get
                Try 
                    Return CType(Me(Me.tableEstrha.GrafSumColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("قيمة العمود [GrafSum] ليست DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrha.GrafSumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EstrhaTyp() As String
            Get
                Try 
                    Return CType(Me(Me.tableEstrha.EstrhaTypColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("قيمة العمود [EstrhaTyp] ليست DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrha.EstrhaTypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BrkatSbaha() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEstrha.BrkatSbahaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("قيمة العمود [BrkatSbaha] ليست DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrha.BrkatSbahaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tasreh() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEstrha.TasrehColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("قيمة العمود [Tasreh] ليست DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrha.TasrehColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Mlab() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEstrha.MlabColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("قيمة العمود [Mlab] ليست DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEstrha.MlabColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
