' Shows one booking's pet (or, for type "E" bookings, its customer) and lets the user record a
' check-in or check-out time for a given date. The caller opens it through the ShowDialog
' overload, which stores the booking, customer, pet, date and calling form before Load runs. Load
' then picks check-in or check-out mode from the caller name and reads any saved time, booking
' type, names, warning and balance. The main button replaces the stored time row, and the balance
' button refreshes the balance after the invoice dialog returns OK.
Imports System.Data.OleDb
Namespace PA
Public Class frmXCheckIn2
    ''' <summary>
    ''' Set only by the ShowDialog overload; every query in the form keys on these numbers.
    ''' </summary>
    Private iBkNo, iCustNo, iPetno As Integer
    Private dDate As Date
    ''' <summary>
    ''' sParent "frmXMainCheckIn" means check-in mode; any other value means check-out mode.
    ''' </summary>
    Private sParent, sBkType As String

    ''' <summary>
    ''' The values must be stored before MyBase.ShowDialog, because showing the form fires Load,
    ''' which reads them.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal pBkNo As Integer, ByVal pCustNo As Integer, ByVal pPetNo As Integer, ByVal pDate As Date, ByVal pParent As String) As System.Windows.Forms.DialogResult
        iBkNo = pBkNo
        iCustNo = pCustNo
        iPetno = pPetNo
        dDate = pDate
        sParent = pParent

        Return MyBase.ShowDialog()
    End Function
    Private Sub frmXCheckIn_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        pr_save_form(Me)
        ' Disposing here means each closed instance is finished with once the dialog returns.
        Me.Dispose()
    End Sub
    Private Sub frmXCheckIn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim iLastRight As Integer
        If sParent = "frmXMainCheckIn" Then

        Else
            Me.Text = "Check Out"
            btnCheckIn.Text = "Check Out"
            ' The right edge is taken before the caption changes so the label can be shifted left
            ' and stay right-aligned; e.g. Left 10, Width 50 gives edge 60, and a new width of 56
            ' moves Left to 4.
            iLastRight = lblInDate.Left + lblInDate.Width
            lblInDate.Text = "OUT Date"
            lblInDate.Left = iLastRight - lblInDate.Width

            iLastRight = lblInTime.Left + lblInTime.Width
            lblInTime.Text = "OUT Time"
            lblInTime.Left = iLastRight - lblInTime.Width

        End If
        If gPrefs(179) <> "Y" Then btnBalance.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        pr_load_form(Me)  'load position
        pr_load_details()
        dteCheckIn.Properties.EditValueChangedDelay = 2000

    End Sub

    Private Sub pr_load_details()
        ' The date comes from the caller and is locked; only the time can be edited.
        dtpCheckIn.DateTime = dDate
        dtpCheckIn.Enabled = False
        ' Defaults to the current time when no row is stored for this date, booking and pet.
        dteCheckIn.EditValue = Now()

        Dim dtrTime As OleDb.OleDbDataReader
        If sParent = "frmXMainCheckIn" Then
            dtrTime = fn_select("select * from tblcheckin where ci_date=" & fn_SQLdate(dDate) & " and ci_bk_no=" & iBkNo & " and ci_pet_no=" & iPetno)
            If dtrTime.Read Then
                dteCheckIn.EditValue = CDate(dtrTime.Item("ci_time"))
            End If
        Else 'checkout
            dtrTime = fn_select("select * from tblcheckout where co_date=" & fn_SQLdate(dDate) & " and co_bk_no=" & iBkNo & " and co_pet_no=" & iPetno)
            If dtrTime.Read Then
                dteCheckIn.EditValue = CDate(dtrTime.Item("co_time"))
            End If
        End If
        dtrTime.Close()

        dtrTime = fn_select("select bk_type from tblbooking where bk_no=" & iBkNo)
        ' Expects the booking to exist, since the item is read without checking Read's result.
        dtrTime.Read()
        sBkType = dtrTime.Item("bk_type")
        dtrTime.Close()

        Dim dtrBooking As OleDbDataReader
        ssPetWarning.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        ' Type "E" titles the form with the customer surname and title; other types use the pet
        ' name and show any pet warning.
        If sBkType = "E" Then
            dtrBooking = fn_select("select cust_surname + ' (' + cust_title + ')' as cust_surname from tblcustomer where cust_no=" & iCustNo)
            dtrBooking.Read()
            sfCheckIn.Text = "Check " & IIf(sParent = "frmXMainCheckIn", "In", "Out") & " for " & dtrBooking.Item("cust_surname")
            dtrBooking.Close()
        Else
            dtrBooking = fn_select("select bk_type, pet_name, pet_warning from tblbookingitem, tblbooking, tblpet where bk_no=bi_bk_no and bi_bk_no=" & iBkNo & " and pet_no=" & iPetno & " and bi_pet_no=" & iPetno)
            dtrBooking.Read()
            sfCheckIn.Text = "Check " & IIf(sParent = "frmXMainCheckIn", "In", "Out") & " for " & dtrBooking.Item("pet_name")
            If dtrBooking.Item("pet_warning").ToString() <> "" Then
                ssPetWarning.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                ssPetWarning.Caption = "Pet warning: " & dtrBooking.Item("pet_warning")
            End If
            dtrBooking.Close()
        End If


        'customer balance figure
        Dim dCustBal As Double
        dCustBal = fn_get_custbal(iCustNo, iBkNo)
        btnBalance.Caption = "Customer Balance: " & String.Format("{0:c}", dCustBal)
        ' A positive balance is bold red, a negative one bold green, and zero keeps the default
        ' look.
        If dCustBal > 0 Then
            btnBalance.Appearance.Font = New Font(btnBalance.Appearance.Font, FontStyle.Bold)
            btnBalance.Appearance.ForeColor = Color.Red
        ElseIf dCustBal < 0 Then
            btnBalance.Appearance.Font = New Font(btnBalance.Appearance.Font, FontStyle.Bold)
            btnBalance.Appearance.ForeColor = Color.Green
        End If
    End Sub


    Private Sub btnCancel_Click() Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel

    End Sub


    Private Sub btnCheckIn_Click() Handles btnCheckIn.Click
        Dim s As String

        If sParent = "frmXMainCheckIn" Then
            ' Delete then insert means at most one row is left for this date, pet and booking.
            fn_sql_write("delete from tblcheckin where ci_date= " & fn_SQLdate(dtpCheckIn.DateTime) & " and ci_pet_no=" & iPetno & " and ci_bk_no=" & iBkNo)
            ' Only hour and minute are tested, so a time of exactly 00:00 writes nothing and just
            ' clears the record; 09:30 inserts a row.
            If DatePart(DateInterval.Hour, CDate(dteCheckIn.EditValue)) <> 0 Or DatePart(DateInterval.Minute, CDate(dteCheckIn.EditValue)) <> 0 Then
                s = "insert into tblcheckin (ci_bk_no, ci_pet_no, ci_date, ci_time) values (" & iBkNo & "," & iPetno & ", " & fn_SQLdate(dtpCheckIn.DateTime) & " ,'" & fn_timeS(CDate(dteCheckIn.EditValue)) & "')"
                fn_sql_write(s)
            End If
        Else 'checkout
            fn_sql_write("delete from tblcheckout where co_date= " & fn_SQLdate(dtpCheckIn.DateTime) & " and co_pet_no=" & iPetno & " and co_bk_no=" & iBkNo)
            If DatePart(DateInterval.Hour, CDate(dteCheckIn.EditValue)) <> 0 Or DatePart(DateInterval.Minute, CDate(dteCheckIn.EditValue)) <> 0 Then
                s = "insert into tblcheckout (co_bk_no, co_pet_no, co_date, co_time) values (" & iBkNo & "," & iPetno & ", " & fn_SQLdate(dtpCheckIn.DateTime) & " ,'" & fn_timeS(CDate(dteCheckIn.EditValue)) & "')"
                fn_sql_write(s)
            End If
        End If
        pr_set_last_customer(iCustNo) 'save current customer 
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

    End Sub

    Private Sub btnBalance_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnBalance.ItemClick
        ' Only an OK result triggers a fresh balance lookup.
        If frmXInvoice.ShowDialog("Invoice", iBkNo, 0) = System.Windows.Forms.DialogResult.OK Then
            Dim dCustBal As Double
            dCustBal = fn_get_custbal(iCustNo, iBkNo)
            btnBalance.Caption = "Customer Balance: " & String.Format("{0:c}", dCustBal)

            If dCustBal > 0 Then
                btnBalance.Appearance.Font = New Font(btnBalance.Appearance.Font, FontStyle.Bold)
                btnBalance.Appearance.ForeColor = Color.Red
            ElseIf dCustBal < 0 Then
                btnBalance.Appearance.Font = New Font(btnBalance.Appearance.Font, FontStyle.Bold)
                btnBalance.Appearance.ForeColor = Color.Green
            Else
                ' Unlike Load, zero resets the style, because an earlier red or green bold look
                ' may still be applied from before the invoice was edited.
                btnBalance.Appearance.Font = New Font(btnBalance.Appearance.Font, FontStyle.Regular)
                btnBalance.Appearance.ForeColor = Color.Empty
            End If
        End If

    End Sub
End Class
End Namespace
