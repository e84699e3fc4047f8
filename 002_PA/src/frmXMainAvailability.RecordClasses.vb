' Holds the availability form's record types and the handlers that tie its scheduler, grids and
' filter controls together. AvailOthers, cResource and AvailBoard are plain per-date or
' per-resource holders that start at zero or empty values. The filter popup drives the main flow:
' ticking animals refills the run type and size lists, and closing the popup builds the filter
' fields and reloads the data. Other handlers format appointment text and tooltips, pick the
' scheduler grouping, show grid context menus, toggle the date navigator and open the run
' allocation dialog for the selected date range.
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Drawing

Namespace PA
Partial Public Class frmXMainAvailability
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Row holder for one date's figures. The properties have no As clause, so they are typed
    ''' Object, and an assigned value is converted to the backing field's type when stored.
    ''' </summary>
    Private Class AvailOthers

        ''' <summary>
        ''' Set only through the constructor or the avail_date property. Every other field starts at
        ''' zero or an empty string until a caller fills it.
        ''' </summary>
        Private _avail_date As Date
        Private _name As String
        Private _progress As Integer
        Private _places As Integer
        Private _taken As Integer
        Private _free As Integer
        Private _key As Integer

        Sub New(ByVal ipDate As Date)

            Me._avail_date = ipDate
            Me._name = ""
            Me._progress = 0
            Me._places = 0
            Me._taken = 0
            Me._free = 0
            Me._key = 0

        End Sub

        Public Property avail_date()
            Get
                Return Me._avail_date
            End Get
            Set(ByVal value)
                Me._avail_date = value
            End Set
        End Property
        Public Property name()
            Get
                Return Me._name
            End Get
            Set(ByVal value)
                Me._name = value
            End Set
        End Property
        Public Property places()
            Get
                Return Me._places
            End Get
            Set(ByVal value)
                Me._places = value
            End Set
        End Property
        Public Property taken()
            Get
                Return Me._taken
            End Get
            Set(ByVal value)
                Me._taken = value
            End Set
        End Property
        Public Property free()
            Get
                Return Me._free
            End Get
            Set(ByVal value)
                Me._free = value
            End Set
        End Property
        Public Property progress()
            Get
                Return Me._progress
            End Get
            Set(ByVal value)
                Me._progress = value
            End Set
        End Property
        Public Property key()
            Get
                Return Me._key
            End Get
            Set(ByVal value)
                Me._key = value
            End Set
        End Property

    End Class
    ''' <summary>
    ''' Resource entry built in one step from number, description and start and end times. Only the
    ''' number and the description are exposed as properties.
    ''' </summary>
    Private Class cResource

        Private _res_no As Integer
        Private _res_desc As String
        Private _res_start_time As String
        Private _res_end_time As String

        Sub New(ByVal newResNo As Integer, ByVal newResDesc As String, ByVal newResStartTime As String, ByVal newResEndTime As String)

            Me._res_no = newResNo
            Me._res_desc = newResDesc
            Me._res_start_time = newResStartTime
            Me._res_end_time = newResEndTime

        End Sub ' New

        Public Property res_no()
            Get
                Return Me._res_no
            End Get
            Set(ByVal value)
                Me._res_no = value
            End Set
        End Property
        Public Property res_desc()
            Get
                Return Me._res_desc
            End Get
            Set(ByVal value)
                Me._res_desc = value
            End Set
        End Property

    End Class
    ''' <summary>
    ''' Board row for one date, with separate day and night counters for allocated runs, unallocated
    ''' pets, free runs and pets present. The constructor sets every count to zero and the three
    ''' text flags to empty, so a new row shows a date with no activity.
    ''' </summary>
    Public Class AvailBoard

        Private _avail_date As Date
        Private _alloc_runs As Integer
        Private _progress As Integer
        Private _alloc_runs_night As Integer
        Private _unalloc_pets As Integer
        Private _unalloc_pets_night As Integer
        Private _total_runs As Integer
        Private _free_runs As Integer
        Private _free_runs_night As Integer
        Private _pets_in As Integer
        Private _pets_out As Integer
        Private _pets_here As Integer
        Private _pets_here_night As Integer
        ''' <summary>
        ''' The peak, holiday and online flags are kept as strings, not booleans, and start empty.
        ''' </summary>
        Private _peak As String
        Private _holiday As String
        Private _online As String
        Sub New(ByVal ipDate As Date)

            Me._avail_date = ipDate
            Me._alloc_runs = 0
            Me._progress = 0
            Me._alloc_runs_night = 0
            Me._unalloc_pets = 0
            Me._unalloc_pets_night = 0
            Me._total_runs = 0
            Me._free_runs = 0
            Me._free_runs_night = 0
            Me._pets_in = 0
            Me._pets_out = 0
            Me._pets_here = 0
            Me._pets_here_night = 0
            Me._peak = ""
            Me._holiday = ""
            Me._online = ""

        End Sub

        Public Property avail_date()
            Get
                Return Me._avail_date
            End Get
            Set(ByVal value)
                Me._avail_date = value
            End Set
        End Property
        Public Property alloc_runs()
            Get
                Return Me._alloc_runs
            End Get
            Set(ByVal value)
                Me._alloc_runs = value
            End Set
        End Property
        Public Property progress()
            Get
                Return Me._progress
            End Get
            Set(ByVal value)
                Me._progress = value
            End Set
        End Property
        Public Property alloc_runs_night()
            Get
                Return Me._alloc_runs_night
            End Get
            Set(ByVal value)
                Me._alloc_runs_night = value
            End Set
        End Property
        Public Property unalloc_pets()
            Get
                Return Me._unalloc_pets
            End Get
            Set(ByVal value)
                Me._unalloc_pets = value
            End Set
        End Property
        Public Property unalloc_pets_night()
            Get
                Return Me._unalloc_pets_night
            End Get
            Set(ByVal value)
                Me._unalloc_pets_night = value
            End Set
        End Property
        Public Property total_runs()
            Get
                Return Me._total_runs
            End Get
            Set(ByVal value)
                Me._total_runs = value
            End Set
        End Property
        Public Property free_runs()
            Get
                Return Me._free_runs
            End Get
            Set(ByVal value)
                Me._free_runs = value
            End Set
        End Property
        Public Property free_runs_night()
            Get
                Return Me._free_runs_night
            End Get
            Set(ByVal value)
                Me._free_runs_night = value
            End Set
        End Property
        Public Property pets_in()
            Get
                Return Me._pets_in
            End Get
            Set(ByVal value)
                Me._pets_in = value
            End Set
        End Property
        Public Property pets_out()
            Get
                Return Me._pets_out
            End Get
            Set(ByVal value)
                Me._pets_out = value
            End Set
        End Property
        Public Property pets_here()
            Get
                Return Me._pets_here
            End Get
            Set(ByVal value)
                Me._pets_here = value
            End Set
        End Property
        Public Property pets_here_night()
            Get
                Return Me._pets_here_night
            End Get
            Set(ByVal value)
                Me._pets_here_night = value
            End Set
        End Property
        Public Property peak()
            Get
                Return Me._peak
            End Get
            Set(ByVal value)
                Me._peak = value
            End Set
        End Property
        Public Property holiday()
            Get
                Return Me._holiday
            End Get
            Set(ByVal value)
                Me._holiday = value
            End Set
        End Property
        Public Property online()
            Get
                Return Me._online
            End Get
            Set(ByVal value)
                Me._online = value
            End Set
        End Property

    End Class


    ''' <summary>
    ''' Builds the tooltip for a hovered appointment. The title uses the same "Subject (surname) -
    ''' breed" form as the appointment text set in InitAppointmentDisplayText. The body is the
    ''' description plus a contact block, and an exception is ignored, so the tooltip keeps whatever
    ''' was set before it.
    ''' </summary>
    Private Sub tt_BeforeShow(sender As Object, e As DevExpress.Utils.ToolTipControllerShowEventArgs) Handles tt.BeforeShow
        Try

            Dim t As DevExpress.Utils.ToolTipController = sender
            ' ActiveObject is converted to AppointmentViewInfo; the Nothing check skips all
            ' formatting when nothing is hovered.
            Dim dvi As AppointmentViewInfo = t.ActiveObject
            If Not (dvi Is Nothing) Then
                Dim homeTelno1, homeTelno2 As String
                e.IconType = DevExpress.Utils.ToolTipIconType.Information
                e.Title = dvi.Appointment.Subject & " (" & dvi.Appointment.GetValue(SchedulerStorage1, "cust_surname") & ") - " & dvi.Appointment.GetValue(SchedulerStorage1, "breed_desc")
                ' Each non-empty phone number adds its own line, e.g. only a home and a mobile
                ' number give "Home (...)" and "Mobile 1 (...)" lines, and empty ones add nothing.
                Dim sTelList As String = ""
                homeTelno2 = dvi.Appointment.GetValue(SchedulerStorage1, "cust_telno_home")
                If homeTelno2 <> "" Then sTelList = sTelList & vbNewLine & "Home (" & homeTelno2 & ") "
                homeTelno2 = dvi.Appointment.GetValue(SchedulerStorage1, "cust_telno_work")
                If homeTelno2 <> "" Then sTelList = sTelList & vbNewLine & "Work (" & homeTelno2 & ") "
                homeTelno2 = dvi.Appointment.GetValue(SchedulerStorage1, "cust_telno_mobile")
                If homeTelno2 <> "" Then sTelList = sTelList & vbNewLine & "Mobile 1 (" & homeTelno2 & ") "
                homeTelno2 = dvi.Appointment.GetValue(SchedulerStorage1, "cust_telno_mobile2")
                If homeTelno2 <> "" Then sTelList = sTelList & vbNewLine & "Mobile 2 (" & homeTelno2 & ") "

                ' Each contact is a name and number pair with three cases: both present gives
                ' "name : number", and either one alone gives just that value. When both are empty
                ' no line is added.
                homeTelno1 = dvi.Appointment.GetValue(SchedulerStorage1, "cust_contact_name")
                homeTelno2 = dvi.Appointment.GetValue(SchedulerStorage1, "cust_contact_telno")
                If homeTelno1 <> "" And homeTelno2 <> "" Then sTelList = sTelList & vbNewLine & "Contact1 (" & homeTelno1 & " : " & homeTelno2 & ") "
                If homeTelno1 <> "" And homeTelno2 = "" Then sTelList = sTelList & vbNewLine & "Contact1 (" & homeTelno1 & ") "
                If homeTelno1 = "" And homeTelno2 <> "" Then sTelList = sTelList & vbNewLine & "Contact1 (" & homeTelno2 & ") "

                homeTelno1 = dvi.Appointment.GetValue(SchedulerStorage1, "cust_contact2_name")
                homeTelno2 = dvi.Appointment.GetValue(SchedulerStorage1, "cust_contact2_telno")
                If homeTelno1 <> "" And homeTelno2 <> "" Then sTelList = sTelList & vbNewLine & "Contact2 (" & homeTelno1 & " : " & homeTelno2 & ") "
                If homeTelno1 <> "" And homeTelno2 = "" Then sTelList = sTelList & vbNewLine & "Contact2 (" & homeTelno1 & ") "
                If homeTelno1 = "" And homeTelno2 <> "" Then sTelList = sTelList & vbNewLine & "Contact2 (" & homeTelno2 & ") "

                e.ToolTip = dvi.Appointment.Description
                ' The "Contact:" heading and a blank line are added only when at least one phone
                ' or contact line exists; otherwise the tooltip is the description alone.
                If sTelList <> "" Then e.ToolTip = e.ToolTip & vbNewLine & vbNewLine & "Contact: " & sTelList

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Date navigator whose selection hooks return the requested start and end unchanged, so the
    ''' range the user drags is kept as is.
    ''' </summary>
    Public Class MyDateNavigator
            Inherits DateNavigator

            Public Sub New()
                MyBase.New()
            End Sub

            Protected Overrides Function AdjustSelectionEnd(ByVal start As DateTime, ByVal [end] As DateTime) As DateTime
                Return [end]
            End Function

            Protected Overrides Function AdjustSelectionStart(ByVal start As DateTime, ByVal [end] As DateTime) As DateTime
                Return start
            End Function
        End Class

    Private Sub SchedulerControl1_VisibleIntervalChanged(sender As Object, e As EventArgs) Handles SchedulerControl1.VisibleIntervalChanged
    End Sub

    ''' <summary>
    ''' Only a right click acts. The grid hit info at the cursor goes to the shared menu routine,
    ''' and the data is reloaded after it returns.
    ''' </summary>
    Private Sub gcAvail_MouseDown(sender As Object, e As MouseEventArgs) Handles gcAvail.MouseDown
        If e.Button <> MouseButtons.Right Then Exit Sub
        common.DoShowMenu(viewAvail.CalcHitInfo(New Point(e.X, e.Y)), viewAvail, Nothing, "")
        pr_refresh_data()
    End Sub

    ''' <summary>
    ''' Same right-click menu and reload as the availability grid, using the other grid's view.
    ''' </summary>
    Private Sub gcOthers_MouseDown(sender As Object, e As MouseEventArgs) Handles gcOthers.MouseDown
        If e.Button <> MouseButtons.Right Then Exit Sub
        common.DoShowMenu(viewOthers.CalcHitInfo(New Point(e.X, e.Y)), viewOthers, Nothing, "")
        pr_refresh_data()
    End Sub

    ''' <summary>
    ''' Appointment caption, e.g. subject "Rex", surname "Smith" and breed "Collie" give "Rex
    ''' (Smith) - Collie"; it matches the tooltip title.
    ''' </summary>
    Private Sub SchedulerControl1_InitAppointmentDisplayText(sender As Object, e As AppointmentDisplayTextEventArgs) Handles SchedulerControl1.InitAppointmentDisplayText
        e.Text = (e.Appointment.Subject & " (" & e.Appointment.GetValue(SchedulerStorage1, "cust_surname") & ") - " & e.Appointment.GetValue(SchedulerStorage1, "breed_desc"))

    End Sub


    ''' <summary>
    ''' Index 1 groups by date and index 2 by resource; any other index, including 0 or -1 for no
    ''' choice, turns grouping off.
    ''' </summary>
    Private Sub cmbGroup_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbGroup.SelectedIndexChanged

        If cmbGroup.SelectedIndex = 1 Then
            SchedulerControl1.GroupType = SchedulerGroupType.Date
        ElseIf cmbGroup.SelectedIndex = 2 Then
            SchedulerControl1.GroupType = SchedulerGroupType.Resource
        Else
            SchedulerControl1.GroupType = SchedulerGroupType.None
        End If
    End Sub
    Private Sub btnAdd_Click(sender As Object, e As EventArgs)
        pr_add_appointment(Nothing)
    End Sub
    ''' <summary>
    ''' Reads the state from the toggle label's text. "&lt;&lt;&lt;" hides the navigator panel and
    ''' widens the grid to the panel's right edge, and any other text shows the panel and ends the
    ''' grid 4 pixels left of it.
    ''' </summary>
    Private Sub pr_show_hide_date_nav()

        If lblShowHide.Text = "<<<" Then
            sfNavBoard.Visible = False
            gcAvail.Width = sfNavBoard.Location.X + sfNavBoard.Width

        Else
            sfNavBoard.Visible = True
            gcAvail.Width = sfNavBoard.Location.X - 4
        End If

    End Sub

    ''' <summary>
    ''' Flips the label between "&gt;&gt;&gt;" and "&lt;&lt;&lt;" before applying the layout,
    ''' because pr_show_hide_date_nav reads the new text.
    ''' </summary>
    Private Sub lblShowHide_Click(sender As Object, e As EventArgs) Handles lblShowHide.Click

        If lblShowHide.Text = ">>>" Then
            lblShowHide.Text = "<<<"

        Else
            lblShowHide.Text = ">>>"
        End If
        pr_show_hide_date_nav()

    End Sub
    ''' <summary>
    ''' Opens the run dialog for the first checked animal over the navigator range. One day is taken
    ''' off SelectionEnd first, so a one-day selection (start 5th, end 6th) makes dt1 equal dt2 and
    ''' opens a month from dt1 instead. A reversed pair is passed in ascending order.
    ''' </summary>
    Private Sub btnAllocations_Click(sender As Object, e As EventArgs) Handles btnAllocations.Click

        Dim dt1, dt2 As Date
        dt1 = boardNav.SelectionStart
        dt2 = DateAdd(DateInterval.Day, -1, boardNav.SelectionEnd)
        If dt1 < dt2 Then
            My.Forms.frmXRun.ShowDialog(CInt(clbAnimal.CheckedItems(0)), dt1, dt2)
        ElseIf dt1 = dt2 Then
            My.Forms.frmXRun.ShowDialog(CInt(clbAnimal.CheckedItems(0)), dt1, DateAdd(DateInterval.Month, 1, dt1))
        Else
            My.Forms.frmXRun.ShowDialog(CInt(clbAnimal.CheckedItems(0)), dt2, dt1)
        End If
    End Sub


    ''' <summary>
    ''' Rebuilds the run type and size lists whenever an animal is checked or unchecked. Both lists
    ''' are cleared first, so earlier choices are lost and every new entry starts unchecked.
    ''' </summary>
    Private Sub clbAnimal_ItemCheck(sender As Object, e As DevExpress.XtraEditors.Controls.ItemCheckEventArgs) Handles clbAnimal.ItemCheck


        clbRunType.Items.Clear()
        clbRunSize.Items.Clear()
        Dim i As Integer
        Dim sList As String = ""
        ' Joins the checked animal values with commas, e.g. values 2 and 5 give "2,5", for the IN
        ' clauses below.
        For i = 0 To clbAnimal.CheckedItemsCount - 1
            If sList <> "" Then sList = sList & ","
            sList = sList & clbAnimal.CheckedItems(i)
        Next
        ' With no animal checked both lists stay empty, and the queries are not run.
        If sList = "" Then Exit Sub ' ignore run type size if no animals selected

        Dim dr As OleDb.OleDbDataReader
        ' Run types come from runs linked through tblrunspec to any checked animal. DISTINCT lists
        ' each type once even when several runs or animals share it, ordered by description.
        dr = common.fn_select("select distinct rt_no, rt_desc from tblrun, tblruntype, tblrunspec where run_rt_no=rt_no and run_no=rsp_run_no and rsp_spec_no in (" & sList & ") order by rt_desc")
        While dr.Read
            clbRunType.Items.Add(dr("rt_no"), CStr(dr("rt_desc")), CheckState.Unchecked, True)
        End While
        ' Each reader is closed before the next query reuses the same variable.
        dr.Close()
        ' Same join for run sizes, giving each size once, ordered by description.
        dr = common.fn_select("select distinct rs_no, rs_desc from tblrun, tblrunsize, tblrunspec where run_rs_no=rs_no and run_no=rsp_run_no and rsp_spec_no in (" & sList & ")  order by rs_desc")
        While dr.Read
            clbRunSize.Items.Add(dr("rs_no"), CStr(dr("rs_desc")), CheckState.Unchecked, True)
        End While
        dr.Close()

    End Sub

    ''' <summary>
    ''' When the filter popup closes, the first animal is checked if none is, so at least one stays
    ''' selected whenever the list has items. The filter fields are then rebuilt before the data is
    ''' loaded, because the load follows them.
    ''' </summary>
    Private Sub popupAvailabilityEdit_Closed(sender As Object, e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles popupAvailabilityEdit.Closed

        If clbAnimal.CheckedItemsCount = 0 Then
            If clbAnimal.ItemCount > 0 Then clbAnimal.Items(0).CheckState = CheckState.Checked
        End If
        pr_set_search_fields()
        pr_load_data()
        ' Saves the description of the first checked animal in the ini file under this form's name
        ' and the key "clbAnimal".
        inifile.pr_ini_write(Me.Name, "clbAnimal", clbAnimal.Items(clbAnimal.CheckedIndices(0)).Description)
        ' The allocations button shows only when exactly one animal is checked, because
        ' btnAllocations_Click passes only the first checked value.
        btnAllocations.Visible = clbAnimal.CheckedItemsCount = 1
    End Sub
    ''' <summary>
    ''' Fills the form-level filter strings and the captions from the three checked lists. Each list
    ''' becomes a parenthesised, comma-separated value string, or an empty string that stands for no
    ''' restriction.
    ''' </summary>
    Private Sub pr_set_search_fields()
        ' AnimalList
        sAnimalList = ""
        sRunTypeList = ""
        sRunSizeList = ""
        Dim sAnimalDesc As String = ""
        Dim sRunTypeDesc As String = ""
        Dim sRunSizeDesc As String = ""
        Dim s As String
        Dim i As Integer
        ' Each loop builds a value list and a caption side by side. For example, checked animals
        ' with values 1 and 3 and descriptions Dog and Cat give "1,3" and "Dog + Cat".
        For i = 0 To clbAnimal.CheckedItemsCount - 1
            If sAnimalList <> "" Then sAnimalList = sAnimalList & ","
            sAnimalList = sAnimalList & clbAnimal.CheckedItems(i)
            If sAnimalDesc <> "" Then sAnimalDesc = sAnimalDesc & " + "
            sAnimalDesc = sAnimalDesc & clbAnimal.Items(clbAnimal.CheckedIndices(i)).Description
        Next
        For i = 0 To clbRunType.CheckedItemsCount - 1
            If sRunTypeList <> "" Then sRunTypeList = sRunTypeList & ","
            sRunTypeList = sRunTypeList & clbRunType.CheckedItems(i)
            If sRunTypeDesc <> "" Then sRunTypeDesc = sRunTypeDesc & " + "
            sRunTypeDesc = sRunTypeDesc & clbRunType.Items(clbRunType.CheckedIndices(i)).Description
        Next
        For i = 0 To clbRunSize.CheckedItemsCount - 1
            If sRunSizeList <> "" Then sRunSizeList = sRunSizeList & ","
            sRunSizeList = sRunSizeList & clbRunSize.CheckedItems(i)
            If sRunSizeDesc <> "" Then sRunSizeDesc = sRunSizeDesc & " + "
            sRunSizeDesc = sRunSizeDesc & clbRunSize.Items(clbRunSize.CheckedIndices(i)).Description
        Next
        ' Only checking all animals, when there are more than one, counts as all animal types and
        ' clears the list. A single animal that is the only item still gives its own description
        ' and "(value)".
        If clbAnimal.CheckedItemsCount > 1 And clbAnimal.CheckedItemsCount = clbAnimal.ItemCount Then
            s = "All Animal Types"
            sAnimalList = ""
        Else
            s = sAnimalDesc
            ' Continuing the example, "1,3" becomes "(1,3)", the same bracketed form the IN
            ' clauses in clbAnimal_ItemCheck use.
            sAnimalList = "(" & sAnimalList & ")"
        End If

        popupAvailabilityEdit.Text = s

        s = ""
        ' Run types and sizes follow the opposite rule to animals: none checked means all, and the
        ' list string is left empty.
        If sRunTypeDesc = "" Then
            s = s & "   All Run Types"
            sRunTypeList = ""
        Else
            s = s & "   " & sRunTypeDesc
            sRunTypeList = "(" & sRunTypeList & ")"
        End If
        If sRunSizeDesc = "" Then
            s = s & "      All Run Sizes"
            sRunSizeList = ""
        Else
            s = s & "      " & sRunSizeDesc
            sRunSizeList = "(" & sRunSizeList & ")"
        End If
        ' The run caption joins the type and size parts with fixed leading spaces, e.g. "   All
        ' Run Types      Large" when no type and one size named Large are checked.
        lblRunType.Text = s


    End Sub

End Class
End Namespace
