' Adds one priced extra to every booked pet of a chosen species whose stay overlaps a date range,
' and can later undo such a batch. Adding collects matching booking and pet numbers, gets the
' extra's details through frmXExtra (read back from gExtra), and asks for confirmation. Inside one
' transaction it then writes a batch header row, one invoice extra per booking item linked to that
' header, and recalculates booking totals. Undo finds the bookings through the header number,
' deletes their invoice extras, recalculates totals and deletes the header. The grid is reloaded
' after each change, and closing the form rolls back any transaction still open.
Imports System.Data.OleDb

Namespace PA
Public Class frmXAddBatchExtras

#Region "Variables"

    ''' <summary>
    ''' arBkNo and arPetNo are filled row by row from the same query, so index i of each refers to
    ''' the same booking item; undo refills only arBkNo, which is what pr_update_bookings reads.
    ''' </summary>
    Private arBkNo As New ArrayList
    Private arPetNo As New ArrayList

#End Region

#Region "Form Load, Control"

    Private Sub frmXAddBatchExtras_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) _
        Handles Me.Closing

        ' A transaction left open by a failed add or undo is rolled back here, so none of its
        ' writes are kept.
        If gInsideTrans Then
            pr_rollback_transaction()
            Dim bCancel = MsgBox("Error: Transaction rolled back")
        End If
        pr_save_form(Me)
        pr_save_grid(Me, viewExtras, "")
        Me.Dispose()
    End Sub

    Private Sub frmXAddBatchExtras_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        pr_load_form(Me)
        pr_load_grid(Me, viewExtras, "")

        dtpArriving.Properties.EditValueChangedDelay = 1000
        dtpLeaving.Properties.EditValueChangedDelay = 1000

        pr_PopulateXCombo(cmbAnimal, "tblspecies", "")
        ' Without any species nothing can be added, so loading stops before the default dates and
        ' grid data are set.
        If cmbAnimal.Properties.Items.Count = 0 Then
            Dim bCancel = MsgBox("No animals are defined. " & vbCrLf _
                                 & "Go back to first screen and click the <System Setup> menu option " _
                                 & "and add one or more animal records.", MsgBoxStyle.Critical)
            Exit Sub
        End If

        dtpArriving.DateTime = Today
        dtpLeaving.DateTime = Today

        Call pr_load_data()

    End Sub

    Private Sub pr_load_data()

        ' The cost column is price times quantity per batch, e.g. 2.50 × 4 gives 10.00, and the
        ' newest batches are listed first.
        Dim sSQL As String = "select *, be_price * be_quantity as cost " _
                                & "from tblbatchextra, tblspecies " _
                                & "where be_spec_no=spec_no " _
                                & "order by be_date desc"

        gcExtras.DataSource = fn_select_da(sSQL)

    End Sub

    Private Sub dtpArriving_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dtpArriving.KeyDown
        ' Clearing a full selection keeps the keystroke from replacing the whole date text at
        ' once.
        If dtpArriving.SelectionLength = dtpArriving.Text.Length Then
            dtpArriving.SelectionLength = 0
        End If
    End Sub

    Private Sub dtpArriving_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) _
        Handles dtpArriving.Validating
        ' Keeps arriving on or before leaving by moving leaving forward, e.g. arriving set to the
        ' 10th while leaving is the 8th moves leaving to the 10th.
        If dtpArriving.DateTime > dtpLeaving.DateTime Then
            dtpLeaving.DateTime = dtpArriving.DateTime
        End If
    End Sub

    Private Sub dtpLeaving_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dtpLeaving.KeyDown
        If dtpLeaving.SelectionLength = dtpLeaving.Text.Length Then
            dtpLeaving.SelectionLength = 0
        End If
    End Sub

    Private Sub dtpLeaving_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) _
    Handles dtpLeaving.Validating
        ' The mirror rule: a leaving date earlier than arriving pulls arriving back to it.
        If dtpArriving.DateTime > dtpLeaving.DateTime Then
            dtpArriving.DateTime = dtpLeaving.DateTime
        End If
    End Sub

    Private Sub btnAddExtra_Click(sender As System.Object, e As System.EventArgs) Handles btnAddExtra.Click
        Dim retAnimal As DialogResult

        If cmbAnimal.SelectedIndex < 0 Then
            Dim bCancel = MsgBox("Please select an animal type.", MsgBoxStyle.Exclamation)
            cmbAnimal.Focus()
            Exit Sub
        End If

        Dim drr2 As OleDbDataReader
        Dim sSQL As String = "select bi_bk_no, bi_pet_no " _
                             & "from tblbooking, tblbookingitem, tblpet " _
                             & "where bi_bk_no=bk_no " _
                             & "and bi_pet_no=pet_no " _
                             & "and pet_spec_no=" & CStr(CType(cmbAnimal.SelectedItem, comboPair).Value) _
                             & " and bk_status in ('','V','O') "

        ' A stay overlaps the range when it checks in on or before leaving and checks out on or
        ' after arriving, e.g. a range of the 5th to 7th matches a stay of the 1st to 5th but not
        ' one of the 8th to 9th. Sorting by booking number puts items of the same booking next to
        ' each other.
        sSQL = sSQL _
               & "and bi_checkin_date <= " & fn_SQLdate(dtpLeaving.DateTime) _
               & " and bi_checkout_date >= " & fn_SQLdate(dtpArriving.DateTime) _
               & " order by 1"
        drr2 = fn_select(sSQL)

        arBkNo.Clear()
        arPetNo.Clear()
        Do While drr2.Read = True
            arBkNo.Add(drr2.Item("bi_bk_no"))
            arPetNo.Add(drr2.Item("bi_pet_no"))
        Loop
        drr2.Close()

        If arBkNo.Count = 0 Then
            Dim bCancel = MsgBox("There are no pets here for this date range.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' The description, price, quantity and VAT rates used below are read from gExtra after the
        ' dialog returns OK.
        retAnimal = frmXExtra.ShowDialog("Add", arBkNo.Count)
        If retAnimal <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        If MsgBox(String.Format("Do you want to add '{0}' at a cost per pet of {1:c}" _
                                & " for {2} pets here between {3:d} and {4:d} ?", _
                                gExtra.sDesc, gExtra.dPrice * gExtra.iQuantity, _
                                arPetNo.Count, dtpArriving.DateTime, dtpLeaving.DateTime), _
                  MsgBoxStyle.OkCancel) _
            = MsgBoxResult.Ok Then
        Else
            Exit Sub
        End If

        Call pr_begin_transaction()

        Call fn_sql_write("insert into tblbatchextra (be_date,be_spec_no,be_start_date,be_end_date,be_desc, be_price, be_quantity) values (" _
                          & fn_SQLdate(Today) _
                          & "," & CStr(CType(cmbAnimal.SelectedItem, comboPair).Value) _
                          & "," & fn_SQLdate(dtpArriving.DateTime) _
                          & "," & fn_SQLdate(dtpLeaving.DateTime) _
                          & ",'" & fn_Quotes(gExtra.sDesc) _
                          & "'," & fn_SQLNum(gExtra.dPrice) _
                          & ", " & fn_SQLInt(gExtra.iQuantity) _
                          & ")")

        ' The header's identity is taken right after its insert, so each invoice extra's ie_be_no
        ' links back to this batch, which is the key undo deletes by.
        Dim intIdentity As Integer = fn_GetIdentity()

        ' One row per booking item, so a booking with two matching pets gets two rows, each
        ' totalling price × quantity.
        For i = 0 To arBkNo.Count - 1
            Call fn_sql_write("insert into tblinvextra " _
                              & "(ie_bk_no,ie_be_no, ie_desc,ie_unit_price,ie_quantity,ie_total,ie_vat_percentage,ie_vat2_percentage) " _
                              & "values (" _
                              & arBkNo(i) _
                              & ", " & intIdentity _
                              & ", " _
                              & "'" & fn_Quotes(gExtra.sDesc) & "'," & fn_SQLNum(gExtra.dPrice) _
                              & ", " & fn_SQLInt(gExtra.iQuantity) _
                              & ", " & fn_SQLNum(gExtra.dPrice * gExtra.iQuantity) _
                              & ", " & fn_SQLNum(gExtra.dVatPercent) _
                              & ", " & fn_SQLNum(gExtra.dVat2Percent) _
                              & ")")
        Next

        Call pr_update_bookings("Added")

        Call pr_commit_transaction()

        Call pr_load_data()

    End Sub

    ''' <summary>
    ''' Recalculates each booking once by skipping a number equal to the previous one; this relies
    ''' on arBkNo being sorted, e.g. [12, 12, 15] gives two recalculations.
    ''' </summary>
    Private Sub pr_update_bookings(ByVal sAction As String)
        Dim i As Integer
        Dim intBkNoLast As Integer = -1

        lblUpdating.Text = "Update starting ..."
        Me.Enabled = False
        Try
        For i = 0 To arBkNo.Count - 1
            ' The progress label is refreshed every tenth item, and DoEvents lets it repaint while
            ' the form is disabled.
            If i Mod 10 = 0 Then
                lblUpdating.Text = "Updating: " & i & " of " & arBkNo.Count
                lblUpdating.Refresh()
                Application.DoEvents()
            End If

            If intBkNoLast <> arBkNo(i) Then
                Call pr_update_booking_totals(CInt(arBkNo(i)), Nothing, Nothing, Nothing, Nothing)
                intBkNoLast = arBkNo(i)
            End If
        Next
        Finally
            ' Re-enabled in Finally so a failing recalculation does not leave the form locked.
            Me.Enabled = True
        End Try
        ' The count reported is booking items, not distinct bookings.
        lblUpdating.Text = sAction & " " & arBkNo.Count & " extras."
        lblUpdating.Visible = True

    End Sub

    Private Sub editUndo_Click(sender As System.Object, e As System.EventArgs) Handles editUndo.Click
        Dim drr2 As OleDbDataReader
        Dim bRet As MsgBoxResult
        ' An empty cell converts to 0, and then there is nothing to undo.
        Dim intbe_no As Integer = viewExtras.GetFocusedRowCellValue("be_no")

        If intbe_no = 0 Then
            Exit Sub
        End If

        bRet = MsgBox("Do you want to undo (remove) these previously added extras ?", MsgBoxStyle.YesNo)
        If bRet <> MsgBoxResult.Yes Then
            Exit Sub
        End If

        ' The booking numbers are read before the delete, because the invoice rows are what link
        ' the bookings to the batch.
        drr2 = fn_select("select ie_bk_no from tblinvextra where ie_be_no=" _
                         & intbe_no _
                         & " order by 1")
        arBkNo.Clear()
        Do While drr2.Read = True
            arBkNo.Add(drr2.Item(0))
        Loop
        drr2.Close()

        Call pr_begin_transaction()

        Call fn_sql_write("delete from tblinvextra where ie_be_no=" _
                          & intbe_no)

        ' Totals are recalculated after the invoice extras are gone, so they no longer include
        ' them, and before the header row is deleted.
        Call pr_update_bookings("Deleted")

        Call fn_sql_write("delete from tblbatchextra where be_no=" _
                          & intbe_no)

        Call pr_commit_transaction()

        Call pr_load_data()

    End Sub

#End Region

End Class
End Namespace
