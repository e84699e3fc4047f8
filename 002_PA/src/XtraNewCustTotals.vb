' DevExpress report that binds three table cells to the booking type, booked and gross amount
' fields, then rewrites the booking type cell's text just before it prints.
Imports DevExpress
Imports DevExpress.XtraReports

Imports DevExpress.XtraReports.UI

Namespace PA
Public Class XtraNewCustTotals

  Sub New()
    Me.InitializeComponent()
    Me.Name = "XtraNewCustTotals"
    Me.cellBkType.DataBindings.Add("Text", MyBase.DataSource, "bk_type")
    Me.cellBooked.DataBindings.Add("Text", MyBase.DataSource, "booked")
    Me.cellBkGrossAmt.DataBindings.Add("Text", MyBase.DataSource, "bkgrossamt", "{0:c}")
  End Sub
  Private Sub lblBkType_BeforePrint(ByVal sender As Object, _
  ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellBkType.BeforePrint
    ' An empty booking type prints as "Adhoc"; any other value is replaced by what
    ' common.fn_bktype returns for it.
    If sender.text = "" Then
      sender.text = "Adhoc"
    Else
      sender.text = common.fn_bktype(sender.text, "")
    End If
  End Sub
 
End Class
End Namespace
