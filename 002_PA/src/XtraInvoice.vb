' Builds a DevExpress invoice report in which BeforePrint handlers rewrite bound cell text for
' each row just before it is rendered. The constructor binds detail cells to DataSource columns,
' and several handlers then replace that bound text with values computed from the current row. The
' footer handler compacts the totals block when the booking has no discount. Submitting the
' parameter dialog copies the customer reference into a label and sends a printing-system command.
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing

Namespace PA
Public Class XtraInvoice

    Private Sub cellPeak_BeforePrint(sender As Object, e As PrintEventArgs) Handles cellPeak.BeforePrint

        ' Peak codes "P" and "L" become the rates held in common; any other code keeps its bound
        ' text.
        If cellPeak.Text = "P" Then cellPeak.Text = common.gRate1
        If cellPeak.Text = "L" Then cellPeak.Text = common.gRate2

    End Sub

    Private Sub cellDates_BeforePrint(sender As Object, e As PrintEventArgs) Handles cellDates.BeforePrint
    End Sub

    Private Sub cellName_BeforePrint(sender As Object, e As PrintEventArgs) Handles cellName.BeforePrint

    End Sub

    Private Sub cellNetamt_BeforePrint(sender As Object, e As PrintEventArgs) Handles cellNetamt.BeforePrint
        ' Replaces the "netamt" binding from the constructor with booking net plus extras net,
        ' formatted as currency.
        cellNetamt.Text = String.Format("{0:c}", GetCurrentColumnValue("bk_net_amt") + GetCurrentColumnValue("bk_extra_net_amt"))
    End Sub

    Private Sub lblIncludesTax_BeforePrint(sender As Object, e As PrintEventArgs) Handles lblIncludesTax.BeforePrint
        ' VAT shown is both VAT columns for the booking and its extras, less both discount VAT
        ' columns.
        lblIncludesTax.Text = String.Format("{0:c}", GetCurrentColumnValue("bk_vat_amt") + GetCurrentColumnValue("bk_vat2_amt") + GetCurrentColumnValue("bk_extra_vat_amt") + GetCurrentColumnValue("bk_extra_vat2_amt") - GetCurrentColumnValue("bk_disc_vat") - GetCurrentColumnValue("bk_disc_vat2"))
    End Sub

    Private Sub lblSpace_BeforePrint(sender As Object, e As PrintEventArgs) Handles lblSpace.BeforePrint
        lblSpace.Text = ""
    End Sub

    Private Sub cellServiceExtra_BeforePrint(sender As Object, e As PrintEventArgs) Handles cellServiceExtra.BeforePrint

        Dim iiPctage As Double = GetCurrentColumnValue("ii_disc")
        If iiPctage <> 0 Then
            ' Example: rateamt 50, numunits 2, ii_disc 10 gives 50*2*10/100 = 10, shown as a 10%
            ' discount of 10 in currency format.
            Dim iidiscamt As Double = GetCurrentColumnValue("rateamt") * GetCurrentColumnValue("numunits") * GetCurrentColumnValue("ii_disc") / 100
            cellServiceExtra.Text = String.Format("{0} @ {1:0.###}% discount of {2:c}", GetCurrentColumnValue("serviceextra"), iiPctage, iidiscamt)
        End If

    End Sub

    Private Sub ReportFooter_BeforePrint(sender As Object, e As PrintEventArgs) Handles ReportFooter.BeforePrint
        ' Hiding lblDiscount makes later calls skip this block. Each control takes the location of
        ' the one above it, read before that one is moved, so every row shifts up one slot.
        If lblDiscount.Visible And GetCurrentColumnValue("bk_disc_total") = 0 Then
            cellBkAmtOutstanding.LocationF = cellBkPaidAmt.LocationF
            cellBkPaidAmt.LocationF = cellBkGrossAmt.LocationF
            cellBkGrossAmt.LocationF = lblIncludesTax.LocationF
            lblIncludesTax.LocationF = cellBkDiscTotal.LocationF
            cellBkDiscTotal.Visible = False

            lblOutstanding.LocationF = lblPaid.LocationF
            lblPaid.LocationF = lblTotal.LocationF
            lblTotal.LocationF = lblIncludesTaxText.LocationF
            lblIncludesTaxText.LocationF = lblDiscount.LocationF
            lblDiscount.Visible = False
        End If

    End Sub

    Private Sub XtraInvoice_ParametersRequestSubmit(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestSubmit

        lblYourRefText.Text = CStr(param_cust_ref.Value)
        ' Runs printing-system command 2 with the argument False once the reference label is set.
        PrintingSystem.ExecCommand(CType(2, DevExpress.XtraPrinting.PrintingSystemCommand), New Object() {False})

    End Sub

    Public Sub New()

        InitializeComponent()
        Me.Name = "XtraInvoice"
        cellServiceExtra.DataBindings.Add("Text", DataSource, "serviceextra")
        cellPeak.DataBindings.Add("Text", DataSource, "ii_peak")
        cellRateamt.DataBindings.Add("Text", DataSource, "rateamt", "{0:c}")
        cellNUmUnits.DataBindings.Add("Text", DataSource, "numunits")
        cellCostamt.DataBindings.Add("Text", DataSource, "costamt", "{0:c}")
        cellNetamt.DataBindings.Add("Text", DataSource, "netamt", "{0:c}")
        AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change
    End Sub

End Class
End Namespace
