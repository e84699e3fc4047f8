' Builds a printed feed chart report with one detail row per pet stay, showing species, breed,
' owner, stay dates, feed type, notes and feeding slots. The constructor binds each text cell to a
' data column. BeforePrint handlers then rewrite some of those cells for the current row, using
' GetCurrentColumnValue. The sex/age, check-in/out date and feed-type cells are overwritten. The
' AM/Noon/PM/Night cell groups are filled only from the per-slot "Y" flags.
Imports DevExpress.XtraPrinting

Namespace PA
Public Class XtraFeedChart

	Public Sub New()
		' Call base constructor
		MyBase.New()

		' Standard DevExpress designer code
		InitializeComponent()

		' Name the report
		MyBase.Name = "XtraFeedChart"

		' Databind all fields immediately so that BeforePrint events can get access to data.
		Me.cellSpecDesc.DataBindings.Add("Text", Me.DataSource, "spec_desc")
		Me.cellBreedDesc.DataBindings.Add("Text", Me.DataSource, "breed_desc")
		Me.cellPetColour.DataBindings.Add("Text", Me.DataSource, "pet_petcolour")
		Me.cellPetSexAge.DataBindings.Add("Text", Me.DataSource, "pet_sex")
		Me.cellCustSurname.DataBindings.Add("Text", Me.DataSource, "cust_surname")
		Me.cellCustTelnoHome.DataBindings.Add("Text", Me.DataSource, "cust_telno_home")
		' The format "{0:ddd} {0:d}" renders the abbreviated weekday followed by the short date.
		' For check-in and check-out this bound text is later replaced by the BeforePrint
		' handlers, but ro_date keeps it.
		Me.cellBiCheckinDate.DataBindings.Add("Text", Me.DataSource, "bi_checkin_date", "{0:ddd} {0:d}")
		Me.cellBiCheckoutDate.DataBindings.Add("Text", Me.DataSource, "bi_checkout_date", "{0:ddd} {0:d}")
		Me.cellPetFeedtype.DataBindings.Add("Text", Me.DataSource, "pet_feedtype")
		Me.cellPetFeedNotes.DataBindings.Add("Text", Me.DataSource, "pet_feed_notes")
		Me.cellPetNotes.DataBindings.Add("Text", Me.DataSource, "pet_notes")
		Me.cellRoDate.DataBindings.Add("Text", Me.DataSource, "ro_date", "{0:ddd} {0:d}")
		Me.cellRunCode.DataBindings.Add("Text", Me.DataSource, "run_code")

		' Subscribes the shared reports.pr_margin_change handler to the printing system's
		' AfterMarginsChange event for this report instance.
		AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change
	End Sub

	''' <summary>
	''' Replaces the bound pet_sex text with "Male", "Female" or "?" followed by the age in whole
	''' years. If any step throws, such as a missing column or a date that cannot be parsed, the
	''' empty Catch leaves the cell showing the raw bound pet_sex value.
	''' </summary>
	Private Sub cellPetSexAge_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellPetSexAge.BeforePrint
		' Determine age of pet
		Dim vSex As String
		Dim vAge As Integer
		Dim vPetDob As Date
		Dim vToday As Date
		Dim vDateDiff As Double

		Try
			vSex = Me.GetCurrentColumnValue("pet_sex").ToString()
			Select Case vSex
				Case "M"
					vSex = "Male"
				Case "F"
					vSex = "Female"
				Case Else
					vSex = "?"
			End Select

			vPetDob = CDate(Me.GetCurrentColumnValue("pet_dob").ToString())
			vToday = Today
			vDateDiff = DateDiff(DateInterval.Day, vPetDob, vToday)
			' Age divides whole days by 365 and truncates, ignoring leap days. For example, 1000
			' days gives 1000/365 = 2.74, which becomes 2.
			vAge = CInt(Int(vDateDiff / 365))

			Me.cellPetSexAge.Text = vSex & " / " & vAge

		Catch ex As Exception

		End Try
	End Sub

	''' <summary>
	''' Shows "Y" only when the flag is exactly "Y". Any other value, including "y" or an empty
	''' string, prints "-".
	''' </summary>
	Private Sub cellAM_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellAM.BeforePrint
		Me.cellAM.Text = IIf(Me.GetCurrentColumnValue("pet_feed_am").ToString() = "Y", "Y", "-")
	End Sub

	Private Sub cellNoon_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellNoon.BeforePrint
		Me.cellNoon.Text = IIf(Me.GetCurrentColumnValue("pet_feed_noon").ToString() = "Y", "Y", "-")
	End Sub

	Private Sub cellPM_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellPM.BeforePrint
		Me.cellPM.Text = IIf(Me.GetCurrentColumnValue("pet_feed_pm").ToString() = "Y", "Y", "-")
	End Sub

	Private Sub cellNight_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellNight.BeforePrint
		Me.cellNight.Text = IIf(Me.GetCurrentColumnValue("pet_feed_night").ToString() = "Y", "Y", "-")
	End Sub
	''' <summary>
	''' This group inverts the meaning of the slot flags. A slot flagged "Y" gets a blank space, and
	''' an unflagged slot is struck through with "---".
	''' </summary>
	Private Sub cellAM1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellAM1.BeforePrint
		Me.cellAM1.Text = IIf(Me.GetCurrentColumnValue("pet_feed_am").ToString() = "Y", " ", "---")
	End Sub

	Private Sub cellNoon1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellNoon1.BeforePrint
		Me.cellNoon1.Text = IIf(Me.GetCurrentColumnValue("pet_feed_noon").ToString() = "Y", " ", "---")
	End Sub

	Private Sub cellPM1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellPM1.BeforePrint
		Me.cellPM1.Text = IIf(Me.GetCurrentColumnValue("pet_feed_pm").ToString() = "Y", " ", "---")
	End Sub

	Private Sub cellNight1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellNight1.BeforePrint
		Me.cellNight1.Text = IIf(Me.GetCurrentColumnValue("pet_feed_night").ToString() = "Y", " ", "---")
	End Sub

	''' <summary>
	''' The Inits cells use the same blank-or-"---" rule as the AM1/Noon1/PM1/Night1 cells, keyed on
	''' the same feed flags.
	''' </summary>
	Private Sub cellAMInits_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellAMInits.BeforePrint
		Me.cellAMInits.Text = IIf(Me.GetCurrentColumnValue("pet_feed_am").ToString() = "Y", " ", "---")
	End Sub

	Private Sub cellNoonInits_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellNoonInits.BeforePrint
		Me.cellNoonInits.Text = IIf(Me.GetCurrentColumnValue("pet_feed_noon").ToString() = "Y", " ", "---")
	End Sub

	Private Sub cellPMInits_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellPMInits.BeforePrint
		Me.cellPMInits.Text = IIf(Me.GetCurrentColumnValue("pet_feed_pm").ToString() = "Y", " ", "---")
	End Sub

	Private Sub cellNightInits_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellNightInits.BeforePrint
		Me.cellNightInits.Text = IIf(Me.GetCurrentColumnValue("pet_feed_night").ToString() = "Y", " ", "---")
	End Sub

	''' <summary>
	''' Overrides the bound date text to add the estimated time in 24-hour HHmm form after the
	''' weekday and date. The sender is typed Object, so .text is resolved late at run time.
	''' </summary>
	Private Sub cellBiCheckinDate_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellBiCheckinDate.BeforePrint
		sender.text = String.Format("{0:ddd} {0:d} {1:HHmm}", Me.GetCurrentColumnValue("bi_checkin_date"), Me.GetCurrentColumnValue("bi_est_checkin_time"))
	End Sub

	Private Sub cellBiCheckoutDate_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellBiCheckoutDate.BeforePrint
		sender.text = String.Format("{0:ddd} {0:d} {1:HHmm}", Me.GetCurrentColumnValue("bi_checkout_date"), Me.GetCurrentColumnValue("bi_est_checkout_time"))
	End Sub

	''' <summary>
	''' Joins the two feed types as "first / second" when both are non-empty. Otherwise it shows
	''' whichever one is set, or an empty string when neither is. Convert.ToString turns a null or
	''' DBNull column value into "", so missing values fall into the empty branches.
	''' </summary>
	Private Sub cellPetFeedtype_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellPetFeedtype.BeforePrint
		Dim vFeedtype As String
		Dim vFeedtype2 As String

		vFeedtype = Convert.ToString(Me.GetCurrentColumnValue("pet_feedtype"))
		vFeedtype2 = Convert.ToString(Me.GetCurrentColumnValue("pet_feedtype2"))
		If vFeedtype <> "" And vFeedtype2 <> "" Then
			sender.text = vFeedtype & " / " & vFeedtype2
		ElseIf vFeedtype <> "" Then
			sender.text = vFeedtype
		Else
			sender.text = vFeedtype2
		End If
	End Sub

End Class
End Namespace
