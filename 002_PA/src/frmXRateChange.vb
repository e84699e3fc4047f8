' Rebuilds the invoice items and booking totals for every booking with a check-out or check-in
' date after today, depending on the radio group choice. On load the form restores its layout and
' labels. Apply asks for confirmation, disables the form and runs pr_update_rates, while Timer1
' copies iProgBar into the progress bar. The update is one database transaction, rolled back on
' any exception, and a duplicate-row check runs after the commit.
Namespace PA
Public Class frmXRateChange
    Dim sAction As String
    ''' <summary>
    ''' Progress percentage from 0 to 100, set by pr_update_rates at each phase; Timer1_Tick is the
    ''' only code that copies it to progbar.
    ''' </summary>
    Dim iProgBar As Integer

    Private Sub frmXRateChange_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The layout is saved before Dispose, while the controls still exist.
        Call inifile.pr_save_form(Me)
        Me.Dispose()
    End Sub

    Private Sub frmXRateChange_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call inifile.pr_load_form(Me)

        lblDates.Text = gRate1 & "/" & gRate2 & " Dates"
        lblUpdating.Text = ""

        ' The default choice of 2 makes Apply close the form without updating anything.
        rg.EditValue = 2
    End Sub
    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        ' Values 0 and 1 pick the date column in pr_update_rates; any other value skips straight
        ' to Close.
        If rg.EditValue <> 2 Then
            If MsgBox("This may take a few minutes - are you sure you want to update now?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.No Then Exit Sub
            ' Assigning Nothing gives Color.Empty, which clears any custom label colour.
            lblBreeds.ForeColor = Nothing
            lblDates.ForeColor = Nothing
            lblRates.ForeColor = Nothing
            lblRuns.ForeColor = Nothing
            lblTax.ForeColor = Nothing
            lblWeights.ForeColor = Nothing
            progbar.EditValue = 0
            progbar.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Timer1.Enabled = True
            iProgBar = 10
            ' Disabling the form stops Apply being clicked again while the DoEvents calls in
            ' pr_update_rates pump messages.
            MyBase.Enabled = False
            Cursor = Cursors.WaitCursor
            Try
                Call pr_update_rates()
            Catch ex As Exception
                ' A failed write or rebuild undoes the whole update, and the form is enabled again
                ' below.
                If gInsideTrans Then Call pr_rollback_transaction()
                MsgBox("An error occurred updating the bookings: " & vbCrLf & ex.Message)
            End Try
            Cursor = Cursors.Default
            MyBase.Enabled = True
            Timer1.Enabled = False
        End If
        ' This is reached after a finished or failed update and when choice 2 is selected, but not
        ' when the user answers No.
        Me.Close()
    End Sub
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        progbar.EditValue = iProgBar
    End Sub

    Private Sub pr_update_rates()
        Dim rsBook As OleDb.OleDbDataReader
        Dim i As Integer
        Dim iSrvNo As Integer
        Dim iBK_NO As Integer
        Dim lBoo As New ArrayList
        Dim lPet As New ArrayList
        Dim lBkNo As New ArrayList
        Dim sMsg As String
        Dim iPU As Integer
        Dim iDO As Integer
        Dim iCount As Integer
        Dim sCol As String

        ' The pickup and dropoff service numbers are looked up first so that their invoice items
        ' are kept by the clear-down delete.
        rsBook = fn_select("select srv_no from tblservice where srv_code='PICKUP'")
        rsBook.Read()
        iPU = rsBook("srv_no")
        rsBook.Close()

        rsBook = fn_select("select srv_no from tblservice where srv_code='DROPOFF'")
        rsBook.Read()
        iDO = rsBook("srv_no")
        rsBook.Close()

        ' Choice 0 filters on the check-out date; choice 1, the only other value that reaches
        ' here, filters on the check-in date.
        If rg.EditValue = 0 Then
            sCol = "bi_checkout_date"
        Else
            sCol = "bi_checkin_date"
        End If
        ' This selects bookings with a date strictly after today; today's own bookings are left
        ' alone.
        rsBook = fn_select("select distinct bi_bk_no from tblbookingitem where " & sCol & " >  " & fn_SQLdate(Today) & " ")

        While rsBook.Read
            lBoo.Add(rsBook("bi_bk_no"))
        End While

        rsBook.Close()
        ' With no bookings, the method returns before the transaction starts, so no integrity
        ' check is run.
        If lBoo.Count = 0 Then
            Exit Sub
        End If

        ' Everything up to the commit is one transaction; btnApply_Click rolls it back if
        ' gInsideTrans is set.
        Call pr_begin_transaction()
        For iCount = 0 To lBoo.Count - 1
            ' The label is redrawn every 10 bookings, not every one.
            If (iCount Mod 10) = 0 Then
                lblUpdating.Text = gRate1 & "/" & gRate2 & " processing: " & CStr(iCount) & " of " & lBoo.Count
                lblUpdating.Refresh()
            End If
            ' The peak flag is cleared, then set to the holiday state P or L on matching dates. An
            ' empty gSQLServer selects the UPDATE ... INNER JOIN form; otherwise the UPDATE ...
            ' FROM form is used.
            Call fn_sql_write("update tblserviceitem set si_peak='' where si_bk_no=" & lBoo(iCount))
            If gSQLServer = "" Then
                Call fn_sql_write("update tblserviceitem inner join tblholiday on tblserviceitem.si_date = tblholiday.h_date set si_peak=h_state where h_state in ('P','L') and si_bk_no=" & lBoo(iCount))
            Else
                Call fn_sql_write("update tblserviceitem set si_peak=h_state from tblserviceitem inner join tblholiday on tblserviceitem.si_date = tblholiday.h_date where h_state in ('P','L') and si_bk_no=" & lBoo(iCount))
            End If
        Next
        iProgBar = 20
        Application.DoEvents()
        lblUpdating.Text = "Initial phase: Clearing down invoice items"
        lblUpdating.Refresh()
        ' The subquery repeats the same date filter, so only the bookings collected above lose
        ' their items.
        Call fn_sql_write("delete from tblinvitem where ii_bk_no in (select distinct bi_bk_no from tblbookingitem where " & sCol & " >  " & fn_SQLdate(Today) & " ) and ii_srv_no<>" & iPU & " and ii_srv_no<>" & iDO)

        ' lPet and lBkNo are parallel lists with one entry per booking/pet pair, matched by index.
        rsBook = fn_select("select distinct bi_bk_no, bi_pet_no from tblbookingitem where " & sCol & " >  " & fn_SQLdate(Today) & " ")
        While rsBook.Read
            lPet.Add(rsBook("bi_pet_no"))
            lBkNo.Add(rsBook("bi_bk_no"))
        End While
        rsBook.Close()

        iProgBar = 30
        Application.DoEvents()
        For iCount = 0 To lPet.Count - 1
            lblUpdating.Text = "Second phase: " & CStr(iCount) & " of " & lPet.Count
            lblUpdating.Refresh()
            ' This moves the bar from 30 to 70. For example, with 200 pets and iCount 50: 30 +
            ' 50*40/200 = 40. The Double result is rounded into the Integer.
            iProgBar = 30 + (iCount * 40) / lPet.Count
            Application.DoEvents()
            Call pr_insert_invitems(lBkNo(iCount), lPet(iCount), Nothing, Nothing, Nothing, Nothing)
        Next
        iProgBar = 70
        Application.DoEvents()

        For iCount = 0 To lBoo.Count - 1
            If (iCount Mod 10) = 0 Then
                lblUpdating.Text = "Final phase: " & CStr(iCount) & " of " & lBoo.Count
                lblUpdating.Refresh()
                ' This covers 70 to 100 in the same way, for example 70 + 100*30/200 = 85.
                iProgBar = 70 + (iCount * 30) / lBoo.Count
                Application.DoEvents()
            End If
            Call pr_update_booking_totals(lBoo(iCount), Nothing, Nothing, Nothing, Nothing)
        Next
        lblUpdating.Text = "Finished"
        iProgBar = 100
        Application.DoEvents()
        Call pr_commit_transaction()

        ' The check runs after the commit, so it reads the saved rows.
        Call pr_integrity_check(sCol)

    End Sub
    Private Sub pr_integrity_check(ByVal sCol As String)
        Dim rs As OleDb.OleDbDataReader
        Dim count As Int32

        ' Invoice items of the affected bookings are grouped on all value columns. Each group with
        ' more than one row is counted once, so count is the number of duplicate groups, not the
        ' number of surplus rows.
        rs = fn_select("select count(ii_bk_no), ii_bk_no, ii_pet_no, ii_srv_no, ii_quantity, ii_rate, ii_net_amt, ii_vat_percentage, ii_vat2_percentage, ii_peak from tblinvitem, tblbookingitem where ii_bk_no = bi_bk_no and ii_pet_no = bi_pet_no and " & sCol & " >  " & fn_SQLdate(Today) & " group by ii_bk_no, ii_pet_no, ii_srv_no, ii_quantity, ii_rate, ii_net_amt, ii_vat_percentage, ii_vat2_percentage, ii_peak having count(ii_bk_no) > 1")

        count = 0
        While rs.Read
            count = count + 1
        End While
        rs.Close()
        If count = 0 Then
            MsgBox("Invoice items integrity check reports ok.", MsgBoxStyle.Information)
        Else
            MsgBox("Invoice items integrity check reports " & CStr(count) & " possible pet/boooking rows." & Chr(13) & Chr(10) & "Please contact LanreLix technical support.", MsgBoxStyle.Exclamation)
        End If
    End Sub

End Class
End Namespace
