' Prints the address book as a report over one query of tbladdressbook, sorted by company name
' then surname. The constructor loads the rows, binds each cell's Text to a column and hooks
' margin changes to a shared handler. At print time the name cell's bound text is replaced by
' forename plus surname. After printing, the report passes itself and its name to a shared
' defaults routine.
Namespace PA
Public Class XtraAddressBook

    Public Sub New()
        Me.InitializeComponent()

        ' The name is set here because the after-print handler passes it to the shared defaults
        ' routine.
        Me.Name = "XtraAddressBook"

        Me.DataSource = Nothing

        Me.DataSource = common.fn_select_da("select * from tbladdressbook order by abk_company_name, abk_surname")

        Me.DataMember = Me.DataMember

        ' This binding supplies only the surname, and BeforePrint overwrites the text with the
        ' full name.
        Me.cellAbkName.DataBindings.Add("Text", Me.DataSource, "abk_surname")
        Me.cellAbkCompanyName.DataBindings.Add("Text", Me.DataSource, "abk_company_name")
        Me.cellAbkCategory.DataBindings.Add("Text", Me.DataSource, "abk_category")
        Me.cellAbkEmail.DataBindings.Add("Text", Me.DataSource, "abk_email")

        Me.cellAbkNotes.DataBindings.Add("Text", Me.DataSource, "abk_notes")

        Me.cellAbkAddr1.DataBindings.Add("Text", Me.DataSource, "abk_addr1")
        Me.cellAbkAddr2.DataBindings.Add("Text", Me.DataSource, "abk_addr2")
        Me.cellAbkAddr2a.DataBindings.Add("Text", Me.DataSource, "abk_addr2a")
        Me.cellAbkAddr2b.DataBindings.Add("Text", Me.DataSource, "abk_addr2b")
        Me.cellAbkAddr3.DataBindings.Add("Text", Me.DataSource, "abk_addr3")
        Me.cellAbkPostcode.DataBindings.Add("Text", Me.DataSource, "abk_postcode")

        Me.cellAbkTelno1.DataBindings.Add("Text", Me.DataSource, "abk_telno_1")
        Me.cellAbkTelno2.DataBindings.Add("Text", Me.DataSource, "abk_telno_2")
        Me.cellAbkTelnoMobile.DataBindings.Add("Text", Me.DataSource, "abk_telno_mobile")
        Me.cellAbkFaxNo.DataBindings.Add("Text", Me.DataSource, "abk_fax_no")

        AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change

    End Sub

    Private Sub cellAbkName_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellAbkName.BeforePrint

        Try
            Dim userstring As String

            userstring = Me.GetCurrentColumnValue("abk_forename").ToString
            ' A space is added only when a forename exists, so "Ann" and "Lee" give "Ann Lee",
            ' while an empty forename gives just "Lee".
            If userstring <> "" Then userstring &= " "
            userstring &= Me.GetCurrentColumnValue("abk_surname").ToString

            Me.cellAbkName.Text = userstring

        Catch ex As Exception

        End Try

    End Sub

    Private Sub XtraAddressBook_AfterPrint(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.AfterPrint

        ' Passes the name set in the constructor, so changing that name changes what this call
        ' receives.
        Call reports.pr_get_report_defaults("PetAdmin", Me.Name, Me)

    End Sub

End Class
End Namespace
