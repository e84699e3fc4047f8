Namespace PA
Partial Public Class frmXMainToDo
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Refresh"

    Public Sub pr_refresh_all()
        Dim rdr As OleDb.OleDbDataReader

        bLoaded = False
        ' the services list is rebuilt from setup; an item's value and description are its code
        bIgnoreServices = True
        lstTodayServices.Items.Clear()
        rdr = fn_select("select srv_code from tblservice order by srv_position")
        Do While rdr.Read
            lstTodayServices.Items.Add(rdr("srv_code"), CStr(rdr("srv_code")), CheckState.Unchecked, True)
        Loop
        rdr.Close()
        bIgnoreServices = False
        ' the report items get the output menu (Preview / Email / Print / Print x 2) that PopupPrint_BeforePopup serves
        For Each mnu As DevExpress.XtraBars.BarButtonItem In New DevExpress.XtraBars.BarButtonItem() {mnuTasksPreviewTasks, mnuPickupPreviewPickup, mnuServicesPreviewServices, mnuMovementsPreviewMovement}
            mnu.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
            mnu.ActAsDropDown = True
            mnu.DropDownControl = PopupPrint
        Next
        bLoaded = True
        pr_refresh_gridstyle()
        pr_refresh()
    End Sub

    'every date range starts at today; then the services list and the selected tab are loaded
    Private Sub frmXMainToDo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dtpPickup.DateTime = Date.Today : dtpPickup2.DateTime = Date.Today
        dtpServices.DateTime = Date.Today : dtpServices2.DateTime = Date.Today
        dtpMovements.DateTime = Date.Today : dtpMovements2.DateTime = Date.Today : schTasks.Start = Date.Today
        pr_refresh_all()
    End Sub

    Public Sub pr_refresh_gridstyle()
        gScheme.LoadScheme(gGridStyle, viewServices)
        gScheme.LoadScheme(gGridStyle, viewMovements)
        gScheme.LoadScheme(gGridStyle, viewPickup)
    End Sub

    'reloads the selected tab
    Public Sub pr_refresh()
        tabToDo_SelectedPageChanged(Nothing, Nothing)
    End Sub

    ' sender and e are not read, so Nothing may be passed for both.
    Private Sub tabToDo_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles tabToDo.SelectedPageChanged
        gScreenSection = tabToDo.SelectedTabPage.Text
        Select Case tabToDo.SelectedTabPage.Name
            Case "tabtasks" : pr_load_todo_tasks()
            Case "tabtransport" : pr_load_todo_pickup()
            Case "tabservices" : pr_load_todo_services()
            Case "tabmovements" : pr_load_todo_movements()
        End Select
    End Sub

#End Region

