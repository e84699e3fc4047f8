Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepCheckOutBoardingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property spec_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.spec_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'spec_desc' in table 'dtRepCheckOutBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.spec_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_est_checkin_time() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.bi_est_checkin_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_est_checkin_time' in table 'dtRepCheckOutBoarding' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.bi_est_checkin_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.run_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_code' in table 'dtRepCheckOutBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.run_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_checkin_time() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.bi_checkin_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_checkin_time' in table 'dtRepCheckOutBoarding' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.bi_checkin_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_checkout_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.bi_checkout_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_checkout_date' in table 'dtRepCheckOutBoarding' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.bi_checkout_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.bk_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_no' in table 'dtRepCheckOutBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.bk_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_gross_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.bk_gross_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_gross_amt' in table 'dtRepCheckOutBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.bk_gross_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_amt_outstanding() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.bk_amt_outstandingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_amt_outstanding' in table 'dtRepCheckOutBoarding' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.bk_amt_outstandingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_status() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.bk_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_status' in table 'dtRepCheckOutBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.bk_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.cust_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_name' in table 'dtRepCheckOutBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.cust_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.ro_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro_date' in table 'dtRepCheckOutBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.ro_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_checkin_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.bi_checkin_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_checkin_date' in table 'dtRepCheckOutBoarding' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.bi_checkin_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_est_checkout_time() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.bi_est_checkout_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_est_checkout_time' in table 'dtRepCheckOutBoarding' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.bi_est_checkout_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_warning() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.pet_warningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_warning' in table 'dtRepCheckOutBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.pet_warningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_inventory() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.pet_inventoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_inventory' in table 'dtRepCheckOutBoarding' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.pet_inventoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.run_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_no' in table 'dtRepCheckOutBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.run_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_max_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.run_max_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_max_no' in table 'dtRepCheckOutBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.run_max_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_spec_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.run_spec_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_spec_no' in table 'dtRepCheckOutBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.run_spec_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_rs_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.run_rs_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_rs_no' in table 'dtRepCheckOutBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.run_rs_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_rt_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.run_rt_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_rt_no' in table 'dtRepCheckOutBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.run_rt_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro_run_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.ro_run_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro_run_no' in table 'dtRepCheckOutBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.ro_run_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro_pet_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.ro_pet_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro_pet_no' in table 'dtRepCheckOutBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.ro_pet_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro_bk_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.ro_bk_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro_bk_no' in table 'dtRepCheckOutBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.ro_bk_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro_isolated() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.ro_isolatedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro_isolated' in table 'dtRepCheckOutBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.ro_isolatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.pet_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_no' in table 'dtRepCheckOutBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.pet_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro_ignore() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.ro_ignoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro_ignore' in table 'dtRepCheckOutBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.ro_ignoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property breed_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepCheckOutBoarding.breed_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'breed_desc' in table 'dtRepCheckOutBoarding' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepCheckOutBoarding.breed_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_surnameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckOutBoarding.cust_surnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_surnameNull()
            Me(Me.tabledtRepCheckOutBoarding.cust_surnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckOutBoarding.pet_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_nameNull()
            Me(Me.tabledtRepCheckOutBoarding.pet_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isspec_descNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckOutBoarding.spec_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setspec_descNull()
            Me(Me.tabledtRepCheckOutBoarding.spec_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_est_checkin_timeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckOutBoarding.bi_est_checkin_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_est_checkin_timeNull()
            Me(Me.tabledtRepCheckOutBoarding.bi_est_checkin_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrun_codeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckOutBoarding.run_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrun_codeNull()
            Me(Me.tabledtRepCheckOutBoarding.run_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_checkin_timeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckOutBoarding.bi_checkin_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_checkin_timeNull()
            Me(Me.tabledtRepCheckOutBoarding.bi_checkin_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_checkout_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckOutBoarding.bi_checkout_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_checkout_dateNull()
            Me(Me.tabledtRepCheckOutBoarding.bi_checkout_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckOutBoarding.bk_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_noNull()
            Me(Me.tabledtRepCheckOutBoarding.bk_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_gross_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckOutBoarding.bk_gross_amtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_gross_amtNull()
            Me(Me.tabledtRepCheckOutBoarding.bk_gross_amtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_amt_outstandingNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckOutBoarding.bk_amt_outstandingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_amt_outstandingNull()
            Me(Me.tabledtRepCheckOutBoarding.bk_amt_outstandingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_statusNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckOutBoarding.bk_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_statusNull()
            Me(Me.tabledtRepCheckOutBoarding.bk_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckOutBoarding.cust_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_nameNull()
            Me(Me.tabledtRepCheckOutBoarding.cust_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckOutBoarding.ro_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setro_dateNull()
            Me(Me.tabledtRepCheckOutBoarding.ro_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_checkin_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckOutBoarding.bi_checkin_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_checkin_dateNull()
            Me(Me.tabledtRepCheckOutBoarding.bi_checkin_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_est_checkout_timeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckOutBoarding.bi_est_checkout_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_est_checkout_timeNull()
            Me(Me.tabledtRepCheckOutBoarding.bi_est_checkout_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_warningNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckOutBoarding.pet_warningColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_warningNull()
            Me(Me.tabledtRepCheckOutBoarding.pet_warningColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_inventoryNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckOutBoarding.pet_inventoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_inventoryNull()
            Me(Me.tabledtRepCheckOutBoarding.pet_inventoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrun_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckOutBoarding.run_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrun_noNull()
            Me(Me.tabledtRepCheckOutBoarding.run_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrun_max_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckOutBoarding.run_max_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrun_max_noNull()
            Me(Me.tabledtRepCheckOutBoarding.run_max_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrun_spec_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckOutBoarding.run_spec_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrun_spec_noNull()
            Me(Me.tabledtRepCheckOutBoarding.run_spec_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrun_rs_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckOutBoarding.run_rs_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrun_rs_noNull()
            Me(Me.tabledtRepCheckOutBoarding.run_rs_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrun_rt_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckOutBoarding.run_rt_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrun_rt_noNull()
            Me(Me.tabledtRepCheckOutBoarding.run_rt_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro_run_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckOutBoarding.ro_run_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setro_run_noNull()
            Me(Me.tabledtRepCheckOutBoarding.ro_run_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro_pet_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepCheckOutBoarding.ro_pet_noColumn)
        End Function
        
    End Class
    
End Class
End Namespace
