' Turns single-letter booking-type codes into display names and back, and checks whether the
' current user is denied an option. It fills booking-type pickers from yes/no flags in gPrefs, and
' tallies recent no-shows into global counters. Each screen reads its own block of preference
' indices. The booking screen uses 800–807, availability 808–815, check-in 816–823 and check-out
' 824–831, with Day Camp and Walking at 832–839. The combo fillers share gBkType: when it is set
' they preselect that type, otherwise the first item. Database readers come from fn_select or
' fn_select_param and are closed after each read.
Imports DevExpress.XtraEditors
Imports System.Data.OleDb

Namespace PA
Partial Public Module common


    ''' <summary>
    ''' Each If is tested on its own, so any unknown code returns "". sStatus is only read when the
    ''' code is empty, e.g. ("", "A") gives "Adhoc" and ("", "") gives "".
    ''' </summary>
    Public Function fn_bktype(ByVal s As String, Optional ByVal sStatus As String = "") As String

        fn_bktype = ""
        If s = "B" Then fn_bktype = "Boarding"
        If s = "G" Then fn_bktype = "Grooming"
        If s = "T" Then fn_bktype = "Training"
        If s = "C" Then fn_bktype = "Clubs"
        If s = "H" Then fn_bktype = "Hydrotherapy"
        If s = "Q" Then fn_bktype = "Quarantine"
        If s = "E" Then fn_bktype = "Events"
        If s = "P" Then fn_bktype = "Day Camp"
        If s = "W" Then fn_bktype = "Walking"
        If s = "" And sStatus = "A" Then fn_bktype = "Adhoc"

    End Function
    ''' <summary>
    ''' Reverses fn_bktype by taking the first letter, e.g. "Grooming" gives "G". "Day Camp" is the
    ''' exception and gives "P", because its first letter would be "D". An empty string gives "".
    ''' </summary>
    Public Function fn_dbbktype(s As String) As String

        If Left(s, 8) = "Day Camp" Then
            Return "P"
        Else
            Return Microsoft.VisualBasic.Left(s, 1)
        End If

    End Function

    ''' <summary>
    ''' Formats to exactly two decimals inside single quotes, e.g. 3.456 becomes '3.46'.
    ''' </summary>
    Public Function fn_SQLNum(ByVal ipNumber As Double) As String
        'return sql number format
        Return "'" & String.Format("{0:f2}", ipNumber) & "'"
    End Function
    ''' <summary>
    ''' Returns the text unchanged, with no quoting or conversion.
    ''' </summary>
    Public Function fn_SQLInt(ipNumber As String) As String

        Return ipNumber

    End Function
    ''' <summary>
    ''' Allows by default, so a user is denied only when a security row exists for this code. An
    ''' empty user or "SYS" skips the query and is always allowed. Any exception returns False and
    ''' shows an error message.
    ''' </summary>
    Public Function fn_access_allowed(ByVal lCode As access_index, Optional ByVal bMsg As Boolean = False) As Boolean

        Try
            fn_access_allowed = True
            If gUser = "" Or gUser = "SYS" Then Exit Function

            ' Counts the security entries joined to this user for the given code; a count above
            ' zero means the option is blocked.
            Dim r As OleDbDataReader = fn_select("select count(*) as icount from tbluser, tblsecurity where u_no=sec_u_no and u_init='" & fn_Quotes(gUser) & "' and sec_code=" & lCode)
            If r.Read Then
                If CInt(r("iCount")) > 0 Then
                    fn_access_allowed = False
                End If
            End If
            r.Close()
            ' The denial message appears only when the caller asks for it, so silent checks can be
            ' used to hide or disable controls.
            If bMsg And Not fn_access_allowed Then
                MsgBox("Access denied - this option is disabled for '" & gUser & "'.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            fn_access_allowed = False
            MsgBox("An error occurred checking security access", MsgBoxStyle.Critical)
        End Try

    End Function
    ''' <summary>
    ''' DevExpress version of the booking-type picker. It is driven by flags 800–807 plus 832 (Day
    ''' Camp) and 836 (Walking). Index 804 is not read.
    ''' </summary>
    Public Sub pr_Xcombo_bk_type(ByVal cmbType As ComboBoxEdit)

        cmbType.Properties.Items.Clear()

        If gPrefs(800) = "Y" Then cmbType.Properties.Items.Add("Boarding")
        If gPrefs(801) = "Y" Then cmbType.Properties.Items.Add("Grooming")
        If gPrefs(802) = "Y" Then cmbType.Properties.Items.Add("Hydrotherapy")
        If gPrefs(803) = "Y" Then cmbType.Properties.Items.Add("Training")
        If gPrefs(832) = "Y" Then cmbType.Properties.Items.Add("Day Camp")
        If gPrefs(805) = "Y" Then cmbType.Properties.Items.Add("Clubs")
        If gPrefs(806) = "Y" Then cmbType.Properties.Items.Add("Events")
        If gPrefs(807) = "Y" Then cmbType.Properties.Items.Add("Quarantine")
        If gPrefs(836) = "Y" Then cmbType.Properties.Items.Add("Walking")

        'if global type has been assigned - then bypass screen to proceed to that type
        If gBkType <> "" Then
            ' Preselection matches on display text, so gBkType must hold a name such as
            ' "Boarding", not a code letter.
            Call pr_Xcurrent_bktype(cmbType)
        End If

        ' Falls back to the first item when gBkType is empty or matched nothing; an empty list is
        ' left with no selection.
        If cmbType.Properties.Items.Count > 0 And cmbType.SelectedIndex < 0 Then
            cmbType.SelectedIndex = 0
        End If

    End Sub
    ''' <summary>
    ''' Availability picker, driven by flags 808–815 (812 is not read) plus 833 and 837. Its order
    ''' and fallback match the booking picker.
    ''' </summary>
    Public Sub pr_combo_avail(ByVal cmbType As ComboBox)

        cmbType.Items.Clear()

        If gPrefs(808) = "Y" Then cmbType.Items.Add("Boarding")
        If gPrefs(809) = "Y" Then cmbType.Items.Add("Grooming")
        If gPrefs(810) = "Y" Then cmbType.Items.Add("Hydrotherapy")
        If gPrefs(811) = "Y" Then cmbType.Items.Add("Training")
        If gPrefs(833) = "Y" Then cmbType.Items.Add("Day Camp")
        If gPrefs(813) = "Y" Then cmbType.Items.Add("Clubs")
        If gPrefs(814) = "Y" Then cmbType.Items.Add("Events")
        If gPrefs(815) = "Y" Then cmbType.Items.Add("Quarantine")
        If gPrefs(837) = "Y" Then cmbType.Items.Add("Walking")

        'if global type has been assigned - then bypass screen to proceed to that type
        If gBkType <> "" Then
            Call pr_current_bktype(cmbType)
        End If

        If cmbType.Items.Count > 0 And cmbType.SelectedIndex < 0 Then
            cmbType.SelectedIndex = 0
        End If

    End Sub
    ''' <summary>
    ''' Check-in picker, driven by flags 816–823 (820 is not read) plus 834 and 838.
    ''' </summary>
    Public Sub pr_combo_checkin(ByVal cmbType As ComboBox)

        cmbType.Items.Clear()

        If gPrefs(816) = "Y" Then cmbType.Items.Add("Boarding")
        If gPrefs(817) = "Y" Then cmbType.Items.Add("Grooming")
        If gPrefs(818) = "Y" Then cmbType.Items.Add("Hydrotherapy")
        If gPrefs(819) = "Y" Then cmbType.Items.Add("Training")
        If gPrefs(834) = "Y" Then cmbType.Items.Add("Day Camp")
        If gPrefs(821) = "Y" Then cmbType.Items.Add("Clubs")
        If gPrefs(822) = "Y" Then cmbType.Items.Add("Events")
        If gPrefs(823) = "Y" Then cmbType.Items.Add("Quarantine")
        If gPrefs(838) = "Y" Then cmbType.Items.Add("Walking")

        'if global type has been assigned - then bypass screen to proceed to that type
        If gBkType <> "" Then
            Call pr_current_bktype(cmbType)
        End If

        If cmbType.Items.Count > 0 And cmbType.SelectedIndex < 0 Then
            cmbType.SelectedIndex = 0
        End If

    End Sub
    ''' <summary>
    ''' Check-out picker, driven by flags 824–831 (828 is not read) plus 835 and 839.
    ''' </summary>
    Public Sub pr_combo_checkout(ByVal cmbType As ComboBox)

        cmbType.Items.Clear()

        If gPrefs(824) = "Y" Then cmbType.Items.Add("Boarding")
        If gPrefs(825) = "Y" Then cmbType.Items.Add("Grooming")
        If gPrefs(826) = "Y" Then cmbType.Items.Add("Hydrotherapy")
        If gPrefs(827) = "Y" Then cmbType.Items.Add("Training")
        If gPrefs(835) = "Y" Then cmbType.Items.Add("Day Camp")
        If gPrefs(829) = "Y" Then cmbType.Items.Add("Clubs")
        If gPrefs(830) = "Y" Then cmbType.Items.Add("Events")
        If gPrefs(831) = "Y" Then cmbType.Items.Add("Quarantine")
        If gPrefs(839) = "Y" Then cmbType.Items.Add("Walking")

        'if global type has been assigned - then bypass screen to proceed to that type
        If gBkType <> "" Then
            Call pr_current_bktype(cmbType)
        End If

        If cmbType.Items.Count > 0 And cmbType.SelectedIndex < 0 Then
            cmbType.SelectedIndex = 0
        End If

    End Sub

    ''' <summary>
    ''' Uses the same check-out flags as pr_combo_checkout, but offers a multi-select list instead
    ''' of a single choice.
    ''' </summary>
    Public Sub pr_checkedlist_bk_type(ByVal chkList As DevExpress.XtraEditors.CheckedListBoxControl)

        chkList.Items.Clear()

        If gPrefs(824) = "Y" Then chkList.Items.Add("Boarding")
        If gPrefs(825) = "Y" Then chkList.Items.Add("Grooming")
        If gPrefs(826) = "Y" Then chkList.Items.Add("Hydrotherapy")
        If gPrefs(827) = "Y" Then chkList.Items.Add("Training")
        If gPrefs(835) = "Y" Then chkList.Items.Add("Day Camp")
        If gPrefs(829) = "Y" Then chkList.Items.Add("Clubs")
        If gPrefs(830) = "Y" Then chkList.Items.Add("Events")
        If gPrefs(831) = "Y" Then chkList.Items.Add("Quarantine")
        If gPrefs(839) = "Y" Then chkList.Items.Add("Walking")

        ' Only a single enabled type is pre-checked; with two or more, all start unchecked.
        If chkList.Items.Count = 1 Then chkList.Items(0).CheckState = CheckState.Checked  ' If 1 only - check it

    End Sub

    ''' <summary>
    ''' Selects by text equality with gBkType.
    ''' </summary>
    Public Sub pr_current_bktype(ByVal cmb As ComboBox)

        cmb.SelectedItem = gBkType

    End Sub
    Public Sub pr_Xcurrent_bktype(ByVal cmb As ComboBoxEdit)

        cmb.SelectedItem = gBkType

    End Sub

    ''' <summary>
    ''' Every item must be a comboPair, or DirectCast throws. The match ignores case, and the first
    ''' match wins. When nothing matches, iDefault applies only if it is 0 or more and within range.
    ''' With 3 items, iDefault 2 selects index 2, while 5 or the default -9 leaves the current
    ''' selection unchanged.
    ''' </summary>
    Public Sub pr_set_combo_description(ByVal cmb As ComboBoxEdit, ByVal s As String, Optional iDefault As Integer = -9)
        Dim i As Integer
        Dim bFound As Boolean = False
        s = LCase(s)

        For i = 0 To cmb.Properties.Items.Count - 1
            If s = LCase(DirectCast(cmb.Properties.Items(i), comboPair).Description) Then
                cmb.SelectedIndex = i
                bFound = True
                Exit For
            End If
        Next i
        'set to default if not found (unless marker sent, ie >=0 )
        If Not bFound And iDefault >= 0 Then
            If iDefault <= cmb.Properties.Items.Count - 1 Then
                cmb.SelectedIndex = iDefault
            End If
        End If

    End Sub
    ''' <summary>
    ''' Same search as pr_set_combo_description, but compares comboPair.Value exactly as an integer.
    ''' </summary>
    Public Sub pr_set_combo_value(ByVal cmb As ComboBoxEdit, ByVal v As Integer, Optional iDefault As Integer = -9)
        Dim i As Integer
        Dim bFound As Boolean = False

        For i = 0 To cmb.Properties.Items.Count - 1
            If v = DirectCast(cmb.Properties.Items(i), comboPair).Value Then
                cmb.SelectedIndex = i
                bFound = True
                Exit For
            End If
        Next i
        'set to default if not found (unless marker sent, ie >=0 )
        If Not bFound And iDefault >= 0 Then
            If iDefault <= cmb.Properties.Items.Count - 1 Then
                cmb.SelectedIndex = iDefault
            End If
        End If

    End Sub

    ''' <summary>
    ''' Resets all nine counters, then counts no-shows in a window from two days before today up to
    ''' but not including today. If today is the 10th, the window covers the 8th and 9th. Each type
    ''' is counted only when both its booking flag and its check-in flag are "Y". Only pets not
    ''' marked deceased and bookings with status '', 'V' or 'O' are counted.
    ''' </summary>
    Public Sub pr_checkin_noshows()

        gInNoShowsB = 0
        gInNoShowsG = 0
        gInNoShowsH = 0
        gInNoShowsT = 0
        gInNoShowsP = 0
        gInNoShowsC = 0
        gInNoShowsE = 0
        gInNoShowsQ = 0
        gInNoShowsW = 0

        Dim d As OleDbDataReader

        ' count no shows
        If gPrefs(800) = "Y" And gPrefs(816) = "Y" Then
            ' Boarding bookings that are not day bookings count booking items whose check-in time
            ' is still blank.
            d = fn_select("select count(bi_checkin_time) as noshows from tblbookingitem, tblbooking, tblpet where bi_checkin_time='' and bk_status in ('','V','O') and bi_bk_no=bk_no and pet_no=bi_pet_no and pet_deceased<>'Y' and bi_checkin_date <  " & fn_SQLdate(Date.Today) & "  and bi_checkin_date >=  " & fn_SQLdate(DateAdd(Microsoft.VisualBasic.DateInterval.Day, -2, Date.Today)) & "  and bk_type='B' and bk_day='' ")
            If d.Read Then
                gInNoShowsB = d("noshows")
            End If
            d.Close()
            ' Day boarding counts run-occupancy rows, excluding gap rows, for pets with no
            ' check-in in the window. The result is added to the first count, not assigned.
            d = fn_select("select count(ro_pet_no) as noshows from tblrunoccupancy, tblbooking, tblpet where bk_status in ('','V','O') and ro_bk_no=bk_no and pet_no=ro_pet_no and pet_deceased<>'Y' and ro_date <  " & fn_SQLdate(Date.Today) & "  and ro_date >=  " & fn_SQLdate(DateAdd(Microsoft.VisualBasic.DateInterval.Day, -2, Date.Today)) & "  and ro_pet_no not in (select ci_pet_no from tblcheckin where      ci_date <  " & fn_SQLdate(Date.Today) & "  and ci_date >= " & fn_SQLdate(DateAdd(Microsoft.VisualBasic.DateInterval.Day, -2, Date.Today)) & " ) and bk_type='B' and bk_day='Y' and ro_gap <> 'Y' ")
            If d.Read Then
                gInNoShowsB += d("noshows")
            End If
            d.Close()
        End If
        ' And binds tighter than Or, so the grouped query runs if any one of the Grooming,
        ' Hydrotherapy, Walking or Day Camp flag pairs is enabled.
        If gPrefs(801) = "Y" And gPrefs(817) = "Y" Or gPrefs(802) = "Y" And gPrefs(818) = "Y" Or gPrefs(836) = "Y" And gPrefs(838) = "Y" Or gPrefs(832) = "Y" And gPrefs(834) = "Y" Then
            ' The check-in exclusion looks only at the pet number, so a check-in for any booking
            ' in the window removes that pet. One row comes back per bk_type.
            d = fn_select("select count(d_pet_no) as noshows, bk_type from tbldiary, tblbooking, tblpet where bk_status in ('','V','O') and d_bk_no=bk_no and pet_no=d_pet_no and pet_deceased<>'Y' and d_date <  " & fn_SQLdate(Date.Today) & "  and d_date >=  " & fn_SQLdate(DateAdd(Microsoft.VisualBasic.DateInterval.Day, -2, Date.Today)) & "  and d_pet_no not in (select ci_pet_no from tblcheckin where      ci_date <  " & fn_SQLdate(Date.Today) & "  and ci_date >= " & fn_SQLdate(DateAdd(Microsoft.VisualBasic.DateInterval.Day, -2, Date.Today)) & " ) and bk_type in ('G','H','D','P','W') group by bk_type")
            While d.Read
                If d("bk_type") = "G" Then gInNoShowsG = d("noshows")
                If d("bk_type") = "H" Then gInNoShowsH = d("noshows")
                If d("bk_type") = "P" Then gInNoShowsP = d("noshows")
                ' Rows with type "D" set gInNoShowsE. The events block below replaces that value
                ' whenever the events flags are on.
                If d("bk_type") = "D" Then gInNoShowsE = d("noshows")
                If d("bk_type") = "W" Then gInNoShowsW = d("noshows")
            End While
            d.Close()
        End If
        If gPrefs(806) = "Y" And gPrefs(822) = "Y" Then
            ' The four parameters bind in order: today, today minus 2, today, today minus 2.
            ' Events are counted per booking, and check-ins recorded with pet number -99 are
            ' treated as booking-level check-ins.
            d = fn_select_param("select count(bk_no) as noshows from tblbooking, tblevent where bk_status in ('','V','O') and bk_ev_no=ev_no and ev_date < ? and ev_date >= ? and bk_no not in (select ci_bk_no from tblcheckin where ci_pet_no=-99 and ci_date < ? and ci_date >= ?) and bk_type ='E' ", Date.Today, Date.Today.AddDays(-2), Date.Today, Date.Today.AddDays(-2))
            If d.Read Then
                gInNoShowsE = d("noshows")
            End If
            d.Close()
        End If
        If gPrefs(803) = "Y" And gPrefs(819) = "Y" Then
            ' Training bookings reach their session dates through tbltrainday, matching both the
            ' course number and the instance number.
            d = fn_select("select count(bi_checkin_time) as noshows from tblbookingitem, tbltrainday, tblbooking, tblpet where bk_status in ('','V','O') and bk_tr_no=td_tr_no and bk_ti_no=td_ti_no and pet_deceased<>'Y' and bk_no=bi_bk_no and bi_pet_no=pet_no and td_date <  " & fn_SQLdate(Date.Today) & "  and td_date >=  " & fn_SQLdate(DateAdd(Microsoft.VisualBasic.DateInterval.Day, -2, Date.Today)) & "  and bi_pet_no not in (select ci_pet_no from tblcheckin where      ci_date <  " & fn_SQLdate(Date.Today) & "  and ci_date >= " & fn_SQLdate(DateAdd(Microsoft.VisualBasic.DateInterval.Day, -2, Date.Today)) & " ) and bk_type ='T' ")
            If d.Read Then
                gInNoShowsT = d("noshows")
            End If
            d.Close()
        End If
        If gPrefs(805) = "Y" And gPrefs(821) = "Y" Then
            ' Club bookings take their dates from tblclubday linked by booking number, and are
            ' excluded by the pet's check-in, as in the other queries.
            d = fn_select("select count(bi_checkin_time) as noshows from tblbookingitem, tblclubday, tblbooking, tblpet where bk_status in ('','V','O') and cd_bk_no=bk_no and pet_deceased<>'Y' and bk_no=bi_bk_no and bi_pet_no=pet_no and cd_date <  " & fn_SQLdate(Date.Today) & "  and cd_date >=  " & fn_SQLdate(DateAdd(Microsoft.VisualBasic.DateInterval.Day, -2, Date.Today)) & "  and bi_pet_no not in (select ci_pet_no from tblcheckin where      ci_date <  " & fn_SQLdate(Date.Today) & "  and ci_date >= " & fn_SQLdate(DateAdd(Microsoft.VisualBasic.DateInterval.Day, -2, Date.Today)) & " ) and bk_type ='C' ")
            If d.Read Then
                gInNoShowsC = d("noshows")
            End If
            d.Close()
        End If

    End Sub
End Module
End Namespace