#Region "Tasks"

    Private Sub pr_load_todo_tasks()
        Dim rdr As OleDb.OleDbDataReader

        If Not Visible Then Exit Sub

        ' pickup and dropoff tasks are coloured by their service numbers
        iPickupSrvNo = 0
        iDropoffSrvNo = 0
        rdr = fn_select_param("select srv_no, srv_code from tblservice where srv_code in (?, ?)", C_SERVICE_PICKUP, C_SERVICE_DROPOFF)
        Do While rdr.Read
            If rdr("srv_code") = C_SERVICE_PICKUP Then iPickupSrvNo = rdr("srv_no")
            If rdr("srv_code") = C_SERVICE_DROPOFF Then iDropoffSrvNo = rdr("srv_no")
        Loop
        rdr.Close()

        pr_load_scheduler_new()

    End Sub

    'binds tblscheduletask to the scheduler; the data set and its adapter are kept in the form
    Private Sub pr_load_scheduler_new()
        Dim cmd As New OleDb.OleDbCommand("select * from tblscheduletask", gConn)

        If gConn.State <> ConnectionState.Open Then gConn.Open()
        adapterTask = New OleDb.OleDbDataAdapter(cmd)
        dataSetTask = New DataSet
        adapterTask.Fill(dataSetTask)

        With SchedulerStorage1.Appointments
            .Mappings.AllDay = "AllDay"
            .Mappings.Description = "Description"
            .Mappings.End = "EndTime"
            .Mappings.Label = "Label"
            .Mappings.Location = "Location"
            .Mappings.RecurrenceInfo = "RecurrenceInfo"
            .Mappings.ReminderInfo = "ReminderInfo"
            .Mappings.ResourceId = "ResourceID"
            .Mappings.Start = "StartTime"
            .Mappings.Status = "Status"
            .Mappings.Subject = "Subject"
            .Mappings.Type = "EventType"
            ' the booking keys of a task, read with GetValue(SchedulerStorage1, "tsk_...")
            If .CustomFieldMappings.Count = 0 Then
                .CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("tsk_bk_no", "tsk_bk_no"))
                .CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("tsk_cust_no", "tsk_cust_no"))
                .CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("tsk_pet_no", "tsk_pet_no"))
                .CustomFieldMappings.Add(New DevExpress.XtraScheduler.AppointmentCustomFieldMapping("tsk_srv_no", "tsk_srv_no"))
            End If
            .DataSource = Nothing
            .DataSource = dataSetTask.Tables(0)
        End With

        ssRows.Caption = "Tasks: " & dataSetTask.Tables(0).Rows.Count
    End Sub

#End Region

#Region "Transport"

    'one row per pet and day of pickup (or dropoff) between the two dates
    Private Sub pr_load_todo_pickup()
        Dim rdr As OleDb.OleDbDataReader
        Dim rec As Record

        If Not Visible Then Exit Sub

        arPickup = New ArrayList
        rdr = fn_select(fn_sql_transport(dtpPickup.DateTime, dtpPickup2.DateTime, rgPickup.EditValue) & " order by transport_date, cust_surname, pet_name")
        Do While rdr.Read
            rec = New Record
            rec.bk_no = rdr("bk_no")
            rec.cust_no = rdr("cust_no")
            rec.pet_no = rdr("pet_no")
            rec.pet_name = rdr("pet_name")
            rec.spec_desc = rdr("spec_desc")
            rec.breed_desc = rdr("breed_desc")
            rec.transport_date = rdr("transport_date")
            rec.transport_time = rdr("transport_time")
            rec.transport_status = rdr("transport_status")
            rec.transport_notes = IIf(IsDBNull(rdr("sn_notes")), "", rdr("sn_notes"))
            rec.address = fn_join(", ", rdr("cust_addr1"), rdr("cust_addr2"), rdr("cust_addr2a"), rdr("cust_addr2b"), rdr("cust_addr3"), rdr("cust_postcode"))
            rec.phone = fn_join(vbNewLine, rdr("cust_telno_home"), rdr("cust_telno_work"), rdr("cust_telno_mobile"), rdr("cust_telno_mobile2"))
            rec.contact = fn_join(vbNewLine, fn_join(" ", rdr("cust_contact_name"), rdr("cust_contact_telno")), fn_join(" ", rdr("cust_contact2_name"), rdr("cust_contact2_telno")))
            arPickup.Add(rec)
        Loop
        rdr.Close()

        gcPickup.DataSource = Nothing
        gcPickup.DataSource = arPickup
        ssRows.Caption = "Rows: " & viewPickup.RowCount
    End Sub

    'joins the non-empty parts, e.g. ("High St", "", "Town") with ", " gives "High St, Town"
    Private Function fn_join(ByVal sSep As String, ByVal ParamArray aParts() As Object) As String
        Dim s As String = ""
        For Each o As Object In aParts
            If Not IsDBNull(o) AndAlso Trim(CStr(o)) <> "" Then
                If s <> "" Then s &= sSep
                s &= Trim(CStr(o))
            End If
        Next
        Return s
    End Function

#End Region

End Class
End Namespace
