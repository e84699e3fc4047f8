Namespace PA
Partial Public Class frmXCustomer
    Inherits DevExpress.XtraEditors.XtraForm

#Region "tab loaders"

    'the customer's bookings (adhoc invoices have their own tab), latest first
    Private Sub pr_load_bookings()
        gcBookings.DataSource = fn_select_da_param("select bk_no, bk_cust_no, bk_type, bk_status, bk_start_date, bk_end_date, bk_gross_amt, bk_amt_outstanding " &
                                                   "from tblbooking where bk_cust_no=? and bk_status<>'A' order by bk_start_date desc", pKey)
    End Sub

    Private Sub pr_load_adhocs()
        gcAdhocs.DataSource = fn_select_da_param("select bk_no, bk_cust_no, bk_inv_no, bk_inv_date, bk_gross_amt, bk_paid_amt as bk_amt_paid, bk_amt_outstanding " &
                                                 "from tblbooking where bk_cust_no=? and bk_status='A' order by bk_inv_date desc", pKey)
    End Sub

    ' The grid binds the reference as pey_ref.
    Private Sub pr_load_payments()
        gcPayments.DataSource = fn_select_da_param("select pay_no, pay_bk_no, pay_date, pay_type, pay_amount, pay_ref, pay_ref as pey_ref " &
                                                   "from tblpayment where pay_cust_no=? order by pay_date desc", pKey)
    End Sub

    ' A new customer (pKey 0) gets the empty table, so rows can still be added to the grid.
    Private Sub pr_load_documents()
        gcDocs.DataSource = fn_select_da_param("select cd_desc, cd_path from tblcustdocument where cd_cust_no=? order by cd_desc", pKey)
    End Sub

#End Region

End Class
End Namespace
