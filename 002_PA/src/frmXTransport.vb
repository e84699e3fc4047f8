' Lets the user set pickup and dropoff transport for the current booking held in gBk, choosing a
' zone for each direction and, per pet, whether it travels, when, and with what notes. Load copies
' the booking's zone numbers, status text and per-pet transport flags into combos and into a list
' of Record objects bound to the pets grid. The two check boxes switch a whole direction on or
' off, filling or clearing every row and locking its columns. Grid events keep the date and time
' columns in step with the per-pet flag and draw the notes in each row's preview area. Only btnOK
' writes the edits back into gBk; cancelling leaves the booking as it was.
Imports DevExpress
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid
Namespace PA
Public Class frmXTransport

    ''' <summary>
    ''' Row object for the grid; each property name matches a grid column's field name, so the
    ''' columns bind to them by name. The properties have no declared type, so they pass values as
    ''' Object and the setters convert into the typed fields, for example the marker string "00:00"
    ''' into a Date.
    ''' </summary>
    Private Class Record
        Private _pet_no As Integer
        Private _pet_name As String
        Private _spec_desc As String
        Private _breed_desc As String
        Private _pickup As String
        Private _pickup_date As Date
        Private _pickup_time As Date
        Private _dropoff As String
        Private _dropoff_date As Date
        Private _dropoff_time As Date
        Private _pickup_notes As String
        Private _dropoff_notes As String

        Public Property pet_no
            Get
                Return _pet_no
            End Get
            Set(value)
                _pet_no = value
            End Set
        End Property
        Public Property pet_name
            Get
                Return _pet_name
            End Get
            Set(value)
                _pet_name = value
            End Set
        End Property
        Public Property breed_desc
            Get
                Return _breed_desc
            End Get
            Set(value)
                _breed_desc = value
            End Set
        End Property
        Public Property spec_desc
            Get
                Return _spec_desc
            End Get
            Set(value)
                _spec_desc = value
            End Set
        End Property
        Public Property pickup
            Get
                Return _pickup
            End Get
            Set(value)
                _pickup = value
            End Set
        End Property
        Public Property pickup_date
            Get
                Return _pickup_date
            End Get
            Set(value)
                _pickup_date = value
            End Set
        End Property
        Public Property pickup_time
            Get
                Return _pickup_time
            End Get
            Set(value)
                _pickup_time = value
            End Set
        End Property
        Public Property dropoff
            Get
                Return _dropoff
            End Get
            Set(value)
                _dropoff = value
            End Set
        End Property
        Public Property dropoff_date
            Get
                Return _dropoff_date
            End Get
            Set(value)
                _dropoff_date = value
            End Set
        End Property
        Public Property dropoff_time
            Get
                Return _dropoff_time
            End Get
            Set(value)
                _dropoff_time = value
            End Set
        End Property
        Public Property pickup_notes
            Get
                Return _pickup_notes
            End Get
            Set(value)
                _pickup_notes = value
            End Set
        End Property
        Public Property dropoff_notes
            Get
                Return _dropoff_notes
            End Get
            Set(value)
                _dropoff_notes = value
            End Set
        End Property
    End Class

#Region " Local Data "
    ''' <summary>
    ''' Record objects in pet order; grid row i is read and written as gBk.aPets(i) throughout the
    ''' form.
    ''' </summary>
    Dim aPetList As New ArrayList
    ''' <summary>
    ''' The customer's default zone number, read in Load and used by both check-box handlers to
    ''' preselect a zone for pickup and for dropoff.
    ''' </summary>
    Dim lPickupNo As Integer
    ''' <summary>
    ''' Set by the ShowDialog overload before the form loads; Load hides btnNext when it is
    ''' "Booking".
    ''' </summary>
    Dim pAction As String = ""
#End Region

