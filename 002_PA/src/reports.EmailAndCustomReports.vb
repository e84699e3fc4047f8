' Prints, previews and emails reports, and opens email clients prefilled from stored email
' records. An RTF file is rendered through a DevExpress printing link. Custom reports load a saved
' XML layout and fill its parameters by name. Email templates and plain emails are sent through a
' preference to a dialog, Thunderbird, Outlook or a mailto link. Shared globals carry state
' between steps: gReport, gEmailNo, gToEmail, gToEmail2 and the booking, customer and pet lists
' are set before the email step reads them. The Thunderbird and mailto paths log each send through
' pr_history.
Imports System.IO
Imports System.Web
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Control
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Design
Imports DevExpress.XtraReports.Templates
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraTreeList
Imports Microsoft.Office.Interop

Namespace PA
Partial Module reports

    Public Sub pr_show_RTF_advanced(ByVal sReportName As String, ByVal sFileName As String, ByVal sAction As String, Optional ByVal sPrinter As String = "")
        ' Create a new instance of a RichTextEditControl.
        Dim richEditControl As RichEditControl = New RichEditControl()

        ' Load a document.
        richEditControl.LoadDocument(sFileName)

        ' Create a PrintableComponentLink object, which will manage
        ' export and printing of the component.
        Dim link As PrintableComponentLink = New PrintableComponentLink(New PrintingSystem())

        ' Specify a component to be exported or printed.
        link.Component = richEditControl

        ' Create the link's document.
        link.CreateDocument()

        ' The report name is stored globally before the handlers are registered, so later history
        ' entries for this run carry this name.
        gReport = sReportName

        Dim PrintControl As PrintControl = New PrintControl()
        PrintControl.PrintingSystem = link.PrintingSystem

        link.PrintingSystem.AddCommandHandler(New SendEmailHandler())
        link.PrintingSystem.AddCommandHandler(New ExportHandler())
        link.PrintingSystem.ShowPrintStatusDialog = False

        ' The "<default>" marker becomes an empty printer name, which is what Print receives in
        ' that case.
        If sPrinter = "<default>" Then
            sPrinter = ""
        End If

        If sAction = "Print" Then
            link.Print(sPrinter)
            pr_history("Print", gReport, "", "", "", "")
        ElseIf sAction = "Print x 2" Then
            link.Print(sPrinter)
            link.Print(sPrinter)
            pr_history("Print", gReport, "", "", "", "")
        ElseIf sAction = "Preview" Then
            frmXEditor.ShowDialog(sReportName, sFileName, "Run", sPrinter)
        Else
            link.PrintingSystem.ExecCommand(CType(41, PrintingSystemCommand))
        End If

        PrintControl.Dispose()
        ' The printing system is captured before the link is disposed, so it can still be released
        ' afterwards.
        Dim ps As PrintingSystem = link.PrintingSystem
        link.Dispose()
        ps.Dispose()
        richEditControl.Dispose()

    End Sub

    ''' <summary>
    ''' Starts Outlook, logs on to its MAPI namespace and shows a new, empty mail item for the user
    ''' to fill in.
    ''' </summary>
    Public Sub pr_outlook1(ByVal sPath As String)
        Dim objOutLook As Outlook.Application = New Outlook.Application
        Dim objNameSpace As Outlook.NameSpace
        objNameSpace = objOutLook.GetNamespace("MAPI")
        objNameSpace.Logon()

        Dim objOlMsg As Outlook.MailItem
        objOlMsg = objOutLook.CreateItem(Outlook.OlItemType.olMailItem)
        objOlMsg.Display()

    End Sub

    ''' <summary>
    ''' Builds one Thunderbird -compose argument of the form "key='value',..." and launches the
    ''' client. Recipients come from the globals, the sender from a preference, and the subject and
    ''' body from the stored email selected by gEmailNo.
    ''' </summary>
    Public Sub pr_thunderbird(ByVal sPath As String)
        Dim sTbirdPath, sCommand As String
        Dim sSubject, sBody As String
        Dim bAttach As Object
        Dim rs As System.Data.OleDb.OleDbDataReader

        sSubject = ""
        sBody = ""

        If IO.File.Exists("C:\Program Files\Mozilla Thunderbird\thunderbird.exe") Then
            sTbirdPath = Chr(34) & "C:\Program Files\Mozilla Thunderbird\thunderbird.exe" & Chr(34)
        ElseIf IO.File.Exists("C:\Program Files (x86)\Mozilla Thunderbird\thunderbird.exe") Then
            sTbirdPath = Chr(34) & "C:\Program Files (x86)\Mozilla Thunderbird\thunderbird.exe" & Chr(34)
        Else
            MsgBox("Cannot find Thunderbird installation.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' The whole compose list is wrapped in one pair of double quotes, opened here and closed
        ' just before launch.
        sCommand = " -compose " & Chr(34)

        Dim sToEmails As String
        sToEmails = gToEmail
        sCommand = sCommand & "to='" & fn_tb_arg(gToEmail) & "',"

        ' A second address becomes cc rather than a second to, but both addresses are logged
        ' together, separated by "; ".
        If gToEmail2 <> "" Then
            sToEmails = sToEmails & "; " & gToEmail2
            sCommand = sCommand & "cc='" & fn_tb_arg(gToEmail2) & "',"
        End If

        If gPrefs(654) <> "" Then
            sCommand = sCommand & "from='" & fn_tb_arg(gPrefs(654)) & "',"
        End If

        If gEmailNo > 0 Then
            rs = fn_select("select * from tblemail where email_no=" & gEmailNo)
            Dim bHTML As Boolean = False
            If rs.Read() Then
                sSubject = rs.Item("email_subject")
                sBody = rs.Item("email_body")
                bHTML = IIf(rs.Item("email_html") = "Y", True, False)
            End If
            rs.Close()

            sSubject = fn_scan_email(sSubject)
            sBody = fn_scan_email(sBody)
            sCommand = sCommand & "subject='" & fn_tb_arg(sSubject) & "',"
            ' HTML bodies are written to a temp file and passed by path with format=1. Plain text
            ' goes inline with format=2.
            If bHTML = True Then
                sCommand = sCommand & "format=1,"
                Dim sHTMLpath As String = fn_folder("temp") & "\TB_HTML.html"
                File.WriteAllText(sHTMLpath, sBody)
                sCommand = sCommand & "message='" & sHTMLpath & "',"
            Else
                sCommand = sCommand & "format=2,"
                sCommand = sCommand & "body='" & fn_tb_arg(sBody) & "',"
            End If

        End If

        bAttach = False

        ' All attachments share one attachment='...' value separated by commas: the passed path
        ' comes first, then each stored extra attachment that exists on disk.
        If sPath <> "" Then
            sCommand = sCommand & "attachment='" & sPath
            bAttach = True
        End If

        'now do extra attachments
        If gEmailNo > 0 Then
            rs = fn_select("select att_path from tblemailattachment where att_email_no=" & gEmailNo)
            While rs.Read()
                Dim sOtherPath As String = rs.Item("att_path")
                If File.Exists(sOtherPath) Then
                    If bAttach = False Then
                        sCommand = sCommand & "attachment='" & rs.Item("att_path")
                        bAttach = True
                    Else
                        sCommand = sCommand & "," & rs.Item("att_path")
                    End If
                End If
            End While
            rs.Close()
        End If

        ' The closing single quote is added only if at least one attachment was written, which
        ' keeps the quotes balanced.
        If bAttach Then
            sCommand = sCommand & "',"
        End If

        ' Removes the trailing separator or separators. For example, with only a recipient, `
        ' -compose "to='a@b',` becomes ` -compose "to='a@b'` before the final double quote is
        ' added.
        While Right(sCommand, 1) = ","
            sCommand = Left(sCommand, Len(sCommand) - 1)
        End While

        sCommand = sCommand & Chr(34)
        Process.Start(sTbirdPath, sCommand)

        'log in history
        pr_history("Email Client", gReport, sToEmails, sSubject, sBody, sPath)

    End Sub

    ''' <summary>
    ''' Loads a stored report layout by name, fills its parameters from the arguments, builds the
    ''' document and hands it to pr_show_report. It also sets gEmailNo from the record so a later
    ''' email step uses that stored email.
    ''' </summary>
    Public Sub pr_run_custom_report(ByVal sName As String, ByVal start_date As Date, ByVal end_date As Date, ByVal other_date As Date, ByVal bk_no As Integer, ByVal cust_no As Integer, ByVal pet_no As Integer, ByVal bk_type As String, ByVal other_key As Integer, ByVal sAction As String)
        Dim sXML As String
        Dim rs As System.Data.OleDb.OleDbDataReader

        sXML = ""

        rs = fn_select("select * from tblcustom where custom_name='" & Replace(sName, "'", "''") & "'")
        rs.Read()
        sXML = rs.Item("custom_data")
        gEmailNo = rs.Item("custom_email_no")
        rs.Close()

        ' The recipient lists are cleared so pr_set_email_recipient starts empty for this run.
        gBkNoList.Clear()
        gCustNoList.Clear()
        gPetNoList.Clear()

        Dim xtraReport As New DevExpress.XtraReports.UI.XtraReport()
        Dim myStream As System.IO.Stream = fn_string_to_stream(sXML)
        xtraReport.LoadLayout(myStream)

        gComm.CommandText = "select * from tblsystem"

        Dim oda As New OleDbDataAdapter(gComm)

        Dim i As Integer

        xtraReport.DataAdapter = oda

        ' Parameters are set in code, so the end-user parameter prompt is turned off.
        xtraReport.RequestParameters = False
        xtraReport.DefaultPrinterSettingsUsing.UsePaperKind = True
        xtraReport.ShowPrintMarginsWarning = False

        ' Parameters match by substring, and later checks overwrite earlier ones. For example,
        ' "abk_no" contains "bk_no", so it first gets bk_no and then other_key. "vet_no" and
        ' "abk_no" both take other_key.
        For i = 0 To xtraReport.Parameters.Count - 1
            If InStr(xtraReport.Parameters(i).Name, "bk_no") > 0 Then
                xtraReport.Parameters(i).Value = bk_no
            End If

            If InStr(xtraReport.Parameters(i).Name, "cust_no") > 0 Then
                xtraReport.Parameters(i).Value = cust_no
            End If

            If InStr(xtraReport.Parameters(i).Name, "pet_no") > 0 Then
                xtraReport.Parameters(i).Value = pet_no
            End If

            If InStr(xtraReport.Parameters(i).Name, "start_date") > 0 Then
                xtraReport.Parameters(i).Value = start_date
            End If

            If InStr(xtraReport.Parameters(i).Name, "end_date") > 0 Then
                xtraReport.Parameters(i).Value = end_date
            End If

            If InStr(xtraReport.Parameters(i).Name, "bk_type") > 0 Then
                xtraReport.Parameters(i).Value = bk_type
            End If

            If InStr(xtraReport.Parameters(i).Name, "bk_inv_date") > 0 Then
                xtraReport.Parameters(i).Value = other_date
            End If

            If InStr(xtraReport.Parameters(i).Name, "vet_no") > 0 Then
                xtraReport.Parameters(i).Value = other_key
            End If

            If InStr(xtraReport.Parameters(i).Name, "abk_no") > 0 Then
                xtraReport.Parameters(i).Value = other_key
            End If

        Next

        ' The document is built here, after every parameter is set, so the report shows the filled
        ' values.
        xtraReport.CreateDocument()

        pr_set_email_recipient(bk_no, cust_no, pet_no)
        pr_show_report("Custom", xtraReport, sName, sAction)

    End Sub

    ''' <summary>
    ''' Looks up an email template by name, sets gEmailNo and the recipients, then opens an email
    ''' according to the preference: "D" opens the email dialog, "T" opens Thunderbird, "O" opens a
    ''' mailto link, and any other value goes to Outlook.
    ''' </summary>
    Public Sub pr_run_email_template(ByVal sName As String, ByVal start_date As Date, ByVal end_date As Date, ByVal other_date As Date, ByVal bk_no As Integer, ByVal cust_no As Integer, ByVal pet_no As Integer, ByVal bk_type As String, ByVal other_key As Integer, ByVal sAction As String)
        Dim rs As System.Data.OleDb.OleDbDataReader
        Dim et_no As Integer

        rs = fn_select("select * from tblemailtemplate where et_name='" & Replace(sName, "'", "''") & "'")
        rs.Read()
        et_no = rs.Item("et_no")
        gEmailNo = rs.Item("et_email_no")
        rs.Close()

        gBkNoList.Clear()
        gCustNoList.Clear()
        gPetNoList.Clear()

        pr_set_email_recipient(bk_no, cust_no, pet_no)

        gReport = sName
        If gPrefs(661) <> "O" Then
            If gPrefs(661) = "D" Then
                frmXEmail.ShowDialog()
            ElseIf gPrefs(661) = "T" Then

                pr_thunderbird("")

            Else
                pr_outlook("")
            End If

        Else

            ' The mailto path reads the stored subject and body and runs fn_scan_email on them. It
            ' logs history before launching, so the entry is written whatever the client then
            ' does.
            Dim sSubject, sBody As String

            sSubject = ""
            sBody = ""
            If gEmailNo > 0 Then
                rs = fn_select("select * from tblemail where email_no=" & gEmailNo)
                If rs.Read() Then
                    sSubject = rs.Item("email_subject")
                    sBody = rs.Item("email_body")
                End If
                rs.Close()

                sSubject = fn_scan_email(sSubject)
                sBody = fn_scan_email(sBody)

            End If

            pr_history("Email Client", gReport, gToEmail, sSubject, sBody, "")

            Dim sCc As String = IIf(gToEmail2 = "", "", "cc=" & HttpUtility.UrlEncode(gToEmail2) & "&")

            Dim sLink As String = "mailto:" & HttpUtility.UrlEncode(gToEmail) & "?" & sCc & "subject=" & HttpUtility.UrlEncode(sSubject) & "&body=" & HttpUtility.UrlEncode(sBody)

            ' UrlEncode turns spaces into "+" and encodes a literal "+" as %2B, so this replace
            ' changes only spaces: "Hi there" becomes "Hi+there" and then "Hi%20there".
            sLink = Replace(sLink, "+", "%20")

            Process.Start(sLink)

        End If

    End Sub

    ''' <summary>
    ''' Opens an email to up to two addresses with no report and no stored email text. If only the
    ''' second address is set, it becomes the sole To. If both are empty, nothing happens and the
    ''' globals are left unchanged.
    ''' </summary>
    Public Sub pr_run_email(ByVal sEmailAddr1 As String, ByVal sEmailAddr2 As String, ByVal iCustNo As Integer)
        If sEmailAddr1 <> "" Then
            gToEmail = sEmailAddr1
            gToEmail2 = sEmailAddr2
        ElseIf sEmailAddr2 <> "" Then
            gToEmail = sEmailAddr2
            gToEmail2 = ""
        Else
            Exit Sub
        End If
        ' These resets stop a previous report, booking or stored email from leaking into this
        ' message.
        gReport = ""
        gEmailCustNo = iCustNo
        gEmailBkNo = 0

        gBkNoList.Clear()
        gCustNoList.Clear()
        gPetNoList.Clear()

        gEmailNo = 0

        If gPrefs(661) <> "O" Then
            If gPrefs(661) = "D" Then
                frmXEmail.ShowDialog()
            ElseIf gPrefs(661) = "T" Then

                pr_thunderbird("")

            Else
                pr_outlook("")
            End If
        Else
            pr_history("Email Client", "None", gToEmail, "", "", "")

            Dim sLink As String = "mailto:" & HttpUtility.UrlEncode(gToEmail)
            If gToEmail2 <> "" Then
                sLink = sLink & "?cc=" & HttpUtility.UrlEncode(gToEmail2)
            End If

            Process.Start(sLink)
        End If
    End Sub

    ''' <summary>
    ''' Escapes double quotes for a Windows command-line argument. A quote preceded by n backslashes
    ''' gets n+1 more backslashes before it. For example, a"b becomes a\"b, and a\"b becomes a\\\"b.
    ''' Nothing is returned unchanged.
    ''' </summary>
    Private Function fn_tb_arg(ByVal sValue As String) As String
        If sValue Is Nothing Then
            Return sValue
        End If
        Dim sb As New System.Text.StringBuilder()
        Dim iSlashes As Integer = 0
        For Each c As Char In sValue
            If c = "\"c Then
                iSlashes += 1
            Else
                If c = Chr(34) Then
                    sb.Append("\"c, iSlashes + 1)
                End If
                iSlashes = 0
            End If
            sb.Append(c)
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Returns SQL for one booking's invoice lines. Service items and extra charges are joined with
    ''' UNION ALL, so the columns must line up by position. Extra rows supply an empty peak and a
    ''' discount of 0. Result columns take their names from the first select; for example, service
    ''' rows show "Wash (Rex)" as serviceextra.
    ''' </summary>
    Private Function fn_sql_invoice(ByVal iBkNo As Integer) As String
        Dim sSQL As String

        sSQL = "select tblbooking.*, tblcustomer.*, srv_desc + ' (' + pet_name + ')' as serviceextra, ii_peak, ii_rate as rateamt, ii_quantity as numunits, ii_net_amt as costamt, ii_disc from tblpet, tblinvitem, tblbooking, tblservice, tblcustomer where ii_srv_no = srv_no and ii_bk_no=bk_no and ii_pet_no=pet_no and bk_no = " & iBkNo & " and bk_cust_no=cust_no union all "
        sSQL = sSQL & "select tblbooking.*, tblcustomer.*, ie_desc,'' as ii_peak, ie_unit_price, ie_quantity, ie_total, 0 from tblinvextra, tblbooking, tblcustomer where ie_bk_no = bk_no and bk_no = " & iBkNo & " and bk_cust_no=cust_no"

        fn_sql_invoice = sSQL

    End Function

    ''' <summary>
    ''' Lists the dates of one booking as text, separated by tabs, with a line break after every
    ''' ninth date. Ten dates give nine on the first line and the tenth on the next. Known types get
    ''' a heading line. Any other type returns the dates without a heading, and a booking with no
    ''' dates returns an empty string.
    ''' </summary>
    Private Function fn_diary_dates(ByVal iBkNo As Integer, ByVal sBkType As String) As String
        Dim sDates As String = ""
        Dim rs As System.Data.OleDb.OleDbDataReader
        Dim i As Integer = 1
        Dim sSQL As String

        ' Training dates come from the course's training days, matched on both the course and
        ' instance numbers, rather than from the diary.
        If sBkType = "T" Then
            sSQL = "select td_date from tblbooking, tbltrainday where bk_no=" & iBkNo & " and bk_type='T' and bk_tr_no=td_tr_no and bk_ti_no=td_ti_no order by 1"
        Else
            sSQL = "select distinct d_date from tblbooking, tbldiary where bk_no=" & iBkNo & " and bk_type='" & Replace(sBkType, "'", "''") & "' and d_bk_no = bk_no order by 1"
        End If
        rs = fn_select_nested(sSQL)
        While rs.Read()
            sDates = sDates & rs.Item(0)
            If i Mod 9 = 0 Then
                sDates = sDates & vbCrLf
            Else
                sDates = sDates & vbTab
            End If
            i = i + 1
        End While
        rs.Close()
        If sDates <> "" Then
            Select Case sBkType
                Case "T"
                    sDates = vbCrLf & "Training Dates:" & vbCrLf & sDates
                Case "G"
                    sDates = vbCrLf & "Grooming Dates:" & vbCrLf & sDates
                Case "H"
                    sDates = vbCrLf & "Hydro Dates:" & vbCrLf & sDates
                Case "W"
                    sDates = vbCrLf & "Walking Dates:" & vbCrLf & sDates
                Case "P"
                    sDates = vbCrLf & "Day Camp Dates:" & vbCrLf & sDates
            End Select
        End If

        fn_diary_dates = sDates

    End Function

End Module
End Namespace
