Option Strict Off
Option Explicit On

Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepRunCardRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_payrefNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_payrefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_payrefNull()
            Me(Me.tabledtRepRunCard.bk_payrefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_notesNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_notesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_notesNull()
            Me(Me.tabledtRepRunCard.bk_notesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_extra_vat_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_extra_vat_amtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_extra_vat_amtNull()
            Me(Me.tabledtRepRunCard.bk_extra_vat_amtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_inv_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_inv_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_inv_dateNull()
            Me(Me.tabledtRepRunCard.bk_inv_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_disc_vatNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_disc_vatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_disc_vatNull()
            Me(Me.tabledtRepRunCard.bk_disc_vatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_inv_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_inv_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_inv_noNull()
            Me(Me.tabledtRepRunCard.bk_inv_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_vat2_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_vat2_amtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_vat2_amtNull()
            Me(Me.tabledtRepRunCard.bk_vat2_amtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_extra_vat2_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_extra_vat2_amtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_extra_vat2_amtNull()
            Me(Me.tabledtRepRunCard.bk_extra_vat2_amtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_disc_vat2Null() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_disc_vat2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_disc_vat2Null()
            Me(Me.tabledtRepRunCard.bk_disc_vat2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_exportedNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_exportedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_exportedNull()
            Me(Me.tabledtRepRunCard.bk_exportedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_statusNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_statusNull()
            Me(Me.tabledtRepRunCard.bk_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_create_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_create_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_create_dateNull()
            Me(Me.tabledtRepRunCard.bk_create_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_memoNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_memoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_memoNull()
            Me(Me.tabledtRepRunCard.bk_memoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_print_ackNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_print_ackColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_print_ackNull()
            Me(Me.tabledtRepRunCard.bk_print_ackColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_print_confNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_print_confColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_print_confNull()
            Me(Me.tabledtRepRunCard.bk_print_confColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_print_contractNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_print_contractColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_print_contractNull()
            Me(Me.tabledtRepRunCard.bk_print_contractColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_print_invNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_print_invColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_print_invNull()
            Me(Me.tabledtRepRunCard.bk_print_invColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_memo_flag_inNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_memo_flag_inColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_memo_flag_inNull()
            Me(Me.tabledtRepRunCard.bk_memo_flag_inColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_memo_flag_outNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_memo_flag_outColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_memo_flag_outNull()
            Me(Me.tabledtRepRunCard.bk_memo_flag_outColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_archiveNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_archiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_archiveNull()
            Me(Me.tabledtRepRunCard.bk_archiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_rate_seqNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_rate_seqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_rate_seqNull()
            Me(Me.tabledtRepRunCard.bk_rate_seqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_pickup_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_pickup_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_pickup_noNull()
            Me(Me.tabledtRepRunCard.bk_pickup_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_dropoff_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_dropoff_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_dropoff_noNull()
            Me(Me.tabledtRepRunCard.bk_dropoff_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_typeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_typeNull()
            Me(Me.tabledtRepRunCard.bk_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_tr_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_tr_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_tr_noNull()
            Me(Me.tabledtRepRunCard.bk_tr_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_ti_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_ti_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_ti_noNull()
            Me(Me.tabledtRepRunCard.bk_ti_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_club_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_club_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_club_noNull()
            Me(Me.tabledtRepRunCard.bk_club_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_ev_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_ev_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_ev_noNull()
            Me(Me.tabledtRepRunCard.bk_ev_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_ev_placesNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_ev_placesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_ev_placesNull()
            Me(Me.tabledtRepRunCard.bk_ev_placesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_newNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bk_newColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_newNull()
            Me(Me.tabledtRepRunCard.bk_newColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_bk_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bi_bk_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_bk_noNull()
            Me(Me.tabledtRepRunCard.bi_bk_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_pet_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bi_pet_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_pet_noNull()
            Me(Me.tabledtRepRunCard.bi_pet_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_checkin_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bi_checkin_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_checkin_dateNull()
            Me(Me.tabledtRepRunCard.bi_checkin_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_checkin_timeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bi_checkin_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_checkin_timeNull()
            Me(Me.tabledtRepRunCard.bi_checkin_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_est_checkin_timeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bi_est_checkin_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_est_checkin_timeNull()
            Me(Me.tabledtRepRunCard.bi_est_checkin_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_checkout_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bi_checkout_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_checkout_dateNull()
            Me(Me.tabledtRepRunCard.bi_checkout_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_checkout_timeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bi_checkout_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_checkout_timeNull()
            Me(Me.tabledtRepRunCard.bi_checkout_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_est_checkout_timeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bi_est_checkout_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_est_checkout_timeNull()
            Me(Me.tabledtRepRunCard.bi_est_checkout_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_medicationNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bi_medicationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_medicationNull()
            Me(Me.tabledtRepRunCard.bi_medicationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_groomNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bi_groomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_groomNull()
            Me(Me.tabledtRepRunCard.bi_groomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_groom_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bi_groom_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_groom_dateNull()
            Me(Me.tabledtRepRunCard.bi_groom_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_in_seasonNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bi_in_seasonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_in_seasonNull()
            Me(Me.tabledtRepRunCard.bi_in_seasonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_init_inNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bi_init_inColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_init_inNull()
            Me(Me.tabledtRepRunCard.bi_init_inColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_init_outNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bi_init_outColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_init_outNull()
            Me(Me.tabledtRepRunCard.bi_init_outColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_heatingNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bi_heatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_heatingNull()
            Me(Me.tabledtRepRunCard.bi_heatingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_rs_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bi_rs_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_rs_noNull()
            Me(Me.tabledtRepRunCard.bi_rs_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbi_commentsNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.bi_commentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbi_commentsNull()
            Me(Me.tabledtRepRunCard.bi_commentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbreed_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.breed_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbreed_noNull()
            Me(Me.tabledtRepRunCard.breed_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbreed_spec_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.breed_spec_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbreed_spec_noNull()
            Me(Me.tabledtRepRunCard.breed_spec_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbreed_descNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.breed_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbreed_descNull()
            Me(Me.tabledtRepRunCard.breed_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbreed_billcat_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.breed_billcat_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbreed_billcat_noNull()
            Me(Me.tabledtRepRunCard.breed_billcat_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isspec_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.spec_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setspec_noNull()
            Me(Me.tabledtRepRunCard.spec_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isspec_descNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.spec_descColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setspec_descNull()
            Me(Me.tabledtRepRunCard.spec_descColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isspec_max_placesNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.spec_max_placesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setspec_max_placesNull()
            Me(Me.tabledtRepRunCard.spec_max_placesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro_run_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.ro_run_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setro_run_noNull()
            Me(Me.tabledtRepRunCard.ro_run_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro_pet_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.ro_pet_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setro_pet_noNull()
            Me(Me.tabledtRepRunCard.ro_pet_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.ro_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setro_dateNull()
            Me(Me.tabledtRepRunCard.ro_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro_bk_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.ro_bk_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setro_bk_noNull()
            Me(Me.tabledtRepRunCard.ro_bk_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isro_isolatedNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.ro_isolatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setro_isolatedNull()
            Me(Me.tabledtRepRunCard.ro_isolatedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrun_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.run_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrun_noNull()
            Me(Me.tabledtRepRunCard.run_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrun_codeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.run_codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrun_codeNull()
            Me(Me.tabledtRepRunCard.run_codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrun_max_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.run_max_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrun_max_noNull()
            Me(Me.tabledtRepRunCard.run_max_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrun_spec_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.run_spec_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrun_spec_noNull()
            Me(Me.tabledtRepRunCard.run_spec_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrun_rs_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.run_rs_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrun_rs_noNull()
            Me(Me.tabledtRepRunCard.run_rs_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isrun_rt_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepRunCard.run_rt_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setrun_rt_noNull()
            Me(Me.tabledtRepRunCard.run_rt_noColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtRepRunSummaryRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtRepRunSummary As dtRepRunSummaryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtRepRunSummary = CType(Me.Table,dtRepRunSummaryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property run_code() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtRepRunSummary.run_codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'run_code' in table 'dtRepRunSummary' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtRepRunSummary.run_codeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
