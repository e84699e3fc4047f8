' Fills RTF report templates with database values for a booking, customer and pet, then shows,
' prints or emails the result. pr_dump_data_all writes every value to a temporary text data file
' through pr_dump and the pr_dump_* writers. It then hands the template path, data file path and
' log path to a native parse routine. pr_RTF_picture runs next and swaps fixed-size images in the
' merged file for pet photos collected during the dump. The public entry points copy the template
' to a temp file, run these two steps in that order, and pass the file to the viewers in reports;
' fn_scan_email runs the same merge over email text.
Imports System.IO
Imports System.Globalization
Imports DevExpress.XtraRichEdit.Services
Imports DevExpress.XtraRichEdit.API.Native

Namespace PA
''' <summary>
''' Holds the merge logic plus module-level state that pr_dump_data_all resets on each call: the
''' date and time strings and the pet image list. pr_dump and pr_RTF_picture read that state later,
''' so the dump must finish before pictures are replaced.
''' </summary>
Module msword
    ''' <summary>
    ''' List names written after the "*!L!*" marker in the data file, so that repeating rows are
    ''' grouped under a name. C_DATELIST also switches pr_dump into its day-by-day expansion.
    ''' </summary>
    Const C_PETLIST = "petlist"
    Const C_ITEMLIST = "itemlist"
    Const C_EXTRALIST = "extralist"
    Const C_PAYLIST = "paylist"
    Const C_BOOKINGLIST = "bookinglist"
    Const C_INNOCLIST = "innoclist"
    Const C_SERVICELIST = "servicelist"
    Const C_WEIGHTLIST = "weightlist"
    Const C_SCORELIST = "scorelist"
    Const C_DATELIST = "datelist"
    Const C_DAYNIGHTLIST = "daynightlist"

    ''' <summary>
    ''' Native merge routines, each taking the template RTF path, the data file path and the log
    ''' file path as ANSI strings. pr_dump_data_all picks one of the three by the legacy flag and
    ''' the process bitness; the integer result is stored but not checked.
    ''' </summary>
    Public Declare Ansi Function parsemsword_RTF Lib "PA_RTF.dll" (<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByRef x As String, <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByRef y As String, <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByRef z As String) As Integer
    Public Declare Ansi Function parsemsword_RTF_64 Lib "PA_RTF_64.dll" (<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByRef x As String, <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByRef y As String, <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByRef z As String) As Integer
    Private Declare Ansi Function parse_msword Lib "papmsword.dll" Alias "_parsemsword@12" (<Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByRef rtffile As String, <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByRef datafile As String, <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPStr)> ByRef logfile As String) As Integer

    ''' <summary>
    ''' Date and time texts in the current culture, set once per pr_dump_data_all call, so every
    ''' list in one merge carries the same timestamp.
    ''' </summary>
    Dim sDateLong As String = ""
    Dim sDateShort As String = ""
    Dim sTimeLong As String = ""
    Dim sTimeShort As String = ""
    Dim sDayLong As String
    Dim sDayShort As String
    ''' <summary>
    ''' Pet image paths, one per pet_no row of each C_PETLIST dump, in row order. pr_RTF_picture
    ''' uses them in this order to fill the replaceable images. sPetImageFile holds the image path
    ''' of the single pet from the pet query.
    ''' </summary>
    Dim aPetImageFile As New ArrayList
    Dim sPetImageFile As String

    ''' <summary>
    ''' Replaces images in the merged RTF that measure exactly 265 by 189 pixels. It first counts
    ''' them; if there is just one, the list is cut down to the single pet's image, so a one-image
    ''' template shows the chosen pet. For each listed file, the first matching image still in the
    ''' document is deleted and the file is inserted at the same position and size, then the
    ''' document is saved back to the same path. If a path is empty or can't be found, the image is
    ''' only deleted.
    ''' </summary>
    Private Sub pr_RTF_picture(sRTFFile As String)
        Dim docZoom As DevExpress.XtraRichEdit.RichEditControl
        Dim imageCollection As DevExpress.XtraRichEdit.API.Native.ReadOnlyDocumentImageCollection
        Dim iImageList As Global.System.Collections.Generic.List(Of Global.DevExpress.XtraRichEdit.API.Native.DocumentImage)
        Dim docImage As DevExpress.XtraRichEdit.API.Native.DocumentImage
        Dim documentImage As DevExpress.XtraRichEdit.API.Native.DocumentImage
        Dim sngSize As SizeF
        Dim iCount As Integer
        Dim sImageFile As String
        Dim aFileImages As New Global.System.Collections.Generic.List(Of Image)

        If Not File.Exists(sRTFFile) Then
            Exit Sub
        End If

        docZoom = New DevExpress.XtraRichEdit.RichEditControl
        docZoom.LoadDocument(sRTFFile)

        imageCollection = docZoom.Document.Images
        iImageList = imageCollection.Get(docZoom.Document.Range)
        ' Counting pass only; no changes are made to the document here.
        iCount = 0
        For Each docImage In iImageList
            If docImage.Image.SizeInPixels.Height = 189 And docImage.Image.SizeInPixels.Width = 265 Then
                iCount += 1
            End If
        Next

        If iCount = 1 Then
            aPetImageFile.Clear()
            aPetImageFile.Add(sPetImageFile)
        End If

        For Each sImageFile In aPetImageFile
            ' The image collection is read again on each outer pass because the previous pass
            ' deleted and inserted images.
            imageCollection = docZoom.Document.Images
            iImageList = imageCollection.Get(docZoom.Document.Range)
            For Each docImage In iImageList
                If docImage.Image.SizeInPixels.Height = 189 And docImage.Image.SizeInPixels.Width = 265 Then
                    docZoom.BeginUpdate()
                    ' Size and start position are taken before Delete, because the range no longer
                    ' exists afterwards.
                    sngSize = docImage.Size
                    Dim position As DevExpress.XtraRichEdit.API.Native.DocumentPosition = docImage.Range.Start
                    docZoom.Document.Delete(docImage.Range)
                    If sImageFile <> "" Then
                        ' If the stored path is missing, the file name alone is searched for under
                        ' the photos folder, so photos can still be found after that folder has
                        ' moved.
                        If Not File.Exists(sImageFile) Then
                            Dim sTempImage As String = common.fn_find_file(common.fn_folder("photos"), Path.GetFileName(sImageFile))
                            If sTempImage <> "" Then
                                sImageFile = sTempImage
                            End If
                        End If

                        If File.Exists(sImageFile) Then
                            Dim iFileImage As Image = Image.FromFile(sImageFile)
                            ' Loaded images are kept in a list and disposed only after the control
                            ' is disposed, because the document may still use them until it is
                            ' saved.
                            aFileImages.Add(iFileImage)
                            documentImage = docZoom.Document.Images.Insert(position, iFileImage)
                            documentImage.Size = sngSize
                        End If
                    End If
                    docZoom.EndUpdate()
                    docZoom.SaveDocument()
                    ' Only one image is replaced per file; the next file takes the next matching
                    ' image still left in the document.
                    Exit For
                End If
            Next
        Next

        docZoom.Dispose()
        For Each oFileImage As Image In aFileImages
            oFileImage.Dispose()
        Next

    End Sub

    ''' <summary>
    ''' Merges booking, customer and pet data into email text, using the numbers held in
    ''' reports.gEmailBkNo, gEmailCustNo and gEmailPetNo. Text is merged only if it contains both
    ''' "&lt;" and "&gt;"; otherwise it is returned unchanged. The text goes through a temp RTF
    ''' file, so the result is the plain text of the merged document.
    ''' </summary>
    Public Function fn_scan_email(sEmailText As String) As String
        Dim sTempRTFEmail As String
        Dim docZoom As DevExpress.XtraRichEdit.RichEditControl

        fn_scan_email = sEmailText

        If InStr(sEmailText, "<") > 0 And InStr(sEmailText, ">") > 0 Then
            sTempRTFEmail = common.fn_folder("temp") + "\tempemail.rtf"
            ' An old temp file is removed first so that stale content is never reloaded.
            If File.Exists(sTempRTFEmail) Then File.Delete(sTempRTFEmail)
            docZoom = New DevExpress.XtraRichEdit.RichEditControl
            docZoom.Text = sEmailText
            docZoom.SaveDocument(sTempRTFEmail, DevExpress.XtraRichEdit.DocumentFormat.Rtf)
            pr_dump_data_all(sTempRTFEmail, reports.gEmailBkNo, reports.gEmailCustNo, reports.gEmailPetNo)
            ' The file is loaded again after the merge, because the native routine works on the
            ' file and not on the control.
            docZoom.LoadDocument(sTempRTFEmail)
            fn_scan_email = docZoom.Text
            docZoom.Dispose()
        End If

    End Function
    ''' <summary>
    ''' Builds one report from the tblrtf row named sReportName. The template is copied to
    ''' temp\temprtf.rtf, merged with pr_dump_data_all, has its images replaced, and is then shown
    ''' by the advanced viewer when rtf_advanced is "Y", otherwise by the standard viewer. A zero or
    ''' negative number means that entity is left out, unless the customer can be derived from the
    ''' booking or pet.
    ''' </summary>
    Public Sub pr_create_RTF_report(ByVal sReportName As String, ByVal iBkNo As Integer, ByVal iCustNo As Integer, ByVal iPetNo As Integer, ByVal sAction As String)

        Dim iReader As OleDb.OleDbDataReader
        Dim sTemplateFile As String
        Dim sNewFile As String
        Dim sPrinter As String
        Dim sAdvanced As String

        ' Single quotes in the name are doubled so that the name stays a valid SQL string literal.
        iReader = common.fn_select("select * from tblrtf where rtf_name='" & Replace(sReportName, "'", "''") & "'")
        iReader.Read()
        sTemplateFile = iReader("rtf_path")
        sAdvanced = iReader("rtf_advanced")
        Dim iRTFNo As Integer = iReader("rtf_no")
        reports.gEmailNo = iReader.Item("rtf_email_no")
        iReader.Close()
        If Not File.Exists(sTemplateFile) Then
            MsgBox("Cannot find RTF report: " & sTemplateFile, MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' The report number lists in reports are cleared before each new report.
        reports.gBkNoList.Clear()
        reports.gCustNoList.Clear()
        reports.gPetNoList.Clear()

        sNewFile = common.fn_folder("temp") + "\temprtf.rtf"
        ' File.Copy does not overwrite, so a leftover temp file must be deleted first.
        If File.Exists(sNewFile) Then File.Delete(sNewFile)
        File.Copy(sTemplateFile, sNewFile)

        pr_dump_data_all(sNewFile, iBkNo, iCustNo, iPetNo)

        pr_RTF_picture(sNewFile)

        reports.pr_set_email_recipient(iBkNo, iCustNo, iPetNo)
        ' The printer is stored per report under the key "RTF_printer_" followed by rtf_no. For
        ' example, report 7 reads RTF_printer_7.
        sPrinter = inifile.fn_ini_read("Global", "RTF_printer_" & iRTFNo)
        If sAdvanced = "Y" Then
            reports.pr_show_RTF_advanced(sReportName, sNewFile, sAction, sPrinter)
        Else
            reports.pr_show_RTF_report(sReportName, sNewFile, sAction, sPrinter)
        End If
    End Sub
    ''' <summary>
    ''' Builds one combined report for every row of sSQL. Columns 0, 1 and 2 of that query must be
    ''' the booking, customer and pet numbers. Each row is merged into a fresh copy of the template
    ''' in the same temp file. Advanced reports are joined as RTF content in one editor control;
    ''' standard reports are joined by moving pages into the first XtraRTF report. If the query
    ''' returns no rows, nothing is shown.
    ''' </summary>
    Public Sub pr_create_RTF_report_all(ByVal sReportName As String, ByVal sSQL As String, ByVal sAction As String)

        Dim iReader As OleDb.OleDbDataReader
        Dim sTemplateFile As String
        Dim sNewFile As String
        Dim aBkNos As New ArrayList
        Dim aCustNos As New ArrayList
        Dim aPetNos As New ArrayList
        Dim sPrinter As String
        Dim sAdvanced As String

        iReader = common.fn_select("select * from tblrtf where rtf_name='" & Replace(sReportName, "'", "''") & "'")
        iReader.Read()
        sTemplateFile = iReader("rtf_path")
        sAdvanced = iReader("rtf_advanced")
        Dim iRTFNo As Integer = iReader("rtf_no")
        reports.gEmailNo = iReader.Item("rtf_email_no")
        iReader.Close()
        If Not File.Exists(sTemplateFile) Then
            MsgBox("Cannot find RTF report: " & sTemplateFile, MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        reports.gBkNoList.Clear()
        reports.gCustNoList.Clear()
        reports.gPetNoList.Clear()

        iReader = common.fn_select(sSQL)
        While iReader.Read
            aBkNos.Add(iReader(0))
            aCustNos.Add(iReader(1))
            aPetNos.Add(iReader(2))
        End While
        iReader.Close()

        ' Stays empty when there are no rows, which is how the advanced branch decides whether to
        ' save and show anything.
        sNewFile = ""
        sPrinter = inifile.fn_ini_read("Global", "RTF_printer_" & iRTFNo)
        If sAdvanced = "Y" Then

            Dim docZoomAll As DevExpress.XtraRichEdit.RichEditControl
            docZoomAll = New DevExpress.XtraRichEdit.RichEditControl
            For iLoop As Integer = 0 To aBkNos.Count - 1
                ' Every row reuses the same temp path. The merged content must therefore be loaded
                ' or appended into docZoomAll before the next pass deletes the file.
                sNewFile = common.fn_folder("temp") + "\temprtf.rtf"
                If File.Exists(sNewFile) Then File.Delete(sNewFile)
                File.Copy(sTemplateFile, sNewFile)
                pr_dump_data_all(sNewFile, aBkNos(iLoop), aCustNos(iLoop), aPetNos(iLoop))

                pr_RTF_picture(sNewFile)

                ' The first row's document becomes the base, and later rows are appended after it.
                If iLoop = 0 Then
                    docZoomAll.LoadDocument(sNewFile)
                Else
                    docZoomAll.Document.AppendDocumentContent(sNewFile, DevExpress.XtraRichEdit.DocumentFormat.Rtf)
                End If
            Next

            ' Recipient numbers are reset to zero because the combined report covers many records.
            reports.pr_set_email_recipient(0, 0, 0)
            If sNewFile <> "" Then
                ' The combined document is saved over the temp file, which last held only the
                ' final row.
                docZoomAll.SaveDocument(sNewFile, DevExpress.XtraRichEdit.DocumentFormat.Rtf)
                reports.pr_show_RTF_advanced(sReportName, sNewFile, sAction, sPrinter)
            End If
            docZoomAll.Dispose()
        Else

            Dim r As XtraRTF = Nothing
            Dim rTemp As XtraRTF = Nothing

            For iLoop As Integer = 0 To aBkNos.Count - 1
                sNewFile = common.fn_folder("temp") + "\temprtf.rtf"
                If File.Exists(sNewFile) Then File.Delete(sNewFile)
                File.Copy(sTemplateFile, sNewFile)
                pr_dump_data_all(sNewFile, aBkNos(iLoop), aCustNos(iLoop), aPetNos(iLoop))

                pr_RTF_picture(sNewFile)

                ' An empty action is passed so that each row's report is only built here; the
                ' combined report is shown once after the loop.
                rTemp = reports.fn_show_RTF_report(sReportName, sNewFile, "")
                If r Is Nothing Then
                    r = rTemp
                Else
                    r.Pages.AddRange(rTemp.Pages) ' Add Current Report Pages to Main Report. 
                End If
            Next

            reports.pr_set_email_recipient(0, 0, 0)
            If Not r Is Nothing Then
                ' "<default>" means the printer is left unset, so the report keeps its own
                ' default.
                If sPrinter <> "<default>" Then
                    r.PrinterName = sPrinter
                End If
                reports.pr_show_report("RTF", r, sReportName + " (all)", sAction)
            End If

        End If
    End Sub
    ''' <summary>
    ''' Only shows a message; none of the parameters are used.
    ''' </summary>
    Public Sub pr_create_MSW_report(ByVal sReportName As String, ByVal iBkNo As Integer, ByVal iCustNo As Integer, ByVal iPetNo As Integer)
        MsgBox("MS Word reports are no longer supported." + vbCrLf + _
               "Please contact LanreLix to get them converted to RTF.")
    End Sub

    ''' <summary>
    ''' Writes every merge field for the given booking, customer and pet to temp\msdata.txt, then
    ''' runs the native merge on sFilename. Sections run for each number above zero, in the order
    ''' pet, booking, customer, then booking-with-pet. The same field or list can be written more
    ''' than once, for example C_PETLIST from both the booking and customer sections. The writer is
    ''' closed in Finally before the native routine reads the file.
    ''' </summary>
    Private Sub pr_dump_data_all(ByVal sFilename As String, ByVal iBkNo As Integer, ByVal iCustNo As Integer, ByVal iPetNo As Integer)

        Dim sDataFile As String
        Dim sSQLdata As String
        Dim oFile As StreamWriter
        Dim sLogFile As String
        Dim iReader As OleDb.OleDbDataReader
        Dim sTable As String
        Dim iVetNo As Integer
        Dim iInsuranceNo As Integer
        Dim iRetCode As Integer
        Dim i As Integer
        Dim sStatus As String

        ' Resets the image state from the previous merge, because pr_dump adds to aPetImageFile as
        ' it goes.
        aPetImageFile.Clear()
        sPetImageFile = ""

        ' Formats in the current culture: D is long date, d is short date, T is long time, t is
        ' short time, dddd is the full day name and ddd is the short day name.
        sDateLong = String.Format("{0:D}", Today)
        sDateShort = String.Format("{0:d}", Today)
        sTimeLong = String.Format("{0:T}", Now)
        sTimeShort = String.Format("{0:t}", Now)
        sDayLong = String.Format("{0:dddd}", Today)
        sDayShort = String.Format("{0:ddd}", Today)

        sDataFile = common.fn_folder("temp") + "\msdata.txt"
        If File.Exists(sDataFile) Then File.Delete(sDataFile)
        oFile = New StreamWriter(sDataFile)
        ' The Finally closes the data file even when a query throws, so the file isn't left locked
        ' for the next merge.
        Try
        sLogFile = common.fn_folder("temp") + "\msdata.log"

        ' A missing customer number is taken from the booking, or else from the pet, so the
        ' customer section still runs. The booking lookup takes priority because it runs first.
        If iBkNo > 0 And iCustNo <= 0 Then
            iReader = common.fn_select("select bk_cust_no from tblbooking where bk_no=" & iBkNo.ToString)
            iReader.Read()
            iCustNo = iReader("bk_cust_no")
            iReader.Close()
        End If

        If iPetNo > 0 And iCustNo <= 0 Then
            iReader = common.fn_select("select pet_cust_no from tblpet where pet_no=" & iPetNo.ToString)
            iReader.Read()
            iCustNo = iReader("pet_cust_no")
            iReader.Close()
        End If

        If iPetNo > 0 Then
            ' Writes pet, customer, breed and species fields as single fields, and keeps the pet's
            ' image path for a one-image template.
            sSQLdata = "select * from tblpet, tblcustomer, tblbreed, tblspecies where pet_no = " & iPetNo.ToString & " and pet_cust_no=cust_no and pet_breed_no=breed_no and breed_spec_no=spec_no"
            pr_dump(sSQLdata, "", oFile)

            iReader = common.fn_select(sSQLdata)
            iReader.Read()
            iVetNo = iReader("pet_vet_no")
            iInsuranceNo = iReader("pet_pins_no")
            sPetImageFile = iReader("pet_image_file")
            iReader.Close()

            If iVetNo > 0 Then
                sSQLdata = "select * from tblvet where vet_no = " & iVetNo
                pr_dump(sSQLdata, "", oFile)
            Else
                ' When there is no vet, a row of empty vet columns is written, so the template's
                ' vet fields still get values.
                sSQLdata = "select '' as vet_no,'' as vet_practice_name,'' as vet_addr1,'' as vet_addr2, '' as vet_addr3, '' as vet_postcode,'' as vet_telno_1,'' as vet_telno_2,'' as vet_faxno,'' as vet_notes,'' as vet_addr2a,'' as vet_addr2b "
                pr_dump(sSQLdata, "", oFile)
            End If

            If iInsuranceNo > 0 Then
                sSQLdata = "select * from tblpetinsurer where pins_no = " & iInsuranceNo
                pr_dump(sSQLdata, "", oFile)
            Else
                sSQLdata = "select '' as pins_no,'' as pins_name,'' as pins_addr1,'' as pins_addr2, '' as pins_addr3, '' as pins_postcode,'' as pins_telno_1,'' as pins_telno_2,'' as pins_faxno,'' as pins_notes,'' as pins_addr2a,'' as pins_addr2b "
                pr_dump(sSQLdata, "", oFile)
            End If

            ' An empty gSQLServer selects Access syntax, where the dateadd interval is quoted; SQL
            ' Server takes the bare m.
            If gSQLServer = "" Then
                sSQLdata = "select dateadd('m',inn_duration_months, pi_innoculation_date) as expire, * from tblpetinnoculation, tblinnoculation where pi_inn_no=inn_no and pi_pet_no=" & iPetNo.ToString & " order by 1 desc"
            Else
                sSQLdata = "select dateadd(m,inn_duration_months, pi_innoculation_date) as expire, * from tblpetinnoculation, tblinnoculation where pi_inn_no=inn_no and pi_pet_no=" & iPetNo.ToString & " order by 1 desc"
            End If

            Dim sInnoc As String = ""
            Dim sInnocStatus As String = ""
            Dim sInnocAll As String = ""
            Dim sInnocExpire As String = ""
            sStatus = ""
            iReader = common.fn_select(sSQLdata)
            ' Rows come in descending expiry order, so sStatus and sInnocExpire end up holding the
            ' earliest expiry. For example, with one vaccination due in 30 days and another
            ' expired 10 days ago, the expired row is read last and t_inocs_status becomes
            ' "Expired".
            While iReader.Read()
                If ( _
                DateDiff("d", Today, iReader.Item("expire")) < 0 _
                ) Then
                    sStatus = "Expired"
                Else
                    sStatus = "OK"
                End If
                sInnocExpire = iReader.Item("expire")
                sInnoc = sInnoc & "(" & iReader.Item("inn_desc") & ")"
                sInnocStatus = sInnocStatus & "(" & iReader.Item("inn_desc") & " : " & sStatus & ")"
                sInnocAll = sInnocAll & "(" & iReader.Item("inn_desc") & " : " & sStatus & " : " & iReader.Item("expire") & ")"
            End While
            iReader.Close()
            ' With no vaccinations the expiry is written as an empty SQL literal rather than a
            ' date.
            If sInnocExpire <> "" Then
                sInnocExpire = common.fn_SQLdate(sInnocExpire)
            Else
                sInnocExpire = "''"
            End If
            ' The summary is written by selecting constants, so pr_dump formats it like any other
            ' row.
            sSQLdata = "select '" & sStatus & "' as t_inocs_status, " & sInnocExpire & " as t_inocs_expire, '" & Replace(sInnoc, "'", "''") & "' as t_inocs_n, '" & Replace(sInnocStatus, "'", "''") & "' as t_inocs_ns, '" & Replace(sInnocAll, "'", "''") & "' as t_inocs_nse "
            pr_dump(sSQLdata, "", oFile)

            sSQLdata = "select * from tblpet, tblcustomer, tblbooking, tblbookingitem, tblbreed, tblspecies where cust_no = bk_cust_no and pet_cust_no = cust_no and pet_no = " & iPetNo.ToString & " and bk_no=bi_bk_no and bi_pet_no=pet_no and pet_breed_no = breed_no and breed_spec_no = spec_no"
            pr_dump(sSQLdata, C_BOOKINGLIST, oFile)

            sSQLdata = "select * from tblpet, tblcustomer, tblpetinnoculation, tblinnoculation, tblbreed, tblspecies where pet_cust_no = cust_no and pet_no = " & iPetNo.ToString & " and pet_breed_no=breed_no and breed_spec_no=spec_no and pet_no = pi_pet_no and pi_inn_no = inn_no"
            pr_dump(sSQLdata, C_INNOCLIST, oFile)

            sSQLdata = "select * from tblpet, tblcustomer, tblpetweight, tblbreed, tblspecies where pet_cust_no = cust_no and pet_no = " & iPetNo.ToString & " and pet_breed_no=breed_no and breed_spec_no=spec_no and pet_no = pw_pet_no order by pw_date DESC"
            pr_dump(sSQLdata, C_WEIGHTLIST, oFile)

            sSQLdata = "select * from tblpet, tblcustomer, tblpetscore, tblscorevalue, tblscoretype, tblbreed, tblspecies where pet_cust_no = cust_no and pet_no = " & iPetNo.ToString & " and pet_breed_no=breed_no and breed_spec_no=spec_no and pet_no = ps_pet_no and ps_sv_no=sv_no and sv_st_no=st_no order by sv_value DESC"
            pr_dump(sSQLdata, C_SCORELIST, oFile)
        End If

        If iBkNo > 0 Then
            sSQLdata = "select * from tblbooking where bk_no=" & iBkNo.ToString
            iReader = common.fn_select(sSQLdata)
            iReader.Read()
            Dim sAllocated As String = iReader("bk_alloc")
            Dim dGrossAmt As Object = iReader("bk_gross_amt")
            Dim dateStart As DateTime = iReader("bk_start_date")
            ' Days are counted inclusively. For example, a start date three days before the end
            ' date gives 4 days, and a gross amount of 100 gives a calc_daily_rate of 25.
            Dim lTotalDays As Object = DateDiff(DateInterval.Day, iReader("bk_start_date"), iReader("bk_end_date")) + 1
            Dim iRunCount As Integer = 0
            iReader.Close()
            ' Allocated bookings count distinct occupied runs, leaving out ignored and gap rows.
            ' Otherwise the run counts booked for the start date are summed, and a NULL sum gives
            ' zero.
            If sAllocated = "Y" Then
                iReader = common.fn_select("select distinct ro_run_no from tblrunoccupancy where ro_bk_no=" & iBkNo.ToString & " and ro_ignore<>'Y' and ro_gap <> 'Y' ")
                While iReader.Read()
                    iRunCount = iRunCount + 1
                End While
            Else
                iReader = common.fn_select("select sum(br_count) from tblbkrun where br_bk_no=" & iBkNo.ToString & " and br_date=" & common.fn_SQLdate(dateStart))
                If iReader.Read() Then
                    iRunCount = IIf(IsDBNull(iReader(0)), 0, iReader(0))
                End If
            End If
            iReader.Close()
            pr_dump_integer("calc_runs", "", 1, oFile, iRunCount)
            pr_dump_currency("calc_daily_rate", "", 1, oFile, dGrossAmt / lTotalDays)

            If gPrefs(49) = "Y" Then
                ' Only the newest signature is used, because rows are ordered by sig_no descending
                ' and just the first is read.
                sSQLdata = "select * from tblsignature where sig_bk_no=" & iBkNo.ToString & " order by sig_no desc"
                iReader = common.fn_select(sSQLdata)
                If iReader.Read() Then
                    Dim sSoc As String = iReader("sig_socialisation")
                    Dim sPhoto As String = iReader("sig_photographed")
                    pr_dump_string("sig_socialisation", "", 1, oFile, sSoc)
                    pr_dump_string("sig_photographed", "", 1, oFile, sPhoto)
                    pr_dump_string("calc_soc", "", 1, oFile, IIf(sSoc = "Y", "SOC", ""))
                    pr_dump_string("calc_photo", "", 1, oFile, IIf(sPhoto = "Y", "FACE", ""))
                End If
                iReader.Close()
            End If

            ' The total count is needed beforehand so that the loop can tell when it reaches the
            ' last name.
            sSQLdata = "select count(pet_name) from tblbookingitem, tblpet where bi_pet_no=pet_no and bi_bk_no=" & iBkNo.ToString
            iReader = common.fn_select(sSQLdata)
            iReader.Read()
            Dim iRecCount As Integer = iReader(0)
            iReader.Close()
            sSQLdata = "select pet_name from tblbookingitem, tblpet where bi_pet_no=pet_no and bi_bk_no=" & iBkNo.ToString
            iReader = common.fn_select(sSQLdata)
            i = 0
            Dim sPetNames As String = ""
            Dim sPetNamesComma As String = ""
            Dim sPetNamesCommaAnd As String = ""
            ' Joins names three ways. With A, B and C: calc_pet_names_and is "A and B and C",
            ' calc_pet_names_comma is "A, B, C" and calc_pet_names_comma_and is "A, B and C". With
            ' two pets the second is the last, so the comma_and form is "A and B"; with one pet
            ' all three forms are just that name.
            While iReader.Read()
                If i = 0 Then
                    sPetNames = iReader("pet_name")
                    sPetNamesComma = iReader("pet_name")
                    sPetNamesCommaAnd = iReader("pet_name")
                ElseIf i < iRecCount - 1 Then
                    sPetNames = sPetNames & " and " & iReader("pet_name")
                    sPetNamesComma = sPetNamesComma & ", " & iReader("pet_name")
                    sPetNamesCommaAnd = sPetNamesCommaAnd & ", " & iReader("pet_name")
                Else
                    sPetNames = sPetNames & " and " & iReader("pet_name")
                    sPetNamesComma = sPetNamesComma & ", " & iReader("pet_name")
                    sPetNamesCommaAnd = sPetNamesCommaAnd & " and " & iReader("pet_name")
                End If
                i = i + 1
            End While
            iReader.Close()
            pr_dump_string("calc_pet_names_and", "", 1, oFile, sPetNames)
            pr_dump_string("calc_pet_names_comma", "", 1, oFile, sPetNamesComma)
            pr_dump_string("calc_pet_names_comma_and", "", 1, oFile, sPetNamesCommaAnd)

            sSQLdata = "select * from tblbooking, tblcustomer where bk_cust_no=cust_no and bk_no=" & iBkNo.ToString
            pr_dump(sSQLdata, "", oFile)

            ' The query is run here only to test for a row. If none is found, it is replaced with
            ' the empty-vet row before pr_dump runs it again.
            sSQLdata = "select tblvet.* from tblvet, tblbookingitem, tblpet where bi_pet_no=pet_no and pet_vet_no=vet_no and bi_bk_no=" & iBkNo.ToString
            iReader = common.fn_select(sSQLdata)
            If iReader.Read() = False Then
                sSQLdata = "select '' as vet_no,'' as vet_practice_name,'' as vet_addr1,'' as vet_addr2, '' as vet_addr3, '' as vet_postcode,'' as vet_telno_1,'' as vet_telno_2,'' as vet_faxno,'' as vet_notes,'' as vet_addr2a,'' as vet_addr2b "
            End If
            iReader.Close()
            pr_dump(sSQLdata, "", oFile)

            ' The right joins keep every item row even when the pet has no run on its check-in
            ' date or no vet, leaving those columns NULL.
            sSQLdata = "SELECT * from tblvet right join ( tblrun right join ( tblrunoccupancy right join ( select * from tblbooking, tblbookingitem, tblcustomer, tblpet, tblbreed, tblspecies, tblinvitem, tblservice where bk_no = bi_bk_no and bk_no=" & iBkNo.ToString & " and bk_cust_no=cust_no and bi_pet_no=pet_no and pet_spec_no=spec_no and pet_breed_no=breed_no and ii_bk_no=bk_no and ii_pet_no=pet_no and ii_srv_no=srv_no ) x on tblrunoccupancy.ro_bk_no=x.bk_no and tblrunoccupancy.ro_date=x.bi_checkin_date and tblrunoccupancy.ro_pet_no=x.pet_no ) on tblrun.run_no = tblrunoccupancy.ro_run_no ) on tblvet.vet_no = x.pet_vet_no"
            pr_dump(sSQLdata, C_ITEMLIST, oFile)


            sSQLdata = "select * from tblbooking, tblcustomer, tblinvextra where bk_cust_no=cust_no and bk_no=" & iBkNo.ToString & " and ie_bk_no=bk_no"
            pr_dump(sSQLdata, C_EXTRALIST, oFile)

            sSQLdata = "select * from tblbooking, tblcustomer, tblpayment where bk_cust_no=cust_no and pay_bk_no=bk_no and bk_no=" & iBkNo.ToString
            pr_dump(sSQLdata, C_PAYLIST, oFile)

            sSQLdata = "select distinct ro_date from tblrunoccupancy where ro_bk_no=" & iBkNo.ToString & " and ro_gap<>'Y' order by 1"
            pr_dump(sSQLdata, C_DAYNIGHTLIST, oFile)


            ' A per-booking temp table gathers each pet's vaccination summary. The first drop
            ' clears any leftover table, and its error is ignored because the table usually
            ' doesn't exist.
            sTable = common.fn_temptable()
            Try
                common.fn_sql_write("drop table " & sTable)
            Catch ex As Exception

            End Try
            If gSQLServer = "" Then
                sSQLdata = "create table " & sTable & "(t_pet_no long default 0,t_inocs_status varchar(15) default '',t_inocs_expire datetime, t_inocs_n memo,t_inocs_ns memo,t_inocs_nse memo)"
            Else
                sSQLdata = "create table " & sTable & "(t_pet_no int default 0,t_inocs_status nvarchar(15) default '',t_inocs_expire datetime, t_inocs_n nvarchar(max) default '',t_inocs_ns nvarchar(max) default '',t_inocs_nse nvarchar(max) default '')"
            End If
            common.fn_sql_write(sSQLdata)

            ' One row per pet in the booking, with the text columns at their defaults, so the
            ' updates below can append to them.
            sSQLdata = "insert into " & sTable & " (t_pet_no) select bi_pet_no from tblbookingitem where bi_bk_no=" & iBkNo.ToString
            common.fn_sql_write(sSQLdata)

            If gSQLServer = "" Then
                sSQLdata = "select dateadd('m',inn_duration_months, pi_innoculation_date) as expire, * from tblpetinnoculation, tblinnoculation, tblbookingitem where bi_pet_no=pi_pet_no and pi_inn_no=inn_no and bi_bk_no=" & iBkNo.ToString & " order by bi_pet_no, 1 desc"
            Else
                sSQLdata = "select dateadd(m,inn_duration_months, pi_innoculation_date) as expire, * from tblpetinnoculation, tblinnoculation, tblbookingitem where bi_pet_no=pi_pet_no and pi_inn_no=inn_no and bi_bk_no=" & iBkNo.ToString & " order by bi_pet_no, 1 desc"
            End If
            iReader = common.fn_select_nested(sSQLdata)
            ' Status is measured against the stay: expired before check-in is "Expired", expiring
            ' before check-out is "Will expire", otherwise "OK". Rows are sorted by pet and then
            ' by expiry descending, so each pet's last update leaves its earliest expiry in
            ' t_inocs_status and t_inocs_expire.
            While iReader.Read()
                If (DateDiff("d", iReader.Item("bi_checkin_date"), iReader.Item("expire")) < 0) Then
                    sStatus = "Expired"
                ElseIf (DateDiff("d", iReader.Item("bi_checkout_date"), iReader.Item("expire")) < 0) Then
                    sStatus = "Will expire"
                Else
                    sStatus = "OK"
                End If
                Dim sInnDesc As String = Replace(iReader.Item("inn_desc") & "", "'", "''")
                ' Access joins strings with &, while SQL Server uses +.
                If gSQLServer = "" Then
                    sSQLdata = "update " & sTable & " set t_inocs_status='" & sStatus & "', t_inocs_expire=" & common.fn_SQLdate(iReader.Item("expire")) & ", " & _
                    "t_inocs_n=t_inocs_n & '(" & sInnDesc & ")', " & _
                    "t_inocs_ns=t_inocs_ns & '(" & sInnDesc & " : " & sStatus & ")', " & _
                    "t_inocs_nse=t_inocs_nse & '(" & sInnDesc & " : " & sStatus & " : " & iReader.Item("expire") & ")' " & _
                    "where t_pet_no=" & iReader.Item("bi_pet_no")
                Else
                    sSQLdata = "update " & sTable & " set t_inocs_status='" & sStatus & "', t_inocs_expire=" & common.fn_SQLdate(iReader.Item("expire")) & ", " & _
                    "t_inocs_n=t_inocs_n + '(" & sInnDesc & ")', " & _
                    "t_inocs_ns=t_inocs_ns + '(" & sInnDesc & " : " & sStatus & ")', " & _
                    "t_inocs_nse=t_inocs_nse + '(" & sInnDesc & " : " & sStatus & " : " & iReader.Item("expire") & ")' " & _
                    "where t_pet_no=" & iReader.Item("bi_pet_no")

                End If
                common.fn_sql_write(sSQLdata)
            End While
            iReader.Close()

            ' Builds the booking's pet list with the vaccination summary columns from the temp
            ' table joined onto each pet.
            sSQLdata = "SELECT * from tblvet right join ( tblrun right join ( tblrunoccupancy right join ( select * from tblbooking, tblbookingitem, tblcustomer, tblpet, tblbreed, tblspecies, " & sTable & " where bk_no = bi_bk_no and bk_no=" & iBkNo.ToString & " and pet_no=t_pet_no and bk_cust_no=cust_no and bi_pet_no=pet_no and pet_spec_no=spec_no and pet_breed_no=breed_no ) x on tblrunoccupancy.ro_bk_no=x.bk_no and tblrunoccupancy.ro_date=x.bi_checkin_date and tblrunoccupancy.ro_pet_no=x.pet_no ) on tblrun.run_no = tblrunoccupancy.ro_run_no ) on tblvet.vet_no = x.pet_vet_no"
            pr_dump(sSQLdata, C_PETLIST, oFile)

            common.fn_sql_write("drop table " & sTable)
        End If

        If iCustNo > 0 Then
            sSQLdata = "select * from tblcustomer where cust_no = " & iCustNo.ToString
            pr_dump(sSQLdata, "", oFile)

            ' Only pets not marked as deceased are listed. Each row also adds an image path for
            ' pr_RTF_picture.
            sSQLdata = "select * from tblcustomer, tblpet, tblbreed, tblspecies where cust_no = pet_cust_no and cust_no = " & iCustNo.ToString & " and pet_breed_no=breed_no and breed_spec_no=spec_no and pet_deceased<>'Y' "
            pr_dump(sSQLdata, C_PETLIST, oFile)

            sSQLdata = "select * from tblcustomer, tblbooking where cust_no = bk_cust_no and cust_no = " & iCustNo.ToString
            pr_dump(sSQLdata, C_BOOKINGLIST, oFile)

        End If

        If iBkNo > 0 And iPetNo > 0 Then

            ' Writes the run and occupancy fields for this pet on its check-in date as single
            ' fields. If the pet has no run that day, nothing is written.
            sSQLdata = "select * from tblpet, tblcustomer, tblbooking, tblbookingitem, tblbreed, tblspecies, tblrun, tblrunoccupancy  where cust_no = bk_cust_no and pet_cust_no = cust_no and pet_no = " & iPetNo.ToString & " and pet_breed_no = breed_no and breed_spec_no = spec_no and bi_bk_no=bk_no and bi_pet_no=pet_no and bk_no = " & iBkNo.ToString & " and ro_run_no=run_no and ro_pet_no=pet_no and ro_date=bi_checkin_date and ro_bk_no=bk_no"
            pr_dump(sSQLdata, "", oFile)

            sSQLdata = "select bi_checkin_date, bi_checkout_date from tblbookingitem where bi_pet_no=" & iPetNo.ToString & " and bi_bk_no=" & iBkNo.ToString
            pr_dump(sSQLdata, C_DATELIST, oFile)

            sSQLdata = "select tblbooking.*, tblcustomer.*, tblpet.*, tblservice.* from tblbooking, tblcustomer, tblpet, tblservice where bk_cust_no=cust_no and pet_cust_no=cust_no and pet_no=" & iPetNo.ToString & " and bk_no=" & iBkNo.ToString & " and srv_no in (select distinct si_srv_no from tblserviceitem where si_pet_no=" & iPetNo.ToString & " and si_bk_no=" & iBkNo.ToString & ")"
            pr_dump(sSQLdata, C_SERVICELIST, oFile)
        End If

        Finally
            oFile.Close()
        End Try

        Try
            ' The legacy routine is chosen by a flag; otherwise the DLL must match the process
            ' bitness.
            If common.gUseLegacyDLL Then
                iRetCode = parse_msword(sFilename, sDataFile, sLogFile)
            ElseIf Environment.Is64BitProcess Then
                iRetCode = parsemsword_RTF_64(sFilename, sDataFile, sLogFile)
            Else
                iRetCode = parsemsword_RTF(sFilename, sDataFile, sLogFile)
            End If
        Catch ex As Exception
            ' A DLL that fails to load only raises a warning, and the report goes on without
            ' merging. Any other failure is shown and then thrown again.
            If InStr(ex.Message, "Unable to load DLL") > 0 Then
                frmXMainMDI.AlertMsg.Show(frmXMainMDI, "LanreLix RTF", "WARNING: you need to install the latest version of Microsoft's VC++ Runtime (x86).")
            Else
                frmXMainMDI.AlertMsg.Show(frmXMainMDI, "LanreLix RTF", "WARNING: " + ex.Message)
                Throw
            End If

        End Try


    End Sub
    Private Sub pr_dump_currency(ByVal sName As String, ByVal sList As String, ByVal lCount As Integer, ByVal iFile As StreamWriter, ByVal v As Object)
        Dim o As String
        Dim i As Integer
        Dim s As String

        o = String.Format("{0:c}", v)
        If NumberFormatInfo.CurrentInfo.CurrencySymbol = "£" Then
            i = InStr(o, "£")
            o = Mid$(o, 1, i - 1) & "\" & Mid$(o, i)
        ElseIf NumberFormatInfo.CurrentInfo.CurrencySymbol = "€" Then
            i = InStr(o, "€")
            o = Mid$(o, 1, i - 1) & "\u8364\'80" & Mid$(o, i + 1)
        End If
        If sList = "" Then
            s = "*!F!*" & vbCrLf + sName + " " + o
        Else
            s = "*!L!*" & vbCrLf + lCount.ToString() + " " + sList + " " + sName + " " + o
        End If
        iFile.WriteLine(s)
    End Sub
    ''' <summary>
    ''' Same record layout, with the value rounded to no decimals, so 3.6 is written as "4".
    ''' </summary>
    Private Sub pr_dump_integer(ByVal sName As String, ByVal sList As String, ByVal lCount As Integer, ByVal iFile As StreamWriter, ByVal v As Object)
        Dim s As String
        If sList = "" Then
            s = "*!F!*" & vbCrLf + sName + " " + String.Format("{0:f0}", v)
        Else
            s = "*!L!*" & vbCrLf + lCount.ToString() + " " + sList + " " + sName + " " + String.Format("{0:f0}", v)
        End If
        iFile.WriteLine(s)
    End Sub
    ''' <summary>
    ''' Same record layout, with the value in general numeric format; it is used for percentages,
    ''' discounts and weights.
    ''' </summary>
    Private Sub pr_dump_double(ByVal sName As String, ByVal sList As String, ByVal lCount As Integer, ByVal iFile As StreamWriter, ByVal v As Object)
        Dim s As String
        If sList = "" Then
            s = "*!F!*" & vbCrLf + sName + " " + String.Format("{0:g}", v)
        Else
            s = "*!L!*" & vbCrLf + lCount.ToString() + " " + sList + " " + sName + " " + String.Format("{0:g}", v)
        End If
        iFile.WriteLine(s)
    End Sub
    ''' <summary>
    ''' Same record layout, with the value joined by string concatenation, so dates and numbers take
    ''' their default string form.
    ''' </summary>
    Private Sub pr_dump_string(ByVal sName As String, ByVal sList As String, ByVal lCount As Integer, ByVal iFile As StreamWriter, ByVal v As Object)
        Dim s As String

        If sList = "" Then
            s = "*!F!*" & vbCrLf + sName + " " & v
        Else
            s = "*!L!*" & vbCrLf + lCount.ToString() + " " + sList + " " + sName + " " & v
        End If
        iFile.WriteLine(s)
    End Sub

    ''' <summary>
    ''' Dumps every column of every row of sSQL. The query runs twice: once to count rows, then to
    ''' write them. Each list record carries the row total, not the row's position. A query with no
    ''' rows writes nothing at all, not even the date fields. Some column names also trigger derived
    ''' calc_ fields, which read sibling columns from the same row. Those columns must therefore be
    ''' in the query, as they are with select * from tblbooking.
    ''' </summary>
    Private Sub pr_dump(ByVal sSQL As String, ByVal sList As String, ByVal iFile As StreamWriter)
        Dim iReader As OleDb.OleDbDataReader
        Dim iField As Integer
        Dim v As Object
        Dim lCount As Integer = 0
        Dim lRecCount As Integer

        iReader = common.fn_select(sSQL)
        While iReader.Read()
            lCount = lCount + 1
        End While
        iReader.Close()
        If lCount = 0 Then
            Exit Sub
        End If
        lRecCount = lCount
        ' Each list gets its own copy of the date and time fields, with the list name and count.
        ' The date list is left out so that it holds only bk_date records.
        If sList <> C_DATELIST Then
            pr_dump_string("calc_date_long", sList, lRecCount, iFile, sDateLong)
            pr_dump_string("calc_date_short", sList, lRecCount, iFile, sDateShort)
            pr_dump_string("calc_time_long", sList, lRecCount, iFile, sTimeLong)
            pr_dump_string("calc_time_short", sList, lRecCount, iFile, sTimeShort)
            pr_dump_string("calc_day_long", sList, lRecCount, iFile, sDayLong)
            pr_dump_string("calc_day_short", sList, lRecCount, iFile, sDayShort)
        End If

        iReader = common.fn_select(sSQL)
        While iReader.Read()
            For iField = 0 To iReader.FieldCount - 1
                ' A NULL becomes "0" for Decimal and Integer columns and an empty string for
                ' anything else, so a template never receives DBNull.
                If IsDBNull(iReader(iField)) Then
                    If iReader.GetFieldType(iField) Is GetType(Decimal) Or iReader.GetFieldType(iField) Is GetType(Integer) Then
                        v = "0"
                    Else
                        v = ""
                    End If
                Else
                    v = iReader(iField)
                End If
                If sList = C_DATELIST Then

                    ' The date list expands only once per row, on column 0, into one bk_date
                    ' record per day from check-in to check-out inclusive. For example, a Monday
                    ' check-in and Wednesday check-out writes three records, each carrying the
                    ' count 3.
                    If iField = 0 Then
                        Dim dateStart As DateTime = iReader(0)
                        Dim dateEnd As DateTime = iReader(1)
                        Dim lTotalDays As Integer = DateDiff("d", dateStart, dateEnd) + 1
                        While (dateStart <= dateEnd)
                            pr_dump_string("bk_date", sList, lTotalDays, iFile, dateStart)
                            dateStart = dateStart.AddDays(1)
                        End While
                    End If
                ElseIf IsNumeric(iReader(iField)) Then
                    If TypeOf (iReader(iField)) Is Integer Then
                        pr_dump_integer(iReader.GetName(iField), sList, lRecCount, iFile, v)
                    ElseIf TypeOf (iReader(iField)) Is String Then
                        pr_dump_string(iReader.GetName(iField), sList, lRecCount, iFile, v)
                    ElseIf InStr(iReader.GetName(iField), "percentage") > 0 Or _
                      iReader.GetName(iField) = "bk_disc_value" Or _
                      iReader.GetName(iField) = "cust_discount" Or _
                      iReader.GetName(iField) = "disc_value" Or _
                       iReader.GetName(iField) = "pet_weight" Or _
                        iReader.GetName(iField) = "pw_weight" Then
                        pr_dump_double(iReader.GetName(iField), sList, lRecCount, iFile, v)
                    Else
                        pr_dump_currency(iReader.GetName(iField), sList, lRecCount, iFile, v)
                    End If
                ElseIf IsDate(iReader(iField)) Then
                    ' A date of birth equal to 1/1/1970 is written as empty, along with its _day
                    ' and _lday fields. Other dates also get their short and full day names, for
                    ' example "Mon" and "Monday".
                    If iReader.GetName(iField) = "pet_dob" AndAlso iReader("pet_dob") = #1/1/1970# Then
                        pr_dump_string("pet_dob", sList, lRecCount, iFile, "")
                        pr_dump_string(iReader.GetName(iField) & "_day", sList, lRecCount, iFile, "")
                        pr_dump_string(iReader.GetName(iField) & "_lday", sList, lRecCount, iFile, "")
                    Else
                        pr_dump_string(iReader.GetName(iField), sList, lRecCount, iFile, v)
                        pr_dump_string(iReader.GetName(iField) & "_day", sList, lRecCount, iFile, String.Format("{0:ddd}", v))
                        pr_dump_string(iReader.GetName(iField) & "_lday", sList, lRecCount, iFile, String.Format("{0:dddd}", v))
                    End If
                Else
                    pr_dump_string(iReader.GetName(iField), sList, lRecCount, iFile, v)
                End If
                ' Tax totals, where _d means net of discount. For example, a VAT of 10, extra VAT
                ' of 2, VAT2 of 5, extra VAT2 of 1, disc VAT of 1 and disc VAT2 of 0.5 give
                ' calc_tax1 12, calc_tax 18, calc_tax1_d 11 and calc_tax_d 16.5.
                If iReader.GetName(iField) = "bk_vat_amt" Then
                    v = iReader("bk_vat_amt") + iReader("bk_extra_vat_amt")
                    pr_dump_currency("calc_tax1", sList, lRecCount, iFile, v)
                    v = iReader("bk_vat_amt") + iReader("bk_extra_vat_amt") + iReader("bk_vat2_amt") + iReader("bk_extra_vat2_amt")
                    pr_dump_currency("calc_tax", sList, lRecCount, iFile, v)
                    v = iReader("bk_vat_amt") + iReader("bk_extra_vat_amt") - iReader("bk_disc_vat")
                    pr_dump_currency("calc_tax1_d", sList, lRecCount, iFile, v)
                    v = iReader("bk_vat_amt") + iReader("bk_extra_vat_amt") - iReader("bk_disc_vat") + iReader("bk_vat2_amt") + iReader("bk_extra_vat2_amt") - iReader("bk_disc_vat2")
                    pr_dump_currency("calc_tax_d", sList, lRecCount, iFile, v)
                ElseIf iReader.GetName(iField) = "bk_vat2_amt" Then
                    v = iReader("bk_vat2_amt") + iReader("bk_extra_vat2_amt")
                    pr_dump_currency("calc_tax2", sList, lRecCount, iFile, v)
                    v = iReader("bk_vat2_amt") + iReader("bk_extra_vat2_amt") - iReader("bk_disc_vat2")
                    pr_dump_currency("calc_tax2_d", sList, lRecCount, iFile, v)
                ElseIf iReader.GetName(iField) = "bk_net_amt" Then
                    v = iReader("bk_net_amt") + iReader("bk_extra_net_amt")
                    pr_dump_currency("calc_net", sList, lRecCount, iFile, v)
                    v = iReader("bk_net_amt") + iReader("bk_extra_net_amt") - iReader("bk_disc_total")
                    pr_dump_currency("calc_net_d", sList, lRecCount, iFile, v)

                    ' The deposit is a percentage of gross, raised to the minimum and capped at
                    ' gross. For example, a gross of 200 at 10% gives 20. A minimum of 25 raises
                    ' that to 25, and a gross of 15 would cap it at 15. When the default deposit
                    ' is off, calc_deposit is 0.
                    v = 0
                    If common.fn_default_deposit() = True Then
                        If common.fn_default_deposit_amount() <> 0 Then v = CDbl(iReader("bk_gross_amt")) * common.fn_default_deposit_amount() / 100
                        If common.fn_default_deposit_minimum() <> 0 Then
                            If common.fn_default_deposit_minimum() > CDbl(v) Then v = common.fn_default_deposit_minimum()
                        End If
                        If CDbl(v) > iReader("bk_gross_amt") Then v = iReader("bk_gross_amt")
                    End If
                    pr_dump_currency("calc_deposit", sList, lRecCount, iFile, v)
                ElseIf iReader.GetName(iField) = "cust_title" Then
                    ' Joins title, forename and surname, each followed by a space only when it is
                    ' non-empty. The address puts the company name, if any, on its own line above
                    ' the address.
                    v = (IIf(iReader.Item("cust_title") = "", "", iReader.Item("cust_title") & " ") & IIf(iReader.Item("cust_forename") = "", "", iReader.Item("cust_forename") & " ")) & _
                        IIf(iReader.Item("cust_surname") = "", "", iReader("cust_surname"))
                    pr_dump_string("calc_name", sList, lRecCount, iFile, v)
                    v = IIf(iReader.Item("cust_company_name") = "", "", iReader.Item("cust_company_name") & vbCrLf) & fn_address_screen(iReader)
                    pr_dump_string("calc_address", sList, lRecCount, iFile, v)
                    pr_dump_string("user", sList, lRecCount, iFile, common.gUser)
                    pr_dump_string("username", sList, lRecCount, iFile, common.gUserName)
                ElseIf iReader.GetName(iField) = "pet_dob" Then
                    If iReader.Item("pet_dob") = #1/1/1970# Then
                        pr_dump_string("calc_pet_years", sList, lRecCount, iFile, "?")
                        pr_dump_string("calc_pet_months", sList, lRecCount, iFile, "?")
                    Else
                        ' Years are whole days divided by 365, truncated, so 800 days gives 2.
                        ' Months are counted with DateDiff "m" from the date of birth plus those
                        ' years up to today, which counts month boundaries crossed.
                        v = CStr(Int(DateDiff("d", iReader.Item("pet_dob"), Today) / 365))
                        pr_dump_string("calc_pet_years", sList, lRecCount, iFile, v)
                        v = CStr(Int(DateDiff("m", DateAdd("yyyy", CInt(v), iReader.Item("pet_dob")), Today)))
                        pr_dump_string("calc_pet_months", sList, lRecCount, iFile, v)
                    End If
                ElseIf iReader.GetName(iField) = "pet_feed_am" Then
                    v = "AM: " & iReader.Item("pet_feed_am") & " / Noon: " & iReader.Item("pet_feed_noon") & _
                        " / PM: " & iReader.Item("pet_feed_pm") & " / Night: " & iReader.Item("pet_feed_night")
                    pr_dump_string("calc_feed_time", sList, lRecCount, iFile, v)

                    v = IIf(iReader.Item("pet_sex") = "M", "Male", IIf(iReader.Item("pet_sex") = "F", "Female", "?"))
                    pr_dump_string("calc_pet_sex", sList, lRecCount, iFile, v)

                    ' Neutered "Y" gives "Neutered" for males, "Spayed" for females and
                    ' "Neut/Spayed" otherwise. "N" gives "No", and any other value gives "?".
                    v = IIf(iReader.Item("pet_neutered") = "Y", IIf(iReader.Item("pet_sex") = "M", "Neutered", IIf(iReader.Item("pet_sex") = "F", "Spayed", "Neut/Spayed")), IIf(iReader.Item("pet_neutered") = "N", "No", "?"))
                    pr_dump_string("calc_pet_neutered", sList, lRecCount, iFile, v)

                    v = IIf(iReader.Item("pet_isolate") = "Y", "Isolate", "")
                    pr_dump_string("calc_isolate", sList, lRecCount, iFile, v)

                    ' Both feed types are joined with " / " when both are present; otherwise
                    ' whichever is present is used.
                    If iReader.Item("pet_feedtype") <> "" And iReader.Item("pet_feedtype2") <> "" Then
                        v = iReader.Item("pet_feedtype") & " / " & iReader.Item("pet_feedtype2")
                    ElseIf iReader.Item("pet_feedtype") <> "" Then
                        v = iReader.Item("pet_feedtype")
                    Else
                        v = iReader.Item("pet_feedtype2")
                    End If
                    pr_dump_string("calc_pet_feedtype", sList, lRecCount, iFile, v)
                ElseIf iReader.GetName(iField) = "inn_duration_months" Then
                    v = CStr(DateAdd("m", iReader.Item("inn_duration_months"), iReader.Item("pi_innoculation_date")))
                    pr_dump_string("calc_innoc_exp", sList, lRecCount, iFile, v)
                ElseIf iReader.GetName(iField) = "ii_peak" Then
                    ' Peak code "P" maps to gRate1 and "L" to gRate2; any other code gives an
                    ' empty string.
                    v = IIf(iReader.Item("ii_peak") = "P", gRate1, IIf(iReader.Item("ii_peak") = "L", gRate2, ""))
                    pr_dump_string("calc_peak", sList, lRecCount, iFile, v)
                ElseIf iReader.GetName(iField) = "bi_heating" Then
                    v = IIf(iReader.Item("bi_heating") = "Y", "Heating", "")
                    pr_dump_string("calc_heating", sList, lRecCount, iFile, v)
                    v = IIf(iReader.Item("bi_in_season") = "Y", "In Season", "")
                    pr_dump_string("calc_in_season", sList, lRecCount, iFile, v)
                    v = IIf(iReader.Item("bi_medication") = "Y", iReader.Item("pet_medic_notes"), "")
                    pr_dump_string("calc_medic_notes", sList, lRecCount, iFile, v)
                ElseIf iReader.GetName(iField) = "bk_pickup_no" Then
                    v = IIf(iReader.Item("bk_pickup_no") > 0, "Pickup", "")
                    pr_dump_string("calc_pickup", sList, lRecCount, iFile, v)
                    v = IIf(iReader.Item("bk_pickup_no") > 0, "Yes", "No")
                    pr_dump_string("calc_pickup_yn", sList, lRecCount, iFile, v)
                    v = IIf(iReader.Item("bk_dropoff_no") > 0, "Dropoff", "")
                    pr_dump_string("calc_dropoff", sList, lRecCount, iFile, v)
                    v = IIf(iReader.Item("bk_dropoff_no") > 0, "Yes", "No")
                    pr_dump_string("calc_dropoff_yn", sList, lRecCount, iFile, v)
                ElseIf iReader.GetName(iField) = "bk_start_date" Then
                    ' Stay length counted inclusively, matching calc_daily_rate in
                    ' pr_dump_data_all.
                    v = DateDiff("d", iReader.Item("bk_start_date"), iReader.Item("bk_end_date")) + 1
                    pr_dump_string("calc_days", sList, lRecCount, iFile, v)
                ElseIf iReader.GetName(iField) = "pet_no" AndAlso sList = C_PETLIST Then
                    pr_dump_string("calc_pets", "", 1, iFile, lRecCount)
                    aPetImageFile.Add(iReader.Item("pet_image_file"))
                End If
            Next

        End While
        iReader.Close()
    End Sub
End Module
End Namespace
