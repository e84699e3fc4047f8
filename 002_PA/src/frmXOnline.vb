' Shows pending online submissions held in tblonline and lets the user delete one or turn it into
' a booking. Each submission is stored as many rows, one per ol_node/ol_value pair, sharing an
' ol_file key. pr_load_data folds those rows into one structOnlineRecord per file and passes each
' to pr_add_rec. pr_add_rec keeps the raw record in arRecs and a text-only display row in
' arOnline, and arOnline is the grid's data source. Delete and convert both remove every row of
' the focused file, reload everything, then restore the grid's scroll and focus.
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base

Namespace PA
Public Class frmXOnline
    ''' <summary>
    ''' Display rows bound to gcOnline; arRecs below holds the matching raw records, and
    ''' pr_load_data always clears and refills both together.
    ''' </summary>
    Dim arOnline As New ArrayList
    Dim arRecs As New ArrayList

    ''' <summary>
    ''' One grid row per file, each property holding multi-line text; the grid reads ol_file by
    ''' name, so renaming a property breaks GetFocusedRowCellValue("ol_file") and the lookup in
    ''' mnuConvert_ItemClick.
    ''' </summary>
    Private Class c_online
        Private _ol_file As String
        Private _customer As String
        Private _emergency As String
        Private _vet As String
        Private _booking As String
        Private _pet1 As String
        Private _pet2 As String
        Private _pet3 As String

        Public Property ol_file
            Get
                Return _ol_file
            End Get
            Set(ByVal value)
                _ol_file = value
            End Set
        End Property
        Public Property customer
            Get
                Return _customer
            End Get
            Set(ByVal value)
                _customer = value
            End Set
        End Property
        Public Property emergency
            Get
                Return _emergency
            End Get
            Set(ByVal value)
                _emergency = value
            End Set
        End Property
        Public Property vet
            Get
                Return _vet
            End Get
            Set(ByVal value)
                _vet = value
            End Set
        End Property
        Public Property booking
            Get
                Return _booking
            End Get
            Set(ByVal value)
                _booking = value
            End Set
        End Property
        Public Property pet1
            Get
                Return _pet1
            End Get
            Set(ByVal value)
                _pet1 = value
            End Set
        End Property
        Public Property pet2
            Get
                Return _pet2
            End Get
            Set(ByVal value)
                _pet2 = value
            End Set
        End Property
        Public Property pet3
            Get
                Return _pet3
            End Get
            Set(ByVal value)
                _pet3 = value
            End Set
        End Property
    End Class

    Private Sub frmXOnline_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' *** Save Form Position ***
        inifile.pr_save_form(Me)

        ' The empty key must match the one passed to pr_load_grid in Load so the saved layout is
        ' found again.
        inifile.pr_save_grid(Me, viewOnline, "")

        Me.Dispose()
    End Sub
    Private Sub frmXOnline_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' *** Load Form Position ***
        inifile.pr_load_form(Me)

        ' *** Grid Layout ***
        inifile.pr_load_grid(Me, viewOnline, "")

        ' *** Load Data ***
        pr_load_data()
    End Sub
    ''' <summary>
    ''' Rebuilds both lists from the database and rebinds the grid; called on load and after every
    ''' delete or conversion.
    ''' </summary>
    Private Sub pr_load_data()
        Dim str_sql As String
        Dim dr As OleDb.OleDbDataReader
        Dim packet As online.structOnlineRecord
        Dim old_file As String

        Cursor = Cursors.WaitCursor

        ' *** Get Details ***
        str_sql = "select * from tblonline order by ol_file"
        ' The order by ol_file is required: the loop relies on all rows of one file arriving
        ' together and starts a new record whenever the file changes.
        dr = common.fn_select(str_sql)

        ' *** Clear Array ***
        arOnline.Clear()
        arRecs.Clear()

        ' An empty old_file means no record has been started yet.
        packet = Nothing
        old_file = ""
        Do While dr.Read()

            ' *** Different Record ***
            If dr("ol_file") <> old_file Then
                If old_file <> "" Then pr_add_rec(packet)
                ' Clearing the record before filling it stops values from the previous file
                ' leaking into a file that lacks some nodes.
                packet = Nothing
                old_file = dr("ol_file")
                packet.file = dr("ol_file")
            End If

            ' Nodes not listed here are ignored; a repeated node overwrites the earlier value.
            Select Case dr("ol_node")
                Case "name" : packet.name = dr("ol_value")
                Case "addressline1" : packet.addressline1 = dr("ol_value")
                Case "addressline2" : packet.addressline2 = dr("ol_value")
                Case "city" : packet.city = dr("ol_value")
                Case "county" : packet.county = dr("ol_value")
                Case "postcode" : packet.postcode = dr("ol_value")
                Case "telephone" : packet.telephone = dr("ol_value")
                Case "email" : packet.email = dr("ol_value")
                Case "emcontact" : packet.emcontact = dr("ol_value")
                Case "emtelephone" : packet.emtelephone = dr("ol_value")
                Case "marketingsource" : packet.marketingsource = dr("ol_value")
                Case "vetname" : packet.vetname = dr("ol_value")
                Case "vettelephone" : packet.vettelephone = dr("ol_value")
                Case "startdate" : packet.startdate = dr("ol_value")
                Case "enddate" : packet.enddate = dr("ol_value")
                ' The "collection" and "return" nodes feed pickup and dropoff, which pr_add_rec
                ' tests against the text "on".
                Case "collection" : packet.pickup = dr("ol_value")
                Case "return" : packet.dropoff = dr("ol_value")
                Case "grooming" : packet.grooming = dr("ol_value")
                Case "petname1" : packet.petname1 = dr("ol_value")
                Case "petbreed1" : packet.petbreed1 = dr("ol_value")
                Case "petsex1" : packet.petsex1 = dr("ol_value")
                Case "petage1" : packet.petage1 = dr("ol_value")
                Case "pethair1" : packet.pethair1 = dr("ol_value")
                Case "petcolour1" : packet.petcolour1 = dr("ol_value")
                Case "petkennelcough1" : packet.petkennelcough1 = dr("ol_value")
                Case "petvaccine1" : packet.petvaccine1 = dr("ol_value")
                Case "petname2" : packet.petname2 = dr("ol_value")
                Case "petbreed2" : packet.petbreed2 = dr("ol_value")
                Case "petsex2" : packet.petsex2 = dr("ol_value")
                Case "petage2" : packet.petage2 = dr("ol_value")
                Case "pethair2" : packet.pethair2 = dr("ol_value")
                Case "petcolour2" : packet.petcolour2 = dr("ol_value")
                Case "petkennelcough2" : packet.petkennelcough2 = dr("ol_value")
                Case "petvaccine2" : packet.petvaccine2 = dr("ol_value")
                Case "petname3" : packet.petname3 = dr("ol_value")
                Case "petbreed3" : packet.petbreed3 = dr("ol_value")
                Case "petsex3" : packet.petsex3 = dr("ol_value")
                Case "petage3" : packet.petage3 = dr("ol_value")
                Case "pethair3" : packet.pethair3 = dr("ol_value")
                Case "petcolour3" : packet.petcolour3 = dr("ol_value")
                Case "petkennelcough3" : packet.petkennelcough3 = dr("ol_value")
                Case "petvaccine3" : packet.petvaccine3 = dr("ol_value")
            End Select
        Loop

        ' The loop only flushes on a change of file, so the last group is added here; an empty
        ' table adds nothing.
        If old_file <> "" Then pr_add_rec(packet)

        ' The reader is closed only after the last record is flushed, because every field read
        ' comes from it.
        dr.Close()

        ' *** Assign to Grid ***
        gcOnline.DataSource = Nothing
        ' Clearing the source first makes the grid rebind to the same ArrayList instance after its
        ' contents changed.
        gcOnline.DataSource = arOnline

        Cursor = Cursors.Default

        ' Counts rows in the view, so any active grid filter is reflected.
        ssRows.Caption = "Rows: " & viewOnline.RowCount
    End Sub
    ''' <summary>
    ''' Turns one raw record into display text and appends it to both lists at the same position.
    ''' </summary>
    Private Sub pr_add_rec(ByVal rec As online.structOnlineRecord)
        ' *** Add Record ***
        Dim customer As New c_online

        customer.ol_file = rec.file
        customer.customer &= rec.name & vbCrLf
        customer.customer &= rec.addressline1 & vbCrLf
        customer.customer &= rec.addressline2 & vbCrLf
        customer.customer &= rec.city & vbCrLf
        ' County and postcode share one line, separated by a space.
        customer.customer &= rec.county & " "
        customer.customer &= rec.postcode & vbCrLf
        customer.customer &= rec.telephone & vbCrLf
        customer.customer &= rec.email & vbCrLf
        customer.customer &= "[" & rec.marketingsource & "]"
        customer.emergency &= rec.emcontact & vbCrLf
        customer.emergency &= rec.emtelephone
        customer.vet &= rec.vetname & vbCrLf
        customer.vet &= rec.vettelephone
        customer.booking &= rec.startdate & vbCrLf
        customer.booking &= rec.enddate & vbCrLf
        ' Each option keeps its line even when off, so the layout stays fixed; with only pickup
        ' and grooming "on" the text reads start, end, "Pick-up", an empty line, "Grooming".
        customer.booking &= IIf(rec.pickup = "on", "Pick-up", "") & vbCrLf
        customer.booking &= IIf(rec.dropoff = "on", "Drop-off", "") & vbCrLf
        customer.booking &= IIf(rec.grooming = "on", "Grooming", "")

        ' A pet column is filled only when that pet has a name; its optional details appear as
        ' labelled lines only when present.
        If rec.petname1 <> "" Then
            customer.pet1 &= rec.petname1 & vbCrLf
            customer.pet1 &= rec.petbreed1 & vbCrLf
            customer.pet1 &= rec.petsex1 & vbCrLf
            If rec.petage1 <> "" Then customer.pet1 &= "Age=" & rec.petage1 & vbCrLf
            If rec.pethair1 <> "" Then customer.pet1 &= "Hair=" & rec.pethair1 & vbCrLf
            If rec.petcolour1 <> "" Then customer.pet1 &= "Colour=" & rec.petcolour1 & vbCrLf
            If rec.petkennelcough1 <> "" Then customer.pet1 &= "Kennel Cough=" & rec.petkennelcough1 & vbCrLf
            If rec.petvaccine1 <> "" Then customer.pet1 &= "Vaccine=" & rec.petvaccine1
        End If

        If rec.petname2 <> "" Then
            customer.pet2 &= rec.petname2 & vbCrLf
            customer.pet2 &= rec.petbreed2 & vbCrLf
            customer.pet2 &= rec.petsex2 & vbCrLf
            If rec.petage2 <> "" Then customer.pet2 &= "Age=" & rec.petage2 & vbCrLf
            If rec.pethair2 <> "" Then customer.pet2 &= "Hair=" & rec.pethair2 & vbCrLf
            If rec.petcolour2 <> "" Then customer.pet2 &= "Colour=" & rec.petcolour2 & vbCrLf
            If rec.petkennelcough2 <> "" Then customer.pet2 &= "Kennel Cough=" & rec.petkennelcough2 & vbCrLf
            If rec.petvaccine2 <> "" Then customer.pet2 &= "Vaccine=" & rec.petvaccine2
        End If

        If rec.petname3 <> "" Then
            customer.pet3 &= rec.petname3 & vbCrLf
            customer.pet3 &= rec.petbreed3 & vbCrLf
            customer.pet3 &= rec.petsex3 & vbCrLf
            If rec.petage3 <> "" Then customer.pet3 &= "Age=" & rec.petage3 & vbCrLf
            If rec.pethair3 <> "" Then customer.pet3 &= "Hair=" & rec.pethair3 & vbCrLf
            If rec.petcolour3 <> "" Then customer.pet3 &= "Colour=" & rec.petcolour3 & vbCrLf
            If rec.petkennelcough3 <> "" Then customer.pet3 &= "Kennel Cough=" & rec.petkennelcough3 & vbCrLf
            If rec.petvaccine3 <> "" Then customer.pet3 &= "Vaccine=" & rec.petvaccine3
        End If

        ' Both lists grow together, so arOnline and arRecs hold the same files in the same order.
        arOnline.Add(customer)
        arRecs.Add(rec)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Removes every tblonline row of the focused file once there is a selection, the delete
    ''' permission passes and the user confirms.
    ''' </summary>
    Private Sub mnuDelete_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDelete.ItemClick
        Dim row_index As Integer
        Dim top_index As Integer

        If viewOnline.SelectedRowsCount = 0 Then Exit Sub
        If common.fn_access_allowed(common.access_index.C_ACCESS_BOOKINGS_DELETE, True) = False Then Exit Sub
        If MsgBox("Do you really want to delete this?", vbQuestion + vbYesNo) = vbNo Then Exit Sub

        ' *** Delete Record ***
        common.fn_sql_write("delete from tblonline where ol_file='" & Replace(CStr(viewOnline.GetFocusedRowCellValue("ol_file")), "'", "''") & "'")

        ' *** Refresh DataSet ***
        top_index = viewOnline.TopRowIndex
        row_index = viewOnline.FocusedRowHandle

        pr_load_data()

        ' *** Reset Focus ***
        viewOnline.FocusedRowHandle = row_index
        viewOnline.TopRowIndex = top_index
    End Sub

    Private Sub viewOnline_RowClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles viewOnline.RowClick
        ' A double-click runs the convert action; passing Nothing is fine because that handler
        ' never reads its event argument.
        If e.Clicks = 2 Then mnuConvert_ItemClick(sender, Nothing)
    End Sub

    ''' <summary>
    ''' Hands the focused file's raw record to the booking dialog through online.gOnlineRec with
    ''' gOnlineAddBooking set, and removes the submission only if the dialog returns OK.
    ''' </summary>
    Private Sub mnuConvert_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuConvert.ItemClick
        Dim n As Integer
        Dim top_index As Integer
        Dim row_index As Integer

        If viewOnline.SelectedRowsCount = 0 Then Exit Sub
        If common.fn_access_allowed(common.access_index.C_ACCESS_BOOKINGS_EDIT, True) = False Then Exit Sub

        ' *** Online Booking ***
        For n = 0 To arRecs.Count - 1
            Dim rec As online.structOnlineRecord = arRecs(n)
            If rec.file = viewOnline.GetFocusedRowCellValue("ol_file") Then
                online.gOnlineRec = arRecs(n)
                Exit For
            End If
        Next

        ' The flag is set only for the length of the dialog call and is cleared below whatever the
        ' dialog returns.
        online.gOnlineAddBooking = True

        ' On OK the submission is removed and the grid reloaded in the same way as the delete
        ' action.
        If (common.pr_booking("Add", "Boarding", -1, 0, #1/1/1970#, #1/1/1970#, "") = Windows.Forms.DialogResult.OK) Then
            ' *** Delete Record ***
            common.fn_sql_write("delete from tblonline where ol_file='" & Replace(CStr(viewOnline.GetFocusedRowCellValue("ol_file")), "'", "''") & "'")

            ' *** Refresh DataSet ***
            top_index = viewOnline.TopRowIndex
            row_index = viewOnline.FocusedRowHandle

            pr_load_data()

            ' *** Reset Focus ***
            viewOnline.FocusedRowHandle = row_index
            viewOnline.TopRowIndex = top_index
        End If

        online.gOnlineAddBooking = False
    End Sub

    Private Sub gcOnline_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcOnline.MouseDown
        ' A right-click shows the "barMenu" context menu for the grid position under the mouse.
        If e.Button = MouseButtons.Right Then common.DoShowMenu(viewOnline.CalcHitInfo(New Point(e.X, e.Y)), viewOnline, BarManager1, "barMenu")
    End Sub
End Class
End Namespace
