Option Strict Off
Option Explicit On

Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepInvoiceRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_noNull()
            Me(Me.tabledtRepInvoice.bk_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_cust_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_cust_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_cust_noNull()
            Me(Me.tabledtRepInvoice.bk_cust_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_start_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_start_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_start_dateNull()
            Me(Me.tabledtRepInvoice.bk_start_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_end_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_end_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_end_dateNull()
            Me(Me.tabledtRepInvoice.bk_end_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_start_timeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_start_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_start_timeNull()
            Me(Me.tabledtRepInvoice.bk_start_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_end_timeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_end_timeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_end_timeNull()
            Me(Me.tabledtRepInvoice.bk_end_timeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_gross_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_gross_amtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_gross_amtNull()
            Me(Me.tabledtRepInvoice.bk_gross_amtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_paid_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_paid_amtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_paid_amtNull()
            Me(Me.tabledtRepInvoice.bk_paid_amtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_vat_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_vat_amtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_vat_amtNull()
            Me(Me.tabledtRepInvoice.bk_vat_amtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_net_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_net_amtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_net_amtNull()
            Me(Me.tabledtRepInvoice.bk_net_amtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_vat_percentageNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_vat_percentageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_vat_percentageNull()
            Me(Me.tabledtRepInvoice.bk_vat_percentageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_amt_outstandingNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_amt_outstandingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_amt_outstandingNull()
            Me(Me.tabledtRepInvoice.bk_amt_outstandingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_extra_net_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_extra_net_amtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_extra_net_amtNull()
            Me(Me.tabledtRepInvoice.bk_extra_net_amtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_disc_valueNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_disc_valueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_disc_valueNull()
            Me(Me.tabledtRepInvoice.bk_disc_valueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_disc_typeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_disc_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_disc_typeNull()
            Me(Me.tabledtRepInvoice.bk_disc_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_disc_totalNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_disc_totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_disc_totalNull()
            Me(Me.tabledtRepInvoice.bk_disc_totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_paytypeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_paytypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_paytypeNull()
            Me(Me.tabledtRepInvoice.bk_paytypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_payrefNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_payrefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_payrefNull()
            Me(Me.tabledtRepInvoice.bk_payrefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_notesNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_notesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_notesNull()
            Me(Me.tabledtRepInvoice.bk_notesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_extra_vat_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_extra_vat_amtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_extra_vat_amtNull()
            Me(Me.tabledtRepInvoice.bk_extra_vat_amtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_inv_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_inv_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_inv_dateNull()
            Me(Me.tabledtRepInvoice.bk_inv_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_disc_vatNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_disc_vatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_disc_vatNull()
            Me(Me.tabledtRepInvoice.bk_disc_vatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_inv_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_inv_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_inv_noNull()
            Me(Me.tabledtRepInvoice.bk_inv_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_vat2_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_vat2_amtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_vat2_amtNull()
            Me(Me.tabledtRepInvoice.bk_vat2_amtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_extra_vat2_amtNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_extra_vat2_amtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_extra_vat2_amtNull()
            Me(Me.tabledtRepInvoice.bk_extra_vat2_amtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_disc_vat2Null() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_disc_vat2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_disc_vat2Null()
            Me(Me.tabledtRepInvoice.bk_disc_vat2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_exportedNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_exportedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_exportedNull()
            Me(Me.tabledtRepInvoice.bk_exportedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_statusNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_statusNull()
            Me(Me.tabledtRepInvoice.bk_statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_create_dateNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_create_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_create_dateNull()
            Me(Me.tabledtRepInvoice.bk_create_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_memoNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_memoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_memoNull()
            Me(Me.tabledtRepInvoice.bk_memoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_print_ackNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_print_ackColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_print_ackNull()
            Me(Me.tabledtRepInvoice.bk_print_ackColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_print_confNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_print_confColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_print_confNull()
            Me(Me.tabledtRepInvoice.bk_print_confColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_print_contractNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_print_contractColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_print_contractNull()
            Me(Me.tabledtRepInvoice.bk_print_contractColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_print_invNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_print_invColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_print_invNull()
            Me(Me.tabledtRepInvoice.bk_print_invColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_memo_flag_inNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_memo_flag_inColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_memo_flag_inNull()
            Me(Me.tabledtRepInvoice.bk_memo_flag_inColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_memo_flag_outNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_memo_flag_outColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_memo_flag_outNull()
            Me(Me.tabledtRepInvoice.bk_memo_flag_outColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_archiveNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_archiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_archiveNull()
            Me(Me.tabledtRepInvoice.bk_archiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_rate_seqNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_rate_seqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_rate_seqNull()
            Me(Me.tabledtRepInvoice.bk_rate_seqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_pickup_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_pickup_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_pickup_noNull()
            Me(Me.tabledtRepInvoice.bk_pickup_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_dropoff_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_dropoff_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_dropoff_noNull()
            Me(Me.tabledtRepInvoice.bk_dropoff_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_typeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_typeNull()
            Me(Me.tabledtRepInvoice.bk_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_tr_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_tr_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_tr_noNull()
            Me(Me.tabledtRepInvoice.bk_tr_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_ti_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_ti_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_ti_noNull()
            Me(Me.tabledtRepInvoice.bk_ti_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_club_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_club_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_club_noNull()
            Me(Me.tabledtRepInvoice.bk_club_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_ev_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_ev_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_ev_noNull()
            Me(Me.tabledtRepInvoice.bk_ev_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_ev_placesNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_ev_placesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_ev_placesNull()
            Me(Me.tabledtRepInvoice.bk_ev_placesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isbk_newNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.bk_newColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setbk_newNull()
            Me(Me.tabledtRepInvoice.bk_newColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_noNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.cust_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_noNull()
            Me(Me.tabledtRepInvoice.cust_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_surnameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.cust_surnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_surnameNull()
            Me(Me.tabledtRepInvoice.cust_surnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_forenameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.cust_forenameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_forenameNull()
            Me(Me.tabledtRepInvoice.cust_forenameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_company_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.cust_company_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_company_nameNull()
            Me(Me.tabledtRepInvoice.cust_company_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_addr1Null() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.cust_addr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_addr1Null()
            Me(Me.tabledtRepInvoice.cust_addr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_addr2Null() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.cust_addr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_addr2Null()
            Me(Me.tabledtRepInvoice.cust_addr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_addr3Null() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.cust_addr3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_addr3Null()
            Me(Me.tabledtRepInvoice.cust_addr3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_postcodeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.cust_postcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_postcodeNull()
            Me(Me.tabledtRepInvoice.cust_postcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_telno_homeNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.cust_telno_homeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_telno_homeNull()
            Me(Me.tabledtRepInvoice.cust_telno_homeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_telno_workNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.cust_telno_workColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_telno_workNull()
            Me(Me.tabledtRepInvoice.cust_telno_workColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_emailNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.cust_emailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_emailNull()
            Me(Me.tabledtRepInvoice.cust_emailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_warningNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.cust_warningColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_warningNull()
            Me(Me.tabledtRepInvoice.cust_warningColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_contact_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.cust_contact_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_contact_nameNull()
            Me(Me.tabledtRepInvoice.cust_contact_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_contact_telnoNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.cust_contact_telnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_contact_telnoNull()
            Me(Me.tabledtRepInvoice.cust_contact_telnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_notesNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.cust_notesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_notesNull()
            Me(Me.tabledtRepInvoice.cust_notesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_refNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.cust_refColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_refNull()
            Me(Me.tabledtRepInvoice.cust_refColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_discountNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.cust_discountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_discountNull()
            Me(Me.tabledtRepInvoice.cust_discountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_telno_mobileNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.cust_telno_mobileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_telno_mobileNull()
            Me(Me.tabledtRepInvoice.cust_telno_mobileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_contact2_nameNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.cust_contact2_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_contact2_nameNull()
            Me(Me.tabledtRepInvoice.cust_contact2_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_contact2_telnoNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.cust_contact2_telnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_contact2_telnoNull()
            Me(Me.tabledtRepInvoice.cust_contact2_telnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_addr2aNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.cust_addr2aColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcust_addr2aNull()
            Me(Me.tabledtRepInvoice.cust_addr2aColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscust_addr2bNull() As Boolean
            Return Me.IsNull(Me.tabledtRepInvoice.cust_addr2bColumn)
        End Function
        
    End Class
    
End Class
End Namespace
