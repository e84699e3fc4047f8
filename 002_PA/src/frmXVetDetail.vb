Namespace PA
Public Class frmXVetDetail
    ''' <summary>
    ''' pAction holds the mode that Load and Save branch on ("Add" or "Modify"). Any other value
    ''' sets no title and loads nothing. Saving still runs the uniqueness check, writes nothing and
    ''' returns OK.
    ''' </summary>
    Dim pAction As String
    ''' <summary>
    ''' pKey is the vet_no of the row being edited. It is 0 in Add mode until an insert stores the
    ''' new identity here.
    ''' </summary>
    Dim pKey As Integer
    ''' <summary>
    ''' Add-mode entry point: pKey is reset to 0 so that a value left from an earlier call cannot
    ''' reach the uniqueness check or the save.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal ipAction As String) As DialogResult

        pAction = ipAction
        pKey = 0
        Return MyBase.ShowDialog()

    End Function
    ''' <summary>
    ''' Edit entry point: ipKey should be an existing vet_no, because Load reads that row and Save
    ''' updates it by this key.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal ipAction As String, ByVal ipKey As Integer) As DialogResult

        pAction = ipAction
        pKey = ipKey
        Return MyBase.ShowDialog()

    End Function

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click

        ' Setting DialogResult on a modal form closes it and makes ShowDialog return Cancel.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel

    End Sub

    ''' <summary>
    ''' Builds a multi-line address from the practice and address boxes in screen order. Each
    ''' non-empty box becomes one trimmed line ending in CRLF.
    ''' </summary>
    Private Sub btnClipboard_Click(sender As Object, e As EventArgs) Handles btnClipboard.Click
        Dim lStr As String = ""
        ' The emptiness test uses the untrimmed text, so a box holding only spaces still adds a
        ' blank line.
        If txtPractice.Text <> "" Then
            lStr = Trim(txtPractice.Text) + vbCrLf
        End If
        If txtAddr1.Text <> "" Then
            lStr = lStr + Trim(txtAddr1.Text) + vbCrLf
        End If
        If txtAddr2.Text <> "" Then
            lStr = lStr + Trim(txtAddr2.Text) + vbCrLf
        End If
        If txtAddr2a.Text <> "" Then
            lStr = lStr + Trim(txtAddr2a.Text) + vbCrLf
        End If
        If txtAddr2b.Text <> "" Then
            lStr = lStr + Trim(txtAddr2b.Text) + vbCrLf
        End If
        If txtCounty.Text <> "" Then
            lStr = lStr + Trim(txtCounty.Text) + vbCrLf
        End If
        If txtPostcode.Text <> "" Then
            lStr = lStr + Trim(txtPostcode.Text) + vbCrLf
        End If

        ' Testing the trimmed total catches output made only of spaces and line breaks, e.g. when
        ' every filled box held just spaces, so nothing useless reaches the clipboard.
        If Trim(lStr) = "" Then
            MsgBox("Nothing to copy !", MsgBoxStyle.Information)
        Else
            common.pr_clipboard_settext(lStr)
        End If

    End Sub

    Private Sub btnEmail_Click(sender As Object, e As EventArgs) Handles btnEmail.Click
        ' Passes the email box text to the shared email routine with the other two arguments fixed
        ' at "" and 0.
        reports.pr_run_email(txtEmail.Text, "", 0)
    End Sub

    ''' <summary>
    ''' Picks one of three lookups: the Australian search, the world-address search when gPrefs(13)
    ''' is non-empty, otherwise the PAF search. In every branch lbAddress is made visible only when
    ''' lFound comes back False.
    ''' </summary>
    Private Sub btnPostcode_Click(sender As Object, e As EventArgs) Handles btnPostcode.Click
        Dim lFound As Boolean
        If common.fn_country_code() = "AUS" Then
            postcode.pr_Xsearch_AUS(Me, lbAddress, txtPostcode.Text, lFound)
            If lFound = False Then
                lbAddress.Visible = True
            End If

        ElseIf preferences.gPrefs(13) <> "" Then
            postcode.pr_search_worldaddress(lbAddress, txtPostcode.Text, lFound)
            If lFound = False Then
                lbAddress.Visible = True
            End If

        Else
            postcode.pr_Xsearch_paf(lbAddress, txtPostcode.Text, lFound)

            If lFound = False Then
                lbAddress.Visible = True
            End If

        End If
    End Sub

    Private Sub btnWeb_Click(sender As Object, e As EventArgs) Handles btnWeb.Click
        Try
            If LCase(Mid(txtWeb.Text, 1, 4)) = "www." Or LCase(Mid(txtWeb.Text, 1, 5)) = "http:" Or LCase(Mid(txtWeb.Text, 1, 6)) = "https:" Then
                Process.Start(txtWeb.Text)
            End If
        Catch ex As Exception
            ' Any exception from Process.Start, such as no program able to open the address, ends
            ' up here.
            MsgBox("Failed to find web address.")
        End Try
    End Sub

    Private Sub frmXVetDetail_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The layout is saved through inifile before Dispose, because a disposed form cannot be
        ' shown again; callers need a new instance for each dialog.
        inifile.pr_save_form(Me)
        Me.Dispose()
    End Sub

    Private Sub frmVetDetail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inifile.pr_load_form(Me)

        ' The suggestion list is laid exactly over the block from txtAddr1 down to the bottom of
        ' txtPostcode, so picks appear where the address fields sit.
        lbAddress.Left = txtAddr1.Left
        lbAddress.Top = txtAddr1.Top
        lbAddress.Height = txtPostcode.Bottom - txtAddr1.Top
        lbAddress.Width = txtAddr1.Width

        ' For Australia the first label is reworded ("&&" shows a literal ampersand) and moved so
        ' its right edge lines up with lblSuburb's right edge. The suburb, state and country
        ' labels are shown only in this case.
        If common.fn_country_code() = "AUS" Then
            lblAddr1.Text = "Street && No."
            lblAddr1.Left = lblSuburb.Left + lblSuburb.Width - lblAddr1.Width

            lblSuburb.Visible = True
            lblState.Visible = True
            lblCountry.Visible = True

        Else
            lblAddr1.Text = "Address"
            lblSuburb.Visible = False
            lblState.Visible = False
            lblCountry.Visible = False
        End If

        ' Only Modify mode reads the stored row; Add leaves every box empty.
        If pAction = "Add" Then
            Me.Text = "Add Vet Details"

        ElseIf pAction = "Modify" Then
            Me.Text = "Modify Vet Details"

            pr_load_data()

        End If

        inifile.pr_version(Me)
    End Sub

    ''' <summary>
    ''' Double-clicking a suggestion passes the list (for PAF, only its selected index) and this
    ''' form to the routine matching the search in btnPostcode_Click, then hides the list. Both
    ''' handlers must branch the same way so the list is read by the routine family that filled it.
    ''' </summary>
    Private Sub lbAddress_DoubleClick(sender As Object, e As EventArgs) Handles lbAddress.DoubleClick

        If common.fn_country_code() = "AUS" Then
            postcode.pr_XAUS_bits(lbAddress, Me)
        ElseIf preferences.gPrefs(13) <> "" Then
            postcode.pr_worldaddress_bits(lbAddress, Me)
        Else
            postcode.pr_paf_bits(lbAddress.SelectedIndex, Me)
        End If
        lbAddress.Visible = False

    End Sub

    ''' <summary>
    ''' Copies the pKey row column by column into the boxes. ToString turns DBNull into an empty
    ''' box; if no row matches, the boxes keep their current text.
    ''' </summary>
    Private Sub pr_load_data()
        Dim dt As OleDb.OleDbDataReader
        dt = common.fn_select("select * from tblvet where vet_no = " & pKey)
        Try
            If dt.Read() Then

                txtPractice.Text = dt("vet_practice_name").ToString()

                txtAddr1.Text = dt("vet_addr1").ToString()
                txtAddr2.Text = dt("vet_addr2").ToString()

                txtAddr2a.Text = dt("vet_addr2a").ToString()
                txtAddr2b.Text = dt("vet_addr2b").ToString()

                txtCounty.Text = dt("vet_addr3").ToString()
                txtPostcode.Text = dt("vet_postcode").ToString()

                txtPhone1.Text = dt("vet_telno_1").ToString()
                txtPhone2.Text = dt("vet_telno_2").ToString()
                txtFax.Text = dt("vet_faxno").ToString()

                txtNotes.Text = dt("vet_notes").ToString()

                txtEmail.Text = dt("vet_email").ToString()
                txtWeb.Text = dt("vet_website").ToString()
            End If
        Finally
            ' Finally closes the reader even when a column read throws.
            dt.Close()
        End Try
    End Sub

    ''' <summary>
    ''' An empty practice name, or a failed common.fnCheckUnique on vet_practice_name with pKey
    ''' given as the vet_no, stops the save. Focus goes to the practice box and the dialog stays
    ''' open.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click


        Try
            ' Only exactly "" is rejected; a name made only of spaces passes this check.
            If txtPractice.Text = "" Then
                MsgBox("Please enter a practice.", MsgBoxStyle.Exclamation)
                txtPractice.Focus()
                Exit Sub
            End If
            If common.fnCheckUnique("tblvet", "vet_practice_name", txtPractice.Text, "vet_no", pKey) = False Then
                txtPractice.Focus()
                Exit Sub
            End If

            ' Both statements use the same box-to-column mapping as pr_load_data, including
            ' txtCounty to vet_addr3. A change to one of the three must be matched in the others.
            Select Case pAction

                Case "Add"
                    common.fn_sql_write("insert into tblvet " &
                                        "(vet_practice_name," &
                                        "vet_addr1," &
                                        "vet_addr2," &
                                        "vet_addr2a," &
                                        "vet_addr2b," &
                                        "vet_addr3," &
                                        "vet_postcode," &
                                        "vet_telno_1," &
                                        "vet_telno_2," &
                                        "vet_faxno," &
                                        "vet_notes," &
                                        "vet_email," &
                                        "vet_website" &
                                        ") values " &
                                          "('" & common.fn_Quotes(txtPractice.Text) & "'," &
                                          "'" & common.fn_Quotes(txtAddr1.Text) & "'," &
                                          "'" & common.fn_Quotes(txtAddr2.Text) & "'," &
                                          "'" & common.fn_Quotes(txtAddr2a.Text) & "'," &
                                          "'" & common.fn_Quotes(txtAddr2b.Text) & "'," &
                                          "'" & common.fn_Quotes(txtCounty.Text) & "'," &
                                          "'" & common.fn_Quotes(txtPostcode.Text) & "'," &
                                          "'" & common.fn_Quotes(txtPhone1.Text) & "'," &
                                          "'" & common.fn_Quotes(txtPhone2.Text) & "'," &
                                          "'" & common.fn_Quotes(txtFax.Text) & "'," &
                                          "'" & common.fn_Quotes(txtNotes.Text) & "'," &
                                          "'" & common.fn_Quotes(txtEmail.Text) & "'," &
                                          "'" & common.fn_Quotes(txtWeb.Text) & "'" &
                                          ")")
                    ' After the insert, the new identity becomes pKey, so a later Modify save from
                    ' this instance updates the new row. It is also stored in the shared
                    ' common.gParamKey.
                    pKey = common.fn_GetIdentity
                    common.gParamKey = pKey

                Case "Modify"
                    common.fn_sql_write("update tblvet set " &
                                       "vet_practice_name='" & common.fn_Quotes(txtPractice.Text) & "'," &
                                        "vet_addr1='" & common.fn_Quotes(txtAddr1.Text) & "'," &
                                        "vet_addr2='" & common.fn_Quotes(txtAddr2.Text) & "'," &
                                        "vet_addr2a='" & common.fn_Quotes(txtAddr2a.Text) & "'," &
                                        "vet_addr2b='" & common.fn_Quotes(txtAddr2b.Text) & "'," &
                                        "vet_addr3='" & common.fn_Quotes(txtCounty.Text) & "'," &
                                        "vet_postcode='" & common.fn_Quotes(txtPostcode.Text) & "'," &
                                        "vet_telno_1='" & common.fn_Quotes(txtPhone1.Text) & "'," &
                                        "vet_telno_2='" & common.fn_Quotes(txtPhone2.Text) & "'," &
                                        "vet_faxno='" & common.fn_Quotes(txtFax.Text) & "'," &
                                        "vet_notes='" & common.fn_Quotes(txtNotes.Text) & "'," &
                                        "vet_email='" & common.fn_Quotes(txtEmail.Text) & "'," &
                                        "vet_website='" & common.fn_Quotes(txtWeb.Text) & "'" &
                                        " where vet_no=" & pKey)

            End Select

            ' Reached only when the write did not throw; OK closes the dialog. Exceptions go to
            ' the catch, which keeps the form open with a general message.
            Me.DialogResult = Windows.Forms.DialogResult.OK

        Catch ex As Exception
            MsgBox("An error occurred adding/modifying vet details.")
        End Try

    End Sub
End Class
End Namespace
