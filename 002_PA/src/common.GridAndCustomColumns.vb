' Shared helpers for grid views, bookings, the clipboard, screen capture and small environment
' queries, all kept as module-level routines. The grid routines show a popup for a column header
' or row indicator, and relabel, hide or expose the nine customer and nine pet custom columns
' according to gPrefs flags. They route visibility through pr_column_visible, so a column whose
' TabStop is off stays hidden. The booking routines rewrite the generated 'C' lines in tblinvextra
' and then call pr_update_booking_totals, so the totals follow the new lines. Other helpers keep a
' three-slot recent-customer list in globals that is mirrored to the ini file, and compute pet
' ages in years and months.
Imports DevExpress.XtraBars, System.Threading, System.Text.RegularExpressions
Imports DevExpress.XtraPrinting, System.Drawing.Printing, System.Data.Common, Microsoft.Win32, DevExpress.Utils
Imports DevExpress.XtraNavBar, System.Xml
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo, System.ComponentModel
Imports DevExpress.XtraGrid.Views.Base, DevExpress.XtraGrid.Views.Grid, System.Web.HttpUtility
Imports DevExpress.XtraGrid.Menu
Imports System.Text, System.Security.Cryptography, System.Threading.Thread, System.ComponentModel.Container
Imports DevExpress.XtraEditors, System.Globalization

