' Shows one payment per row, binding its date, type, amount, surcharge and total cells to fields
' of the report's data source.
Namespace PA
Public Class XtraInvPay

    Public Sub New()
        InitializeComponent()

        '----- bind fields to datasource
        Me.cellPayDate.DataBindings.Add("Text", DataSource, "pay_date", "{0:d}")
        Me.cellPayType.DataBindings.Add("Text", DataSource, "pay_type")
        Me.cellPayAmount.DataBindings.Add("Text", DataSource, "pay_amount", "{0:c}")
        Me.cellPaySurcharge.DataBindings.Add("Text", DataSource, "pay_surcharge", "{0:c}")
        Me.cellPayTotal.DataBindings.Add("Text", DataSource, "pay_total", "{0:c}")
    End Sub

End Class
End Namespace
