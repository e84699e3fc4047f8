Option Strict Off
Option Explicit On

Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepRunCardRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_disc_type() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_disc_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_disc_type' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_disc_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_disc_total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_disc_totalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_disc_total' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_disc_totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_paytype() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_paytypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_paytype' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_paytypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_payref() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_payrefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_payref' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_payrefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_notesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_notes' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_notesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_extra_vat_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_extra_vat_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_extra_vat_amt' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_extra_vat_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_inv_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_inv_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_inv_date' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_inv_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_disc_vat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_disc_vatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_disc_vat' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_disc_vatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_inv_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_inv_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_inv_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_inv_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_vat2_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_vat2_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_vat2_amt' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_vat2_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_extra_vat2_amt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_extra_vat2_amtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_extra_vat2_amt' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_extra_vat2_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_disc_vat2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_disc_vat2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_disc_vat2' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_disc_vat2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_exported() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_exportedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_exported' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_exportedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_status() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_status' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_create_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_create_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_create_date' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_create_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_memo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_memoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_memo' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_memoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_print_ack() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_print_ackColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_print_ack' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_print_ackColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_print_conf() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_print_confColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_print_conf' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_print_confColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_print_contract() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_print_contractColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_print_contract' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_print_contractColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_print_inv() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_print_invColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_print_inv' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_print_invColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_memo_flag_in() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_memo_flag_inColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_memo_flag_in' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_memo_flag_inColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_memo_flag_out() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_memo_flag_outColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_memo_flag_out' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_memo_flag_outColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_archive() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_archiveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_archive' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_archiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_rate_seq() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_rate_seqColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_rate_seq' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_rate_seqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_pickup_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_pickup_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_pickup_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_pickup_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_dropoff_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_dropoff_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_dropoff_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_dropoff_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_type() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_type' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_tr_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_tr_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_tr_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_tr_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_ti_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_ti_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_ti_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_ti_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_club_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_club_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_club_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_club_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_ev_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_ev_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_ev_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_ev_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_ev_places() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_ev_placesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_ev_places' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_ev_placesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bk_new() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bk_newColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bk_new' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bk_newColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bi_bk_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bi_bk_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_bk_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bi_bk_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bi_pet_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bi_pet_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_pet_no' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bi_pet_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bi_checkin_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bi_checkin_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_checkin_date' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bi_checkin_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bi_checkin_time() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bi_checkin_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_checkin_time' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bi_checkin_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bi_est_checkin_time() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bi_est_checkin_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_est_checkin_time' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bi_est_checkin_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bi_checkout_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bi_checkout_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_checkout_date' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bi_checkout_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bi_checkout_time() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bi_checkout_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_checkout_time' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bi_checkout_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bi_est_checkout_time() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bi_est_checkout_timeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_est_checkout_time' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bi_est_checkout_timeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bi_medication() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bi_medicationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_medication' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bi_medicationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property bi_groom() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunCard.bi_groomColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi_groom' in table 'dtRepRunCard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunCard.bi_groomColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
