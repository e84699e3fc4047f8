Option Strict Off
Option Explicit On

Namespace PA
Partial Public Class pa_vs2008DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtRepRunCardDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_surnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_surname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_forenameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_forename
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_company_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_company_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_addr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_addr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_addr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_addr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_addr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_addr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_postcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_postcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_telno_homeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_telno_home
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_telno_workColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_telno_work
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_email
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_warningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_warning
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_contact_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_contact_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_contact_telnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_contact_telno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_notesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_notes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_refColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_ref
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_discountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_discount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_telno_mobileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_telno_mobile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_contact2_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_contact2_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_contact2_telnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_contact2_telno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_addr2aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_addr2a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_addr2bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_addr2b
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_titleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_title
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_nopromotionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_nopromotion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_create_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_create_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_src_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_src_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_pickup_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_pickup_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_tour_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_tour_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cust_tour_usernoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncust_tour_userno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_cust_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_cust_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_spec_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_spec_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_breed_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_breed_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_petcolourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_petcolour
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_dobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_dob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_warningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_warning
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_sexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_sex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_in_seasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_in_season
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_neuteredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_neutered
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_isolateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_isolate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_vet_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_vet_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_pins_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_pins_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_policy_refColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_policy_ref
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_inventoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_inventory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_deceasedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_deceased
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_notesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_notes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_feedtypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_feedtype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_feed_amColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_feed_am
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_feed_pmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_feed_pm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_feed_noonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_feed_noon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_feed_nightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_feed_night
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_feed_notesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_feed_notes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_medic_amColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_medic_am
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_medic_pmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_medic_pm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_medic_noonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_medic_noon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_medic_nightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_medic_night
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_medic_notesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_medic_notes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_groom_notesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_groom_notes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_image_fileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_image_file
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_groom_frequencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_groom_frequency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_weightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_weight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_medic_longtermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_medic_longterm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_microchipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_microchip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_collar_sizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_collar_size
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_scoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_score
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pet_score_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpet_score_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vet_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvet_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vet_practice_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvet_practice_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vet_addr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvet_addr1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vet_addr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvet_addr2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vet_addr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvet_addr3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vet_postcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvet_postcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vet_telno_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvet_telno_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vet_telno_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvet_telno_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vet_faxnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvet_faxno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vet_notesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvet_notes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vet_addr2aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvet_addr2a
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vet_addr2bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvet_addr2b
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vet_emailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvet_email
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vet_websiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvet_website
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_cust_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_cust_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_start_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_start_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_end_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_end_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_start_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_start_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_end_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_end_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_gross_amtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_gross_amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_paid_amtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_paid_amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_vat_amtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_vat_amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_net_amtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_net_amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_vat_percentageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_vat_percentage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_amt_outstandingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_amt_outstanding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_extra_net_amtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_extra_net_amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_disc_valueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_disc_value
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_disc_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_disc_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_disc_totalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_disc_total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_paytypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_paytype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_payrefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_payref
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_notesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_notes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_extra_vat_amtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_extra_vat_amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_inv_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_inv_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_disc_vatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_disc_vat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_inv_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_inv_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_vat2_amtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_vat2_amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_extra_vat2_amtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_extra_vat2_amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_disc_vat2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_disc_vat2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_exportedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_exported
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_statusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_create_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_create_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_memoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_memo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_print_ackColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_print_ack
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_print_confColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_print_conf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_print_contractColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_print_contract
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_print_invColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_print_inv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_memo_flag_inColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_memo_flag_in
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_memo_flag_outColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_memo_flag_out
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_archiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_archive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_rate_seqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_rate_seq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_pickup_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_pickup_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_dropoff_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_dropoff_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_tr_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_tr_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_ti_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_ti_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_club_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_club_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_ev_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_ev_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_ev_placesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_ev_places
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bk_newColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbk_new
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_bk_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_bk_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_pet_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_pet_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_checkin_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_checkin_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_checkin_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_checkin_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_est_checkin_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_est_checkin_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_checkout_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_checkout_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_checkout_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_checkout_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_est_checkout_timeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_est_checkout_time
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_medicationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_medication
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_groomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_groom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_groom_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_groom_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_in_seasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_in_season
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_init_inColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_init_in
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_init_outColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_init_out
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_heatingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_heating
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_rs_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_rs_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bi_commentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi_comments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property breed_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbreed_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property breed_spec_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbreed_spec_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property breed_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbreed_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property breed_billcat_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbreed_billcat_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property spec_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnspec_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property spec_descColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnspec_desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property spec_max_placesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnspec_max_places
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ro_run_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnro_run_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ro_pet_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnro_pet_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ro_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnro_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ro_bk_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnro_bk_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ro_isolatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnro_isolated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property run_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrun_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property run_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrun_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property run_max_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrun_max_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property run_spec_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrun_spec_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property run_rs_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrun_rs_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property run_rt_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrun_rt_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As dtRepRunCardRow
            Get
                Return CType(Me.Rows(index),dtRepRunCardRow)
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
