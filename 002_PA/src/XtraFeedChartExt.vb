' Prints a per-record feeding chart by binding report cells to columns of Me.DataSource and then
' rewriting many of them in BeforePrint handlers just before each one renders. Sex and age, the
' feed type, the check-in and check-out texts and the feed-slot marks are computed from
' GetCurrentColumnValue for the current row, so these handlers replace their bound text. Each feed
' time (am, noon, pm, night) drives one cell and six labels, and pr_set_text shades the labels
' whenever that slot's column is not "Y". The param_notes parameter toggles the notes controls,
' and its value is handed to pr_ini_write after printing.
Namespace PA
Public Class XtraFeedChartExt

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Me.Name = "XtraFeedChartExt"
        cellSpecDesc.DataBindings.Add("Text", Me.DataSource, "spec_desc")
        cellBreedDesc.DataBindings.Add("Text", Me.DataSource, "breed_desc")
        cellPetColour.DataBindings.Add("Text", Me.DataSource, "pet_petcolour")
        ' This binding only seeds the cell, because cellPetSexAge_BeforePrint replaces the text
        ' with a combined sex and age string.
        cellPetSexAge.DataBindings.Add("Text", Me.DataSource, "pet_sex")
        cellCustSurname.DataBindings.Add("Text", Me.DataSource, "cust_surname")
        cellCustTelnoHome.DataBindings.Add("Text", Me.DataSource, "cust_telno_home")

        ' The bound format gives the abbreviated day then the short date;
        ' cellBiCheckinDate_BeforePrint overwrites it with a version that adds the time.
        cellBiCheckinDate.DataBindings.Add("Text", Me.DataSource, "bi_checkin_date", "{0:ddd} {0:d}")
        cellBiCheckoutDate.DataBindings.Add("Text", Me.DataSource, "bi_checkout_date", "{0:ddd} {0:d}")

        cellPetFeedtype.DataBindings.Add("Text", Me.DataSource, "pet_feedtype")
        cellPetFeedNotes.DataBindings.Add("Text", Me.DataSource, "pet_feed_notes")

        cellPetNotes.DataBindings.Add("Text", Me.DataSource, "pet_notes")

        cellRoDate.DataBindings.Add("Text", Me.DataSource, "ro_date", "{0:ddd} {0:d}")
        cellRunCode.DataBindings.Add("Text", Me.DataSource, "run_code")
        cellAM.DataBindings.Add("Text", Me.DataSource, "pet_feed_am")
        ' All six labels share the cell's column, but the BeforePrint handlers below replace their
        ' text, so the binding does not decide what they show.
        lblAM1.DataBindings.Add("Text", Me.DataSource, "pet_feed_am")
        lblAM2.DataBindings.Add("Text", Me.DataSource, "pet_feed_am")
        lblAM3.DataBindings.Add("Text", Me.DataSource, "pet_feed_am")
        lblAM4.DataBindings.Add("Text", Me.DataSource, "pet_feed_am")
        lblAM5.DataBindings.Add("Text", Me.DataSource, "pet_feed_am")
        lblAM6.DataBindings.Add("Text", Me.DataSource, "pet_feed_am")

        cellNoon.DataBindings.Add("Text", Me.DataSource, "pet_feed_noon")
        lblNoon1.DataBindings.Add("Text", Me.DataSource, "pet_feed_noon")
        lblNoon2.DataBindings.Add("Text", Me.DataSource, "pet_feed_noon")
        lblNoon3.DataBindings.Add("Text", Me.DataSource, "pet_feed_noon")
        lblNoon4.DataBindings.Add("Text", Me.DataSource, "pet_feed_noon")
        lblNoon5.DataBindings.Add("Text", Me.DataSource, "pet_feed_noon")
        lblNoon6.DataBindings.Add("Text", Me.DataSource, "pet_feed_noon")

        cellPM.DataBindings.Add("Text", Me.DataSource, "pet_feed_pm")
        lblPM1.DataBindings.Add("Text", Me.DataSource, "pet_feed_pm")
        lblPM2.DataBindings.Add("Text", Me.DataSource, "pet_feed_pm")
        lblPM3.DataBindings.Add("Text", Me.DataSource, "pet_feed_pm")
        lblPM4.DataBindings.Add("Text", Me.DataSource, "pet_feed_pm")
        lblPM5.DataBindings.Add("Text", Me.DataSource, "pet_feed_pm")
        lblPM6.DataBindings.Add("Text", Me.DataSource, "pet_feed_pm")

        cellNight.DataBindings.Add("Text", Me.DataSource, "pet_feed_night")
        lblNight1.DataBindings.Add("Text", Me.DataSource, "pet_feed_night")
        lblNight2.DataBindings.Add("Text", Me.DataSource, "pet_feed_night")
        lblNight3.DataBindings.Add("Text", Me.DataSource, "pet_feed_night")
        lblNight4.DataBindings.Add("Text", Me.DataSource, "pet_feed_night")
        lblNight5.DataBindings.Add("Text", Me.DataSource, "pet_feed_night")
        lblNight6.DataBindings.Add("Text", Me.DataSource, "pet_feed_night")
        ' Margin changes in the print preview are routed to reports.pr_margin_change.
        AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change

    End Sub

    Private Sub cellPetSexAge_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellPetSexAge.BeforePrint
        Try
            ' Any code other than exactly "M" or "F", including an empty value, prints as "?".
            Dim sex As String = GetCurrentColumnValue("pet_sex").ToString
            If sex = "M" Then
                sex = "Male"
            ElseIf sex = "F" Then
                sex = "Female"
            Else
                sex = "?"
            End If

            ' If pet_dob is missing or cannot be converted to a date, this throws and the empty
            ' Catch leaves the cell with its bound pet_sex text.
            Dim dt As Date = GetCurrentColumnValue("pet_dob").ToString
            ' Whole years are taken as days divided by 365 and truncated; a birth date 1000 days
            ' ago gives 1000/365 = 2.74, so "M" prints as "Male / 2".
            Dim age As Integer = Int((DateDiff(DateInterval.Day, dt, Today) / 365))

            cellPetSexAge.Text = sex & " / " & age


        Catch ex As Exception

        End Try
    End Sub

    Private Sub cellAM_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellAM.BeforePrint, cellPM.BeforePrint, cellNoon.BeforePrint, cellNight.BeforePrint
        ' One handler serves all four slot cells: "Y" stays "Y", and any other text, such as "N"
        ' or an empty string, prints as "-".
        sender.Text = IIf(sender.text = "Y", "Y", "-")
    End Sub

    ''' <summary>
    ''' Shades the label light gray and shows sText when the current row's sField is not "Y". When
    ''' it is "Y", the text is cleared and the background color is reset.
    ''' </summary>
    Private Sub pr_set_text(sender As Object, sField As String, sText As String)
        If GetCurrentColumnValue(sField) <> "Y" Then
            sender.text = sText
            sender.BackColor = Color.LightGray
        Else
            sender.text = ""
            sender.BackColor = Color.Empty
        End If
    End Sub

    ''' <summary>
    ''' These labels pass an empty sText, so only their shading changes. For pet_feed_am = "N" they
    ''' print blank on gray.
    ''' </summary>
    Private Sub AM_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblAM1.BeforePrint, lblAM2.BeforePrint, lblAM4.BeforePrint, lblAM5.BeforePrint
        pr_set_text(sender, "pet_feed_am", "")
    End Sub

    Private Sub Noon_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblNoon1.BeforePrint, lblNoon2.BeforePrint, lblNoon4.BeforePrint, lblNoon5.BeforePrint
        pr_set_text(sender, "pet_feed_noon", "")
    End Sub

    Private Sub PM_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblPM1.BeforePrint, lblPM2.BeforePrint, lblPM4.BeforePrint, lblPM5.BeforePrint
        pr_set_text(sender, "pet_feed_pm", "")
    End Sub

    Private Sub Night_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblNight1.BeforePrint, lblNight2.BeforePrint, lblNight4.BeforePrint, lblNight5.BeforePrint
        pr_set_text(sender, "pet_feed_night", "")
    End Sub


    ''' <summary>
    ''' Labels 3 and 6 of each slot show "---" on gray when the slot is not "Y", giving a visible
    ''' mark inside the shaded row.
    ''' </summary>
    Private Sub AM_BeforePrint1(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblAM3.BeforePrint, lblAM6.BeforePrint
        pr_set_text(sender, "pet_feed_am", "---")
    End Sub

    Private Sub Noon_BeforePrint1(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblNoon3.BeforePrint, lblNoon6.BeforePrint
        pr_set_text(sender, "pet_feed_noon", "---")
    End Sub

    Private Sub PM_BeforePrint1(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblPM3.BeforePrint, lblPM6.BeforePrint
        pr_set_text(sender, "pet_feed_pm", "---")
    End Sub

    Private Sub Night_BeforePrint1(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblNight3.BeforePrint, lblNight6.BeforePrint
        pr_set_text(sender, "pet_feed_night", "---")
    End Sub

    Private Sub cellBiCheckinDate_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellBiCheckinDate.BeforePrint
        ' The time column is formatted as 24-hour HHmm with no separator, so 2:30 PM appends
        ' "1430" after the day and short date.
        sender.text = String.Format("{0:ddd} {0:d} {1:HHmm}", GetCurrentColumnValue("bi_checkin_date"), GetCurrentColumnValue("bi_est_checkin_time"))
    End Sub

    Private Sub cellBiCheckoutDate_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellBiCheckoutDate.BeforePrint
        sender.text = String.Format("{0:ddd} {0:d} {1:HHmm}", GetCurrentColumnValue("bi_checkout_date"), GetCurrentColumnValue("bi_est_checkout_time"))
    End Sub

    Private Sub cellPetFeedtype_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellPetFeedtype.BeforePrint
        Dim sType As String = Convert.ToString(GetCurrentColumnValue("pet_feedtype"))
        Dim sType2 As String = Convert.ToString(GetCurrentColumnValue("pet_feedtype2"))

        ' Both types are joined as "Dry / Wet"; when only one is present it prints alone, and when
        ' both are empty the cell is blank.
        If sType <> "" And sType2 <> "" Then
            sender.text = sType & " / " & sType2
        ElseIf sType <> "" Then
            sender.text = sType
        Else
            sender.text = sType2
        End If

    End Sub

    Private Sub lblPetNotes_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblPetNotes.BeforePrint
        ' The label and its cell are toggled separately by the same param_notes value, so they
        ' appear or hide together.
        lblPetNotes.Visible = param_notes.Value
    End Sub

    Private Sub cellPetNotes_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellPetNotes.BeforePrint
        cellPetNotes.Visible = param_notes.Value
    End Sub

    Private Sub XtraFeedChartExt_AfterPrint(sender As Object, e As EventArgs) Handles Me.AfterPrint
        ' After the report prints, pr_ini_write gets the section "Reports_XtraFeedChartExt" and
        ' the key param_notes, with "Y" when notes were shown and an empty string otherwise.
        pr_ini_write("Reports_" & Me.Name, "param_notes", IIf(param_notes.Value, "Y", ""))
    End Sub
End Class
End Namespace
