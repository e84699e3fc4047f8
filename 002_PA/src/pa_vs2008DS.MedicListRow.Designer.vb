Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepFeedChartRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_feed_notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedChart.pet_feed_notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_feed_notes' in table 'dtRepFeedChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedChart.pet_feed_notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_score() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedChart.pet_scoreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_score' in table 'dtRepFeedChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedChart.pet_scoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_score_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepFeedChart.pet_score_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_score_desc' in table 'dtRepFeedChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepFeedChart.pet_score_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isspec_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedChart.spec_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setspec_noNull()
            Me(Me.tabledtRepFeedChart.spec_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isspec_descNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedChart.spec_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setspec_descNull()
            Me(Me.tabledtRepFeedChart.spec_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_titleNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedChart.cust_titleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_titleNull()
            Me(Me.tabledtRepFeedChart.cust_titleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_surnameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedChart.cust_surnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_surnameNull()
            Me(Me.tabledtRepFeedChart.cust_surnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedChart.pet_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_nameNull()
            Me(Me.tabledtRepFeedChart.pet_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbreed_descNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedChart.breed_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbreed_descNull()
            Me(Me.tabledtRepFeedChart.breed_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_petcolourNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedChart.pet_petcolourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_petcolourNull()
            Me(Me.tabledtRepFeedChart.pet_petcolourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedChart.ro_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setro_dateNull()
            Me(Me.tabledtRepFeedChart.ro_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrun_codeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedChart.run_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrun_codeNull()
            Me(Me.tabledtRepFeedChart.run_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_telno_homeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedChart.cust_telno_homeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_telno_homeNull()
            Me(Me.tabledtRepFeedChart.cust_telno_homeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_telno_workNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedChart.cust_telno_workColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_telno_workNull()
            Me(Me.tabledtRepFeedChart.cust_telno_workColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_telno_mobileNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedChart.cust_telno_mobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_telno_mobileNull()
            Me(Me.tabledtRepFeedChart.cust_telno_mobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_checkin_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedChart.bi_checkin_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_checkin_dateNull()
            Me(Me.tabledtRepFeedChart.bi_checkin_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_checkout_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedChart.bi_checkout_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_checkout_dateNull()
            Me(Me.tabledtRepFeedChart.bi_checkout_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_est_checkin_timeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedChart.bi_est_checkin_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_est_checkin_timeNull()
            Me(Me.tabledtRepFeedChart.bi_est_checkin_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_est_checkout_timeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedChart.bi_est_checkout_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_est_checkout_timeNull()
            Me(Me.tabledtRepFeedChart.bi_est_checkout_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_feedtypeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedChart.pet_feedtypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_feedtypeNull()
            Me(Me.tabledtRepFeedChart.pet_feedtypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_feed_amNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedChart.pet_feed_amColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_feed_amNull()
            Me(Me.tabledtRepFeedChart.pet_feed_amColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_feed_noonNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedChart.pet_feed_noonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_feed_noonNull()
            Me(Me.tabledtRepFeedChart.pet_feed_noonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_feed_pmNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedChart.pet_feed_pmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_feed_pmNull()
            Me(Me.tabledtRepFeedChart.pet_feed_pmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_feed_nightNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedChart.pet_feed_nightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_feed_nightNull()
            Me(Me.tabledtRepFeedChart.pet_feed_nightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_feed_notesNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedChart.pet_feed_notesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_feed_notesNull()
            Me(Me.tabledtRepFeedChart.pet_feed_notesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_scoreNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedChart.pet_scoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_scoreNull()
            Me(Me.tabledtRepFeedChart.pet_scoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_score_descNull() As Boolean
            Return Me.IsNull(Me.tabledtRepFeedChart.pet_score_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_score_descNull()
            Me(Me.tabledtRepFeedChart.pet_score_descColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class dtRepMedicListRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepMedicList As dtRepMedicListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepMedicList = CType(Me.Table,dtRepMedicListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property spec_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicList.spec_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'spec_no' in table 'dtRepMedicList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicList.spec_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property spec_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicList.spec_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'spec_desc' in table 'dtRepMedicList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicList.spec_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_surname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicList.cust_surnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_surname' in table 'dtRepMedicList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicList.cust_surnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicList.pet_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_name' in table 'dtRepMedicList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicList.pet_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property breed_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicList.breed_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'breed_desc' in table 'dtRepMedicList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicList.breed_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicList.run_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_code' in table 'dtRepMedicList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicList.run_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicList.pet_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_no' in table 'dtRepMedicList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicList.pet_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pm_medic_am() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicList.pm_medic_amColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pm_medic_am' in table 'dtRepMedicList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicList.pm_medic_amColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pm_medic_noon() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicList.pm_medic_noonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pm_medic_noon' in table 'dtRepMedicList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicList.pm_medic_noonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pm_medic_pm() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicList.pm_medic_pmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pm_medic_pm' in table 'dtRepMedicList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicList.pm_medic_pmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pm_medic_night() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicList.pm_medic_nightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pm_medic_night' in table 'dtRepMedicList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicList.pm_medic_nightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pm_medic_notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicList.pm_medic_notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pm_medic_notes' in table 'dtRepMedicList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicList.pm_medic_notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isspec_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicList.spec_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setspec_noNull()
            Me(Me.tabledtRepMedicList.spec_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isspec_descNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicList.spec_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setspec_descNull()
            Me(Me.tabledtRepMedicList.spec_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_surnameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicList.cust_surnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_surnameNull()
            Me(Me.tabledtRepMedicList.cust_surnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicList.pet_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_nameNull()
            Me(Me.tabledtRepMedicList.pet_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbreed_descNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicList.breed_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbreed_descNull()
            Me(Me.tabledtRepMedicList.breed_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrun_codeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicList.run_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrun_codeNull()
            Me(Me.tabledtRepMedicList.run_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicList.pet_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_noNull()
            Me(Me.tabledtRepMedicList.pet_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispm_medic_amNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicList.pm_medic_amColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpm_medic_amNull()
            Me(Me.tabledtRepMedicList.pm_medic_amColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispm_medic_noonNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicList.pm_medic_noonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpm_medic_noonNull()
            Me(Me.tabledtRepMedicList.pm_medic_noonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispm_medic_pmNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicList.pm_medic_pmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpm_medic_pmNull()
            Me(Me.tabledtRepMedicList.pm_medic_pmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispm_medic_nightNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicList.pm_medic_nightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpm_medic_nightNull()
            Me(Me.tabledtRepMedicList.pm_medic_nightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispm_medic_notesNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicList.pm_medic_notesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpm_medic_notesNull()
            Me(Me.tabledtRepMedicList.pm_medic_notesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtRepMedicChartRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepMedicChart As dtRepMedicChartDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepMedicChart = CType(Me.Table,dtRepMedicChartDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property spec_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicChart.spec_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'spec_no' in table 'dtRepMedicChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicChart.spec_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property spec_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicChart.spec_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'spec_desc' in table 'dtRepMedicChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicChart.spec_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_surname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicChart.cust_surnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_surname' in table 'dtRepMedicChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicChart.cust_surnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicChart.pet_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_name' in table 'dtRepMedicChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicChart.pet_nameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
