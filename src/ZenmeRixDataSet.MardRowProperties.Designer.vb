Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MardRow
        Inherits Global.System.Data.DataRow
        
        Private tableMard As MardDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SakNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableMard.SakNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ZenmeRix.My.Resources.Resources.ErrorValueForColumn, e)
                End Try
            End Get
            Set
                Me(Me.tableMard.SakNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Dat() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMard.DatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ZenmeRix.My.Resources.Resources.ErrorValueForColumn, e)
                End Try
            End Get
            Set
                Me(Me.tableMard.DatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DatTx() As String
            Get
                Try 
                    Return CType(Me(Me.tableMard.DatTxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ZenmeRix.My.Resources.Resources.ErrorValueForColumn, e)
                End Try
            End Get
            Set
                Me(Me.tableMard.DatTxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AqarStat() As String
            Get
                Try 
                    Return CType(Me(Me.tableMard.AqarStatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ZenmeRix.My.Resources.Resources.ErrorValueForColumn, e)
                End Try
            End Get
            Set
                Me(Me.tableMard.AqarStatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Waghh() As String
            Get
                Try 
                    Return CType(Me(Me.tableMard.WaghhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ZenmeRix.My.Resources.Resources.ErrorValueForColumn, e)
                End Try
            End Get
            Set
                Me(Me.tableMard.WaghhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TabeqNo() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMard.TabeqNoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ZenmeRix.My.Resources.Resources.ErrorValueForColumn, e)
                End Try
            End Get
            Set
                Me(Me.tableMard.TabeqNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Moagrah() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMard.MoagrahColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ZenmeRix.My.Resources.Resources.ErrorValueForColumn, e)
                End Try
            End Get
            Set
                Me(Me.tableMard.MoagrahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SomPric() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMard.SomPricColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ZenmeRix.My.Resources.Resources.ErrorValueForColumn, e)
                End Try
            End Get
            Set
                Me(Me.tableMard.SomPricColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property EgarPric() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMard.EgarPricColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ZenmeRix.My.Resources.Resources.ErrorValueForColumn, e)
                End Try
            End Get
            Set
                Me(Me.tableMard.EgarPricColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Mesah() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMard.MesahColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ZenmeRix.My.Resources.Resources.ErrorValueForColumn, e)
                End Try
            End Get
            Set
                Me(Me.tableMard.MesahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Nots() As String
            Get
                Try 
                    Return CType(Me(Me.tableMard.NotsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ZenmeRix.My.Resources.Resources.ErrorValueForColumn, e)
                End Try
            End Get
            Set
                Me(Me.tableMard.NotsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AqarAge() As String
            Get
                Try 
                    Return CType(Me(Me.tableMard.AqarAgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ZenmeRix.My.Resources.Resources.ErrorValueForColumn, e)
                End Try
            End Get
            Set
                Me(Me.tableMard.AqarAgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LinkLoction() As String
            Get
                Try 
                    Return CType(Me(Me.tableMard.LinkLoctionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ZenmeRix.My.Resources.Resources.ErrorValueForColumn, e)
                End Try
            End Get
            Set
                Me(Me.tableMard.LinkLoctionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TashtebTyp() As String
            Get
                Try 
                    Return CType(Me(Me.tableMard.TashtebTypColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ZenmeRix.My.Resources.Resources.ErrorValueForColumn, e)
                End Try
            End Get
            Set
                Me(Me.tableMard.TashtebTypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Takeef() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMard.TakeefColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ZenmeRix.My.Resources.Resources.ErrorValueForColumn, e)
                End Try
            End Get
            Set
                Me(Me.tableMard.TakeefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RomAdd() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMard.RomAddColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ZenmeRix.My.Resources.Resources.ErrorValueForColumn, e)
                End Try
            End Get
            Set
                Me(Me.tableMard.RomAddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MtofrRomAdd() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMard.MtofrRomAddColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ZenmeRix.My.Resources.Resources.ErrorValueForColumn, e)
                End Try
            End Get
            Set
                Me(Me.tableMard.MtofrRomAddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MdakhlAdd() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMard.MdakhlAddColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ZenmeRix.My.Resources.Resources.ErrorValueForColumn, e)
                End Try
            End Get
            Set
                Me(Me.tableMard.MdakhlAddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HamamatAdd() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMard.HamamatAddColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ZenmeRix.My.Resources.Resources.ErrorValueForColumn, e)
                End Try
            End Get
            Set
                Me(Me.tableMard.HamamatAddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KahrbaAdad() As String
            Get
                Try 
                    Return CType(Me(Me.tableMard.KahrbaAdadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ZenmeRix.My.Resources.Resources.ErrorValueForColumn, e)
                End Try
            End Get
            Set
                Me(Me.tableMard.KahrbaAdadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Dat_Now() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMard.Dat_NowColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ZenmeRix.My.Resources.Resources.ErrorValueForColumn, e)
                End Try
            End Get
            Set
                Me(Me.tableMard.Dat_NowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property VatTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMard.VatTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ZenmeRix.My.Resources.Resources.ErrorValueForColumn, e)
                End Try
            End Get
            Set
                Me(Me.tableMard.VatTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AkdNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableMard.AkdNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ZenmeRix.My.Resources.Resources.ErrorValueForColumn, e)
                End Try
            End Get
            Set
                Me(Me.tableMard.AkdNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MalkNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableMard.MalkNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ZenmeRix.My.Resources.Resources.ErrorValueForColumn, e)
                End Try
            End Get
            Set
                Me(Me.tableMard.MalkNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MalkNamA() As String
            Get
                Try 
                    Return CType(Me(Me.tableMard.MalkNamAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ZenmeRix.My.Resources.Resources.ErrorValueForColumn, e)
                End Try
            End Get
            Set
                Me(Me.tableMard.MalkNamAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmelNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableMard.AmelNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ZenmeRix.My.Resources.Resources.ErrorValueForColumn, e)
                End Try
            End Get
            Set
                Me(Me.tableMard.AmelNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmelNamA() As String
            Get
                Try 
                    Return CType(Me(Me.tableMard.AmelNamAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(Global.ZenmeRix.My.Resources.Resources.ErrorValueForColumn, e)
                End Try
            End Get
            Set
                Me(Me.tableMard.AmelNamAColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
