Namespace PA
''' <summary>
''' The log of printed reports, e-mails and SMS messages (tblhistory), either for one customer or for
''' one kind: "E" e-mails, "P" prints, "S" SMS.
''' </summary>
Public Class frmXHistory
    Dim iCustNo As Integer
    Dim sKind As String

    Public Overloads Function ShowDialog(ByVal ipCustNo As Object) As DialogResult
        iCustNo = ipCustNo
        sKind = ""
        Return MyBase.ShowDialog()
    End Function

    Public Overloads Function ShowDialog(ByVal ipKind As String) As DialogResult
        iCustNo = 0
        sKind = ipKind
        Return MyBase.ShowDialog()
    End Function

    Private Sub frmXHistory_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim dt As New DataTable
        Dim oCmd As OleDb.OleDbCommand
        Dim rdr As OleDb.OleDbDataReader

        pr_load_form(Me)
        pr_load_grid(Me, viewHistory, "")

        Select Case sKind
            Case "E"
                Me.Text = "Emails Sent"
                oCmd = fn_command("select * from tblhistory where hist_type in (?, ?) order by hist_date desc", "Email Client", "Email Direct")
            Case "P"
                Me.Text = "Reports Printed"
                oCmd = fn_command("select * from tblhistory where hist_type=? order by hist_date desc", "Print")
            Case "S"
                Me.Text = "SMS Sent"
                oCmd = fn_command("select * from tblhistory where hist_type=? order by hist_date desc", "SMS")
            Case Else
                Me.Text = "History"
                rdr = fn_command("select cust_surname, cust_forename from tblcustomer where cust_no=?", iCustNo).ExecuteReader
                If rdr.Read Then Me.Text = "History - " & rdr("cust_surname").ToString & IIf(rdr("cust_forename").ToString = "", "", ", " & rdr("cust_forename").ToString)
                rdr.Close()
                oCmd = fn_command("select * from tblhistory where hist_cust_no=? order by hist_date desc", iCustNo)
        End Select

        Dim da As New OleDb.OleDbDataAdapter(oCmd)
        da.Fill(dt)
        gcHistory.DataSource = dt
        pr_show_message()
    End Sub

    Private Sub pr_show_message()
        If viewHistory.RowCount = 0 Then
            memoMsg.Text = ""
            Exit Sub
        End If
        memoMsg.Text = Convert.ToString(viewHistory.GetFocusedRowCellValue("hist_msg"))
        If Convert.ToString(viewHistory.GetFocusedRowCellValue("hist_attachments")) <> "" Then
            memoMsg.Text &= vbCrLf & vbCrLf & "Attachments: " & Convert.ToString(viewHistory.GetFocusedRowCellValue("hist_attachments"))
        End If
    End Sub

    Private Sub viewHistory_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles viewHistory.FocusedRowChanged
        pr_show_message()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub frmXHistory_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        pr_save_form(Me)
        pr_save_grid(Me, viewHistory, "")
        Me.Dispose()
    End Sub
End Class
End Namespace
