Partial Public Class ZenmeRixDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CustomersRow
        Inherits Global.System.Data.DataRow
        
        Private tableCustomers As CustomersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmelNamE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.AmelNamEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لم يتم قيمة في العمود. العمود: AmelNamE الجدول: Customers.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.AmelNamEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Nation() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.NationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لم يتم قيمة في العمود. العمود: Nation الجدول: Customers.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.NationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NationalID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.NationalIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لم يتم قيمة في العمود. العمود: NationalID الجدول: Customers.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.NationalIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IDCopy() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.IDCopyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لم يتم قيمة في العمود. العمود: IDCopy الجدول: Customers.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.IDCopyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IqamaNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.IqamaNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لم يتم قيمة في العمود. العمود: IqamaNo الجدول: Customers.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.IqamaNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AmelTyp() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.AmelTypColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لم يتم قيمة في العمود. العمود: AmelTyp الجدول: Customers.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.AmelTypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IDTyp() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.IDTypColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لم يتم قيمة في العمود. العمود: IDTyp الجدول: Customers.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.IDTypColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Dat() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.DatColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لم يتم قيمة في العمود. العمود: Dat الجدول: Customers.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.DatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DatTX() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.DatTXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لم يتم قيمة في العمود. العمود: DatTX الجدول: Customers.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.DatTXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Masdrha() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.MasdrhaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لم يتم قيمة في العمود. العمود: Masdrha الجدول: Customers.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.MasdrhaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Job() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.JobColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لم يتم قيمة في العمود. العمود: Job الجدول: Customers.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.JobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property WorkTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.WorkTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لم يتم قيمة في العمود. العمود: WorkTel الجدول: Customers.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.WorkTelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HomTel() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.HomTelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لم يتم قيمة في العمود. العمود: HomTel الجدول: Customers.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.HomTelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Mobil() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.MobilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لم يتم قيمة في العمود. العمود: Mobil الجدول: Customers.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.MobilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FaxNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.FaxNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لم يتم قيمة في العمود. العمود: FaxNo الجدول: Customers.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.FaxNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AdresA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.AdresAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لم يتم قيمة في العمود. العمود: AdresA الجدول: Customers.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.AdresAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AdresE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.AdresEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لم يتم قيمة في العمود. العمود: AdresE الجدول: Customers.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.AdresEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Box() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.BoxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لم يتم قيمة في العمود. العمود: Box الجدول: Customers.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.BoxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Pbox() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.PboxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لم يتم قيمة في العمود. العمود: Pbox الجدول: Customers.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.PboxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CountryID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.CountryIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لم يتم قيمة في العمود. العمود: CountryID الجدول: Customers.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.CountryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CityID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.CityIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لم يتم قيمة في العمود. العمود: CityID الجدول: Customers.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.CityIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Emil() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.EmilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لم يتم قيمة في العمود. العمود: Emil الجدول: Customers.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.EmilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property URL() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.URLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لم يتم قيمة في العمود. العمود: URL الجدول: Customers.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.URLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Nots() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.NotsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لم يتم قيمة في العمود. العمود: Nots الجدول: Customers.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.NotsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KafilNamA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.KafilNamAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لم يتم قيمة في العمود. العمود: KafilNamA الجدول: Customers.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.KafilNamAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KafilNamE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.KafilNamEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لم يتم قيمة في العمود. العمود: KafilNamE الجدول: Customers.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.KafilNamEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property KafilNationalID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCustomers.KafilNationalIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("لم يتم قيمة في العمود. العمود: KafilNationalID الجدول: Customers.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomers.KafilNationalIDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
