' A modal dialog for editing the daily note and its in/out flags for one pet on one booking date.
' The caller must use the ShowDialog overload so the key fields are set before Load runs. Load
' restores the saved layout, shows the run code and pet name, fills the stock-comment grid and
' reads any existing note row. Double-clicking a stock comment appends its text to the note. OK
' writes the row, and closing the form saves its layout and disposes it.
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress
Imports System.Data.OleDb

Namespace PA
Partial Public Class frmXDailyNotesEdit
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' pDate, pBkNo and pPetNo together pick out the tblbookingcomments row that is read on load
    ''' and rewritten on OK.
    ''' </summary>
    Dim pDate As Date
    Dim pBkNo As Integer
    Dim pPetNo As Integer
    Dim pRunCode As String
    Dim pPetName As String
    Dim pNotesFile As String

    ''' <summary>
    ''' The fields are assigned before MyBase.ShowDialog because the Load handler runs inside that
    ''' call and reads them.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal ipDate As Date, ByVal ipBkNo As Integer, ipPetNo As Integer, ByVal ipRunCode As String, ByVal ipPetName As String, ByVal ipNotesFile As String) As DialogResult
        pDate = ipDate
        pBkNo = ipBkNo
        pPetNo = ipPetNo
        pRunCode = ipRunCode
        pPetName = ipPetName
        pNotesFile = ipNotesFile
        Return (MyBase.ShowDialog())

    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmXDailyNotesEdit_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        pr_save_form(Me)
        ' The grid layout is saved under an empty key, the same key used when it is loaded.
        pr_save_grid(Me, viewComments, "")
        Me.Dispose()
    End Sub

    Private Sub frmDailyNotesEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pr_load_form(Me)
        pr_load_grid(Me, viewComments, "")
        txtRunCode.Text = pRunCode
        txtPetName.Text = pPetName
        pr_load_data()

    End Sub

    Private Sub pr_load_data()
        Dim dbReader As OleDbDataReader
        Me.Cursor = Cursors.WaitCursor

        ' The stock comments are sorted by code, and RowClick reads their comm_text column.
        gcComments.DataSource = fn_select_da("select comm_no, comm_code, comm_text from tblcomments order by comm_code")

        ' The boxes are cleared first, so a missing row or any flag value other than "Y" leaves
        ' them unchecked.
        chkDailyNotesIn.Checked = False
        chkDailyNotesOut.Checked = False
        dbReader = fn_select("select * from tblbookingcomments where bkcomm_bk_no= " & pBkNo & " and bkcomm_pet_no= " & pPetNo & " and bkcomm_date= " & fn_SQLdate(pDate))
        ' Only the first matching row is read.
        If dbReader.Read = True Then
            txtDailyNotes.Text = dbReader("bkcomm_text")
            If dbReader("bkcomm_flagin") = "Y" Then
                chkDailyNotesIn.Checked = True
            End If
            If dbReader("bkcomm_flagout") = "Y" Then
                chkDailyNotesOut.Checked = True

            End If
        Else
            txtDailyNotes.Text = ""
        End If
        dbReader.Close()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            Dim lpFlagIn As String = ""
            Dim lpFlagOut As String = ""
            ' The write is a delete followed by an insert, so an empty note removes the record.
            ' For example, clearing the text and pressing OK leaves no row for that date.
            fn_sql_write("delete from tblbookingcomments where bkcomm_bk_no= " & pBkNo & " and bkcomm_pet_no= " & pPetNo & " and bkcomm_date= " & fn_SQLdate(pDate))
            If txtDailyNotes.Text <> "" Then
                ' A checked box is stored as "Y" and an unchecked one as an empty string, which
                ' matches the "Y" test on load.
                lpFlagIn = IIf(chkDailyNotesIn.Checked = False, "", "Y")
                lpFlagOut = IIf(chkDailyNotesOut.Checked = False, "", "Y")
                fn_sql_write("insert into tblbookingcomments ( bkcomm_bk_no, bkcomm_pet_no, bkcomm_date, bkcomm_text, bkcomm_flagin, bkcomm_flagout) values (" & pBkNo & "," & pPetNo & "," & fn_SQLdate(pDate) & ",'" & fn_Quotes(txtDailyNotes.Text) & "','" & lpFlagIn & "','" & lpFlagOut & "')")

            End If
            ' DialogResult is set only after the writes succeed. On an exception the message is
            ' shown and the dialog stays open.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            MsgBox("An error occurred adding/modifying daily notes.", MsgBoxStyle.Exclamation)
        End Try
        Exit Sub

    End Sub
    Private Sub viewComments_RowClick(sender As Object, e As RowClickEventArgs) Handles viewComments.RowClick
        ' Only a double-click copies the text. A non-empty note keeps its text and gets the
        ' comment on a new line.
        If e.Clicks = 2 Then
            If txtDailyNotes.Text = "" Then
                txtDailyNotes.Text = viewComments.GetRowCellValue(e.RowHandle, "comm_text")
            Else
                txtDailyNotes.Text = txtDailyNotes.Text & vbCrLf & viewComments.GetRowCellValue(e.RowHandle, "comm_text")
            End If
        End If
    End Sub

End Class
End Namespace
