Option Strict Off
Option Explicit On

Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepMedicChartRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property breed_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicChart.breed_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'breed_desc' in table 'dtRepMedicChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicChart.breed_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicChart.run_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_code' in table 'dtRepMedicChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicChart.run_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicChart.pet_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_no' in table 'dtRepMedicChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicChart.pet_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pm_medic_am() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicChart.pm_medic_amColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pm_medic_am' in table 'dtRepMedicChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicChart.pm_medic_amColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pm_medic_noon() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicChart.pm_medic_noonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pm_medic_noon' in table 'dtRepMedicChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicChart.pm_medic_noonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pm_medic_pm() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicChart.pm_medic_pmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pm_medic_pm' in table 'dtRepMedicChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicChart.pm_medic_pmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pm_medic_night() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicChart.pm_medic_nightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pm_medic_night' in table 'dtRepMedicChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicChart.pm_medic_nightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pm_medic_notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicChart.pm_medic_notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pm_medic_notes' in table 'dtRepMedicChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicChart.pm_medic_notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicChart.ro_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro_date' in table 'dtRepMedicChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicChart.ro_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_petcolour() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicChart.pet_petcolourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_petcolour' in table 'dtRepMedicChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicChart.pet_petcolourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_telno_home() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicChart.cust_telno_homeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_telno_home' in table 'dtRepMedicChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicChart.cust_telno_homeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_telno_work() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicChart.cust_telno_workColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_telno_work' in table 'dtRepMedicChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicChart.cust_telno_workColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_telno_mobile() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicChart.cust_telno_mobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_telno_mobile' in table 'dtRepMedicChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicChart.cust_telno_mobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_checkin_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicChart.bi_checkin_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_checkin_date' in table 'dtRepMedicChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicChart.bi_checkin_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_checkout_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicChart.bi_checkout_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_checkout_date' in table 'dtRepMedicChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicChart.bi_checkout_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_est_checkin_time() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicChart.bi_est_checkin_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_est_checkin_time' in table 'dtRepMedicChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicChart.bi_est_checkin_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi_est_checkout_time() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicChart.bi_est_checkout_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_est_checkout_time' in table 'dtRepMedicChart' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicChart.bi_est_checkout_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_score() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicChart.pet_scoreColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_score' in table 'dtRepMedicChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicChart.pet_scoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_score_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMedicChart.pet_score_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_score_desc' in table 'dtRepMedicChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMedicChart.pet_score_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isspec_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicChart.spec_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setspec_noNull()
            Me(Me.tabledtRepMedicChart.spec_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isspec_descNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicChart.spec_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setspec_descNull()
            Me(Me.tabledtRepMedicChart.spec_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_surnameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicChart.cust_surnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_surnameNull()
            Me(Me.tabledtRepMedicChart.cust_surnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicChart.pet_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_nameNull()
            Me(Me.tabledtRepMedicChart.pet_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbreed_descNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicChart.breed_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbreed_descNull()
            Me(Me.tabledtRepMedicChart.breed_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrun_codeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicChart.run_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrun_codeNull()
            Me(Me.tabledtRepMedicChart.run_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicChart.pet_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_noNull()
            Me(Me.tabledtRepMedicChart.pet_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispm_medic_amNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicChart.pm_medic_amColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpm_medic_amNull()
            Me(Me.tabledtRepMedicChart.pm_medic_amColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispm_medic_noonNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicChart.pm_medic_noonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpm_medic_noonNull()
            Me(Me.tabledtRepMedicChart.pm_medic_noonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispm_medic_pmNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicChart.pm_medic_pmColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpm_medic_pmNull()
            Me(Me.tabledtRepMedicChart.pm_medic_pmColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispm_medic_nightNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicChart.pm_medic_nightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpm_medic_nightNull()
            Me(Me.tabledtRepMedicChart.pm_medic_nightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispm_medic_notesNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicChart.pm_medic_notesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpm_medic_notesNull()
            Me(Me.tabledtRepMedicChart.pm_medic_notesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicChart.ro_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setro_dateNull()
            Me(Me.tabledtRepMedicChart.ro_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_petcolourNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicChart.pet_petcolourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_petcolourNull()
            Me(Me.tabledtRepMedicChart.pet_petcolourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_telno_homeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicChart.cust_telno_homeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_telno_homeNull()
            Me(Me.tabledtRepMedicChart.cust_telno_homeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_telno_workNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicChart.cust_telno_workColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_telno_workNull()
            Me(Me.tabledtRepMedicChart.cust_telno_workColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_telno_mobileNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicChart.cust_telno_mobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_telno_mobileNull()
            Me(Me.tabledtRepMedicChart.cust_telno_mobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_checkin_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicChart.bi_checkin_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_checkin_dateNull()
            Me(Me.tabledtRepMedicChart.bi_checkin_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_checkout_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicChart.bi_checkout_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_checkout_dateNull()
            Me(Me.tabledtRepMedicChart.bi_checkout_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_est_checkin_timeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicChart.bi_est_checkin_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_est_checkin_timeNull()
            Me(Me.tabledtRepMedicChart.bi_est_checkin_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_est_checkout_timeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicChart.bi_est_checkout_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_est_checkout_timeNull()
            Me(Me.tabledtRepMedicChart.bi_est_checkout_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_scoreNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicChart.pet_scoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_scoreNull()
            Me(Me.tabledtRepMedicChart.pet_scoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_score_descNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMedicChart.pet_score_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_score_descNull()
            Me(Me.tabledtRepMedicChart.pet_score_descColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtRepMovementsRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepMovements As dtRepMovementsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepMovements = CType(Me.Table,dtRepMovementsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pet_name() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMovements.pet_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pet_name' in table 'dtRepMovements' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMovements.pet_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cust_surname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMovements.cust_surnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cust_surname' in table 'dtRepMovements' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMovements.cust_surnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property spec_desc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMovements.spec_descColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'spec_desc' in table 'dtRepMovements' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMovements.spec_descColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property old_run_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMovements.old_run_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'old_run_code' in table 'dtRepMovements' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMovements.old_run_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property new_run_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMovements.new_run_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'new_run_code' in table 'dtRepMovements' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMovements.new_run_codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ro_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepMovements.ro_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ro_date' in table 'dtRepMovements' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepMovements.ro_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ispet_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMovements.pet_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setpet_nameNull()
            Me(Me.tabledtRepMovements.pet_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_surnameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMovements.cust_surnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_surnameNull()
            Me(Me.tabledtRepMovements.cust_surnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isspec_descNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMovements.spec_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setspec_descNull()
            Me(Me.tabledtRepMovements.spec_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isold_run_codeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMovements.old_run_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setold_run_codeNull()
            Me(Me.tabledtRepMovements.old_run_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isnew_run_codeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMovements.new_run_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setnew_run_codeNull()
            Me(Me.tabledtRepMovements.new_run_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepMovements.ro_dateColumn)
        End Function
        
    End Class
    
End Class
End Namespace
