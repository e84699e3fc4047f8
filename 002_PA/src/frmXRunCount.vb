' Lets the user review and edit how many runs a booking needs for each species, alongside the
' booking's dates, times and pet list. ShowDialog stores an action string that the Load handler
' reads to choose between a Save-only layout and Back/Next buttons. Load fills the date fields and
' works out the day count, then pr_load_data copies gBk.aRunCount into Animal rows bound to the
' grid. Grid events validate and style the edits. Back, Next and Save copy the grid's run counts
' back into gBk.aRunCount and close with No, Yes or OK; Cancel closes without copying.
Namespace PA
Public Class frmXRunCount
    Const C_MARGIN As Integer = 5
    Dim iLastPet As Integer = -1
    Dim aPets() As common.tPet
    Dim aiSet() As common.tRun
    ''' <summary>
    ''' Set by the ShowDialog overload before the form loads; the value "Runs" switches the form to
    ''' a single Save button.
    ''' </summary>
    Dim pAction As String
    Dim bLoaded As Boolean = False
    Dim aPetList As New ArrayList()
    Dim bIgnore As Boolean = False

    ''' <summary>
    ''' Use this overload rather than the plain ShowDialog when a mode is needed, because pAction
    ''' has to be set before Load reads it.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal ipAction As String) As DialogResult
        pAction = ipAction
        Return ShowDialog()
    End Function

    ''' <summary>
    ''' The form and grid layout is saved on every close, whichever button closed the form, and then
    ''' the form is disposed.
    ''' </summary>
    Private Sub frmXRunCount_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        pr_save_form(Me)
        pr_save_grid(Me, viewRun, "")
        Me.Dispose()
    End Sub

    Private Sub frmXRunCount_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        pr_load_form(Me)
        pr_load_grid(Me, viewRun, "")

        barStatus.Visible = True
        If pAction = "Runs" Then
            btnSave.Visible = True
            btnBack.Visible = False
            btnNext.Visible = False
        End If
        Me.Text = "Runs (" & gBk.sCustTitle & " " & gBk.sCustSurname & ")"
        pr_version(Me)
        txtStartDate.Text = gBk.dStartDate
        txtEndDate.Text = gBk.dEndDate
        txtStartTime.Text = String.Format("{0:t}", gBk.dStartTime)
        txtEndTime.Text = String.Format("{0:t}", gBk.dEndTime)
        ' Worked example: a start on the 1st and an end on the 4th gives iDays = 3.
        Dim iDays As Integer = DateDiff(DateInterval.Day, gBk.dStartDate, gBk.dEndDate)
        ' When preference 137 is "Y" and the leaving time falls before gTimeThreshold, the last
        ' day is not counted. The example then shows 3 days in red with an explanatory tooltip,
        ' and a same-day stay (iDays = 0) still shows 1. Otherwise both end days count, so the
        ' example shows 4.
        If gPrefs(137) = "Y" AndAlso fn_timeD(gBk.dEndTime) < gTimeThreshold Then
            If iDays = 0 Then
                ssLastDay.Caption = ""
                txtDays.Text = 1
            Else
                ssLastDay.Caption = "Pets leave before " & gTimeThreshold
                txtDays.Text = iDays
                txtDays.ForeColor = Color.Red
                txtDays.ToolTip = "The leaving time is before the threshold of " & gTimeThreshold & vbCrLf & _
                "The number of days has been reduced by 1." & vbCrLf & _
                "If this is not correct then please go back and reset the leaving time."
            End If
        Else
            ssLastDay.Caption = ""
            txtDays.Text = iDays + 1
        End If
        ' The grid data is loaded before bLoaded is set, so bLoaded becomes True only after the
        ' whole setup has run.
        pr_load_data()
        pr_initialise_run_dates()
        bLoaded = True
    End Sub

    ''' <summary>
    ''' Fills the pet list and the grid rows from gBk. Both loops stop at UBound - 1, so the element
    ''' at each array's upper bound is not shown.
    ''' </summary>
    Private Sub pr_load_data()
        lstPet.Items.Clear()
        For i As Integer = 0 To UBound(gBk.aPets) - 1
            lstPet.Items.Add(gBk.aPets(i).sPetName & "   (" & gBk.aPets(i).sBreedDesc & ")")
        Next
        aAnimalList.Clear()
        For i As Integer = 0 To UBound(gBk.aRunCount) - 1
            Dim row As New Animal()
            row.spec_no = gBk.aRunCount(i).iSpecNo
            row.spec_desc = gBk.aRunCount(i).sSpecDesc
            row.runs = gBk.aRunCount(i).iRunCount
            aAnimalList.Add(row)
        Next
        ' Clearing DataSource first makes the grid rebind to aAnimalList, which is the same list
        ' instance every time.
        gcRun.DataSource = Nothing
        gcRun.DataSource = aAnimalList
    End Sub

    ''' <summary>
    ''' Copies row i's runs into gBk.aRunCount(i), so it relies on the grid rows staying in the
    ''' order pr_load_data added them.
    ''' </summary>
    Private Sub pr_save()
        For i As Integer = 0 To viewRun.RowCount - 1
            gBk.aRunCount(i).iRunCount = viewRun.GetRowCellValue(i, "runs")
        Next
    End Sub

    ''' <summary>
    ''' Each navigation button saves first; the DialogResult tells the caller which way to go and
    ''' closes the modal dialog.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        pr_save()
        Me.DialogResult = Windows.Forms.DialogResult.No
    End Sub

    ''' <summary>
    ''' Cancel skips pr_save, so gBk.aRunCount keeps the values it had before the form opened.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        pr_save()
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        pr_save()
        Me.DialogResult = Windows.Forms.DialogResult.Yes
    End Sub

    ''' <summary>
    ''' One grid row per species; the property names are the grid FieldNames that the event handlers
    ''' look up. The properties are untyped, so assigned values are converted to the Integer or
    ''' String backing field.
    ''' </summary>
    Private Class Animal
        Public Property spec_no()
            Get
                Return _spec_no
            End Get
            Set(ByVal Value)
                _spec_no = Value
            End Set
        End Property
        Public Property spec_desc()
            Get
                Return _spec_desc
            End Get
            Set(ByVal Value)
                _spec_desc = Value
            End Set
        End Property
        Public Property runs()
            Get
                Return _runs
            End Get
            Set(ByVal Value)
                _runs = Value
            End Set
        End Property
        Private _spec_no As Integer
        Private _spec_desc As String
        Private _runs As Integer
    End Class

    ''' <summary>
    ''' Holds one pet's details, all set together in the constructor; each property reads and writes
    ''' its backing field directly.
    ''' </summary>
    Private Class Record
        Sub New(ByVal pet_name As String, ByVal breed_desc As String, ByVal last_run_used As String, _
                ByVal arriving As Date, ByVal leaving As Date, ByVal pet_warning As String)
            _pet_name = pet_name
            _breed_desc = breed_desc
            _last_run_used = last_run_used
            _arriving = arriving
            _leaving = leaving
            _pet_warning = pet_warning
        End Sub
        Public Property pet_name()
            Get
                Return _pet_name
            End Get
            Set(ByVal Value)
                _pet_name = Value
            End Set
        End Property
        Public Property breed_desc()
            Get
                Return _breed_desc
            End Get
            Set(ByVal Value)
                _breed_desc = Value
            End Set
        End Property
        Public Property last_run_used()
            Get
                Return _last_run_used
            End Get
            Set(ByVal Value)
                _last_run_used = Value
            End Set
        End Property
        Public Property arriving()
            Get
                Return _arriving
            End Get
            Set(ByVal Value)
                _arriving = Value
            End Set
        End Property
        Public Property leaving()
            Get
                Return _leaving
            End Get
            Set(ByVal Value)
                _leaving = Value
            End Set
        End Property
        Public Property pet_warning()
            Get
                Return _pet_warning
            End Get
            Set(ByVal Value)
                _pet_warning = Value
            End Set
        End Property
        Private _pet_name As String
        Private _breed_desc As String
        Private _last_run_used As String
        Private _arriving As Date
        Private _leaving As Date
        Private _pet_warning
    End Class

    Private aAnimalList As New ArrayList()
    Private Sub viewRun_CellValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles viewRun.CellValueChanging
    End Sub

    ''' <summary>
    ''' A zero run count is drawn as a blank cell, so only species that have runs show a number.
    ''' </summary>
    Private Sub viewRun_CustomDrawCell(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles viewRun.CustomDrawCell
        If e.Column.FieldName = "runs" Then
            If e.CellValue = 0 Then
                e.DisplayText = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' The species name turns bold red when its run count is not zero; the comparison with "0"
    ''' relies on late-bound conversion of the cell value.
    ''' </summary>
    Private Sub viewRun_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles viewRun.RowCellStyle
        If e.Column.FieldName = "spec_desc" AndAlso viewRun.GetRowCellValue(e.RowHandle, "runs") <> "0" Then
            e.Appearance.Font = New Font(e.Appearance.Font, FontStyle.Bold)
            e.Appearance.ForeColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' A right-click finds the grid element under the pointer and passes it to DoShowMenu along
    ''' with the "barMenu" menu.
    ''' </summary>
    Private Sub gcRun_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gcRun.MouseDown
        Dim hti As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
        If e.Button = Windows.Forms.MouseButtons.Right Then
            hti = viewRun.CalcHitInfo(New Point(e.X, e.Y))
            DoShowMenu(hti, viewRun, BarManager1, "barMenu")
        End If
    End Sub

    ''' <summary>
    ''' Negative numbers typed into a cell are clamped to 0, so -2 becomes 0. Non-numeric values
    ''' pass through unchanged.
    ''' </summary>
    Private Sub viewRun_ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles viewRun.ValidatingEditor
        If IsNumeric(e.Value) AndAlso e.Value < 0 Then
            e.Value = 0
        End If
    End Sub

    Private Sub txtStartTime_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub txtStartTime_EditValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStartTime.EditValueChanged

    End Sub
End Class
End Namespace
