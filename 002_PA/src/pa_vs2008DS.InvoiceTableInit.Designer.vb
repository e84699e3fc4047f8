Option Strict Off
Option Explicit On

Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepInvoiceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnbk_no = MyBase.Columns("bk_no")
            Me.columnbk_cust_no = MyBase.Columns("bk_cust_no")
            Me.columnbk_start_date = MyBase.Columns("bk_start_date")
            Me.columnbk_end_date = MyBase.Columns("bk_end_date")
            Me.columnbk_start_time = MyBase.Columns("bk_start_time")
            Me.columnbk_end_time = MyBase.Columns("bk_end_time")
            Me.columnbk_gross_amt = MyBase.Columns("bk_gross_amt")
            Me.columnbk_paid_amt = MyBase.Columns("bk_paid_amt")
            Me.columnbk_vat_amt = MyBase.Columns("bk_vat_amt")
            Me.columnbk_net_amt = MyBase.Columns("bk_net_amt")
            Me.columnbk_vat_percentage = MyBase.Columns("bk_vat_percentage")
            Me.columnbk_amt_outstanding = MyBase.Columns("bk_amt_outstanding")
            Me.columnbk_extra_net_amt = MyBase.Columns("bk_extra_net_amt")
            Me.columnbk_disc_value = MyBase.Columns("bk_disc_value")
            Me.columnbk_disc_type = MyBase.Columns("bk_disc_type")
            Me.columnbk_disc_total = MyBase.Columns("bk_disc_total")
            Me.columnbk_paytype = MyBase.Columns("bk_paytype")
            Me.columnbk_payref = MyBase.Columns("bk_payref")
            Me.columnbk_notes = MyBase.Columns("bk_notes")
            Me.columnbk_extra_vat_amt = MyBase.Columns("bk_extra_vat_amt")
            Me.columnbk_inv_date = MyBase.Columns("bk_inv_date")
            Me.columnbk_disc_vat = MyBase.Columns("bk_disc_vat")
            Me.columnbk_inv_no = MyBase.Columns("bk_inv_no")
            Me.columnbk_vat2_amt = MyBase.Columns("bk_vat2_amt")
            Me.columnbk_extra_vat2_amt = MyBase.Columns("bk_extra_vat2_amt")
            Me.columnbk_disc_vat2 = MyBase.Columns("bk_disc_vat2")
            Me.columnbk_exported = MyBase.Columns("bk_exported")
            Me.columnbk_status = MyBase.Columns("bk_status")
            Me.columnbk_create_date = MyBase.Columns("bk_create_date")
            Me.columnbk_memo = MyBase.Columns("bk_memo")
            Me.columnbk_print_ack = MyBase.Columns("bk_print_ack")
            Me.columnbk_print_conf = MyBase.Columns("bk_print_conf")
            Me.columnbk_print_contract = MyBase.Columns("bk_print_contract")
            Me.columnbk_print_inv = MyBase.Columns("bk_print_inv")
            Me.columnbk_memo_flag_in = MyBase.Columns("bk_memo_flag_in")
            Me.columnbk_memo_flag_out = MyBase.Columns("bk_memo_flag_out")
            Me.columnbk_archive = MyBase.Columns("bk_archive")
            Me.columnbk_rate_seq = MyBase.Columns("bk_rate_seq")
            Me.columnbk_pickup_no = MyBase.Columns("bk_pickup_no")
            Me.columnbk_dropoff_no = MyBase.Columns("bk_dropoff_no")
            Me.columnbk_type = MyBase.Columns("bk_type")
            Me.columnbk_tr_no = MyBase.Columns("bk_tr_no")
            Me.columnbk_ti_no = MyBase.Columns("bk_ti_no")
            Me.columnbk_club_no = MyBase.Columns("bk_club_no")
            Me.columnbk_ev_no = MyBase.Columns("bk_ev_no")
            Me.columnbk_ev_places = MyBase.Columns("bk_ev_places")
            Me.columnbk_new = MyBase.Columns("bk_new")
            Me.columncust_no = MyBase.Columns("cust_no")
            Me.columncust_surname = MyBase.Columns("cust_surname")
            Me.columncust_forename = MyBase.Columns("cust_forename")
            Me.columncust_company_name = MyBase.Columns("cust_company_name")
            Me.columncust_addr1 = MyBase.Columns("cust_addr1")
            Me.columncust_addr2 = MyBase.Columns("cust_addr2")
            Me.columncust_addr3 = MyBase.Columns("cust_addr3")
            Me.columncust_postcode = MyBase.Columns("cust_postcode")
            Me.columncust_telno_home = MyBase.Columns("cust_telno_home")
            Me.columncust_telno_work = MyBase.Columns("cust_telno_work")
            Me.columncust_email = MyBase.Columns("cust_email")
            Me.columncust_warning = MyBase.Columns("cust_warning")
            Me.columncust_contact_name = MyBase.Columns("cust_contact_name")
            Me.columncust_contact_telno = MyBase.Columns("cust_contact_telno")
            Me.columncust_notes = MyBase.Columns("cust_notes")
            Me.columncust_ref = MyBase.Columns("cust_ref")
            Me.columncust_discount = MyBase.Columns("cust_discount")
            Me.columncust_telno_mobile = MyBase.Columns("cust_telno_mobile")
            Me.columncust_contact2_name = MyBase.Columns("cust_contact2_name")
            Me.columncust_contact2_telno = MyBase.Columns("cust_contact2_telno")
            Me.columncust_addr2a = MyBase.Columns("cust_addr2a")
            Me.columncust_addr2b = MyBase.Columns("cust_addr2b")
            Me.columncust_title = MyBase.Columns("cust_title")
            Me.columncust_status = MyBase.Columns("cust_status")
            Me.columncust_nopromotion = MyBase.Columns("cust_nopromotion")
            Me.columncust_create_date = MyBase.Columns("cust_create_date")
            Me.columncust_src_no = MyBase.Columns("cust_src_no")
            Me.columncust_pickup_no = MyBase.Columns("cust_pickup_no")
            Me.columncust_tour_date = MyBase.Columns("cust_tour_date")
            Me.columncust_tour_userno = MyBase.Columns("cust_tour_userno")
            Me.columnserviceextra = MyBase.Columns("serviceextra")
            Me.columnii_peak = MyBase.Columns("ii_peak")
            Me.columnrateamt = MyBase.Columns("rateamt")
            Me.columnnumunits = MyBase.Columns("numunits")
            Me.columncostamt = MyBase.Columns("costamt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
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
            Me.columnserviceextra = New Global.System.Data.DataColumn("serviceextra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnserviceextra)
            Me.columnii_peak = New Global.System.Data.DataColumn("ii_peak", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnii_peak)
            Me.columnrateamt = New Global.System.Data.DataColumn("rateamt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrateamt)
            Me.columnnumunits = New Global.System.Data.DataColumn("numunits", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumunits)
            Me.columncostamt = New Global.System.Data.DataColumn("costamt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncostamt)
            Me.columnbk_start_time.MaxLength = 255
            Me.columnbk_end_time.MaxLength = 255
            Me.columnbk_disc_type.MaxLength = 255
            Me.columnbk_paytype.MaxLength = 255
            Me.columnbk_payref.MaxLength = 255
            Me.columnbk_notes.MaxLength = 536870910
            Me.columnbk_status.MaxLength = 255
            Me.columnbk_memo.MaxLength = 536870910
            Me.columnbk_print_ack.MaxLength = 255
            Me.columnbk_print_conf.MaxLength = 255
            Me.columnbk_print_contract.MaxLength = 255
            Me.columnbk_print_inv.MaxLength = 255
            Me.columnbk_memo_flag_in.MaxLength = 255
            Me.columnbk_memo_flag_out.MaxLength = 255
            Me.columnbk_archive.MaxLength = 255
            Me.columnbk_type.MaxLength = 255
            Me.columnbk_new.MaxLength = 255
            Me.columncust_surname.MaxLength = 255
            Me.columncust_forename.MaxLength = 255
            Me.columncust_company_name.MaxLength = 255
            Me.columncust_addr1.MaxLength = 255
            Me.columncust_addr2.MaxLength = 255
            Me.columncust_addr3.MaxLength = 255
            Me.columncust_postcode.MaxLength = 255
            Me.columncust_telno_home.MaxLength = 255
            Me.columncust_telno_work.MaxLength = 255
            Me.columncust_email.MaxLength = 255
            Me.columncust_warning.MaxLength = 255
            Me.columncust_contact_name.MaxLength = 255
            Me.columncust_contact_telno.MaxLength = 255
            Me.columncust_notes.MaxLength = 536870910
            Me.columncust_ref.MaxLength = 255
            Me.columncust_telno_mobile.MaxLength = 255
            Me.columncust_contact2_name.MaxLength = 255
            Me.columncust_contact2_telno.MaxLength = 255
            Me.columncust_addr2a.MaxLength = 255
            Me.columncust_addr2b.MaxLength = 255
            Me.columncust_title.MaxLength = 255
            Me.columncust_status.MaxLength = 255
            Me.columncust_nopromotion.MaxLength = 255
            Me.columnserviceextra.MaxLength = 255
            Me.columnii_peak.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdtRepInvoiceRow() As dtRepInvoiceRow
            Return CType(Me.NewRow,dtRepInvoiceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtRepInvoiceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtRepInvoiceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtRepInvoiceRowChanged(Me, New dtRepInvoiceRowChangeEvent(CType(e.Row,dtRepInvoiceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtRepInvoiceRowChanging(Me, New dtRepInvoiceRowChangeEvent(CType(e.Row,dtRepInvoiceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtRepInvoiceRowDeleted(Me, New dtRepInvoiceRowChangeEvent(CType(e.Row,dtRepInvoiceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtRepInvoiceRowDeleting(Me, New dtRepInvoiceRowChangeEvent(CType(e.Row,dtRepInvoiceRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedtRepInvoiceRow(ByVal row As dtRepInvoiceRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As pa_vs2008DS = New pa_vs2008DS
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "dtRepInvoiceDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtRepTrainingDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncust_surname As Global.System.Data.DataColumn
        
        Private columncust_title As Global.System.Data.DataColumn
        
        Private columnpet_name As Global.System.Data.DataColumn
        
        Private columnbreed_desc As Global.System.Data.DataColumn
        
        Private columnpet_dob As Global.System.Data.DataColumn
        
        Private columnbk_amt_outstanding As Global.System.Data.DataColumn
        
        Private columntr_name As Global.System.Data.DataColumn
        
        Private columnti_no As Global.System.Data.DataColumn
        
        Private columnti_startdate As Global.System.Data.DataColumn
        
        Private columnti_duration As Global.System.Data.DataColumn
        
        Private columnti_places As Global.System.Data.DataColumn
        
        Private columnti_taken As Global.System.Data.DataColumn
        
        Public Event dtRepTrainingRowChanging As dtRepTrainingRowChangeEventHandler
        
        Public Event dtRepTrainingRowChanged As dtRepTrainingRowChangeEventHandler
        
        Public Event dtRepTrainingRowDeleting As dtRepTrainingRowChangeEventHandler
        
        Public Event dtRepTrainingRowDeleted As dtRepTrainingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "dtRepTraining"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
End Namespace
