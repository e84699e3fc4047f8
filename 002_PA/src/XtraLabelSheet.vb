' Prints customer address labels in a multi-column grid whose geometry comes from report
' parameters. When parameters are submitted, the report reloads customers whose cust_nopromotion
' is not 'Y'. From the second submission on, it also calls reports.pr_set_report_defaults. Before
' printing, the parameter values are copied into fields of the reports module and then applied to
' the paper, margins, band and panel sizes. Each label's text is assembled row by row from
' customer columns, with a different line layout when common.fn_country_code is "AUS".
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.ButtonPanel
Namespace PA
Public Class XtraLabelSheet
    ''' <summary>
    ''' Stays False until the first BeforePrint, so the first parameter submission skips saving
    ''' defaults.
    ''' </summary>
    Dim bLoaded As Boolean = False

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        lblAddress.DataBindings.Add("Text", DataSource, "cust_surname")
        ' This name is the key passed to both reports.pr_get_report_defaults and
        ' reports.pr_set_report_defaults.
        Me.Name = "XtraLabelSheet"
    End Sub
    ''' <summary>
    ''' Copies every parameter into fields of the reports module; BeforePrint calls it before the
    ''' layout is changed.
    ''' </summary>
    Private Sub pr_save()
        reports.sLSName = param_name.Value
        reports.iLSHeight = param_height.Value
        reports.iLSVertical = param_vertical_pitch.Value
        reports.iLSWidth = param_width.Value
        reports.iLSHorizontal = param_horiz_pitch.Value
        reports.iLSTopMargin = param_top_margin.Value
        reports.iLSLeftMargin = param_left_margin.Value
        reports.iLSTopIndent = param_top_indent.Value
        reports.iLSLeftIndent = param_left_indent.Value
        reports.sLSPaperKind = param_paper_kind.Value
        reports.sLSLandscape = param_landscape.Value
    End Sub
    Private Sub pr_adjust_fields()
        ' Any paper value other than "A4" selects Letter, and any orientation other than
        ' "Portrait" selects landscape.
        Me.PaperKind = IIf(param_paper_kind.Value = "A4", Drawing.Printing.PaperKind.A4, Drawing.Printing.PaperKind.Letter)
        Me.Landscape = IIf(param_landscape.Value = "Portrait", False, True)

        ' Zero height for the top margin band, so labels start at the page margin set below.
        TopMarginBand1.HeightF = 0
        ' adjust the label height and width
        XrPanel1.SizeF = New Drawing.SizeF(param_width.Value, param_height.Value)
        ' adjust the detail band height, thus vertical spacing between rows
        Detail.HeightF = param_vertical_pitch.Value
        ' detail spacing is horizontal separation between columns
        Detail.MultiColumn.ColumnSpacing = param_horiz_pitch.Value - param_width.Value
        ' The pitch is the distance from one column's start to the next, so a width of 200 and a
        ' pitch of 210 give a column width of 200 and a spacing of 10.
        Detail.MultiColumn.ColumnWidth = param_width.Value
        ' set page margins
        Margins = New Drawing.Printing.Margins(param_left_margin.Value, 0, param_top_margin.Value, 0)
        ' The indents offset the label inside its panel, and the next two lines shrink it by the
        ' same amounts: a width of 200 with a left indent of 10 gives a label width of 190, ending
        ' at the panel's right edge.
        lblAddress.LocationF = New Drawing.PointF(param_left_indent.Value, param_top_indent.Value)
        lblAddress.WidthF = param_width.Value - param_left_indent.Value
        lblAddress.HeightF = param_height.Value - param_top_indent.Value
        ' When param_lines is set, each label panel gets a full border, which helps line up the
        ' layout on blank paper.
        If param_lines.Value = True Then
            XrPanel1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Else
            XrPanel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        End If
    End Sub

    ''' <summary>
    ''' Once printing ends, the report calls reports.pr_get_report_defaults for this report and
    ''' makes the Parameters command visible again.
    ''' </summary>
    Private Sub XtraLabelSheet_AfterPrint(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.AfterPrint
        reports.pr_get_report_defaults("PetAdmin", Me.Name, Me)
        PrintingSystem.SetCommandVisibility(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, DevExpress.XtraPrinting.CommandVisibility.All)
    End Sub

    Private Sub XtraLabelSheet_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        ' Values are saved before the layout is applied, and bLoaded is set last, so later
        ' submissions store defaults.
        pr_save()
        pr_adjust_fields()
        bLoaded = True
    End Sub

    ''' <summary>
    ''' Replaces the default editors for three parameters: fixed-choice combo boxes for paper and
    ''' orientation, and a check box for borders.
    ''' </summary>
    Private Sub XtraLabelSheet_ParametersRequestBeforeShow(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestBeforeShow
        For Each info As DevExpress.XtraReports.Parameters.ParameterInfo In e.ParametersInformation
            If info.Parameter.Name = "param_paper_kind" Then
                Dim combo As New ComboBoxEdit()
                combo.Properties.TextEditStyle = TextEditStyles.HideTextEditor
                combo.Properties.Items.Add("A4")
                combo.Properties.Items.Add("Letter")
                info.Editor = combo
                ' The value is set to the first item only when no value has been loaded.
                If Convert.ToString(info.Parameter.Value) = "" Then info.Parameter.Value = combo.Properties.Items(0)

            ElseIf info.Parameter.Name = "param_landscape" Then
                Dim combo As New ComboBoxEdit()
                combo.Properties.TextEditStyle = TextEditStyles.HideTextEditor
                combo.Properties.Items.Add("Portrait")
                combo.Properties.Items.Add("Landscape")
                info.Editor = combo
                ' Defaults to "Portrait" only when no orientation value exists yet.
                If Convert.ToString(info.Parameter.Value) = "" Then info.Parameter.Value = combo.Properties.Items(0)

            ElseIf info.Parameter.Name = "param_lines" Then
                Dim check As New CheckEdit
                check.Text = ""
                ' The check box editor always starts unchecked, whatever value the parameter held.
                check.Checked = False
                info.Editor = check

            End If
        Next
    End Sub

    Private Sub XtraLabelSheet_ParametersRequestSubmit(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles Me.ParametersRequestSubmit

        ' Skipped on the first submission, before any print has happened.
        If bLoaded Then
            reports.pr_set_report_defaults("PetAdmin", Me.Name, Me)
        End If

        ' The data source is cleared before the fresh customer query is assigned.
        DataSource = Nothing
        DataSource = common.fn_select_da("select * from tblcustomer where cust_nopromotion<>'Y'")
        DataMember = Me.DataMember

        PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.Parameters, New Object() {True})
    End Sub

    ''' <summary>
    ''' Builds the label text from the current row. Empty fields are left out, and the name line
    ''' always ends with a carriage return.
    ''' </summary>
    Private Sub lblAddress_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles lblAddress.BeforePrint
        Try
            Dim sAddress As String = ""
            Dim sField As String = GetCurrentColumnValue("cust_title").ToString()
            If sField <> "" Then sAddress &= sField & " "      ' title
            sField = GetCurrentColumnValue("cust_forename").ToString()
            If sField <> "" Then sAddress &= sField & " "      ' FN 
            sField = GetCurrentColumnValue("cust_surname").ToString()
            If sField <> "" Then sAddress &= sField     ' Surname
            sAddress &= vbCr
            If common.fn_country_code = "AUS" Then
                sField = GetCurrentColumnValue("cust_addr1").ToString()
                If sField <> "" Then sAddress &= sField & vbCr    ' address 1  
                sField = GetCurrentColumnValue("cust_addr2").ToString()
                If sField <> "" Then sAddress &= sField & " " ' address 2   
                sField = GetCurrentColumnValue("cust_addr2a").ToString()
                If sField <> "" Then sAddress &= sField & " "    ' address 2a
                sField = GetCurrentColumnValue("cust_postcode").ToString()
                If sField <> "" Then sAddress &= sField  ' postcode
                sAddress &= vbCr
                sField = GetCurrentColumnValue("cust_addr2b").ToString()
                If sField <> "" Then sAddress &= sField & vbCr    ' address 2b   
            Else
                ' Otherwise each non-empty field, including cust_addr3, goes on its own line, and
                ' the postcode comes last.
                sField = GetCurrentColumnValue("cust_addr1").ToString()
                If sField <> "" Then sAddress &= sField & vbCr    ' address 1 
                sField = GetCurrentColumnValue("cust_addr2").ToString()
                If sField <> "" Then sAddress &= sField & vbCr    ' address 2
                sField = GetCurrentColumnValue("cust_addr2a").ToString()
                If sField <> "" Then sAddress &= sField & vbCr ' address 2a
                sField = GetCurrentColumnValue("cust_addr2b").ToString()
                If sField <> "" Then sAddress &= sField & vbCr    ' address 2b   
                sField = GetCurrentColumnValue("cust_addr3").ToString()
                If sField <> "" Then sAddress &= sField & vbCr    ' address 3    
                sField = GetCurrentColumnValue("cust_postcode").ToString()
                If sField <> "" Then sAddress &= sField & vbCr    ' postcode  
            End If

            ' Late-bound assignment to the sender's text. If any step above throws, the catch
            ' leaves the label's text unchanged.
            sender.text = sAddress
        Catch ex As Exception

        End Try
    End Sub

End Class
End Namespace
