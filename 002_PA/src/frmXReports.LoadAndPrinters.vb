' Maintains report settings: six tab pages each show one database table in a grid, and per-report
' printer choices are kept in the ini file, not in the tables. On load the form restores its saved
' layout, fills both printer lists from the installed printers, then loads the first tab. Each tab
' switch requeries that tab's table. For the report and RTF tabs it then puts the saved printer
' names into a placeholder printer column. Certain cell edits are written straight back to the
' table or the ini file while the editor validates, and closing saves preferences, grid layouts
' and the legacy DLL flag.
Imports System.Drawing.Printing
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraTab
Imports DevExpress.XtraGrid.Views.Base

Namespace PA
Partial Public Class frmXReports
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents lanrelixtriggers As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Popup editor for the report grid's trigger column; it is attached to popupTriggers each time
    ''' the first tab loads.
    ''' </summary>
    Friend WithEvents editTriggerLanreLix As DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit

    Private Sub frmXReports_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Call preferences.pr_write_prefs()
        Call inifile.pr_save_form(Me)
        Call inifile.pr_save_grid(Me, viewMSWord, "")
        Call inifile.pr_save_grid(Me, viewRTF, "")
        Call inifile.pr_save_grid(Me, viewReport, "")
        Call inifile.pr_save_grid(Me, viewCustom, "")
        Call inifile.pr_save_grid(Me, viewTemplate, "")
        Call inifile.pr_save_grid(Me, viewTranslations, "")
        ' Updates the global flag as well as the stored Y/N value, so the running program sees the
        ' checkbox state too.
        gUseLegacyDLL = IIf(Me.chkLegacy.Checked, True, False)
        Call inifile.pr_ini_write("Global", "Use_legacy_DLL", IIf(Me.chkLegacy.Checked, "Y", "N"))
        Me.Dispose()
    End Sub

    Private Sub frmXReports_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim legacy_dll As String

        ' Form and grid layouts are restored first, so the column positions set below override
        ' whatever the saved layout holds.
        Call inifile.pr_load_form(Me)
        Call inifile.pr_load_grid(Me, viewReport, "")
        Call inifile.pr_load_grid(Me, viewMSWord, "")
        Call inifile.pr_load_grid(Me, viewRTF, "")
        Call inifile.pr_load_grid(Me, viewCustom, "")
        Call inifile.pr_load_grid(Me, viewTemplate, "")
        Call inifile.pr_load_grid(Me, viewTranslations, "")

        legacy_dll = inifile.fn_ini_read("Global", "Use_legacy_DLL")
        ' Any stored value other than "Y", including a missing key, leaves the checkbox unchecked.
        Me.chkLegacy.Checked = IIf(legacy_dll = "Y", True, False)

        viewReport.Columns("rep_timestamp").VisibleIndex = 4
        viewRTF.Columns("rtf_advanced").VisibleIndex = 3
        viewRTF.Columns("rtf_printer").VisibleIndex = 4

        ' Must run before the first tab loads, because pr_set_PA_printers only accepts names
        ' already in editPAPrinter's items.
        Call pr_load_printers()

        tab.SelectedTabPageIndex = 0
        ' Calls the handler directly so the first tab's data is queried even if setting the index
        ' raised no change event; the handler reads only tab.SelectedTabPageIndex, so passing
        ' Nothing for e has no effect.
        tab_SelectedPageChanged(sender, Nothing)

        Call common.pr_checkedlist_bk_type(listBkTypes)
    End Sub

    ''' <summary>
    ''' "&lt;default&gt;" is added first in both lists so it matches the literal '&lt;default&gt;'
    ''' placeholder that the queries return for the printer columns.
    ''' </summary>
    Private Sub pr_load_printers()
        Dim printer As String

        editPrinter.Items.Clear()
        editPAPrinter.Items.Clear()
        editPrinter.Items.Add("<default>")
        editPAPrinter.Items.Add("<default>")
        For Each printer In PrinterSettings.InstalledPrinters
            editPrinter.Items.Add(printer)
            editPAPrinter.Items.Add(printer)
        Next
    End Sub

    ''' <summary>
    ''' Reads the ini key RTF_printer_ plus the row's rtf_no and applies the value only if it names
    ''' an entry in editPrinter. For example, if RTF_printer_7 holds a printer that is no longer
    ''' installed, row 7 keeps "&lt;default&gt;".
    ''' </summary>
    Private Sub pr_set_RTF_printers()
        Dim i As Integer
        Dim curr_printer As String
        Dim row_printer As String

        For i = 0 To viewRTF.RowCount - 1
            row_printer = inifile.fn_ini_read("Global", "RTF_printer_" & viewRTF.GetRowCellValue(i, "rtf_no"))
            If row_printer <> "" Then
                For Each curr_printer In editPrinter.Items
                    If row_printer = curr_printer Then
                        viewRTF.SetRowCellValue(i, "rtf_printer", row_printer)
                        Exit For
                    End If
                Next
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same overlay as the RTF version, but keyed by rep_name instead of a number and checked
    ''' against editPAPrinter, so renaming a report loses its saved printer.
    ''' </summary>
    Private Sub pr_set_PA_printers()
        Dim i As Integer
        Dim curr_printer As String
        Dim row_printer As String

        For i = 0 To viewReport.RowCount - 1
            row_printer = inifile.fn_ini_read("Global", "PA_printer_" & viewReport.GetRowCellValue(i, "rep_name"))
            If row_printer <> "" Then
                For Each curr_printer In editPAPrinter.Items
                    If row_printer = curr_printer Then
                        viewReport.SetRowCellValue(i, "pa_printer", row_printer)
                        Exit For
                    End If
                Next
            End If
        Next
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub tab_SelectedPageChanged(ByVal sender As Object, ByVal e As TabPageChangedEventArgs) Handles tab.SelectedPageChanged
        Dim sql As String = ""

        ' Each case clears DataSource before rebinding, so the grid takes the freshly queried
        ' table rather than keeping the old binding.
        Select Case tab.SelectedTabPageIndex
            Case 0
                ' pa_printer is not a tblreport column. The query returns it as '<default>' for
                ' every row, and pr_set_PA_printers replaces it afterwards.
                sql = "select rep_no, rep_name, rep_active, rep_header, rep_email_no, '<default>' as pa_printer, rep_translate, rep_timestamp, rep_triggers, rep_bktype from tblreport order by 2"
                gcReport.DataSource = Nothing
                gcReport.DataSource = common.fn_select_da(sql)

                ' Must follow the rebinding, since it writes into rows of the newly bound data.
                Call pr_set_PA_printers()

                editTriggerLanreLix.PopupControl = popupTriggers
                Exit Select

            Case 1
                sql = "select rtf_no, rtf_name, rtf_desc, rtf_path, rtf_advanced, rtf_email_no, '<default>' as rtf_printer, rtf_triggers, rtf_bktype from tblrtf order by 2"
                gcRTF.DataSource = Nothing
                gcRTF.DataSource = common.fn_select_da(sql)

                Call pr_set_RTF_printers()

                editTriggerRTF.PopupControl = popupTriggers
                Exit Select

            Case 2
                ' The MS Word and translation tabs have no printer overlay and no trigger popup.
                sql = "select msw_no, msw_name, msw_desc, msw_email_no, msw_action, msw_path, msw_email_no from tblmsword order by 2"
                gcMSWord.DataSource = Nothing
                gcMSWord.DataSource = common.fn_select_da(sql)
                Exit Select

            Case 3
                sql = "select custom_no, custom_code, custom_name, custom_email_no, custom_triggers, custom_bktype from tblcustom order by 1"
                gcCustom.DataSource = Nothing
                gcCustom.DataSource = common.fn_select_da(sql)
                editTriggerCustom.PopupControl = popupTriggers
                Exit Select

            Case 4
                ' Every column of tblemailtemplate is returned, so this grid's columns follow the
                ' table's structure.
                sql = "select * from tblemailtemplate order by 1"

                gcTemplate.DataSource = Nothing
                gcTemplate.DataSource = common.fn_select_da(sql)
                editTrigger.PopupControl = popupTriggers
                Exit Select

            Case 5
                sql = "select trans_no, trans_from, trans_to, trans_match from tbltranslate order by 1"
                gcTranslations.DataSource = Nothing
                gcTranslations.DataSource = common.fn_select_da(sql)
                Exit Select
        End Select
    End Sub

    ''' <summary>
    ''' Saves an edit as soon as its editor validates, before the grid commits the cell. The row key
    ''' comes from the focused row, and single quotes in the value are doubled inside the SQL
    ''' literal.
    ''' </summary>
    Private Sub viewReport_ValidatingEditor(ByVal sender As Object, ByVal e As BaseContainerValidateEditorEventArgs) _
            Handles viewReport.ValidatingEditor
        Dim row_no As Integer
        Dim col As DevExpress.XtraGrid.Columns.GridColumn

        row_no = viewReport.GetFocusedRowCellValue("rep_no")
        col = viewReport.FocusedColumn
        Select Case col.FieldName
            Case "rep_header"
                common.fn_sql_write("update tblreport set rep_header='" & e.Value.ToString.Replace("'", "''") & "' where rep_no=" & row_no.ToString)
            Case "rep_active"
                common.fn_sql_write("update tblreport set rep_active='" & e.Value.ToString.Replace("'", "''") & "' where rep_no=" & row_no.ToString)
            Case "rep_translate"
                common.fn_sql_write("update tblreport set rep_translate='" & e.Value.ToString.Replace("'", "''") & "' where rep_no=" & row_no.ToString)
            Case "rep_timestamp"
                common.fn_sql_write("update tblreport set rep_timestamp='" & e.Value.ToString.Replace("'", "''") & "' where rep_no=" & row_no.ToString)
            Case "pa_printer"
                ' The printer goes to the ini file, and "<default>" is stored as an empty value,
                ' which pr_set_PA_printers skips on the next load.
                inifile.pr_ini_write("Global", "PA_printer_" & viewReport.GetFocusedRowCellValue("rep_name"), IIf(e.Value.ToString = "<default>", "", e.Value.ToString))
        End Select
    End Sub

    ''' <summary>
    ''' Only rtf_advanced is written to tblrtf. Other columns reach the ini file only when the
    ''' focused column's Name is "printer", keyed by rtf_no to match pr_set_RTF_printers.
    ''' </summary>
    Private Sub viewRTF_ValidatingEditor(ByVal sender As Object, ByVal e As BaseContainerValidateEditorEventArgs) _
            Handles viewRTF.ValidatingEditor
        Dim row_no As Integer
        Dim col As DevExpress.XtraGrid.Columns.GridColumn

        row_no = viewRTF.GetFocusedRowCellValue("rtf_no")
        col = viewRTF.FocusedColumn
        Select Case col.FieldName
            Case "rtf_advanced"
                common.fn_sql_write("update tblrtf set rtf_advanced='" & e.Value.ToString.Replace("'", "''") & "' where rtf_no=" &
                                    row_no.ToString)
            Case Else
                If viewRTF.FocusedColumn.Name = "printer" Then
                    inifile.pr_ini_write("Global", "RTF_printer_" & viewRTF.GetFocusedRowCellValue("rtf_no"), IIf(e.Value.ToString = "<default>", "", e.Value.ToString))
                End If
        End Select
    End Sub

    Private Sub mnuRTFAdd_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) _
            Handles mnuRTFAdd.ItemClick
        ' On OK, re-running the tab handler requeries the current tab so the added row appears.
        If frmXSystemEdit.ShowDialog("Add", "tblrtf") = System.Windows.Forms.DialogResult.OK Then
            Call tab_SelectedPageChanged(sender, Nothing)
        End If
    End Sub

    Private Sub mnuRTFModify_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) _
            Handles mnuRTFModify.ItemClick
        Dim row_no As Integer

        ' With no selected row there is nothing to modify, so the focused rtf_no is not read.
        If viewRTF.SelectedRowsCount = 0 Then Exit Sub
        row_no = viewRTF.GetFocusedRowCellValue("rtf_no")
        If frmXSystemEdit.ShowDialog("Modify", "tblrtf", row_no) = System.Windows.Forms.DialogResult.OK Then
            Call tab_SelectedPageChanged(sender, Nothing)
        End If
    End Sub

    Private Sub mnuRTFRemove_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) _
            Handles mnuRTFRemove.ItemClick
        Dim row_no As Integer

        If viewRTF.SelectedRowsCount = 0 Then Exit Sub
        row_no = viewRTF.GetFocusedRowCellValue("rtf_no")
        ' fn_delete returns a DialogResult, and the grid is reloaded only when it is OK.
        If common.fn_delete("tblrtf", "rtf_no", row_no) = System.Windows.Forms.DialogResult.OK Then
            Call tab_SelectedPageChanged(sender, Nothing)
        End If
    End Sub

End Class
End Namespace
