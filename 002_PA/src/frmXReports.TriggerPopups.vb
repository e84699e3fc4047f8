' Lets the user edit, through pop-up check lists, which trigger codes and booking types apply to
' the focused row of one of four grids: email templates, custom items, RTF documents and reports.
' Opening a pop-up clears listTriggers and listBkTypes and re-checks them from the letter codes
' stored in that row's table. Accepting or closing the pop-up turns the checks back into letter
' strings, puts them into the grid row and writes them to the same table. Each editor's handler
' passes its own name as a string key, and that key picks the table, key column and grid view. The
' grids' display-text handlers show how many trigger letters a row holds.
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Base

Namespace PA
Partial Public Class frmXReports
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub editTriggerCustom_QueryPopUp(sender As Object, e As CancelEventArgs) Handles editTriggerCustom.QueryPopUp
        pr_trigger_QueryPopUp("editTriggerCustom")
    End Sub
    Private Sub editTriggerRTF_QueryPopUp(sender As Object, e As CancelEventArgs) Handles editTriggerRTF.QueryPopUp
        pr_trigger_QueryPopUp("editTriggerRTF")
    End Sub
    Private Sub editTriggerLanreLix_QueryPopUp(sender As Object, e As CancelEventArgs) Handles editTriggerLanreLix.QueryPopUp
        pr_trigger_QueryPopUp("editTriggerLanreLix")
    End Sub
    ''' <summary>
    ''' Loads the focused row's stored codes into the two check lists before the pop-up shows. The
    ''' same two lists serve every editor, so all items are unchecked first; without that, checks
    ''' left from a previously opened row would carry over. An unknown key exits after the clearing,
    ''' leaving both lists empty.
    ''' </summary>
    Private Sub pr_trigger_QueryPopUp(sSender As String)
        Dim i As Integer
        For i = 0 To listTriggers.ItemCount - 1
            listTriggers.Items(i).CheckState = CheckState.Unchecked
        Next
        For i = 0 To listBkTypes.ItemCount - 1
            listBkTypes.Items(i).CheckState = CheckState.Unchecked
        Next

        Dim sSQL As String = ""
        ' The key chooses the table and its key column, and the key value is read from the focused
        ' row of the matching grid view, so the lookup follows whichever row has focus when the
        ' pop-up opens.
        Select Case sSender
            Case "editTrigger" : sSQL = "select et_triggers, et_bktype from tblemailtemplate where et_no= " & viewTemplate.GetFocusedRowCellValue("et_no")
            Case "editTriggerCustom" : sSQL = "select custom_triggers, custom_bktype from tblcustom where custom_no= " & viewCustom.GetFocusedRowCellValue("custom_no")
            Case "editTriggerRTF" : sSQL = "select rtf_triggers, rtf_bktype from tblrtf where rtf_no= " & viewRTF.GetFocusedRowCellValue("rtf_no")
            Case "editTriggerLanreLix" : sSQL = "select rep_triggers, rep_bktype from tblreport where rep_no= " & viewReport.GetFocusedRowCellValue("rep_no")
            Case Else : Exit Sub
        End Select
        ' Only the first returned row is read: column 0 holds the trigger letters and column 1 the
        ' booking-type letters.
        Dim myReader As OleDb.OleDbDataReader = fn_select(sSQL)
        myReader.Read()
        Dim sTrigger As String = myReader(0)
        Dim sBkType As String = myReader(1)
        myReader.Close()

        ' Each trigger letter maps to a fixed list position that is not alphabetical: a→0, g→1,
        ' b→2, h→3, c→4, d→5, e→6, f→7, i→8. For example "bg" checks items 2 and 1. Only whether a
        ' letter appears matters, not where it sits in the string.
        If InStr(sTrigger, "a") > 0 Then listTriggers.Items(0).CheckState = CheckState.Checked
        If InStr(sTrigger, "b") > 0 Then listTriggers.Items(2).CheckState = CheckState.Checked
        If InStr(sTrigger, "c") > 0 Then listTriggers.Items(4).CheckState = CheckState.Checked
        If InStr(sTrigger, "d") > 0 Then listTriggers.Items(5).CheckState = CheckState.Checked
        If InStr(sTrigger, "e") > 0 Then listTriggers.Items(6).CheckState = CheckState.Checked
        If InStr(sTrigger, "f") > 0 Then listTriggers.Items(7).CheckState = CheckState.Checked
        If InStr(sTrigger, "g") > 0 Then listTriggers.Items(1).CheckState = CheckState.Checked
        If InStr(sTrigger, "h") > 0 Then listTriggers.Items(3).CheckState = CheckState.Checked
        If InStr(sTrigger, "i") > 0 Then listTriggers.Items(8).CheckState = CheckState.Checked


        ' Booking-type letters are matched to list items by their value text rather than by
        ' position, so reordering listBkTypes does not change what gets checked here.
        If InStr(sBkType, "B") > 0 Then pr_set_list("Boarding")
        If InStr(sBkType, "G") > 0 Then pr_set_list("Grooming")
        If InStr(sBkType, "T") > 0 Then pr_set_list("Training")
        If InStr(sBkType, "C") > 0 Then pr_set_list("Clubs")
        If InStr(sBkType, "H") > 0 Then pr_set_list("Hydrotherapy")
        If InStr(sBkType, "W") > 0 Then pr_set_list("Walking")
        If InStr(sBkType, "Q") > 0 Then pr_set_list("Quarantine")
        If InStr(sBkType, "E") > 0 Then pr_set_list("Events")
        If InStr(sBkType, "P") > 0 Then pr_set_list("Day Camp")

    End Sub
    ''' <summary>
    ''' Checks the first item in listBkTypes whose Value equals the given text and stops there; if
    ''' no item matches, nothing changes.
    ''' </summary>
    Private Sub pr_set_list(s As String)
        For i As Integer = 0 To listBkTypes.Items.Count - 1
            If listBkTypes.Items(i).Value = s Then
                listBkTypes.Items(i).CheckState = CheckState.Checked
                Exit Sub
            End If
        Next
    End Sub

    Private Sub editTrigger_QueryResultValue(sender As Object, e As DevExpress.XtraEditors.Controls.QueryResultValueEventArgs) Handles editTrigger.QueryResultValue
        pr_trigger_QueryResultValue("editTrigger")
    End Sub
    Private Sub editTriggerCustom_QueryResultValue(sender As Object, e As DevExpress.XtraEditors.Controls.QueryResultValueEventArgs) Handles editTriggerCustom.QueryResultValue
        pr_trigger_QueryResultValue("editTriggerCustom")
    End Sub
    Private Sub editTriggerRTF_QueryResultValue(sender As Object, e As DevExpress.XtraEditors.Controls.QueryResultValueEventArgs) Handles editTriggerRTF.QueryResultValue
        pr_trigger_QueryResultValue("editTriggerRTF")
    End Sub
    Private Sub editTriggerLanreLix_QueryResultValue(sender As Object, e As DevExpress.XtraEditors.Controls.QueryResultValueEventArgs) Handles editTriggerLanreLix.QueryResultValue
        pr_trigger_QueryResultValue("editTriggerLanreLix")
    End Sub
    ''' <summary>
    ''' Reverses pr_trigger_QueryPopUp by encoding the current checks and saving them for the
    ''' focused row. Letters are appended in the fixed order a to i below, so the stored string is
    ''' normalised: a row holding "ga" becomes "ag" once its pop-up is reopened and accepted. With
    ''' nothing checked, an empty string is saved.
    ''' </summary>
    Private Sub pr_trigger_QueryResultValue(sSender As String)

        Dim sTrigger As String = ""
        If listTriggers.Items(0).CheckState = CheckState.Checked Then sTrigger += "a"
        If listTriggers.Items(2).CheckState = CheckState.Checked Then sTrigger += "b"
        If listTriggers.Items(4).CheckState = CheckState.Checked Then sTrigger += "c"
        If listTriggers.Items(5).CheckState = CheckState.Checked Then sTrigger += "d"
        If listTriggers.Items(6).CheckState = CheckState.Checked Then sTrigger += "e"
        If listTriggers.Items(7).CheckState = CheckState.Checked Then sTrigger += "f"
        If listTriggers.Items(1).CheckState = CheckState.Checked Then sTrigger += "g"
        If listTriggers.Items(3).CheckState = CheckState.Checked Then sTrigger += "h"
        If listTriggers.Items(8).CheckState = CheckState.Checked Then sTrigger += "i"


        ' Booking-type letters follow the order of items in listBkTypes, not the order of this
        ' Select Case; an item whose value matches no case adds nothing.
        Dim sBkType As String = ""
        For i As Integer = 0 To listBkTypes.Items.Count - 1
            If listBkTypes.Items(i).CheckState = CheckState.Checked Then
                Select Case listBkTypes.Items(i).Value
                    Case "Boarding" : sBkType += "B"
                    Case "Grooming" : sBkType += "G"
                    Case "Training" : sBkType += "T"
                    Case "Clubs" : sBkType += "C"
                    Case "Hydrotherapy" : sBkType += "H"
                    Case "Walking" : sBkType += "W"
                    Case "Quarantine" : sBkType += "Q"
                    Case "Events" : sBkType += "E"
                    Case "Day Camp" : sBkType += "P"
                End Select
            End If
        Next

        Dim sSQL As String = ""
        ' The grid row is updated as well as the table, so the grid shows the new codes without
        ' reloading. The row key again comes from the focused row, as when the pop-up opened.
        Select Case sSender
            Case "editTrigger"
                sSQL = "update tblemailtemplate set et_triggers='" & sTrigger & "', et_bktype='" & sBkType & "' where et_no=" & viewTemplate.GetFocusedRowCellValue("et_no")
                viewTemplate.SetFocusedRowCellValue("et_triggers", sTrigger)
                viewTemplate.SetFocusedRowCellValue("et_bktype", sBkType)
            Case "editTriggerCustom"
                sSQL = "update tblcustom set custom_triggers='" & sTrigger & "', custom_bktype='" & sBkType & "' where custom_no=" & viewCustom.GetFocusedRowCellValue("custom_no")
                viewCustom.SetFocusedRowCellValue("custom_triggers", sTrigger)
                viewCustom.SetFocusedRowCellValue("custom_bktype", sBkType)
            Case "editTriggerRTF"
                sSQL = "update tblrtf set rtf_triggers='" & sTrigger & "', rtf_bktype='" & sBkType & "' where rtf_no=" & viewRTF.GetFocusedRowCellValue("rtf_no")
                viewRTF.SetFocusedRowCellValue("rtf_triggers", sTrigger)
                viewRTF.SetFocusedRowCellValue("rtf_bktype", sBkType)
            Case "editTriggerLanreLix"
                sSQL = "update tblreport set rep_triggers='" & sTrigger & "', rep_bktype='" & sBkType & "' where rep_no=" & viewReport.GetFocusedRowCellValue("rep_no")
                viewReport.SetFocusedRowCellValue("rep_triggers", sTrigger)
                viewReport.SetFocusedRowCellValue("rep_bktype", sBkType)
            Case Else : Exit Sub
        End Select

        ' This write is reached only for a recognised key, because an unknown key leaves through
        ' Exit Sub above.
        fn_sql_write(sSQL)
    End Sub
    ''' <summary>
    ''' Closing the pop-up runs the same save as accepting it, so the codes are written again from
    ''' the current checks; with unchanged checks the same values are stored.
    ''' </summary>
    Private Sub editTrigger_QueryCloseUp(sender As Object, e As CancelEventArgs) Handles editTrigger.QueryCloseUp
        pr_trigger_QueryResultValue("editTrigger")
    End Sub
    Private Sub editTriggerCustom_QueryCloseUp(sender As Object, e As CancelEventArgs) Handles editTriggerCustom.QueryCloseUp
        pr_trigger_QueryResultValue("editTriggerCustom")
    End Sub
    Private Sub editTriggerRTF_QueryCloseUp(sender As Object, e As CancelEventArgs) Handles editTriggerRTF.QueryCloseUp
        pr_trigger_QueryResultValue("editTriggerRTF")
    End Sub
    Private Sub editTriggerLanreLix_QueryCloseUp(sender As Object, e As CancelEventArgs) Handles editTriggerLanreLix.QueryCloseUp
        pr_trigger_QueryResultValue("editTriggerLanreLix")
    End Sub


    ''' <summary>
    ''' The report grid's trigger column gets a summary text only for the listed report names; other
    ''' rows keep their default display text.
    ''' </summary>
    Private Sub viewReport_CustomColumnDisplayText(sender As Object, e As CustomColumnDisplayTextEventArgs) Handles viewReport.CustomColumnDisplayText
        If e.Column.Name = "lanrelixtriggers" Then
            ' The event supplies a data-source index, so it is turned into a view row handle
            ' before the row's values are read.
            Dim oReportName As String = viewReport.GetRowCellValue(viewReport.GetRowHandle(e.ListSourceRowIndex), viewReport.Columns("rep_name"))
            Select Case oReportName
                Case "Acknowledgement", "Confirmation", "Contracts", "Invoices", "Statement of Account", "Provisional Invoice", "Provisional Acknowledgment", "Provisional Confirmation"
                Case Else : Exit Sub
            End Select
            ' For strings saved by pr_trigger_QueryResultValue, the length equals the number of
            ' trigger letters, since each letter is appended at most once. "abg" shows "Auto Email
            ' (3) ...", while an empty string shows "Auto Email  ..." with no count.
            Dim iTrigger As Integer = Len(viewReport.GetRowCellValue(viewReport.GetRowHandle(e.ListSourceRowIndex), viewReport.Columns("rep_triggers")))
            e.DisplayText = "Auto Email " & IIf(iTrigger <> 0, "(" & iTrigger & ") ", " ") & "..."
        End If
    End Sub
    ''' <summary>
    ''' Same count summary as the report grid, but applied to every RTF row without a name filter.
    ''' </summary>
    Private Sub viewRTF_CustomColumnDisplayText(sender As Object, e As CustomColumnDisplayTextEventArgs) Handles viewRTF.CustomColumnDisplayText
        If e.Column.Name = "rtftriggers" Then
            Dim iTrigger As Integer = Len(viewRTF.GetRowCellValue(viewRTF.GetRowHandle(e.ListSourceRowIndex), viewRTF.Columns("rtf_triggers")))
            e.DisplayText = "Auto Email " & IIf(iTrigger <> 0, "(" & iTrigger & ") ", " ") & "..."
        End If
    End Sub
    ''' <summary>
    ''' As with the RTF grid, every custom row gets the summary, counted from custom_triggers.
    ''' </summary>
    Private Sub viewCustom_CustomColumnDisplayText(sender As Object, e As CustomColumnDisplayTextEventArgs) Handles viewCustom.CustomColumnDisplayText
        If e.Column.Name = "customtriggers" Then
            Dim iTrigger As Integer = Len(viewCustom.GetRowCellValue(viewCustom.GetRowHandle(e.ListSourceRowIndex), viewCustom.Columns("custom_triggers")))
            e.DisplayText = "Auto Email " & IIf(iTrigger <> 0, "(" & iTrigger & ") ", " ") & "..."
        End If

    End Sub
    ''' <summary>
    ''' Template rows are summarised the same way, counted from et_triggers.
    ''' </summary>
    Private Sub viewTemplate_CustomColumnDisplayText(sender As Object, e As CustomColumnDisplayTextEventArgs) Handles viewTemplate.CustomColumnDisplayText
        If e.Column.Name = "templatetriggers" Then
            Dim iTrigger As Integer = Len(viewTemplate.GetRowCellValue(viewTemplate.GetRowHandle(e.ListSourceRowIndex), viewTemplate.Columns("et_triggers")))
            e.DisplayText = "Auto Email " & IIf(iTrigger <> 0, "(" & iTrigger & ") ", " ") & "..."
        End If
    End Sub
End Class
End Namespace
