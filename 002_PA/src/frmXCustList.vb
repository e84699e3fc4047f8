' Lists customers whose status is not 'H' in a DevExpress grid and lets the user filter them, pick
' one, or add, modify and remove records. The ShowDialog overload stores the action, and Load
' restores the saved search settings from the ini store. pr_load_data then reads the rows into
' custData and rebuilds the search combo. pr_display_msfg filters custData into custSearch and
' binds that list to the grid. The search box uses gray placeholder text, and only black,
' user-typed text triggers live filtering. On closing, the search state and layout are saved, and
' OK hands the focused cust_no back through gParamKey.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Namespace PA
Public Class frmXCustList

    ''' <summary>
    ''' custData holds every loaded row, and custSearch receives the filtered subset from
    ''' search.pr_search_cols and is what the grid shows.
    ''' </summary>
    Private custData As New ArrayList
    Private custSearch As New ArrayList
    ''' <summary>
    ''' Warning text of the focused row, set by pr_warning and shown when the ssWarning item is
    ''' clicked.
    ''' </summary>
    Dim sWarning As String
    ''' <summary>
    ''' Set only by the ShowDialog overload; "List" disables the add, modify and remove menus and
    ''' double-click editing.
    ''' </summary>
    Dim pAction As String
    ''' <summary>
    ''' Display name of the chosen search column as shown in cmbSearch; "All" also disables the
    ''' contains/starts toggle.
    ''' </summary>
    Dim sSearch As String
    ''' <summary>
    ''' Field name matching sSearch, taken from arFields at the combo's selected index.
    ''' </summary>
    Dim sFieldName As String
    Dim sSearchOption As String
    ''' <summary>
    ''' Filled by search.pr_search_setup in step with cmbSearch's items, so the combo index also
    ''' indexes this list.
    ''' </summary>
    Dim arFields As New ArrayList

    ''' <summary>
    ''' Holds one customer's six display fields given to the constructor; whole_row is not set by
    ''' the constructor. The properties have no As clause, so they are typed Object.
    ''' </summary>
    Private Class Record
        Public Sub New(ByVal cust_no As Integer,
                       ByVal cust_surname As String,
                       ByVal cust_forename As String,
                       ByVal cust_postcode As String,
                       ByVal cust_addr As String,
                       ByVal cust_warning As String)

            _cust_no = cust_no
            _cust_surname = cust_surname
            _cust_forename = cust_forename
            _cust_postcode = cust_postcode
            _cust_addr = cust_addr
            _cust_warning = cust_warning

        End Sub
        Private _whole_row As String
        Public Property whole_row()
            Get
                Return _whole_row
            End Get
            Set(ByVal value)
                _whole_row = value
            End Set
        End Property
        Private _cust_no As Integer
        Public Property cust_no()
            Get
                Return _cust_no
            End Get
            Set(ByVal value)
                _cust_no = value
            End Set
        End Property
        Private _cust_surname As String
        Public Property cust_surname()
            Get
                Return _cust_surname
            End Get
            Set(ByVal value)
                _cust_surname = value
            End Set
        End Property
        Private _cust_forename As String
        Public Property cust_forename()
            Get
                Return _cust_forename
            End Get
            Set(ByVal value)
                _cust_forename = value
            End Set
        End Property
        Private _cust_postcode As String
        Public Property cust_postcode()
            Get
                Return _cust_postcode
            End Get
            Set(ByVal value)
                _cust_postcode = value
            End Set
        End Property
        Private _cust_addr As String
        Public Property cust_addr()
            Get
                Return _cust_addr
            End Get
            Set(ByVal value)
                _cust_addr = value
            End Set
        End Property
        Private _cust_warning As String
        Public Property cust_warning()
            Get
                Return _cust_warning
            End Get
            Set(ByVal value)
                _cust_warning = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Stores the action before the modal show so that the Load handler can already read it.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal ipAction As String) As System.Windows.Forms.DialogResult
        pAction = ipAction
        Return MyBase.ShowDialog()
    End Function
    ''' <summary>
    ''' Writes the search state under this form's name, using the button's current text rather than
    ''' the value read at load, then saves window and grid layout before disposing.
    ''' </summary>
    Private Sub frmXCustList_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Call pr_ini_write(Me.Name, "Search", sSearch)
        Call pr_ini_write(Me.Name, "SearchField", sFieldName)
        Call pr_ini_write(Me.Name, "SearchOption", btnSearchOptions.Text)
        Call pr_save_form(Me)
        Call pr_save_grid(Me, Me.viewCustomers, "")
        Me.Dispose()
    End Sub

    Private Sub frmCustList_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

        ' Settings are read before pr_load_data because it uses sSearch and sSearchOption.
        sSearch = fn_ini_read(Me.Name, "Search")
        sFieldName = fn_ini_read(Me.Name, "SearchField")
        sSearchOption = fn_ini_read(Me.Name, "SearchOption")

        Call pr_load_form(Me)
        Call pr_load_grid(Me, Me.viewCustomers, "")

        ' Gray marks placeholder text; pr_display_msfg treats gray text as no filter.
        mnuSearch.ForeColor = Color.Gray
        mnuSearch.Text = "Search"

        Call pr_load_data()

        If pAction = "List" Then
            mnuAdd.Enabled = False
            mnuModify.Enabled = False
            mnuRemove.Enabled = False
        End If

    End Sub
    Private Sub pr_load_data()

        Me.Cursor = Cursors.WaitCursor
        Dim Myreader As OleDb.OleDbDataReader

        ' Surname gets the title in brackets, for example "Smith (Mr)". The address joins five
        ' parts: each later part adds '' when empty, itself alone when all earlier parts are
        ' empty, and otherwise ', ' plus itself. For example, addr1 '', addr2 'High St', addr2a
        ' and addr2b '', addr3 'Town' gives 'High St' + '' + '' + ', Town' = 'High St, Town'. Rows
        ' are sorted by the second column.
        Myreader = fn_select("select cust_no, cust_surname + ' (' + cust_title + ')' as cust_surname, cust_forename, cust_postcode, " & _
                                     "cust_addr1 + " & _
                                     fn_iif("cust_addr2 ='" & "'", "''", fn_iif("cust_addr1=''", "cust_addr2", "', ' + cust_addr2")) & " + " & _
                                     fn_iif("cust_addr2a=''", "''", fn_iif("cust_addr1='' and cust_addr2=''", "cust_addr2a", "', ' + cust_addr2a")) & " + " & _
                                     fn_iif("cust_addr2b=''", "''", fn_iif("cust_addr1='' and cust_addr2='' and cust_addr2a=''", "cust_addr2b", "', ' + cust_addr2b")) & " + " & _
                                     fn_iif("cust_addr3=''", "''", fn_iif("cust_addr1='' and cust_addr2='' and cust_addr2a='' and cust_addr2b=''", "cust_addr3", "', ' + cust_addr3")) & " as cust_addr" & _
                                     ", cust_warning" & _
                                     " from tblcustomer where cust_status <> 'H'" & _
                                     " order by 2")

        ' Cleared so that a reload replaces the rows rather than appending duplicates.
        custData.Clear()
        Dim rec As New search.SearchRecord
        While Myreader.Read
            rec.cust_no = Myreader.Item("cust_no")
            rec.cust_surname = Myreader.Item("cust_surname")
            rec.cust_forename = Myreader.Item("cust_forename")
            rec.cust_postcode = Myreader.Item("cust_postcode")
            rec.cust_addr = Myreader.Item("cust_addr")
            rec.cust_warning = Myreader.Item("cust_warning")
            rec.whole_row()
            custData.Add(rec)
            ' A fresh object each pass keeps list entries distinct; reusing rec would leave every
            ' entry pointing at the same object.
            rec = New search.SearchRecord
        End While
        Myreader.Close()

        'Populate combo with sortable field names, and add any search criteria
        ssWarning.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Call search.pr_search_setup(cmbSearch, arFields, Me.viewCustomers)

        ' With no saved search column, Surname is preselected.
        If sSearch = "" Then
            Me.cmbSearch.SelectedItem = "Surname"
        End If
        If sSearchOption <> "" Then
            btnSearchOptions.Text = sSearchOption
        End If
        If sSearch = "All" Then
            btnSearchOptions.Enabled = False
        End If

        mnuSearch.ForeColor = Color.Gray
        ' The placeholder names the current search column, for example "Search Surname".
        mnuSearch.Text = "Search " & sSearch

        Call pr_display_msfg()

        Me.Cursor = Cursors.Default

    End Sub
    Private Sub pr_display_msfg()

        ' The box text is passed only when black; gray placeholder text becomes "" so every row
        ' passes the filter.
        Call search.pr_search_cols(custData, custSearch, sSearch, sFieldName, IIf(mnuSearch.ForeColor = Color.Gray, "", mnuSearch.Text), btnSearchOptions.Text)

        ' Clearing the source first makes the grid rebind even though the same custSearch list is
        ' assigned again.
        gcCustomers.DataSource = Nothing
        gcCustomers.DataSource = custSearch
        ssRows.Caption = "Rows: " & viewCustomers.RowCount

    End Sub
    ''' <summary>
    ''' Refuses while a form named frmXCustomer is open. After a successful add, the data is
    ''' reloaded and the new record, identified by gParamKey, is focused when it can be found.
    ''' </summary>
    Private Sub mnuAdd_Click(sender As System.Object, e As System.EventArgs) Handles mnuAdd.ItemClick

        Dim XCustomer As Form = Nothing
        For Each frm As Form In Application.OpenForms()
            If frm.Name = "frmXCustomer" Then
                XCustomer = frm
            End If
        Next

        If Not XCustomer Is Nothing Then
            Dim reply As Integer
            reply = MsgBox("Sorry - you cannot add a customer record whilst the Customer Details screen is already open.", MsgBoxStyle.OkOnly)
        Else
            If frmXCustomer.ShowDialog("Add") = Windows.Forms.DialogResult.OK Then
                ' Position is captured before the reload because rebinding resets focus and
                ' scroll.
                Dim vTopRow As Integer = viewCustomers.TopRowIndex
                Dim vRow As Integer = viewCustomers.FocusedRowHandle
                Call pr_load_data()
                ' When fn_find_row returns False, the earlier focus and scroll position are put
                ' back instead.
                If fn_find_row(Me.viewCustomers, "cust_no", gParamKey) = False Then
                    viewCustomers.FocusedRowHandle = vRow
                    viewCustomers.TopRowIndex = vTopRow
                End If
            End If
        End If

    End Sub
    Private Sub mnuModify_Click(sender As System.Object, e As System.EventArgs) Handles mnuModify.ItemClick

        If viewCustomers.SelectedRowsCount = 0 Then Exit Sub

        Dim XCustomer As Form = Nothing
        For Each frm As Form In Application.OpenForms()
            If frm.Name = "frmXCustomer" Then
                XCustomer = frm
            End If
        Next

        If Not XCustomer Is Nothing Then
            Dim reply As Integer
            reply = MsgBox("Sorry - you cannot modify a customer record whilst the Customer Details screen is already open.", MsgBoxStyle.OkOnly)
        Else
            ' Passes the focused cust_no to the details form; on OK, the saved row handle is
            ' restored after the reload.
            If frmXCustomer.ShowDialog("Modify", viewCustomers.GetFocusedRowCellDisplayText("cust_no")) = Windows.Forms.DialogResult.OK Then
                Dim vTopRow As Integer = viewCustomers.TopRowIndex
                Dim vRow As Integer = viewCustomers.FocusedRowHandle
                Call pr_load_data()
                viewCustomers.FocusedRowHandle = vRow
                viewCustomers.TopRowIndex = vTopRow
            End If
        End If

    End Sub
    Private Sub viewCustomers_RowClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles viewCustomers.RowClick
        If pAction = "List" Then Exit Sub
        ' Clicks = 2 means a double-click. Nothing is passed as the event argument because
        ' mnuModify_Click does not use it.
        If CType(e, System.Windows.Forms.MouseEventArgs).Clicks = 2 Then
            Call mnuModify_Click(sender, Nothing)
        End If
    End Sub
    Private Sub mnuRemove_Click(sender As System.Object, e As System.EventArgs) Handles mnuRemove.ItemClick
        If viewCustomers.SelectedRowsCount = 0 Then Exit Sub

        ' Only an OK result from fn_delete leads to a reload.
        Dim del As Windows.Forms.DialogResult = fn_delete("tblcustomer", "cust_no", viewCustomers.GetFocusedRowCellDisplayText("cust_no"))
        If del = Windows.Forms.DialogResult.OK Then
            Dim vTopRow As Integer = viewCustomers.TopRowIndex
            Dim vRow As Integer = viewCustomers.FocusedRowHandle
            Call pr_load_data()
            viewCustomers.FocusedRowHandle = vRow
            viewCustomers.TopRowIndex = vTopRow
        End If
    End Sub

    Private Sub btnOK_Click(sender As System.Object, e As System.EventArgs) Handles btnOK.Click

        If viewCustomers.SelectedRowsCount = 0 Then
            Dim reply As Integer
            reply = MsgBox("Please select a customer record, or press Cancel", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' The caller reads the chosen customer from gParamKey after this dialog returns OK.
        gParamKey = viewCustomers.GetFocusedRowCellDisplayText("cust_no")

        ' Setting DialogResult closes the modal form, which runs the FormClosing save.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub mnuSearch_GotFocus(sender As Object, e As System.EventArgs) Handles mnuSearch.GotFocus

        lblSearch.Text = "Search " & sSearch
        lblSearch.Visible = True
        ' Any text whose first six characters are "Search" is treated as placeholder and cleared.
        ' The text is cleared while still gray, so TextChanged does not filter on an empty box.
        If Mid(mnuSearch.Text, 1, 6) = "Search" Then
            mnuSearch.Text = ""
        End If
        ' Black switches TextChanged into live filtering.
        mnuSearch.ForeColor = Color.Black
    End Sub
    Private Sub mnuCustomersSearch_LostFocus(sender As Object, e As System.EventArgs) Handles mnuSearch.LostFocus
        ' The placeholder returns only when the box is empty. ForeColor is set to gray before
        ' Text, so the TextChanged handler skips it.
        If mnuSearch.Text = "" Then
            mnuSearch.ForeColor = Color.Gray
            mnuSearch.Text = "Search " & sSearch
            lblSearch.Visible = False
        End If
    End Sub
    Private Sub mnuCustomersSearch_TextChanged(sender As Object, e As System.EventArgs) Handles mnuSearch.TextChanged
        ' The gray check keeps placeholder changes from running the filter.
        If mnuSearch.ForeColor = Color.Black Then
            ' The warning item is hidden because the refiltered grid may focus a different row.
            ssWarning.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            Call pr_display_msfg()
        End If

    End Sub

    Private Sub ssWarning_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles ssWarning.ItemClick
        Dim mbReply As Integer = MsgBox("Warning: " & sWarning, vbInformation)
    End Sub

    Private Sub viewCustomers_Click(sender As Object, e As System.EventArgs) Handles viewCustomers.Click
        Call pr_warning()
    End Sub
    Private Sub viewCustomers_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles viewCustomers.KeyUp
        Call pr_warning()
    End Sub
    ''' <summary>
    ''' Called after clicks and key releases, so the warning item follows the focused row; an empty
    ''' warning hides it.
    ''' </summary>
    Private Sub pr_warning()
        sWarning = viewCustomers.GetFocusedRowCellValue("cust_warning")
        If sWarning = "" Then
            ssWarning.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Else
            ssWarning.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
        End If
    End Sub
    Private Sub gcCustomers_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcCustomers.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' Right-click opens the "barMenu" popup, positioned by the grid's hit info at the
            ' mouse point.
            DoShowMenu(viewCustomers.CalcHitInfo(New Point(e.X, e.Y)), viewCustomers, BarManager1, "barMenu")
        End If
    End Sub
    Private Sub cmbSearch_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbSearch.SelectedIndexChanged
        sSearch = cmbSearch.SelectedItem
        ' arFields runs parallel to the combo items, so the same index gives the field name.
        sFieldName = arFields.Item(cmbSearch.SelectedIndex)
        ' Reloads from the database before focusing the search box. GotFocus then turns the text
        ' black and clears the placeholder.
        Call pr_load_data() 'loads combo-box AND re-loads grid
        mnuSearch.Focus()
        If sSearch = "All" Then
            btnSearchOptions.Enabled = False
        Else
            btnSearchOptions.Enabled = True
        End If
    End Sub
    Private Sub btnSearchOptions_Click(sender As Object, e As EventArgs) Handles btnSearchOptions.Click
        ' Toggles between the two modes; any other text switches to "Search contains". The grid is
        ' refiltered straight away.
        If btnSearchOptions.Text = "Search contains" Then
            btnSearchOptions.Text = "Search starts"
        Else
            btnSearchOptions.Text = "Search contains"
        End If
        pr_display_msfg()
    End Sub
End Class
End Namespace
