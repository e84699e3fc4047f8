Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepServicesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setsn_notesNull()
            Me(Me.tabledtRepServices.sn_notesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isrun_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.run_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setrun_noNull()
            Me(Me.tabledtRepServices.run_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isrun_codeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.run_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setrun_codeNull()
            Me(Me.tabledtRepServices.run_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isrun_max_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.run_max_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setrun_max_noNull()
            Me(Me.tabledtRepServices.run_max_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isrun_spec_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.run_spec_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setrun_spec_noNull()
            Me(Me.tabledtRepServices.run_spec_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isrun_rs_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.run_rs_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setrun_rs_noNull()
            Me(Me.tabledtRepServices.run_rs_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isrun_rt_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.run_rt_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setrun_rt_noNull()
            Me(Me.tabledtRepServices.run_rt_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isro_run_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.ro_run_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setro_run_noNull()
            Me(Me.tabledtRepServices.ro_run_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isro_pet_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.ro_pet_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setro_pet_noNull()
            Me(Me.tabledtRepServices.ro_pet_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isro_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.ro_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setro_dateNull()
            Me(Me.tabledtRepServices.ro_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isro_bk_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.ro_bk_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setro_bk_noNull()
            Me(Me.tabledtRepServices.ro_bk_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isro_isolatedNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.ro_isolatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setro_isolatedNull()
            Me(Me.tabledtRepServices.ro_isolatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbk_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.bk_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbk_noNull()
            Me(Me.tabledtRepServices.bk_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ispet_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.pet_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setpet_noNull()
            Me(Me.tabledtRepServices.pet_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Issrv_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.srv_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setsrv_noNull()
            Me(Me.tabledtRepServices.srv_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Issrv_codeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.srv_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setsrv_codeNull()
            Me(Me.tabledtRepServices.srv_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ispet_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.pet_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setpet_nameNull()
            Me(Me.tabledtRepServices.pet_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Ispet_warningNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.pet_warningColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setpet_warningNull()
            Me(Me.tabledtRepServices.pet_warningColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbreed_descNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.breed_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbreed_descNull()
            Me(Me.tabledtRepServices.breed_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iscust_surnameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.cust_surnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setcust_surnameNull()
            Me(Me.tabledtRepServices.cust_surnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbi_checkin_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.bi_checkin_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbi_checkin_dateNull()
            Me(Me.tabledtRepServices.bi_checkin_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbi_checkout_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.bi_checkout_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbi_checkout_dateNull()
            Me(Me.tabledtRepServices.bi_checkout_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Issi_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.si_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setsi_dateNull()
            Me(Me.tabledtRepServices.si_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isro_ignoreNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.ro_ignoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setro_ignoreNull()
            Me(Me.tabledtRepServices.ro_ignoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbi_est_checkin_timeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.bi_est_checkin_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbi_est_checkin_timeNull()
            Me(Me.tabledtRepServices.bi_est_checkin_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isbi_est_checkout_timeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServices.bi_est_checkout_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setbi_est_checkout_timeNull()
            Me(Me.tabledtRepServices.bi_est_checkout_timeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class dtRepServiceSummaryRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepServiceSummary As dtRepServiceSummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepServiceSummary = CType(Me.Table,dtRepServiceSummaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property spec_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServiceSummary.spec_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'spec_desc' in table 'dtRepServiceSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServiceSummary.spec_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property srv_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServiceSummary.srv_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'srv_desc' in table 'dtRepServiceSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServiceSummary.srv_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property sum_units() As Double
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServiceSummary.sum_unitsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sum_units' in table 'dtRepServiceSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServiceSummary.sum_unitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property sum_amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepServiceSummary.sum_amountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sum_amount' in table 'dtRepServiceSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepServiceSummary.sum_amountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isspec_descNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServiceSummary.spec_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setspec_descNull()
            Me(Me.tabledtRepServiceSummary.spec_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Issrv_descNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServiceSummary.srv_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setsrv_descNull()
            Me(Me.tabledtRepServiceSummary.srv_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Issum_unitsNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServiceSummary.sum_unitsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setsum_unitsNull()
            Me(Me.tabledtRepServiceSummary.sum_unitsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Issum_amountNull() As Boolean
            Return Me.IsNull(Me.tabledtRepServiceSummary.sum_amountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setsum_amountNull()
            Me(Me.tabledtRepServiceSummary.sum_amountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class dtRepStandbyRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepStandby As dtRepStandbyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepStandby = CType(Me.Table,dtRepStandbyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepStandby.cust_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_no' in table 'dtRepStandby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepStandby.cust_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_surname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepStandby.cust_surnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_surname' in table 'dtRepStandby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepStandby.cust_surnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cust_telno_home() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepStandby.cust_telno_homeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_telno_home' in table 'dtRepStandby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepStandby.cust_telno_homeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property sb_startdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepStandby.sb_startdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sb_startdate' in table 'dtRepStandby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepStandby.sb_startdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property sb_enddate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepStandby.sb_enddateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sb_enddate' in table 'dtRepStandby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepStandby.sb_enddateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property spec_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepStandby.spec_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'spec_desc' in table 'dtRepStandby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepStandby.spec_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property sb_number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepStandby.sb_numberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sb_number' in table 'dtRepStandby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepStandby.sb_numberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property sb_requestdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepStandby.sb_requestdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sb_requestdate' in table 'dtRepStandby' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepStandby.sb_requestdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iscust_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepStandby.cust_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setcust_noNull()
            Me(Me.tabledtRepStandby.cust_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iscust_surnameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepStandby.cust_surnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setcust_surnameNull()
            Me(Me.tabledtRepStandby.cust_surnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iscust_telno_homeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepStandby.cust_telno_homeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setcust_telno_homeNull()
            Me(Me.tabledtRepStandby.cust_telno_homeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Issb_startdateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepStandby.sb_startdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setsb_startdateNull()
            Me(Me.tabledtRepStandby.sb_startdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Issb_enddateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepStandby.sb_enddateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setsb_enddateNull()
            Me(Me.tabledtRepStandby.sb_enddateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Isspec_descNull() As Boolean
            Return Me.IsNull(Me.tabledtRepStandby.spec_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setspec_descNull()
            Me(Me.tabledtRepStandby.spec_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Issb_numberNull() As Boolean
            Return Me.IsNull(Me.tabledtRepStandby.sb_numberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setsb_numberNull()
            Me(Me.tabledtRepStandby.sb_numberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Issb_requestdateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepStandby.sb_requestdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setsb_requestdateNull()
            Me(Me.tabledtRepStandby.sb_requestdateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class dtRepTasksRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepTasks As dtRepTasksDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepTasks = CType(Me.Table,dtRepTasksDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property schtask_no() As Integer
            Get
                Return CType(Me(Me.tabledtRepTasks.schtask_noColumn),Integer)
            End Get
            Set
                Me(Me.tabledtRepTasks.schtask_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AllDay() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabledtRepTasks.AllDayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllDay' in table 'dtRepTasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepTasks.AllDayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepTasks.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'dtRepTasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepTasks.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EndTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepTasks.EndTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndTime' in table 'dtRepTasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepTasks.EndTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Label() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepTasks.LabelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Label' in table 'dtRepTasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepTasks.LabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Location() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepTasks.LocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Location' in table 'dtRepTasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepTasks.LocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RecurrenceInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepTasks.RecurrenceInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecurrenceInfo' in table 'dtRepTasks' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepTasks.RecurrenceInfoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
