Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepSalesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_create_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_create_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_create_dateNull()
            Me(Me.tabledtRepSales.bk_create_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_memoNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_memoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_memoNull()
            Me(Me.tabledtRepSales.bk_memoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_print_ackNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_print_ackColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_print_ackNull()
            Me(Me.tabledtRepSales.bk_print_ackColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_print_confNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_print_confColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_print_confNull()
            Me(Me.tabledtRepSales.bk_print_confColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_print_contractNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_print_contractColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_print_contractNull()
            Me(Me.tabledtRepSales.bk_print_contractColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_print_invNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_print_invColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_print_invNull()
            Me(Me.tabledtRepSales.bk_print_invColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_memo_flag_inNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_memo_flag_inColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_memo_flag_inNull()
            Me(Me.tabledtRepSales.bk_memo_flag_inColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_memo_flag_outNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_memo_flag_outColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_memo_flag_outNull()
            Me(Me.tabledtRepSales.bk_memo_flag_outColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_archiveNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_archiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_archiveNull()
            Me(Me.tabledtRepSales.bk_archiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_rate_seqNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_rate_seqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_rate_seqNull()
            Me(Me.tabledtRepSales.bk_rate_seqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_pickup_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_pickup_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_pickup_noNull()
            Me(Me.tabledtRepSales.bk_pickup_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_dropoff_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_dropoff_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_dropoff_noNull()
            Me(Me.tabledtRepSales.bk_dropoff_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_typeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_typeNull()
            Me(Me.tabledtRepSales.bk_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_tr_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_tr_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_tr_noNull()
            Me(Me.tabledtRepSales.bk_tr_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_ti_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_ti_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_ti_noNull()
            Me(Me.tabledtRepSales.bk_ti_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_club_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_club_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_club_noNull()
            Me(Me.tabledtRepSales.bk_club_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_ev_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_ev_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_ev_noNull()
            Me(Me.tabledtRepSales.bk_ev_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_ev_placesNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_ev_placesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_ev_placesNull()
            Me(Me.tabledtRepSales.bk_ev_placesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_newNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.bk_newColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_newNull()
            Me(Me.tabledtRepSales.bk_newColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaxregNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.taxregColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaxregNull()
            Me(Me.tabledtRepSales.taxregColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaxtypeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepSales.taxtypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaxtypeNull()
            Me(Me.tabledtRepSales.taxtypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtRepServicesRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepServices As dtRepServicesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepServices = CType(Me.Table,dtRepServicesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sn_bk_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.sn_bk_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sn_bk_no' in table 'dtRepServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.sn_bk_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sn_srv_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.sn_srv_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sn_srv_no' in table 'dtRepServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.sn_srv_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sn_pet_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.sn_pet_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sn_pet_no' in table 'dtRepServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.sn_pet_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sn_notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.sn_notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sn_notes' in table 'dtRepServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.sn_notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.run_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_no' in table 'dtRepServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.run_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.run_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_code' in table 'dtRepServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.run_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_max_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.run_max_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_max_no' in table 'dtRepServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.run_max_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_spec_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.run_spec_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_spec_no' in table 'dtRepServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.run_spec_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_rs_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.run_rs_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_rs_no' in table 'dtRepServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.run_rs_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_rt_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.run_rt_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_rt_no' in table 'dtRepServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.run_rt_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro_run_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.ro_run_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro_run_no' in table 'dtRepServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.ro_run_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro_pet_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.ro_pet_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro_pet_no' in table 'dtRepServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.ro_pet_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.ro_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro_date' in table 'dtRepServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.ro_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro_bk_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.ro_bk_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro_bk_no' in table 'dtRepServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.ro_bk_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro_isolated() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.ro_isolatedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro_isolated' in table 'dtRepServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.ro_isolatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bk_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.bk_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_no' in table 'dtRepServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.bk_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.pet_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_no' in table 'dtRepServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.pet_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.srv_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_no' in table 'dtRepServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.srv_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property srv_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.srv_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_code' in table 'dtRepServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.srv_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.pet_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_name' in table 'dtRepServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.pet_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_warning() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.pet_warningColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_warning' in table 'dtRepServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.pet_warningColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property breed_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.breed_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'breed_desc' in table 'dtRepServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.breed_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_surname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.cust_surnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_surname' in table 'dtRepServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.cust_surnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_checkin_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.bi_checkin_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_checkin_date' in table 'dtRepServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.bi_checkin_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_checkout_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.bi_checkout_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_checkout_date' in table 'dtRepServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.bi_checkout_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property si_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.si_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'si_date' in table 'dtRepServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.si_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro_ignore() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.ro_ignoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro_ignore' in table 'dtRepServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.ro_ignoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_est_checkin_time() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.bi_est_checkin_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_est_checkin_time' in table 'dtRepServices' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.bi_est_checkin_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_est_checkout_time() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServices.bi_est_checkout_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_est_checkout_time' in table 'dtRepServices' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServices.bi_est_checkout_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issn_bk_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.sn_bk_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsn_bk_noNull()
            Me(Me.tabledtRepServices.sn_bk_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issn_srv_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.sn_srv_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsn_srv_noNull()
            Me(Me.tabledtRepServices.sn_srv_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issn_pet_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.sn_pet_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsn_pet_noNull()
            Me(Me.tabledtRepServices.sn_pet_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issn_notesNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.sn_notesColumn)
        End Function
        
    End Class
    
End Class
End Namespace