#Region " Public Routines and Functions "
    ''' <summary>
    ''' Stores the action before calling the base ShowDialog, because Load reads pAction while the
    ''' dialog is being shown.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal ipAction As String) As DialogResult
        pAction = ipAction
        Return MyBase.ShowDialog()
    End Function
#End Region

    ''' <summary>
    ''' Runs after either button sets DialogResult; the save calls mirror pr_load_form and
    ''' pr_load_grid in Load, and the form disposes itself so a new instance is needed for each use.
    ''' </summary>
    Private Sub frmXTransport_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        pr_save_form(Me)
        pr_save_grid(Me, viewPets, "")
        Me.Dispose()
    End Sub

    Private Sub frmXTransport_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Dim i As Integer
        Dim c As Integer

        pr_load_form(Me)
        pr_load_grid(Me, viewPets, "")
        ' Time edits raise EditValueChanged only after a 2000 ms pause rather than on every
        ' keystroke.
        editTime.EditValueChangedDelay = 2000

        Me.Text = "Transport (" & gBk.sCustTitle & " " & gBk.sCustSurname & ")"
        pr_version(Me)
        ssStatus.Caption = ""

        If pAction = "Booking" Then btnNext.Visible = False

        pr_PopulateXCombo(cmbPickup, "tblpickup", "")
        pr_PopulateXCombo(cmbDropoff, "tblpickup", "")

        ' Index 0 is a blank entry with value 0, so SelectedIndex <= 0 means "no zone" everywhere
        ' in this form, and a count of 1 means no zones exist.
        cmbPickup.Properties.Items.Insert(0, New comboPair(0, ""))
        cmbDropoff.Properties.Items.Insert(0, New comboPair(0, ""))

        cmbPickupStatus.Properties.MaxLength = 50
        cmbDropoffStatus.Properties.MaxLength = 50
        pr_PopulateXCombo(cmbPickupStatus, "tblpickupstatus", "")
        pr_PopulateXCombo(cmbDropoffStatus, "tblpickupstatus", "")
        ' The status combos stay disabled until a check box is ticked; the tick handler is what
        ' enables them.
        cmbPickupStatus.Enabled = False
        cmbDropoffStatus.Enabled = False

        ' All transport columns start locked; ticking a check box below fires its handler, which
        ' unlocks that direction's columns again.
        viewPets.Columns("pickup").OptionsColumn.AllowEdit = False
        viewPets.Columns("pickup_date").OptionsColumn.AllowEdit = False
        viewPets.Columns("pickup_time").OptionsColumn.AllowEdit = False
        viewPets.Columns("pickup_notes").OptionsColumn.AllowEdit = False
        viewPets.Columns("dropoff").OptionsColumn.AllowEdit = False
        viewPets.Columns("dropoff_date").OptionsColumn.AllowEdit = False
        viewPets.Columns("dropoff_time").OptionsColumn.AllowEdit = False
        viewPets.Columns("dropoff_notes").OptionsColumn.AllowEdit = False

        If gBk.iPickupNo > 0 Then
            ' Setting Checked fires chkPickup_CheckedChanged, which enables the combos and resets
            ' the zone choice; the status text and the loop that follows then replace those
            ' defaults with the booking's own values.
            chkPickup.Checked = True
            cmbPickupStatus.Text = gBk.sPickupStatus
            ' Index 0 holds value 0 and iPickupNo is above 0 here, so only a real zone can match.
            For i = 0 To cmbPickup.Properties.Items.Count - 1
                If gBk.iPickupNo = CInt(CType(cmbPickup.Properties.Items(i), comboPair).Value) Then
                    cmbPickup.SelectedIndex = i
                    Exit For
                End If
            Next
            'If the booking points to a record which has been deleted (because of a zone list edit) then add it back in.
            If cmbPickup.SelectedIndex <= 0 Then
                Dim rst As OleDb.OleDbDataReader
                rst = fn_select("select * from tblpickup where pickup_no = " & gBk.iPickupNo)
                If rst.Read Then
                    cmbPickup.Properties.Items.Add(New comboPair(gBk.iPickupNo, rst!pickup_zonecode))
                    cmbPickup.SelectedIndex = cmbPickup.Properties.Items.Count - 1
                End If
                rst.Close()
            End If
        End If

        ' Same steps as pickup: the tick handler runs first, then the booking's status and zone
        ' are restored, with the same fallback for a deleted zone.
        If gBk.iDropOffNo > 0 Then
            chkDropoff.Checked = True
            cmbDropoffStatus.Text = gBk.sDropoffStatus
            For i = 0 To cmbDropoff.Properties.Items.Count - 1
                If gBk.iDropOffNo = CInt(CType(cmbDropoff.Properties.Items(i), comboPair).Value) Then
                    cmbDropoff.SelectedIndex = i
                    Exit For
                End If
            Next
            'If the booking points to a record which has been deleted (because of a zone list edit) then add it back in.
            If cmbDropoff.SelectedIndex <= 0 Then
                Dim rst As OleDb.OleDbDataReader
                rst = fn_select("select * from tblpickup where pickup_no = " & gBk.iDropOffNo)
                If rst.Read Then
                    cmbDropoff.Properties.Items.Add(New comboPair(gBk.iDropOffNo, rst!pickup_zonecode))
                    cmbDropoff.SelectedIndex = cmbDropoff.Properties.Items.Count - 1
                End If
                rst.Close()
            End If
        End If

        'Get the customers default pickup no - This will be the lPickupNo.
        Dim rstCust As OleDb.OleDbDataReader
        ' Read after the check boxes are set, so when Load ticks a box the handler still sees
        ' lPickupNo at its default of 0; the loops above set the real selection anyway.
        rstCust = fn_select("select cust_pickup_no from tblcustomer where cust_no=" & gBk.iCustNo)
        rstCust.Read()
        lPickupNo = rstCust(0)
        rstCust.Close()

        'Load the collection with details of the pets in the current booking.
        For i = 0 To UBound(gBk.aPets) - 1
            Dim rec As New Record
            rec.pet_no = gBk.aPets(i).iPetNo
            rec.pet_name = gBk.aPets(i).sPetName
            rec.spec_desc = gBk.aPets(i).sSpecDesc
            rec.breed_desc = gBk.aPets(i).sBreedDesc

            ' Maps the Boolean flag to the "Y"/"" text the grid column holds; a pet with no
            ' transport gets the "00:00" marker, which CustomDrawCell shows as blank.
            If gBk.aPets(i).bPickup = True Then
                rec.pickup = "Y"
                rec.pickup_date = gBk.aPets(i).dPickupDate
                rec.pickup_time = gBk.aPets(i).dPickupTime
            Else
                rec.pickup = ""
                rec.pickup_date = "00:00"
                rec.pickup_time = "00:00"
            End If

            If gBk.aPets(i).bDropoff = True Then
                rec.dropoff = "Y"
                rec.dropoff_date = gBk.aPets(i).dDropoffDate
                rec.dropoff_time = gBk.aPets(i).dDropoffTime
            Else
                rec.dropoff = ""
                rec.dropoff_date = "00:00"
                rec.dropoff_time = "00:00"
            End If
            aPetList.Add(rec)
        Next

        ' Clearing the source before assigning the list makes the grid rebuild its rows from
        ' aPetList.
        gcPets.DataSource = Nothing
        gcPets.DataSource = aPetList

        'Put the notes fields into the gridcontrol
        For i = 0 To UBound(gBk.aPets) - 1
            For c = 0 To UBound(gBk.aPets(i).aNotes) - 1
                'Load PICKUP notes into the pickup_notes field
                If gBk.aPets(i).aNotes(c).sSrvCode = "PICKUP" Then
                    viewPets.SetRowCellValue(i, "pickup_notes", gBk.aPets(i).aNotes(c).sNotes)
                ElseIf gBk.aPets(i).aNotes(c).sSrvCode = "DROPOFF" Then
                    viewPets.SetRowCellValue(i, "dropoff_notes", gBk.aPets(i).aNotes(c).sNotes)
                End If
            Next
        Next

    End Sub

#Region " Buttons and Related Functions "
    ''' <summary>
    ''' Only sets DialogResult; gBk is untouched because only btnOK writes to it.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Shared by OK and Next; both validate, copy the form back into gBk and close with OK, so the
    ''' caller cannot tell which one was pressed.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click, btnNext.Click

        Dim i As Integer, c As Integer

        'Chks
        If chkPickup.Checked And cmbPickup.SelectedIndex <= 0 Then
            MsgBox("The Pickup box is ticked, please select a pickup zone from the drop-down list.", MsgBoxStyle.Exclamation)
            cmbPickup.Focus()
            Exit Sub
        End If
        If chkDropoff.Checked And cmbDropoff.SelectedIndex <= 0 Then
            MsgBox("The Dropoff box is ticked, please select a dropoff zone from the drop-down list.", MsgBoxStyle.Exclamation)
            cmbDropoff.Focus()
            Exit Sub
        End If

        'So we're setting the booking values with what the transport form gives us.
        If cmbPickup.SelectedIndex <= 0 Then
            gBk.iPickupNo = -1
            gBk.sPickupStatus = ""
        Else
            gBk.iPickupNo = CType(cmbPickup.SelectedItem, comboPair).Value
            gBk.sPickupStatus = cmbPickupStatus.Text
        End If
        If cmbDropoff.SelectedIndex <= 0 Then
            gBk.iDropOffNo = -1
            gBk.sDropoffStatus = ""
        Else
            gBk.iDropOffNo = CType(cmbDropoff.SelectedItem, comboPair).Value
            gBk.sDropoffStatus = cmbDropoffStatus.Text
        End If

        'Update the pets in the BK object with the stuff in the notes grid.
        For i = 0 To viewPets.RowCount - 1
            If viewPets.GetRowCellValue(i, "pickup") = "Y" Then
                gBk.aPets(i).bPickup = True
                gBk.aPets(i).dPickupDate = viewPets.GetRowCellValue(i, "pickup_date")
                gBk.aPets(i).dPickupTime = viewPets.GetRowCellValue(i, "pickup_time")
            Else
                gBk.aPets(i).bPickup = False
                gBk.aPets(i).dPickupDate = "00:00"
                gBk.aPets(i).dPickupTime = "00:00"
            End If
            If viewPets.GetRowCellValue(i, "dropoff") = "Y" Then
                gBk.aPets(i).bDropoff = True
                gBk.aPets(i).dDropoffDate = viewPets.GetRowCellValue(i, "dropoff_date")
                gBk.aPets(i).dDropoffTime = viewPets.GetRowCellValue(i, "dropoff_time")
            Else
                gBk.aPets(i).bDropoff = False
                gBk.aPets(i).dDropoffDate = "00:00"
                gBk.aPets(i).dDropoffTime = "00:00"
            End If
            'Save the notes from the grid into the pet's PICKUP and DROPOFF notes
            For c = 0 To UBound(gBk.aPets(i).aNotes) - 1
                If gBk.aPets(i).aNotes(c).sSrvCode = "PICKUP" Then
                    If gBk.aPets(i).bPickup Then
                        gBk.aPets(i).aNotes(c).sNotes = viewPets.GetRowCellValue(i, "pickup_notes")
                    Else
                        gBk.aPets(i).aNotes(c).sNotes = ""
                    End If
                End If
                If gBk.aPets(i).aNotes(c).sSrvCode = "DROPOFF" Then
                    If gBk.aPets(i).bDropoff Then
                        gBk.aPets(i).aNotes(c).sNotes = viewPets.GetRowCellValue(i, "dropoff_notes")
                    Else
                        gBk.aPets(i).aNotes(c).sNotes = ""
                    End If
                End If
            Next
        Next

        ' Set on every successful OK, whatever was changed.
        gBk.bOriginalRates = True

        ' Setting DialogResult on a modal form closes it, which runs FormClosing.
        Me.DialogResult = DialogResult.OK

    End Sub
