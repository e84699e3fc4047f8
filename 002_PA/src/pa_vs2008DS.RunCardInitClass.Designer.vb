Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepRunCardDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncust_no = New Global.System.Data.DataColumn("cust_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_no)
            Me.columncust_surname = New Global.System.Data.DataColumn("cust_surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_surname)
            Me.columncust_forename = New Global.System.Data.DataColumn("cust_forename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_forename)
            Me.columncust_company_name = New Global.System.Data.DataColumn("cust_company_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_company_name)
            Me.columncust_addr1 = New Global.System.Data.DataColumn("cust_addr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_addr1)
            Me.columncust_addr2 = New Global.System.Data.DataColumn("cust_addr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_addr2)
            Me.columncust_addr3 = New Global.System.Data.DataColumn("cust_addr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_addr3)
            Me.columncust_postcode = New Global.System.Data.DataColumn("cust_postcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_postcode)
            Me.columncust_telno_home = New Global.System.Data.DataColumn("cust_telno_home", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_telno_home)
            Me.columncust_telno_work = New Global.System.Data.DataColumn("cust_telno_work", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_telno_work)
            Me.columncust_email = New Global.System.Data.DataColumn("cust_email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_email)
            Me.columncust_warning = New Global.System.Data.DataColumn("cust_warning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_warning)
            Me.columncust_contact_name = New Global.System.Data.DataColumn("cust_contact_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_contact_name)
            Me.columncust_contact_telno = New Global.System.Data.DataColumn("cust_contact_telno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_contact_telno)
            Me.columncust_notes = New Global.System.Data.DataColumn("cust_notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_notes)
            Me.columncust_ref = New Global.System.Data.DataColumn("cust_ref", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_ref)
            Me.columncust_discount = New Global.System.Data.DataColumn("cust_discount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_discount)
            Me.columncust_telno_mobile = New Global.System.Data.DataColumn("cust_telno_mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_telno_mobile)
            Me.columncust_contact2_name = New Global.System.Data.DataColumn("cust_contact2_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_contact2_name)
            Me.columncust_contact2_telno = New Global.System.Data.DataColumn("cust_contact2_telno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_contact2_telno)
            Me.columncust_addr2a = New Global.System.Data.DataColumn("cust_addr2a", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_addr2a)
            Me.columncust_addr2b = New Global.System.Data.DataColumn("cust_addr2b", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_addr2b)
            Me.columncust_title = New Global.System.Data.DataColumn("cust_title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_title)
            Me.columncust_status = New Global.System.Data.DataColumn("cust_status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_status)
            Me.columncust_nopromotion = New Global.System.Data.DataColumn("cust_nopromotion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_nopromotion)
            Me.columncust_create_date = New Global.System.Data.DataColumn("cust_create_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_create_date)
            Me.columncust_src_no = New Global.System.Data.DataColumn("cust_src_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_src_no)
            Me.columncust_pickup_no = New Global.System.Data.DataColumn("cust_pickup_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_pickup_no)
            Me.columncust_tour_date = New Global.System.Data.DataColumn("cust_tour_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_tour_date)
            Me.columncust_tour_userno = New Global.System.Data.DataColumn("cust_tour_userno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncust_tour_userno)
            Me.columnpet_no = New Global.System.Data.DataColumn("pet_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_no)
            Me.columnpet_cust_no = New Global.System.Data.DataColumn("pet_cust_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_cust_no)
            Me.columnpet_name = New Global.System.Data.DataColumn("pet_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_name)
            Me.columnpet_spec_no = New Global.System.Data.DataColumn("pet_spec_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_spec_no)
            Me.columnpet_breed_no = New Global.System.Data.DataColumn("pet_breed_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_breed_no)
            Me.columnpet_petcolour = New Global.System.Data.DataColumn("pet_petcolour", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_petcolour)
            Me.columnpet_dob = New Global.System.Data.DataColumn("pet_dob", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_dob)
            Me.columnpet_warning = New Global.System.Data.DataColumn("pet_warning", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_warning)
            Me.columnpet_sex = New Global.System.Data.DataColumn("pet_sex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_sex)
            Me.columnpet_in_season = New Global.System.Data.DataColumn("pet_in_season", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_in_season)
            Me.columnpet_neutered = New Global.System.Data.DataColumn("pet_neutered", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_neutered)
            Me.columnpet_isolate = New Global.System.Data.DataColumn("pet_isolate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_isolate)
            Me.columnpet_vet_no = New Global.System.Data.DataColumn("pet_vet_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_vet_no)
            Me.columnpet_pins_no = New Global.System.Data.DataColumn("pet_pins_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_pins_no)
            Me.columnpet_policy_ref = New Global.System.Data.DataColumn("pet_policy_ref", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_policy_ref)
            Me.columnpet_inventory = New Global.System.Data.DataColumn("pet_inventory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_inventory)
            Me.columnpet_deceased = New Global.System.Data.DataColumn("pet_deceased", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_deceased)
            Me.columnpet_notes = New Global.System.Data.DataColumn("pet_notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_notes)
            Me.columnpet_feedtype = New Global.System.Data.DataColumn("pet_feedtype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_feedtype)
            Me.columnpet_feed_am = New Global.System.Data.DataColumn("pet_feed_am", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_feed_am)
            Me.columnpet_feed_pm = New Global.System.Data.DataColumn("pet_feed_pm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_feed_pm)
            Me.columnpet_feed_noon = New Global.System.Data.DataColumn("pet_feed_noon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_feed_noon)
            Me.columnpet_feed_night = New Global.System.Data.DataColumn("pet_feed_night", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_feed_night)
            Me.columnpet_feed_notes = New Global.System.Data.DataColumn("pet_feed_notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_feed_notes)
            Me.columnpet_medic_am = New Global.System.Data.DataColumn("pet_medic_am", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_medic_am)
            Me.columnpet_medic_pm = New Global.System.Data.DataColumn("pet_medic_pm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_medic_pm)
            Me.columnpet_medic_noon = New Global.System.Data.DataColumn("pet_medic_noon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_medic_noon)
            Me.columnpet_medic_night = New Global.System.Data.DataColumn("pet_medic_night", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_medic_night)
            Me.columnpet_medic_notes = New Global.System.Data.DataColumn("pet_medic_notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_medic_notes)
            Me.columnpet_groom_notes = New Global.System.Data.DataColumn("pet_groom_notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_groom_notes)
            Me.columnpet_image_file = New Global.System.Data.DataColumn("pet_image_file", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_image_file)
            Me.columnpet_groom_frequency = New Global.System.Data.DataColumn("pet_groom_frequency", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_groom_frequency)
            Me.columnpet_weight = New Global.System.Data.DataColumn("pet_weight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_weight)
            Me.columnpet_medic_longterm = New Global.System.Data.DataColumn("pet_medic_longterm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_medic_longterm)
            Me.columnpet_microchip = New Global.System.Data.DataColumn("pet_microchip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_microchip)
            Me.columnpet_collar_size = New Global.System.Data.DataColumn("pet_collar_size", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_collar_size)
            Me.columnpet_score = New Global.System.Data.DataColumn("pet_score", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_score)
            Me.columnpet_score_desc = New Global.System.Data.DataColumn("pet_score_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpet_score_desc)
            Me.columnvet_no = New Global.System.Data.DataColumn("vet_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvet_no)
            Me.columnvet_practice_name = New Global.System.Data.DataColumn("vet_practice_name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvet_practice_name)
            Me.columnvet_addr1 = New Global.System.Data.DataColumn("vet_addr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvet_addr1)
            Me.columnvet_addr2 = New Global.System.Data.DataColumn("vet_addr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvet_addr2)
            Me.columnvet_addr3 = New Global.System.Data.DataColumn("vet_addr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvet_addr3)
            Me.columnvet_postcode = New Global.System.Data.DataColumn("vet_postcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvet_postcode)
            Me.columnvet_telno_1 = New Global.System.Data.DataColumn("vet_telno_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvet_telno_1)
            Me.columnvet_telno_2 = New Global.System.Data.DataColumn("vet_telno_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvet_telno_2)
            Me.columnvet_faxno = New Global.System.Data.DataColumn("vet_faxno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvet_faxno)
            Me.columnvet_notes = New Global.System.Data.DataColumn("vet_notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvet_notes)
            Me.columnvet_addr2a = New Global.System.Data.DataColumn("vet_addr2a", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvet_addr2a)
            Me.columnvet_addr2b = New Global.System.Data.DataColumn("vet_addr2b", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvet_addr2b)
            Me.columnvet_email = New Global.System.Data.DataColumn("vet_email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvet_email)
            Me.columnvet_website = New Global.System.Data.DataColumn("vet_website", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvet_website)
            Me.columnbk_no = New Global.System.Data.DataColumn("bk_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_no)
            Me.columnbk_cust_no = New Global.System.Data.DataColumn("bk_cust_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_cust_no)
            Me.columnbk_start_date = New Global.System.Data.DataColumn("bk_start_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_start_date)
            Me.columnbk_end_date = New Global.System.Data.DataColumn("bk_end_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_end_date)
            Me.columnbk_start_time = New Global.System.Data.DataColumn("bk_start_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_start_time)
            Me.columnbk_end_time = New Global.System.Data.DataColumn("bk_end_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_end_time)
            Me.columnbk_gross_amt = New Global.System.Data.DataColumn("bk_gross_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_gross_amt)
            Me.columnbk_paid_amt = New Global.System.Data.DataColumn("bk_paid_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_paid_amt)
            Me.columnbk_vat_amt = New Global.System.Data.DataColumn("bk_vat_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_vat_amt)
            Me.columnbk_net_amt = New Global.System.Data.DataColumn("bk_net_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_net_amt)
            Me.columnbk_vat_percentage = New Global.System.Data.DataColumn("bk_vat_percentage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_vat_percentage)
            Me.columnbk_amt_outstanding = New Global.System.Data.DataColumn("bk_amt_outstanding", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_amt_outstanding)
            Me.columnbk_extra_net_amt = New Global.System.Data.DataColumn("bk_extra_net_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_extra_net_amt)
            Me.columnbk_disc_value = New Global.System.Data.DataColumn("bk_disc_value", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_disc_value)
            Me.columnbk_disc_type = New Global.System.Data.DataColumn("bk_disc_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_disc_type)
            Me.columnbk_disc_total = New Global.System.Data.DataColumn("bk_disc_total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_disc_total)
            Me.columnbk_paytype = New Global.System.Data.DataColumn("bk_paytype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_paytype)
            Me.columnbk_payref = New Global.System.Data.DataColumn("bk_payref", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_payref)
            Me.columnbk_notes = New Global.System.Data.DataColumn("bk_notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_notes)
            Me.columnbk_extra_vat_amt = New Global.System.Data.DataColumn("bk_extra_vat_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_extra_vat_amt)
            Me.columnbk_inv_date = New Global.System.Data.DataColumn("bk_inv_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_inv_date)
            Me.columnbk_disc_vat = New Global.System.Data.DataColumn("bk_disc_vat", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_disc_vat)
            Me.columnbk_inv_no = New Global.System.Data.DataColumn("bk_inv_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_inv_no)
            Me.columnbk_vat2_amt = New Global.System.Data.DataColumn("bk_vat2_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_vat2_amt)
            Me.columnbk_extra_vat2_amt = New Global.System.Data.DataColumn("bk_extra_vat2_amt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_extra_vat2_amt)
            Me.columnbk_disc_vat2 = New Global.System.Data.DataColumn("bk_disc_vat2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_disc_vat2)
            Me.columnbk_exported = New Global.System.Data.DataColumn("bk_exported", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_exported)
            Me.columnbk_status = New Global.System.Data.DataColumn("bk_status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_status)
            Me.columnbk_create_date = New Global.System.Data.DataColumn("bk_create_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_create_date)
            Me.columnbk_memo = New Global.System.Data.DataColumn("bk_memo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_memo)
            Me.columnbk_print_ack = New Global.System.Data.DataColumn("bk_print_ack", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_print_ack)
            Me.columnbk_print_conf = New Global.System.Data.DataColumn("bk_print_conf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_print_conf)
            Me.columnbk_print_contract = New Global.System.Data.DataColumn("bk_print_contract", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_print_contract)
            Me.columnbk_print_inv = New Global.System.Data.DataColumn("bk_print_inv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_print_inv)
            Me.columnbk_memo_flag_in = New Global.System.Data.DataColumn("bk_memo_flag_in", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_memo_flag_in)
            Me.columnbk_memo_flag_out = New Global.System.Data.DataColumn("bk_memo_flag_out", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_memo_flag_out)
            Me.columnbk_archive = New Global.System.Data.DataColumn("bk_archive", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_archive)
            Me.columnbk_rate_seq = New Global.System.Data.DataColumn("bk_rate_seq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_rate_seq)
            Me.columnbk_pickup_no = New Global.System.Data.DataColumn("bk_pickup_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_pickup_no)
            Me.columnbk_dropoff_no = New Global.System.Data.DataColumn("bk_dropoff_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_dropoff_no)
            Me.columnbk_type = New Global.System.Data.DataColumn("bk_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_type)
            Me.columnbk_tr_no = New Global.System.Data.DataColumn("bk_tr_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_tr_no)
            Me.columnbk_ti_no = New Global.System.Data.DataColumn("bk_ti_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_ti_no)
            Me.columnbk_club_no = New Global.System.Data.DataColumn("bk_club_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_club_no)
            Me.columnbk_ev_no = New Global.System.Data.DataColumn("bk_ev_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_ev_no)
            Me.columnbk_ev_places = New Global.System.Data.DataColumn("bk_ev_places", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_ev_places)
            Me.columnbk_new = New Global.System.Data.DataColumn("bk_new", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbk_new)
            Me.columnbi_bk_no = New Global.System.Data.DataColumn("bi_bk_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_bk_no)
            Me.columnbi_pet_no = New Global.System.Data.DataColumn("bi_pet_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_pet_no)
            Me.columnbi_checkin_date = New Global.System.Data.DataColumn("bi_checkin_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_checkin_date)
            Me.columnbi_checkin_time = New Global.System.Data.DataColumn("bi_checkin_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_checkin_time)
            Me.columnbi_est_checkin_time = New Global.System.Data.DataColumn("bi_est_checkin_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_est_checkin_time)
            Me.columnbi_checkout_date = New Global.System.Data.DataColumn("bi_checkout_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_checkout_date)
            Me.columnbi_checkout_time = New Global.System.Data.DataColumn("bi_checkout_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_checkout_time)
            Me.columnbi_est_checkout_time = New Global.System.Data.DataColumn("bi_est_checkout_time", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_est_checkout_time)
            Me.columnbi_medication = New Global.System.Data.DataColumn("bi_medication", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_medication)
            Me.columnbi_groom = New Global.System.Data.DataColumn("bi_groom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_groom)
            Me.columnbi_groom_date = New Global.System.Data.DataColumn("bi_groom_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_groom_date)
            Me.columnbi_in_season = New Global.System.Data.DataColumn("bi_in_season", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_in_season)
            Me.columnbi_init_in = New Global.System.Data.DataColumn("bi_init_in", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_init_in)
            Me.columnbi_init_out = New Global.System.Data.DataColumn("bi_init_out", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_init_out)
            Me.columnbi_heating = New Global.System.Data.DataColumn("bi_heating", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_heating)
            Me.columnbi_rs_no = New Global.System.Data.DataColumn("bi_rs_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_rs_no)
            Me.columnbi_comments = New Global.System.Data.DataColumn("bi_comments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi_comments)
            Me.columnbreed_no = New Global.System.Data.DataColumn("breed_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbreed_no)
            Me.columnbreed_spec_no = New Global.System.Data.DataColumn("breed_spec_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbreed_spec_no)
            Me.columnbreed_desc = New Global.System.Data.DataColumn("breed_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbreed_desc)
            Me.columnbreed_billcat_no = New Global.System.Data.DataColumn("breed_billcat_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbreed_billcat_no)
            Me.columnspec_no = New Global.System.Data.DataColumn("spec_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspec_no)
            Me.columnspec_desc = New Global.System.Data.DataColumn("spec_desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspec_desc)
            Me.columnspec_max_places = New Global.System.Data.DataColumn("spec_max_places", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspec_max_places)
            Me.columnro_run_no = New Global.System.Data.DataColumn("ro_run_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnro_run_no)
            Me.columnro_pet_no = New Global.System.Data.DataColumn("ro_pet_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnro_pet_no)
            Me.columnro_date = New Global.System.Data.DataColumn("ro_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnro_date)
            Me.columnro_bk_no = New Global.System.Data.DataColumn("ro_bk_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnro_bk_no)
            Me.columnro_isolated = New Global.System.Data.DataColumn("ro_isolated", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnro_isolated)
            Me.columnrun_no = New Global.System.Data.DataColumn("run_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrun_no)
            Me.columnrun_code = New Global.System.Data.DataColumn("run_code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrun_code)
            Me.columnrun_max_no = New Global.System.Data.DataColumn("run_max_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrun_max_no)
            Me.columnrun_spec_no = New Global.System.Data.DataColumn("run_spec_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrun_spec_no)
            Me.columnrun_rs_no = New Global.System.Data.DataColumn("run_rs_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrun_rs_no)
            Me.columnrun_rt_no = New Global.System.Data.DataColumn("run_rt_no", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrun_rt_no)
            Me.columncust_no.AutoIncrement = True
            Me.columncust_no.AutoIncrementSeed = -1
            Me.columncust_no.AutoIncrementStep = -1
            Me.columncust_surname.MaxLength = 30
            Me.columncust_forename.MaxLength = 30
            Me.columncust_company_name.MaxLength = 50
            Me.columncust_addr1.MaxLength = 50
            Me.columncust_addr2.MaxLength = 50
            Me.columncust_addr3.MaxLength = 50
            Me.columncust_postcode.MaxLength = 15
            Me.columncust_telno_home.MaxLength = 20
            Me.columncust_telno_work.MaxLength = 20
            Me.columncust_email.MaxLength = 50
            Me.columncust_warning.MaxLength = 50
            Me.columncust_contact_name.MaxLength = 50
            Me.columncust_contact_telno.MaxLength = 20
            Me.columncust_notes.MaxLength = 536870910
            Me.columncust_ref.MaxLength = 20
            Me.columncust_telno_mobile.MaxLength = 20
            Me.columncust_contact2_name.MaxLength = 50
            Me.columncust_contact2_telno.MaxLength = 20
            Me.columncust_addr2a.MaxLength = 50
            Me.columncust_addr2b.MaxLength = 50
            Me.columncust_title.MaxLength = 10
            Me.columncust_status.MaxLength = 1
            Me.columncust_nopromotion.MaxLength = 1
            Me.columnpet_no.AutoIncrement = True
            Me.columnpet_no.AutoIncrementSeed = -1
            Me.columnpet_no.AutoIncrementStep = -1
            Me.columnpet_name.MaxLength = 20
            Me.columnpet_petcolour.MaxLength = 20
            Me.columnpet_warning.MaxLength = 50
            Me.columnpet_sex.MaxLength = 1
            Me.columnpet_in_season.MaxLength = 1
            Me.columnpet_neutered.MaxLength = 1
            Me.columnpet_isolate.MaxLength = 1
            Me.columnpet_policy_ref.MaxLength = 20
            Me.columnpet_inventory.MaxLength = 50
            Me.columnpet_deceased.MaxLength = 1
            Me.columnpet_notes.MaxLength = 536870910
            Me.columnpet_feedtype.MaxLength = 50
            Me.columnpet_feed_am.MaxLength = 1
            Me.columnpet_feed_pm.MaxLength = 1
            Me.columnpet_feed_noon.MaxLength = 1
            Me.columnpet_feed_night.MaxLength = 1
            Me.columnpet_feed_notes.MaxLength = 536870910
            Me.columnpet_medic_am.MaxLength = 1
            Me.columnpet_medic_pm.MaxLength = 1
            Me.columnpet_medic_noon.MaxLength = 1
            Me.columnpet_medic_night.MaxLength = 1
            Me.columnpet_medic_notes.MaxLength = 536870910
            Me.columnpet_groom_notes.MaxLength = 536870910
            Me.columnpet_image_file.MaxLength = 100
            Me.columnpet_medic_longterm.MaxLength = 1
            Me.columnpet_microchip.MaxLength = 50
            Me.columnpet_score_desc.MaxLength = 536870910
            Me.columnvet_no.AutoIncrement = True
            Me.columnvet_no.AutoIncrementSeed = -1
            Me.columnvet_no.AutoIncrementStep = -1
            Me.columnvet_practice_name.MaxLength = 50
            Me.columnvet_addr1.MaxLength = 50
            Me.columnvet_addr2.MaxLength = 50
            Me.columnvet_addr3.MaxLength = 50
            Me.columnvet_postcode.MaxLength = 15
            Me.columnvet_telno_1.MaxLength = 20
            Me.columnvet_telno_2.MaxLength = 20
            Me.columnvet_faxno.MaxLength = 20
            Me.columnvet_notes.MaxLength = 536870910
            Me.columnvet_addr2a.MaxLength = 50
            Me.columnvet_addr2b.MaxLength = 50
            Me.columnvet_email.MaxLength = 50
            Me.columnvet_website.MaxLength = 50
            Me.columnbk_no.AutoIncrement = True
            Me.columnbk_no.AutoIncrementSeed = -1
            Me.columnbk_no.AutoIncrementStep = -1
            Me.columnbk_start_time.MaxLength = 10
            Me.columnbk_end_time.MaxLength = 10
            Me.columnbk_disc_type.MaxLength = 1
            Me.columnbk_paytype.MaxLength = 1
            Me.columnbk_payref.MaxLength = 10
            Me.columnbk_notes.MaxLength = 536870910
            Me.columnbk_status.MaxLength = 1
            Me.columnbk_memo.MaxLength = 536870910
            Me.columnbk_print_ack.MaxLength = 1
            Me.columnbk_print_conf.MaxLength = 1
            Me.columnbk_print_contract.MaxLength = 1
            Me.columnbk_print_inv.MaxLength = 1
            Me.columnbk_memo_flag_in.MaxLength = 1
            Me.columnbk_memo_flag_out.MaxLength = 1
            Me.columnbk_archive.MaxLength = 1
            Me.columnbk_type.MaxLength = 1
            Me.columnbk_new.MaxLength = 1
            Me.columnbi_checkin_time.MaxLength = 10
            Me.columnbi_est_checkin_time.MaxLength = 10
            Me.columnbi_checkout_time.MaxLength = 10
            Me.columnbi_est_checkout_time.MaxLength = 10
            Me.columnbi_medication.MaxLength = 1
            Me.columnbi_groom.MaxLength = 1
            Me.columnbi_in_season.MaxLength = 1
            Me.columnbi_init_in.MaxLength = 4
            Me.columnbi_init_out.MaxLength = 4
            Me.columnbi_heating.MaxLength = 1
            Me.columnbi_comments.MaxLength = 536870910
            Me.columnbreed_no.AutoIncrement = True
            Me.columnbreed_no.AutoIncrementSeed = -1
            Me.columnbreed_no.AutoIncrementStep = -1
            Me.columnbreed_desc.MaxLength = 35
            Me.columnspec_no.AutoIncrement = True
            Me.columnspec_no.AutoIncrementSeed = -1
            Me.columnspec_no.AutoIncrementStep = -1
            Me.columnspec_desc.MaxLength = 20
            Me.columnro_isolated.MaxLength = 1
            Me.columnrun_no.AutoIncrement = True
            Me.columnrun_no.AutoIncrementSeed = -1
            Me.columnrun_no.AutoIncrementStep = -1
            Me.columnrun_code.MaxLength = 10
        End Sub
        
    End Class
    
End Class
End Namespace
