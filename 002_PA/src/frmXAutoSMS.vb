' Sends a batch of SMS messages through a web gateway while the form is open, then reports the
' outcome. ShowDialog stores five parallel lists, one entry per message, before showing the form.
' Load enables the timer, and its first tick runs the send loop once. The loop formats each phone
' number, builds the body, calls the gateway with a query-string URL and records a history entry
' marked OK or failed. The tick then shows the counts and any balance text from the last reply,
' offers the log, and closes the form.
Imports DevExpress.XtraGrid.Columns

Namespace PA
Public Class frmXAutoSMS

    Dim arSendBkNo, arSendPhone, arSendCustNo, arSendMsg, arSendCode As ArrayList
    Dim sSendResult As String
    ''' <summary>
    ''' The lists must have the same length and order, because one index reads all of them;
    ''' arSendBkNo's count sets the loop and the failed total.
    ''' </summary>
    Public Function ShowDialog(iSendBkNo As ArrayList, iSendPhone As ArrayList, iSendCustNo As ArrayList, iSendMsg As ArrayList, iSendCode As ArrayList)
        arSendBkNo = iSendBkNo
        arSendPhone = iSendPhone
        arSendCustNo = iSendCustNo
        arSendMsg = iSendMsg
        arSendCode = iSendCode

        Return MyBase.ShowDialog()
    End Function

    Private Function fn_send_autosms() As Integer

        Dim sPhoneNumber, itm, sBody, sDefaulltMod As String
        Dim icount, iSendOK As Integer
        Dim bSandbox As Boolean
        Dim link As String

        progSMS.EditValue = 0
        progSMS.Properties.Step = 1
        progSMS.Properties.PercentView = True
        ' With the maximum at the message count, one PerformStep per message fills the bar.
        progSMS.Properties.Maximum = arSendBkNo.Count
        progSMS.Properties.Minimum = 0
        progSMS.Properties.ShowTitle = True
        sBody = ""

        iSendOK = 0

        bSandbox = False
        itm = System.Environment.GetEnvironmentVariable("PETADMINSYS")
        ' Sandbox mode applies only when the variable's value equals its own name; it adds " -
        ' TEST" to history statuses and sets the gateway flag.
        If itm = "PETADMINSYS" Then
            bSandbox = True
        End If
        sDefaulltMod = IIf(bSandbox, " - TEST", "")

        For icount = 0 To arSendBkNo.Count - 1

            progSMS.PerformStep()
            Me.progSMS.Update()
            sPhoneNumber = fn_SMS_phone_number(arSendPhone(icount))
            pr_set_email_recipient(arSendBkNo(icount), arSendCustNo(icount), 0)
            sBody = msword.fn_scan_email(arSendMsg(icount))

            ' The Boolean is concatenated as its text, "True" or "False".
            link = inifile.fn_service_url("SMSGatewayURL", "https://www.sms-gateway.example") & "/email.php?sms_to=" & URLEncode(sPhoneNumber) & "&sms_from=" & URLEncode(gPrefs(754)) & "&sms_msg=" & URLEncode(sBody) & "&sms_apikey=" & URLEncode(gPrefs(752)) & "&sms_sandbox=" & bSandbox

            sSendResult = fn_send_sms(link) 'returns "Success"
            ' Any reply containing "Success" counts as sent; after the loop, sSendResult holds
            ' only the last reply.
            If InStr(sSendResult, "Success") > 0 Then
                pr_history("SMS", arSendCode(icount), sPhoneNumber, "[OK]" & sDefaulltMod, sBody, "")
                iSendOK = iSendOK + 1
            Else
                pr_history("SMS", arSendCode(icount), sPhoneNumber, "[Failed to send]" & sDefaulltMod, sBody, "")
            End If

            sPhoneNumber = ""

        Next

        Return iSendOK

    End Function
    Private Sub frmXAutoSMS_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        pr_save_form(Me)
        Me.Dispose()
    End Sub

    Private Sub frmXAutoSMS_Load(sender As Object, e As EventArgs) Handles Me.Load
        pr_load_form(Me)
        Timer1.Enabled = True

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Disabled before sending, so the batch runs once.
        Timer1.Enabled = False
        Dim ok_sent As Integer = fn_send_autosms()
        Dim balance As String = ""
        If InStr(sSendResult, "your balance") > 0 Then
            ' For a reply "...your balance is 12<br>", the next two lines give "your balance is
            ' 12".
            balance = Mid(sSendResult, InStr(sSendResult, "your balance"))
            balance = Strings.Left(balance, InStr(balance, "<") - 1)
        End If
        If MsgBox("OK: " & ok_sent & "   failed: " & arSendBkNo.Count - ok_sent & "   " & balance & vbNewLine & "Would you like to see the log ?", vbYesNo) = vbYes Then
            frmXHistory.ShowDialog("S")
        End If
        Me.Close()

    End Sub
End Class
End Namespace
