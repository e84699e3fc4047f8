' Defines the row classes and event handlers behind the daily run view and the bookings and
' invoices grids of the main filing form. DailyView carries one run's number and code, thirty-one
' string cells (i0 to i30) and thirty-one _keys records (_keys0 to _keys30). DailyClosed pairs a
' run number with a start and end date. The handlers check user access, restyle check buttons and
' rows, and reload the grids through pr_populate_daily_view, pr_populate_bookings,
' pr_populate_invoices and pr_display_dgv*. They also keep the view radio and the View menu in
' step. The form-level flags bMouseDown and bLoaded gate the drag-key prefixing and the
' filter-button refreshes.
Imports DevExpress
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraTab
Imports System.ComponentModel
Imports VB = Microsoft.VisualBasic

Namespace PA
Partial Public Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Daily View"

    ''' <summary>
    ''' One row per run. Numbered string cells sit alongside numbered _keys records, both running 0
    ''' to 30, but the class itself does not link a cell to its record. Its properties have no As
    ''' clause, so they are typed Object, and each setter converts to the field's type at run time.
    ''' Setting run_no to "abc" therefore throws InvalidCastException when the property is set, not
    ''' later.
    ''' </summary>
    Private Class DailyView

        ''' <summary>
        ''' These are public fields, not properties, so a member can be changed in place, as in
        ''' row._keys3.status = "X"c. Copying a record into a local variable and changing that copy
        ''' leaves the row untouched, because _keys is a value type.
        ''' </summary>
        Public _keys0 As _keys
        Public _keys1 As _keys
        Public _keys2 As _keys
        Public _keys3 As _keys
        Public _keys4 As _keys
        Public _keys5 As _keys
        Public _keys6 As _keys
        Public _keys7 As _keys
        Public _keys8 As _keys
        Public _keys9 As _keys
        Public _keys10 As _keys
        Public _keys11 As _keys
        Public _keys12 As _keys
        Public _keys13 As _keys
        Public _keys14 As _keys
        Public _keys15 As _keys
        Public _keys16 As _keys
        Public _keys17 As _keys
        Public _keys18 As _keys
        Public _keys19 As _keys
        Public _keys20 As _keys
        Public _keys21 As _keys
        Public _keys22 As _keys
        Public _keys23 As _keys
        Public _keys24 As _keys
        Public _keys25 As _keys
        Public _keys26 As _keys
        Public _keys27 As _keys
        Public _keys28 As _keys
        Public _keys29 As _keys
        Public _keys30 As _keys

        ''' <summary>
        ''' Starts as "odd". Only the odd_even property changes it here.
        ''' </summary>
        Private _odd_even As String = "odd"
        Private _run_no As Integer
        Private _run_code As String

        ''' <summary>
        ''' The cells start as empty strings, so a cell that was never set reads back as "" rather
        ''' than Nothing.
        ''' </summary>
        Private _i0 As String = ""
        Private _i1 As String = ""
        Private _i2 As String = ""
        Private _i3 As String = ""
        Private _i4 As String = ""
        Private _i5 As String = ""
        Private _i6 As String = ""
        Private _i7 As String = ""
        Private _i8 As String = ""
        Private _i9 As String = ""
        Private _i10 As String = ""
        Private _i11 As String = ""
        Private _i12 As String = ""
        Private _i13 As String = ""
        Private _i14 As String = ""
        Private _i15 As String = ""
        Private _i16 As String = ""
        Private _i17 As String = ""
        Private _i18 As String = ""
        Private _i19 As String = ""
        Private _i20 As String = ""
        Private _i21 As String = ""
        Private _i22 As String = ""
        Private _i23 As String = ""
        Private _i24 As String = ""
        Private _i25 As String = ""
        Private _i26 As String = ""
        Private _i27 As String = ""
        Private _i28 As String = ""
        Private _i29 As String = ""
        Private _i30 As String = ""

        ''' <summary>
        ''' Per-cell record. Integers default to 0, the two list strings default to Nothing (unlike
        ''' the i cells), and the Char flags default to Chr(0), not a space. Code that tests a flag
        ''' against a letter sees an unset record as matching none of them.
        ''' </summary>
        Public Structure _keys
            Dim bk_no As Integer
            Dim cust_no As Integer
            Dim pet_no As Integer
            Dim pet_no_list As String
            Dim pet_name_list As String
            Dim status As Char
            Dim pet_sex As Char
            Dim pet_neutered As Char
            Dim bi_in_season As Char
            Dim pet_isolate As Char
            Dim run_lock As Char
            Dim closed As Char
        End Structure

        ''' <summary>
        ''' Sets only the run number and code. Every cell stays "" and every _keys record keeps its
        ''' defaults until filled.
        ''' </summary>
        Public Sub New(ByVal run_no As Integer, ByVal run_code As String)

            _run_no = run_no
            _run_code = run_code

        End Sub

        ''' <summary>
        ''' Untyped like the other properties, so a caller gets an Object and must convert it before
        ''' string-only use.
        ''' </summary>
        Public Property odd_even
            Get
                Return _odd_even
            End Get
            Set(value)
                _odd_even = value
            End Set
        End Property

        Public Property run_no
            Get
                Return _run_no
            End Get
            Set(value)
                _run_no = value
            End Set
        End Property

        Public Property run_code
            Get
                Return _run_code
            End Get
            Set(value)
                _run_code = value
            End Set
        End Property

        Public Property i0
            Get
                Return _i0
            End Get
            Set(value)
                _i0 = value
            End Set
        End Property

        Public Property i1
            Get
                Return _i1
            End Get
            Set(value)
                _i1 = value
            End Set
        End Property

        Public Property i2
            Get
                Return _i2
            End Get
            Set(value)
                _i2 = value
            End Set
        End Property

        Public Property i3
            Get
                Return _i3
            End Get
            Set(value)
                _i3 = value
            End Set
        End Property

        Public Property i4
            Get
                Return _i4
            End Get
            Set(value)
                _i4 = value
            End Set
        End Property

        Public Property i5
            Get
                Return _i5
            End Get
            Set(value)
                _i5 = value
            End Set
        End Property

        Public Property i6
            Get
                Return _i6
            End Get
            Set(value)
                _i6 = value
            End Set
        End Property

        Public Property i7
            Get
                Return _i7
            End Get
            Set(value)
                _i7 = value
            End Set
        End Property

        Public Property i8
            Get
                Return _i8
            End Get
            Set(value)
                _i8 = value
            End Set
        End Property

        Public Property i9
            Get
                Return _i9
            End Get
            Set(value)
                _i9 = value
            End Set
        End Property

        Public Property i10
            Get
                Return _i10
            End Get
            Set(value)
                _i10 = value
            End Set
        End Property

        Public Property i11
            Get
                Return _i11
            End Get
            Set(value)
                _i11 = value
            End Set
        End Property

        Public Property i12
            Get
                Return _i12
            End Get
            Set(value)
                _i12 = value
            End Set
        End Property

        Public Property i13
            Get
                Return _i13
            End Get
            Set(value)
                _i13 = value
            End Set
        End Property

        Public Property i14
            Get
                Return _i14
            End Get
            Set(value)
                _i14 = value
            End Set
        End Property

        Public Property i15
            Get
                Return _i15
            End Get
            Set(value)
                _i15 = value
            End Set
        End Property

        Public Property i16
            Get
                Return _i16
            End Get
            Set(value)
                _i16 = value
            End Set
        End Property

        Public Property i17
            Get
                Return _i17
            End Get
            Set(value)
                _i17 = value
            End Set
        End Property

        Public Property i18
            Get
                Return _i18
            End Get
            Set(value)
                _i18 = value
            End Set
        End Property

        Public Property i19
            Get
                Return _i19
            End Get
            Set(value)
                _i19 = value
            End Set
        End Property

        Public Property i20
            Get
                Return _i20
            End Get
            Set(value)
                _i20 = value
            End Set
        End Property

        Public Property i21
            Get
                Return _i21
            End Get
            Set(value)
                _i21 = value
            End Set
        End Property

        Public Property i22
            Get
                Return _i22
            End Get
            Set(value)
                _i22 = value
            End Set
        End Property

        Public Property i23
            Get
                Return _i23
            End Get
            Set(value)
                _i23 = value
            End Set
        End Property

        Public Property i24
            Get
                Return _i24
            End Get
            Set(value)
                _i24 = value
            End Set
        End Property

        Public Property i25
            Get
                Return _i25
            End Get
            Set(value)
                _i25 = value
            End Set
        End Property

        Public Property i26
            Get
                Return _i26
            End Get
            Set(value)
                _i26 = value
            End Set
        End Property

        Public Property i27
            Get
                Return _i27
            End Get
            Set(value)
                _i27 = value
            End Set
        End Property

        Public Property i28
            Get
                Return _i28
            End Get
            Set(value)
                _i28 = value
            End Set
        End Property

        Public Property i29
            Get
                Return _i29
            End Get
            Set(value)
                _i29 = value
            End Set
        End Property

        Public Property i30
            Get
                Return _i30
            End Get
            Set(value)
                _i30 = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A run number with a date span. The constructor stores the dates as given and does not check
    ''' that start_date falls on or before end_date.
    ''' </summary>
    Private Class DailyClosed

        Private _run_no As Integer
        Private _start_date As Date
        Private _end_date As Date

        Public Sub New(ByVal run_no As Integer, ByVal start_date As Date, ByVal end_date As Date)

            _run_no = run_no
            _start_date = start_date
            _end_date = end_date

        End Sub

        Public Property run_no
            Get
                Return _run_no
            End Get
            Set(value)
                _run_no = value
            End Set
        End Property

        Public Property start_date
            Get
                Return _start_date
            End Get
            Set(value)
                _start_date = value
            End Set
        End Property

        Public Property end_date
            Get
                Return _end_date
            End Get
            Set(value)
                _end_date = value
            End Set
        End Property

    End Class

