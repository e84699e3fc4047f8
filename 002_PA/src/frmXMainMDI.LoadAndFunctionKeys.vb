' Handles the main MDI window's lifecycle and its function-key shortcuts. Load sets up menus,
' layout and reports while bLoading is True, and Activated refreshes the logoff caption and iSecs.
' FormClosing saves screen settings and the form layout, and then FormClosed either restarts or
' exits the application. Keys F2 to F12 read an action code from preferences.gPrefs and pass it to
' pr_do_functionkey, which calls the matching menu or navbar handler with Nothing arguments. The
' three refresh routines scan Application.OpenForms by Name and pass the refresh on only to the
' child screens that are open.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors

Namespace PA
Partial Public Class frmXMainMDI
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub frmXMainMDI_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' Only a logged-in user gets a personalised logoff caption. Each activation restarts the
        ' iSecs count from gTimeout, unless gTimeout is zero.
        If gUser <> "" Then
            NavBarControl1.Groups("logoff").Caption = "Logoff " & gUser
            If gTimeout <> 0 Then
                iSecs = gTimeout
            End If
        End If
    End Sub

    Private Sub frmXMainMDI_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' When Application.Exit is already running, this handler returns at once, so the exit or
        ' restart below is not started a second time.
        If e.CloseReason = CloseReason.ApplicationExitCall Then
            Exit Sub
        Else
            ' exitResult set to No means restart instead of quit. Any other value, including one
            ' never set, ends the application.
            If exitResult = Windows.Forms.DialogResult.No Then
                pr_restart_now()
            Else
                Windows.Forms.Application.Exit()
            End If
        End If
    End Sub

    Private Sub frmXMainMDI_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The connection is removed before the close reason is checked, so this happens on every
        ' close path, including ApplicationExitCall.
        pr_remove_connection()
        If e.CloseReason = CloseReason.ApplicationExitCall Then
            Exit Sub
        Else
            ' Screen settings and form layout are saved only on a normal close. A close caused by
            ' Application.Exit skips them, because the first close has already saved them.
            pr_ini_write("Global", "Screen", gScreen)
            pr_ini_write("Global", "ScreenSection", gScreenSection)

            pr_save_form(Me)
        End If
    End Sub

    ''' <summary>
    ''' Maps a stored action code to the handler for that action. Codes are strings such as "5", not
    ''' numbers. A code that no Case lists does nothing, so an unset key preference is harmless.
    ''' </summary>
    Private Sub pr_do_functionkey(ByVal sFunc As String)
        Select Case sFunc
            'File
            Case "1"           ' new booking by clicking 'Book' button
                mnuBookingsAdd_ItemClick(Nothing, Nothing)
            Case "36"           ' new Provision B/C
                mnuProvisional_ItemClick(Nothing, Nothing)
            Case "37"           ' Stand By
                mnuStandBy_ItemClick(Nothing, Nothing)

                'View
            Case "2"            ' availability
                availability_ItemChanged()
            Case "3"            ' check in
                checkin_ItemChanged()
            Case "4"            ' check out
                checkout_ItemChanged()
            Case "5"            ' bookings
                bookings_LinkClicked(Nothing, Nothing)
            Case "6"            ' customers
                customers_LinkClicked(Nothing, Nothing)
            Case "7"            ' patients
                pets_LinkClicked(Nothing, Nothing)
            Case "8"            ' invoices
                invoices_LinkClicked(Nothing, Nothing)
            Case "21"            ' adhocs 
                adhocs_LinkClicked(Nothing, Nothing)
            Case "30"           ' payments
                payments_LinkClicked(Nothing, Nothing)
            Case "31"           ' vets
                vets_LinkClicked(Nothing, Nothing)
            Case "9"            ' report
                runview_LinkClicked(Nothing, Nothing)

                'Setup
            Case "10"           ' addresses
                addressbook_LinkClicked(Nothing, Nothing)
            Case "11"           ' Insurers Name
                insurers_LinkClicked(Nothing, Nothing)
            Case "12"           ' tasks
                tasks_LinkClicked(Nothing, Nothing)
            Case "13"           ' Services
                services_LinkClicked(Nothing, Nothing)
            Case "14"           ' Movements
                movements_LinkClicked(Nothing, Nothing)
            Case "35"           ' transports
                transport_LinkClicked(Nothing, Nothing)

                'Options
            Case "15"           ' reports
                reports_ItemChanged()
            Case "16"           ' system setup
                mnuSystemSetup_ItemClick(Nothing, Nothing)
            Case "18"           ' preferences
                mnuPreferences_ItemClick(Nothing, Nothing)
            Case "32"           ' report designer
                mnuReports_ItemClick(Nothing, Nothing)
            Case "28"           ' training
                ' Training and events run only when their preference flags (803 and 806) are
                ' exactly "Y". Otherwise the key is silently ignored.
                If preferences.gPrefs(803) = "Y" Then
                    mnuTraining_ItemClick(Nothing, Nothing)
                End If
            Case "29"           ' events
                If preferences.gPrefs(806) = "Y" Then
                    mnuEvents_ItemClick(Nothing, Nothing)
                End If
            Case "34"           ' Date Ranges
                mnuDateRanges_ItemClick(Nothing, Nothing)
                'Bookmark
            Case "22"           ' outlook bookmark
                mnuOutlook_ItemClick(Nothing, Nothing)

                'Admin
            Case "17"           ' backup
                mnuBackup_ItemClick(Nothing, Nothing)
            Case "24"           ' audit trail
                mnuAudit_ItemClick(Nothing, Nothing)
            Case "25"           ' query
                mnuQuery_ItemClick(Nothing, Nothing)
            Case "33"           ' Quick Quote
                mnuQuickQuote_ItemClick(Nothing, Nothing)
            Case "27"
                mnuDailyNotes_ItemClick(Nothing, Nothing)
            Case "20"           ' logoff
                logoffuser_LinkClicked(Nothing, Nothing)
            Case "19"           ' log
                ' Closing the main form goes through FormClosing and FormClosed, so settings are
                ' saved and the exit or restart logic applies.
                Me.Close()
            Case "39"
                pr_refresh_data()
            Case "38"
        End Select
    End Sub

    ''' <summary>
    ''' These keys reach the form even while a child control has focus, because Load sets KeyPreview
    ''' to True.
    ''' </summary>
    Private Sub frmXMainMDI_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F1
                MsgBox("Link to online help ...", MsgBoxStyle.OkOnly)
            Case Keys.F2
                ' F2 to F12 use preference slots 201 to 211 in order. For example, if gPrefs(201)
                ' holds "5", pressing F2 runs bookings_LinkClicked.
                pr_do_functionkey(preferences.gPrefs(201))
            Case Keys.F3
                pr_do_functionkey(preferences.gPrefs(202))
            Case Keys.F4
                pr_do_functionkey(preferences.gPrefs(203))
            Case Keys.F5
                pr_do_functionkey(preferences.gPrefs(204))
            Case Keys.F6
                pr_do_functionkey(preferences.gPrefs(205))
            Case Keys.F7
                pr_do_functionkey(preferences.gPrefs(206))
            Case Keys.F8
                pr_do_functionkey(preferences.gPrefs(207))
            Case Keys.F9
                pr_do_functionkey(preferences.gPrefs(208))
            Case Keys.F10
                pr_do_functionkey(preferences.gPrefs(209))
            Case Keys.F11
                pr_do_functionkey(preferences.gPrefs(210))
            Case Keys.F12
                pr_do_functionkey(preferences.gPrefs(211))
        End Select
    End Sub

    Private Sub frmXMainMDI_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' bLoading stays True for the whole load, so other code that reads it can tell that
        ' startup is in progress.
        bLoading = True

        mnuDateTime.Caption = String.Format("{0:ddd} {0:dd} {0:MMM} {0:yyyy} {0:T}", Now)
        mnuOnlineStatus.Visibility = BarItemVisibility.Never

        Me.KeyPreview = True

        pr_load_form(Me)

        ' This places the label's top-left corner at the form's midpoint, not the label's centre.
        ' CInt rounds half to even, so a width of 1025 gives 512.5, which becomes X = 512.
        lblLoading.Location = New Point(CInt(Me.Width / 2), CInt(Me.Height / 2))

        pr_reports_initialise()
        pr_refresh_navbar()

        iSecsFromStart = 0

        sFirstTime = fn_GetSystemValue("FIRST_TIME")

        ' The save and load report menus appear only when the PETADMINSYS environment variable
        ' holds exactly that same text. On every other machine they are hidden.
        If Environment.GetEnvironmentVariable("PETADMINSYS") = "PETADMINSYS" Then
            mnuSaveReport.Visibility = BarItemVisibility.Always
            mnuLoadReport.Visibility = BarItemVisibility.Always
        Else
            mnuSaveReport.Visibility = BarItemVisibility.Never
            mnuLoadReport.Visibility = BarItemVisibility.Never
        End If


        mnuImportFromAccess.Visibility = BarItemVisibility.Never
        designer.Visible = False

        ' Only the second panel of the split container is shown, and the first panel stays hidden
        ' at startup.
        splitPanel.PanelVisibility = SplitPanelVisibility.Panel2

        bLoading = False

    End Sub

    Private Sub pr_refresh_data()
        Dim bAvailability As Boolean = False
        Dim bCheckIn As Boolean = False
        Dim bCheckOut As Boolean = False
        Dim bFiling As Boolean = False
        Dim bToDo As Boolean = False

        ' Open screens are found by their Name property. A child form renamed at runtime would no
        ' longer be matched, and it would not be refreshed.
        For Each frm As Form In Application.OpenForms
            If frm.Name = "frmXMainAvailability" Then bAvailability = True
            If frm.Name = "frmXMainCheckIn" Then bCheckIn = True
            If frm.Name = "frmXMainCheckOut" Then bCheckOut = True
            If frm.Name = "frmXMainFiling" Then bFiling = True
            If frm.Name = "frmXMainToDo" Then bToDo = True
        Next

        ' Each screen gets a refresh only if it was found open above, so screens that are not
        ' showing are never refreshed here.
        If bAvailability Then frmXMainAvailability.pr_refresh_data()
        If bCheckIn Then frmXMainCheckIn.pr_refresh_data()
        If bCheckOut Then frmXMainCheckOut.pr_refresh_data()
        If bFiling Then frmXMainFiling.pr_refresh_data()
        If bToDo Then frmXMainToDo.pr_refresh()

    End Sub

    Private Sub pr_refresh_all()
        Dim bAvailability As Boolean = False
        Dim bCheckIn As Boolean = False
        Dim bCheckOut As Boolean = False
        Dim bFiling As Boolean = False
        Dim bToDo As Boolean = False
        Dim bReport As Boolean = False

        For Each frm As Form In Application.OpenForms
            If frm.Name = "frmXMainAvailability" Then bAvailability = True
            If frm.Name = "frmXMainCheckIn" Then bCheckIn = True
            If frm.Name = "frmXMainCheckOut" Then bCheckOut = True
            If frm.Name = "frmXMainFiling" Then bFiling = True
            If frm.Name = "frmXMainToDo" Then bToDo = True
            ' bReport is set for every form in the loop, so the reports are reinitialised whenever
            ' any form is open, including this one.
            bReport = True
        Next

        If bAvailability Then frmXMainAvailability.pr_refresh_all()
        If bCheckIn Then frmXMainCheckIn.pr_refresh_all()
        If bCheckOut Then frmXMainCheckOut.pr_refresh_all()
        If bFiling Then frmXMainFiling.pr_refresh_all()
        If bToDo Then frmXMainToDo.pr_refresh_all()
        If bReport Then
            ' bLoading is raised around the report setup, just as in Load, so code that checks it
            ' treats this as loading.
            bLoading = True
            pr_reports_initialise()
            bLoading = False
        End If

        ' The navbar is rebuilt last, after every open screen and the reports have refreshed.
        pr_refresh_navbar()

    End Sub

    Private Sub pr_refresh_gridstyle()
        Dim bAvailability As Boolean = False
        Dim bCheckIn As Boolean = False
        Dim bCheckOut As Boolean = False
        Dim bFiling As Boolean = False
        Dim bToDo As Boolean = False
        Dim bReport As Boolean = False

        For Each frm As Form In Application.OpenForms
            If frm.Name = "frmXMainAvailability" Then bAvailability = True
            If frm.Name = "frmXMainCheckIn" Then bCheckIn = True
            If frm.Name = "frmXMainCheckOut" Then bCheckOut = True
            If frm.Name = "frmXMainFiling" Then bFiling = True
            If frm.Name = "frmXMainToDo" Then bToDo = True
        Next

        ' Only the five child screens get a grid style refresh. Reports are not touched here,
        ' unlike in pr_refresh_all.
        If bAvailability Then frmXMainAvailability.pr_refresh_gridstyle()
        If bCheckIn Then frmXMainCheckIn.pr_refresh_gridstyle()
        If bCheckOut Then frmXMainCheckOut.pr_refresh_gridstyle()
        If bFiling Then frmXMainFiling.pr_refresh_gridstyle()
        If bToDo Then frmXMainToDo.pr_refresh_gridstyle()

    End Sub

End Class
End Namespace
