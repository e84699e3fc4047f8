Option Strict Off
Option Explicit On

Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepRunCardDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddtRepRunCardRow(ByVal row As dtRepRunCardRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddtRepRunCardRow( _
                    ByVal cust_surname As String,  _
                    ByVal cust_forename As String,  _
                    ByVal cust_company_name As String,  _
                    ByVal cust_addr1 As String,  _
                    ByVal cust_addr2 As String,  _
                    ByVal cust_addr3 As String,  _
                    ByVal cust_postcode As String,  _
                    ByVal cust_telno_home As String,  _
                    ByVal cust_telno_work As String,  _
                    ByVal cust_email As String,  _
                    ByVal cust_warning As String,  _
                    ByVal cust_contact_name As String,  _
                    ByVal cust_contact_telno As String,  _
                    ByVal cust_notes As String,  _
                    ByVal cust_ref As String,  _
                    ByVal cust_discount As Decimal,  _
                    ByVal cust_telno_mobile As String,  _
                    ByVal cust_contact2_name As String,  _
                    ByVal cust_contact2_telno As String,  _
                    ByVal cust_addr2a As String,  _
                    ByVal cust_addr2b As String,  _
                    ByVal cust_title As String,  _
                    ByVal cust_status As String,  _
                    ByVal cust_nopromotion As String,  _
                    ByVal cust_create_date As Date,  _
                    ByVal cust_src_no As Integer,  _
                    ByVal cust_pickup_no As Integer,  _
                    ByVal cust_tour_date As Date,  _
                    ByVal cust_tour_userno As Integer,  _
                    ByVal pet_cust_no As Integer,  _
                    ByVal pet_name As String,  _
                    ByVal pet_spec_no As Integer,  _
                    ByVal pet_breed_no As Integer,  _
                    ByVal pet_petcolour As String,  _
                    ByVal pet_dob As Date,  _
                    ByVal pet_warning As String,  _
                    ByVal pet_sex As String,  _
                    ByVal pet_in_season As String,  _
                    ByVal pet_neutered As String,  _
                    ByVal pet_isolate As String,  _
                    ByVal pet_vet_no As Integer,  _
                    ByVal pet_pins_no As Integer,  _
                    ByVal pet_policy_ref As String,  _
                    ByVal pet_inventory As String,  _
                    ByVal pet_deceased As String,  _
                    ByVal pet_notes As String,  _
                    ByVal pet_feedtype As String,  _
                    ByVal pet_feed_am As String,  _
                    ByVal pet_feed_pm As String,  _
                    ByVal pet_feed_noon As String,  _
                    ByVal pet_feed_night As String,  _
                    ByVal pet_feed_notes As String,  _
                    ByVal pet_medic_am As String,  _
                    ByVal pet_medic_pm As String,  _
                    ByVal pet_medic_noon As String,  _
                    ByVal pet_medic_night As String,  _
                    ByVal pet_medic_notes As String,  _
                    ByVal pet_groom_notes As String,  _
                    ByVal pet_image_file As String,  _
                    ByVal pet_groom_frequency As Integer,  _
                    ByVal pet_weight As Decimal,  _
                    ByVal pet_medic_longterm As String,  _
                    ByVal pet_microchip As String,  _
                    ByVal pet_collar_size As Integer,  _
                    ByVal pet_score As Integer,  _
                    ByVal pet_score_desc As String,  _
                    ByVal vet_practice_name As String,  _
                    ByVal vet_addr1 As String,  _
                    ByVal vet_addr2 As String,  _
                    ByVal vet_addr3 As String,  _
                    ByVal vet_postcode As String,  _
                    ByVal vet_telno_1 As String,  _
                    ByVal vet_telno_2 As String,  _
                    ByVal vet_faxno As String,  _
                    ByVal vet_notes As String,  _
                    ByVal vet_addr2a As String,  _
                    ByVal vet_addr2b As String,  _
                    ByVal vet_email As String,  _
                    ByVal vet_website As String,  _
                    ByVal bk_cust_no As Integer,  _
                    ByVal bk_start_date As Date,  _
                    ByVal bk_end_date As Date,  _
                    ByVal bk_start_time As String,  _
                    ByVal bk_end_time As String,  _
                    ByVal bk_gross_amt As Decimal,  _
                    ByVal bk_paid_amt As Decimal,  _
                    ByVal bk_vat_amt As Decimal,  _
                    ByVal bk_net_amt As Decimal,  _
                    ByVal bk_vat_percentage As Decimal,  _
                    ByVal bk_amt_outstanding As Decimal,  _
                    ByVal bk_extra_net_amt As Decimal,  _
                    ByVal bk_disc_value As Decimal,  _
                    ByVal bk_disc_type As String,  _
                    ByVal bk_disc_total As Decimal,  _
                    ByVal bk_paytype As String,  _
                    ByVal bk_payref As String,  _
                    ByVal bk_notes As String,  _
                    ByVal bk_extra_vat_amt As Decimal,  _
                    ByVal bk_inv_date As Date,  _
                    ByVal bk_disc_vat As Decimal,  _
                    ByVal bk_inv_no As Integer,  _
                    ByVal bk_vat2_amt As Decimal,  _
                    ByVal bk_extra_vat2_amt As Decimal,  _
                    ByVal bk_disc_vat2 As Decimal,  _
                    ByVal bk_exported As Date,  _
                    ByVal bk_status As String,  _
                    ByVal bk_create_date As Date,  _
                    ByVal bk_memo As String,  _
                    ByVal bk_print_ack As String,  _
                    ByVal bk_print_conf As String,  _
                    ByVal bk_print_contract As String,  _
                    ByVal bk_print_inv As String,  _
                    ByVal bk_memo_flag_in As String,  _
                    ByVal bk_memo_flag_out As String,  _
                    ByVal bk_archive As String,  _
                    ByVal bk_rate_seq As Integer,  _
                    ByVal bk_pickup_no As Integer,  _
                    ByVal bk_dropoff_no As Integer,  _
                    ByVal bk_type As String,  _
                    ByVal bk_tr_no As Integer,  _
                    ByVal bk_ti_no As Integer,  _
                    ByVal bk_club_no As Integer,  _
                    ByVal bk_ev_no As Integer,  _
                    ByVal bk_ev_places As Integer,  _
                    ByVal bk_new As String,  _
                    ByVal bi_bk_no As Integer,  _
                    ByVal bi_pet_no As Integer,  _
                    ByVal bi_checkin_date As Date,  _
                    ByVal bi_checkin_time As String,  _
                    ByVal bi_est_checkin_time As String,  _
                    ByVal bi_checkout_date As Date,  _
                    ByVal bi_checkout_time As String,  _
                    ByVal bi_est_checkout_time As String,  _
                    ByVal bi_medication As String,  _
                    ByVal bi_groom As String,  _
                    ByVal bi_groom_date As Date,  _
                    ByVal bi_in_season As String,  _
                    ByVal bi_init_in As String,  _
                    ByVal bi_init_out As String,  _
                    ByVal bi_heating As String,  _
                    ByVal bi_rs_no As Integer,  _
                    ByVal bi_comments As String,  _
                    ByVal breed_spec_no As Integer,  _
                    ByVal breed_desc As String,  _
                    ByVal breed_billcat_no As Integer,  _
                    ByVal spec_desc As String,  _
                    ByVal spec_max_places As Integer,  _
                    ByVal ro_run_no As Integer,  _
                    ByVal ro_pet_no As Integer,  _
                    ByVal ro_date As Date,  _
                    ByVal ro_bk_no As Integer,  _
                    ByVal ro_isolated As String,  _
                    ByVal run_code As String,  _
                    ByVal run_max_no As Integer,  _
                    ByVal run_spec_no As Integer,  _
                    ByVal run_rs_no As Integer,  _
                    ByVal run_rt_no As Integer) As dtRepRunCardRow
            Dim rowdtRepRunCardRow As dtRepRunCardRow = CType(Me.NewRow,dtRepRunCardRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, cust_surname, cust_forename, cust_company_name, cust_addr1, cust_addr2, cust_addr3, cust_postcode, cust_telno_home, cust_telno_work, cust_email, cust_warning, cust_contact_name, cust_contact_telno, cust_notes, cust_ref, cust_discount, cust_telno_mobile, cust_contact2_name, cust_contact2_telno, cust_addr2a, cust_addr2b, cust_title, cust_status, cust_nopromotion, cust_create_date, cust_src_no, cust_pickup_no, cust_tour_date, cust_tour_userno, Nothing, pet_cust_no, pet_name, pet_spec_no, pet_breed_no, pet_petcolour, pet_dob, pet_warning, pet_sex, pet_in_season, pet_neutered, pet_isolate, pet_vet_no, pet_pins_no, pet_policy_ref, pet_inventory, pet_deceased, pet_notes, pet_feedtype, pet_feed_am, pet_feed_pm, pet_feed_noon, pet_feed_night, pet_feed_notes, pet_medic_am, pet_medic_pm, pet_medic_noon, pet_medic_night, pet_medic_notes, pet_groom_notes, pet_image_file, pet_groom_frequency, pet_weight, pet_medic_longterm, pet_microchip, pet_collar_size, pet_score, pet_score_desc, Nothing, vet_practice_name, vet_addr1, vet_addr2, vet_addr3, vet_postcode, vet_telno_1, vet_telno_2, vet_faxno, vet_notes, vet_addr2a, vet_addr2b, vet_email, vet_website, Nothing, bk_cust_no, bk_start_date, bk_end_date, bk_start_time, bk_end_time, bk_gross_amt, bk_paid_amt, bk_vat_amt, bk_net_amt, bk_vat_percentage, bk_amt_outstanding, bk_extra_net_amt, bk_disc_value, bk_disc_type, bk_disc_total, bk_paytype, bk_payref, bk_notes, bk_extra_vat_amt, bk_inv_date, bk_disc_vat, bk_inv_no, bk_vat2_amt, bk_extra_vat2_amt, bk_disc_vat2, bk_exported, bk_status, bk_create_date, bk_memo, bk_print_ack, bk_print_conf, bk_print_contract, bk_print_inv, bk_memo_flag_in, bk_memo_flag_out, bk_archive, bk_rate_seq, bk_pickup_no, bk_dropoff_no, bk_type, bk_tr_no, bk_ti_no, bk_club_no, bk_ev_no, bk_ev_places, bk_new, bi_bk_no, bi_pet_no, bi_checkin_date, bi_checkin_time, bi_est_checkin_time, bi_checkout_date, bi_checkout_time, bi_est_checkout_time, bi_medication, bi_groom, bi_groom_date, bi_in_season, bi_init_in, bi_init_out, bi_heating, bi_rs_no, bi_comments, Nothing, breed_spec_no, breed_desc, breed_billcat_no, Nothing, spec_desc, spec_max_places, ro_run_no, ro_pet_no, ro_date, ro_bk_no, ro_isolated, Nothing, run_code, run_max_no, run_spec_no, run_rs_no, run_rt_no}
            rowdtRepRunCardRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtRepRunCardRow)
            Return rowdtRepRunCardRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtRepRunCardDataTable = CType(MyBase.Clone,dtRepRunCardDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtRepRunCardDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncust_no = Me.Columns("cust_no")
            Me.columncust_surname = Me.Columns("cust_surname")
            Me.columncust_forename = Me.Columns("cust_forename")
            Me.columncust_company_name = Me.Columns("cust_company_name")
            Me.columncust_addr1 = Me.Columns("cust_addr1")
            Me.columncust_addr2 = Me.Columns("cust_addr2")
            Me.columncust_addr3 = Me.Columns("cust_addr3")
            Me.columncust_postcode = Me.Columns("cust_postcode")
            Me.columncust_telno_home = Me.Columns("cust_telno_home")
            Me.columncust_telno_work = Me.Columns("cust_telno_work")
            Me.columncust_email = Me.Columns("cust_email")
            Me.columncust_warning = Me.Columns("cust_warning")
            Me.columncust_contact_name = Me.Columns("cust_contact_name")
            Me.columncust_contact_telno = Me.Columns("cust_contact_telno")
            Me.columncust_notes = Me.Columns("cust_notes")
            Me.columncust_ref = Me.Columns("cust_ref")
            Me.columncust_discount = Me.Columns("cust_discount")
            Me.columncust_telno_mobile = Me.Columns("cust_telno_mobile")
            Me.columncust_contact2_name = Me.Columns("cust_contact2_name")
            Me.columncust_contact2_telno = Me.Columns("cust_contact2_telno")
            Me.columncust_addr2a = Me.Columns("cust_addr2a")
            Me.columncust_addr2b = Me.Columns("cust_addr2b")
            Me.columncust_title = Me.Columns("cust_title")
            Me.columncust_status = Me.Columns("cust_status")
            Me.columncust_nopromotion = Me.Columns("cust_nopromotion")
            Me.columncust_create_date = Me.Columns("cust_create_date")
            Me.columncust_src_no = Me.Columns("cust_src_no")
            Me.columncust_pickup_no = Me.Columns("cust_pickup_no")
            Me.columncust_tour_date = Me.Columns("cust_tour_date")
            Me.columncust_tour_userno = Me.Columns("cust_tour_userno")
            Me.columnpet_no = Me.Columns("pet_no")
            Me.columnpet_cust_no = Me.Columns("pet_cust_no")
            Me.columnpet_name = Me.Columns("pet_name")
            Me.columnpet_spec_no = Me.Columns("pet_spec_no")
            Me.columnpet_breed_no = Me.Columns("pet_breed_no")
            Me.columnpet_petcolour = Me.Columns("pet_petcolour")
            Me.columnpet_dob = Me.Columns("pet_dob")
            Me.columnpet_warning = Me.Columns("pet_warning")
            Me.columnpet_sex = Me.Columns("pet_sex")
            Me.columnpet_in_season = Me.Columns("pet_in_season")
            Me.columnpet_neutered = Me.Columns("pet_neutered")
            Me.columnpet_isolate = Me.Columns("pet_isolate")
            Me.columnpet_vet_no = Me.Columns("pet_vet_no")
            Me.columnpet_pins_no = Me.Columns("pet_pins_no")
            Me.columnpet_policy_ref = Me.Columns("pet_policy_ref")
            Me.columnpet_inventory = Me.Columns("pet_inventory")
            Me.columnpet_deceased = Me.Columns("pet_deceased")
            Me.columnpet_notes = Me.Columns("pet_notes")
            Me.columnpet_feedtype = Me.Columns("pet_feedtype")
            Me.columnpet_feed_am = Me.Columns("pet_feed_am")
            Me.columnpet_feed_pm = Me.Columns("pet_feed_pm")
            Me.columnpet_feed_noon = Me.Columns("pet_feed_noon")
            Me.columnpet_feed_night = Me.Columns("pet_feed_night")
            Me.columnpet_feed_notes = Me.Columns("pet_feed_notes")
            Me.columnpet_medic_am = Me.Columns("pet_medic_am")
            Me.columnpet_medic_pm = Me.Columns("pet_medic_pm")
            Me.columnpet_medic_noon = Me.Columns("pet_medic_noon")
            Me.columnpet_medic_night = Me.Columns("pet_medic_night")
            Me.columnpet_medic_notes = Me.Columns("pet_medic_notes")
            Me.columnpet_groom_notes = Me.Columns("pet_groom_notes")
            Me.columnpet_image_file = Me.Columns("pet_image_file")
            Me.columnpet_groom_frequency = Me.Columns("pet_groom_frequency")
            Me.columnpet_weight = Me.Columns("pet_weight")
            Me.columnpet_medic_longterm = Me.Columns("pet_medic_longterm")
            Me.columnpet_microchip = Me.Columns("pet_microchip")
            Me.columnpet_collar_size = Me.Columns("pet_collar_size")
            Me.columnpet_score = Me.Columns("pet_score")
            Me.columnpet_score_desc = Me.Columns("pet_score_desc")
            Me.columnvet_no = Me.Columns("vet_no")
            Me.columnvet_practice_name = Me.Columns("vet_practice_name")
            Me.columnvet_addr1 = Me.Columns("vet_addr1")
            Me.columnvet_addr2 = Me.Columns("vet_addr2")
            Me.columnvet_addr3 = Me.Columns("vet_addr3")
            Me.columnvet_postcode = Me.Columns("vet_postcode")
            Me.columnvet_telno_1 = Me.Columns("vet_telno_1")
            Me.columnvet_telno_2 = Me.Columns("vet_telno_2")
            Me.columnvet_faxno = Me.Columns("vet_faxno")
            Me.columnvet_notes = Me.Columns("vet_notes")
            Me.columnvet_addr2a = Me.Columns("vet_addr2a")
            Me.columnvet_addr2b = Me.Columns("vet_addr2b")
            Me.columnvet_email = Me.Columns("vet_email")
            Me.columnvet_website = Me.Columns("vet_website")
            Me.columnbk_no = Me.Columns("bk_no")
            Me.columnbk_cust_no = Me.Columns("bk_cust_no")
            Me.columnbk_start_date = Me.Columns("bk_start_date")
            Me.columnbk_end_date = Me.Columns("bk_end_date")
            Me.columnbk_start_time = Me.Columns("bk_start_time")
            Me.columnbk_end_time = Me.Columns("bk_end_time")
            Me.columnbk_gross_amt = Me.Columns("bk_gross_amt")
            Me.columnbk_paid_amt = Me.Columns("bk_paid_amt")
            Me.columnbk_vat_amt = Me.Columns("bk_vat_amt")
            Me.columnbk_net_amt = Me.Columns("bk_net_amt")
            Me.columnbk_vat_percentage = Me.Columns("bk_vat_percentage")
            Me.columnbk_amt_outstanding = Me.Columns("bk_amt_outstanding")
            Me.columnbk_extra_net_amt = Me.Columns("bk_extra_net_amt")
            Me.columnbk_disc_value = Me.Columns("bk_disc_value")
            Me.columnbk_disc_type = Me.Columns("bk_disc_type")
            Me.columnbk_disc_total = Me.Columns("bk_disc_total")
            Me.columnbk_paytype = Me.Columns("bk_paytype")
            Me.columnbk_payref = Me.Columns("bk_payref")
            Me.columnbk_notes = Me.Columns("bk_notes")
            Me.columnbk_extra_vat_amt = Me.Columns("bk_extra_vat_amt")
            Me.columnbk_inv_date = Me.Columns("bk_inv_date")
            Me.columnbk_disc_vat = Me.Columns("bk_disc_vat")
            Me.columnbk_inv_no = Me.Columns("bk_inv_no")
            Me.columnbk_vat2_amt = Me.Columns("bk_vat2_amt")
            Me.columnbk_extra_vat2_amt = Me.Columns("bk_extra_vat2_amt")
            Me.columnbk_disc_vat2 = Me.Columns("bk_disc_vat2")
            Me.columnbk_exported = Me.Columns("bk_exported")
            Me.columnbk_status = Me.Columns("bk_status")
            Me.columnbk_create_date = Me.Columns("bk_create_date")
            Me.columnbk_memo = Me.Columns("bk_memo")
            Me.columnbk_print_ack = Me.Columns("bk_print_ack")
            Me.columnbk_print_conf = Me.Columns("bk_print_conf")
            Me.columnbk_print_contract = Me.Columns("bk_print_contract")
            Me.columnbk_print_inv = Me.Columns("bk_print_inv")
            Me.columnbk_memo_flag_in = Me.Columns("bk_memo_flag_in")
            Me.columnbk_memo_flag_out = Me.Columns("bk_memo_flag_out")
            Me.columnbk_archive = Me.Columns("bk_archive")
            Me.columnbk_rate_seq = Me.Columns("bk_rate_seq")
            Me.columnbk_pickup_no = Me.Columns("bk_pickup_no")
            Me.columnbk_dropoff_no = Me.Columns("bk_dropoff_no")
            Me.columnbk_type = Me.Columns("bk_type")
            Me.columnbk_tr_no = Me.Columns("bk_tr_no")
            Me.columnbk_ti_no = Me.Columns("bk_ti_no")
            Me.columnbk_club_no = Me.Columns("bk_club_no")
            Me.columnbk_ev_no = Me.Columns("bk_ev_no")
            Me.columnbk_ev_places = Me.Columns("bk_ev_places")
            Me.columnbk_new = Me.Columns("bk_new")
            Me.columnbi_bk_no = Me.Columns("bi_bk_no")
            Me.columnbi_pet_no = Me.Columns("bi_pet_no")
            Me.columnbi_checkin_date = Me.Columns("bi_checkin_date")
            Me.columnbi_checkin_time = Me.Columns("bi_checkin_time")
            Me.columnbi_est_checkin_time = Me.Columns("bi_est_checkin_time")
            Me.columnbi_checkout_date = Me.Columns("bi_checkout_date")
            Me.columnbi_checkout_time = Me.Columns("bi_checkout_time")
            Me.columnbi_est_checkout_time = Me.Columns("bi_est_checkout_time")
            Me.columnbi_medication = Me.Columns("bi_medication")
            Me.columnbi_groom = Me.Columns("bi_groom")
            Me.columnbi_groom_date = Me.Columns("bi_groom_date")
            Me.columnbi_in_season = Me.Columns("bi_in_season")
            Me.columnbi_init_in = Me.Columns("bi_init_in")
            Me.columnbi_init_out = Me.Columns("bi_init_out")
            Me.columnbi_heating = Me.Columns("bi_heating")
            Me.columnbi_rs_no = Me.Columns("bi_rs_no")
            Me.columnbi_comments = Me.Columns("bi_comments")
            Me.columnbreed_no = Me.Columns("breed_no")
            Me.columnbreed_spec_no = Me.Columns("breed_spec_no")
            Me.columnbreed_desc = Me.Columns("breed_desc")
            Me.columnbreed_billcat_no = Me.Columns("breed_billcat_no")
            Me.columnspec_no = Me.Columns("spec_no")
            Me.columnspec_desc = Me.Columns("spec_desc")
            Me.columnspec_max_places = Me.Columns("spec_max_places")
            Me.columnro_run_no = Me.Columns("ro_run_no")
            Me.columnro_pet_no = Me.Columns("ro_pet_no")
            Me.columnro_date = Me.Columns("ro_date")
            Me.columnro_bk_no = Me.Columns("ro_bk_no")
            Me.columnro_isolated = Me.Columns("ro_isolated")
            Me.columnrun_no = Me.Columns("run_no")
            Me.columnrun_code = Me.Columns("run_code")
            Me.columnrun_max_no = Me.Columns("run_max_no")
            Me.columnrun_spec_no = Me.Columns("run_spec_no")
            Me.columnrun_rs_no = Me.Columns("run_rs_no")
            Me.columnrun_rt_no = Me.Columns("run_rt_no")
        End Sub
        
    End Class
    
End Class
End Namespace
