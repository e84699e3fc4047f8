Namespace PA
Partial Module search

    Partial Public Class SearchRecord

        ''' <summary>
        ''' This pattern repeats for every untyped property. A value that cannot convert to the
        ''' field's type throws InvalidCastException when it is assigned. DBNull.Value read straight
        ''' from a data row is one such value, so nothing gets stored. Numbers and dates assigned to
        ''' a String field are stored as their text in the current culture.
        ''' </summary>
        Public Property bk_day
            Get
                Return _bk_day
            End Get
            Set(value)
                _bk_day = value
            End Set
        End Property

        ''' <summary>
        ''' bk_create_date has no As clause, like most properties in this class, so its type is
        ''' Object. The class therefore compiles only under Option Strict Off. Turning Option Strict
        ''' On makes every untyped property declaration here a compile error, not just a warning.
        ''' </summary>
        Public Property bk_create_date
            Get
                ' The getter returns Object. A caller that reads it into a typed variable, such as
                ' a Date, does a second late-bound conversion at the read site, separate from any
                ' conversion made when the value was stored.
                Return _bk_create_date
            End Get
            Set(value)
                ' The value parameter is Object, so a value-type argument is boxed on its way in.
                ' Assigning Now, for example, passes a boxed Date to this setter.
                _bk_create_date = value
            End Set
        End Property
        ''' <summary>
        ''' When the stored value is read in an If condition, it is converted to Boolean late-bound.
        ''' The text "True" or "1" gives True, 0 gives False, and text such as "yes" throws
        ''' InvalidCastException at the read site.
        ''' </summary>
        Public Property bk_socialisation
            Get
                Return _bk_socialisation
            End Get
            Set(value)
                ' The setter stores the value as given and raises no change notification. Anything
                ' bound to this property learns of a change only if something else signals it.
                _bk_socialisation = value
            End Set
        End Property
        ''' <summary>
        ''' Comparing this Object property with = is late-bound. If it holds the text "1", the test
        ''' rec.bk_facebook = 1 converts the text to a number and gives True, whereas comparing two
        ''' strings would not.
        ''' </summary>
        Public Property bk_facebook
            Get
                Return _bk_facebook
            End Get
            Set(value)
                _bk_facebook = value
            End Set
        End Property


        ''' <summary>
        ''' cust_no is the only property with a declared type. Its getter returns Integer and its
        ''' setter takes Integer, so conversion here is checked at compile time and elsewhere
        ''' happens late-bound. Reflection and data binding report Integer for this property and
        ''' Object for all the others.
        ''' </summary>
        Public Property cust_no As Integer
            Get
                ' The Integer return type means this getter can never hand a caller Nothing or
                ' DBNull. Whatever the field holds must come back as an Integer or the read
                ' throws.
                Return _cust_no
            End Get
            Set(value As Integer)
                ' An Object argument, such as a column value from a data row, is converted to
                ' Integer at the call site before this setter runs. For example, 7.5 arrives as 8
                ' and 6.5 as 6, and DBNull throws InvalidCastException before the setter is
                ' entered.
                _cust_no = value
            End Set
        End Property

        Public Property cust_title
            Get
                Return _cust_title
            End Get
            Set(value)
                ' The setter stores the value as given, with no trimming or case change. " Mr" and
                ' "Mr" therefore stay distinct values, and a search that compares them does not
                ' match.
                _cust_title = value
            End Set
        End Property
        Public Property cust_surname
            Get
                Return _cust_surname
            End Get
            Set(value)
                _cust_surname = value
            End Set
        End Property

        Public Property cust_forename
            Get
                Return _cust_forename
            End Get
            Set(value)
                _cust_forename = value
            End Set
        End Property

        ''' <summary>
        ''' A number passed to any telephone property has already lost its leading zeros before the
        ''' setter sees it. The literal 0123 is the Integer 123, so only text keeps the zero.
        ''' </summary>
        Public Property cust_telno_home
            Get
                Return _cust_telno_home
            End Get
            Set(value)
                _cust_telno_home = value
            End Set
        End Property

        Public Property cust_telno_work
            Get
                Return _cust_telno_work
            End Get
            Set(value)
                _cust_telno_work = value
            End Set
        End Property

        Public Property cust_telno_mobile
            Get
                Return _cust_telno_mobile
            End Get
            Set(value)
                _cust_telno_mobile = value
            End Set
        End Property

        ''' <summary>
        ''' cust_telno_mobile and cust_telno_mobile2 have separate backing fields. Setting one never
        ''' fills or clears the other.
        ''' </summary>
        Public Property cust_telno_mobile2
            Get
                Return _cust_telno_mobile2
            End Get
            Set(value)
                _cust_telno_mobile2 = value
            End Set
        End Property

        Public Property cust_addr
            Get
                Return _cust_addr
            End Get
            Set(value)
                _cust_addr = value
            End Set
        End Property

        Public Property cust_postcode
            Get
                Return _cust_postcode
            End Get
            Set(value)
                _cust_postcode = value
            End Set
        End Property

        Public Property cust_email
            Get
                Return _cust_email
            End Get
            Set(value)
                _cust_email = value
            End Set
        End Property


        ''' <summary>
        ''' cust_email2 is independent of cust_email. The class does not check that they differ, so
        ''' both may hold the same address.
        ''' </summary>
        Public Property cust_email2
            Get
                Return _cust_email2
            End Get
            Set(value)
                _cust_email2 = value
            End Set
        End Property

        Public Property cust_warning
            Get
                Return _cust_warning
            End Get
            Set(value)
                _cust_warning = value
            End Set
        End Property

        Public Property cust_status
            Get
                Return _cust_status
            End Get
            Set(value)
                _cust_status = value
            End Set
        End Property

        Public Property cust_contact_name
            Get
                Return _cust_contact_name
            End Get
            Set(value)
                _cust_contact_name = value
            End Set
        End Property

        Public Property cust_contact_telno
            Get
                Return _cust_contact_telno
            End Get
            Set(value)
                _cust_contact_telno = value
            End Set
        End Property

        Public Property cust_contact2_name
            Get
                Return _cust_contact2_name
            End Get
            Set(value)
                _cust_contact2_name = value
            End Set
        End Property

        Public Property cust_contact2_telno
            Get
                Return _cust_contact2_telno
            End Get
            Set(value)
                _cust_contact2_telno = value
            End Set
        End Property

        ''' <summary>
        ''' The setter accepts text as well as numbers. "12.5" becomes 12.5 under a culture that
        ''' uses a period as the decimal separator. Text that does not parse as a number throws
        ''' InvalidCastException.
        ''' </summary>
        Public Property cust_discount
            Get
                Return _cust_discount
            End Get
            Set(value)
                ' Assigning a number with Option Strict Off goes through the same late-bound path
                ' as text. Only a value that converts to the field's type is stored, and anything
                ' else throws before the field changes.
                _cust_discount = value
            End Set
        End Property

        ''' <summary>
        ''' A fractional number assigned here is rounded to the nearest integer, with ties going to
        ''' the even one. So 2.5 stores 2, 3.5 stores 4 and 2.6 stores 3. A value outside the
        ''' Integer range throws OverflowException, and text that is not a number throws
        ''' InvalidCastException.
        ''' </summary>
        Public Property cust_pickup_no
            Get
                Return _cust_pickup_no
            End Get
            Set(value)
                ' If the conversion throws, the field keeps its previous value. A failed
                ' assignment leaves the old pickup number in place and does not clear it.
                _cust_pickup_no = value
            End Set
        End Property

        Public Property cust_pickup_zone
            Get
                Return _cust_pickup_zone
            End Get
            Set(value)
                _cust_pickup_zone = value
            End Set
        End Property

        Public Property cust_notes
            Get
                Return _cust_notes
            End Get
            Set(value)
                _cust_notes = value
            End Set
        End Property

        Public Property cust_activity
            Get
                Return _cust_activity
            End Get
            Set(value)
                _cust_activity = value
            End Set
        End Property

        Public Property src_desc
            Get
                Return _src_desc
            End Get
            Set(value)
                _src_desc = value
            End Set
        End Property

        Public Property pet_no
            Get
                ' The getter returns Object. Code that uses pet_no as a dictionary key or in an
                ' Equals test compares the boxed value, so a key stored as Integer 5 does not
                ' match one stored as Long 5.
                Return _pet_no
            End Get
            Set(value)
                _pet_no = value
            End Set
        End Property

        ''' <summary>
        ''' The class keeps no relation between pet_count and pet_no_list, so each holds whatever
        ''' was assigned to it.
        ''' </summary>
        Public Property pet_count
            Get
                Return _pet_count
            End Get
            Set(value)
                _pet_count = value
            End Set
        End Property

        Public Property pet_no_list
            Get
                Return _pet_no_list
            End Get
            Set(value)
                ' If the assigned object is a reference type, such as an array or list, and the
                ' field keeps the same reference, later changes the caller makes to that object
                ' show through this property too.
                _pet_no_list = value
            End Set
        End Property

        Public Property pet_name
            Get
                Return _pet_name
            End Get
            Set(value)
                _pet_name = value
            End Set
        End Property

        Public Property spec_desc
            Get
                Return _spec_desc
            End Get
            Set(value)
                _spec_desc = value
            End Set
        End Property

        Public Property breed_desc
            Get
                Return _breed_desc
            End Get
            Set(value)
                _breed_desc = value
            End Set
        End Property

        ''' <summary>
        ''' Text assigned here is parsed as a date using the current culture. The same string can
        ''' therefore give different dates on differently configured machines. Text that is not a
        ''' date throws InvalidCastException.
        ''' </summary>
        Public Property pet_dob
            Get
                ' Formatting the returned value with ToString uses the current culture as well. A
                ' date stored on one machine can therefore display in a different order on
                ' another.
                Return _pet_dob
            End Get
            Set(value)
                _pet_dob = value
            End Set
        End Property

        Public Property pet_isolate
            Get
                Return _pet_isolate
            End Get
            Set(value)
                _pet_isolate = value
            End Set
        End Property

        Public Property pet_microchip
            Get
                Return _pet_microchip
            End Get
            Set(value)
                _pet_microchip = value
            End Set
        End Property

        Public Property pet_notes
            Get
                Return _pet_notes
            End Get
            Set(value)
                _pet_notes = value
            End Set
        End Property

        Public Property pet_warning
            Get
                Return _pet_warning
            End Get
            Set(value)
                _pet_warning = value
            End Set
        End Property

        ''' <summary>
        ''' The Boolean-style flags pet_isolate, pet_deceased, pet_inventory and pet_neutered
        ''' convert late-bound when tested. A stored -1 or 1 reads as True, 0 as False, and text
        ''' such as "Y" throws InvalidCastException.
        ''' </summary>
        Public Property pet_deceased
            Get
                Return _pet_deceased
            End Get
            Set(value)
                _pet_deceased = value
            End Set
        End Property

        Public Property pet_inventory
            Get
                Return _pet_inventory
            End Get
            Set(value)
                _pet_inventory = value
            End Set
        End Property

        Public Property pet_neutered
            Get
                Return _pet_neutered
            End Get
            Set(value)
                _pet_neutered = value
            End Set
        End Property

        ''' <summary>
        ''' pet_age is stored as text and is not derived from pet_dob.
        ''' </summary>
        Public Property pet_age
            Get
                Return _pet_age
            End Get
            Set(value)
                _pet_age = value
            End Set
        End Property

        Public Property pay_no
            Get
                Return _pay_no
            End Get
            Set(value)
                _pay_no = value
            End Set
        End Property

        ''' <summary>
        ''' pay_date is stored separately from bk_create_date and bk_day. The class does not check
        ''' that a payment date falls after the booking.
        ''' </summary>
        Public Property pay_date
            Get
                Return _pay_date
            End Get
            Set(value)
                _pay_date = value
            End Set
        End Property

        Public Property pay_type
            Get
                Return _pay_type
            End Get
            Set(value)
                _pay_type = value
            End Set
        End Property

        Public Property pay_ref
            Get
                Return _pay_ref
            End Get
            Set(value)
                _pay_ref = value
            End Set
        End Property

        ''' <summary>
        ''' Adding Object properties together is late-bound. If pay_amount and pay_surcharge both
        ''' hold text, "100" + "2.5" concatenates to "1002.5" rather than summing to 102.5, so
        ''' convert them to numbers first.
        ''' </summary>
        Public Property pay_amount
            Get
                Return _pay_amount
            End Get
            Set(value)
                _pay_amount = value
            End Set
        End Property

        Public Property pay_surcharge
            Get
                Return _pay_surcharge
            End Get
            Set(value)
                ' The setter does not check the sign or range of the surcharge. A negative value
                ' is stored as given and would lower any total that a caller computes.
                _pay_surcharge = value
            End Set
        End Property

        ''' <summary>
        ''' The total is stored exactly as assigned. Nothing here computes it from pay_amount and
        ''' pay_surcharge, so the three can disagree. An amount of 100 with a surcharge of 2.5 shows
        ''' a total of 102.5 only if the caller sets it that way.
        ''' </summary>
        Public Property pay_total
            Get
                Return _pay_total
            End Get
            Set(value)
                _pay_total = value
            End Set
        End Property

        ''' <summary>
        ''' Each setter for the vet properties touches only its own field. Clearing vet_no does not
        ''' clear vet_practice_name, vet_addr or the vet telephone numbers, so a record reused for a
        ''' different row keeps stale vet details unless every vet property is reassigned.
        ''' </summary>
        Public Property vet_no
            Get
                Return _vet_no
            End Get
            Set(value)
                _vet_no = value
            End Set
        End Property

        Public Property vet_practice_name
            Get
                Return _vet_practice_name
            End Get
            Set(value)
                _vet_practice_name = value
            End Set
        End Property

        Public Property vet_addr
            Get
                Return _vet_addr
            End Get
            Set(value)
                _vet_addr = value
            End Set
        End Property

        Public Property vet_telno_1
            Get
                Return _vet_telno_1
            End Get
            Set(value)
                _vet_telno_1 = value
            End Set
        End Property

        Public Property vet_telno_2
            Get
                Return _vet_telno_2
            End Get
            Set(value)
                _vet_telno_2 = value
            End Set
        End Property


        ''' <summary>
        ''' vet_faxno, like each contact field, accepts any Object. A numeric fax number passed in
        ''' loses leading zeros before it gets here, in the same way as the customer telephone
        ''' numbers.
        ''' </summary>
        Public Property vet_faxno
            Get
                Return _vet_faxno
            End Get
            Set(value)
                _vet_faxno = value
            End Set
        End Property

        Public Property vet_email
            Get
                Return _vet_email
            End Get
            Set(value)
                _vet_email = value
            End Set
        End Property


        ''' <summary>
        ''' abk_no has no link to vet_no or pins_no. The three contact groups are filled and cleared
        ''' independently, and nothing keeps them consistent with one another.
        ''' </summary>
        Public Property abk_no
            Get
                Return _abk_no
            End Get
            Set(value)
                _abk_no = value
            End Set
        End Property

        Public Property abk_name
            Get
                Return _abk_name
            End Get
            Set(value)
                _abk_name = value
            End Set
        End Property

        ''' <summary>
        ''' abk_name and abk_company_name are separate fields. Setting one never derives or
        ''' overwrites the other.
        ''' </summary>
        Public Property abk_company_name
            Get
                Return _abk_company_name
            End Get
            Set(value)
                _abk_company_name = value
            End Set
        End Property

        Public Property abk_addr
            Get
                Return _abk_addr
            End Get
            Set(value)
                _abk_addr = value
            End Set
        End Property

        Public Property abk_telno_1
            Get
                Return _abk_telno_1
            End Get
            Set(value)
                _abk_telno_1 = value
            End Set
        End Property

        ''' <summary>
        ''' abk_telno_mobile sits between abk_telno_1 and abk_telno_2 in this file, but each setter
        ''' writes only its own field, so the order of assignment does not matter.
        ''' </summary>
        Public Property abk_telno_mobile
            Get
                Return _abk_telno_mobile
            End Get
            Set(value)
                _abk_telno_mobile = value
            End Set
        End Property


        Public Property abk_telno_2
            Get
                Return _abk_telno_2
            End Get
            Set(value)
                _abk_telno_2 = value
            End Set
        End Property

        Public Property abk_email
            Get
                Return _abk_email
            End Get
            Set(value)
                _abk_email = value
            End Set
        End Property

        Public Property abk_notes
            Get
                Return _abk_notes
            End Get
            Set(value)
                _abk_notes = value
            End Set
        End Property

        ''' <summary>
        ''' pins_no is an untyped Object like the other contact ids. Unlike cust_no, a value
        ''' assigned here is not converted at the call site, so any conversion happens only when the
        ''' field is assigned.
        ''' </summary>
        Public Property pins_no
            Get
                Return _pins_no
            End Get
            Set(value)
                _pins_no = value
            End Set
        End Property

        Public Property pins_name
            Get
                Return _pins_name
            End Get
            Set(value)
                _pins_name = value
            End Set
        End Property

        Public Property pins_addr
            Get
                Return _pins_addr
            End Get
            Set(value)
                _pins_addr = value
            End Set
        End Property

        Public Property pins_telno_1
            Get
                Return _pins_telno_1
            End Get
            Set(value)
                _pins_telno_1 = value
            End Set
        End Property

        Public Property pins_telno_2
            Get
                Return _pins_telno_2
            End Get
            Set(value)
                _pins_telno_2 = value
            End Set
        End Property


        ''' <summary>
        ''' The class has no method that resets every field at once. Clearing a SearchRecord means
        ''' assigning each property in turn, down to this last one, pins_notes.
        ''' </summary>
        Public Property pins_notes
            Get
                Return _pins_notes
            End Get
            Set(value)
                ' Assigning replaces the whole notes value. To add to existing notes, a caller
                ' must read the value, join the new text to it and assign the result back.
                _pins_notes = value
            End Set
        End Property

    End Class

End Module
End Namespace