#End Region

    ''' <summary>
    ''' Checks edit-pets access first and stops if it is refused. The customer number comes from
    ''' fn_get_keys, and the pet number comes from pet_keys at the clicked menu index. CInt throws
    ''' if that entry is not numeric.
    ''' </summary>
    Private Sub mnuDailyPetList_ListItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ListItemClickEventArgs) Handles mnuDailyPetList.ListItemClick

        If Not common.fn_access_allowed(common.access_index.C_ACCESS_PETS_EDIT, True) Then
            Exit Sub
        End If

        Dim keys As frmXMainFiling.DailyView._keys = fn_get_keys()
        Dim pet_no As Integer = CInt(pet_keys(e.Index))

        If frmXPetDetails.ShowDialog("Modify", keys.cust_no, pet_no) = DialogResult.OK Then
        End If

    End Sub

    ''' <summary>
    ''' Swaps a grid for the shared lblSecurity label. The label is re-parented to the grid's
    ''' container so it shows where the grid was.
    ''' </summary>
    Private Sub pr_access_denied(ByVal gc As DevExpress.XtraGrid.GridControl)

        gc.Visible = False
        lblSecurity.Text = "Access denied - this option is disabled for '" & common.gUser & "'"
        lblSecurity.Parent = gc.Parent
        ' The division is floating point, so the Double results are rounded to whole pixels when
        ' the Point is built. For example, a parent 800 wide and a label 301 wide give 400 - 150.5
        ' = 249.5, which rounds to 250. The vertical value puts the label's top edge, not its
        ' centre, at the parent's midpoint.
        lblSecurity.Location = New Point((gc.Parent.Width / 2) - (lblSecurity.Width / 2), (gc.Parent.Height / 2))
        lblSecurity.Visible = True

    End Sub

    ''' <summary>
    ''' KeyDown and KeyUp share one routine, so the prefix is recomputed when a modifier is pressed
    ''' and again when it is released.
    ''' </summary>
    Private Sub viewDaily_KeyDown(sender As Object, e As KeyEventArgs) Handles viewDaily.KeyDown
        pr_daily_drag_keys(e)
    End Sub

    Private Sub viewDaily_KeyUp(sender As Object, e As KeyEventArgs) Handles viewDaily.KeyUp
        pr_daily_drag_keys(e)
    End Sub

    ''' <summary>
    ''' While a drag is under way (bMouseDown), rewrites txtCell with a prefix that reflects the
    ''' modifier keys held. Any existing "(All) ", "(Future) " or "(...) " prefix is removed first,
    ''' so prefixes never stack.
    ''' </summary>
    Private Sub pr_daily_drag_keys(ByVal e As System.Windows.Forms.KeyEventArgs)

        If Not bMouseDown Then
            Exit Sub
        End If

        ' Mid is 1-based, so Mid(text, 7) returns everything after the six characters of "(All) "
        ' or "(...) ", and Mid(text, 10) skips the nine of "(Future) ".
        Dim s As String = txtCell.Text
        If Mid(txtCell.Text, 1, 6) = "(All) " Then
            s = Mid(txtCell.Text, 7)
        ElseIf Mid(txtCell.Text, 1, 9) = "(Future) " Then
            s = Mid(txtCell.Text, 10)
        ElseIf Mid(txtCell.Text, 1, 6) = "(...) " Then
            s = Mid(txtCell.Text, 7)
        End If

        ' Shift and Control together must be tested first, or the single-key branches would catch
        ' them. For example, "(All) A12" with only Control held becomes "A12" and then "(Future)
        ' A12". With no modifier held it stays "A12".
        If e.Shift And e.Control Then
            s = "(...) " & s
        ElseIf e.Shift Then
            s = "(All) " & s
        ElseIf e.Control Then
            s = "(Future) " & s
        End If

        txtCell.Text = s

    End Sub

    ''' <summary>
    ''' One handler serves all the status filter buttons, so sender identifies which one was
    ''' toggled. A new Font is built on each toggle so the checked state shows in bold.
    ''' </summary>
    Private Sub btnBookings_CheckedChanged(sender As Object, e As EventArgs) Handles btnBookings.CheckedChanged, btnNoShow.CheckedChanged, btnCancelled.CheckedChanged, btnConfirmed.CheckedChanged, btnStandBy.CheckedChanged, btnProvisional.CheckedChanged, btnOnline.CheckedChanged

        Dim btn As CheckButton = sender

        If btn.Checked Then
            btn.Font = _
                New Font(btn.Font, FontStyle.Bold)
        Else
            btn.Font = _
                New Font(btn.Font, FontStyle.Regular)
        End If

        ' Until the form has loaded, only the font changes. After that, only the bookings or
        ' invoices tab is redrawn, and any other selected tab just keeps the new font.
        If bLoaded Then
            If tabFiling.SelectedTabPage.Name = "tabbookings" Then
                pr_display_dgvbookings()
            ElseIf tabFiling.SelectedTabPage.Name = "tabinvoices" Then
                pr_display_dgvinvoices()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Cancelling QueryPopUp stops the status dropdown from opening at all when the user lacks
    ''' booking-cancel access. No status change can then start from this editor.
    ''' </summary>
    Private Sub editStatus_QueryPopUp(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles editStatus.QueryPopUp

        If Not common.fn_access_allowed(common.access_index.C_ACCESS_BOOKINGS_CANCEL, False) Then
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' The previous status is read from the row cell, which still holds the old value while the
    ''' editor shows the new one. This lets fn_set_status receive both, along with the booking type
    ''' chosen in cmbBookingsType. ed.EditValue.ToString throws if the editor has no value.
    ''' </summary>
    Private Sub editStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles editStatus.SelectedIndexChanged

        Dim bk_no As Integer = CType(viewBookings.GetFocusedRowCellValue("bk_no"), Integer)
        Dim ed As ImageComboBoxEdit = sender
        Dim prev_status As String = CType(viewBookings.GetFocusedRowCellValue("bk_status"), String)

        ' The row is only given the new status when fn_set_status returns OK. Any other result
        ' writes the old status back, so the grid keeps the value it had.
        If common.fn_set_status(bk_no, prev_status, ed.EditValue.ToString, CStr(cmbBookingsType.SelectedItem)) = DialogResult.OK Then
            viewBookings.SetFocusedRowCellValue("bk_status", ed.EditValue.ToString)  'New status
        Else
            viewBookings.SetFocusedRowCellValue("bk_status", prev_status)  'Previous status
        End If

    End Sub

    Private Sub editStatusInv_QueryPopUp(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles editStatusInv.QueryPopUp

        If Not common.fn_access_allowed(common.access_index.C_ACCESS_BOOKINGS_CANCEL, False) Then
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the bookings status editor. On success, though, the whole invoice list is
    ''' reloaded rather than one cell being updated, and the scroll and focus positions are restored
    ''' around the reload.
    ''' </summary>
    Private Sub editStatusInv_SelectedIndexChanged(sender As Object, e As EventArgs) Handles editStatusInv.SelectedIndexChanged

        Dim bk_no As Integer = CType(viewInvoices.GetFocusedRowCellValue("bk_no"), Integer)
        Dim ed As ImageComboBoxEdit = sender
        Dim prev_status As String = CType(viewInvoices.GetFocusedRowCellValue("bk_status"), String)

        If common.fn_set_status(bk_no, prev_status, ed.EditValue.ToString, CStr(cmbInvoicesType.SelectedItem)) = DialogResult.OK Then

            ' Both positions are captured before the reload, which rebuilds the rows.
            Dim top_index As Integer = viewInvoices.TopRowIndex
            Dim focused_index As Integer = viewInvoices.FocusedRowHandle

            pr_populate_invoices(False)

            ' Focus is set before TopRowIndex because focusing a row can scroll it into view, and
            ' the saved top row must win. Row handles are positions, so if the reload reorders
            ' rows, focus lands on whatever row now sits at that handle.
            viewInvoices.FocusedRowHandle = focused_index
            viewInvoices.TopRowIndex = top_index

        Else
            viewInvoices.SetFocusedRowCellValue("bk_status", prev_status)  'Previous status
        End If

    End Sub

    Private Sub radRunView_EditValueChanged(sender As Object, e As EventArgs) Handles radRunView.EditValueChanged
        ' the View menu follows the radio, and FormClosing saves the menu's choice
        mnuDailyViewAllocations.Checked = (radRunView.EditValue = "Allocations") : mnuDailyViewCounts.Checked = Not mnuDailyViewAllocations.Checked
        ' Reloads starting from the first row, so switching between Allocations and Counts resets
        ' the scroll position.
        pr_populate_daily_view(0)
    End Sub

    ''' <summary>
    ''' Setting the radio raises its EditValueChanged, which re-applies these same checks and
    ''' reloads the daily view. The menu and radio therefore agree whichever one the user changes.
    ''' </summary>
    Private Sub mnuDailyViewAllocations_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDailyViewAllocations.ItemClick
        mnuDailyViewAllocations.Checked = True
        mnuDailyViewCounts.Checked = False
        radRunView.EditValue = "Allocations"
    End Sub

    Private Sub mnuDailyViewCounts_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDailyViewCounts.ItemClick
        mnuDailyViewAllocations.Checked = False
        mnuDailyViewCounts.Checked = True
        radRunView.EditValue = "Counts"
    End Sub

    ''' <summary>
    ''' Unlike a view switch, a span change reloads while keeping the current top row, so the user
    ''' stays near the same runs.
    ''' </summary>
    Private Sub cmbDailySpan_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbDailySpan.SelectedIndexChanged
        pr_populate_daily_view(viewDaily.TopRowIndex)
    End Sub

    ''' <summary>
    ''' Each arrow button shows its own hint label on hover, and one shared MouseLeave handler hides
    ''' them.
    ''' </summary>
    Private Sub btnLeftD_MouseEnter(sender As Object, e As EventArgs) Handles btnLeftD.MouseEnter
        lblLeftDay.Visible = True
    End Sub

    Private Sub btnLeftW_MouseEnter(sender As Object, e As EventArgs) Handles btnLeftW.MouseEnter
        lblLeftWeek.Visible = True
    End Sub

    Private Sub btnLeftM_MouseEnter(sender As Object, e As EventArgs) Handles btnLeftM.MouseEnter
        lblLeftMonth.Visible = True
    End Sub

    Private Sub btnRightD_MouseEnter(sender As Object, e As EventArgs) Handles btnRightD.MouseEnter
        lblRightDay.Visible = True
    End Sub

    Private Sub btnRightW_MouseEnter(sender As Object, e As EventArgs) Handles btnRightW.MouseEnter
        lblRightWeek.Visible = True
    End Sub

    Private Sub btnRightM_MouseEnter(sender As Object, e As EventArgs)
        lblRightMonth.Visible = True
    End Sub

    ''' <summary>
    ''' All six hint labels are hidden together, so the handler does not need to know which button
    ''' was left or which label was showing.
    ''' </summary>
    Private Sub btnDWM_MouseLeave(sender As Object, e As EventArgs) Handles btnRightD.MouseLeave, btnLeftD.MouseLeave, btnLeftM.MouseLeave, btnLeftW.MouseLeave, btnRightW.MouseLeave
        lblLeftDay.Visible = False
        lblLeftWeek.Visible = False
        lblLeftMonth.Visible = False
        lblRightDay.Visible = False
        lblRightWeek.Visible = False
        lblRightMonth.Visible = False
    End Sub

    ''' <summary>
    ''' At least one of Day and Night must stay ticked. If the user clears the last one, the other
    ''' is re-ticked, and its own CheckedChanged then reloads the list. For example, with Night
    ''' already clear, unticking Day sets Night, and the Night handler does the single reload.
    ''' </summary>
    Private Sub chkBookingsDay_CheckedChanged(sender As Object, e As EventArgs) Handles chkBookingsDay.CheckedChanged
        If Not chkBookingsDay.Checked And Not chkBookingsNight.Checked Then
            chkBookingsNight.Checked = True
        Else
            pr_populate_bookings(False)
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the Day handler. Clearing Night when Day is already clear re-ticks Day, which then
    ''' triggers the reload.
    ''' </summary>
    Private Sub chkBookingsNight_CheckedChanged(sender As Object, e As EventArgs) Handles chkBookingsNight.CheckedChanged
        If Not chkBookingsDay.Checked And Not chkBookingsNight.Checked Then
            chkBookingsDay.Checked = True
        Else
            pr_populate_bookings(False)
        End If
    End Sub

    ''' <summary>
    ''' Same rule for the invoices list: one box always stays ticked, and the list reloads exactly
    ''' once per effective change.
    ''' </summary>
    Private Sub chkInvoicesDay_CheckedChanged(sender As Object, e As EventArgs) Handles chkInvoicesDay.CheckedChanged
        If Not chkInvoicesDay.Checked And Not chkInvoicesNight.Checked Then
            chkInvoicesNight.Checked = True
        Else
            pr_populate_invoices(False)
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the invoices Day handler, re-ticking Day when both would otherwise be clear.
    ''' </summary>
    Private Sub chkInvoicesNight_CheckedChanged(sender As Object, e As EventArgs) Handles chkInvoicesNight.CheckedChanged
        If Not chkInvoicesDay.Checked And Not chkInvoicesNight.Checked Then
            chkInvoicesDay.Checked = True
        Else
            pr_populate_invoices(False)
        End If
    End Sub

    ''' <summary>
    ''' Rows whose bk_day is "Y" are drawn in italic. The value is an Object compared late-bound, so
    ''' any exception while reading or comparing it is swallowed, and the cell keeps its default
    ''' style without interrupting grid painting.
    ''' </summary>
    Private Sub viewBookings_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles viewBookings.RowCellStyle
        Try
            If viewBookings.GetRowCellValue(e.RowHandle, "bk_day") = "Y" Then
                e.Appearance.Font = frmXMainCheckIn.fn_cell_style_font(e.Appearance.Font, FontStyle.Italic)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same italic rule and exception handling as the bookings grid, applied to the invoices grid.
    ''' </summary>
    Private Sub viewInvoices_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles viewInvoices.RowCellStyle
        Try
            If viewInvoices.GetRowCellValue(e.RowHandle, "bk_day") = "Y" Then
                e.Appearance.Font = frmXMainCheckIn.fn_cell_style_font(e.Appearance.Font, FontStyle.Italic)
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
End Namespace
