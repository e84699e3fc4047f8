Namespace PA
''' <summary>
''' The card hung on a pet's run: run, pet, owner, dates, vet, feeding, medication and notes of one booked
''' pet (reports.pr_runreport_runcard, one card per pet for pr_runreport_runcard_all).
''' </summary>
Public Class XtraRunCard

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Name = "XtraRunCard"
        AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change
    End Sub

    Private Function fn_value(ByVal sColumn As String) As String
        Return Convert.ToString(GetCurrentColumnValue(sColumn))
    End Function

    Private Function fn_join(ByVal sSeparator As String, ByVal ParamArray aColumns() As String) As String
        Dim sText As String = ""
        For Each sColumn As String In aColumns
            If fn_value(sColumn) <> "" Then sText &= IIf(sText = "", "", sSeparator) & fn_value(sColumn)
        Next
        Return sText
    End Function

    Private Sub XtraRunCard_AfterPrint(sender As Object, e As EventArgs) Handles MyBase.AfterPrint
        reports.pr_get_report_defaults("PetAdmin", Name, Me)
    End Sub

    Private Sub cellOwner_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellOwner.BeforePrint
        cellOwner.Text = fn_join(" ", "cust_title", "cust_forename", "cust_surname")
    End Sub

    Private Sub cellTelephone_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellTelephone.BeforePrint
        cellTelephone.Text = fn_join(", ", "cust_telno_home", "cust_telno_mobile", "cust_telno_work")
        If fn_value("cust_contact_name") <> "" Then cellTelephone.Text &= vbCrLf & fn_join(" ", "cust_contact_name", "cust_contact_telno")
    End Sub

    Private Sub cellVet_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellVet.BeforePrint
        cellVet.Text = fn_join(", ", "vet_practice_name", "vet_telno_1")
    End Sub

    ' The feed type, the feeding times that are ticked (Y) and the feeding notes.
    Private Sub cellFeeding_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles cellFeeding.BeforePrint
        Dim sTimes As String = ""
        If fn_value("pet_feed_am") = "Y" Then sTimes &= " am"
        If fn_value("pet_feed_noon") = "Y" Then sTimes &= " noon"
        If fn_value("pet_feed_pm") = "Y" Then sTimes &= " pm"
        If fn_value("pet_feed_night") = "Y" Then sTimes &= " night"
        cellFeeding.Text = fn_value("pet_feedtype") & IIf(sTimes = "", "", " (" & Trim(sTimes) & ")")
        If fn_value("pet_feed_notes") <> "" Then cellFeeding.Text &= vbCrLf & fn_value("pet_feed_notes")
    End Sub
End Class
End Namespace
