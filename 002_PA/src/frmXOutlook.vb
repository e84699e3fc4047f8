Namespace PA
''' <summary>
''' Exports bookings (by start date, optionally only those not exported before) or customers to a CSV
''' file and hands it to Outlook as the attachment of a new mail, as reports.pr_outlook1 opens Outlook.
''' Exported bookings get bk_exported set to now.
''' </summary>
Public Class frmXOutlook

    Private Sub frmXOutlook_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pr_load_form(Me)
        rgExport.EditValue = "B"
        dteFrom.DateTime = Today
        dteTo.DateTime = DateAdd(DateInterval.Month, 1, Today)
        chkNotExported.Checked = True
    End Sub

    Private Sub rgExport_SelectedIndexChanged(sender As Object, e As EventArgs) Handles rgExport.SelectedIndexChanged
        dteFrom.Enabled = (rgExport.EditValue = "B")
        dteTo.Enabled = dteFrom.Enabled
        chkNotExported.Enabled = dteFrom.Enabled
    End Sub

    Private Function fn_csv(ByVal oValue As Object) As String
        Dim sValue As String
        If TypeOf oValue Is Date Then
            sValue = String.Format("{0:d}", oValue)
        Else
            sValue = oValue.ToString
        End If
        Return """" & Replace(Replace(sValue, vbCrLf, " "), """", """""") & """"
    End Function

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Dim dt As New DataTable
        Dim da As OleDb.OleDbDataAdapter
        Dim sFile, sLine, sKind As String
        Dim sb As New System.Text.StringBuilder

        If rgExport.EditValue = "B" Then
            sKind = "bookings"
            If chkNotExported.Checked Then
                da = New OleDb.OleDbDataAdapter(fn_command("select bk_no, bk_start_date, bk_start_time, bk_end_date, bk_end_time, bk_type, bk_status, cust_title, cust_forename, cust_surname, cust_telno_home, cust_telno_mobile, cust_email " &
                                                           "from tblbooking, tblcustomer where bk_cust_no=cust_no and bk_status in ('','V','O') and bk_start_date between ? and ? and bk_exported is null order by bk_start_date, cust_surname",
                                                           dteFrom.DateTime.Date, dteTo.DateTime.Date))
            Else
                da = New OleDb.OleDbDataAdapter(fn_command("select bk_no, bk_start_date, bk_start_time, bk_end_date, bk_end_time, bk_type, bk_status, cust_title, cust_forename, cust_surname, cust_telno_home, cust_telno_mobile, cust_email " &
                                                           "from tblbooking, tblcustomer where bk_cust_no=cust_no and bk_status in ('','V','O') and bk_start_date between ? and ? order by bk_start_date, cust_surname",
                                                           dteFrom.DateTime.Date, dteTo.DateTime.Date))
            End If
        Else
            sKind = "customers"
            da = New OleDb.OleDbDataAdapter(fn_command("select cust_no, cust_title, cust_forename, cust_surname, cust_company_name, cust_addr1, cust_addr2, cust_addr2a, cust_addr2b, cust_addr3, cust_postcode, " &
                                                       "cust_telno_home, cust_telno_work, cust_telno_mobile, cust_email from tblcustomer order by cust_surname, cust_forename"))
        End If
        da.Fill(dt)

        If dt.Rows.Count = 0 Then
            lblResult.Text = "There are no " & sKind & " to export."
            Exit Sub
        End If

        sLine = ""
        For Each col As DataColumn In dt.Columns
            sLine &= IIf(sLine = "", "", ",") & fn_csv(col.ColumnName)
        Next
        sb.AppendLine(sLine)
        For Each row As DataRow In dt.Rows
            sLine = ""
            For Each col As DataColumn In dt.Columns
                sLine &= IIf(sLine = "", "", ",") & fn_csv(row(col))
            Next
            sb.AppendLine(sLine)
        Next
        sFile = fn_folder("temp") & "\outlook_" & sKind & String.Format("_{0:yyyyMMdd_HHmmss}.csv", Now)
        IO.File.WriteAllText(sFile, sb.ToString)

        Try
            Dim objOutLook As Microsoft.Office.Interop.Outlook.Application = New Microsoft.Office.Interop.Outlook.Application
            Dim objNameSpace As Microsoft.Office.Interop.Outlook.NameSpace
            objNameSpace = objOutLook.GetNamespace("MAPI")
            objNameSpace.Logon()

            Dim objOlMsg As Microsoft.Office.Interop.Outlook.MailItem
            objOlMsg = objOutLook.CreateItem(Microsoft.Office.Interop.Outlook.OlItemType.olMailItem)
            objOlMsg.To = txtEmail.Text
            objOlMsg.Subject = "Export of " & dt.Rows.Count & " " & sKind
            objOlMsg.Body = "Exported " & dt.Rows.Count & " " & sKind & " on " & String.Format("{0:g}", Now) & "."
            objOlMsg.Attachments.Add(sFile)
            objOlMsg.Display()
        Catch ex As Exception
            MsgBox("Outlook could not be opened: " & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        If sKind = "bookings" Then
            For Each row As DataRow In dt.Rows
                fn_command("update tblbooking set bk_exported=? where bk_no=?", Now, CInt(row("bk_no"))).ExecuteNonQuery()
            Next
        End If
        lblResult.Text = dt.Rows.Count & " " & sKind & " exported to " & sFile
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub frmXOutlook_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        pr_save_form(Me)
        Me.Dispose()
    End Sub
End Class
End Namespace
