Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepCustomRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expr1000() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCustom.Expr1000Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1000' in table 'dtRepCustom' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCustom.Expr1000Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr1000Null() As Boolean
            Return Me.IsNull(Me.tabledtRepCustom.Expr1000Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr1000Null()
            Me(Me.tabledtRepCustom.Expr1000Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtRepFeedListRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepFeedList As dtRepFeedListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepFeedList = CType(Me.Table,dtRepFeedListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property spec_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedList.spec_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'spec_no' in table 'dtRepFeedList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedList.spec_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property spec_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedList.spec_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'spec_desc' in table 'dtRepFeedList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedList.spec_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_surname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedList.cust_surnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_surname' in table 'dtRepFeedList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedList.cust_surnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedList.pet_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_name' in table 'dtRepFeedList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedList.pet_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property breed_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedList.breed_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'breed_desc' in table 'dtRepFeedList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedList.breed_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedList.run_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_code' in table 'dtRepFeedList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedList.run_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_feedtype() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedList.pet_feedtypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_feedtype' in table 'dtRepFeedList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedList.pet_feedtypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_feed_am() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedList.pet_feed_amColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_feed_am' in table 'dtRepFeedList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedList.pet_feed_amColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_feed_noon() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedList.pet_feed_noonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_feed_noon' in table 'dtRepFeedList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedList.pet_feed_noonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_feed_pm() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedList.pet_feed_pmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_feed_pm' in table 'dtRepFeedList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedList.pet_feed_pmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_feed_night() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedList.pet_feed_nightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_feed_night' in table 'dtRepFeedList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedList.pet_feed_nightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_feed_notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedList.pet_feed_notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_feed_notes' in table 'dtRepFeedList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedList.pet_feed_notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isspec_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedList.spec_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setspec_noNull()
            Me(Me.tabledtRepFeedList.spec_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isspec_descNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedList.spec_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setspec_descNull()
            Me(Me.tabledtRepFeedList.spec_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_surnameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedList.cust_surnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_surnameNull()
            Me(Me.tabledtRepFeedList.cust_surnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedList.pet_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_nameNull()
            Me(Me.tabledtRepFeedList.pet_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbreed_descNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedList.breed_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbreed_descNull()
            Me(Me.tabledtRepFeedList.breed_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrun_codeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedList.run_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrun_codeNull()
            Me(Me.tabledtRepFeedList.run_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_feedtypeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedList.pet_feedtypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_feedtypeNull()
            Me(Me.tabledtRepFeedList.pet_feedtypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_feed_amNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedList.pet_feed_amColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_feed_amNull()
            Me(Me.tabledtRepFeedList.pet_feed_amColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_feed_noonNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedList.pet_feed_noonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_feed_noonNull()
            Me(Me.tabledtRepFeedList.pet_feed_noonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_feed_pmNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedList.pet_feed_pmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_feed_pmNull()
            Me(Me.tabledtRepFeedList.pet_feed_pmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_feed_nightNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedList.pet_feed_nightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_feed_nightNull()
            Me(Me.tabledtRepFeedList.pet_feed_nightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_feed_notesNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedList.pet_feed_notesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_feed_notesNull()
            Me(Me.tabledtRepFeedList.pet_feed_notesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtRepFeedChartRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepFeedChart As dtRepFeedChartDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepFeedChart = CType(Me.Table,dtRepFeedChartDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property spec_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedChart.spec_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'spec_no' in table 'dtRepFeedChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedChart.spec_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property spec_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedChart.spec_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'spec_desc' in table 'dtRepFeedChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedChart.spec_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_title() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedChart.cust_titleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_title' in table 'dtRepFeedChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedChart.cust_titleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_surname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedChart.cust_surnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_surname' in table 'dtRepFeedChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedChart.cust_surnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedChart.pet_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_name' in table 'dtRepFeedChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedChart.pet_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property breed_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedChart.breed_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'breed_desc' in table 'dtRepFeedChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedChart.breed_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_petcolour() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedChart.pet_petcolourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_petcolour' in table 'dtRepFeedChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedChart.pet_petcolourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedChart.ro_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro_date' in table 'dtRepFeedChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedChart.ro_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedChart.run_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_code' in table 'dtRepFeedChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedChart.run_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_telno_home() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedChart.cust_telno_homeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_telno_home' in table 'dtRepFeedChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedChart.cust_telno_homeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_telno_work() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedChart.cust_telno_workColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_telno_work' in table 'dtRepFeedChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedChart.cust_telno_workColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_telno_mobile() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedChart.cust_telno_mobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_telno_mobile' in table 'dtRepFeedChart' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedChart.cust_telno_mobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_checkin_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedChart.bi_checkin_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_checkin_date' in table 'dtRepFeedChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedChart.bi_checkin_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_checkout_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedChart.bi_checkout_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_checkout_date' in table 'dtRepFeedChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedChart.bi_checkout_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_est_checkin_time() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedChart.bi_est_checkin_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_est_checkin_time' in table 'dtRepFeedChart' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedChart.bi_est_checkin_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_est_checkout_time() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedChart.bi_est_checkout_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_est_checkout_time' in table 'dtRepFeedChart' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedChart.bi_est_checkout_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_feedtype() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedChart.pet_feedtypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_feedtype' in table 'dtRepFeedChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedChart.pet_feedtypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_feed_am() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedChart.pet_feed_amColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_feed_am' in table 'dtRepFeedChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedChart.pet_feed_amColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_feed_noon() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedChart.pet_feed_noonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_feed_noon' in table 'dtRepFeedChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedChart.pet_feed_noonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_feed_pm() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedChart.pet_feed_pmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_feed_pm' in table 'dtRepFeedChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedChart.pet_feed_pmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_feed_night() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedChart.pet_feed_nightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_feed_night' in table 'dtRepFeedChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedChart.pet_feed_nightColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
