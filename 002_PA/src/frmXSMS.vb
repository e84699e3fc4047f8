Namespace PA
''' <summary>
''' Sends one SMS to a customer's mobile through the SMS gateway (common.fn_send_sms), as the automatic
''' SMS screen does, and logs it in tblhistory. A booking or pet number of 0 means none.
''' </summary>
Public Class frmXSMS
    Dim iBkNo As Integer
    Dim iCustNo As Integer
    Dim iPetNo As Integer

    Public Overloads Function ShowDialog(ByVal ipBkNo As Integer, ByVal ipCustNo As Integer, ByVal ipPetNo As Integer) As DialogResult
        iBkNo = ipBkNo
        iCustNo = ipCustNo
        iPetNo = ipPetNo
        Return MyBase.ShowDialog()
    End Function

    Private Sub frmXSMS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim rdr As OleDb.OleDbDataReader

        pr_load_form(Me)

        rdr = fn_command("select cust_title, cust_forename, cust_surname, cust_telno_mobile from tblcustomer where cust_no=?", iCustNo).ExecuteReader
        If rdr.Read Then
            txtPhone.Text = rdr("cust_telno_mobile").ToString
            lblName.Text = Trim(rdr("cust_title").ToString & " " & rdr("cust_forename").ToString & " " & rdr("cust_surname").ToString)
        End If
        rdr.Close()

        cmbTemplate.Properties.Items.Clear()
        rdr = fn_command("select sms_code, sms_text from tblsms order by sms_code").ExecuteReader
        Do While rdr.Read
            cmbTemplate.Properties.Items.Add(New comboPair(rdr("sms_text").ToString, rdr("sms_code").ToString))
        Loop
        rdr.Close()
    End Sub

    Private Sub cmbTemplate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbTemplate.SelectedIndexChanged
        If cmbTemplate.SelectedIndex < 0 Then Exit Sub
        pr_set_email_recipient(iBkNo, iCustNo, iPetNo)
        memoText.Text = msword.fn_scan_email(CType(cmbTemplate.SelectedItem, comboPair).Value)
    End Sub

    Private Sub memoText_TextChanged(sender As Object, e As EventArgs) Handles memoText.TextChanged
        lblCount.Text = Len(memoText.Text) & " characters"
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Dim sPhoneNumber, sBody, sResult, sCode, link As String
        Dim bSandbox As Boolean

        If Trim(txtPhone.Text) = "" Then
            MsgBox("Please enter a phone number.", MsgBoxStyle.Exclamation)
            txtPhone.Focus()
            Exit Sub
        End If
        If Trim(memoText.Text) = "" Then
            MsgBox("Please enter a message.", MsgBoxStyle.Exclamation)
            memoText.Focus()
            Exit Sub
        End If

        ' As the automatic SMS: test mode when PETADMINSYS holds its own name.
        bSandbox = (System.Environment.GetEnvironmentVariable("PETADMINSYS") = "PETADMINSYS")
        sPhoneNumber = fn_SMS_phone_number(txtPhone.Text)
        pr_set_email_recipient(iBkNo, iCustNo, iPetNo)
        sBody = msword.fn_scan_email(memoText.Text)
        sCode = "SMS"
        If cmbTemplate.SelectedIndex >= 0 Then sCode = CType(cmbTemplate.SelectedItem, comboPair).Description

        link = inifile.fn_service_url("SMSGatewayURL", "https://www.sms-gateway.example") & "/email.php?sms_to=" & URLEncode(sPhoneNumber) & "&sms_from=" & URLEncode(gPrefs(754)) & "&sms_msg=" & URLEncode(sBody) & "&sms_apikey=" & URLEncode(gPrefs(752)) & "&sms_sandbox=" & bSandbox

        Me.Cursor = Cursors.WaitCursor
        sResult = fn_send_sms(link)
        Me.Cursor = Cursors.Default

        If InStr(sResult, "Success") > 0 Then
            pr_history("SMS", sCode, sPhoneNumber, "[OK]" & IIf(bSandbox, " - TEST", ""), sBody, "")
            MsgBox("SMS sent.", MsgBoxStyle.Information)
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            pr_history("SMS", sCode, sPhoneNumber, "[Failed to send]" & IIf(bSandbox, " - TEST", ""), sBody, "")
            MsgBox("The SMS could not be sent." & vbCrLf & sResult, MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmXSMS_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        pr_save_form(Me)
        Me.Dispose()
    End Sub
End Class
End Namespace
