' Lists the rows of tblreport in the grid and lets the user add, export and edit stored report
' files. Every import path reads a whole file into one string, passes it through fn_Quotes and
' inserts it with fn_sql_write: REPX files are typed 'Custom', while RTF files and Word DOC files
' are typed 'RTF'. Each import then calls pr_load_data so the grid shows the new row. Export and
' edit both look up the focused grid row's rep_no with a fn_select reader and read its rep_data
' column.
Imports DevExpress.XtraEditors.Controls

Namespace PA
Public Class frmManageReports


    Private Sub btnFinish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinish.Click
        Me.Close()
    End Sub

    Private Sub frmManageReports_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call pr_load_data()

    End Sub

    Private Sub pr_load_data()
        ' Setting DataSource to Nothing before assigning the new result drops the old binding, so
        ' the grid is rebuilt from the current table contents.
        gc.DataSource = Nothing
        gc.DataSource = fn_select_da("select * from tblreport")
    End Sub

    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        dlgFind.Title = "Import REPX Report"
        dlgFind.Filter = "PetAdmin Report Files (*.REPX)|*.REPX|All Files (*.*)|*.*"
        ' Cancelling the dialog or returning an empty name ends the handler without touching the
        ' table.
        If dlgFind.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        If dlgFind.FileName = "" Then Exit Sub
        Dim x As MsgBoxResult
        x = MsgBox("Do you want to load the report file " & dlgFind.FileName, MsgBoxStyle.Question + MsgBoxStyle.YesNo)
        If x = MsgBoxResult.No Then Exit Sub
        Dim f As IO.StreamReader
        f = New IO.StreamReader(dlgFind.FileName)
        Dim repText As String
        repText = f.ReadToEnd()
        f.Close()
        ' rep_name gets only the file name without its folder, and rep_desc is left blank. The
        ' 'Custom' type keeps these rows out of the RTF editor, which opens only rows typed 'RTF'.
        fn_sql_write("insert into tblreport (rep_name, rep_desc, rep_type, rep_data) values (" & _
                "'" & fn_Quotes(dlgFind.SafeFileName) & "', '', " & _
                        "'Custom', " & _
                        "'" & fn_Quotes(repText) & "')")
        pr_load_data()
    End Sub

    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        ' With no selected rows nothing happens; otherwise the exported row is the focused one,
        ' not necessarily every selected row.
        If viewRep.SelectedRowsCount = 0 Then Exit Sub

        Dim repNo As Integer
        If dlgSave.ShowDialog() = Windows.Forms.DialogResult.OK Then
            repNo = viewRep.GetFocusedRowCellValue("rep_no")
            Dim repData As OleDb.OleDbDataReader
            repData = fn_select("select * from tblreport where rep_no=" & repNo)
            repData.Read()
            Dim fx As IO.StreamWriter
            fx = New IO.StreamWriter(dlgSave.FileName)
            ' The stored rep_data text is written out as it is, so an exported row can be brought
            ' back through the matching import button.
            fx.Write(repData("rep_data"))
            fx.Close()
            repData.Close()
        End If

    End Sub

    Private Sub btnEditor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditor.Click
        If viewRep.SelectedRowsCount = 0 Then Exit Sub
        ' Only 'RTF' rows are opened, because their rep_data is loaded into the rich-text editor's
        ' RtfText.
        If viewRep.GetFocusedRowCellValue("rep_type") <> "RTF" Then Exit Sub
        Dim repNo As Integer
        repNo = viewRep.GetFocusedRowCellValue("rep_no")
        Dim repData As OleDb.OleDbDataReader
        repData = fn_select("select * from tblreport where rep_no=" & repNo)
        repData.Read()
        frmXEditor.rtfEdit.RtfText = repData("rep_data")
        ' The reader is closed before the modal editor opens, so it is not held while the user
        ' works.
        repData.Close()
        frmXEditor.ShowDialog()
        Dim ans As MsgBoxResult
        ' The question comes after the editor closes, however it was closed. Yes writes the
        ' editor's current RtfText back to the same rep_no.
        ans = MsgBox("Do you want to save your changes to the report? ", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
        If ans = MsgBoxResult.No Then Exit Sub
        fn_sql_write("update tblreport set rep_data = '" & _
                     fn_Quotes(frmXEditor.rtfEdit.RtfText) & _
                     "' where rep_no = " & repNo)

    End Sub

    Private Sub btnImportRTF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportRTF.Click
        dlgFind.Title = "Import RTF Report"
        dlgFind.Filter = "RTF Report Files (*.RTF)|*.RTF|All Files (*.*)|*.*"
        If dlgFind.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        If dlgFind.FileName = "" Then Exit Sub
        Dim x As MsgBoxResult
        x = MsgBox("Do you want to load the report file " & dlgFind.FileName, MsgBoxStyle.Question + MsgBoxStyle.YesNo)
        If x = MsgBoxResult.No Then Exit Sub
        Dim f As IO.StreamReader
        f = New IO.StreamReader(dlgFind.FileName)
        Dim repText As String
        repText = f.ReadToEnd()
        f.Close()
        fn_sql_write("insert into tblreport (rep_name, rep_desc, rep_type, rep_data) values (" & _
                "'" & fn_Quotes(dlgFind.SafeFileName) & "', '', " & _
                        "'RTF', " & _
                        "'" & fn_Quotes(repText) & "')")
        pr_load_data()

    End Sub

    Private Sub btnImportDOC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportDOC.Click
        dlgFind.Title = "Import DOC Report"
        dlgFind.Filter = "DOC Report Files (*.DOC)|*.DOC|All Files (*.*)|*.*"
        If dlgFind.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        If dlgFind.FileName = "" Then Exit Sub
        Dim x As MsgBoxResult
        x = MsgBox("Do you want to load the report file " & dlgFind.FileName, MsgBoxStyle.Question + MsgBoxStyle.YesNo)
        If x = MsgBoxResult.No Then Exit Sub

        Dim wrd, doc As Object
        ' Word is driven through late-bound COM; the Finally block makes Word quit even if opening
        ' or saving the document throws.
        wrd = CreateObject("Word.Application")
        Try
            doc = wrd.Documents.Open(dlgFind.FileName)
            ' The converted copy is written beside the original with ".rtf" appended, so
            ' letter.doc becomes letter.doc.rtf, and that file is read back below.
            doc.SaveAs(dlgFind.FileName & ".rtf", 6)    '6=rtf type
            ' Passing 0 closes the document without saving changes to it.
            doc.Close(0)
            doc = Nothing   'free memory
        Finally
            wrd.Quit()
            wrd = Nothing
        End Try
        Dim f As IO.StreamReader
        f = New IO.StreamReader(dlgFind.FileName & ".rtf")
        Dim repText As String
        repText = f.ReadToEnd()
        f.Close()
        ' The row keeps the original .doc file name but is typed 'RTF' and holds the converted
        ' text, so the editor button can open it.
        fn_sql_write("insert into tblreport (rep_name, rep_desc, rep_type, rep_data) values (" & _
                "'" & fn_Quotes(dlgFind.SafeFileName) & "', '', " & _
                        "'RTF', " & _
                        "'" & fn_Quotes(repText) & "')")
        pr_load_data()

    End Sub

    Private Sub gc_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim k = 3

    End Sub

    Private Sub GridView1_ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs)
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView = sender
        Dim conno As String
        conno = e.Value
        e.ErrorText = "Testing error"
        e.Valid = False
    End Sub
End Class
End Namespace
