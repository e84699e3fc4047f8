' Lists pets whose inoculations expire on or before the end of their boarding stay, for bookings
' that start between today and a chosen horizon. When the parameter panel opens,
' ParametersRequestBeforeShow swaps in custom editors and restores saved choices from the ini
' file. ParametersRequestSubmit turns the horizon into an end date, builds an inoculation filter
' from the ticked "p_" parameters, runs the query and saves the choices. At print time,
' Detail_BeforePrint gathers each customer's rows into three text buffers and suppresses the band
' until that customer's last row. The pet, inoculation and expiry cell handlers then write the
' buffers out and empty them.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.Parameters

Namespace PA
Public Class XtraVaccine
    Private currentSortCell As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' Stays False until the report's BeforePrint has run, so ParametersRequestSubmit does not
    ''' write report defaults back on the first submission.
    ''' </summary>
    Dim bLoaded As Boolean = False
    ''' <summary>
    ''' Each buffer holds one line per data row of the current customer; Detail_BeforePrint appends
    ''' to it and the matching cell handler prints it and resets it to "".
    ''' </summary>
    Dim sCellInoculation As String = ""
    Dim sCellExpires As String = ""
    Dim sPet As String = ""

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add the constructor code after InitializeComponent(...).
        Me.Name = "XtraVaccine"
        ' These bindings give the cells their default text, but each of these cells also has a
        ' BeforePrint handler below that replaces Text.
        cellCustomer.DataBindings.Add("Text", DataSource, "cust_surname")
        cellAddress.DataBindings.Add("Text", DataSource, "cust_addr1")
        cellPhone.DataBindings.Add("Text", DataSource, "cust_telno_home")
        cellPet.DataBindings.Add("Text", DataSource, "pet_name")
        cellInoculation.DataBindings.Add("Text", DataSource, "inn_desc")
        cellExpires.DataBindings.Add("Text", DataSource, "expiry_date", "{0:d}")

        AddHandler PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change

    End Sub

    Private Sub XtraVaccine_AfterPrint(sender As Object, e As EventArgs) Handles Me.AfterPrint

        ' Once printing finishes, the stored defaults for this report name are applied again,
        ' landscape is forced and the Page Setup command is shown.
        reports.pr_get_report_defaults("PetAdmin", Name, Me)
        PrintingSystem.PageSettings.Landscape = True
        PrintingSystem.SetCommandVisibility(DevExpress.XtraPrinting.PrintingSystemCommand.PageSetup, DevExpress.XtraPrinting.CommandVisibility.All)

    End Sub

    Private Sub XtraVaccine_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint

        ' The parameter holds text such as "2 weeks", so the title reads "within 2 weeks"; the
        ' {0:d} format has no effect on a string.
        lblTitle.Text = String.Format("Inocs. Expiring for pets arriving within {0:d}", param_arriving.Value)
        bLoaded = True

    End Sub

    Private Sub XtraVaccine_ParametersRequestBeforeShow(sender As Object, e As ParametersRequestEventArgs) _
        Handles Me.ParametersRequestBeforeShow
        ' Runs before the parameter panel is shown and replaces the default editors.
        For Each info As ParameterInfo In e.ParametersInformation
            If info.Parameter.Name = "param_arriving" Then

                ' Typing is disabled, so the value can only be one of the ten strings that the
                ' Select Case in ParametersRequestSubmit recognises.
                Dim cb As New ComboBoxEdit

                With cb
                    .Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
                    .Properties.Items.Add("1 week")
                    .Properties.Items.Add("2 weeks")
                    .Properties.Items.Add("3 weeks")
                    .Properties.Items.Add("4 weeks")
                    .Properties.Items.Add("1 month")
                    .Properties.Items.Add("2 months")
                    .Properties.Items.Add("3 months")
                    .Properties.Items.Add("4 months")
                    .Properties.Items.Add("5 months")
                    .Properties.Items.Add("6 months")

                End With

                info.Editor = cb

                ' A saved value is restored only if it exactly matches a list item; anything else,
                ' including a missing ini entry, falls back to "1 month".
                Dim sParam As String = inifile.fn_ini_read("Reports_" & Name, "param_arriving")
                Select Case sParam
                    Case "1 week" : info.Parameter.Value = sParam
                    Case "2 weeks" : info.Parameter.Value = sParam
                    Case "3 weeks" : info.Parameter.Value = sParam
                    Case "4 weeks" : info.Parameter.Value = sParam
                    Case "1 month" : info.Parameter.Value = sParam
                    Case "2 months" : info.Parameter.Value = sParam
                    Case "3 months" : info.Parameter.Value = sParam
                    Case "4 months" : info.Parameter.Value = sParam
                    Case "5 months" : info.Parameter.Value = sParam
                    Case "6 months" : info.Parameter.Value = sParam
                    Case Else : info.Parameter.Value = "1 month"
                End Select

            ElseIf Mid(info.Parameter.Name, 1, 2) = "p_" Then
                ' Any parameter whose name starts with "p_" gets a blank-captioned checkbox,
                ' ticked when the ini file holds "Y" for that name.
                Dim ceQ As New CheckEdit
                ceQ.Text = ""
                info.Editor = ceQ
                info.Parameter.Value = (inifile.fn_ini_read("Reports_" + Name, info.Parameter.Name) = "Y")
            End If

        Next

    End Sub

    Private Sub XtraVaccine_ParametersRequestSubmit(sender As Object, e As ParametersRequestEventArgs) _
        Handles Me.ParametersRequestSubmit

        If bLoaded Then reports.pr_set_report_defaults("PetAdmin", Name, Me)

        ' Starts at Today, so a horizon value that matches no case leaves a window of today only.
        Dim sDateTo As DateTime = Today
        Dim sPets As String
        Dim sSQL As String

        ' Week options add days, e.g. "2 weeks" is Today plus 14. Month options add calendar
        ' months, which DateAdd clamps to month end, so "1 month" from 31 January gives the last
        ' day of February.
        Select Case param_arriving.Value

            Case "1 week"
                sDateTo = DateAdd(DateInterval.Day, 7, Today)
            Case "2 weeks"
                sDateTo = DateAdd(DateInterval.Day, 14, Today)
            Case "3 weeks"
                sDateTo = DateAdd(DateInterval.Day, 21, Today)
            Case "4 weeks"
                sDateTo = DateAdd(DateInterval.Day, 28, Today)

            Case "1 month"
                sDateTo = DateAdd(DateInterval.Month, 1, Today)
            Case "2 months"
                sDateTo = DateAdd(DateInterval.Month, 2, Today)
            Case "3 months"
                sDateTo = DateAdd(DateInterval.Month, 3, Today)
            Case "4 months"
                sDateTo = DateAdd(DateInterval.Month, 4, Today)
            Case "5 months"
                sDateTo = DateAdd(DateInterval.Month, 5, Today)
            Case "6 months"
                sDateTo = DateAdd(DateInterval.Month, 6, Today)

        End Select

        sPets = ""

        ' Each ticked "p_" parameter adds the rest of its name as an inn_no value. For example,
        ' p_3 and p_7 ticked give "and inn_no in (3,7) ". With none ticked, no filter is added and
        ' all inoculations qualify.
        For Each param As DevExpress.XtraReports.Parameters.Parameter In Parameters
            If Mid(param.Name, 1, 2) = "p_" Then
                If param.Value = True Then
                    If sPets = "" Then
                        sPets = sPets + Mid(param.Name, 3)
                    Else
                        sPets = sPets + "," + Mid(param.Name, 3)
                    End If
                End If
            End If
        Next
        If sPets <> "" Then sPets = "and inn_no in (" + sPets + ") "

        ' Keeps bookings with status '', 'V' or 'O' that start between today and sDateTo, and
        ' inoculations whose expiry (inoculation date plus inn_duration_months) is no later than
        ' the booking end. The dateadd interval is quoted only when common.gSQLServer is empty.
        ' Distinct collapses repeats from several booking items. Sorting by cust_surname then
        ' cust_no keeps each customer's rows adjacent, which Detail_BeforePrint depends on.
        sSQL = "select distinct cust_no, pet_no, cust_title, cust_forename, cust_surname, cust_addr1, " &
             "cust_addr2, cust_addr2a, cust_addr2b, cust_addr3, cust_postcode," &
             "cust_telno_home, cust_telno_work, cust_telno_mobile, cust_email, cust_email2, pet_name, inn_desc, dateadd(" & IIf(common.gSQLServer = "", "'m'", "m") & ", inn_duration_months, pi_innoculation_date) as expiry_date " &
             "from tblcustomer, tblpet, tblinnoculation, tblpetinnoculation, tblbooking, tblbookingitem " &
             "where pet_cust_no = cust_no and bk_no=bi_bk_no and bi_pet_no=pet_no and bk_cust_no=cust_no and bk_status in ('','V','O') " &
             "and pi_pet_no=pet_no " &
             "and pi_inn_no=inn_no " &
             "and bk_start_date between " & common.fn_SQLdate(Today) & " and " & common.fn_SQLdate(sDateTo) & " " &
             "and dateadd(" & IIf(common.gSQLServer = "", "'m'", "m") & ", inn_duration_months, pi_innoculation_date) <= bk_end_date " &
             sPets &
             "order by cust_surname, cust_no, pet_name,inn_desc"

        ' The source is cleared before the new result is assigned, so the report binds to fresh
        ' data.
        DataSource = Nothing : DataSource = common.fn_select_da(sSQL) : DataMember = DataMember

        PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.PageSetup, {False})

        ' Saves the choices that ParametersRequestBeforeShow restores next time; checkboxes are
        ' stored as "Y" or "".
        inifile.pr_ini_write("Reports_" + Me.Name, "param_arriving", param_arriving.Value)
        For Each oParam As DevExpress.XtraReports.Parameters.Parameter In Parameters
            If Mid(oParam.Name, 1, 2) = "p_" Then
                inifile.pr_ini_write("Reports_" + Me.Name, oParam.Name, IIf(oParam.Value, "Y", ""))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Builds a multi-line address and skips blank parts. When the country code is "AUS", the
    ''' postcode comes before cust_addr2b and cust_addr3 is not used; otherwise the order is
    ''' cust_addr2b, cust_addr3, postcode. Any exception while reading the columns blanks the cell.
    ''' </summary>
    Private Sub cellAddress_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles cellAddress.BeforePrint

        Dim sAddress As String, sLine As String

        Try
            sAddress = GetCurrentColumnValue("cust_addr1").ToString
            sLine = GetCurrentColumnValue("cust_addr2").ToString
            If sLine <> "" Then sAddress = sAddress + vbCrLf + sLine

            sLine = GetCurrentColumnValue("cust_addr2a").ToString
            If sLine <> "" Then sAddress = sAddress + vbCrLf + sLine

            If common.fn_country_code = "AUS" Then
                sLine = GetCurrentColumnValue("cust_postcode").ToString
                If sLine <> "" Then sAddress = sAddress + vbCrLf + sLine
                sLine = GetCurrentColumnValue("cust_addr2b").ToString
                If sLine <> "" Then sAddress = sAddress + vbCrLf + sLine
            Else
                sLine = GetCurrentColumnValue("cust_addr2b").ToString
                If sLine <> "" Then sAddress = sAddress + vbCrLf + sLine
                sLine = GetCurrentColumnValue("cust_addr3").ToString
                If sLine <> "" Then sAddress = sAddress + vbCrLf + sLine
                sLine = GetCurrentColumnValue("cust_postcode").ToString
                If sLine <> "" Then sAddress = sAddress + vbCrLf + sLine

            End If


            cellAddress.Text = sAddress

        Catch ex As Exception
            cellAddress.Text = ""
        End Try


    End Sub

    ''' <summary>
    ''' Formats the name as surname, then title and forename, e.g. "Smith, Mr John". If both title
    ''' and forename are empty, only the surname is shown, with no comma.
    ''' </summary>
    Private Sub cellCustomer_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles cellCustomer.BeforePrint

        Dim sTitle As String, sForname As String, sSurname As String
        Try
            sTitle = GetCurrentColumnValue("cust_title").ToString
            sForname = GetCurrentColumnValue("cust_forename").ToString
            sSurname = GetCurrentColumnValue("cust_surname").ToString
            If sTitle <> "" Or sForname <> "" Then
                sSurname = sSurname + ","
                If sTitle <> "" Then
                    sSurname = sSurname + " " + sTitle
                End If
                If sForname <> "" Then
                    sSurname = sSurname + " " + sForname
                End If
            End If
            cellCustomer.Text = sSurname
        Catch ex As Exception
            cellCustomer.Text = ""
        End Try

    End Sub

    ''' <summary>
    ''' Prints one line per non-empty contact, prefixed "h:", "m:", "w:" or "e:". Email values are
    ''' trimmed but phone numbers are not.
    ''' </summary>
    Private Sub cellPhone_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles cellPhone.BeforePrint

        Dim sPhoneNumbers As String = "", sHome As String, sMobile As String, sWork As String, sEmail As String, sEmail2 As String
        Try
            sHome = GetCurrentColumnValue("cust_telno_home").ToString
            sMobile = GetCurrentColumnValue("cust_telno_mobile").ToString
            sWork = GetCurrentColumnValue("cust_telno_work").ToString
            sEmail = Trim(GetCurrentColumnValue("cust_email").ToString)
            sEmail2 = Trim(GetCurrentColumnValue("cust_email2").ToString)
            If sHome <> "" Then sPhoneNumbers = "h: " + sHome
            If sMobile <> "" Then
                If sPhoneNumbers <> "" Then sPhoneNumbers = sPhoneNumbers + vbCrLf
                sPhoneNumbers = sPhoneNumbers + "m: " + sMobile
            End If
            If sWork <> "" Then
                If sPhoneNumbers <> "" Then sPhoneNumbers = sPhoneNumbers + vbCrLf
                sPhoneNumbers = sPhoneNumbers + "w: " + sWork
            End If
            If sEmail <> "" Then
                If sPhoneNumbers <> "" Then sPhoneNumbers = sPhoneNumbers + vbCrLf
                sPhoneNumbers = sPhoneNumbers + "e: " + sEmail
            End If
            If sEmail2 <> "" Then
                If sPhoneNumbers <> "" Then sPhoneNumbers = sPhoneNumbers + vbCrLf
                sPhoneNumbers = sPhoneNumbers + "e: " + sEmail2
            End If

            cellPhone.Text = sPhoneNumbers

        Catch ex As Exception
            cellPhone.Text = ""
        End Try

    End Sub

    ''' <summary>
    ''' Runs for every row and appends the pet, inoculation and expiry to the buffers. A cancelled
    ''' band does not run its cell handlers, so the buffers keep growing until the customer's last
    ''' row prints. For example, rows (Rex, Rabies) then (Rex, Kennel cough) for one customer: the
    ''' first row is cancelled and the second prints both lines in each cell.
    ''' </summary>
    Private Sub Detail_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint

        If sPet = "" Then
            sPet = GetCurrentColumnValue("pet_name")
        Else
            sPet = sPet & vbCrLf & GetCurrentColumnValue("pet_name")
        End If

        If sCellInoculation = "" Then
            sCellInoculation = GetCurrentColumnValue("inn_desc")
        Else
            sCellInoculation = sCellInoculation & vbCrLf & GetCurrentColumnValue("inn_desc")
        End If

        If sCellExpires = "" Then
            sCellExpires = GetCurrentColumnValue("expiry_date")
        Else
            sCellExpires = sCellExpires & vbCrLf & GetCurrentColumnValue("expiry_date")
        End If

        ' The final row has no next row to compare, so it always prints. Otherwise printing is
        ' held back while the next row belongs to the same cust_no.
        If CurrentRowIndex <> RowCount - 1 Then
            If GetCurrentColumnValue("cust_no") = GetNextColumnValue("cust_no") Then
                e.Cancel = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Writes out the inoculations gathered for this customer and clears the buffer, so the next
    ''' customer starts empty.
    ''' </summary>
    Private Sub cellInoculation_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles cellInoculation.BeforePrint

        cellInoculation.Text = sCellInoculation
        sCellInoculation = ""

    End Sub

    ''' <summary>
    ''' Same flush-and-reset as the inoculation cell, applied to the gathered expiry dates.
    ''' </summary>
    Private Sub cellExpires_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles cellExpires.BeforePrint

        cellExpires.Text = sCellExpires
        sCellExpires = ""

    End Sub

    ''' <summary>
    ''' Same flush-and-reset for the pet names, so one printed band shows every row for the
    ''' customer.
    ''' </summary>
    Private Sub cellPet_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles cellPet.BeforePrint

        cellPet.Text = sPet
        sPet = ""

    End Sub
End Class
End Namespace
