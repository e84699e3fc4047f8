' Manages the system setup form's load and close steps and the filling of its rate grids. On load
' it restores the saved layout and builds the setup list, adding some entries only when the
' matching gPrefs flag is "Y". It also reads whether future rates exist and loads the stored
' threshold time. bLoaded is set last, and pr_populate_rates does nothing until it is set.
' pr_populate_rates fills five grids through pr_populate_rates0, each tagged with a one-letter
' code, then shows either the threshold controls or the future-rate controls.
Imports System.ComponentModel
Imports System.Data.OleDb

Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls



Namespace PA
Partial Public Class frmXSystemSetup
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub frmXSystemSetup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The layout is saved before the form is disposed, so it can be restored by pr_load_form
        ' on the next load.
        inifile.pr_save_form(Me)
        MyBase.Dispose()
    End Sub
    Private Sub frmSystemSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        inifile.pr_load_form(Me)
        ' The two radio items, keyed "P" and "L", show their captions from gRate1 and gRate2
        ' rather than fixed text.
        RadioGroup1.Properties.Items.GetItemByValue("P").Description = gRate1
        RadioGroup1.Properties.Items.GetItemByValue("L").Description = gRate2

        ' With a 2000 ms delay, EditValueChanged fires two seconds after typing stops, not on
        ' every keystroke.
        editTime.EditValueChangedDelay = 2000
        dtpThreshold.Properties.EditValueChangedDelay = 2000

        ' If the status bar isn't visible, make it visible.
        barStatus.Visible = True

        ' Entries whose gPrefs flag is not exactly "Y" are left out, so the list length depends on
        ' the preferences.
        lstSetup.Items.Clear()
        lstSetup.Items.Add(C_SETUP_ANIMALS)
        lstSetup.Items.Add(C_SETUP_BREEDS)
        If gPrefs(805) = "Y" Then lstSetup.Items.Add(C_SETUP_CLUBS)
        lstSetup.Items.Add(C_SETUP_COLLARS)
        lstSetup.Items.Add(C_SETUP_COLOURS)
        lstSetup.Items.Add(C_SETUP_DAILYNOTES)
        If gPrefs(806) = "Y" Then lstSetup.Items.Add(C_SETUP_EVENT_LOCATIONS)
        lstSetup.Items.Add(C_SETUP_EXTRAS)
        lstSetup.Items.Add(C_SETUP_FEEDS)
        If gPrefs(832) = "Y" Then lstSetup.Items.Add(C_SETUP_DAY_CAMP)
        If gPrefs(801) = "Y" Then lstSetup.Items.Add(C_SETUP_GROOMERS)
        If gPrefs(802) = "Y" Then lstSetup.Items.Add(C_SETUP_HYDRO)
        If gPrefs(836) = "Y" Then lstSetup.Items.Add(C_SETUP_WALKING)
        lstSetup.Items.Add(C_SETUP_INOCULATIONS)
        lstSetup.Items.Add(C_SETUP_LABELS)
        lstSetup.Items.Add(C_SETUP_LABELS_SHEET)
        lstSetup.Items.Add(C_SETUP_PAYMENT_REFS)
        lstSetup.Items.Add(C_SETUP_PAYMENT_TYPES)
        lstSetup.Items.Add(C_SETUP_SURCHARGES)
        lstSetup.Items.Add(C_SETUP_PET_SCORE_TYPES)
        lstSetup.Items.Add(C_SETUP_PET_SCORE_VALUES)
        lstSetup.Items.Add(C_SETUP_PET_SCORE_RESULTS)
        lstSetup.Items.Add(C_SETUP_RATES)
        lstSetup.Items.Add(C_SETUP_RATES_FUTURE)
        lstSetup.Items.Add(C_SETUP_RUN_TYPE)
        lstSetup.Items.Add(C_SETUP_RUNS)
        lstSetup.Items.Add(C_SETUP_RUN_CLOSED_DATES)
        lstSetup.Items.Add(C_SETUP_RUN_MAP)
        lstSetup.Items.Add(C_SETUP_USERS)
        lstSetup.Items.Add(C_SETUP_SERVICES)
        lstSetup.Items.Add(C_SETUP_SOURCE)
        lstSetup.Items.Add(C_SETUP_SMS)
        lstSetup.Items.Add(C_SETUP_TEXT_REPORTS)
        lstSetup.Items.Add(C_SETUP_TITLES)
        lstSetup.Items.Add(C_SETUP_PICKUP)
        lstSetup.Items.Add(C_SETUP_PICKUP_STATUS)
        If gPrefs(803) = "Y" Then lstSetup.Items.Add(C_SETUP_TRAINING)
        If gPrefs(1) = "Y" Then lstSetup.Items.Add(C_SETUP_SALES_TAX)

        lstSetup.Items.Add(C_SETUP_CATEGORIES)
        lstSetup.Items.Add(C_SETUP_WEIGHTS)
        lstSetup.Items.Add(C_SETUP_RUN_SIZE)


        ' Selecting page 1 and then page 0 shows the second page once and leaves the first page
        ' selected.
        tabReports.SelectedTabPageIndex = 1
        tabReports.SelectedTabPageIndex = 0

        dtpFuture.DateTime = Today
        Dim oRead As OleDbDataReader
        ' bFutureRates is True when any rate row has a non-null r_date. Only the date of the first
        ' row returned is used.
        oRead = fn_select("select r_date from tblrate where r_date is not null")
        bFutureRates = oRead.Read
        If bFutureRates Then
            dFutureDate = CDate(oRead(0))
            dtpFuture.DateTime = CDate(oRead(0))
        End If
        oRead.Close()

        ' The original value is kept in sOrigThresholdTime alongside the editor's converted copy.
        sOrigThresholdTime = fn_GetSystemValue("TIME_THRESHOLD")
        dtpThreshold.EditValue = CDate(sOrigThresholdTime)

        ' bLoaded is still False at this point, so any pr_populate_rates call triggered by this
        ' selection exits at once.
        lstSetup.SelectedItem = C_SETUP_TEXT_REPORTS
        bLoaded = True
    End Sub

    '---------------------------------------------------------------------------------------
    ' Procedure : pr_populate_rates
    ' Purpose   : Populate the various rates grids
    '
    ' Created on 01/10/2018 10:47 AM
    '---------------------------------------------------------------------------------------
    '
    Private Sub pr_populate_rates(ByVal sType As String)
        ' Guards against calls made while the form is still loading.
        If Not bLoaded Then Exit Sub
        grpRates.BringToFront()
        Cursor = Cursors.WaitCursor

        Dim sSQL As String

        ' Animals
        sSQL = "select spec_no, spec_desc from tblspecies order by 2 asc"
        pr_populate_rates0(sType, "A", sSQL, viewAnimal, gcAnimal)

        ' Breeds
        sSQL = "select breed_no, breed_desc from tblbreed order by 2 asc"
        pr_populate_rates0(sType, "B", sSQL, viewBreed, gcBreed)

        ' Category
        sSQL = "select billcat_no, billcat_desc from tblbillcategory where billcat_no <> -1 order by 2 asc"
        pr_populate_rates0(sType, "C", sSQL, viewCategory, gcCategory)

        ' Run Sizes
        sSQL = "select rs_no, rs_desc from tblrunsize order by 2 asc"
        pr_populate_rates0(sType, "R", sSQL, viewRunSize, gcRunSize)

        ' Weights
        sSQL = "select weight_no, weight_min & ' - ' & weight_max from tblweight order by 2 asc"
        pr_populate_rates0(sType, "W", sSQL, viewWeight, gcWeight)

        Cursor = Cursors.Default

        ' Current rates show the threshold time and enable all five grids. Any other type shows
        ' the future-date controls instead.
        If sType = C_SETUP_RATES Then
            lblThreshold.Visible = True
            dtpThreshold.Visible = True
            lblFutureRates.Visible = False
            dtpFuture.Visible = False
            chkFuture.Visible = False

            gcAnimal.Enabled = True
            gcBreed.Enabled = True
            gcCategory.Enabled = True
            gcRunSize.Enabled = True
            gcWeight.Enabled = True
        Else
            lblThreshold.Visible = False
            dtpThreshold.Visible = False
            lblFutureRates.Visible = True
            dtpFuture.Visible = True
            chkFuture.Visible = True
            chkFuture.Checked = bFutureRates
            ' The handler is called directly so its logic runs for the state just set, even if
            ' assigning Checked raised no change event.
            chkFuture_CheckStateChanged(Nothing, Nothing)
        End If
    End Sub


End Class
End Namespace
