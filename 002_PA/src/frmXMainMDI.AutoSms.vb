' Builds the list of automatic SMS texts that are due for bookings, and handles some menu items of
' the main form. pr_autosms loads the SMS templates that have an auto trigger, the bookings with a
' mobile number, and the SMS history into parallel list fields. For each template it then walks
' the bookings against the history and passes each unlogged pair to pr_check_sms. pr_check_sms
' applies the template's booking-type and date rules and appends matches to the arSend lists,
' which the Auto SMS menu hands to the sending dialog.
Namespace PA
Partial Class frmXMainMDI
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub pr_autosms()
        ' The send lists are cleared first so that each run starts empty instead of adding to the
        ' previous result.
        arSendCode.Clear() : arSendBkNo.Clear() : arSendCustNo.Clear()
        arSendPhone.Clear() : arSendMsg.Clear()
        Dim sql As String
        Dim dr As OleDb.OleDbDataReader

        'get auto-sms
        sql = "select * from tblsms where sms_auto_trigger <> ''"
        dr = fn_select(sql)
        arCode.Clear() : arMsg.Clear() : arDays.Clear()
        ' winno ends up as the largest sms_auto_days among triggers starting with "a", whose rules
        ' in pr_check_sms add days to a booking date.
        arWhen.Clear() : arBkTypeSMS.Clear() : Dim winno As Object = 0
        While dr.Read
            arCode.Add(dr("sms_code")) : arMsg.Add(dr("sms_text")) : arDays.Add(dr("sms_auto_days"))
            arWhen.Add(dr("sms_auto_trigger")) : arBkTypeSMS.Add(dr("sms_bk_type"))
            If Mid(dr("sms_auto_trigger"), 1, 1) = "a" Then
                If dr("sms_auto_days") > winno Then winno = dr("sms_auto_days")
            End If
        End While
        dr.Close()

        'bookings
        sql = "select * from tblbooking, tblcustomer where cust_no=bk_cust_no and bk_status in ('','V','O') " &
            "and bk_end_date >=  " & fn_SQLdate(DateAdd(DateInterval.Day, -(winno + 3), Today)) &
            " and cust_telno_mobile <> '' order by bk_no"
        dr = fn_select(sql)
        arBkNo.Clear() : arCustNo.Clear() : arMob.Clear()
        arStart.Clear() : arEnd.Clear() : arBkType.Clear() : arCreate.Clear()
        ' Bookings of type B with bk_day "Y" are skipped; every other row adds one entry to each
        ' of the seven booking lists, keeping them aligned by index.
        While dr.Read
            ' ignore if B & day
            If dr("bk_type") = "B" And dr("bk_day") = "Y" Then
            Else
                arBkNo.Add(dr("bk_no")) : arCustNo.Add(dr("cust_no")) : arMob.Add(dr("cust_telno_mobile"))
                arStart.Add(dr("bk_start_date")) : arEnd.Add(dr("bk_end_date"))
                arBkType.Add(dr("bk_type")) : arCreate.Add(dr("bk_create_date"))
            End If
        End While
        dr.Close()


        'history for SMS
        sql = "select * from tblhistory where hist_type='SMS' order by hist_bk_no"
        dr = fn_select(sql)
        arHistBkNo.Clear() : arHistCode.Clear()
        ' Each history row records a booking number and, in hist_report, the SMS code that was
        ' logged for it.
        While dr.Read
            arHistBkNo.Add(dr("hist_bk_no")) : arHistCode.Add(dr("hist_report"))
        End While
        dr.Close()

        'for sms
        For i = 0 To arCode.Count - 1
            'for bk nos
            Dim front As Integer = 0
            For j = 0 To arBkNo.Count - 1
                Dim found As Boolean = False
                For k = front To arHistBkNo.Count - 1
                    ' A match needs both the same booking and the same template code; a history
                    ' booking number above the current one ends the scan early.
                    If arBkNo(j) = arHistBkNo(k) And arCode(i) = arHistCode(k) Then
                        front = k + 1 : found = True : Exit For
                    ElseIf arBkNo(j) < arHistBkNo(k) Then
                        front = k : Exit For
                    End If
                Next
                If Not found Then pr_check_sms(i, j)
            Next
        Next
    End Sub
    Private Sub pr_check_sms(ByVal i As Integer, ByVal j As Integer)
        'not correct bktype
        If arBkTypeSMS(i) <> "" Then If arBkTypeSMS(i) <> arBkType(j) Then Exit Sub
        Select Case arWhen(i)
            Case "bs"
                ' "bs" is due from days before the start up to the start itself; with 3 days and a
                ' start on the 10th, it is due from the 7th to the 10th.
                If Today > CDate(arStart(j)) Then Exit Sub
                If Today < DateAdd(DateInterval.Day, -arDays(i), arStart(j)) Then Exit Sub
                arSendCode.Add(arCode(i)) : arSendMsg.Add(arMsg(i))
                arSendBkNo.Add(arBkNo(j)) : arSendCustNo.Add(arCustNo(j))
                arSendPhone.Add(arMob(j))
            Case "be"
                If Today > CDate(arEnd(j)) Then Exit Sub
                If Today < DateAdd(DateInterval.Day, -arDays(i), arEnd(j)) Then Exit Sub
                arSendCode.Add(arCode(i)) : arSendMsg.Add(arMsg(i))
                arSendBkNo.Add(arBkNo(j)) : arSendCustNo.Add(arCustNo(j))
                arSendPhone.Add(arMob(j))
            Case "as"
                ' The "a" rules have no upper limit, so they stay due from that day onward.
                If Today < DateAdd(DateInterval.Day, arDays(i), arStart(j)) Then Exit Sub
                arSendCode.Add(arCode(i)) : arSendMsg.Add(arMsg(i))
                arSendBkNo.Add(arBkNo(j)) : arSendCustNo.Add(arCustNo(j))
                arSendPhone.Add(arMob(j))
            Case "ae"
                If Today < DateAdd(DateInterval.Day, arDays(i), arEnd(j)) Then Exit Sub
                arSendCode.Add(arCode(i)) : arSendMsg.Add(arMsg(i))
                arSendBkNo.Add(arBkNo(j)) : arSendCustNo.Add(arCustNo(j))
                arSendPhone.Add(arMob(j))
            Case "ac"
                If Today < DateAdd(DateInterval.Day, arDays(i), arCreate(j)) Then Exit Sub
                arSendCode.Add(arCode(i)) : arSendMsg.Add(arMsg(i))
                arSendBkNo.Add(arBkNo(j)) : arSendCustNo.Add(arCustNo(j))
                arSendPhone.Add(arMob(j))
        End Select
    End Sub

    Private Sub mnuLogsEmail_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuLogsEmail.ItemClick
        frmXHistory.ShowDialog("E")
    End Sub

    Private Sub mnuLogsPrint_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuLogsPrint.ItemClick
        frmXHistory.ShowDialog("P")
    End Sub

    Private Sub mnuLogsSMS_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuLogsSMS.ItemClick
        frmXHistory.ShowDialog("S")
    End Sub

    Private Sub mnuAutoSMS_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAutoSMS.ItemClick
        pr_autosms()
        ' All five send lists grow together, so the count of arSendBkNo is the number of texts.
        If arSendBkNo.Count = 0 Then
            MsgBox("No SMS messages to send." & Chr(13) + Chr(10) & "Sent messages can be viewed in menu->Bookings->Logs->SMS")
        ElseIf MsgBox("There are " & arSendBkNo.Count & " texts to send. Send Now?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            frmXAutoSMS.ShowDialog(arSendBkNo, arSendPhone, arSendCustNo, arSendMsg, arSendCode)
        End If
        ' The lists are rebuilt after the prompt, whether or not the dialog was opened.
        pr_autosms()
    End Sub

    Private Sub mnuAddExtras_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuAddExtras.ItemClick
        frmXAddBatchExtras.ShowDialog()
        ' Other views are refreshed after the batch extras dialog closes.
        pr_refresh_all()
    End Sub
End Class
End Namespace
