Namespace PA
''' <summary>
''' Edits the notes of the booking being made (gBk): one row per pet and service, written back to
''' gBk.aPets().aNotes() on OK. Pets run to UBound - 1 as elsewhere in the booking code.
''' </summary>
Public Class frmXBookingNotes
    Dim dtNotes As DataTable

    Private Sub frmXBookingNotes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim iPet, iNote As Integer

        pr_load_form(Me)

        dtNotes = New DataTable
        dtNotes.Columns.Add("pet_ix", GetType(Integer))
        dtNotes.Columns.Add("note_ix", GetType(Integer))
        dtNotes.Columns.Add("pet_name", GetType(String))
        dtNotes.Columns.Add("srv_code", GetType(String))
        dtNotes.Columns.Add("notes", GetType(String))

        If gBk.aPets IsNot Nothing Then
            For iPet = 0 To UBound(gBk.aPets) - 1
                If gBk.aPets(iPet).aNotes IsNot Nothing Then
                    For iNote = 0 To UBound(gBk.aPets(iPet).aNotes)
                        If gBk.aPets(iPet).aNotes(iNote).sSrvCode <> "" Then
                            dtNotes.Rows.Add(iPet, iNote, gBk.aPets(iPet).sPetName, gBk.aPets(iPet).aNotes(iNote).sSrvCode, gBk.aPets(iPet).aNotes(iNote).sNotes)
                        End If
                    Next
                End If
            Next
        End If
        gcNotes.DataSource = dtNotes
        colPetName.OptionsColumn.AllowEdit = False
        colSrvCode.OptionsColumn.AllowEdit = False
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        viewNotes.UpdateCurrentRow()
        For Each row As DataRow In dtNotes.Rows
            gBk.aPets(row("pet_ix")).aNotes(row("note_ix")).sNotes = row("notes").ToString
        Next
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmXBookingNotes_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        pr_save_form(Me)
        Me.Dispose()
    End Sub
End Class
End Namespace
