' Filters a list of SearchRecord objects against a search text on one chosen column and writes the
' result into a list supplied by the caller. pr_search_cols picks one property per record from the
' column key, lowercases it along with the search text, and passes each pair with its record to
' pr_check, which decides whether the record joins the result. The search mode reaches the
' checking code through sSearchOption, a variable held outside this Sub that is set before any
' loop runs. An empty search text or an unlisted column key skips checking and copies every record
' across in source order.
Namespace PA
Partial Module search


    ''' <summary>
    ''' arData is the source list and arResult receives the output. sColCaption is only checked for
    ''' "Out Day", sColField is the key that picks the property, s is the search text and sOption is
    ''' the search mode. For example, with sColField = "cust_surname" and s = "SMI", every record's
    ''' surname is lowercased, so "Smith" becomes "smith", and is handed to pr_check with "smi".
    ''' </summary>
    Sub pr_search_cols(ByVal arData As ArrayList, ByVal arResult As ArrayList, ByVal sColCaption As String, ByVal sColField As String, ByVal s As String, ByVal sOption As String)

        ' Clearing first means the result reflects only this call, so a caller can reuse one list
        ' across searches without stale records building up. With an empty arData the list stays
        ' empty, because no loop body runs.
        arResult.Clear()

        ' The caption check runs before the empty-text check, so an empty search still wins: "Out
        ' Day" with s = "" is rerouted to the copy-all branch at the next step. Any other caption
        ' leaves sColField as it was passed.
        If sColCaption = "Out Day" Then sColField = "bi_checkout_date_day"

        ' An empty search text is steered to Case Else by giving sColField a value that no Case
        ' lists. Every record is then copied instead of being run through pr_check with an empty
        ' pattern. No Case added below may use this same string, or empty searches would start
        ' filtering.
        If s = "" Then
            sColField = "do the else case"
        End If

        ' Both sides of every comparison are lowercased: the search text here and each field value
        ' in the loops. A pattern typed as "SMI" and a field holding "Smith" therefore reach
        ' pr_check as "smi" and "smith", so letter case plays no part.
        s = LCase(s)


        ' The combined "All" column forces a contains-style mode whatever sOption says, while
        ' every named column uses the caller's option. This test runs after the empty-text
        ' reroute, so when s is empty sSearchOption takes sOption even if "All" was requested.
        If sColField = "All" Then
            ' sSearchOption is neither declared in this Sub nor passed to pr_check, so it is
            ' shared state. It is assigned here, before any loop starts, so anything that reads it
            ' during the pr_check calls sees this search's mode.
            sSearchOption = "Search contains"
        Else
            ' For named columns sOption passes through unchanged; its accepted values are whatever
            ' the code that reads sSearchOption recognises.
            sSearchOption = sOption
        End If

        ' c holds the current record. Each arData(i) is an Object taken from the ArrayList, and
        ' assigning it to a SearchRecord variable needs an implicit conversion, so an element of
        ' another type throws InvalidCastException at that assignment.
        Dim c As SearchRecord
        Dim i As Integer
        ' Every Case below has the same shape: walk arData from index 0 to Count - 1, read one
        ' property, lowercase it and pass it to pr_check with the record and s. Records therefore
        ' reach pr_check, and any result, in source order. The keys are property names rather than
        ' captions, apart from "All" and the remapped "Out Day".
        Select Case sColField
            Case "All"
                ' When arData is empty, Count - 1 is -1, so the For body never runs and arResult
                ' stays cleared.
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    ' This is the only branch whose calls run under the contains mode forced
                    ' above. c.all is lowercased here like every other field before the call.
                    pr_check(arResult, c, LCase(c.all), s)
                Next


            ' Each Case string must equal the sColField value exactly as the caller supplies it. A
            ' key that no Case lists, such as a misspelt name, falls to Case Else and returns
            ' every record rather than none.
            Case "run_code"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.run_code), s)
                Next

            Case "inoculation"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.inoculation), s)
                Next

            Case "bi_est_checkin_time"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bi_est_checkin_time), s)
                Next

            Case "bi_est_checkout_time"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bi_est_checkout_time), s)
                Next

            Case "bi_checkin_time"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bi_checkin_time), s)
                Next

            Case "bi_checkout_time"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bi_checkout_time), s)
                Next

            Case "bi_checkin_date"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bi_checkin_date), s)
                Next

            ' Here the date is lowercased in its own text form, so a pattern must match that text,
            ' not a day name. Day-of-week searches go through the bi_checkout_date_day branch
            ' below.
            Case "bi_checkout_date"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bi_checkout_date), s)
                Next

            ' This branch is reached through the "Out Day" caption remap above, or when a caller
            ' passes this key directly.
            Case "bi_checkout_date_day"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    ' Format with the "ddd" pattern turns a date into its abbreviated day name for
                    ' the current culture before lowercasing. For example, a checkout date falling
                    ' on a Monday gives "Mon" and then "mon", so a search for "mon" can select
                    ' Monday checkouts whatever the day of the month.
                    pr_check(arResult, c, LCase(Format(c.bi_checkout_date, "ddd")), s)
                Next

            Case "pickup"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pickup), s)
                Next

            Case "dropoff"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.dropoff), s)
                Next

            Case "bi_medication"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bi_medication), s)
                Next
 
            Case "pet_medic_notes"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pet_medic_notes), s)
                Next

            Case "bk_new"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_new), s)
                Next

            Case "bk_memo_flag_in"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_memo_flag_in), s)
                Next

            Case "bk_memo_flag_out"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_memo_flag_out), s)
                Next

            ' If bi_days or the other count and amount fields hold numbers, LCase receives them
            ' through VB's implicit conversion to String. The pattern is then compared with that
            ' text form; for example, 7 becomes "7".
            Case "bi_days"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bi_days), s)
                Next
            Case "balance"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.balance), s)
                Next

            ' Identifier keys such as bk_no are compared as text, not by numeric equality. So
            ' whether a pattern like "12" selects a record holding 112 depends on pr_check's text
            ' comparison under the chosen mode.
            Case "bk_no"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_no), s)
                Next
            Case "bk_start_date"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_start_date), s)
                Next
            Case "bk_end_date"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_end_date), s)
                Next
            Case "bk_start_time"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_start_time), s)
                Next
            Case "bk_end_time"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_end_time), s)
                Next
            Case "bk_status"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_status), s)
                Next
            Case "bk_inv_no"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_inv_no), s)
                Next
            Case "bk_inv_date"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_inv_date), s)
                Next
            ' Amounts go through the same conversion, so for a non-string value a pattern must be
            ' written the way the number prints. For example, use "12.5" rather than "12.50" if
            ' the value converts to "12.5".
            Case "bk_gross_amt"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_gross_amt), s)
                Next
            Case "bk_net_amt"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_net_amt), s)
                Next
            Case "bk_vat_amt"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_vat_amt), s)
                Next
            Case "bk_vat2_amt"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_vat2_amt), s)
                Next
            Case "bk_amt_outstanding"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_amt_outstanding), s)
                Next
            Case "bk_paid_amt"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_paid_amt), s)
                Next

            Case "ev_name"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.ev_name), s)
                Next
            Case "bk_ev_places"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_ev_places), s)
                Next
            Case "loc_name"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.loc_name), s)
                Next
            Case "tr_name"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.tr_name), s)
                Next
            Case "bk_diary_count"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_diary_count), s)
                Next
            Case "bk_days"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_days), s)
                Next
            Case "bk_memo"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_memo), s)
                Next
            ' bk_create_date is compared as plain date text like the other dates; only the
            ' checkout date has a day-name branch.
            Case "bk_create_date"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_create_date), s)
                Next

                'customer custom fields 
            Case "cust_custom1"
                ' Each of the nine numbered customer custom fields has its own Case with an
                ' identical loop. A tenth field would need a Case of its own here; otherwise its
                ' key falls to Case Else and returns every record.
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.cust_custom1), s)
                Next

            Case "cust_custom2"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.cust_custom2), s)
                Next

            Case "cust_custom3"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.cust_custom3), s)
                Next
            Case "cust_custom4"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.cust_custom4), s)
                Next
            Case "cust_custom5"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.cust_custom5), s)
                Next
            Case "cust_custom6"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.cust_custom6), s)
                Next
            Case "cust_custom7"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.cust_custom7), s)
                Next
            Case "cust_custom8"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.cust_custom8), s)
                Next
            Case "cust_custom9"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.cust_custom9), s)
                Next

                'pet custom fields 
            Case "pet_custom1"
                ' The pet custom fields follow the same one-Case-per-property pattern, numbered 1
                ' to 9 like the customer ones.
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pet_custom1), s)
                Next

            Case "pet_custom2"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pet_custom2), s)
                Next

            Case "pet_custom3"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pet_custom3), s)
                Next

            Case "pet_custom4"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pet_custom4), s)
                Next

            Case "pet_custom5"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pet_custom5), s)
                Next
            Case "pet_custom6"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pet_custom6), s)
                Next
            Case "pet_custom7"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pet_custom7), s)
                Next
            Case "pet_custom8"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pet_custom8), s)
                Next
            Case "pet_custom9"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pet_custom9), s)
                Next

                'booking custom fields 
            Case "bk_custom1"
                ' The booking custom fields 1 to 9 repeat the pattern. Here, as in every Case, the
                ' key string and the property read are written separately, so renaming one does
                ' not rename the other.
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_custom1), s)
                Next
            Case "bk_custom2"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_custom2), s)
                Next
            Case "bk_custom3"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_custom3), s)
                Next
            Case "bk_custom4"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_custom4), s)
                Next
            Case "bk_custom5"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_custom5), s)
                Next
            Case "bk_custom6"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_custom6), s)
                Next
            Case "bk_custom7"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_custom7), s)
                Next
            Case "bk_custom8"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_custom8), s)
                Next
            Case "bk_custom9"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.bk_custom9), s)
                Next

                'customer details
            Case "cust_no"
                ' The remaining keys cover customer, pet, payment and further contact details.
                ' They are matched the same way, one property per key, with no key reading more
                ' than one property.
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.cust_no), s)
                Next
            Case "cust_title"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.cust_title), s)
                Next
            Case "cust_surname"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.cust_surname), s)
                Next
            Case "cust_forename"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.cust_forename), s)
                Next
            Case "cust_telno_home"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.cust_telno_home), s)
                Next
            Case "cust_telno_work"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.cust_telno_work), s)
                Next
            Case "cust_telno_mobile"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.cust_telno_mobile), s)
                Next
            Case "cust_telno_mobile2"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.cust_telno_mobile2), s)
                Next
            Case "cust_addr"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.cust_addr), s)
                Next
            Case "cust_postcode"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.cust_postcode), s)
                Next
            Case "cust_email"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.cust_email), s)
                Next
            Case "cust_email2"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.cust_email2), s)
                Next
            Case "cust_warning"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.cust_warning), s)
                Next
            Case "cust_status"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.cust_status), s)
                Next
            Case "cust_contact_name"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.cust_contact_name), s)
                Next
            Case "cust_contact_telno"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.cust_contact_telno), s)
                Next
            Case "cust_contact2_name"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.cust_contact2_name), s)
                Next
            Case "cust_contact2_telno"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.cust_contact2_telno), s)
                Next
            Case "cust_activity"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.cust_activity), s)
                Next
            Case "src_desc"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.src_desc), s)
                Next
            Case "pet_no"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pet_no), s)
                Next
            Case "pet_count"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pet_count), s)
                Next
            Case "pet_no_list"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pet_no_list), s)
                Next
            Case "pet_name"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pet_name), s)
                Next
            Case "spec_desc"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.spec_desc), s)
                Next
            Case "breed_desc"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.breed_desc), s)
                Next
            ' pet_dob and pet_age are separate keys, so a search by age has to use pet_age; the
            ' date of birth is compared only as date text.
            Case "pet_dob"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pet_dob), s)
                Next
            Case "pet_isolate"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pet_isolate), s)
                Next
            Case "pet_microchip"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pet_microchip), s)
                Next
            Case "pet_notes"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pet_notes), s)
                Next
            Case "pet_warning"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pet_warning), s)
                Next
            Case "pet_deceased"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pet_deceased), s)
                Next
            Case "pet_neutered"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pet_neutered), s)
                Next
            Case "pet_age"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pet_age), s)
                Next
            Case "pay_no"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pay_no), s)
                Next
            Case "pay_date"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pay_date), s)
                Next
            Case "pay_type"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pay_type), s)
                Next
            Case "pay_ref"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pay_ref), s)
                Next
            ' pay_amount, pay_surcharge and pay_total are separate keys, so a search on one of
            ' them never reads the other two.
            Case "pay_amount"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pay_amount), s)
                Next
            Case "pay_surcharge"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pay_surcharge), s)
                Next
            Case "pay_total"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pay_total), s)
                Next
            Case "vet_no"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.vet_no), s)
                Next
            Case "vet_practice_name"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.vet_practice_name), s)
                Next
            Case "vet_addr"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.vet_addr), s)
                Next
            Case "vet_telno_1"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.vet_telno_1), s)
                Next
            Case "vet_telno_2"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.vet_telno_2), s)
                Next
            Case "vet_email"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.vet_email), s)
                Next
            Case "vet_faxno"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.vet_faxno), s)
                Next
            Case "abk_no"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.abk_no), s)
                Next
            Case "abk_name"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.abk_name), s)
                Next
            Case "abk_company_name"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.abk_company_name), s)
                Next
            Case "abk_addr"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.abk_addr), s)
                Next
            Case "abk_telno_1"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.abk_telno_1), s)
                Next
            Case "abk_telno_mobile"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.abk_telno_mobile), s)
                Next
            Case "abk_telno_2"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.abk_telno_2), s)
                Next
            Case "abk_email"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.abk_email), s)
                Next
            Case "abk_notes"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.abk_notes), s)
                Next

            Case "pins_no"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pins_no), s)
                Next
            Case "pins_name"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pins_name), s)
                Next
            Case "pins_addr"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pins_addr), s)
                Next
            Case "pins_telno_1"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pins_telno_1), s)
                Next
            Case "pins_telno_2"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pins_telno_2), s)
                Next
            Case "pins_notes"
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    pr_check(arResult, c, LCase(c.pins_notes), s)
                Next

            ' This branch is reached for an empty search text, through the placeholder set at the
            ' start, and for any key no Case above lists. Both cases copy every record, so an
            ' unknown column never filters and never raises an error.
            Case Else
                ' pr_check is not called on this path, so neither s nor sSearchOption has any
                ' effect here.
                For i = 0 To arData.Count - 1
                    c = arData(i)
                    ' Records are appended in arData order, so with no filter the result matches
                    ' the source list position for position.
                    arResult.Add(c)
                Next

        End Select

    End Sub


End Module
End Namespace
