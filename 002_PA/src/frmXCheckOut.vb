' Shows the check-out screen for one pet on one booking and writes the result back to the
' database. On load it fills in the customer's contacts and balance, the pet's booking-item times,
' the invoice fields and the flagged notes. On confirmation it saves the check-out time,
' recomputes the booking's end date and end time, stores the invoice number and date, and may
' write an audit record. ShowDialog must receive the booking, customer and pet numbers before Load
' runs, because every query filters on them. The check-in and estimated check-out values captured
' on the first details load are the baseline that the check-out validation and day adjustment
' compare against.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports System.ComponentModel

Namespace PA
Public Class frmXCheckOut

    ''' <summary>
    ''' Keys set by ShowDialog before the form loads; every select and update in the form is
    ''' restricted by them.
    ''' </summary>
    Dim iBkNo As Integer
    Dim iCustNo As Integer
    Dim iPetno As Integer
    Dim bChanged As Boolean
    ''' <summary>
    ''' Baseline read once by pr_load_details(True); btnCheckOut_Click validates against the
    ''' check-in values and measures the day shift from sCheckOutDate and sEstCheckOutTime.
    ''' </summary>
    Dim sCheckInDate As Date
    Dim sCheckOutDate As Date
    Dim sEstCheckOutTime As String
    Dim sCheckInTime As String
    Dim iDTPKeyCode As Integer
    Dim sDTPDate As Date
    Dim vReturn As Object
    Dim vlblNotesColour As Object

    ''' <summary>
    ''' Stores the keys before calling the base ShowDialog, so they are already set when the Load
    ''' handler runs its queries.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal pBkNo As Integer, ByVal pCustNo As Integer, ByVal pPetNo As Integer) As System.Windows.Forms.DialogResult

        Me.iBkNo = pBkNo
        Me.iCustNo = pCustNo
        Me.iPetno = pPetNo
        Return MyBase.ShowDialog()
    End Function

    ''' <summary>
    ''' Saves the form's layout through inifile before Dispose releases the form, pairing with
    ''' pr_load_form in Load.
    ''' </summary>
    Private Sub frmXCheckOut_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        inifile.pr_save_form(Me)
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Restores the layout, hides the balance button unless preference 179 is "Y", and loads
    ''' customer, details (first time) and notes. It then decides whether the invoice number can be
    ''' edited.
    ''' </summary>
    Private Sub frmXCheckOut_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        inifile.pr_load_form(Me)

        'delay the exit from time edit box until 
        'the user has had time to correct incorrect input
        Me.dteCheckOut.Properties.EditValueChangedDelay = 2000

        ' The button is only hidden; pr_load_customer still computes its caption and colours.
        If gPrefs(179) <> "Y" Then
            Me.btnBalance.Visibility = BarItemVisibility.Never
        End If

        Call pr_load_customer()
        Call pr_load_details(True)
        Call pr_load_notes()

        ' With preference 109 set to "A", the invoice number can be neither typed nor generated
        ' here; any other value allows both.
        If gPrefs(109) = "A" Then
            Me.btnNextInvNo.Enabled = False
            Me.txtInvNo.Properties.ReadOnly = True
        Else
            Me.btnNextInvNo.Enabled = True
            Me.txtInvNo.Properties.ReadOnly = False
        End If

    End Sub

    ''' <summary>
    ''' With bFirstTime True it also loads the title, inventory, check-out date/time, baseline
    ''' fields and pet warning. With False (after the invoice dialog) it refreshes only the invoice
    ''' and amount fields, so check-out values the user has already edited are kept.
    ''' </summary>
    Private Sub pr_load_details(ByVal bFirstTime As Boolean)
        '-------------------------------------
        'load existing field from the database
        '-------------------------------------
        Dim drPetRow As OleDb.OleDbDataReader

        ' Joins pet, booking and booking item, filtering each table by the form's keys so that a
        ' single row matches.
        drPetRow = fn_select("select pet_name, pet_inventory, pet_warning, bi_checkin_time, bi_checkin_date, bi_checkout_time, bi_checkout_date, bi_est_checkout_time, bk_inv_date, bk_inv_no, bk_gross_amt, bk_paid_amt, bk_amt_outstanding from tblpet, tblbooking, tblbookingitem where bi_bk_no=" & Me.iBkNo & " and bk_no=" & Me.iBkNo & " and bi_pet_no=" & Me.iPetno & " and pet_no=" & Me.iPetno)
        drPetRow.Read()

        If bFirstTime Then
            '------------------------
            'get the rest of details
            '------------------------
            Me.sfCheckIn.Text = "Check Out for " & drPetRow("pet_name")
            Me.memoInventory.Text = drPetRow("pet_inventory")
            ' An empty stored check-out time means the pet is not yet out, so the pickers default
            ' to today and the current time; otherwise the stored date and time are shown.
            If drPetRow("bi_checkout_time") = "" Then
                dtpCheckOut.DateTime = Today
                dteCheckOut.EditValue = Now
            Else
                dtpCheckOut.DateTime = drPetRow("bi_checkout_date")
                dteCheckOut.EditValue = CDate(drPetRow("bi_checkout_time"))
            End If
            sCheckInDate = CDate(drPetRow("bi_checkin_date"))
            sCheckInTime = drPetRow("bi_checkin_time")
            sCheckOutDate = CDate(drPetRow("bi_checkout_date"))
            sEstCheckOutTime = drPetRow("bi_est_checkout_time")
            ' ToString turns a DBNull warning into an empty string, so both null and blank hide
            ' the warning item.
            If drPetRow("pet_warning").ToString() = "" Then
                Me.ssPetWarning.Visibility = BarItemVisibility.Never
            Else
                Me.ssPetWarning.Visibility = BarItemVisibility.Always
                Me.ssPetWarning.Caption = "Pet warning: " & drPetRow("pet_warning")
            End If


        End If

        'insert the dates into the field
        Me.dtpInvDate.DateTime = CDate(drPetRow("bk_inv_date"))
        Me.txtInvNo.Text = drPetRow("bk_inv_no")
        ' A stored invoice number of 0 means none is assigned and is shown blank;
        ' btnCheckOut_Click writes 0 back when the box is not numeric.
        If Me.txtInvNo.Text = "0" Then Me.txtInvNo.Text = ""

        Me.txtTotal.Text = drPetRow("bk_gross_amt")
        Me.txtPaid.Text = drPetRow("bk_paid_amt")
        Me.txtTotalDue.Text = drPetRow("bk_amt_outstanding")

        '---------------
        'Close recordset
        '---------------
        drPetRow.Close()

    End Sub

    ''' <summary>
    ''' Builds the full name and a multi-line phone/contact list, then shows the balance from
    ''' fn_get_custbal for this customer and booking.
    ''' </summary>
    Private Sub pr_load_customer()
        '-------------------------------------
        'load the customer's details
        '-------------------------------------
        Dim drCustomer As OleDb.OleDbDataReader

        drCustomer = fn_select("select cust_title, cust_forename, cust_surname, cust_telno_home, cust_telno_work, cust_telno_mobile, cust_telno_mobile2, cust_contact_name, cust_contact_telno, cust_contact2_name, cust_contact2_telno from tblcustomer where cust_no=" & Me.iCustNo)
        drCustomer.Read()

        Me.txtCustName.Text = drCustomer("cust_title") & " " & drCustomer("cust_forename") & " " & drCustomer("cust_surname")

        '--------------------
        'load phone numbers
        '--------------------
        Me.txtPhones.Text = "Home: " & drCustomer("cust_telno_home") & vbCrLf
        Me.txtPhones.Text = Me.txtPhones.Text & "Work: " & drCustomer("cust_telno_work") & vbCrLf
        Me.txtPhones.Text = Me.txtPhones.Text & "Mobile 1: " & vbTab & drCustomer("cust_telno_mobile") & vbCrLf
        Me.txtPhones.Text = Me.txtPhones.Text & "Mobile 2: " & vbTab & drCustomer("cust_telno_mobile2") & vbCrLf
        Me.txtPhones.Text = Me.txtPhones.Text & "Contact 1: " & drCustomer("cust_contact_name") & vbCrLf
        Me.txtPhones.Text = Me.txtPhones.Text & "" & drCustomer("cust_contact_telno") & vbCrLf
        Me.txtPhones.Text = Me.txtPhones.Text & "Contact 2: " & drCustomer("cust_contact2_name") & vbCrLf
        Me.txtPhones.Text = Me.txtPhones.Text & "" & drCustomer("cust_contact2_telno") & vbCrLf

        '-----------
        'close recordset
        '----------
        drCustomer.Close()

        Dim dCustBal As Double = fn_get_custbal(Me.iCustNo, Me.iBkNo)
        ' Formatted with the current culture's currency format, e.g. 25.5 becomes "Customer
        ' Balance: " followed by 25.50 in that currency.
        Me.btnBalance.Caption = "Customer Balance: " & String.Format("{0:c}", dCustBal)
        ' A positive balance is shown bold red and a negative one bold green; a zero balance keeps
        ' whatever appearance the button already has.
        If dCustBal > 0 Then
            Me.btnBalance.Appearance.Font = New System.Drawing.Font(Me.btnBalance.Appearance.Font, FontStyle.Bold)
            Me.btnBalance.Appearance.ForeColor = System.Drawing.Color.Red

        ElseIf dCustBal < 0 Then
            Me.btnBalance.Appearance.Font = New System.Drawing.Font(Me.btnBalance.Appearance.Font, FontStyle.Bold)
            Me.btnBalance.Appearance.ForeColor = System.Drawing.Color.Green
        End If
    End Sub

    ''' <summary>
    ''' Setting DialogResult closes the modal form, and ShowDialog returns Cancel to the caller.
    ''' </summary>
    Private Sub btnCancel_Click() Handles btnCancel.Click

        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel

    End Sub

    ''' <summary>
    ''' Proposes the highest invoice number on any other booking plus one, e.g. a max of 1041 gives
    ''' 1042. This booking is excluded so its own number never raises the result.
    ''' </summary>
    Private Sub btnNextInvNo_Click() Handles btnNextInvNo.Click

        '------------------------------------------
        'Get the next sequential invoice that's not yet assigned
        '------------------------------------------
        Dim NextNo As Integer
        Dim drMaxNo As OleDb.OleDbDataReader
        drMaxNo = fn_select("select max(bk_inv_no) as maxno from tblbooking where bk_no<>" & Me.iBkNo)
        ' No row or a null max (no other bookings have numbers) both start numbering at 1.
        If drMaxNo.Read() = False Then
            NextNo = 1
        Else
            If IsDBNull(drMaxNo("maxno")) Then
                NextNo = 1
            Else
                NextNo = drMaxNo("maxno") + 1
            End If
        End If
        drMaxNo.Close()

        ' A blank or "0" box is filled directly; an existing different number is replaced only if
        ' the user answers Yes, and the default button is No.
        If Me.txtInvNo.Text = "" Or Me.txtInvNo.Text = "0" Then
            Me.txtInvNo.Text = NextNo
        Else
            If CStr(NextNo) <> Me.txtInvNo.Text Then
                If MsgBox("Do you want to overwrite this invoice number with " & NextNo & "?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
                    Me.txtInvNo.Text = NextNo
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' A non-numeric entry is silently cleared and focus may leave. A numeric one is checked for
    ''' use on other bookings, and answering No sets e.Cancel so focus stays in the box.
    ''' </summary>
    Private Sub txtInvNo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtInvNo.Validating

        '---------------------------------
        'Make sure number is really a number
        '---------------------------------
        If IsNumeric(Me.txtInvNo.Text) = False Then
            Me.txtInvNo.Text = ""
        Else

            '-----------------------
            'Check there is no existing invoice
            '-----------------------
            Dim drCount As OleDb.OleDbDataReader
            drCount = fn_select("select count(bk_no) as countno from tblbooking where bk_no<>" & Me.iBkNo & " and bk_inv_no=" & Me.txtInvNo.Text)
            If drCount.Read() = True Then
                If drCount("countno") > 0 Then
                    If MsgBox("WARNING: there is another invoice with this invoice number." & vbCrLf & vbCrLf & "Do you still want to use it?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = MsgBoxResult.No Then
                        e.Cancel = True
                    End If
                End If
            End If
            drCount.Close()

        End If

    End Sub

    ''' <summary>
    ''' Validates the date and time, works out any day shift, lets frmXAdjust rebuild days or offers
    ''' to check out sibling pets, then writes the items and booking. After the commit it may audit
    ''' changes to amount or dates.
    ''' </summary>
    Private Sub btnCheckOut_Click() Handles btnCheckOut.Click

        '-------------------------------------------------
        'DATA integrity checks
        '-------------------------------------------------
        If Me.dteCheckOut.Text = "" Then
            If MsgBox("The check-out time is not set (i.e. not checked out yet)" & vbCrLf & "Are you sure you want to continue?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Exit Sub
            End If
        Else
            If Me.dtpCheckOut.DateTime < Me.sCheckInDate Then
                MsgBox("The check-out date is before the check-in date.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            If Me.sCheckInTime = "" Then
                MsgBox("The pet has not been checked in.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If


            ' Same-day check compares times in seconds, e.g. check-in 14:00 and check-out 09:30
            ' give a negative difference and are rejected.
            If Me.dtpCheckOut.DateTime = Me.sCheckInDate And DateDiff(DateInterval.Second, CDate(Me.sCheckInTime), CDate(Me.dteCheckOut.Text)) < 0 Then
                MsgBox("The check-out time is earlier than the check-in time on the same day.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

        End If

        '--------------------------------------
        'Adjustment if out time beyond end time
        '-------------------------------------
        gAuditWritten = False

        Dim drCommand As OleDb.OleDbDataReader
        Dim iDayAdj As Integer
        Dim iTimeCompAdj As Integer
        Dim iTimeCheckOutAdj As Integer
        Dim dNewCheckOutDate As Date
        Dim sNewCheckOutTime As String
        Dim sCheckOutTime As String
        Dim iBkNoCount As Integer
        Dim dblGrossAmt As Double
        Dim dtStartDate As Date
        Dim dtEndDate As Date

        Dim dblNewGrossAmt As Double
        Dim dtNewStartDate As Date
        Dim dtNewEndDate As Date

        '-------------------------------
        'get the pet's begin and end dates
        '-------------------------------
        drCommand = fn_select("select bk_start_date, bk_end_date, bk_gross_amt from tblbooking where bk_no=" & Me.iBkNo)
        drCommand.Read()
        dblGrossAmt = CDbl(drCommand("bk_gross_amt"))
        dtStartDate = CDate(drCommand("bk_start_date"))
        dtEndDate = CDate(drCommand("bk_end_date"))
        drCommand.Close()

        iDayAdj = 0
        iBkNoCount = 1
        sCheckOutTime = ""

        '--------------------------------------
        'is out time set?
        '--------------------------------------
        If DatePart(DateInterval.Hour, dteCheckOut.EditValue) <> 0 Or DatePart(DateInterval.Minute, dteCheckOut.EditValue) <> 0 Then
            sCheckOutTime = fn_timeS(dteCheckOut.EditValue)
        End If

        If sCheckOutTime <> "" Then
            ' Whole days between the stored and the chosen check-out date, e.g. stored 10th and
            ' chosen 12th give 2.
            iDayAdj = DateDiff(DateInterval.Day, sCheckOutDate, Me.dtpCheckOut.DateTime)

            '------------------------------------------
            'Check time adjustment is enabled
            '------------------------------------------
            If gPrefs(137) = "Y" Or gPrefs(138) = "Y" Then

                '----------------------------------
                'compare old and new schedule to look for out time threshold
                '-----------------------------------
                iTimeCompAdj = DateDiff(DateInterval.Second, CDate(sEstCheckOutTime), CDate(gTimeThreshold))
                iTimeCheckOutAdj = DateDiff(DateInterval.Second, CDate(dteCheckOut.Text), CDate(gTimeThreshold))

                If iTimeCompAdj < 0 And iTimeCheckOutAdj > 0 Then '<-- Don't repeat adjustment
                    iDayAdj = iDayAdj - 1
                End If
                If iTimeCompAdj > 0 And iTimeCheckOutAdj < 0 Then '<-- Repeat adjustment
                    iDayAdj = iDayAdj + 1
                End If
            End If

            ' A non-zero shift opens a transaction and hands the day rebuild to frmXAdjust. On
            ' Cancel, the transaction is rolled back if still open; otherwise the details are
            ' reloaded before exiting.
            If iDayAdj <> 0 Then
                '----------------------
                'rebuild day
                '----------------------
                Call pr_begin_transaction()

                If frmXAdjust.ShowDialog(Me.iBkNo, Me.iCustNo, Me.iPetno, Me.sCheckOutDate, Me.dtpCheckOut.DateTime, Me.sEstCheckOutTime, Me.dteCheckOut.Text, iDayAdj, "OUT") = Windows.Forms.DialogResult.Cancel Then

                    '----------------
                    'invalid choice
                    '----------------
                    If gInsideTrans = True Then
                        Call pr_rollback_transaction()
                    Else
                        MsgBox("Reloading screen ...", MsgBoxStyle.Information)
                        Call pr_load_details(True)
                    End If

                    Exit Sub

                End If
            Else
                '---------------------------
                'no adjustments needed.  Check to see if we need to check out for other pets
                '---------------------------
                drCommand = fn_select("select count(bi_bk_no) as bkno_count from tblbookingitem where bi_checkout_date= " & fn_SQLdate(Me.dtpCheckOut.DateTime) & " " & " and bi_checkin_time<>'' and bi_checkout_time='' and bi_pet_no<>" & Me.iPetno & " and bi_bk_no=" & Me.iBkNo)
                drCommand.Read()
                iBkNoCount = drCommand("bkno_count") + 1
                drCommand.Close()

                ' Yes keeps the count so all matching pets are updated together, No drops back to
                ' this pet only, and Cancel exits before anything is written.
                If iBkNoCount > 1 Then
                    '----------------------------
                    'there are other pets to check out
                    '----------------------------
                    Dim vAnswer As DialogResult = MsgBox("There is an additional " & iBkNoCount - 1 & " pet(s) due to check out as part of this booking." & vbCrLf & vbCrLf & "Do you want to check them all out now?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Question)
                    If vAnswer = Windows.Forms.DialogResult.No Then
                        iBkNoCount = 1
                    ElseIf vAnswer = Windows.Forms.DialogResult.Cancel Then
                        '----------------
                        'abort this venture
                        '----------------
                        Exit Sub
                    End If
                End If
            End If
        End If

        ' Opens a transaction unless the frmXAdjust path already has one open.
        If gInsideTrans = False Then
            Call pr_begin_transaction()
        End If

        '--------------------------------------
        'Commit the check out time
        '---------------------------------------
        If sCheckOutTime = "" Then
            fn_sql_write("update tblbookingitem set bi_checkout_time='" & sCheckOutTime & "' , bi_init_out = '" & fn_Quotes(gUser) & "' where bi_bk_no=" & Me.iBkNo & " and bi_pet_no=" & Me.iPetno)
        ElseIf iBkNoCount = 1 Then

            '--------------------------------------------------- 
            'update the check out, estimated out and date
            '---------------------------------------------------
            fn_sql_write("update tblbookingitem set bi_checkout_time='" & sCheckOutTime & "', bi_est_checkout_time='" & sCheckOutTime & "', bi_checkout_date= " & fn_SQLdate(Me.dtpCheckOut.DateTime) & " " & " , bi_init_out = '" & fn_Quotes(gUser) & "' where bi_bk_no=" & Me.iBkNo & " and bi_pet_no=" & Me.iPetno)
        Else
            '------------------------
            'update check-out time
            '------------------------
            fn_sql_write("update tblbookingitem set bi_checkout_time='" & sCheckOutTime & "', bi_est_checkout_time='" & sCheckOutTime & "', bi_init_out = '" & fn_Quotes(gUser) & "' where bi_bk_no=" & Me.iBkNo & " and bi_checkout_date= " & fn_SQLdate(Me.dtpCheckOut.DateTime) & " " & " and bi_checkin_time<>'' and bi_checkout_time=''")


        End If

        '------------------------------
        'Set the end date of the booking
        '-----------------------------
        drCommand = fn_select("select MAX(bi_checkout_date) as max_date from tblbookingitem where bi_bk_no=" & Me.iBkNo)
        drCommand.Read()
        dNewCheckOutDate = drCommand("max_date")
        drCommand.Close()
        fn_sql_write("update tblbooking set bk_end_date= " & fn_SQLdate(dNewCheckOutDate) & " " & " where bk_no=" & Me.iBkNo & " and bk_end_date <>  " & fn_SQLdate(dNewCheckOutDate) & "  ")

        '------------------------------
        'Set the end time of the booking
        '-----------------------------
        drCommand = fn_select("select MAX(bi_est_checkout_time) as max_time from tblbookingitem where bi_bk_no=" & Me.iBkNo & " and bi_checkout_date= " & fn_SQLdate(dNewCheckOutDate) & " ")
        drCommand.Read()

        sNewCheckOutTime = drCommand("max_time")
        drCommand.Close()

        '--------------------------------------
        'Commit the invoice number and date
        '---------------------------------------
        Dim sInvNo As String = Me.txtInvNo.Text
        If IsNumeric(sInvNo) = False Then
            sInvNo = "0"
        End If
        fn_sql_write("update tblbooking set bk_inv_date= " & fn_SQLdate(Me.dtpInvDate.DateTime) & " " & " , bk_inv_no=" & sInvNo & " where bk_no=" & Me.iBkNo & " ")

        ' Written only when different; then the transaction is committed and this customer is
        ' recorded as the last one used.
        fn_sql_write("update tblbooking set bk_end_time='" & sNewCheckOutTime & "' where bk_no=" & Me.iBkNo & " and bk_end_time<>'" & sNewCheckOutTime & "'")
        pr_commit_transaction()
        pr_set_last_customer(Me.iCustNo)

        '-------------------------------
        'Check if the adjustments were shorter i.e.
        'if we made them enough to get back within the
        'original begin and end dates.  If they are,
        'write an audit correction record and delete the
        'delay record
        '---------------------------------
        If gAuditWritten = False Then
            drCommand = fn_select("select bk_start_date, bk_end_date, bk_gross_amt from tblbooking where bk_no=" & Me.iBkNo)
            drCommand.Read()
            If drCommand("bk_gross_amt") <> dblGrossAmt Then
                dblNewGrossAmt = drCommand("bk_gross_amt")
            Else
                dblNewGrossAmt = 0
            End If
            If dtStartDate = CDate(drCommand("bk_start_date")) Then
                dtNewStartDate = CDate("1970-01-01")
            Else
                dtNewStartDate = CDate(drCommand("bk_start_date"))
            End If
            If dtEndDate = CDate(drCommand("bk_end_date")) Then
                dtNewEndDate = CDate("1970-01-01")
            Else
                dtNewEndDate = CDate(drCommand("bk_end_date"))
            End If
            drCommand.Close()

            If dblNewGrossAmt <> 0 Or dtNewStartDate <> CDate("1970-01-01") Or dtNewEndDate <> CDate("1970-01-01") Then
                pr_audit(Me.iBkNo, "B", "M", dblNewGrossAmt, dtNewStartDate, dtNewEndDate)
            End If
        End If

        ' OK closes the form and tells the caller the check-out was saved.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

    End Sub

    Private Sub pr_set_warning()

    End Sub

    ''' <summary>
    ''' Combines the booking memo with this pet's comments flagged for check-out, each added on a
    ''' new line as "date - text".
    ''' </summary>
    Private Sub pr_load_notes()
        '-------------------------------------
        'load the notes
        '-------------------------------------
        Dim sAllNotes As String
        Dim drBooking As OleDb.OleDbDataReader
        Dim drNotes As OleDb.OleDbDataReader

        Dim bHasFlag As String

        drBooking = fn_select("select bk_memo, bk_memo_flag_out from tblbooking where bk_no=" & Me.iBkNo)
        drBooking.Read()
        If IsDBNull(drBooking("bk_memo")) Then
            sAllNotes = ""
        Else
            sAllNotes = drBooking("bk_memo")
        End If
        If IsDBNull(drBooking("bk_memo_flag_out")) Then
            bHasFlag = ""
        Else
            bHasFlag = drBooking("bk_memo_flag_out")
        End If

        drBooking.Close()

        drNotes = fn_select("select bkcomm_date, bkcomm_text, bkcomm_flagout from tblbookingcomments where bkcomm_bk_no=" & Me.iBkNo & " and bkcomm_pet_no=" & Me.iPetno)

        ' Any flagged comment forces red text, as does a booking memo check-out flag of "Y".
        While drNotes.Read

            If drNotes("bkcomm_flagout") = "Y" Then
                If sAllNotes <> "" Then
                    sAllNotes = sAllNotes & vbCrLf
                End If
                sAllNotes = sAllNotes & drNotes("bkcomm_date") & " - " & drNotes("bkcomm_text")
                bHasFlag = "Y"
            End If
        End While
        drNotes.Close()


        ' With no notes the box is emptied and its colour left unchanged; otherwise unflagged
        ' notes take the customer name box's colour.
        If sAllNotes = "" Then
            Me.txtNotes.Text = ""
        Else
            Me.txtNotes.Text = sAllNotes
            If bHasFlag = "Y" Then
                Me.txtNotes.ForeColor = System.Drawing.Color.Red
            Else
                Me.txtNotes.ForeColor = Me.txtCustName.ForeColor
            End If
        End If

    End Sub

    ''' <summary>
    ''' Requires customer-edit access, and only reloads the customer section when the edit dialog
    ''' returns OK.
    ''' </summary>
    Private Sub btnCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCustomer.Click

        If fn_access_allowed(access_index.C_ACCESS_CUSTOMERS_EDIT, True) = False Then
            Exit Sub
        End If

        If frmXCustomer.ShowDialog("Modify", Me.iCustNo) = System.Windows.Forms.DialogResult.OK Then
            Call pr_load_customer()
        End If

    End Sub

    ''' <summary>
    ''' Opens the booking's invoice and refreshes the customer section, and so the balance, when it
    ''' returns OK.
    ''' </summary>
    Private Sub btnBalance_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBalance.ItemClick

        If frmXInvoice.ShowDialog("Invoice", Me.iBkNo, 0) = System.Windows.Forms.DialogResult.OK Then
            Call pr_load_customer()
        End If

    End Sub
    ''' <summary>
    ''' Notes are reloaded whatever the dialog returns, since edits there change the memo and
    ''' comments shown here.
    ''' </summary>
    Private Sub btnNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNotes.Click

        frmXBkProp.ShowDialog("Notes", Me.iBkNo)
        Call pr_load_notes()


    End Sub


    ''' <summary>
    ''' After an OK invoice dialog, reloads the customer and calls pr_load_details(False) so amounts
    ''' and invoice fields refresh without resetting the check-out date and time.
    ''' </summary>
    Private Sub btnInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInvoice.Click

        If frmXInvoice.ShowDialog("Invoice", Me.iBkNo, 0) = System.Windows.Forms.DialogResult.OK Then
            Call pr_load_customer()
            Call pr_load_details(False)
        End If

    End Sub
End Class
End Namespace
