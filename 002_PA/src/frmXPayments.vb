Namespace PA
''' <summary>
''' Lists a booking's payments (tblpayment) and adds or deletes them; the booking's paid and
''' outstanding amounts follow through common.pr_update_booking_paid_amt.
''' </summary>
Public Class frmXPayments
    Dim iBkNo As Integer
    Dim iCustNo As Integer

    Public Overloads Function ShowDialog(ByVal ipBkNo As Integer, ByVal ipCustNo As Integer) As DialogResult
        iBkNo = ipBkNo
        iCustNo = ipCustNo
        Return MyBase.ShowDialog()
    End Function

    Private Sub frmXPayments_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pr_load_form(Me)
        pr_load_grid(Me, viewPayments, "")
        Me.Text = "Payments (booking " & iBkNo & ")"
        pr_PopulateXCombo(cmbType, "tblpaymenttype", "")
        pr_PopulateXCombo(cmbRef, "tblpaymentref", "")
        dtePayDate.DateTime = Today
        pr_load_payments()
    End Sub

    Private Sub pr_load_payments()
        Dim dt As New DataTable
        Dim rdr As OleDb.OleDbDataReader
        Dim da As New OleDb.OleDbDataAdapter(fn_command("select * from tblpayment where pay_bk_no=? order by pay_date, pay_no", iBkNo))
        da.Fill(dt)
        gcPayments.DataSource = dt

        rdr = fn_command("select bk_gross_amt, bk_paid_amt, bk_amt_outstanding from tblbooking where bk_no=?", iBkNo).ExecuteReader
        If rdr.Read Then
            lblOutstanding.Text = String.Format("Total: {0:c}   Paid: {1:c}   Outstanding: {2:c}", rdr("bk_gross_amt"), rdr("bk_paid_amt"), rdr("bk_amt_outstanding"))
            If spinAmount.Value = 0 And Not IsDBNull(rdr("bk_amt_outstanding")) Then
                If rdr("bk_amt_outstanding") > 0 Then spinAmount.Value = rdr("bk_amt_outstanding")
            End If
        End If
        rdr.Close()
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        If spinAmount.Value = 0 Then
            MsgBox("Please enter an amount.", MsgBoxStyle.Exclamation)
            spinAmount.Focus()
            Exit Sub
        End If
        If cmbType.Text = "" Then
            MsgBox("Please choose a payment type.", MsgBoxStyle.Exclamation)
            cmbType.Focus()
            Exit Sub
        End If
        Try
            fn_command("insert into tblpayment (pay_bk_no, pay_cust_no, pay_date, pay_amount, pay_type, pay_ref, pay_surcharge, pay_total) values (?, ?, ?, ?, ?, ?, ?, ?)",
                       iBkNo, iCustNo, dtePayDate.DateTime.Date, CDec(spinAmount.Value), cmbType.Text, Strings.Left(cmbRef.Text, 25), 0D, CDec(spinAmount.Value)).ExecuteNonQuery()
            pr_update_booking_paid_amt(iBkNo)
            spinAmount.Value = 0
            pr_load_payments()
        Catch ex As Exception
            MsgBox("An error occurred adding the payment." & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If viewPayments.SelectedRowsCount = 0 Then Exit Sub
        If MsgBox("Do you really want to delete this payment?", vbYesNo + vbQuestion) = vbNo Then Exit Sub
        fn_command("delete from tblpayment where pay_no=?", CInt(viewPayments.GetFocusedRowCellValue("pay_no"))).ExecuteNonQuery()
        pr_update_booking_paid_amt(iBkNo)
        pr_load_payments()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub frmXPayments_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        pr_save_form(Me)
        pr_save_grid(Me, viewPayments, "")
        Me.Dispose()
    End Sub
End Class
End Namespace
