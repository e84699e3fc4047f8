Namespace PA
''' <summary>
''' A booking's properties: its summary, its notes with their check-in/check-out/print flags, and the
''' daily notes of its pets (of one pet when opened as "DailyNotes").
''' </summary>
Public Class frmXBkProp
    Dim pAction As String
    Dim iBkNo As Integer
    Dim iPetNo As Integer

    Public Shadows Function ShowDialog(ByVal ipBkNo As Integer) As DialogResult
        Return ShowDialog("", ipBkNo, 0)
    End Function

    Public Shadows Function ShowDialog(ByVal ipAction As String, ByVal ipBkNo As Integer) As DialogResult
        Return ShowDialog(ipAction, ipBkNo, 0)
    End Function

    Public Shadows Function ShowDialog(ByVal ipAction As String, ByVal ipBkNo As Integer, ByVal ipPetNo As Integer) As DialogResult
        pAction = ipAction
        iBkNo = ipBkNo
        iPetNo = ipPetNo
        Return MyBase.ShowDialog()
    End Function

    Private Sub frmXBkProp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim rdr As OleDb.OleDbDataReader
        Dim sText As String = ""

        pr_load_form(Me)
        Me.Text = "Booking Properties (" & iBkNo & ")"
        If pAction = "DailyNotes" Then Me.Text = "Daily Notes (" & iBkNo & ")"

        rdr = fn_command("select * from tblbooking, tblcustomer where bk_cust_no=cust_no and bk_no=?", iBkNo).ExecuteReader
        If rdr.Read Then
            sText = "Booking " & iBkNo & ": " & Trim(rdr("cust_title").ToString & " " & rdr("cust_forename").ToString & " " & rdr("cust_surname").ToString) & vbCrLf &
                    String.Format("{0:d} {1} - {2:d} {3}", rdr("bk_start_date"), rdr("bk_start_time").ToString, rdr("bk_end_date"), rdr("bk_end_time").ToString) & vbCrLf &
                    "Type: " & rdr("bk_type").ToString & "   Status: " & rdr("bk_status").ToString & "   Created: " & String.Format("{0:d}", rdr("bk_create_date")) & vbCrLf &
                    String.Format("Total: {0:c}   Paid: {1:c}   Outstanding: {2:c}", rdr("bk_gross_amt"), rdr("bk_paid_amt"), rdr("bk_amt_outstanding"))
            memoNotes.Text = rdr("bk_memo").ToString
            chkFlagIn.Checked = (rdr("bk_memo_flag_in").ToString = "Y")
            chkFlagOut.Checked = (rdr("bk_memo_flag_out").ToString = "Y")
            chkPrint.Checked = (rdr("bk_memo_print").ToString = "Y")
        End If
        rdr.Close()
        memoDetails.Text = sText

        pr_load_comments()

        If pAction = "Notes" Then memoNotes.Select()
    End Sub

    Private Sub pr_load_comments()
        Dim dt As New DataTable
        Dim da As OleDb.OleDbDataAdapter

        If iPetNo <> 0 Then
            da = New OleDb.OleDbDataAdapter(fn_command("select pet_name, bkcomm_date, bkcomm_text from tblbookingcomments, tblpet " &
                                                       "where bkcomm_pet_no=pet_no and bkcomm_bk_no=? and bkcomm_pet_no=? order by bkcomm_date", iBkNo, iPetNo))
        Else
            da = New OleDb.OleDbDataAdapter(fn_command("select pet_name, bkcomm_date, bkcomm_text from tblbookingcomments, tblpet " &
                                                       "where bkcomm_pet_no=pet_no and bkcomm_bk_no=? order by pet_name, bkcomm_date", iBkNo))
        End If
        da.Fill(dt)
        gcComments.DataSource = dt
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Try
            fn_command("update tblbooking set bk_memo=?, bk_memo_flag_in=?, bk_memo_flag_out=?, bk_memo_print=? where bk_no=?",
                       memoNotes.Text, IIf(chkFlagIn.Checked, "Y", ""), IIf(chkFlagOut.Checked, "Y", ""), IIf(chkPrint.Checked, "Y", ""), iBkNo).ExecuteNonQuery()
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            MsgBox("An error occurred saving the booking notes." & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmXBkProp_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        pr_save_form(Me)
        Me.Dispose()
    End Sub
End Class
End Namespace
