' Prints a booking contract and a confirmation section from one data source, one record per row.
' The constructor runs InitializeComponent first, because the cells it binds are created there. It
' then binds cells to booking columns, using currency ({0:c}) and short-date ({0:d}) formats from
' the current culture. BeforePrint handlers then set several cells' text per row from the current
' record: customer name, address, pet line, check-in and check-out dates, the date range and
' today's date. Margin changes in the printing system are passed to reports.pr_margin_change.
Namespace PA
Public Class XtraContract

	Public Sub New()

		MyBase.New()
		InitializeComponent()

		Me.Name = "XtraContract"
		Me.cellBkNo.DataBindings.Add("Text", Me.DataSource, "bk_no")
		Me.cellBkGrossAmt.DataBindings.Add("Text", Me.DataSource, "bk_gross_amt", "{0:c}")
		Me.cellBkPaidAmt.DataBindings.Add("Text", Me.DataSource, "bk_paid_amt", "{0:c}")
		Me.cellBkAmtOutstanding.DataBindings.Add("Text", Me.DataSource, "bk_amt_outstanding", "{0:c}")
		Me.cellAddress.DataBindings.Add("Text", Me.DataSource, "address")
		Me.cellPet.DataBindings.Add("Text", Me.DataSource, "pet_name")
		Me.cellSpecDesc.DataBindings.Add("Text", Me.DataSource, "spec_desc")
		Me.lblCheckin.DataBindings.Add("Text", Me.DataSource, "bi_checkin_date", "{0:d}")
		Me.lblCheckout.DataBindings.Add("Text", Me.DataSource, "bi_checkout_date", "{0:d}")

		'  Confirmations
		Me.cellCustName2.DataBindings.Add("Text", Me.DataSource, "cust_name")
		Me.cellBkNo2.DataBindings.Add("Text", Me.DataSource, "bk_no")
		Me.cellDates.DataBindings.Add("Text", Me.DataSource, "bk_start_date", "{0:d}")
		Me.cellBkGrossAmt2.DataBindings.Add("Text", Me.DataSource, "bk_gross_amt", "{0:c}")
		Me.cellBkPaidAmt2.DataBindings.Add("Text", Me.DataSource, "bk_paid_amt", "{0:c}")
		Me.cellBkAmtOutstanding2.DataBindings.Add("Text", Me.DataSource, "bk_amt_outstanding", "{0:c}")

		' Add event handler for margins updates
		AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change

	End Sub

	Private Sub cellCustName_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellCustName.BeforePrint
		' define primary contact name
		Dim PrinString As String
		Try
			' Joins title, forename and surname, adding a space only when the text so far is not
			' blank. For example, title "", forename "A" and surname "B" give "A B". If a column
			' value is Nothing, ToString throws, the empty Catch swallows it, and the cell keeps
			' its previous text.
			PrinString = Me.GetCurrentColumnValue("cust_title").ToString
			PrinString = PrinString & IIf(Trim(PrinString) = "", "", " ") & Me.GetCurrentColumnValue("cust_forename").ToString
			PrinString = PrinString & IIf(Trim(PrinString) = "", "", " ") & Me.GetCurrentColumnValue("cust_surname").ToString
			Me.cellCustName.Text = PrinString
		Catch ex As Exception
		End Try
	End Sub

	Private Sub cellAddress_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellAddress.BeforePrint
		Dim strAddr1 As String
		Dim strAddr2 As String
		Dim strAddr2a As String
		Dim strAddr2b As String
		Dim strAddr3 As String
		Dim strPcode As String
		Dim strPrint As String

		Try
			strAddr1 = Me.GetCurrentColumnValue("cust_addr1").ToString				' Line 1
			strAddr2 = Me.GetCurrentColumnValue("cust_addr2").ToString				' Line 2
			strAddr2a = Me.GetCurrentColumnValue("cust_addr2a").ToString			' Line 2a
			strAddr2b = Me.GetCurrentColumnValue("cust_addr2b").ToString			' Line 2b
			strAddr3 = Me.GetCurrentColumnValue("cust_addr3").ToString				' Line 3
			strPcode = Me.GetCurrentColumnValue("cust_postcode").ToString			' Postcode
			strPrint = strAddr1

			' If Country = Australia, use Aust address format, otherwise use UK address format
			If common.fn_country_code() = "AUS" Then
				If strAddr2 <> "" Then
					If strPrint <> "" Then
						strPrint = strPrint & vbCrLf & strAddr2
					Else
						strPrint = strPrint & strAddr2
					End If
				End If
				If strAddr2a <> "" Then
					If strPrint <> "" Then
						' Use space for Aust state /post code
						strPrint = strPrint & " " & strAddr2a
					Else
						strPrint = strPrint & strAddr2a
					End If
				End If
				If strPcode <> "" Then
					If strPrint <> "" Then
						' Use space for Aust post code
						strPrint = strPrint & " " & strPcode
					Else
						strPrint = strPrint & strPcode
					End If
				End If
				If strAddr2b <> "" Or strAddr3 <> "" Then
					If strAddr2b <> "" Then
						If strPrint <> "" Then
							strPrint = strPrint & vbCrLf & strAddr2b
						Else
							strPrint = strPrint & strAddr2b
						End If
					End If
					If strAddr3 <> "" Then
						If strPrint <> "" Then
							strPrint = strPrint & vbCrLf & strAddr3
						Else
							strPrint = strPrint & strAddr3
						End If
					End If
				Else
					' When both addr2b and addr3 are empty, a line break is still appended, so the
					' text ends with a break.
					strPrint = strPrint & vbCrLf
				End If
			Else
				' Other layout: addr1, addr2, addr2a, addr2b, addr3 and the postcode each go on
				' their own line in that order. Empty parts are skipped, so no blank lines appear.
				If strAddr2 <> "" Then
					If strPrint <> "" Then
						strPrint = strPrint & vbCrLf & strAddr2
					Else
						strPrint = strPrint & strAddr2
					End If
				End If
				If strAddr2a <> "" Then
					If strPrint <> "" Then
						strPrint = strPrint & vbCrLf & strAddr2a
					Else
						strPrint = strPrint & strAddr2a
					End If
				End If
				If strAddr2b <> "" Then
					If strPrint <> "" Then
						strPrint = strPrint & vbCrLf & strAddr2b
					Else
						strPrint = strPrint & strAddr2b
					End If
				End If
				If strAddr3 <> "" Then
					If strPrint <> "" Then
						strPrint = strPrint & vbCrLf & strAddr3
					Else
						strPrint = strPrint & strAddr3
					End If
				End If
				If strPcode <> "" Then
					If strPrint <> "" Then
						strPrint = strPrint & vbCrLf & strPcode
					Else
						strPrint = strPrint & strPcode
					End If
				End If
			End If

			Me.cellAddress.Text = strPrint
		Catch ex As Exception
		End Try
	End Sub

	Private Sub cellPet_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellPet.BeforePrint
		Dim strPickup As String

		Try
			strPickup = ""
			' Builds the tag from which of the two columns are not null: both null gives no tag,
			' only dropoff gives "(Dropoff)", only pickup gives "(Pickup)", and both give "(Pickup
			' + Dropoff)".
			If IsDBNull(Me.GetCurrentColumnValue("pickup")) And IsDBNull(Me.GetCurrentColumnValue("dropoff")) Then
			ElseIf IsDBNull(Me.GetCurrentColumnValue("pickup")) Then
				strPickup = "(Dropoff)"
			ElseIf IsDBNull(Me.GetCurrentColumnValue("dropoff")) Then
				strPickup = "(Pickup)"
			Else
				strPickup = "(Pickup + Dropoff)"
			End If
			' Produces "name (breed/colour)" with the tag on the next line. The "/colour" part is
			' left out when the colour is empty, so "R", "C", "" gives "R (C)". With no tag, the
			' text ends in a line break.
			Me.cellPet.Text = Me.GetCurrentColumnValue("pet_name") & " (" & Me.GetCurrentColumnValue("breed_desc") & IIf(Me.GetCurrentColumnValue("pet_petcolour").ToString = "", "", "/" & Me.GetCurrentColumnValue("pet_petcolour").ToString) & ")" & vbCrLf & strPickup

		Catch ex As Exception
		End Try
	End Sub

	Private Sub lblCheckin_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblCheckin.BeforePrint
		' Preference 57 set to "Y" adds the estimated check-in time in short-time format after the
		' weekday and the dd MMM yyyy date. Unlike the handlers above, there is no Try here, so
		' errors are not swallowed.
		If gPrefs(57) = "Y" Then
			Me.lblCheckin.Text = String.Format("{0:ddd} {0:dd MMM yyyy} {1:t}", Me.GetCurrentColumnValue("bi_checkin_date"), Me.GetCurrentColumnValue("bi_est_checkin_time"))
		Else
			Me.lblCheckin.Text = String.Format("{0:ddd} {0:dd MMM yyyy}", Me.GetCurrentColumnValue("bi_checkin_date"))
		End If
	End Sub

	Private Sub lblCheckout_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblCheckout.BeforePrint
		' Same rule as check-in, using the checkout date and the estimated checkout time.
		If gPrefs(57) = "Y" Then
			Me.lblCheckout.Text = String.Format("{0:ddd} {0:dd MMM yyyy} {1:t}", Me.GetCurrentColumnValue("bi_checkout_date"), Me.GetCurrentColumnValue("bi_est_checkout_time"))
		Else
			Me.lblCheckout.Text = String.Format("{0:ddd} {0:dd MMM yyyy}", Me.GetCurrentColumnValue("bi_checkout_date"))
		End If
	End Sub

	Private Sub cellDates_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellDates.BeforePrint
		' Shows start and end dates in short-date form, joined by " - ".
		Me.cellDates.Text = String.Format("{0:d} - {1:d}", Me.GetCurrentColumnValue("bk_start_date"), Me.GetCurrentColumnValue("bk_end_date"))
	End Sub

	Private Sub cellCurrentDate_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellCurrentDate.BeforePrint
		' Prints today's date in short-date form. cellCurrentDate2 below does the same for the
		' second section.
		Me.cellCurrentDate.Text = String.Format("{0:d}", Today())
	End Sub


	Private Sub cellCurrentDate2_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellCurrentDate2.BeforePrint
		Me.cellCurrentDate2.Text = String.Format("{0:d}", Today())
	End Sub

End Class
End Namespace
