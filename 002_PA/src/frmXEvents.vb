Namespace PA
''' <summary>
''' The events that bookings of type event ('E') are made for (tblevent): add, modify, delete, and
''' the event register report. An event with bookings cannot be deleted.
''' </summary>
Public Class frmXEvents

    Private Sub frmXEvents_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pr_load_form(Me)
        pr_load_grid(Me, viewEvents, "")
        pr_PopulateXCombo(cmbLocation, "tbllocation", "")
        dteDate.DateTime = Today
        pr_load_events()
    End Sub

    Private Sub pr_load_events()
        Dim dt As New DataTable
        Dim da As New OleDb.OleDbDataAdapter(fn_command("select ev_no, ev_name, ev_date, ev_time, ev_places, ev_taken, ev_rate, ev_loc_no, ev_vat_percentage, loc_name " &
                                                        "from tblevent left join tbllocation on ev_loc_no=loc_no order by ev_date desc, ev_name"))
        da.Fill(dt)
        gcEvents.DataSource = dt
    End Sub

    Private Function fn_number(ByVal sColumn As String) As Decimal
        Dim oValue As Object = viewEvents.GetFocusedRowCellValue(sColumn)
        If oValue Is Nothing OrElse IsDBNull(oValue) Then Return 0
        Return CDec(oValue)
    End Function

    Private Sub viewEvents_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles viewEvents.FocusedRowChanged
        If viewEvents.RowCount = 0 Then Exit Sub
        txtName.Text = Convert.ToString(viewEvents.GetFocusedRowCellValue("ev_name"))
        If IsDate(viewEvents.GetFocusedRowCellValue("ev_date")) Then dteDate.DateTime = viewEvents.GetFocusedRowCellValue("ev_date")
        txtTime.Text = Convert.ToString(viewEvents.GetFocusedRowCellValue("ev_time"))
        spinPlaces.Value = fn_number("ev_places")
        spinRate.Value = fn_number("ev_rate")
        spinVat.Value = fn_number("ev_vat_percentage")
        cmbLocation.SelectedIndex = -1
        pr_set_combo_value(cmbLocation, fn_number("ev_loc_no"), -1)
    End Sub

    Private Function fn_check() As Boolean
        If Trim(txtName.Text) = "" Then
            MsgBox("Please enter the event name.", MsgBoxStyle.Exclamation)
            txtName.Focus()
            Return False
        End If
        If txtTime.Text <> "" AndAlso Not IsDate(txtTime.Text) Then
            MsgBox("Please enter the time as hh:mm.", MsgBoxStyle.Exclamation)
            txtTime.Focus()
            Return False
        End If
        Return True
    End Function

    Private Function fn_location() As Integer
        If cmbLocation.SelectedIndex < 0 Then Return 0
        Return CType(cmbLocation.SelectedItem, comboPair).Value
    End Function

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        If Not fn_check() Then Exit Sub
        fn_command("insert into tblevent (ev_name, ev_date, ev_time, ev_places, ev_taken, ev_rate, ev_loc_no, ev_vat_percentage) values (?, ?, ?, ?, ?, ?, ?, ?)",
                   Trim(txtName.Text), dteDate.DateTime.Date, txtTime.Text, CInt(spinPlaces.Value), 0, CDec(spinRate.Value), fn_location(), CDec(spinVat.Value)).ExecuteNonQuery()
        pr_load_events()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If viewEvents.SelectedRowsCount = 0 Then Exit Sub
        If Not fn_check() Then Exit Sub
        fn_command("update tblevent set ev_name=?, ev_date=?, ev_time=?, ev_places=?, ev_rate=?, ev_loc_no=?, ev_vat_percentage=? where ev_no=?",
                   Trim(txtName.Text), dteDate.DateTime.Date, txtTime.Text, CInt(spinPlaces.Value), CDec(spinRate.Value), fn_location(), CDec(spinVat.Value),
                   CInt(viewEvents.GetFocusedRowCellValue("ev_no"))).ExecuteNonQuery()
        pr_load_events()
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If viewEvents.SelectedRowsCount = 0 Then Exit Sub
        Dim iEvNo As Integer = viewEvents.GetFocusedRowCellValue("ev_no")
        If CInt(fn_command("select count(*) from tblbooking where bk_ev_no=?", iEvNo).ExecuteScalar) > 0 Then
            MsgBox("This event has bookings and cannot be deleted.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If MsgBox("Do you really want to delete this event?", vbYesNo + vbQuestion) = vbNo Then Exit Sub
        fn_command("delete from tblevent where ev_no=?", iEvNo).ExecuteNonQuery()
        pr_load_events()
    End Sub

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        If viewEvents.SelectedRowsCount = 0 Then Exit Sub
        reports.pr_runreport_events(viewEvents.GetFocusedRowCellValue("ev_no"), viewEvents.GetFocusedRowCellValue("ev_date"), "Preview")
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub frmXEvents_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        pr_save_form(Me)
        pr_save_grid(Me, viewEvents, "")
        Me.Dispose()
    End Sub
End Class
End Namespace
