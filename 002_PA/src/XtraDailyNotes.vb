' Lays out a daily notes report with date and text cells bound to its data source, and titles it
' with the current row's pet name before printing.
Namespace PA
Public Class XtraDailyNotes

    Dim bLoaded As Boolean = False

    Public Sub New()
        InitializeComponent()
        Me.Name = "XtraDailyNotes"
        ' The {0:d} format shows bkcomm_date as a culture-dependent short date.
        Me.cellDate.DataBindings.Add("Text", Me.DataSource, "bkcomm_date", "{0:d}")
        Me.cellNotes.DataBindings.Add("Text", Me.DataSource, "bkcomm_text")
        AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change
    End Sub

    Private Sub XtraDailyNotes_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        Me.lblTitle.Text = String.Format("Daily Notes for {0}", Me.GetCurrentColumnValue("pet_name"))
        Me.bLoaded = True
    End Sub

End Class
End Namespace