Namespace PA
Partial Module common

    Dim m As System.IO.StreamWriter


    ''' <summary>
    ''' Chooses the popup from the hit test. A column header gets the grid's own column menu at the
    ''' hit point. A row indicator gets a menu built from the items of the first bar whose BarName
    ''' equals barname, shown at the mouse position. Any other hit, or a row indicator with a null
    ''' barman, shows nothing.
    ''' </summary>
    Sub DoShowMenu(ByVal hi As GridHitInfo, ByVal view As GridView, ByVal barman As BarManager, ByVal barname As String)
        ' display popup menu

        Dim menu As GridViewMenu = Nothing

        If hi.HitTest = GridHitTest.Column Then
            ' The menu is initialised with the hit info before it is shown, so its commands apply
            ' to the clicked column.
            menu = New GridViewColumnButtonMenu(view)
            menu.Init(hi)
            menu.Show(hi.HitPoint)
        ElseIf hi.HitTest = GridHitTest.RowIndicator AndAlso barman IsNot Nothing Then
            Dim p As New PopupMenu(barman)
            Dim i, l As Integer
            For i = 0 To barman.Bars.Count - 1
                If barman.Bars(i).BarName = barname Then
                    For l = 0 To barman.Bars(i).ItemLinks.Count - 1
                        ' Edit items are left out, so only plain bar items are copied. If no bar
                        ' has that name, ShowPopup is still called with an empty item list.
                        If TypeOf barman.Bars(i).ItemLinks(l).Item Is DevExpress.XtraBars.BarEditItem Then Continue For
                        p.ItemLinks.Add(barman.Bars(i).ItemLinks(l).Item)
                    Next
                    ' Only the first bar with a matching name is copied.
                    Exit For
                End If
            Next
            p.ShowPopup(System.Windows.Forms.Control.MousePosition)
        End If

    End Sub

    ''' <summary>
    ''' Showing a column depends on its TabStop option: a request to show a column whose TabStop is
    ''' False hides it instead. Hiding is unconditional. sCol must name a column that exists in
    ''' view.
    ''' </summary>
    Public Sub pr_column_visible(ByVal view As GridView, ByVal sCol As String, ByVal bVisible As Boolean)
        ' vendor complains that some disabled columns are becoming visible
        ' seems that strangely they tend to be those that are sortable 
        ' this seems to fix it

        If Not bVisible Then
            view.Columns(sCol).Visible = False
        Else
            If view.Columns(sCol).OptionsColumn.TabStop Then
                view.Columns(sCol).Visible = True
            Else
                view.Columns(sCol).Visible = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Deletes every status 'C' line for the booking, which includes the reversal lines written by
    ''' pr_adjust_cancellation, and then recomputes the booking totals.
    ''' </summary>
    Public Sub pr_adjust_undo(ByVal iBkNo As Integer)

        fn_sql_write("delete from tblinvextra where ie_bk_no=" + CStr(iBkNo) +
            " and ie_status='C'")

        pr_update_booking_totals(iBkNo, Nothing, Nothing, Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Rebuilds the reversal lines for a booking. New lines are written only when the status is 'C'
    ''' or 'N' and the matching preference is not "N". A payment line is added only when that
    ''' preference is exactly "Y". Totals are recomputed at the end in every case.
    ''' </summary>
    Public Sub pr_adjust_cancellation(ByVal iBkNo As Integer, ByVal sNewStatus As String)
        ' ensures invoice extra line items reversed if the item comes off as cancelled

        Dim r As OleDb.OleDbDataReader
        Dim dPayments As Decimal

        ' Removing the old 'C' lines first means a repeat call does not double the reversal. It
        ' also means the copy of extra lines below negates only the booking's own lines, not
        ' earlier reversals.
        fn_sql_write("delete from tblinvextra where ie_bk_no=" + CStr(iBkNo) +
            " and ie_status='C'")

        If (sNewStatus = "C" And gPrefs(PrefsCol.bmachargeCancelLetter) <> "N") Or (sNewStatus = "N" And gPrefs(PrefsCol.bmaenableNoShow) <> "N") Then
            ' create new lines that will reverse out the unit & service lines

            fn_sql_write("insert into tblinvextra (ie_bk_no, ie_desc, ie_unit_price, ie_quantity, ie_total, ie_vat_percentage, ie_vat2_percentage, ie_status) select ie_bk_no, '<<<Generated>>> (Extra)', -ie_unit_price, ie_quantity, -ie_total, ie_vat_percentage, ie_vat2_percentage, 'C'" +
                "from tblinvextra where ie_bk_no=" + CStr(iBkNo))
            ' Both branches write the same line per pet. They differ only in how the pet number
            ' becomes text in the description: cstr when gSQLServer is empty, convert(varchar,
            ' ...) otherwise.
            If gSQLServer = "" Then
                fn_sql_write("insert into tblinvextra (ie_bk_no, ie_desc, ie_unit_price, ie_quantity, ie_total, ie_vat_percentage, ie_vat2_percentage, ie_status) select ii_bk_no, '<<<Generated>>> (Pet ID:' + cstr(ii_pet_no) + ')', -ii_net_amt, 1, -ii_net_amt, ii_vat_percentage, ii_vat2_percentage, 'C' from tblinvitem where ii_bk_no=" + CStr(iBkNo))
            Else
                fn_sql_write("insert into tblinvextra (ie_bk_no, ie_desc, ie_unit_price, ie_quantity, ie_total, ie_vat_percentage, ie_vat2_percentage, ie_status) select ii_bk_no, '<<<Generated>>> (Pet ID:' + convert(varchar,ii_pet_no) + ')', -ii_net_amt, 1, -ii_net_amt, ii_vat_percentage, ii_vat2_percentage, 'C' from tblinvitem where ii_bk_no=" + CStr(iBkNo))
            End If
            ' discounts as a value in extra item lines
            fn_sql_write("update tblbooking set bk_disc_type='A', bk_disc_value=bk_disc_total where bk_disc_type='P' and bk_disc_value<>0 and bk_no=" + CStr(iBkNo))
            ' After the update just above, a percentage discount is stored as its amount. One
            ' positive line with zero VAT then offsets it. For example, a percentage discount with
            ' bk_disc_total 5.00 becomes type 'A' with value 5.00, and a 5.00 line is added.
            fn_sql_write("insert into tblinvextra (ie_bk_no, ie_desc, ie_unit_price, ie_quantity, ie_total, ie_vat_percentage, ie_vat2_percentage, ie_status) select bk_no, '<<<Generated>>> (Discount)', bk_disc_value, 1, bk_disc_value, 0, 0, 'C' from tblbooking where bk_disc_type='A' and bk_disc_value<>0 and bk_no=" + CStr(iBkNo))

            If (sNewStatus = "C" And gPrefs(PrefsCol.bmachargeCancelLetter) = "Y") Or (sNewStatus = "N" And gPrefs(PrefsCol.bmaenableNoShow) = "Y") Then
                ' create a line that will refund any payments made
                r = fn_select("select bk_paid_amt from tblbooking where bk_no=" + CStr(iBkNo))
                ' The booking row is expected to exist, because bk_paid_amt is read straight from
                ' the first row.
                r.Read()
                dPayments = r("bk_paid_amt")
                r.Close()
                ' A zero paid amount adds no line. Otherwise the line is positive, with quantity 1
                ' and the total equal to the unit price.
                If dPayments <> 0 Then
                    ' With invoice filtering on, the line carries the VAT and VAT2 rates from the
                    ' preferences; otherwise both rates are zero.
                    If gPrefs(PrefsCol.filterInvoicing) = "Y" Then
                        ' With net pricing, the paid amount is divided back by both VAT rates so
                        ' VAT is not applied to it twice. For example, 120 paid with VAT 20 and
                        ' VAT2 0 gives 120 / 1.2 = 100, which is then rounded by fn_roundVAT.
                        If gPrefs(PrefsCol.defaultPriceType) = "net" Then
                            ' need to also deal with the base amount not holding the VAT that came in with the payment
                            ' ! seems flawed -- e.g. if only 60% payment has been done
                            dPayments = dPayments / (1 + gPrefs(PrefsCol.VAT) / 100 + gPrefs(PrefsCol.VAT2) / 100)
                            dPayments = fn_roundVAT(dPayments)
                        End If
                        fn_sql_write("insert into tblinvextra (ie_bk_no, ie_desc, ie_unit_price, ie_quantity, ie_total, ie_vat_percentage, ie_vat2_percentage, ie_status) values (" + CStr(iBkNo) + ", '<<<Generated>>> (Payments)', " + CStr(dPayments) + ", 1, " + CStr(dPayments) + ", " + gPrefs(PrefsCol.VAT) + ", " + gPrefs(PrefsCol.VAT2) + ", 'C')")
                    Else
                        fn_sql_write("insert into tblinvextra (ie_bk_no, ie_desc, ie_unit_price, ie_quantity, ie_total, ie_vat_percentage, ie_vat2_percentage, ie_status) values (" + CStr(iBkNo) + ", '<<<Generated>>> (Payments)', " + CStr(dPayments) + ", 1, " + CStr(dPayments) + ", 0, 0, 'C')")
                    End If
                End If
            End If

        End If

        pr_update_booking_totals(iBkNo, Nothing, Nothing, Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Clears the clipboard and then sets it. Any exception only shows a message, and the caller is
    ''' not told the copy failed.
    ''' </summary>
    Public Sub pr_clipboard_settext(ByVal s As String)
        Try

            Clipboard.Clear()
            Clipboard.SetText(s)

        Catch ox As Exception
            MsgBox("Copy to clipboard failed.")
        End Try
    End Sub

    ''' <summary>
    ''' Reads the current user's AppliedDPI value from the registry. 96 is returned when the key
    ''' exists but the value does not. If the key itself is missing, GetValue returns Nothing, which
    ''' CInt turns into 0.
    ''' </summary>
    Public Function fn_get_applied_DPI() As Integer

        Dim val As Object
        val = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\Desktop\WindowMetrics", "AppliedDPI", 96)
        Return CInt(val)
    End Function

    ''' <summary>
    ''' Looks for another running copy of this program. A match is a process with the same name, a
    ''' different Id and a main module path equal to this assembly's location. The first match is
    ''' returned, or Nothing when there is none.
    ''' </summary>
    Public Function checkInstance() As Process

        Dim current As Process = Process.GetCurrentProcess
        Dim processes() As Process = Process.GetProcessesByName(current.ProcessName)

        Dim p As Process

        For Each p In processes
            If p.Id <> current.Id Then

                Dim assemblyPath As String = Reflection.Assembly.GetExecutingAssembly.Location

                Try
                    If assemblyPath = p.MainModule.FileName Then
                        Return p
                    End If
                Catch ex As Exception
                    ' Another user's process cannot be read, so it is not this user's copy.
                End Try

            End If
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' Starts an executable from the folder given by fn_folder("system"). A missing file or a
    ''' failed launch is silently ignored.
    ''' </summary>
    Public Sub pr_remote_support()
        Try
            Process.Start(fn_folder("system") + "\TeamViewerQS.exe")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Maps the full OS name to one of four labels by substring, checked in the order shown. A name
    ''' containing none of them gives "Unknown".
    ''' </summary>
    Public Function fn_get_OS() As String
        Dim sOS As String = My.Computer.Info.OSFullName
        If sOS.Contains("Windows 7") Then
            Return "Windows 7"
        ElseIf sOS.Contains("Windows Vista") Then
            Return "Windows Vista"
        ElseIf sOS.Contains("Windows XP") Then
            Return "Windows XP"
        ElseIf sOS.Contains("Windows Server") Then
            Return "Windows Server"
        Else
            Return "Unknown"
        End If
    End Function

    ''' <summary>
    ''' Selects the first tab page whose caption equals txt exactly. With no match, the current
    ''' selection is left unchanged.
    ''' </summary>
    Public Sub pr_set_tab_from_text(tab As DevExpress.XtraTab.XtraTabControl, txt As String)
        Dim i As Integer
        For i = 0 To tab.TabPages.Count - 1
            If tab.TabPages(i).Text = txt Then
                tab.SelectedTabPage = tab.TabPages(i)
                Exit For
            End If
        Next
    End Sub

    Public Sub pr_set_scheduler_view(frm As String, sch As DevExpress.XtraScheduler.SchedulerControl)
        ' reads a preference from .ini file and sets default view accordingly
        Select Case fn_ini_read(frm, "ActiveViewType")
            Case "Month"
                sch.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.Month
            Case "Timeline"
                ' need to ensure SchedulerStorage.Resources is populated with types by now
                sch.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.Timeline
            Case "Week"
                sch.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.Week
            Case "WorkWeek"
                sch.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.WorkWeek
            ' Any value not listed above falls back to the Day view.
            Case Else
                sch.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.Day
        End Select
    End Sub

    ''' <summary>
    ''' Copies a screen area of rect's size, starting at TopLeft, into a new bitmap that the caller
    ''' must dispose. rect's own location is not used. On failure, whatever was created is disposed
    ''' and Nothing is returned.
    ''' </summary>
    Function GetScreenCapture(ByVal TopLeft As Point, ByVal rect As Rectangle) As Bitmap
        Dim _bitMap As Bitmap = Nothing
        Dim _g As Graphics = Nothing
        Try
            _bitMap = New Bitmap(rect.Width, rect.Height)
            _g = Graphics.FromImage(_bitMap)
            _g.CopyFromScreen(TopLeft, New Point(0, 0), rect.Size)
            _g.Dispose()
            Return _bitMap
        Catch ex As Exception
            If _g IsNot Nothing Then _g.Dispose()
            If _bitMap IsNot Nothing Then _bitMap.Dispose()
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Captures the area, asks for a .jpg path and returns the chosen path. It returns Nothing when
    ''' the capture fails or the dialog is cancelled. The bitmap is disposed here whether or not it
    ''' was saved.
    ''' </summary>
    Function SaveScreenCapture(ByVal TopLeft As Point, ByVal rect As Rectangle, Optional ByVal SaveToClipboard As Boolean = True) As String
        Dim _bitMap As Bitmap = GetScreenCapture(TopLeft, rect)
        Dim strPicFile As String = Nothing
        If _bitMap IsNot Nothing Then
            Using dialog As New SaveFileDialog()
                With dialog
                    .AddExtension = True
                    .DefaultExt = ".jpg"
                    .Filter = "JPEG Images (*.jpg)|*.jpg"
                    .InitialDirectory = System.Environment.GetFolderPath(
                                        Environment.SpecialFolder.MyPictures)
                    .OverwritePrompt = True
                    .Title = "Save Image As..."
                End With
                Dim _result As DialogResult = dialog.ShowDialog()
                If _result = Windows.Forms.DialogResult.OK Then
                    ' Any existing file at the chosen path is removed before saving. The dialog
                    ' has already asked the user to confirm overwriting it.
                    IO.File.Delete(dialog.FileName)
                    _bitMap.Save(dialog.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
                    If SaveToClipboard = True Then My.Computer.Clipboard.SetImage(_bitMap)
                    strPicFile = dialog.FileName
                End If
            End Using
            _bitMap.Dispose()
        End If
        Return strPicFile
    End Function

    ''' <summary>
    ''' Keeps the three most recent customer numbers in gLastCustNo1 to gLastCustNo3, newest first,
    ''' and writes all three to the Global ini section. A number already in first place changes
    ''' nothing and writes nothing. One in second place swaps with the first. Any other number,
    ''' including one in third place, pushes the list down and drops the old third. For example,
    ''' 5,7,9 with 9 gives 9,5,7, and with 7 gives 7,5,9.
    ''' </summary>
    Public Sub pr_set_last_customer(ByVal iCustNo As Integer)
        ' set FIFO of last 3
        If iCustNo = gLastCustNo1 Then
            Exit Sub
        ElseIf iCustNo = gLastCustNo2 Then
            gLastCustNo2 = gLastCustNo1
            gLastCustNo1 = iCustNo
        Else
            gLastCustNo3 = gLastCustNo2
            gLastCustNo2 = gLastCustNo1
            gLastCustNo1 = iCustNo
        End If
        pr_ini_write("Global", "gLastCustNo1", CStr(gLastCustNo1))
        pr_ini_write("Global", "gLastCustNo2", CStr(gLastCustNo2))
        pr_ini_write("Global", "gLastCustNo3", CStr(gLastCustNo3))
    End Sub
    ''' <summary>
    ''' Returns the age through yy and mm, which are both 0 for a future date of birth or on any
    ''' error. DateDiff counts month boundaries crossed. When the day of month of birth is later
    ''' than today's, one month is taken off. For example, 38 boundaries gives 3y 2m, which becomes
    ''' 3y 1m.
    ''' </summary>
    Public Sub pr_pet_age(ByVal dDOB As Date, ByRef yy As Integer, ByRef mm As Integer)
        ' calculate age in yy & mm
        yy = 0
        mm = 0
        Try
            If dDOB > Today Then Exit Sub
            Dim age As Integer = CInt(Math.Abs(DateDiff(DateInterval.Month, dDOB, Today)))
            Dim yearPart = CInt(age \ 12)
            Dim monthPart = CInt(age Mod 12)
            If DatePart(DateInterval.Day, dDOB) > DatePart(DateInterval.Day, Today) Then
                monthPart = monthPart - 1
                ' Taking a month off a month part of 0 wraps it to 11 and lowers the years by one.
                ' For example, 24 boundaries gives 2y 0m, which becomes 1y 11m.
                If monthPart = -1 Then
                    monthPart = 11
                    yearPart = yearPart - 1
                End If
            End If
            yy = yearPart
            mm = monthPart
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Formats the age as years and months, for example "3y 1m". A date of birth of 1/1/1970, or
    ''' any error, gives "?" instead.
    ''' </summary>
    Public Function fn_pet_age(ByVal dDOB As Date) As String
        Dim yy, mm As Integer
        If dDOB = #1/1/1970# Then Return "?"
        Try
            pr_pet_age(dDOB, yy, mm)
            Return String.Format("{0}y {1}m", yy, mm)
        Catch
            Return "?"
        End Try
    End Function

    ''' <summary>
    ''' Applies the nine customer custom-field settings to the grid. An enabled field (flag "Y")
    ''' takes its caption from the matching text preference, is offered in the customization form
    ''' and is shown if its TabStop allows. A disabled field keeps its caption, is hidden and is
    ''' left out of the form. All of cust_custom1 to cust_custom9 must exist in v.
    ''' </summary>
    Public Sub pr_cust_custom_columns(ByVal v As GridView)
        If gPrefs(PrefsCol.custombool1) = "Y" Then
            v.Columns("cust_custom1").Caption = gPrefs(PrefsCol.customtext1)
        End If
        If gPrefs(PrefsCol.custombool2) = "Y" Then
            v.Columns("cust_custom2").Caption = gPrefs(PrefsCol.customtext2)
        End If
        If gPrefs(PrefsCol.custombool3) = "Y" Then
            v.Columns("cust_custom3").Caption = gPrefs(PrefsCol.customtext3)
        End If
        If gPrefs(PrefsCol.custombool4) = "Y" Then
            v.Columns("cust_custom4").Caption = gPrefs(PrefsCol.customtext4)
        End If
        If gPrefs(PrefsCol.custombool5) = "Y" Then
            v.Columns("cust_custom5").Caption = gPrefs(PrefsCol.customtext5)
        End If
        If gPrefs(PrefsCol.custombool6) = "Y" Then
            v.Columns("cust_custom6").Caption = gPrefs(PrefsCol.customtext6)
        End If
        If gPrefs(PrefsCol.custombool7) = "Y" Then
            v.Columns("cust_custom7").Caption = gPrefs(PrefsCol.customtext7)
        End If
        If gPrefs(PrefsCol.custombool8) = "Y" Then
            v.Columns("cust_custom8").Caption = gPrefs(PrefsCol.customtext8)
        End If
        If gPrefs(PrefsCol.custombool9) = "Y" Then
            v.Columns("cust_custom9").Caption = gPrefs(PrefsCol.customtext9)
        End If


        ' This is set for every column, enabled or not, so a disabled field is not offered to the
        ' user in the customization form.
        v.Columns("cust_custom1").OptionsColumn.ShowInCustomizationForm = (gPrefs(PrefsCol.custombool1) = "Y")
        v.Columns("cust_custom2").OptionsColumn.ShowInCustomizationForm = (gPrefs(PrefsCol.custombool2) = "Y")
        v.Columns("cust_custom3").OptionsColumn.ShowInCustomizationForm = (gPrefs(PrefsCol.custombool3) = "Y")
        v.Columns("cust_custom4").OptionsColumn.ShowInCustomizationForm = (gPrefs(PrefsCol.custombool4) = "Y")
        v.Columns("cust_custom5").OptionsColumn.ShowInCustomizationForm = (gPrefs(PrefsCol.custombool5) = "Y")
        v.Columns("cust_custom6").OptionsColumn.ShowInCustomizationForm = (gPrefs(PrefsCol.custombool6) = "Y")
        v.Columns("cust_custom7").OptionsColumn.ShowInCustomizationForm = (gPrefs(PrefsCol.custombool7) = "Y")
        v.Columns("cust_custom8").OptionsColumn.ShowInCustomizationForm = (gPrefs(PrefsCol.custombool8) = "Y")
        v.Columns("cust_custom9").OptionsColumn.ShowInCustomizationForm = (gPrefs(PrefsCol.custombool9) = "Y")

        ' Visibility goes through pr_column_visible, so an enabled column whose TabStop is off
        ' still stays hidden.
        pr_column_visible(v, "cust_custom1", (gPrefs(PrefsCol.custombool1) = "Y"))
        pr_column_visible(v, "cust_custom2", (gPrefs(PrefsCol.custombool2) = "Y"))
        pr_column_visible(v, "cust_custom3", (gPrefs(PrefsCol.custombool3) = "Y"))
        pr_column_visible(v, "cust_custom4", (gPrefs(PrefsCol.custombool4) = "Y"))
        pr_column_visible(v, "cust_custom5", (gPrefs(PrefsCol.custombool5) = "Y"))
        pr_column_visible(v, "cust_custom6", (gPrefs(PrefsCol.custombool6) = "Y"))
        pr_column_visible(v, "cust_custom7", (gPrefs(PrefsCol.custombool7) = "Y"))
        pr_column_visible(v, "cust_custom8", (gPrefs(PrefsCol.custombool8) = "Y"))
        pr_column_visible(v, "cust_custom9", (gPrefs(PrefsCol.custombool9) = "Y"))

    End Sub

    ''' <summary>
    ''' Follows the same steps as pr_cust_custom_columns for pet_custom1 to pet_custom9, driven by
    ''' the petcustombool and petcustomtext preferences. All nine columns must exist in v.
    ''' </summary>
    Public Sub pr_pet_custom_columns(ByVal v As GridView)
        If gPrefs(PrefsCol.petcustombool1) = "Y" Then
            v.Columns("pet_custom1").Caption = gPrefs(PrefsCol.petcustomtext1)
        End If
        If gPrefs(PrefsCol.petcustombool2) = "Y" Then
            v.Columns("pet_custom2").Caption = gPrefs(PrefsCol.petcustomtext2)
        End If
        If gPrefs(PrefsCol.petcustombool3) = "Y" Then
            v.Columns("pet_custom3").Caption = gPrefs(PrefsCol.petcustomtext3)
        End If
        If gPrefs(PrefsCol.petcustombool4) = "Y" Then
            v.Columns("pet_custom4").Caption = gPrefs(PrefsCol.petcustomtext4)
        End If
        If gPrefs(PrefsCol.petcustombool5) = "Y" Then
            v.Columns("pet_custom5").Caption = gPrefs(PrefsCol.petcustomtext5)
        End If
        If gPrefs(PrefsCol.petcustombool6) = "Y" Then
            v.Columns("pet_custom6").Caption = gPrefs(PrefsCol.petcustomtext6)
        End If
        If gPrefs(PrefsCol.petcustombool7) = "Y" Then
            v.Columns("pet_custom7").Caption = gPrefs(PrefsCol.petcustomtext7)
        End If
        If gPrefs(PrefsCol.petcustombool8) = "Y" Then
            v.Columns("pet_custom8").Caption = gPrefs(PrefsCol.petcustomtext8)
        End If
        If gPrefs(PrefsCol.petcustombool9) = "Y" Then
            v.Columns("pet_custom9").Caption = gPrefs(PrefsCol.petcustomtext9)
        End If

        v.Columns("pet_custom1").OptionsColumn.ShowInCustomizationForm = (gPrefs(PrefsCol.petcustombool1) = "Y")
        v.Columns("pet_custom2").OptionsColumn.ShowInCustomizationForm = (gPrefs(PrefsCol.petcustombool2) = "Y")
        v.Columns("pet_custom3").OptionsColumn.ShowInCustomizationForm = (gPrefs(PrefsCol.petcustombool3) = "Y")
        v.Columns("pet_custom4").OptionsColumn.ShowInCustomizationForm = (gPrefs(PrefsCol.petcustombool4) = "Y")
        v.Columns("pet_custom5").OptionsColumn.ShowInCustomizationForm = (gPrefs(PrefsCol.petcustombool5) = "Y")
        v.Columns("pet_custom6").OptionsColumn.ShowInCustomizationForm = (gPrefs(PrefsCol.petcustombool6) = "Y")
        v.Columns("pet_custom7").OptionsColumn.ShowInCustomizationForm = (gPrefs(PrefsCol.petcustombool7) = "Y")
        v.Columns("pet_custom8").OptionsColumn.ShowInCustomizationForm = (gPrefs(PrefsCol.petcustombool8) = "Y")
        v.Columns("pet_custom9").OptionsColumn.ShowInCustomizationForm = (gPrefs(PrefsCol.petcustombool9) = "Y")

        pr_column_visible(v, "pet_custom1", (gPrefs(PrefsCol.petcustombool1) = "Y"))
        pr_column_visible(v, "pet_custom2", (gPrefs(PrefsCol.petcustombool2) = "Y"))
        pr_column_visible(v, "pet_custom3", (gPrefs(PrefsCol.petcustombool3) = "Y"))
        pr_column_visible(v, "pet_custom4", (gPrefs(PrefsCol.petcustombool4) = "Y"))
        pr_column_visible(v, "pet_custom5", (gPrefs(PrefsCol.petcustombool5) = "Y"))
        pr_column_visible(v, "pet_custom6", (gPrefs(PrefsCol.petcustombool6) = "Y"))
        pr_column_visible(v, "pet_custom7", (gPrefs(PrefsCol.petcustombool7) = "Y"))
        pr_column_visible(v, "pet_custom8", (gPrefs(PrefsCol.petcustombool8) = "Y"))
        pr_column_visible(v, "pet_custom9", (gPrefs(PrefsCol.petcustombool9) = "Y"))

    End Sub

End Module
End Namespace
