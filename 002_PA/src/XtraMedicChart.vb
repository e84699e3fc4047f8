' Prints a medication chart as a DevExpress report, with one group for each ro_date of each
' booking and one detail row for each medication due on that date. The constructor binds cells to
' data columns and groups on ro_date. BeforePrint handlers then format the cells and cancel detail
' rows whose schedule does not fall on the current date. GroupHeader1 resets the shared flags
' bPrintDate and bPrintRun and the footer visibility at the start of each group. The cell handlers
' clear the flags after the first row, and Detail_BeforePrint switches to GroupFooter2 once any
' row in the group actually prints.
Imports System.Drawing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports System.Windows.Forms

Namespace PA
Public Class XtraMedicChart
    ''' <summary>
    ''' While True, the next cellRoDate print keeps its text. GroupHeader1 sets it back to True and
    ''' cellDate_BeforePrint clears it, so the date appears only on the first row of a group.
    ''' </summary>
    Dim bPrintDate As Boolean = True
    Dim bPrintRun As Boolean = True

    ''' <summary>
    ''' Constructor for traditional Medical Chart.
    ''' </summary>
    ''' <remarks>
    ''' a medication chart is printed for each day of each booking
    ''' </remarks>
    Public Sub New()
        MyBase.New()
        'The InitializeComponent() call is required for Windows Forms designer support.
        InitializeComponent()
        MyBase.Name = "XtraMedicChart"
        cellSpecDesc.DataBindings.Add("Text", Me.DataSource, "spec_desc")
        cellBreedDesc.DataBindings.Add("Text", Me.DataSource, "breed_desc")
        cellPetColour.DataBindings.Add("Text", Me.DataSource, "pet_petcolour")
        cellPetSexAge.DataBindings.Add("Text", Me.DataSource, "pet_sex")
        cellCustSurname.DataBindings.Add("Text", Me.DataSource, "cust_surname")
        cellCustTelnoHome.DataBindings.Add("Text", Me.DataSource, "cust_telno_home")
        ' The format puts the abbreviated day name before the culture's short date, and the same
        ' pattern is reused for cellRoDate1, arrival and departure.
        cellRoDate.DataBindings.Add("Text", Me.DataSource, "ro_date", "{0:ddd} {0:d}")
        cellRunCode.DataBindings.Add("Text", Me.DataSource, "run_code")
        cellMedication.DataBindings.Add("Text", Me.DataSource, "pm_medic_notes")
        cellAM.DataBindings.Add("Text", Me.DataSource, "pm_medic_am")
        cellNoon.DataBindings.Add("Text", Me.DataSource, "pm_medic_noon")
        cellPM.DataBindings.Add("Text", Me.DataSource, "pm_medic_pm")
        cellNight.DataBindings.Add("Text", Me.DataSource, "pm_medic_night")
        ' Both headers group on ro_date, so each date of the stay starts a new group and a new
        ' header.
        Me.GroupHeader1.GroupFields(0).FieldName = "ro_date"
        Me.GroupHeader2.GroupFields(0).FieldName = "ro_date" '25-05-2020

        ' Margin changes made in the printing system's preview are passed to
        ' reports.pr_margin_change.
        AddHandler MyBase.PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change
    End Sub

    Private Sub cellPetSexAge_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellPetSexAge.BeforePrint
        Try
            Dim strSex As String = Me.GetCurrentColumnValue("pet_sex").ToString

            ' Only "M" and "F" are recognised, and any other code prints "?".
            If strSex = "M" Then
                strSex = "Male"
            ElseIf strSex = "F" Then
                strSex = "Female"
            Else
                strSex = "?"
            End If

            Dim dob As Date = Me.GetCurrentColumnValue("pet_dob").ToString
            ' Age is whole days divided by 365 and truncated with Int, so 1000 days gives 2.74 and
            ' prints 2. Leap days are not counted. Any failure, such as a missing or unparseable
            ' dob, is swallowed and the cell keeps its bound pet_sex text.
            Dim age As Integer = Int(DateDiff(DateInterval.Day, dob, Today) / 365)

            Me.cellPetSexAge.Text = strSex & " / " & age
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cellAM_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellAM.BeforePrint, cellNoon.BeforePrint, cellPM.BeforePrint, cellNight.BeforePrint

        ' The same handler serves all four dose cells. "Y" means a dose is due, so the cell prints
        ' as a blank white box. Any other value prints greyed out with dashes.
        If sender.Text <> "Y" Then
            sender.BackColor = Drawing.Color.LightGray
            sender.Text = "---"
        Else
            sender.BackColor = Drawing.Color.White
            sender.Text = ""
        End If
    End Sub

    Private Sub GroupHeader1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles GroupHeader1.BeforePrint
        bPrintDate = True : bPrintRun = True
        ' Detail_BeforePrint reverses these two settings once a row in this group prints.
        Me.GroupFooter1.Visible = True
        Me.GroupFooter2.Visible = False
    End Sub
    Private Sub cellDate_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellRoDate.BeforePrint
        If bPrintDate = False Then sender.text = ""

        bPrintDate = False
    End Sub

    Private Sub cellRun_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellRunCode.BeforePrint
        ' Works the same way as the date cell, so the run code shows only on the first row of each
        ' group.
        If bPrintRun = False Then sender.text = ""

        bPrintRun = False
    End Sub

    Private Sub cellArriving_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellArriving.BeforePrint
        Try
            Me.cellArriving.Text = String.Format("{0:ddd} {0:d}", Me.GetCurrentColumnValue("bi_checkin_date"))
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cellLeaving_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellLeaving.BeforePrint
        Try
            Me.cellLeaving.Text = String.Format("{0:ddd} {0:d}", Me.GetCurrentColumnValue("bi_checkout_date"))
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Detail_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        Dim strMedFrequency As String = Me.GetCurrentColumnValue("pm_frequency")
        Dim strMedDates As String = Me.GetCurrentColumnValue("pm_dates")
        Dim roDate As Date = CDate(Me.GetCurrentColumnValue("ro_date"))
        ' rday counts days since check-in, so the check-in date itself is day 0.
        Dim rday As Integer = DateDiff(DateInterval.Day, CDate(Me.GetCurrentColumnValue("bi_checkin_date")), roDate) '25-05-2020 extra rday var


        ' These copies of the date and run code are filled on every row and are never blanked.
        Me.cellRoDate1.Text = String.Format("{0:ddd} {0:d}", Me.GetCurrentColumnValue("ro_date"))
        Me.cellRunCode1.Text = Me.GetCurrentColumnValue("run_code")

        If strMedDates = "Y" Then
            Dim sdate As Date = Me.GetCurrentColumnValue("pm_start_date")
            Dim edate As Date = Me.GetCurrentColumnValue("pm_end_date")
            ' The range is inclusive, so a row prints when ro_date equals the start or end date.
            If sdate > roDate OrElse edate < roDate Then e.Cancel = True
        End If

        ' The offsets pick the nth day of each cycle. For "Every 3rd Day(2)", (rday+2) Mod 3 is 0
        ' when rday is 1, 4 or 7, and "(3)" gives 2, 5, 8. A frequency not listed here cancels
        ' nothing.
        Select Case strMedFrequency
            Case "Every Day"
                'ok.....only show once for each date
            Case "Every 2nd Day(1)" : If rday Mod 2 <> 0 Then e.Cancel = True
            Case "Every 2nd Day(2)" : If (rday + 1) Mod 2 <> 0 Then e.Cancel = True
            Case "Every 3rd Day(1)" : If rday Mod 3 <> 0 Then e.Cancel = True
            Case "Every 3rd Day(2)" : If (rday + 2) Mod 3 <> 0 Then e.Cancel = True
            Case "Every 3rd Day(3)" : If (rday + 1) Mod 3 <> 0 Then e.Cancel = True
            Case "Every 4th Day(1)" : If rday Mod 4 <> 0 Then e.Cancel = True
            Case "Every 4th Day(2)" : If (rday + 3) Mod 4 <> 0 Then e.Cancel = True
            Case "Every 4th Day(3)" : If (rday + 2) Mod 4 <> 0 Then e.Cancel = True
            Case "Every 4th Day(4)" : If (rday + 1) Mod 4 <> 0 Then e.Cancel = True
            ' The row prints only when the stored check-in value equals ro_date exactly.
            Case "1st Day" : If Me.GetCurrentColumnValue("bi_checkin_date") <> roDate Then e.Cancel = True
            Case "Last Day" : If Me.GetCurrentColumnValue("bi_checkout_date") <> roDate Then e.Cancel = True
            Case "Mondays" : If roDate.DayOfWeek <> DayOfWeek.Monday Then e.Cancel = True
            Case "Tuesdays" : If roDate.DayOfWeek <> DayOfWeek.Tuesday Then e.Cancel = True
            Case "Wednesdays" : If roDate.DayOfWeek <> DayOfWeek.Wednesday Then e.Cancel = True
            Case "Thursdays" : If roDate.DayOfWeek <> DayOfWeek.Thursday Then e.Cancel = True
            Case "Fridays" : If roDate.DayOfWeek <> DayOfWeek.Friday Then e.Cancel = True
            Case "Saturdays" : If roDate.DayOfWeek <> DayOfWeek.Saturday Then e.Cancel = True
            Case "Sundays" : If roDate.DayOfWeek <> DayOfWeek.Sunday Then e.Cancel = True
        End Select
        ' e.Cancel may have been set by the date range or by the frequency. If the row survives,
        ' the group ends with GroupFooter2 instead of GroupFooter1.
        If e.Cancel = False Then
            Me.GroupFooter2.Visible = True
            Me.GroupFooter1.Visible = False
        End If
    End Sub

    Private Sub GroupFooter1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles GroupFooter1.BeforePrint

    End Sub


End Class
End Namespace
