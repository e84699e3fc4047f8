' Builds a seven-day diary grid for one booking type, with one row per resource and one column per
' day listing the customer surname and pet name booked there. The parameter prompt offers only the
' booking types enabled in gPrefs and defaults the start date to today. On submit, the diary rows
' are queried and pivoted into repDiaryDetail objects, then bound to the labels and grouped by
' resource. BeforePrint fills the title and the seven date headers and sets bLoaded, which later
' submissions check before saving the report defaults.
Imports DevExpress.XtraEditors.Controls

Namespace PA
Public Class XtraDiaryDetail
    ''' <summary>
    ''' Stays False until BeforePrint has run once, so the first parameter submission does not call
    ''' pr_set_report_defaults before the report has been rendered.
    ''' </summary>
    Dim bLoaded As Boolean = False

    Public Sub New()
        InitializeComponent()
        ' The same name is passed to pr_get_report_defaults and pr_set_report_defaults, so both
        ' calls use the same key.
        Me.Name = "XtraDiaryDetail"
        AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change
    End Sub

    Private Sub XtraDiaryDetail_AfterPrint(sender As Object, e As EventArgs) Handles MyBase.AfterPrint
        reports.pr_get_report_defaults("PetAdmin", Me.Name, Me)
    End Sub

    ''' <summary>
    ''' Holds one pivoted row: RES is the resource description, and F1 to F7 hold newline-separated
    ''' "surname, pet" entries for day offsets 0 to 6 from param_date.
    ''' </summary>
    Private Class repDiaryDetail
        Public Property RES As String
        Public Property F1 As String
        Public Property F2 As String
        Public Property F3 As String
        Public Property F4 As String
        Public Property F5 As String
        Public Property F6 As String
        Public Property F7 As String

        Public Sub New(Optional ByVal p0 As String = "", Optional ByVal p1 As String = "", Optional ByVal p2 As String = "", Optional ByVal p3 As String = "", Optional ByVal p4 As String = "", Optional ByVal p5 As String = "", Optional ByVal p6 As String = "", Optional ByVal p7 As String = "")
            RES = p0
            F1 = p1
            F2 = p2
            F3 = p3
            F4 = p4
            F5 = p5
            F6 = p6
            F7 = p7
        End Sub
    End Class

    Private Sub XtraDiaryDetail_BeforePrint(sender As Object, e As Printing.PrintEventArgs) Handles MyBase.BeforePrint
        ' The booking type is concatenated into the format string, and param_date fills {0:d} as a
        ' short date.
        lblTitle.Text = String.Format((param_bk_type.Value & " Details ({0:d})"), param_date.Value)

        lblDate1.Text = String.Format("{0:d}", param_date.Value)
        ' Each header is param_date plus its column offset, so a start of 1 March gives lblDate2
        ' as 2 March and lblDate7 as 7 March.
        lblDate2.Text = String.Format("{0:d}", DateAdd(DateInterval.Day, 1, CDate(param_date.Value)))
        lblDate3.Text = String.Format("{0:d}", DateAdd(DateInterval.Day, 2, CDate(param_date.Value)))
        lblDate4.Text = String.Format("{0:d}", DateAdd(DateInterval.Day, 3, CDate(param_date.Value)))
        lblDate5.Text = String.Format("{0:d}", DateAdd(DateInterval.Day, 4, CDate(param_date.Value)))
        lblDate6.Text = String.Format("{0:d}", DateAdd(DateInterval.Day, 5, CDate(param_date.Value)))
        lblDate7.Text = String.Format("{0:d}", DateAdd(DateInterval.Day, 6, CDate(param_date.Value)))

        bLoaded = True
    End Sub

    Private Sub XtraDiaryDetail_ParametersRequestBeforeShow(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles MyBase.ParametersRequestBeforeShow
        For Each param In e.ParametersInformation
            If param.Parameter.Name = "param_bk_type" Then
                ' The free-text editor is replaced by a combo box that allows only selection from
                ' the list.
                Dim bklist As New DevExpress.XtraEditors.ComboBoxEdit
                bklist.Properties.TextEditStyle = TextEditStyles.DisableTextEditor
                If gPrefs(801) = "Y" Then bklist.Properties.Items.Add("Grooming")
                If gPrefs(802) = "Y" Then bklist.Properties.Items.Add("Hydrotherapy")
                If gPrefs(836) = "Y" Then bklist.Properties.Items.Add("Walking")
                If gPrefs(832) = "Y" Then bklist.Properties.Items.Add("Day Camp")

                param.Editor = bklist
                ' The first enabled type is preselected; if no preference is "Y", the list is
                ' empty and the parameter keeps its value.
                If bklist.Properties.Items.Count > 0 Then
                    param.Parameter.Value = bklist.Properties.Items(0)
                End If
            ElseIf param.Parameter.Name = "param_date" Then
                ' The date is reset to today each time the prompt is shown.
                param.Parameter.Value = Today
            End If
        Next
    End Sub

    Private Sub XtraDiaryDetail_ParametersRequestSubmit(sender As Object, e As DevExpress.XtraReports.Parameters.ParametersRequestEventArgs) Handles MyBase.ParametersRequestSubmit
        If bLoaded Then
            reports.pr_set_report_defaults("PetAdmin", Me.Name, Me)
        End If

        ' Ordering by res_desc first is required, because the loop below opens a new row whenever
        ' res_desc changes, and unsorted input would split one resource across several rows. The
        ' date range is inclusive, so it covers exactly seven days, and quotes in the booking type
        ' are doubled.
        Dim sSQL As String = "select cust_surname" &
                                   ", pet_name" &
                                   ", d_date" &
                                   ", res_desc" &
                               " from tblcustomer" &
                                   ", tblpet" &
                                   ", tblresource" &
                                   ", tbldiary" &
                                   ", tblbooking" &
                              " where cust_no = pet_cust_no" &
                                   " and bk_status in ('','V','O')" &
                                   " and d_resource_no = res_no" &
                                   " and bk_no = d_bk_no" &
                                   " and pet_no = d_pet_no" &
                                   " and res_bk_type = '" & Replace(fn_dbbktype(param_bk_type.Value), "'", "''") & "'" &
                                   " and d_date between " & fn_SQLdate(CDate(param_date.Value)) &
                                   " and " & fn_SQLdate(DateAdd(DateInterval.Day, 6, CDate(param_date.Value))) &
                               " order by res_desc, d_date, cust_surname, pet_name"

        Dim reader As OleDb.OleDbDataReader = fn_select(sSQL)

        ' An empty resource means that no row has been started yet.
        Dim resource As Object = ""
        Dim rep As repDiaryDetail = Nothing
        Dim repList As New ArrayList
        Dim sTemp As String = ""
        While reader.Read
            sTemp = reader("cust_surname") & ", " & reader("pet_name")

            ' When the row is for the same resource, the entry is appended to that day's column,
            ' with CRLF between entries.
            If reader("res_desc") = resource Then
                ' The column is chosen by the day offset: a start of 1 March and a d_date of 3
                ' March give 2, which fills F3. Any offset outside 0 to 6 matches no case and is
                ' dropped.
                Select Case DateDiff(DateInterval.Day, CDate(param_date.Value), CDate(reader("d_date")))
                    Case 0
                        rep.F1 = IIf(rep.F1 = "", sTemp, rep.F1 & vbCrLf & sTemp)
                    Case 1
                        rep.F2 = IIf(rep.F2 = "", sTemp, rep.F2 & vbCrLf & sTemp)
                    Case 2
                        rep.F3 = IIf(rep.F3 = "", sTemp, rep.F3 & vbCrLf & sTemp)
                    Case 3
                        rep.F4 = IIf(rep.F4 = "", sTemp, rep.F4 & vbCrLf & sTemp)
                    Case 4
                        rep.F5 = IIf(rep.F5 = "", sTemp, rep.F5 & vbCrLf & sTemp)
                    Case 5
                        rep.F6 = IIf(rep.F6 = "", sTemp, rep.F6 & vbCrLf & sTemp)
                    Case 6
                        rep.F7 = IIf(rep.F7 = "", sTemp, rep.F7 & vbCrLf & sTemp)
                End Select
            Else
                ' The finished row for the previous resource is stored before the new one is
                ' started.
                If resource <> "" Then
                    repList.Add(rep)
                End If

                resource = reader("res_desc")
                rep = New repDiaryDetail(resource)

                Select Case DateDiff(DateInterval.Day, CDate(param_date.Value), CDate(reader("d_date")))
                    Case 0
                        rep.F1 = sTemp
                    Case 1
                        rep.F2 = sTemp
                    Case 2
                        rep.F3 = sTemp
                    Case 3
                        rep.F4 = sTemp
                    Case 4
                        rep.F5 = sTemp
                    Case 5
                        rep.F6 = sTemp
                    Case 6
                        rep.F7 = sTemp
                End Select
            End If
        End While
        ' The last open row is flushed here; an empty result leaves repList empty.
        If resource <> "" Then
            repList.Add(rep)
        End If
        reader.Close()

        Me.DataSource = Nothing
        Me.DataSource = repList
        Me.DataMember = Me.DataMember
        ' Bindings are cleared before adding, so repeated submissions do not bind the same Text
        ' property twice.
        lblResource.DataBindings.Clear()
        lblResource.DataBindings.Add("Text", repList, "RES")

        lbl1.DataBindings.Clear()
        lbl1.DataBindings.Add("Text", repList, "F1")
        lbl2.DataBindings.Clear()
        lbl2.DataBindings.Add("Text", repList, "F2")
        lbl3.DataBindings.Clear()
        lbl3.DataBindings.Add("Text", repList, "F3")
        lbl4.DataBindings.Clear()
        lbl4.DataBindings.Add("Text", repList, "F4")
        lbl5.DataBindings.Clear()
        lbl5.DataBindings.Add("Text", repList, "F5")
        lbl6.DataBindings.Clear()
        lbl6.DataBindings.Add("Text", repList, "F6")
        lbl7.DataBindings.Clear()
        lbl7.DataBindings.Add("Text", repList, "F7")

        ' Grouping on RES gives each resource its own group header, in the order the query
        ' returned them.
        Dim gf As New DevExpress.XtraReports.UI.GroupField
        gf.FieldName = "RES"

        Me.GroupHeader1.GroupFields.Clear()
        Me.GroupHeader1.GroupFields.Add(gf)
        Me.PrintingSystem.ExecCommand(DevExpress.XtraPrinting.PrintingSystemCommand.Margins, New Object() {False})
    End Sub
End Class
End Namespace
