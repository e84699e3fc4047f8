' Builds the choices for a grid field search and defines one record of booking, customer, pet,
' payment, vet and contact values that can also be read as one joined text. pr_search_setup fills
' a combo box with the captions of the grid's visible columns and fills a parallel list with their
' field names. Both lists start with an "All" entry, so a position in the combo maps straight to a
' field name. SearchRecord keeps its values behind Object-typed properties backed by typed private
' fields, and whole_row joins those fields into the all value. That joined text reflects the
' fields only as they stood at the last whole_row call, so callers set the values first, then call
' whole_row, then read all.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid

Namespace PA
    Partial Module search

        ''' <summary>
        ''' Rebuilds the combo items and arFields as two lists kept in step. Entry n of the combo is
        ''' the caption of the column whose FieldName is entry n of arFields, with "All" at position
        ''' 0 in both. Both lists are emptied first, so a second call after the columns change gives
        ''' a fresh pair instead of appending duplicates after the old entries.
        ''' </summary>
        Sub pr_search_setup(ByVal cmb As ComboBoxEdit, ByVal arFields As ArrayList, ByVal view As GridView)
            cmb.Properties.Items.Clear()
            arFields.Clear()
            ' "All" goes into both lists at the same position so that the alignment holds from the
            ' first entry. Index 0 of the combo therefore pairs with the literal text "All" in
            ' arFields rather than with a column's field name.
            cmb.Properties.Items.Add("All")
            arFields.Add("All")

            ' The loop starts at column index 1, so the grid's first column is never offered,
            ' visible or not. For example, with three columns where columns 1 and 2 are visible,
            ' the combo ends as All, caption1, caption2 and arFields as All, field1, field2. With
            ' zero or one column the range is empty and only All is added.
            For i As Integer = 1 To view.Columns.Count - 1
                ' A hidden column is skipped in both lists together. Adding it to only one list
                ' would shift every later index and pair a caption with the wrong field name.
                ' Visibility is read at the moment of the call, so columns shown or hidden later
                ' are not reflected until this runs again.
                If view.Columns(i).Visible Then
                    ' The caption is only what the user sees, and the field name is what stays in
                    ' the parallel list. Two columns with the same caption would appear twice in
                    ' the combo, yet they would still map to their own field names by position.
                    cmb.Properties.Items.Add(view.Columns(i).Caption)
                    arFields.Add(view.Columns(i).FieldName)
                End If
            Next
        End Sub

        Partial Class SearchRecord


            ''' <summary>
            ''' Sets all by joining the current contents of the record's fields in one fixed order,
            ''' with no separator between values. Strings left as Nothing add nothing. Numeric and
            ''' Date fields are turned into text by the default conversion, so an Integer still at
            ''' zero adds "0" and a Date never set adds the text of the minimum Date. For example,
            ''' run code "R1" followed by inoculation "Yes" starts the result as "R1Yes".
            ''' bi_medication is read through its property, which returns the same field unchanged.
            ''' </summary>
            Public Sub whole_row()
                _all = _run_code & _inoculation & _bi_est_checkin_time & _bi_est_checkout_time & _bi_checkin_time & _bi_checkout_time & _bi_checkin_date & _bi_checkout_date & _pickup & _dropoff & bi_medication & _pet_medic_notes & _bk_new & _bk_memo_flag_in & _bk_memo_flag_out & _bi_days & _balance & _bk_no & _bk_start_date & _bk_end_date & _bk_start_time & _bk_end_time & _bk_status & _bk_inv_no & _bk_inv_date & _bk_gross_amt & _bk_net_amt & _bk_vat_amt & _bk_vat2_amt & _bk_amt_outstanding & _bk_paid_amt & _ev_name & _bk_ev_places & _loc_name & _tr_name & _bk_diary_count & _bk_days & _bk_memo & _cust_custom1 & _cust_custom2 & _cust_custom3 & _cust_custom4 & _cust_custom5 & _cust_custom6 & _cust_custom7 & _cust_custom8 & _cust_custom9 & cust_activity & src_desc & _cust_no & _cust_title & _cust_surname & _cust_forename & _cust_telno_home & _cust_telno_work & _cust_telno_mobile & _cust_telno_mobile2 & _cust_addr & _cust_postcode & _cust_email & _cust_email2 & _cust_warning & _cust_status & _cust_contact_name & _cust_contact_telno & _cust_contact2_name & _cust_contact2_telno & _cust_discount & _cust_pickup_no & _cust_pickup_zone & _cust_notes & _pet_no & _pet_count & _pet_no_list & _pet_name & _spec_desc & _breed_desc & _pet_dob & _pet_isolate & _pet_microchip & _pet_notes & pet_inventory & _pet_warning & _pet_deceased & _pet_neutered & _pet_age & _pay_no & _pay_date & _pay_type & _pay_ref & _pay_amount & _pay_surcharge & _pay_total & _vet_no & _vet_practice_name & _vet_addr & _vet_telno_1 & _vet_telno_2 & _vet_email & _vet_faxno & _abk_no & _abk_name & _abk_company_name & _abk_addr & _abk_telno_1 & _abk_telno_2 & _abk_telno_mobile & _abk_email & _abk_notes & _pins_no & _pins_name & _pins_addr & _pins_telno_1 & _pins_telno_2 & _pins_notes & _bk_custom1 & _bk_custom2 & _bk_custom3 & _bk_custom4 & _bk_custom5 & _bk_custom6 & _bk_custom7 & _bk_custom8 & _bk_custom9 & _pet_custom1 & _pet_custom2 & _pet_custom3 & _pet_custom4 & _pet_custom5 & _pet_custom6 & _pet_custom7 & _pet_custom8 & _pet_custom9 & _bk_create_date
            End Sub

            ''' <summary>
            ''' Gives back the text built by whole_row. Reading it does not rebuild anything, so
            ''' after any other property changes it stays stale until whole_row runs again. Setting
            ''' it directly replaces the joined text, and the next whole_row call overwrites
            ''' whatever was set.
            ''' </summary>
            Property all() As Object
                Get
                    Return _all
                End Get
                Set(ByVal Value As Object)
                    _all = Value
                End Set
            End Property

            ''' <summary>
            ''' Like every property in this class except bk_no, it is typed Object while its backing
            ''' field has a concrete type, here String. A value set here is converted to that type
            ''' at run time as it is stored, and a read returns the stored value boxed as Object.
            ''' </summary>
            Property run_code() As Object
                Get
                    Return _run_code
                End Get
                Set(ByVal Value As Object)
                    _run_code = Value
                End Set
            End Property

            Property inoculation() As Object
                Get
                    Return _inoculation
                End Get
                Set(ByVal Value As Object)
                    _inoculation = Value
                End Set
            End Property

            ''' <summary>
            ''' The estimated and actual check-in and check-out times are kept as strings, unlike
            ''' the two check dates below. Whatever text is set is stored as given, with no time
            ''' parsing or range check in these properties.
            ''' </summary>
            Property bi_est_checkin_time() As Object
                Get
                    Return _bi_est_checkin_time
                End Get
                Set(ByVal Value As Object)
                    _bi_est_checkin_time = Value
                End Set
            End Property
            Property bi_est_checkout_time() As Object
                Get
                    Return _bi_est_checkout_time
                End Get
                Set(ByVal Value As Object)
                    _bi_est_checkout_time = Value
                End Set
            End Property
            Property bi_checkin_time() As Object
                Get
                    Return _bi_checkin_time
                End Get
                Set(ByVal Value As Object)
                    _bi_checkin_time = Value
                End Set
            End Property
            Property bi_checkout_time() As Object
                Get
                    Return _bi_checkout_time
                End Get
                Set(ByVal Value As Object)
                    _bi_checkout_time = Value
                End Set
            End Property
            ''' <summary>
            ''' The backing field is a Date, so the setter converts the incoming Object. A Date, or
            ''' text the current culture can parse as a date, is accepted, and Nothing stores the
            ''' minimum Date. Anything else, such as text that does not parse, throws
            ''' InvalidCastException. A read always yields a Date and never Nothing.
            ''' </summary>
            Property bi_checkin_date() As Object
                Get
                    Return _bi_checkin_date
                End Get
                Set(ByVal Value As Object)
                    _bi_checkin_date = Value
                End Set
            End Property
            Property bi_checkout_date() As Object
                Get
                    Return _bi_checkout_date
                End Get
                Set(ByVal Value As Object)
                    _bi_checkout_date = Value
                End Set
            End Property

            Property pickup() As Object
                Get
                    Return _pickup
                End Get
                Set(ByVal Value As Object)
                    _pickup = Value
                End Set
            End Property

            Property dropoff() As Object
                Get
                    Return _dropoff
                End Get
                Set(ByVal Value As Object)
                    _dropoff = Value
                End Set
            End Property

            ''' <summary>
            ''' whole_row reads this value through the property rather than through _bi_medication.
            ''' The result is the same either way, because the getter returns the field as stored.
            ''' </summary>
            Property bi_medication() As Object
                Get
                    Return _bi_medication
                End Get
                Set(ByVal Value As Object)
                    _bi_medication = Value
                End Set
            End Property

            Property pet_medic_notes() As Object
                Get
                    Return _pet_medic_notes
                End Get
                Set(ByVal Value As Object)
                    _pet_medic_notes = Value
                End Set
            End Property

            ''' <summary>
            ''' The new flag and the two memo flags below are stored as free text. Nothing here
            ''' limits them to particular values, so any text set is kept and joined by whole_row.
            ''' </summary>
            Property bk_new() As Object
                Get
                    Return _bk_new
                End Get
                Set(ByVal Value As Object)
                    _bk_new = Value
                End Set
            End Property

            Property bk_memo_flag_in() As Object
                Get
                    Return _bk_memo_flag_in
                End Get
                Set(ByVal Value As Object)
                    _bk_memo_flag_in = Value
                End Set
            End Property
            Property bk_memo_flag_out() As Object
                Get
                    Return _bk_memo_flag_out
                End Get
                Set(ByVal Value As Object)
                    _bk_memo_flag_out = Value
                End Set
            End Property
            ''' <summary>
            ''' Backed by an Integer, so the setter converts on store. A fractional value is rounded
            ''' to even, so 2.5 becomes 2 and 3.5 becomes 4, and text that is not numeric throws
            ''' InvalidCastException. It is stored apart from bk_days, and neither is computed from
            ''' any date here.
            ''' </summary>
            Property bi_days() As Object
                Get
                    Return _bi_days
                End Get
                Set(ByVal Value As Object)
                    _bi_days = Value
                End Set
            End Property
            ''' <summary>
            ''' Backed by a Double, so numeric text is parsed when set and a read returns a boxed
            ''' Double. That value is 0 until something is assigned.
            ''' </summary>
            Property balance() As Object
                Get
                    Return _balance
                End Get
                Set(ByVal Value As Object)
                    _balance = Value
                End Set
            End Property


            ''' <summary>
            ''' The only property typed Integer at both ends, so any conversion happens at the
            ''' caller rather than in the setter. Until it is assigned, the value is 0, and
            ''' whole_row then joins "0" at this position.
            ''' </summary>
            Property bk_no() As Integer
                Get
                    Return _bk_no
                End Get
                Set(ByVal Value As Integer)
                    _bk_no = Value
                End Set
            End Property

            ''' <summary>
            ''' The booking start and end dates share the Date conversion rules of the check-in
            ''' date. Their text in all comes from the default Date conversion, while the start and
            ''' end times are separate strings.
            ''' </summary>
            Property bk_start_date() As Object
                Get
                    Return _bk_start_date
                End Get
                Set(ByVal Value As Object)
                    _bk_start_date = Value
                End Set
            End Property

            Property bk_end_date() As Object
                Get
                    Return _bk_end_date
                End Get
                Set(ByVal Value As Object)
                    _bk_end_date = Value
                End Set
            End Property

            Property bk_start_time() As Object
                Get
                    Return _bk_start_time
                End Get
                Set(ByVal Value As Object)
                    _bk_start_time = Value
                End Set
            End Property

            Property bk_end_time() As Object
                Get
                    Return _bk_end_time
                End Get
                Set(ByVal Value As Object)
                    _bk_end_time = Value
                End Set
            End Property

            ''' <summary>
            ''' The booking status is kept as free text. No set of allowed statuses is enforced
            ''' here.
            ''' </summary>
            Property bk_status() As Object
                Get
                    Return _bk_status
                End Get
                Set(ByVal Value As Object)
                    _bk_status = Value
                End Set
            End Property

            Property bk_inv_no() As Object
                Get
                    Return _bk_inv_no
                End Get
                Set(ByVal Value As Object)
                    _bk_inv_no = Value
                End Set
            End Property

            Property bk_inv_date() As Object
                Get
                    Return _bk_inv_date
                End Get
                Set(ByVal Value As Object)
                    _bk_inv_date = Value
                End Set
            End Property

            ''' <summary>
            ''' Gross, net, both VAT amounts, outstanding and paid are independent Double fields.
            ''' Nothing here derives one from another, so net plus VAT is not checked against gross,
            ''' and outstanding is not worked out from gross minus paid. Each must be set on its
            ''' own.
            ''' </summary>
            Property bk_gross_amt() As Object
                Get
                    Return _bk_gross_amt
                End Get
                Set(ByVal Value As Object)
                    _bk_gross_amt = Value
                End Set
            End Property

            Property bk_paid_amt() As Object
                Get
                    Return _bk_paid_amt
                End Get
                Set(ByVal Value As Object)
                    _bk_paid_amt = Value
                End Set
            End Property

            Property bk_net_amt() As Object
                Get
                    Return _bk_net_amt
                End Get
                Set(ByVal Value As Object)
                    _bk_net_amt = Value
                End Set
            End Property

            Property bk_vat_amt() As Object
                Get
                    Return _bk_vat_amt
                End Get
                Set(ByVal Value As Object)
                    _bk_vat_amt = Value
                End Set
            End Property

            Property bk_vat2_amt() As Object
                Get
                    Return _bk_vat2_amt
                End Get
                Set(ByVal Value As Object)
                    _bk_vat2_amt = Value
                End Set
            End Property

            Property bk_amt_outstanding() As Object
                Get
                    Return _bk_amt_outstanding
                End Get
                Set(ByVal Value As Object)
                    _bk_amt_outstanding = Value
                End Set
            End Property

            ''' <summary>
            ''' The event name and the location and tr names are plain strings copied as given. The
            ''' event place count is a separate Integer property just below.
            ''' </summary>
            Property ev_name() As Object
                Get
                    Return _ev_name
                End Get
                Set(ByVal Value As Object)
                    _ev_name = Value
                End Set
            End Property

            ''' <summary>
            ''' Backed by an Integer, so it follows the same rounding and failure rules on set as
            ''' bi_days.
            ''' </summary>
            Property bk_ev_places() As Object
                Get
                    Return _bk_ev_places
                End Get
                Set(ByVal Value As Object)
                    _bk_ev_places = Value
                End Set
            End Property

            Property loc_name() As Object
                Get
                    Return _loc_name
                End Get
                Set(ByVal Value As Object)
                    _loc_name = Value
                End Set
            End Property

            Property tr_name() As Object
                Get
                    Return _tr_name
                End Get
                Set(ByVal Value As Object)
                    _tr_name = Value
                End Set
            End Property

            ''' <summary>
            ''' The diary count is an Integer. Like the other counts, it is stored as given and not
            ''' counted from any collection in this class.
            ''' </summary>
            Property bk_diary_count() As Object
                Get
                    Return _bk_diary_count
                End Get
                Set(ByVal Value As Object)
                    _bk_diary_count = Value
                End Set
            End Property

            ''' <summary>
            ''' Separate from bi_days, and both are Integer-backed. whole_row joins them at
            ''' different positions, so the joined text can hold two day counts.
            ''' </summary>
            Property bk_days() As Object
                Get
                    Return _bk_days
                End Get
                Set(ByVal Value As Object)
                    _bk_days = Value
                End Set
            End Property

            ''' <summary>
            ''' Kept as free text of any length. whole_row places it directly before cust_custom1,
            ''' with nothing between them.
            ''' </summary>
            Property bk_memo() As Object
                Get
                    Return _bk_memo
                End Get
                Set(ByVal Value As Object)
                    _bk_memo = Value
                End Set
            End Property

            ''' <summary>
            ''' The nine customer custom values, like the pet and booking custom values below, are
            ''' plain string slots whose meaning is not fixed here. whole_row joins the customer
            ''' ones after the booking memo, and the booking and pet ones near the end, just before
            ''' the create date.
            ''' </summary>
            Property cust_custom1() As Object
                Get
                    Return _cust_custom1
                End Get
                Set(ByVal Value As Object)
                    _cust_custom1 = Value
                End Set
            End Property

            Property cust_custom2() As Object
                Get
                    Return _cust_custom2
                End Get
                Set(ByVal Value As Object)
                    _cust_custom2 = Value
                End Set
            End Property

            Property cust_custom3() As Object
                Get
                    Return _cust_custom3
                End Get
                Set(ByVal Value As Object)
                    _cust_custom3 = Value
                End Set
            End Property

            Property cust_custom4() As Object
                Get
                    Return _cust_custom4
                End Get
                Set(ByVal Value As Object)
                    _cust_custom4 = Value
                End Set
            End Property

            Property cust_custom5() As Object
                Get
                    Return _cust_custom5
                End Get
                Set(ByVal Value As Object)
                    _cust_custom5 = Value
                End Set
            End Property

            Property cust_custom6() As Object
                Get
                    Return _cust_custom6
                End Get
                Set(ByVal Value As Object)
                    _cust_custom6 = Value
                End Set
            End Property

            Property cust_custom7() As Object
                Get
                    Return _cust_custom7
                End Get
                Set(ByVal Value As Object)
                    _cust_custom7 = Value
                End Set
            End Property

            Property cust_custom8() As Object
                Get
                    Return _cust_custom8
                End Get
                Set(ByVal Value As Object)
                    _cust_custom8 = Value
                End Set
            End Property

            Property cust_custom9() As Object
                Get
                    Return _cust_custom9
                End Get
                Set(ByVal Value As Object)
                    _cust_custom9 = Value
                End Set
            End Property

            ''' <summary>
            ''' The pet custom slots follow the same pattern as the customer ones, converting any
            ''' set value to a string.
            ''' </summary>
            Property pet_custom1() As Object
                Get
                    Return _pet_custom1
                End Get
                Set(ByVal Value As Object)
                    _pet_custom1 = Value
                End Set
            End Property

            Property pet_custom2() As Object
                Get
                    Return _pet_custom2
                End Get
                Set(ByVal Value As Object)
                    _pet_custom2 = Value
                End Set
            End Property

            Property pet_custom3() As Object
                Get
                    Return _pet_custom3
                End Get
                Set(ByVal Value As Object)
                    _pet_custom3 = Value
                End Set
            End Property

            Property pet_custom4() As Object
                Get
                    Return _pet_custom4
                End Get
                Set(ByVal Value As Object)
                    _pet_custom4 = Value
                End Set
            End Property

            Property pet_custom5() As Object
                Get
                    Return _pet_custom5
                End Get
                Set(ByVal Value As Object)
                    _pet_custom5 = Value
                End Set
            End Property

            Property pet_custom6() As Object
                Get
                    Return _pet_custom6
                End Get
                Set(ByVal Value As Object)
                    _pet_custom6 = Value
                End Set
            End Property

            Property pet_custom7() As Object
                Get
                    Return _pet_custom7
                End Get
                Set(ByVal Value As Object)
                    _pet_custom7 = Value
                End Set
            End Property

            Property pet_custom8() As Object
                Get
                    Return _pet_custom8
                End Get
                Set(ByVal Value As Object)
                    _pet_custom8 = Value
                End Set
            End Property

            Property pet_custom9() As Object
                Get
                    Return _pet_custom9
                End Get
                Set(ByVal Value As Object)
                    _pet_custom9 = Value
                End Set
            End Property

            ''' <summary>
            ''' The booking custom slots are also strings, and whole_row joins them before the pet
            ''' custom slots.
            ''' </summary>
            Property bk_custom1() As Object
                Get
                    Return _bk_custom1
                End Get
                Set(ByVal Value As Object)
                    _bk_custom1 = Value
                End Set
            End Property

            Property bk_custom2() As Object
                Get
                    Return _bk_custom2
                End Get
                Set(ByVal Value As Object)
                    _bk_custom2 = Value
                End Set
            End Property

            Property bk_custom3() As Object
                Get
                    Return _bk_custom3
                End Get
                Set(ByVal Value As Object)
                    _bk_custom3 = Value
                End Set
            End Property

            Property bk_custom4() As Object
                Get
                    Return _bk_custom4
                End Get
                Set(ByVal Value As Object)
                    _bk_custom4 = Value
                End Set
            End Property

            Property bk_custom5() As Object
                Get
                    Return _bk_custom5
                End Get
                Set(ByVal Value As Object)
                    _bk_custom5 = Value
                End Set
            End Property

            Property bk_custom6() As Object
                Get
                    Return _bk_custom6
                End Get
                Set(ByVal Value As Object)
                    _bk_custom6 = Value
                End Set
            End Property

            Property bk_custom7() As Object
                Get
                    Return _bk_custom7
                End Get
                Set(ByVal Value As Object)
                    _bk_custom7 = Value
                End Set
            End Property

            Property bk_custom8() As Object
                Get
                    Return _bk_custom8
                End Get
                Set(ByVal Value As Object)
                    _bk_custom8 = Value
                End Set
            End Property

            Property bk_custom9() As Object
                Get
                    Return _bk_custom9
                End Get
                Set(ByVal Value As Object)
                    _bk_custom9 = Value
                End Set
            End Property
            ''' <summary>
            ''' Holds the last text built by whole_row or assigned through all. It is Nothing until
            ''' one of those happens.
            ''' </summary>
            Private _all As String
            Private _run_code As String
            Private _inoculation As String
            Private _bi_est_checkin_time As String
            Private _bi_est_checkout_time As String
            Private _bi_checkin_time As String
            Private _bi_checkout_time As String
            ''' <summary>
            ''' As a value type, each Date field starts at the minimum Date rather than Nothing. An
            ''' unset date therefore still produces text in whole_row.
            ''' </summary>
            Private _bi_checkin_date As Date
            Private _bi_checkout_date As Date
            Private _pickup As String
            Private _dropoff As String
            Private _bi_medication As String
            Private _pet_medic_notes As String
            Private _bk_new As String
            Private _bk_memo_flag_in As String
            Private _bk_memo_flag_out As String
            Private _bi_days As Integer
            ''' <summary>
            ''' Double fields start at 0. whole_row turns them into text with the default
            ''' conversion, so their text depends on the current culture.
            ''' </summary>
            Private _balance As Double
            ''' <summary>
            ''' The booking number is the one field whose property passes it through without
            ''' conversion.
            ''' </summary>
            Private _bk_no As Integer
            Private _bk_start_date As Date
            Private _bk_end_date As Date
            Private _bk_start_time As String
            Private _bk_end_time As String
            Private _bk_status As String
            Private _bk_inv_no As String
            Private _bk_inv_date As Date
            Private _bk_gross_amt As Double
            Private _bk_net_amt As Double
            Private _bk_vat_amt As Double
            Private _bk_vat2_amt As Double
            Private _bk_amt_outstanding As Double
            Private _bk_paid_amt As Double
            Private _ev_name As String
            Private _bk_ev_places As Integer
            Private _loc_name As String
            Private _tr_name As String
            Private _bk_diary_count As Integer
            Private _bk_days As Integer
            Private _bk_memo As String
            Private _bk_day As String

            ' cust fields
            Private _cust_custom1 As String
            Private _cust_custom2 As String
            Private _cust_custom3 As String
            Private _cust_custom4 As String
            Private _cust_custom5 As String
            Private _cust_custom6 As String
            Private _cust_custom7 As String
            Private _cust_custom8 As String
            Private _cust_custom9 As String
            Private _pet_custom1 As String
            Private _pet_custom2 As String
            Private _pet_custom3 As String
            Private _pet_custom4 As String
            Private _pet_custom5 As String
            Private _pet_custom6 As String
            Private _pet_custom7 As String
            Private _pet_custom8 As String
            Private _pet_custom9 As String
            Private _bk_custom1 As String
            Private _bk_custom2 As String
            Private _bk_custom3 As String
            Private _bk_custom4 As String
            Private _bk_custom5 As String
            Private _bk_custom6 As String
            Private _bk_custom7 As String
            Private _bk_custom8 As String
            Private _bk_custom9 As String
            ''' <summary>
            ''' whole_row appends this date last, so the joined text always ends with a date's text,
            ''' which is the minimum Date's text when it was never set.
            ''' </summary>
            Private _bk_create_date As Date
            Private _bk_socialisation As String
            Private _bk_facebook As String
            ' customer fields
            Private _cust_no As Integer
            Private _cust_title As String
            Private _cust_surname As String
            Private _cust_forename As String
            Private _cust_telno_home As String
            Private _cust_telno_work As String
            Private _cust_telno_mobile As String
            Private _cust_telno_mobile2 As String
            Private _cust_addr As String
            Private _cust_postcode As String
            Private _cust_email As String
            Private _cust_email2 As String
            Private _cust_warning As String
            Private _cust_status As String
            Private _cust_contact_name As String
            Private _cust_contact_telno As String
            Private _cust_contact2_name As String
            Private _cust_contact2_telno As String
            ''' <summary>
            ''' The customer discount is a Double held as given. Nothing in this class applies it to
            ''' the booking amounts.
            ''' </summary>
            Private _cust_discount As Double
            Private _cust_pickup_no As Integer
            Private _cust_pickup_zone As String
            Private _cust_notes As String
            ''' <summary>
            ''' A Date, so whole_row joins the text of the minimum Date when this has not been set.
            ''' </summary>
            Private _cust_activity As Date
            Private _src_desc As String
            ' pet fields
            Private _pet_no As Integer
            Private _pet_count As Integer
            Private _pet_no_list As String
            Private _pet_name As String
            Private _spec_desc As String
            Private _breed_desc As String
            ''' <summary>
            ''' The pet's date of birth is a Date, while the pet age below is a string. The age is
            ''' therefore stored as given, not computed from this date.
            ''' </summary>
            Private _pet_dob As Date
            Private _pet_isolate As String
            Private _pet_microchip As String
            Private _pet_notes As String
            Private _pet_warning As String
            Private _pet_deceased As String
            Private _pet_inventory As String
            Private _pet_neutered As String
            Private _pet_age As String
            ' payment fields
            Private _pay_no As Integer
            Private _pay_date As Date
            Private _pay_type As String
            Private _pay_ref As String
            ''' <summary>
            ''' Amount, surcharge and total are held separately. The total is not computed from the
            ''' other two in this class.
            ''' </summary>
            Private _pay_amount As Double
            Private _pay_surcharge As Double
            Private _pay_total As Double
            ' vet fields
            Private _vet_no As Integer
            Private _vet_practice_name As String
            Private _vet_addr As String
            Private _vet_telno_1 As String
            Private _vet_telno_2 As String
            Private _vet_email As String
            Private _vet_faxno As String
            ' alt bk fields
            Private _abk_no As Integer
            Private _abk_name As String
            Private _abk_company_name As String
            Private _abk_addr As String
            Private _abk_telno_1 As String
            Private _abk_telno_mobile As String
            Private _abk_telno_2 As String
            Private _abk_email As String
            Private _abk_notes As String
            ''' <summary>
            ''' The pins values are joined after the alternate booking values and before the booking
            ''' custom slots.
            ''' </summary>
            Private _pins_no As Integer
            Private _pins_name As String
            Private _pins_addr As String
            Private _pins_telno_1 As String
            Private _pins_telno_2 As String
            Private _pins_notes As String
        End Class
    End Module
End Namespace
