' Shows the audit table in a grid, lets the user narrow it by audit date, booking start and end
' dates, initials, action, type, key, amount and surname, and deletes either the listed entries or
' the whole table. pr_load_data turns the filter controls into a SQL query and binds the result to
' gcAudit; form load and the Filter button call it. Each filter control's change handler disables
' btnDelete, and only a completed pr_load_data enables it again, so Delete is tied to rows loaded
' with the criteria now on screen. btnDelete_Click restates those criteria for confirmation,
' deletes, then reloads. Form and grid layout are restored on load and saved on close.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils.Menu

Namespace PA
Public Class frmXAudit

    Private Sub btnFinish_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFinish.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Turning the audit date filter on or off changes what the grid should hold, so Delete is
    ''' disabled until Filter reloads; the two date pickers are editable only while the box is
    ''' checked.
    ''' </summary>
    Private Sub chkAudit_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkAudit.CheckedChanged
        btnDelete.Enabled = False
        If chkAudit.Checked = True Then
            dtpAudit1.Enabled = True
            dtpAudit2.Enabled = True
        Else
            dtpAudit1.Enabled = False
            dtpAudit2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Builds a readable summary of the active filters, asks for confirmation with No as the
    ''' default button, then deletes and reloads the grid.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete.Click
        Dim cMessage As String = ""
        Dim cResp As MsgBoxResult
        Dim ii As Integer
        If chkAudit.Checked Then
            ' Each active filter adds one line to the summary, so an empty cMessage means no
            ' filter is set at all.
            cMessage = cMessage & vbCrLf & "The audit date is between " & dtpAudit1.DateTime & " and " & dtpAudit2.DateTime & " (inclusive). "
        End If
        If chkStart.Checked Then
            cMessage = cMessage & vbCrLf & "The booking start date is between " & dtpStart1.DateTime & " and " & dtpStart2.DateTime & " (inclusive). "
        End If
        If chkEnd.Checked Then
            cMessage = cMessage & vbCrLf & "The booking end date is between " & dtpEnd1.DateTime & " and " & dtpEnd2.DateTime & " (inclusive). "
        End If
        If cmbUser.SelectedItem <> "Any" Then
            If cmbUser.SelectedItem = "<blank>" Then
                cMessage = cMessage & vbCrLf & "The initials are blank."
            Else
                cMessage = cMessage & vbCrLf & "The initials are '" & cmbUser.SelectedItem & "'."
            End If
        End If
        If cmbAction.SelectedItem <> "Any" Then
            cMessage = cMessage & vbCrLf & "The action is '" & cmbAction.SelectedItem & "'."
        End If
        If cmbType.SelectedItem <> "Any" Then
            cMessage = cMessage & vbCrLf & "The type is '" & cmbType.SelectedItem & "'."
        End If
        If cmbID.SelectedItem <> "Any" Then
            ' The combo item is the comparison text used in the query, e.g. choosing ">" with 100
            ' in txtID reads "The key > 100.".
            cMessage = cMessage & vbCrLf & "The key " & cmbID.SelectedItem & " " & txtID.Text & "."
        End If
        If cmbAmount.SelectedItem <> "Any" Then
            cMessage = cMessage & vbCrLf & "The amount " & cmbAmount.SelectedItem & " " & txtAmount.Text & "."
        End If
        If cmbSurname.SelectedItem <> "Any" Then
            ' The wording here is chosen by list position (1 and 2), while pr_load_data chooses
            ' its SQL by the item text "Starts" and "Exact".
            If cmbSurname.SelectedIndex = 1 Then
                cMessage = cMessage & vbCrLf & "The surname starts with '" & txtSurname.Text & "'."
            ElseIf cmbSurname.SelectedIndex = 2 Then
                cMessage = cMessage & vbCrLf & "The surname is '" & txtSurname.Text & "'."
            Else
                cMessage = cMessage & vbCrLf & "The surname contains '" & txtSurname.Text & "'."
            End If
        End If

        ' With no filter set, the confirmed delete empties tblaudit entirely instead of removing
        ' only the listed rows.
        If cMessage = "" Then
            cMessage = "Do you want to clear all the audit entries ?"
            cResp = MsgBox(cMessage, MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2)
            If cResp = vbNo Then Exit Sub
            fn_sql_write("delete from tblaudit")

            MsgBox("All audit entries have been deleted.")
        Else
            cMessage = "Please confirm that you wish to delete the displayed audit entries, i.e. where: " & vbCrLf & cMessage
            cResp = MsgBox(cMessage, MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2)
            If cResp = vbNo Then Exit Sub

            ' Rows are deleted one at a time by aud_no inside one transaction, so the deletes are
            ' committed together.
            pr_begin_transaction()
            ' Walks the grid rows from 0 to RowCount - 1, reading each row's aud_no.
            For ii = 0 To viewAudit.RowCount - 1
                fn_sql_write("delete from tblaudit where aud_no=" & viewAudit.GetRowCellValue(ii, viewAudit.Columns("aud_no")))
            Next
            pr_commit_transaction()
            ' RowCount is read before the reload below, so the count reported is the number of
            ' rows just deleted.
            MsgBox("Deleted " & viewAudit.RowCount & " audit record(s).")
        End If
        ' Reloading with the same filters refreshes the grid, and Delete is disabled again so a
        ' second click needs a fresh Filter.
        pr_load_data()
        btnDelete.Enabled = False
    End Sub

    Private Sub btnFilter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFilter.Click
        pr_load_data()
    End Sub

    ''' <summary>
    ''' Same pattern as the audit date box, for the booking start date range.
    ''' </summary>
    Private Sub chkStart_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkStart.CheckedChanged
        btnDelete.Enabled = False
        If chkStart.Checked = True Then
            dtpStart1.Enabled = True
            dtpStart2.Enabled = True
        Else
            dtpStart1.Enabled = False
            dtpStart2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the audit date box, for the booking end date range.
    ''' </summary>
    Private Sub chkEnd_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkEnd.CheckedChanged
        btnDelete.Enabled = False
        If chkEnd.Checked = True Then
            dtpEnd1.Enabled = True
            dtpEnd2.Enabled = True
        Else
            dtpEnd1.Enabled = False
            dtpEnd2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Every filter control below disables Delete on change, so Delete cannot act on rows loaded
    ''' with older criteria.
    ''' </summary>
    Private Sub cmbUser_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbUser.SelectedIndexChanged
        btnDelete.Enabled = False
    End Sub

    Private Sub cmbAction_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbAction.SelectedIndexChanged
        btnDelete.Enabled = False
    End Sub

    Private Sub cmbType_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbType.SelectedIndexChanged
        btnDelete.Enabled = False
    End Sub

    Private Sub cmbId_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbID.SelectedIndexChanged
        btnDelete.Enabled = False
    End Sub

    Private Sub cmbAmount_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbAmount.SelectedIndexChanged
        btnDelete.Enabled = False
    End Sub
    Private Sub cmbSurname_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbSurname.SelectedIndexChanged
        btnDelete.Enabled = False
    End Sub

    Private Sub txtId_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtID.TextChanged
        btnDelete.Enabled = False
    End Sub
    Private Sub txtAmount_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtAmount.TextChanged
        btnDelete.Enabled = False
    End Sub
    Private Sub txtSurname_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtSurname.TextChanged
        btnDelete.Enabled = False
    End Sub
    ''' <summary>
    ''' Builds the select list and a where clause from the filter controls, validates the key,
    ''' amount and surname inputs, and binds the query result to gcAudit; Delete is enabled only
    ''' when this reaches its end.
    ''' </summary>
    Private Sub pr_load_data()
        Dim cSelect As String
        Dim cSelectTime As String
        Dim cFrom As String
        cSelect = "select aud_no, aud_init, aud_key, aud_type, aud_action, aud_date, aud_time, aud_cust_no, aud_cust_surname, aud_bk_start_date, aud_bk_end_date, aud_amount, "
        ' aud_datetime combines the date and time columns; an empty gSQLServer selects the cdate
        ' form, otherwise the cast form.
        If gSQLServer = "" Then
            cSelectTime = "aud_date + cdate(aud_time) as aud_datetime "
        Else
            cSelectTime = "cast(aud_date as datetime) + cast(aud_time as datetime) as aud_datetime "
        End If
        ' Starting with "where 1=1" lets every filter append " and ..." without checking whether
        ' it is the first condition.
        cFrom = "from tblaudit where 1=1 "
        If chkAudit.Checked Then
            ' Date ranges use between, so both end dates are included, matching the "(inclusive)"
            ' wording in the delete confirmation.
            cFrom = cFrom & " and aud_date between  " & fn_SQLdate(dtpAudit1.DateTime) & "  and  " & fn_SQLdate(dtpAudit2.DateTime) & "  "
        End If
        If chkStart.Checked Then
            cFrom = cFrom & " and aud_bk_start_date between  " & fn_SQLdate(dtpStart1.DateTime) & "  and  " & fn_SQLdate(dtpStart2.DateTime) & "  "
        End If
        If chkEnd.Checked Then
            cFrom = cFrom & " and aud_bk_end_date between  " & fn_SQLdate(dtpEnd1.DateTime) & "  and  " & fn_SQLdate(dtpEnd2.DateTime) & "  "
        End If
        If cmbUser.SelectedItem <> "Any" Then
            If cmbUser.SelectedItem = "<blank>" Then
                ' The "<blank>" item matches entries whose initials are an empty string.
                cFrom &= " and aud_init=''"
            Else
                cFrom = cFrom & " and aud_init='" & fn_Quotes(cmbUser.SelectedItem) & "'"
            End If
        End If
        If cmbAction.SelectedItem <> "Any" Then
            ' "Confirm" is stored as 'V'; other actions use their first letter, e.g. "Delete"
            ' gives 'D'.
            If cmbAction.SelectedItem = "Confirm" Then
                cFrom &= " and aud_action='V'"
            Else
                cFrom &= " and aud_action='" & Mid(cmbAction.SelectedItem, 1, 1) & "'"
            End If
        End If
        If cmbType.SelectedItem <> "Any" Then
            ' Only the first letter of the type item is compared, e.g. an item starting with "P"
            ' filters on aud_type='P'.
            cFrom &= " and aud_type='" & Mid(cmbType.SelectedItem, 1, 1) & "'"
        End If
        If cmbID.SelectedItem <> "Any" Then
            ' An empty or non-numeric value shows a message, focuses the box and leaves before the
            ' query runs, so the grid and the Delete button keep their current state.
            If txtID.Text = "" Then
                MsgBox("Please enter an 'Id' value or select 'Any'.", MsgBoxStyle.Exclamation)
                txtID.Focus()
                Exit Sub
            ElseIf Not IsNumeric(txtID.Text) Then
                MsgBox("Please enter a number for the 'ID' value.", MsgBoxStyle.Exclamation)
                txtID.Focus()
                Exit Sub
            End If
            ' The combo item is placed between column and value as the operator, e.g. ">" and 100
            ' give " and aud_key > 100".
            cFrom = cFrom & " and aud_key " & cmbID.SelectedItem & " " & txtID.Text
        End If
        If cmbAmount.SelectedItem <> "Any" Then
            If txtAmount.Text = "" Then
                MsgBox("Please enter an 'Amount' value or select 'Any'.", MsgBoxStyle.Exclamation)
                txtAmount.Focus()
                Exit Sub
            ElseIf Not IsNumeric(txtAmount.Text) Then
                MsgBox("Please enter a number for the 'Amount' value.", MsgBoxStyle.Exclamation)
                txtAmount.Focus()
                Exit Sub
            End If
            ' An amount filter also limits rows to actions A, D and M, the only actions whose
            ' amount the grid shows.
            cFrom = cFrom & " and aud_amount " & cmbAmount.SelectedItem & " " & txtAmount.Text & " and aud_action in ('A','D','M') "
        End If
        If cmbSurname.SelectedItem <> "Any" Then
            If txtSurname.Text = "" Then
                MsgBox("Please enter a 'Surname' value or select 'Any'.", MsgBoxStyle.Exclamation)
                txtSurname.Focus()
                Exit Sub
            End If
            ' Comparisons are on upper case on both sides; e.g. "smi" with Starts gives the
            ' uppercased left(aud_cust_surname,3) compared with 'SMI'.
            If cmbSurname.SelectedItem = "Starts" Then
                cFrom = cFrom & " and " & fn_SQLuppercase("left(aud_cust_surname," & CStr(Len(txtSurname.Text)) & ")") & " = '" & fn_Quotes(UCase(txtSurname.Text)) & "' "
            ElseIf cmbSurname.SelectedItem = "Exact" Then
                cFrom = cFrom & " and " & fn_SQLuppercase("aud_cust_surname") & " = '" & fn_Quotes(UCase(txtSurname.Text)) & "' "
            Else
                ' The third option matches the text anywhere in the surname through like '%...%'.
                cFrom = cFrom & " and " & fn_SQLuppercase("aud_cust_surname") & " like '%" & fn_Quotes(UCase(txtSurname.Text)) & "%' "
            End If
        End If

        cFrom = cFrom & " order by aud_date"

        Cursor = Cursors.WaitCursor
        Try
            gcAudit.DataSource = fn_select_da(cSelect & cSelectTime & cFrom)
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox("An error has occurred - retrying but without using 'Time' column ...")
            Cursor = Cursors.WaitCursor
            If gSQLServer = "" Then
                cSelectTime = "aud_date, aud_date as aud_datetime "
            Else
                cSelectTime = "aud_date as aud_datetime "
            End If
            gcAudit.DataSource = fn_select_da(cSelect & cSelectTime & cFrom)
        End Try
        Cursor = Cursors.Default
        ' Reached only after a load has completed, which is the one place Delete is enabled.
        btnDelete.Enabled = True
    End Sub

    ''' <summary>
    ''' Saves form and grid layout before the form is disposed, so the next pr_load_form and
    ''' pr_load_grid restore them.
    ''' </summary>
    Private Sub frmXAudit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        pr_save_form(Me)
        pr_save_grid(Me, viewAudit, "")
        Me.Dispose()
    End Sub

    Private Sub frmAudit_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim dr As OleDb.OleDbDataReader

        ' Layout is restored before the combos and dates are filled.
        pr_load_form(Me)
        pr_load_grid(Me, viewAudit, "")

        dr = fn_select("select u_init from tbluser order by 1")
        cmbUser.Properties.Items.Clear()
        ' The user list is "Any", "<blank>" and "SYS", then each initial in tbluser in order, so
        ' index 0 selects "Any".
        cmbUser.Properties.Items.Add("Any")
        cmbUser.Properties.Items.Add("<blank>")
        cmbUser.Properties.Items.Add("SYS")
        While dr.Read
            cmbUser.Properties.Items.Add(dr.Item("u_init"))
        End While
        dr.Close()
        cmbUser.SelectedIndex = 0
        cmbAction.SelectedIndex = 0
        cmbType.SelectedIndex = 0

        dtpAudit1.DateTime = Date.Today
        dtpAudit2.DateTime = Date.Today
        dtpStart1.DateTime = Date.Today
        dtpStart2.DateTime = Date.Today
        dtpEnd1.DateTime = Date.Today
        dtpEnd2.DateTime = Date.Today

        cmbID.SelectedIndex = 0
        cmbAmount.SelectedIndex = 0
        cmbSurname.SelectedIndex = 0

        ' Initial state shows today's audit entries only, since both audit dates are today and the
        ' booking date filters are off.
        chkAudit.Checked = True
        chkStart.Checked = False
        chkEnd.Checked = False
        pr_load_data()
        ' Delete stays disabled after the first load, so the user must press Filter before
        ' deleting.
        btnDelete.Enabled = False

        ' The warning label is shown only when gPrefs(124) is "Y", with its colour taken from
        ' gPrefs(329) as an ARGB value.
        If gPrefs(124) = "Y" Then
            lblWarning.Visible = True
            lblWarning.ForeColor = System.Drawing.Color.FromArgb(gPrefs(329))
        Else
            lblWarning.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Replaces stored codes and raw values with display text; values without a match keep their
    ''' default text.
    ''' </summary>
    Private Sub GridView1_CustomColumnDisplayText(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles viewAudit.CustomColumnDisplayText
        Dim cAction As String = e.DisplayText
        Dim cAmount As String = e.DisplayText
        Dim cFieldName As String = e.Column.FieldName
        Select Case cFieldName
            Case "aud_action"
                If cAction = "A" Then e.DisplayText = "Add"
                If cAction = "D" Then e.DisplayText = "Delete"
                If cAction = "N" Then e.DisplayText = "No-show"
                If cAction = "C" Then e.DisplayText = "Cancel"
                If cAction = "U" Then e.DisplayText = "Undo"
                If cAction = "M" Then e.DisplayText = "Modify"
                If cAction = "V" Then e.DisplayText = "Confirm"
                If cAction = "P" Then e.DisplayText = "Provisional"
                If cAction = "S" Then e.DisplayText = "Stand-by"
                If cAction = "B" Then e.DisplayText = "Booking"
                If cAction = "O" Then e.DisplayText = "Online"
            Case "aud_type"
                ' cAction holds the cell's display text, so it is reused here for the type codes.
                If cAction = "B" Then e.DisplayText = "Booking"
                If cAction = "A" Then e.DisplayText = "Adhoc invoice"
                If cAction = "P" Then e.DisplayText = "Payment"
            Case "aud_bk_start_date"
                e.DisplayText = String.Format("{0:d}", CDate(e.Value))
                ' A booking date equal to 1970-01-01 is shown blank, since it is compared after
                ' the same short date formatting.
                If e.DisplayText = String.Format("{0:d}", CDate("1970-01-01")) Then e.DisplayText = ""
            Case "aud_bk_end_date"
                e.DisplayText = String.Format("{0:d}", CDate(e.Value))
                If e.DisplayText = String.Format("{0:d}", CDate("1970-01-01")) Then e.DisplayText = ""
            Case "aud_datetime"
                e.DisplayText = String.Format("{0:d} {0:t}", CDate(e.Value))
            Case "aud_amount"
                If e.DisplayText <> "" Then
                    ' The row's action is read through its grid row handle, since the amount shown
                    ' depends on it.
                    Dim cActn As String = Mid(viewAudit.GetRowCellValue(viewAudit.GetRowHandle(e.ListSourceRowIndex), viewAudit.Columns("aud_action")), 1, 1)
                    ' Additions always show the amount as currency; deletions and modifications
                    ' show it only when non-zero, e.g. 'M' with 0 is blank, 'D' with 12.5 shows as
                    ' currency; any other action is blank.
                    If cActn = "A" Then
                        e.DisplayText = String.Format("{0:c}", CDbl(cAmount))
                    Else
                        If Not CDbl(cAmount) = 0 And (cActn = "D" Or cActn = "M") Then
                            e.DisplayText = String.Format("{0:c}", CDbl(cAmount))
                        Else
                            e.DisplayText = ""
                        End If
                    End If
                End If
        End Select

    End Sub

    Private Sub GridView1_CustomColumnSort(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnSortEventArgs) Handles viewAudit.CustomColumnSort
    End Sub

    Private Sub dtpAudit1_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dtpAudit1.EditValueChanged
        btnDelete.Enabled = False
    End Sub

    Private Sub dtpAudit2_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dtpAudit2.EditValueChanged
        btnDelete.Enabled = False
    End Sub

    Private Sub dtpStart1_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dtpStart1.EditValueChanged
        btnDelete.Enabled = False
    End Sub

    Private Sub dtpStart2_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dtpStart2.EditValueChanged
        btnDelete.Enabled = False
    End Sub

    Private Sub dtpEnd1_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dtpEnd1.EditValueChanged
        btnDelete.Enabled = False
    End Sub

    Private Sub dtpEnd2_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles dtpEnd2.EditValueChanged
        btnDelete.Enabled = False
    End Sub

    ''' <summary>
    ''' A right click computes what lies under the pointer and passes that hit info to DoShowMenu
    ''' for viewAudit.
    ''' </summary>
    Private Sub gcAudit_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcAudit.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim info As GridHitInfo
            info = viewAudit.CalcHitInfo(New Point(e.X, e.Y))
            DoShowMenu(info, viewAudit, Nothing, "")
        End If
    End Sub
End Class
End Namespace
