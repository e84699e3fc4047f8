' Applies per-report options to DevExpress reports and then runs them. pr_check_report_options
' reads a report's row from tblreport into globals and, when translation is on, fills alTrans from
' tbltranslate, which pr_translate_report then applies to label and table-cell text. Page, scale,
' colour and watermark settings are read from the ini file and temp XML files by
' pr_get_report_defaults and written back by pr_set_report_defaults. xLastReport remembers the
' report whose settings are not yet saved. pr_show_report ties these together: it loads the
' defaults, prints, previews or exports, then saves the settings again.
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraPrinting.Drawing

Namespace PA
Partial Public Module reports

    'constants hold locations for filing a report (to match the group index when sorting screens)

    Private Sub pr_trans_recur(ByVal c As XRControl)

        ' Walks the control tree depth first and rewrites text only on leaf controls that are
        ' XRLabel or XRTableCell; a control that has children is never translated itself.
        Dim ctl As XRControl
        Dim i As Integer
        Dim iIndex As Integer
        Dim str As String

        If c.HasChildren Then
            For Each ctl In c.Controls
                pr_trans_recur(ctl)
            Next ctl
        Else
            iIndex = 0
            If TypeOf c Is XRLabel Or TypeOf c Is XRTableCell Then
                ' Rules run in alTrans order, and each rule sees the text as changed by the rules
                ' before it.
                For i = 0 To alTrans.Count - 1
                    ' An exact rule replaces the whole text only when it equals trans_from, and it
                    ' stops all further rules for this control.
                    If alTrans(i).trans_match = "Exact Match" Then
                        If c.Text = alTrans(i).trans_from Then
                            c.Text = alTrans(i).trans_to
                            Exit For
                        End If
                    Else
                        iIndex = InStr(c.Text, alTrans(i).trans_from)
                        If iIndex > 0 Then
                            str = c.Text
                            ' Splices the text around the match: for "Dog Food", InStr gives 1,
                            ' Left(...,0) is "", and Mid from 1+3=4 gives " Food", so the result
                            ' is "Chien Food".
                            c.Text = Left(c.Text, iIndex - 1) & alTrans(i).trans_to & Mid(c.Text, iIndex + Len(alTrans(i).trans_from))
                        End If
                    End If
                Next
            End If
        End If

    End Sub

    Public Sub pr_translate_report(ByVal xrep As XtraReport)
        Dim band As Band, ctl As XRControl

        ' Only the top-level controls of each band are passed in; pr_trans_recur reaches the
        ' nested ones.
        For Each band In xrep.Bands
            For Each ctl In band.Controls
                pr_trans_recur(ctl)
            Next
        Next

    End Sub

    Private Sub pr_load_translations()
        Dim rd As OleDb.OleDbDataReader

        ' The list is cleared first, so repeated loads replace the rules instead of adding
        ' duplicates.
        alTrans.Clear()

        rd = common.fn_select("select * from tbltranslate")
        While rd.Read
            alTrans.Add(New TranslateRecord(rd("trans_from"), rd("trans_to"), rd("trans_match")))
        End While
        rd.Close()

    End Sub

    Public Sub pr_check_report_options(ByVal sRepName As String)

        'get file settings for this report (and reset when no options)
        Dim rd As OleDb.OleDbDataReader
        ' Single quotes in the name are doubled so that the name stays inside the SQL string
        ' literal.
        rd = common.fn_select("select rep_header, rep_email_no, rep_translate, rep_timestamp from tblreport where rep_name='" & Replace(sRepName, "'", "''") & "'")
        If rd.Read Then
            gEmailNo = rd("rep_email_no")
            gHeader = rd("rep_header")
            gTranslate = rd("rep_translate") = "Y"
            gTimestamp = rd("rep_timestamp") = "Y"
        Else
            gEmailNo = 0
            gHeader = "<none>"
            gTranslate = False
            gTimestamp = False
        End If
        rd.Close()

        ' The printer comes from the ini file's Global section under the key "PA_printer_"
        ' followed by the report name, not from the database.
        gPrinter = inifile.fn_ini_read("Global", "PA_printer_" + sRepName)

        'if non-english report then load translations and do translation or just clear
        alTrans.Clear()

        ' alTrans is always emptied above, so a report with translation off runs
        ' pr_translate_report with no rules.
        If gTranslate Then
            pr_load_translations()
        End If

        'clear and reports lists
        gBkNoList.Clear()
        ' The number lists are reset each time report options are checked, so they start empty for
        ' this report.
        gCustNoList.Clear()
        gPetNoList.Clear()

    End Sub

    'when page settings are changed for a report then remember new settings
    Public Sub pr_page_settings_change(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The sender must be a PrintingSystemBase; the section name matches the one
        ' pr_get_report_defaults reads for type "PetAdmin" when the name equals the document name.
        Dim psys As PrintingSystemBase = sender
        Dim doc_name As String = psys.Document.Name
        inifile.pr_ini_write("Reports_PetAdmin_" & doc_name, "Landscape", psys.PageSettings.Landscape)
        inifile.pr_ini_write("Reports_PetAdmin_" & doc_name, "PaperKind", psys.PageSettings.PaperKind)
    End Sub

    'save new margins for report when changed 
    Public Sub pr_margin_change(ByVal sender As Object, ByVal e As MarginsChangeEventArgs)

        Dim psys As PrintingSystemBase = sender
        ' The margin value is stored as an Integer.
        Dim iSide As Integer = e.Value
        Dim doc_name As String = psys.Document.Name
        Select Case e.Side
            Case MarginSide.Top
                ' Margins go to the section "Reports_" plus the document name, which
                ' fn_report_margins reads back through the report's Name.
                inifile.pr_ini_write("Reports_" & doc_name, "margin_top", iSide)
            Case MarginSide.Left
                inifile.pr_ini_write("Reports_" & doc_name, "margin_left", iSide)
            Case MarginSide.Right
                inifile.pr_ini_write("Reports_" & doc_name, "margin_right", iSide)
            Case MarginSide.Bottom
                inifile.pr_ini_write("Reports_" & doc_name, "margin_bottom", iSide)
        End Select

    End Sub

    'get margins for report
    Public Function fn_report_margins(ByVal xrep As XtraReport) As System.Drawing.Printing.Margins

        ' Starts from the report's designed margins, so any side without a saved value keeps its
        ' design value.
        Dim iLeft As Decimal = xrep.Margins.Left
        Dim iRight As Decimal = xrep.Margins.Right
        Dim iTop As Decimal = xrep.Margins.Top
        Dim iBottom As Decimal = xrep.Margins.Bottom
        Dim i As Integer
        i = 0

        Dim str As String = ""
        str = inifile.fn_ini_read("Reports_" & xrep.Name, "margin_top")
        If IsNumeric(str) Then
            ' Only a numeric value above zero overrides a side; blank, non-numeric, zero or
            ' negative values are ignored. For example, "40" sets top to 40, and "12.6" is rounded
            ' by CInt to 13.
            If CInt(str) > 0 Then iTop = CInt(str)
        End If
        str = inifile.fn_ini_read("Reports_" & xrep.Name, "margin_left")
        If IsNumeric(str) Then
            If CInt(str) > 0 Then iLeft = CInt(str)
        End If
        str = inifile.fn_ini_read("Reports_" & xrep.Name, "margin_right")
        If IsNumeric(str) Then
            If CInt(str) > 0 Then iRight = CInt(str)
        End If
        str = inifile.fn_ini_read("Reports_" & xrep.Name, "margin_bottom")
        If IsNumeric(str) Then
            If CInt(str) > 0 Then iBottom = CInt(str)
        End If

        ' The Margins constructor takes the order left, right, top, bottom, which differs from the
        ' order in which the sides are read.
        Return New System.Drawing.Printing.Margins(iLeft, iRight, iTop, iBottom)

    End Function

    'set the logo address and size, assume right orientation, consider centre orientation?
    Public Sub pr_report_logo(ByVal logo As DevExpress.XtraReports.UI.XRPictureBox, ByVal iWidth As Integer)

        Dim file_path As String = preferences.gPrefs(50)

        Try
            ' The logo is placed only when the report header option is "logo" and a path is set in
            ' gPrefs(50).
            If gHeader = "logo" And file_path <> "" Then
                'if file path doesn't exist then look templates
                If Not System.IO.File.Exists(file_path) Then
                    Dim template_folder As String = common.fn_folder("logo")
                    Dim file_name = System.IO.Path.GetFileName(file_path)
                    file_path = template_folder & "\" & file_name
                End If
                Dim Image As System.Drawing.Image = System.Drawing.Image.FromFile(file_path)
                logo.Image = Image
                Dim G As Graphics = frmXMainMDI.CreateGraphics
                Dim iLogoWidth As Integer = Image.Width
                Dim sngLogowidth As Single
                sngLogowidth = iLogoWidth
                G.Dispose()
                ' Alignment comes from gPrefs(51). With iWidth 650 and an image 200 wide, "Right"
                ' gives x 450 and "Centre" gives 325 - 100 = 225; any other value leaves the
                ' position unchanged.
                If preferences.gPrefs(51) = "Right" Then
                    logo.LocationF = New System.Drawing.PointF(iWidth - sngLogowidth, 0)
                ElseIf preferences.gPrefs(51) = "Centre" Then
                    logo.LocationF = New System.Drawing.PointF(iWidth / 2 - sngLogowidth / 2, 0)
                End If
            End If
        Catch ex As Exception
            MsgBox("There is a problem accessing the logo file: " & vbNewLine & file_path, MsgBoxStyle.Information)
        End Try

    End Sub

    'report list options
    Public Sub pr_load_report_locations(ByVal lst As DevExpress.XtraEditors.CheckedListBoxControl, ByVal bRTF As Boolean, ByVal bCustom As Boolean, ByVal bEmail As Boolean)
        lst.Items.Clear()
        ' Each entry pairs a numeric id with a caption; ids such as 67, 70 and 80 keep the same
        ' number whether the full or the MSW caption is shown.
        lst.Items.Add(New common.comboPair(65, "Check In"))
        If bRTF Then lst.Items.Add(New common.comboPair(82, SCREEN_CHECK_IN_ALL_PETS))
        If bRTF Then lst.Items.Add(New common.comboPair(81, SCREEN_CHECK_IN_ALL_BOOKINGS))
        lst.Items.Add(New common.comboPair(66, "Check Out"))
        If bRTF Then lst.Items.Add(New common.comboPair(83, SCREEN_CHECK_OUT_ALL_PETS))
        If bRTF Then lst.Items.Add(New common.comboPair(84, SCREEN_CHECK_OUT_ALL_BOOKINGS))
        ' RTF or email lists get two filing-bookings entries, 67 and 85; otherwise a single
        ' MSW-captioned entry reuses id 67.
        If bRTF Or bEmail Then
            lst.Items.Add(New common.comboPair(67, SCREEN_FILING_BOOKINGS))
            lst.Items.Add(New common.comboPair(85, SCREEN_FILING_BOOKINGS_P))
        Else
            lst.Items.Add(New common.comboPair(67, SCREEN_FILING_BOOKINGS_MSW))
        End If
        lst.Items.Add(New common.comboPair(68, SCREEN_FILING_CUSTOMERS))
        lst.Items.Add(New common.comboPair(69, SCREEN_FILING_PETS))
        If bRTF Or bEmail Then
            lst.Items.Add(New common.comboPair(70, SCREEN_FILING_INVOICES))
            lst.Items.Add(New common.comboPair(87, SCREEN_FILING_INVOICES_P))
        Else
            lst.Items.Add(New common.comboPair(70, SCREEN_FILING_INVOICES_MSW))
        End If
        lst.Items.Add(New common.comboPair(71, SCREEN_FILING_ADHOCS))
        lst.Items.Add(New common.comboPair(72, SCREEN_FILING_PAYMENTS))
        lst.Items.Add(New common.comboPair(73, SCREEN_FILING_VETS))
        lst.Items.Add(New common.comboPair(74, SCREEN_FILING_DAILY_VIEW))
        lst.Items.Add(New common.comboPair(75, SCREEN_FILING_ADDRESS))
        ' Entries 76 to 79 appear only when bCustom is set.
        If bCustom Then lst.Items.Add(New common.comboPair(76, SCREEN_TODO_TASKS))
        If bCustom Then lst.Items.Add(New common.comboPair(77, SCREEN_TODO_SERVICES))
        If bCustom Then lst.Items.Add(New common.comboPair(78, SCREEN_TODO_MOVEMENTS))
        If bCustom Then lst.Items.Add(New common.comboPair(79, SCREEN_REPORTS_CUSTOM))
        If bRTF Or bEmail Then
            lst.Items.Add(New common.comboPair(80, SCREEN_INVOICE_DETAILS))
            lst.Items.Add(New common.comboPair(88, SCREEN_INVOICE_DETAILS_P))
        Else
            lst.Items.Add(New common.comboPair(80, SCREEN_INVOICE_DETAILS_MSW))
        End If
        lst.Items.Add(New common.comboPair(49, SCREEN_PAYMENT_LIST))
    End Sub

    'load windows defined report and open in preview mode 
    Public Function fn_show_RTF_report(ByVal sReportName As String, ByVal sFileName As String, Optional ByVal sPrinter As String = "") As XtraRTF
        Dim rt As New DevExpress.XtraRichEdit.RichEditControl
        ' The RichEditControl serves only to read the file's RTF text and first-section page
        ' setup; it is disposed once these are copied.
        rt.LoadDocument(sFileName)

        Dim rtf As New XtraRTF()
        rtf.DataSource = Nothing
        rtf.DataMember = Nothing
        rtf.Tag = Nothing

        'if printer is chosen then use it else use default printer
        If sPrinter <> "<default>" Then rtf.PrinterName = sPrinter

        ' Paper size and orientation are taken from the first section only.
        rtf.PaperKind = rt.Document.Sections(0).Page.PaperKind
        rtf.Landscape = rt.Document.Sections(0).Page.Landscape

        ' Dividing by 3 converts the editor's default units of 1/300 inch to the report's
        ' hundredths of an inch; for example, a 1-inch margin of 300 becomes 100.
        rtf.Margins = New System.Drawing.Printing.Margins(rt.Document.Sections(0).Margins.Left / 3, rt.Document.Sections(0).Margins.Right / 3, rt.Document.Sections(0).Margins.Top / 3, rt.Document.Sections(0).Margins.Bottom / 3)

        ' The RTF text is stored in gRTFText before CreateDocument runs.
        gRTFText = rt.RtfText
        rt.Dispose()

        ' The document is built here, so the caller receives a report ready to print or preview.
        rtf.CreateDocument()

        Return rtf

    End Function

    'load windows defined report and open in preview mode 
    Public Sub pr_show_RTF_report(ByVal sReportName As String, ByVal sFileName As String, ByVal sAction As String, Optional ByVal sPrinter As String = "")
        Dim rt As New DevExpress.XtraRichEdit.RichEditControl
        rt.LoadDocument(sFileName)

        Dim rtf As New XtraRTF()
        rtf.DataSource = Nothing
        rtf.DataMember = Nothing
        rtf.Tag = Nothing
        'if printer is chosen then use it else use default printer
        If sPrinter <> "<default>" Then rtf.PrinterName = sPrinter

        rtf.PaperKind = rt.Document.Sections(0).Page.PaperKind
        rtf.Landscape = rt.Document.Sections(0).Page.Landscape

        rtf.Margins = New System.Drawing.Printing.Margins(rt.Document.Sections(0).Margins.Left / 3, rt.Document.Sections(0).Margins.Right / 3, rt.Document.Sections(0).Margins.Top / 3, rt.Document.Sections(0).Margins.Bottom / 3)

        gRTFText = rt.RtfText
        rt.Dispose()

        rtf.CreateDocument()


        ' Same setup as fn_show_RTF_report, but the report is then handed to pr_show_report with
        ' type "RTF" for the requested action.
        pr_show_report("RTF", rtf, sReportName, sAction)

    End Sub

    Public Sub pr_get_report_defaults(ByVal typ As String, ByVal nam As String, ByVal rep As XtraReport)

        Dim str As String

        'save previous report settings
        Try
            ' When a different report is opened, the settings of the last one are saved first.
            ' Errors here are swallowed so that the new report still opens.
            If Not xLastReport Is Nothing Then
                If nam <> sLastReportName Then
                    pr_set_report_defaults(sLastReportType, sLastReportName, xLastReport)
                End If
            End If
        Catch ex As Exception

        End Try

        ' This report becomes the one whose settings pr_set_report_defaults will save later.
        sLastReportType = typ
        sLastReportName = nam
        xLastReport = rep

        ' Settings are read from the section "Reports_<type>_<name>", and each one is applied only
        ' when a value is stored.
        str = inifile.fn_ini_read("Reports_" & typ & "_" & nam, "AutoFitToPagesWidth")
        If str <> "" Then rep.PrintingSystem.Document.AutoFitToPagesWidth = CInt(str)
        str = inifile.fn_ini_read("Reports_" & typ & "_" & nam, "ScaleFactor")
        If str <> "" Then rep.PrintingSystem.Document.ScaleFactor = CSng(str)
        str = inifile.fn_ini_read("Reports_" & typ & "_" & nam, "PageBackColor")
        ' The colour is stored as an ARGB integer by the save routines.
        If str <> "" Then rep.PrintingSystem.Graph.PageBackColor = Color.FromArgb(CInt(str))

        str = inifile.fn_ini_read("Reports_" & typ & "_" & nam, "Landscape")
        If str <> "" Then rep.PrintingSystem.PageSettings.Landscape = CBool(str)
        str = inifile.fn_ini_read("Reports_" & typ & "_" & nam, "PaperKind")
        If str <> "" Then rep.PrintingSystem.PageSettings.PaperKind = CInt(str)

        Dim appdir As String = common.fn_folder("temp")
        Dim file As String = String.Format("{0}\watermark_{1}_{2}.xml", appdir, typ, nam)
        ' A watermark saved as XML in the temp folder is restored into the printing system and
        ' then copied onto the report itself.
        If System.IO.File.Exists(file) Then
            rep.PrintingSystem.Watermark.RestoreFromXml(file)
            rep.Watermark.CopyFrom(rep.PrintingSystem.Watermark)
        End If

    End Sub

    Public Sub pr_set_report_defaults(ByVal typ As String, ByVal nam As String, ByVal rep As XtraReport)

        ' Writes the same keys that pr_get_report_defaults reads, under the same section.
        inifile.pr_ini_write("Reports_" & typ & "_" & nam, "AutoFitToPagesWidth", rep.PrintingSystem.Document.AutoFitToPagesWidth)
        inifile.pr_ini_write("Reports_" & typ & "_" & nam, "ScaleFactor", rep.PrintingSystem.Document.ScaleFactor)
        inifile.pr_ini_write("Reports_" & typ & "_" & nam, "PageBackColor", rep.PrintingSystem.Graph.PageBackColor.ToArgb.ToString)

        inifile.pr_ini_write("Reports_" & typ & "_" & nam, "Landscape", rep.PrintingSystem.PageSettings.Landscape)
        inifile.pr_ini_write("Reports_" & typ & "_" & nam, "PaperKind", rep.PrintingSystem.PageSettings.PaperKind)

        Dim appdir As String = common.fn_folder("temp")
        Dim file As String = String.Format("{0}\watermark_{1}_{2}.xml", appdir, typ, nam)
        ' A watermark with no text and no image deletes any saved file, so an old watermark is not
        ' restored later.
        If rep.PrintingSystem.Watermark.Text = "" And rep.PrintingSystem.Watermark.Image Is Nothing Then
            If System.IO.File.Exists(file) Then
                System.IO.File.Delete(file)
            End If
        Else
            rep.PrintingSystem.Watermark.SaveToXml(file)
        End If

        ' Clearing xLastReport stops pr_get_report_defaults from saving this report a second time.
        xLastReport = Nothing

    End Sub

    Public Sub pr_new_set_report_defaults(ByVal typ As String, ByVal ps As PrintingSystemBase)

        Dim nam As String

        ' The section name comes from the printing system's document name rather than from a
        ' passed-in name.
        nam = ps.Document.Name

        inifile.pr_ini_write("Reports_" & typ & "_" & nam, "AutoFitToPagesWidth", ps.Document.AutoFitToPagesWidth)
        inifile.pr_ini_write("Reports_" & typ & "_" & nam, "ScaleFactor", ps.Document.ScaleFactor)
        inifile.pr_ini_write("Reports_" & typ & "_" & nam, "PageBackColor", ps.Graph.PageBackColor.ToArgb.ToString)

        inifile.pr_ini_write("Reports_" & typ & "_" & nam, "Landscape", ps.PageSettings.Landscape)
        inifile.pr_ini_write("Reports_" & typ & "_" & nam, "PaperKind", ps.PageSettings.PaperKind)

        Dim appdir As String = common.fn_folder("temp")
        Dim file As String = String.Format("{0}\watermark_{1}_{2}.xml", appdir, typ, nam)
        If ps.Watermark.Text = "" And ps.Watermark.Image Is Nothing Then
            If System.IO.File.Exists(file) Then
                System.IO.File.Delete(file)
            End If
        Else
            ps.Watermark.SaveToXml(file)
        End If

        xLastReport = Nothing

    End Sub

    'load windows defined report and open in preview mode
    Public Sub pr_show_report(ByVal sRepType As String, ByVal xrep As XtraReport, ByVal sName As String, ByVal sAction As String)

        ' Sets gReport to the name of the report being shown.
        gReport = sName

        ' The PrintControl is bound to the report's printing system, and the email, export and
        ' print command handlers are added to it before any command runs.
        Dim prt As New DevExpress.XtraPrinting.Control.PrintControl()
        prt.PrintingSystem = xrep.PrintingSystem
        xrep.PrintingSystem.AddCommandHandler(New SendEmailHandler)
        xrep.PrintingSystem.AddCommandHandler(New ExportHandler)
        xrep.PrintingSystem.AddCommandHandler(New PrintHandler)
        xrep.PrintingSystem.ShowPrintStatusDialog = False

        ' RTF reports whose name contains "(all)" skip loading saved defaults. PetAdmin reports
        ' are keyed by xrep.Name, and other reports by sName.
        If sRepType = "RTF" And InStr(sName, "(all)") > 0 Then
        Else
            pr_get_report_defaults(sRepType, IIf(sRepType = "PetAdmin", xrep.Name, sName), xrep)
        End If
        If sAction = "Print" Then
            xrep.PrintingSystem.ExecCommand(PrintingSystemCommand.Print)
        ElseIf sAction = "Print x 2" Then
            xrep.PrintingSystem.ExecCommand(PrintingSystemCommand.Print)
            xrep.Print()
        ElseIf sAction = "Preview" Then
            xrep.ShowPreviewDialog()
        Else
            xrep.PrintingSystem.ExecCommand(PrintingSystemCommand.ExportPdf)
        End If
        ' Settings are always saved after the action, including for "(all)" RTF reports. Because
        ' the preview dialog is modal, changes made in the preview are captured.
        pr_set_report_defaults(sRepType, IIf(sRepType = "PetAdmin", xrep.Name, sName), xrep)

    End Sub

End Module
End Namespace
