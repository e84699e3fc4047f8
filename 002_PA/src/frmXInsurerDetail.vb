Namespace PA
''' <summary>
''' Adds or modifies a pet insurer (tblpetinsurer). After an add, gParamKey holds the new pins_no.
''' </summary>
Public Class frmXInsurerDetail
    Dim pAction As String
    Dim pKey As Integer

    Public Overloads Function ShowDialog(ByVal ipAction As String) As DialogResult
        pAction = ipAction
        pKey = 0
        Return MyBase.ShowDialog()
    End Function

    Public Overloads Function ShowDialog(ByVal ipAction As String, ByVal ipKey As Integer) As DialogResult
        pAction = ipAction
        pKey = ipKey
        Return MyBase.ShowDialog()
    End Function

    Private Sub frmXInsurerDetail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pr_load_form(Me)
        If pAction = "Modify" Then
            Me.Text = "Modify Insurer Details"
            pr_load_data()
        Else
            Me.Text = "Add Insurer Details"
        End If
    End Sub

    Private Sub pr_load_data()
        Dim dt As OleDb.OleDbDataReader
        dt = fn_command("select * from tblpetinsurer where pins_no=?", pKey).ExecuteReader
        If dt.Read Then
            txtName.Text = dt("pins_name").ToString
            txtAddr1.Text = dt("pins_addr1").ToString
            txtAddr2.Text = dt("pins_addr2").ToString
            txtAddr2a.Text = dt("pins_addr2a").ToString
            txtAddr2b.Text = dt("pins_addr2b").ToString
            txtCounty.Text = dt("pins_addr3").ToString
            txtPostcode.Text = dt("pins_postcode").ToString
            txtPhone1.Text = dt("pins_telno_1").ToString
            txtPhone2.Text = dt("pins_telno_2").ToString
            txtFax.Text = dt("pins_faxno").ToString
            txtNotes.Text = dt("pins_notes").ToString
        End If
        dt.Close()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Try
            If txtName.Text = "" Then
                MsgBox("Please enter a name.", MsgBoxStyle.Exclamation)
                txtName.Focus()
                Exit Sub
            End If
            If common.fnCheckUnique("tblpetinsurer", "pins_name", txtName.Text, "pins_no", pKey) = False Then
                txtName.Focus()
                Exit Sub
            End If

            Select Case pAction
                Case "Add"
                    fn_command("insert into tblpetinsurer (pins_name, pins_addr1, pins_addr2, pins_addr2a, pins_addr2b, pins_addr3, pins_postcode, " &
                               "pins_telno_1, pins_telno_2, pins_faxno, pins_notes) values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
                               txtName.Text, txtAddr1.Text, txtAddr2.Text, txtAddr2a.Text, txtAddr2b.Text, txtCounty.Text, txtPostcode.Text,
                               txtPhone1.Text, txtPhone2.Text, txtFax.Text, txtNotes.Text).ExecuteNonQuery()
                    pKey = common.fn_GetIdentity
                    common.gParamKey = pKey

                Case "Modify"
                    fn_command("update tblpetinsurer set pins_name=?, pins_addr1=?, pins_addr2=?, pins_addr2a=?, pins_addr2b=?, pins_addr3=?, pins_postcode=?, " &
                               "pins_telno_1=?, pins_telno_2=?, pins_faxno=?, pins_notes=? where pins_no=?",
                               txtName.Text, txtAddr1.Text, txtAddr2.Text, txtAddr2a.Text, txtAddr2b.Text, txtCounty.Text, txtPostcode.Text,
                               txtPhone1.Text, txtPhone2.Text, txtFax.Text, txtNotes.Text, pKey).ExecuteNonQuery()
                    common.gParamKey = pKey
            End Select

            Me.DialogResult = Windows.Forms.DialogResult.OK

        Catch ex As Exception
            MsgBox("An error occurred adding/modifying insurer details.")
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmXInsurerDetail_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        pr_save_form(Me)
        Me.Dispose()
    End Sub
End Class
End Namespace
