' Runs SQL typed by the user, shows the result in a grid and keeps named queries in tblquery. Run
' clears the grid, binds it to fn_select_da's result and rebuilds the columns, and print preview
' shows whatever is bound. The saved names in listQuery are reloaded from tblquery when the popup
' opens, after a delete, and before the duplicate check in Save. Load and Save move query text
' between txtSQL and tblquery. Form layout and splitter position are restored on load and written
' back on closing.
Imports System.ComponentModel
Imports System.Data.OleDb

Namespace PA
Public Class frmXQuery

    ''' <summary>
    ''' Shared reader for pr_load_queries and btnLoad_Click; each closes it after reading, so only
    ''' one is open at a time.
    ''' </summary>
    Dim RS As OleDbDataReader

    Private Sub btnRun_Click(sender As Object, e As EventArgs) Handles btnRun.Click

        Try
            ' Clearing first means a failing query leaves the grid empty rather than showing the
            ' previous result.
            gcQuery.DataSource = Nothing
            gcQuery.DataSource = fn_select_da(txtSQL.Text)
            ' Rebuilds the columns from the new source, so a query with a different shape shows
            ' its own columns.
            viewQuery.PopulateColumns()
            lblRows.Text = "Rows: " & viewQuery.RowCount

        Catch ex As Exception
            MsgBox("An error has occurred running your SQL query:" & vbNewLine & vbNewLine & ex.Message, MsgBoxStyle.Exclamation)
        Finally
        End Try

    End Sub


    Private Sub btnResults_Click(sender As Object, e As EventArgs) Handles btnResults.Click

        gcQuery.ShowPrintPreview()

    End Sub


    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click

        Me.Close()

    End Sub


    Private Sub frmXQuery_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        pr_save_form(Me)
        pr_ini_write(Me.Name, "splitter", splitter.SplitterPosition)
        Me.Dispose()

    End Sub


    Private Sub frmXQuery_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        pr_load_form(Me)
        Dim splitter_position As String = fn_ini_read(Me.Name, "splitter")
        ' An empty string means no stored position, so the designer default stays.
        If splitter_position <> "" Then splitter.SplitterPosition = splitter_position
        lblRows.Text = ""

    End Sub


    Private Sub viewQuery_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles viewQuery.CustomDrawCell

        ' Shows database nulls as <null>, so they can be told apart from empty strings.
        If IsDBNull(e.CellValue) Then e.DisplayText = "<null>"

    End Sub


    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        Dim query_name As String
        query_name = InputBox("Please enter a name for the query", "")
        If query_name <> "" Then
            '
            ' check for duplicates
            '
            pr_load_queries()
            For i = 0 To listQuery.ItemCount - 1
                ' The check sees the names in listQuery, which is reloaded from the table
                ' just before it.
                If query_name = listQuery.Items(i) Then
                    ' Answering Yes deletes the old row, so the insert below replaces it.
                    ' Answering No leaves without saving.
                    If MsgBox("This name is already being used, overwrite ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        fn_sql_write("delete from tblquery where query_name='" & fn_Quotes(query_name) & "'")
                    Else
                        Exit Sub
                    End If
                End If
            Next
            fn_sql_write("insert into tblquery(query_name,query_text) values ('" & fn_Quotes(query_name) & "','" & fn_Quotes(txtSQL.Text) & "')")
        End If

    End Sub


    Private Sub pr_load_queries()

        listQuery.Items.Clear()
        RS = fn_select("select query_name from tblquery order by query_name")
        While RS.Read
            listQuery.Items.Add(RS(0))
        End While
        RS.Close()

    End Sub


    Private Sub btnLoad_Click(sender As Object, e As EventArgs) Handles btnLoad.Click

        ' With no selection, SelectedItem is Nothing, which compares equal to "", so nothing runs.
        If listQuery.SelectedItem <> "" Then
            RS = fn_select("select query_text from tblquery where query_name='" & fn_Quotes(CStr(listQuery.SelectedItem)) & "'")
            ' If the name is not found, txtSQL keeps its text.
            If RS.Read Then
                txtSQL.Text = RS(0)
            End If
            RS.Close()
        End If

    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If listQuery.SelectedItem <> "" Then
            fn_sql_write("delete from tblquery where query_name='" & fn_Quotes(CStr(listQuery.SelectedItem)) & "'")
            ' Reloads the list so the deleted name disappears.
            pr_load_queries()
        End If
    End Sub

    Private Sub popupSavedQueries_QueryPopUp(sender As Object, e As CancelEventArgs) Handles popupSavedQueries.QueryPopUp
        pr_load_queries()
    End Sub
End Class
End Namespace
