Imports System.Data.OleDb
Imports System.IO
Imports PA.iop
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Net.Mail
Imports System.Net

Namespace PA
Partial Module common

    Public Const C_AUDIT_NULL As String = "1970-01-01"

    Function fn_calc_invoice_vat(ByVal iBkNo As Integer) As String

        Dim scheck_last_linetype As String = ""
        Dim scheck_last_VAT As String
        Dim scheck_last_VAT2 As String
        Dim scheck_VAT As String
        Dim scheck_VAT2 As String
        Dim scheck_net_amt As Double
        Dim scheck_vat_amt As Double : scheck_vat_amt = 0
        Dim scheck_vat2_amt As Double : scheck_vat2_amt = 0
        Dim scheck_linetype As String
        Dim sLine As String
        Dim thisnet As Double
        Dim thisgross As Double
        Dim thisvat As Double
        Dim thisVAT2 As Double
        Dim gross_amt As Double
        Dim vat_amt As Double
        Dim vat2_amt As Double
        Dim disc_vat_amt As Double
        Dim disc_vat2_amt As Double

        Dim sVatTitle As String = preferences.gPrefs(4)
        Dim sVatTitle2 As String = preferences.gPrefs(5)

        Dim pReader As OleDbDataReader = fn_select_nested("select ii_net_amt, ii_vat_percentage, ii_bk_no, ii_vat2_percentage, 'a' as linetype, bk_disc_vat, bk_disc_vat2 from tblinvitem, tblbooking where bk_no=ii_bk_no and bk_no=" & iBkNo & " union all select ie_total, ie_vat_percentage, ie_bk_no, ie_vat2_percentage, 'b', bk_disc_vat, bk_disc_vat2 from tblinvextra, tblbooking where bk_no=ie_bk_no and bk_no=" & iBkNo & " order by 3, 5, 2, 4")
        scheck_last_VAT = "0" : scheck_last_VAT2 = "0"
        sLine = ""
        Dim bFirst As Boolean = True
        Do While pReader.Read
            scheck_net_amt = pReader("ii_net_amt")
            scheck_VAT = pReader("ii_vat_percentage")
            scheck_VAT2 = pReader("ii_vat2_percentage")
            scheck_linetype = pReader("linetype")

            Call pr_calculate_vat(scheck_VAT, scheck_VAT2, scheck_net_amt, scheck_vat_amt, scheck_vat2_amt)
            disc_vat_amt = pReader("bk_disc_vat")
            disc_vat2_amt = pReader("bk_disc_vat2")
            If bFirst Then
                bFirst = False
                gross_amt = scheck_net_amt
                vat_amt = scheck_vat_amt
                vat2_amt = scheck_vat2_amt
            Else
                If scheck_VAT = scheck_last_VAT And scheck_VAT2 = scheck_last_VAT2 Then
                    gross_amt += scheck_net_amt
                    If scheck_linetype = scheck_last_linetype Then
                        vat_amt += scheck_vat_amt
                        vat2_amt += scheck_vat2_amt
                    Else
                        vat_amt = fn_roundVAT(vat_amt) + scheck_vat_amt
                        vat2_amt = fn_roundVAT(vat2_amt) + scheck_vat2_amt
                    End If
                Else

                    If preferences.gPrefs(3) = "net" Then
                        thisnet = gross_amt
                        thisvat = fn_roundVAT(vat_amt)
                        thisVAT2 = fn_roundVAT(vat2_amt)
                        thisgross = thisnet + thisvat + thisVAT2
                    Else
                        thisgross = gross_amt
                        thisvat = fn_roundVAT(vat_amt)
                        thisVAT2 = fn_roundVAT(vat2_amt)
                        thisnet = thisgross - thisvat - thisVAT2
                    End If

                    If sLine <> "" Then sLine &= vbCrLf
                    sLine &= String.Format("Gross [{0:c}]  Net [{1:c}]  {2} @ {3:0.###}% [{4:c}]", thisgross, thisnet, sVatTitle, CDbl(scheck_last_VAT), thisvat)
                    If sVatTitle2 <> "" Then sLine &= String.Format("  {0} @ {1:0.###}% [{2:c}]", sVatTitle2, CDbl(scheck_last_VAT2), thisVAT2)

                    gross_amt = scheck_net_amt
                    vat_amt = scheck_vat_amt
                    vat2_amt = scheck_vat2_amt
                End If
            End If
            scheck_last_VAT = scheck_VAT
            scheck_last_VAT2 = scheck_VAT2
            scheck_last_linetype = scheck_linetype
        Loop
        pReader.Close()

        If preferences.gPrefs(3) = "net" Then
            thisnet = gross_amt
            thisvat = fn_roundVAT(vat_amt)
            thisVAT2 = fn_roundVAT(vat2_amt)
            thisgross = thisnet + thisvat + thisVAT2
        Else
            thisgross = gross_amt
            thisvat = fn_roundVAT(vat_amt)
            thisVAT2 = fn_roundVAT(vat2_amt)
            thisnet = thisgross - thisvat - thisVAT2
        End If

        If sLine <> "" Then sLine &= vbCrLf
        sLine &= String.Format("Gross [{0:c}]  Net [{1:c}]  {2} @ {3:0.###}% [{4:c}]", thisgross, thisnet, sVatTitle, CDbl(scheck_last_VAT), thisvat)
        If sVatTitle2 <> "" Then sLine &= String.Format("  {0} @ {1:0.###}% [{2:c}]", sVatTitle2, CDbl(scheck_last_VAT2), thisVAT2)

        If disc_vat_amt = 0 Or sVatTitle = "" Then
        Else
            If sLine <> "" Then sLine &= vbCrLf
            sLine &= String.Format("  Discounted {0} [{1:c}]", sVatTitle, -disc_vat_amt)
        End If
        If disc_vat2_amt = 0 Or sVatTitle2 = "" Then
        Else
            If sLine <> "" Then sLine &= vbCrLf
            sLine &= String.Format("  Discounted {0} [{1:c}]", sVatTitle2, -disc_vat2_amt)
        End If

        Return (sLine)

    End Function

    Function fn_string_to_stream(ByVal s As String) As Stream
        Dim byteArray As Byte() = System.Text.Encoding.ASCII.GetBytes(s)
        Dim stream As New MemoryStream(byteArray)
        Return (stream)
    End Function

    Function fn_send_email(ByVal sFrom As String, ByVal sFromName As String, ByVal sTo As String, ByVal sCC As String, ByVal sSubject As String, ByVal sBody As String, ByVal sAttachments As ArrayList, ByVal bHTML As Boolean) As DialogResult

        If sFrom = "" Then
            MsgBox("Missing 'From' email address.")
            Return (DialogResult.Abort)
        End If
        If sTo = "" Then
            MsgBox("Missing 'To' email address.")
            Return (DialogResult.Abort)
        End If

        Dim msg As MailMessage = Nothing
        Dim sc As SmtpClient = Nothing
        Try

            msg = New MailMessage

            If Not sAttachments Is Nothing Then
                For Each sFilePath As String In sAttachments
                    msg.Attachments.Add(New System.Net.Mail.Attachment(sFilePath))
                Next
            End If

            msg.From = New MailAddress(sFrom, sFromName)
            msg.To.Add(New MailAddress(sTo))

            If sCC <> "" Then
                msg.CC.Add(New MailAddress(sCC))
            End If
            msg.Subject = sSubject
            msg.Body = sBody
            msg.IsBodyHtml = bHTML

            sc = New SmtpClient(preferences.gPrefs(650))
            If preferences.gPrefs(651) <> "" Then
                ' Set the network credentials for the SMTP client.
                sc.UseDefaultCredentials = False
                sc.Credentials = New Net.NetworkCredential(preferences.gPrefs(651), preferences.fn_decode_password(preferences.gPrefs(652)))
            End If

            If preferences.gPrefs(662) = "Y" Then

                ServicePointManager.ServerCertificateValidationCallback = AddressOf AcceptAllCertifications

                ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls
                If preferences.gPrefs(664) = "Y" Then
                    ServicePointManager.SecurityProtocol = ServicePointManager.SecurityProtocol Or Tls11
                End If
                If preferences.gPrefs(665) = "Y" Then
                    ServicePointManager.SecurityProtocol = ServicePointManager.SecurityProtocol Or Tls12
                End If

                sc.EnableSsl = True

            End If

            sc.Port = CInt(preferences.gPrefs(658))
            sc.Timeout = CInt(CDbl(preferences.gPrefs(659)) * 1000)
            sc.DeliveryMethod = SmtpDeliveryMethod.Network
            sc.Send(msg)

        Catch ex As Exception
            MsgBox("Sending email reported the following error:" & vbCrLf & vbCrLf & ex.Message)
            Return (DialogResult.Abort)
        Finally
            If sc IsNot Nothing Then sc.Dispose()
            If msg IsNot Nothing Then msg.Dispose()
        End Try
        Return (DialogResult.OK)

    End Function

    Public Function AcceptAllCertifications(ByVal sender As Object, ByVal cert As System.Security.Cryptography.X509Certificates.X509Certificate, ByVal chain As System.Security.Cryptography.X509Certificates.X509Chain, ByVal [error] As System.Net.Security.SslPolicyErrors) As Boolean
        Return [error] = System.Net.Security.SslPolicyErrors.None
    End Function

    Function fn_folder(ByVal sSubFolder As String) As String

        Dim sFolder As String = fn_GetParentFolderName(Application.StartupPath) & "\" & sSubFolder
        Select Case sSubFolder

            ' There are legacy issues with "Program Files" and Vista/Win7
            ' Because of Windows' virtualization of Program Files.
            Case "system"
            Case "data"
            Case "temp"
            Case "debug"
            Case "backup"
                If preferences.gPrefs(106) <> "" Then sFolder = preferences.gPrefs(106)
            Case "email"
                If preferences.gPrefs(156) <> "" Then sFolder = preferences.gPrefs(156)
            Case "reports"
                If preferences.gPrefs(157) <> "" Then sFolder = preferences.gPrefs(157)
            Case "docs"
                If preferences.gPrefs(158) <> "" Then sFolder = preferences.gPrefs(158)
            Case "photos"
                If preferences.gPrefs(159) <> "" Then sFolder = preferences.gPrefs(159)
            Case "logo"
                If preferences.gPrefs(160) <> "" Then sFolder = preferences.gPrefs(160)
            Case "image"
                If preferences.gPrefs(161) <> "" Then sFolder = preferences.gPrefs(161)
            Case "archive"
                If preferences.gPrefs(162) <> "" Then sFolder = preferences.gPrefs(162)
        End Select

        Try
            If Not Directory.Exists(sFolder) Then Directory.CreateDirectory(sFolder)
        Catch ex As Exception
        End Try
        Return (sFolder)

    End Function

    Function fn_get_email_file(sReportName As String) As String
        Return (String.Format("{0}_{1:yyyyMMdd_HHmmss}", sReportName, Now))
    End Function

    Function fn_get_local_colour(ByVal sName As String, ByVal colDefault As Color) As Color

        Dim sColour As String = inifile.fn_ini_read("Global", sName)
        If sColour = "" Then
            Return (colDefault)
        Else
            Return (Color.FromArgb(CInt(sColour)))
        End If

    End Function

    Public Sub pr_clear_glyphs(ByVal mnuBar As BarSubItem)
        For Each _link As DevExpress.XtraBars.BarItemLink In mnuBar.ItemLinks
            _link.Item.Glyph = Nothing
        Next
    End Sub

    Public Sub pr_glyphs(ByVal mnuBar As BarSubItem, ByVal iBkNo As Integer, ByVal iCustNo As Integer, ByVal iPetNo As Integer)

        If preferences.gPrefs(180) <> "Y" Then Exit Sub
        If iBkNo = 0 Or iCustNo = 0 Then Exit Sub

        Dim pReader1 As OleDbDataReader = fn_select("select distinct hist_type, hist_report, hist_pet_no from tblhistory where hist_bk_no=" & iBkNo.ToString & " and hist_cust_no=" & iCustNo.ToString)
        Do While pReader1.Read

            For Each _link As DevExpress.XtraBars.BarItemLink In mnuBar.ItemLinks

                Dim sAll As Object = _link.Item.Caption & " (all)"

                ' Caption could have been changed - doc no.+ etc.
                ' When adding multiple mail merges - include all pets icon also
                If (_link.Item.Caption = pReader1("hist_report") Or sAll = pReader1("hist_report")) Then
                    If (pReader1("hist_pet_no") <= 0 Or pReader1("hist_pet_no") = iPetNo) Then
                        If _link.Item.Glyph Is Nothing Then
                            If pReader1("hist_type") = "Print" Then
                                _link.Item.Glyph = frmXMainMDI.picPrint.Image
                                _link.Item.Description = "print"
                            Else
                                _link.Item.Glyph = frmXMainMDI.picEmail.Image
                                _link.Item.Description = "email"
                            End If
                        Else
                            If _link.Item.Description = "print" Then
                                If pReader1("hist_type") <> "Print" Then
                                    _link.Item.Glyph = frmXMainMDI.picPrintEmail.Image
                                    _link.Item.Description = "printemail"
                                End If
                            Else
                                If pReader1("hist_type") = "Print" Then
                                    _link.Item.Glyph = frmXMainMDI.picPrintEmail.Image
                                    _link.Item.Description = "printemail"
                                End If
                            End If
                        End If
                    End If
                End If
            Next
        Loop

        pReader1.Close()

    End Sub

    Public Function fn_timeS(ByVal dDate As DateTime) As String
        Return (String.Format("{0:HH:mm}", dDate))
    End Function

    Public Function fn_timeD(ByVal dDate As DateTime) As DateTime
        Return (CDate(String.Format("{0:HH:mm}", dDate)))
    End Function

    Public Function fn_find_row(ByVal view As GridView, ByVal sName As String, ByVal sValue As Integer) As Boolean
        ' For grids with the same columns used with different row data...
        ' To restore the selected row (if it exists) after the grid has been repopulated:
        For i As Integer = 0 To view.RowCount - 1
            If view.GetRowCellValue(i, sName) = sValue Then
                view.FocusedRowHandle = i
                view.TopRowIndex = i
                Return (True)
            End If
        Next
        Return (False)
    End Function

    Function fn_default_deposit() As Boolean
        Return ((fn_default_deposit_amount() <> 0.0) Or (fn_default_deposit_minimum() <> 0))
    End Function

    Function fn_default_deposit_amount() As Double
        If IsNumeric(preferences.gPrefs(121)) Then
            If preferences.gPrefs(121) <> 0 Then Return (preferences.gPrefs(121))
        End If
        Return (0)
    End Function

    Function fn_default_deposit_minimum() As Double
        If IsNumeric(preferences.gPrefs(122)) Then
            If preferences.gPrefs(122) <> 0 Then Return (preferences.gPrefs(122))
        End If
        Return (0)
    End Function

    Function fn_timespan(ByVal s As String) As TimeSpan
        Dim scheck_TimeSpan As TimeSpan
        scheck_TimeSpan = New TimeSpan(DatePart(DateInterval.Hour, CDate(s)), DatePart(DateInterval.Minute, CDate(s)), 0)
        Return (scheck_TimeSpan)
    End Function

    Function fn_check_and_delete_booking(ByVal iBkNo As Integer, ByVal sBookingType As String) As Boolean

        Dim pReader As OleDbDataReader
        Dim iNo As Integer
        pReader = fn_select("select count(pay_no) as paycount from tblpayment where pay_bk_no=" & CStr(iBkNo))
        pReader.Read()
        iNo = pReader("paycount")
        pReader.Close()
        If iNo > 0 Then
            MsgBox("You cannot delete this booking until you delete all of its payments.", MsgBoxStyle.Exclamation)
            Return (False)
        End If

        pReader = fn_select("select bk_cust_no, bk_recur, bk_gross_amt, bk_ti_no, bk_ev_no, bk_status from tblbooking where bk_no=" & iBkNo)
        pReader.Read()
        Dim iCustNo As Integer = pReader("bk_cust_no")
        Dim iRecur As Integer = pReader("bk_recur")
        Dim decGross As Decimal = pReader("bk_gross_amt")
        Dim iTINo As Integer = pReader("bk_ti_no")
        Dim iEvNo As Integer = pReader("bk_ev_no")
        Dim sStatus As String = pReader("bk_status")
        pReader.Close()

        pr_begin_transaction()
        pr_audit(iBkNo, "B", "D", decGross, C_AUDIT_NULL, C_AUDIT_NULL)
        pr_delete_booking(iBkNo)
        If sStatus = "P" Then
            Dim sSQL_test As String
            sSQL_test = "delete from tblscheduletask where tsk_srv_no is null and tsk_bk_no=" & CStr(iBkNo)
            Call fn_sql_write(sSQL_test)
        End If
        pr_commit_transaction()

        If iRecur > 0 Then
            If MsgBox("Deleted OK - this booking was created as part of a recurring set of bookings." & vbCrLf & "Would you also like to delete the other bookings from the set ?" & vbCrLf & "(If you click 'Yes' only bookings with no payments will be removed)", MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then

                pReader = fn_select("select bk_no, bk_gross_amt from tblbooking where bk_recur=" & iRecur.ToString)
                Dim aBooking As New ArrayList
                Dim aGross As New ArrayList
                Do While pReader.Read

                    Dim pReader2 As OleDbDataReader
                    pReader2 = fn_select_nested("select count(pay_no) as paycount from tblpayment where pay_bk_no=" & pReader("bk_no"))
                    pReader2.Read()
                    iNo = pReader2("paycount")
                    pReader2.Close()
                    If iNo = 0 Then
                        aBooking.Add(pReader("bk_no"))
                        aGross.Add(pReader("bk_gross_amt"))
                    End If
                Loop
                pReader.Close()

                If MsgBox("Please click 'OK' to confirm you want to delete " & aBooking.Count.ToString & " bookings.", MsgBoxStyle.OkCancel Or MsgBoxStyle.DefaultButton2) = MsgBoxResult.Ok Then

                    For iIdx As Integer = 0 To aBooking.Count - 1
                        pr_audit(aBooking.Item(iIdx), "B", "D", aGross.Item(iIdx), C_AUDIT_NULL, C_AUDIT_NULL)
                        pr_delete_booking(aBooking.Item(iIdx))
                    Next

                End If

            End If

        End If

        If sBookingType = "Training" Then pr_sync_training(iTINo, 0)
        If sBookingType = "Events" Then pr_sync_events(iEvNo, 0)

        pr_set_last_activity(iCustNo)

        Return (True)

    End Function

    Sub pr_restart_now()

        Dim current As Process = Process.GetCurrentProcess
        Dim myProcessID As Integer = current.Id

        Dim sFullPath As String = Application.ExecutablePath

        Try
            Process.Start(Path.Combine(Path.GetDirectoryName(Application.ExecutablePath), "restart.exe"),
                          CStr(myProcessID) & " " & Chr(34) & sFullPath & Chr(34))
        Catch
        End Try

        'cannot pass the mutex also - but if the program is started second time
        'before the first copy exits everything will probably blow up.

        ' Close all remaining forms - the restart.exe will start the program from scratch

        Dim sfrms As New ArrayList
        For Each frm As Form In Application.OpenForms
            sfrms.Add(frm)
        Next

        For Each frm As Form In sfrms
            frm.Close()
        Next

        Environment.Exit(0)

    End Sub

End Module
End Namespace