#End Region

    ''' <summary>
    ''' Switches the whole pickup direction on or off. Off blanks the zone, clears every row's flag
    ''' and dates, and locks the columns. On selects a default zone and marks every row "Y" with its
    ''' booking start date and time, replacing any per-pet changes.
    ''' </summary>
    Private Sub chkPickup_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPickup.CheckedChanged

        Dim i As Integer
        If chkPickup.Checked = False Then
            cmbPickup.Enabled = False
            cmbPickup.SelectedIndex = 0
            For i = 0 To viewPets.RowCount - 1
                viewPets.SetRowCellValue(i, "pickup", "")
                viewPets.SetRowCellValue(i, "pickup_date", "00:00")
                viewPets.SetRowCellValue(i, "pickup_time", "00:00")
            Next
            viewPets.Columns("pickup").OptionsColumn.AllowEdit = False
            viewPets.Columns("pickup_date").OptionsColumn.AllowEdit = False
            viewPets.Columns("pickup_time").OptionsColumn.AllowEdit = False
            viewPets.Columns("pickup_notes").OptionsColumn.AllowEdit = False
        Else
            ' Only the blank entry exists; unticking the box fires this handler again through the
            ' Off branch, which resets the grid.
            If cmbPickup.Properties.Items.Count = 1 Then
                MsgBox("There are no pickup/dropoff zones defined." & vbCrLf & vbCrLf _
                       & "Please define your zones and rates in System Setup first." & vbCrLf _
                       & "You can then edit your customer records to link to a zone.", MsgBoxStyle.Information)
                chkPickup.Checked = False
                Exit Sub
            End If
            cmbPickupStatus.Enabled = True
            cmbPickup.Enabled = True
            ' Starts from the blank entry, then picks the customer's default zone if present; the
            ' loop starts at 1 to skip the blank. If lPickupNo is not in the list, the user must
            ' pick a zone before OK.
            cmbPickup.SelectedIndex = 0
            For i = 1 To cmbPickup.Properties.Items.Count - 1
                If lPickupNo = CInt(CType(cmbPickup.Properties.Items(i), comboPair).Value) Then
                    cmbPickup.SelectedIndex = i
                    Exit For
                End If
            Next

            ' Example: a pet whose booking starts at 09:00 on its start date gets that date and
            ' time as its pickup; the user can then edit them per row.
            For i = 0 To viewPets.RowCount - 1
                viewPets.SetRowCellValue(i, "pickup", "Y")
                viewPets.SetRowCellValue(i, "pickup_date", gBk.aPets(i).dStartDate)
                viewPets.SetRowCellValue(i, "pickup_time", gBk.aPets(i).dStartTime)
            Next
            viewPets.Columns("pickup").OptionsColumn.AllowEdit = True
            viewPets.Columns("pickup_date").OptionsColumn.AllowEdit = True
            viewPets.Columns("pickup_time").OptionsColumn.AllowEdit = True
            viewPets.Columns("pickup_notes").OptionsColumn.AllowEdit = True
        End If

    End Sub

    ''' <summary>
    ''' Mirror of chkPickup_CheckedChanged for dropoff, using each pet's booking end date and time;
    ''' the default zone is also the customer's lPickupNo.
    ''' </summary>
    Private Sub chkDropoff_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDropoff.CheckedChanged

        Dim i As Integer
        If chkDropoff.Checked = False Then
            cmbDropoff.Enabled = False
            cmbDropoff.SelectedIndex = 0
            For i = 0 To viewPets.RowCount - 1
                viewPets.SetRowCellValue(i, "dropoff", "")
                viewPets.SetRowCellValue(i, "dropoff_date", "00:00")
                viewPets.SetRowCellValue(i, "dropoff_time", "00:00")
            Next
            viewPets.Columns("dropoff").OptionsColumn.AllowEdit = False
            viewPets.Columns("dropoff_date").OptionsColumn.AllowEdit = False
            viewPets.Columns("dropoff_time").OptionsColumn.AllowEdit = False
            viewPets.Columns("dropoff_notes").OptionsColumn.AllowEdit = False
        Else
            If cmbDropoff.Properties.Items.Count = 1 Then
                MsgBox("There are no pickup/dropoff zones defined." & vbCrLf & vbCrLf _
                       & "Please define your zones and rates in System Setup first." & vbCrLf _
                       & "You can then edit your customer records to link to a zone.", MsgBoxStyle.Information)
                chkDropoff.Checked = False
                Exit Sub
            End If
            cmbDropoffStatus.Enabled = True
            cmbDropoff.Enabled = True
            cmbDropoff.SelectedIndex = 0
            For i = 1 To cmbDropoff.Properties.Items.Count - 1
                If lPickupNo = CInt(CType(cmbDropoff.Properties.Items(i), comboPair).Value) Then
                    cmbDropoff.SelectedIndex = i
                    Exit For
                End If
            Next

            For i = 0 To viewPets.RowCount - 1
                viewPets.SetRowCellValue(i, "dropoff", "Y")
                viewPets.SetRowCellValue(i, "dropoff_date", gBk.aPets(i).dEndDate)
                viewPets.SetRowCellValue(i, "dropoff_time", gBk.aPets(i).dEndTime)
            Next
            viewPets.Columns("dropoff").OptionsColumn.AllowEdit = True
            viewPets.Columns("dropoff_date").OptionsColumn.AllowEdit = True
            viewPets.Columns("dropoff_time").OptionsColumn.AllowEdit = True
            viewPets.Columns("dropoff_notes").OptionsColumn.AllowEdit = True
        End If

    End Sub

#Region "     Grid events     "
    ''' <summary>
    ''' Fires while a flag cell is being changed, before the new value is committed, so e.Value is
    ''' the new "Y" or "". Choosing "Y" fills that pet's booking start (pickup) or end (dropoff);
    ''' anything else writes the "00:00" marker. SetFocusedRowCellValue relies on the edited row
    ''' being the focused one, and e.RowHandle is used directly as the gBk.aPets index.
    ''' </summary>
    Private Sub viewPets_CellValueChanging(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles viewPets.CellValueChanging

        If e.Column.FieldName = "pickup" Then
            ' With the direction off, flag edits leave the dates alone.
            If chkPickup.Checked = False Then Exit Sub
            If e.Value = "Y" Then
                viewPets.SetFocusedRowCellValue("pickup_date", gBk.aPets(e.RowHandle).dStartDate)
                viewPets.SetFocusedRowCellValue("pickup_time", gBk.aPets(e.RowHandle).dStartTime)
            Else
                viewPets.SetFocusedRowCellValue("pickup_date", "00:00")
                viewPets.SetFocusedRowCellValue("pickup_time", "00:00")
            End If
        End If

        If e.Column.FieldName = "dropoff" Then
            If chkDropoff.Checked = False Then Exit Sub
            If e.Value = "Y" Then
                viewPets.SetFocusedRowCellValue("dropoff_date", gBk.aPets(e.RowHandle).dEndDate)
                viewPets.SetFocusedRowCellValue("dropoff_time", gBk.aPets(e.RowHandle).dEndTime)
            Else
                viewPets.SetFocusedRowCellValue("dropoff_date", "00:00")
                viewPets.SetFocusedRowCellValue("dropoff_time", "00:00")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Changes only the displayed text, so the "00:00" marker stays in the data and still reaches
    ''' gBk as-is on OK.
    ''' </summary>
    Private Sub viewPets_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles viewPets.CustomDrawCell
        If e.Column.FieldName = "pickup_date" Or e.Column.FieldName = "pickup_time" _
        Or e.Column.FieldName = "dropoff_date" Or e.Column.FieldName = "dropoff_time" Then
            If e.CellValue = "00:00" Then e.DisplayText = ""
        End If
    End Sub

    ''' <summary>
    ''' Draws both notes in the row preview strip below each row: pickup notes under the pickup
    ''' band, dropoff notes under the dropoff band. Example: a 300-pixel detail band and a 200-pixel
    ''' pickup band put pickup notes at X 300 and dropoff notes at X 500.
    ''' </summary>
    Private Sub viewPets_CustomDrawRowPreview(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectCustomDrawEventArgs) Handles viewPets.CustomDrawRowPreview
        Dim pos As Integer = 5
        Dim recPickupNotes As Rectangle = e.Bounds
        Dim recDropoffNotes As Rectangle = e.Bounds
        recPickupNotes.Width = viewPets.Bands("pickup").Width
        recDropoffNotes.Width = viewPets.Bands("dropoff").Width
        recPickupNotes.X = viewPets.Bands("detail").Width
        recDropoffNotes.X = viewPets.Bands("detail").Width + viewPets.Bands("pickup").Width
        e.Appearance.DrawString(e.Cache, CType(viewPets.GetRowCellValue(e.RowHandle, "pickup_notes"), String), recPickupNotes)
        e.Appearance.DrawString(e.Cache, CType(viewPets.GetRowCellValue(e.RowHandle, "dropoff_notes"), String), recDropoffNotes)
        ' Marks the preview as drawn so the grid skips its default preview text.
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Pushes each change straight into the focused cell so the row preview shows the text as it is
    ''' typed; the text reaches gBk only when OK runs. Any column other than pickup_notes is treated
    ''' as dropoff_notes.
    ''' </summary>
    Private Sub editExNotes_EditValueChanging(sender As System.Object, e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles editExNotes.EditValueChanging
        'Need to detect whether pickup or dropoff notes are being edited, and load the text 
        'into the correct field in the BK object.
        If viewPets.FocusedColumn.FieldName = "pickup_notes" Then
            viewPets.SetFocusedRowCellValue("pickup_notes", e.NewValue)
        Else
            viewPets.SetFocusedRowCellValue("dropoff_notes", e.NewValue)
        End If
    End Sub
#End Region

End Class
End Namespace
