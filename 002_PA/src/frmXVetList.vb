' A modal picker form that lists vet records from tblvet in a grid, filters them in memory as the
' user types, and lets the user add, modify or remove a vet before returning one. Load restores
' the saved form and grid layout and calls pr_load_data, which reads every row into vetData and
' builds a lowercase whole_row for each record. pr_display_msfg then copies the records matching
' the search box into vetSearch and binds that list to the grid. After each add, modify or remove
' the list is reloaded and the grid's scroll and focus are put back. OK writes the focused vet_no
' into gParamKey for the caller.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Columns
Imports System.Data.OleDb


Namespace PA
Public Class frmXVetList
    ''' <summary>
    ''' vetData holds every loaded record, and vetSearch holds the filtered subset bound to the
    ''' grid. Both instances are reused, being cleared rather than replaced.
    ''' </summary>
    Dim vetData As New ArrayList
    Dim vetSearch As New ArrayList
    Dim sWarning As String
    ''' <summary>
    ''' Holds the vet_no to focus when the form loads, where 0 means no preselection.
    ''' </summary>
    Dim pKey As Integer = 0

    ''' <summary>
    ''' One grid row. Its properties are typed Object so any reader value can be assigned to them.
    ''' The constructor does not set whole_row; pr_load_data fills it after building the record.
    ''' </summary>
    Private Class Record
        Public Sub New(ByVal vet_no As Integer, _
                       ByVal vet_practice_name As String, _
                       ByVal vet_telno_1 As String, _
                       ByVal vet_telno_2 As String, _
                       ByVal vet_email As String, _
                       ByVal vet_faxno As String, _
                       ByVal vet_addr As String)
            Me._vet_no = vet_no
            Me._vet_practice_name = vet_practice_name
            Me._vet_telno_1 = vet_telno_1
            Me._vet_telno_2 = vet_telno_2
            Me._vet_email = vet_email
            Me._vet_faxno = vet_faxno
            Me._vet_addr = vet_addr
        End Sub
        Dim _whole_row As String
        Public Property whole_row() As Object
            Get
                Return _whole_row
            End Get
            Set(ByVal Value As Object)
                _whole_row = Value
            End Set
        End Property
        Dim _vet_no As Integer
        Public Property vet_no() As Object
            Get
                Return _vet_no
            End Get
            Set(ByVal Value As Object)
                _vet_no = Value
            End Set
        End Property
        Dim _vet_practice_name As String
        Public Property vet_practice_name() As Object
            Get
                Return _vet_practice_name
            End Get
            Set(ByVal Value As Object)
                _vet_practice_name = Value
            End Set
        End Property
        Dim _vet_telno_1 As String
        Public Property vet_telno_1() As Object
            Get
                Return _vet_telno_1
            End Get
            Set(ByVal Value As Object)
                _vet_telno_1 = Value
            End Set
        End Property
        Dim _vet_telno_2 As String
        Public Property vet_telno_2() As Object
            Get
                Return _vet_telno_2
            End Get
            Set(ByVal Value As Object)
                _vet_telno_2 = Value
            End Set
        End Property
        Dim _vet_email As String
        Public Property vet_email() As Object
            Get
                Return _vet_email
            End Get
            Set(ByVal Value As Object)
                _vet_email = Value
            End Set
        End Property
        Dim _vet_faxno As String
        Public Property vet_faxno() As Object
            Get
                Return _vet_faxno
            End Get
            Set(ByVal Value As Object)
                _vet_faxno = Value
            End Set
        End Property
        Dim _vet_addr As String
        Public Property vet_addr() As Object
            Get
                Return _vet_addr
            End Get
            Set(ByVal Value As Object)
                _vet_addr = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The key arrives as a String and is converted on assignment to the Integer pKey. It must be
    ''' set before MyBase.ShowDialog, because Load reads pKey.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal ipKey As String) As DialogResult
        pKey = ipKey
        Return MyBase.ShowDialog()
    End Function
    Private Sub frmXVetList_FormClosing(ByVal sender As Object, _
                        ByVal e As System.Windows.Forms.FormClosingEventArgs) _
                        Handles MyBase.FormClosing
        ' Saves the window and grid layout so that Load can restore it next time.
        inifile.pr_save_form(Me)
        inifile.pr_save_grid(Me, viewVets, "")
        MyBase.Dispose()
    End Sub

    Private Sub frmXVetList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inifile.pr_load_form(Me)
        inifile.pr_load_grid(Me, viewVets, "")
        Me.mnuRemove.Enabled = False
        ' A gray "Search" marks placeholder text. TextChanged only filters while the colour is
        ' black, so setting this text does not start a search.
        mnuSearch.ForeColor = Color.Gray
        mnuSearch.Text = "Search"

        pr_load_data()
        ' Focuses the preselected vet once the grid is filled. The match flag is not acted on.
        If Not pKey = 0 Then
            Dim bMatch As Boolean
            bMatch = common.fn_find_row(viewVets, "vet_no", pKey)
        End If

    End Sub
    Private Sub pr_load_data()
        Dim sSQL As String
        Dim sWhere As String
        Dim drds As OleDbDataReader
        Dim rec As Record
        Me.Cursor = Cursors.WaitCursor

        ' Builds vet_addr in SQL. For each part, the nested fn_iif pieces add nothing when the
        ' part is empty, the bare value when all earlier parts are empty, or ", " plus the value
        ' otherwise. For example, addr1 "", addr2 "High St", postcode "AB1" and other parts empty
        ' gives "High St, AB1".
        sSQL = "select vet_no, " + _
                "vet_practice_name, " + _
                "vet_telno_1, " + _
                "vet_telno_2, " + _
                "vet_email, " + _
                "vet_faxno, " + _
               "vet_addr1 + " + common.fn_iif("vet_addr2 =''", "''", common.fn_iif("vet_addr1=''", "vet_addr2", "', ' + vet_addr2")) + " + " + _
                     common.fn_iif("vet_addr2a=''", "''", common.fn_iif("vet_addr1='' and vet_addr2=''", "vet_addr2a", "', ' + vet_addr2a")) + " + " + _
                     common.fn_iif("vet_addr2b=''", "''", common.fn_iif("vet_addr1='' and vet_addr2='' and vet_addr2a=''", "vet_addr2b", "', ' + vet_addr2b")) + " + " + _
                     common.fn_iif("vet_addr3=''", "''", common.fn_iif("vet_addr1='' and vet_addr2='' and vet_addr2a='' and vet_addr2b=''", "vet_addr3", "', ' + vet_addr3")) + " + " + _
                     common.fn_iif("vet_postcode=''", "''", common.fn_iif("vet_addr1='' and vet_addr2='' and vet_addr2a='' and vet_addr2b='' and vet_addr3=''", "vet_postcode", "', ' + vet_postcode")) + " as vet_addr " + _
                     "from tblvet "

        ' The WHERE clause is empty, so every vet is read and all filtering happens in memory.
        sWhere = ""

        drds = common.fn_select(sSQL + sWhere)
        ' Cleared so that a reload replaces the list instead of appending to it.
        vetData.Clear()
        Do While drds.Read
            rec = New Record(drds.Item("vet_no"), _
                             drds.Item("vet_practice_name"), _
                             drds.Item("vet_telno_1"), _
                             drds.Item("vet_telno_2"), _
                             drds.Item("vet_email"), _
                             drds.Item("vet_faxno"), _
                             drds.Item("vet_addr"))
            ' The search text is every field lowercased and joined with spaces. For example, vet
            ' 12 "Smith & Co" starts "12 smith & co ...", so typing "12 smith" matches across two
            ' fields.
            rec.whole_row = LCase(rec.vet_no & " " & _
                                  rec.vet_practice_name & " " & _
                                  rec.vet_telno_1 & " " & _
                                  rec.vet_telno_2 & " " & _
                                  rec.vet_email & " " & _
                                  rec.vet_faxno & " " & _
                                  rec.vet_addr)
            vetData.Add(rec)
        Loop
        drds.Close()

        ' Reapplies the current search text so a reload keeps the user's filter.
        pr_display_msfg()
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub pr_search_cust(ByVal s As String, ByVal al As ArrayList)
        Dim I As Integer
        Dim rec As Record

        ' The placeholder counts as no filter. InStr with an empty search string returns 1, so
        ' every record then matches. Both sides are lowercased, so matching ignores case.
        If s = "Search" Then
            s = ""
        End If
        s = LCase(s)
        vetSearch.Clear()
        For I = 0 To vetData.Count - 1
            rec = vetData.Item(I)
            If InStr(rec.whole_row, s) > 0 Then
                vetSearch.Add(rec)
            End If
        Next

    End Sub
    Private Sub pr_display_msfg()
        Dim sSearch As String

        sSearch = mnuSearch.Text
        pr_search_cust(sSearch, vetData)

        ' Clearing the source first makes the grid rebind, because the same vetSearch instance is
        ' assigned again.
        gcVets.DataSource = Nothing
        gcVets.DataSource = vetSearch

        ' The count is read from the view after binding, so it reflects the filtered rows.
        ssRows.Caption = "Rows: " & viewVets.RowCount

    End Sub
    Private Sub mnuAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuAdd.ItemClick


        ' On OK, the row whose vet_no equals common.gParamKey is focused. If no such row is found,
        ' the previous scroll and focus are restored.
        If frmXVetDetail.ShowDialog("Add") = Windows.Forms.DialogResult.OK Then
            Dim c_row As Integer
            Dim r_row As Integer

            ' Scroll and focus are captured before pr_load_data, because rebinding the grid resets
            ' them.
            c_row = viewVets.TopRowIndex
            r_row = viewVets.FocusedRowHandle
            pr_load_data()

            If (common.fn_find_row(viewVets, "vet_no", common.gParamKey) = False) Then
                viewVets.FocusedRowHandle = r_row
                viewVets.TopRowIndex = c_row
            End If
        End If
    End Sub

    Private Sub mnuModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuModify.ItemClick

        'Verify if a valid Pointer on Grid
        If viewVets.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        ' Passes the focused row's vet_no as display text to the detail form.
        If frmXVetDetail.ShowDialog("Modify", viewVets.GetFocusedRowCellDisplayText("vet_no")) = Windows.Forms.DialogResult.OK Then
            Dim c_row As Integer
            Dim r_row As Integer

            c_row = viewVets.TopRowIndex
            r_row = viewVets.FocusedRowHandle
            pr_load_data()

            ' Focus is restored by row handle, not by vet_no, so after a reload it lands on
            ' whichever row now holds that position.
            viewVets.FocusedRowHandle = r_row
            viewVets.TopRowIndex = c_row

        End If
    End Sub

    Private Sub viewCustomers_RowClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles viewVets.RowClick
        ' A double-click opens the focused vet for modification. The event args passed on are
        ' Nothing.
        If e.Clicks = 2 Then
            Me.mnuModify_Click(sender, Nothing)
        End If
    End Sub
    Private Sub mnuRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemove.ItemClick

        'Verify if a valid Pointer on Grid
        If viewVets.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        ' The grid is reloaded only when fn_delete reports OK.
        If common.fn_delete("tblvet", "vet_no", viewVets.GetFocusedRowCellDisplayText("vet_no")) = DialogResult.OK Then
            Dim c_row As Integer
            Dim r_row As Integer

            c_row = viewVets.TopRowIndex
            r_row = viewVets.FocusedRowHandle
            pr_load_data()
            viewVets.FocusedRowHandle = r_row
            viewVets.TopRowIndex = c_row
        End If

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Verify if a valid Pointer on Grid
        If viewVets.SelectedRowsCount = 0 Then
            MsgBox("Please select a vet record, or press Cancel", MsgBoxStyle.Information)
            Exit Sub
        End If
        ' The caller reads the chosen vet from gParamKey. Setting DialogResult then closes the
        ' modal form.
        gParamKey = viewVets.GetFocusedRowCellDisplayText("vet_no")
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub mnuSearch_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSearch.GotFocus
        ' Clears the placeholder on focus and switches to black, which enables filtering in
        ' TextChanged.
        If mnuSearch.Text = "Search" Then
            mnuSearch.Text = ""
        End If
        mnuSearch.ForeColor = Color.Black
    End Sub

    Private Sub mnuVetsSearch_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSearch.LostFocus
        ' Restores the gray placeholder when the box is left empty. Because the colour changes
        ' first, the text change does not refilter.
        If mnuSearch.Text = "" Then
            mnuSearch.ForeColor = Color.Gray
            mnuSearch.Text = "Search"
        End If
    End Sub

    Private Sub mnuVetsSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSearch.TextChanged
        ' Black text means real user input. Each keystroke refilters the already loaded data
        ' without querying the database.
        If mnuSearch.ForeColor = Color.Black Then
            pr_display_msfg()
        End If
    End Sub

    Private Sub gcVets_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcVets.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' A right-click shows the context menu for the grid element under the mouse.
            common.DoShowMenu(viewVets.CalcHitInfo(New System.Drawing.Point(e.X, e.Y)), viewVets, BarManager1, "barMenu")
        End If

    End Sub

End Class
End Namespace
