Namespace PA
''' <summary>
''' Adds or modifies an address-book entry (tbladdressbook). After an add, gParamKey holds the new abk_no.
''' </summary>
Public Class frmXAddressBook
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

    Private Sub frmXAddressBook_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim rdr As OleDb.OleDbDataReader

        pr_load_form(Me)

        cmbTitle.Properties.Items.Clear()
        rdr = fn_select("select title from tbltitle order by title")
        Do While rdr.Read
            cmbTitle.Properties.Items.Add(rdr("title").ToString)
        Loop
        rdr.Close()
        cmbCategory.Properties.Items.Clear()
        rdr = fn_select("select distinct abk_category from tbladdressbook where abk_category <> '' order by abk_category")
        Do While rdr.Read
            cmbCategory.Properties.Items.Add(rdr("abk_category").ToString)
        Loop
        rdr.Close()

        If pAction = "Modify" Then
            Me.Text = "Modify Address Book Entry"
            pr_load_data()
        Else
            Me.Text = "Add Address Book Entry"
        End If
    End Sub

    Private Sub pr_load_data()
        Dim dt As OleDb.OleDbDataReader
        dt = fn_command("select * from tbladdressbook where abk_no=?", pKey).ExecuteReader
        If dt.Read Then
            cmbTitle.Text = dt("abk_title").ToString
            txtForename.Text = dt("abk_forename").ToString
            txtSurname.Text = dt("abk_surname").ToString
            txtCompany.Text = dt("abk_company_name").ToString
            cmbCategory.Text = dt("abk_category").ToString
            txtAddr1.Text = dt("abk_addr1").ToString
            txtAddr2.Text = dt("abk_addr2").ToString
            txtAddr2a.Text = dt("abk_addr2a").ToString
            txtAddr2b.Text = dt("abk_addr2b").ToString
            txtCounty.Text = dt("abk_addr3").ToString
            txtPostcode.Text = dt("abk_postcode").ToString
            txtPhone1.Text = dt("abk_telno_1").ToString
            txtPhone2.Text = dt("abk_telno_2").ToString
            txtMobile.Text = dt("abk_telno_mobile").ToString
            txtEmail.Text = dt("abk_email").ToString
            txtWeb.Text = dt("abk_website").ToString
            txtNotes.Text = dt("abk_notes").ToString
        End If
        dt.Close()
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Try
            If txtSurname.Text = "" And txtCompany.Text = "" Then
                MsgBox("Please enter a surname or a company.", MsgBoxStyle.Exclamation)
                txtSurname.Focus()
                Exit Sub
            End If

            Select Case pAction
                Case "Add"
                    fn_command("insert into tbladdressbook (abk_title, abk_forename, abk_surname, abk_company_name, abk_category, abk_addr1, abk_addr2, abk_addr2a, abk_addr2b, " &
                               "abk_addr3, abk_postcode, abk_telno_1, abk_telno_2, abk_telno_mobile, abk_email, abk_website, abk_notes) " &
                               "values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
                               cmbTitle.Text, txtForename.Text, txtSurname.Text, txtCompany.Text, cmbCategory.Text, txtAddr1.Text, txtAddr2.Text, txtAddr2a.Text, txtAddr2b.Text,
                               txtCounty.Text, txtPostcode.Text, txtPhone1.Text, txtPhone2.Text, txtMobile.Text, txtEmail.Text, txtWeb.Text, txtNotes.Text).ExecuteNonQuery()
                    pKey = common.fn_GetIdentity
                    common.gParamKey = pKey

                Case "Modify"
                    fn_command("update tbladdressbook set abk_title=?, abk_forename=?, abk_surname=?, abk_company_name=?, abk_category=?, abk_addr1=?, abk_addr2=?, abk_addr2a=?, abk_addr2b=?, " &
                               "abk_addr3=?, abk_postcode=?, abk_telno_1=?, abk_telno_2=?, abk_telno_mobile=?, abk_email=?, abk_website=?, abk_notes=? where abk_no=?",
                               cmbTitle.Text, txtForename.Text, txtSurname.Text, txtCompany.Text, cmbCategory.Text, txtAddr1.Text, txtAddr2.Text, txtAddr2a.Text, txtAddr2b.Text,
                               txtCounty.Text, txtPostcode.Text, txtPhone1.Text, txtPhone2.Text, txtMobile.Text, txtEmail.Text, txtWeb.Text, txtNotes.Text, pKey).ExecuteNonQuery()
                    common.gParamKey = pKey
            End Select

            Me.DialogResult = Windows.Forms.DialogResult.OK

        Catch ex As Exception
            MsgBox("An error occurred adding/modifying the address book entry.")
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmXAddressBook_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        pr_save_form(Me)
        Me.Dispose()
    End Sub
End Class
End Namespace
