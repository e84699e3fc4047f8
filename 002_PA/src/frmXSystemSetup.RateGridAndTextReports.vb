' Builds an editable rate grid with one column per active service of a bill type, one row per item
' from a caller-supplied query, and then fills in stored rates for the chosen peak option. The
' grid's columns come from a query that returns no rows, so rows are added through the view
' itself. Rates are either current (no date) or future (dated), depending on the setup type passed
' in. The text-reports routine only shows its panel.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports System
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraEditors.Repository

Namespace PA
Partial Public Class frmXSystemSetup
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The sSQL query must return the row key in column 0 and the description in column 1.
    ''' </summary>
    Private Sub pr_populate_rates0(ByVal stype As String, ByVal sBillType As String, ByVal sSQL As String, ByVal view As GridView, ByVal gcControl As DevExpress.XtraGrid.GridControl)
        Dim oReader As OleDb.OleDbDataReader
        Dim sHeader As String = ""

        ' Service columns are named "__" plus the service number, so later steps can find a
        ' service's column by its FieldName.
        oReader = common.fn_select("select srv_no, srv_code from tblservice where srv_code not in ('PICKUP','DROPOFF') and srv_inactive <> 'Y' and srv_bill_type = '" & Replace(sBillType, "'", "''") & "' order by srv_code asc")
        Do While oReader.Read
            If sHeader = "" Then
                sHeader = "select 0 as _key_rate, '' as _desc_rate, '' as __" & oReader.Item("srv_no") & " "
            Else
                sHeader = sHeader & ", '' as __" & oReader.Item("srv_no") & " "
            End If
        Loop
        If sHeader <> "" Then
            ' The where 0=1 filter returns column shape only; for example, services 3 and 7 give
            ' the columns _key_rate, _desc_rate, __3 and __7 with no rows.
            sHeader = sHeader & " from tblsystem where 0=1"
        End If
        oReader.Close()
        view.Columns.Clear()
        gcControl.DataSource = Nothing
        ' With no matching active services, the grid is left with no columns and no data source.
        If sHeader = "" Then Exit Sub
        gcControl.DataSource = common.fn_select_da(sHeader)

        view.Columns("_key_rate").Visible = False
        view.Columns("_key_rate").Caption = "ID"
        Select Case sBillType
            Case "A" : view.Columns("_desc_rate").Caption = "Animal"
            Case "B" : view.Columns("_desc_rate").Caption = "Breed"
            Case "C" : view.Columns("_desc_rate").Caption = "Category"
            Case "R" : view.Columns("_desc_rate").Caption = C_SETUP_RUN_SIZE
            Case "W" : view.Columns("_desc_rate").Caption = "Weight"
        End Select

        view.Columns("_desc_rate").OptionsColumn.AllowEdit = False
        view.Columns("_desc_rate").Fixed = FixedStyle.Left

        ' Captions are looked up across all services, but only columns already created for active
        ' services are changed.
        oReader = common.fn_select("select srv_no, srv_code from tblservice")
        Do While oReader.Read
            For iCol As Integer = 0 To view.Columns.Count - 1
                If view.Columns(iCol).FieldName = "__" & oReader.Item("srv_no") Then
                    view.Columns(iCol).Caption = oReader.Item("srv_code")
                    view.Columns(iCol).Tag = oReader.Item("srv_no")
                    view.Columns(iCol).AppearanceCell.TextOptions.HAlignment = HorzAlignment.Far
                    view.Columns(iCol).ColumnEdit = editRate
                    Exit For
                End If
            Next
        Loop
        oReader.Close()

        oReader = common.fn_select(sSQL)
        Do While oReader.Read
            ' Committing the new row lets RowCount - 1 address it for the following
            ' SetRowCellValue calls.
            view.AddNewRow()
            view.UpdateCurrentRow()
            view.SetRowCellValue(view.RowCount - 1, "_key_rate", oReader.Item(0))
            view.SetRowCellValue(view.RowCount - 1, "_desc_rate", oReader.Item(1))

            ' Service cells start at 0, so a service with no stored rate shows zero instead of a
            ' blank.
            For iCol As Integer = 2 To view.Columns.Count - 1 Step 1
                If InStr(view.Columns(iCol).FieldName, "_key_") = 0 Then
                    view.SetRowCellValue(view.RowCount - 1, view.Columns(iCol), 0)
                End If
            Next
        Loop
        oReader.Close()

        Dim iPeak As String = RadioGroup1.EditValue
        ' C_SETUP_RATES selects undated current rates; any other setup type selects dated future
        ' rates.
        Dim sFuture As String = IIf(stype = C_SETUP_RATES, " and r_date is null ", " and r_date is not null ")

        oReader = common.fn_select("select r_key, r_srv_no, r_srv_rate, r_date, srv_code from tblrate, tblservice  where r_srv_no=srv_no and r_peak='" & Replace(iPeak, "'", "''") & "' " & " and r_billtype='" & Replace(sBillType, "'", "''") & "' " & sFuture)
        Do While oReader.Read
            Dim iRateKey As Integer = oReader.Item("r_key")
            Dim iService As Integer = oReader.Item("r_srv_no")
            ' Each dated rate overwrites the picker, so it ends up showing the date of the last
            ' row read.
            If IsDBNull(oReader.Item("r_date")) = False Then dtpFuture.EditValue = CDate(oReader.Item("r_date"))

            For iCol As Integer = 0 To view.Columns.Count - 1
                If "__" & oReader.Item("r_srv_no") = view.Columns(iCol).FieldName Then
                    For iRow As Integer = 0 To view.RowCount - 1
                        ' A rate is placed in the row whose _key_rate equals r_key; if no row
                        ' matches, the rate is skipped.
                        If iRateKey = view.GetRowCellValue(iRow, "_key_rate") Then
                            view.SetRowCellValue(iRow, view.Columns(iCol), CDbl(oReader.Item("r_srv_rate")))
                            Exit For
                        End If
                    Next
                    Exit For
                End If
            Next
        Loop
        oReader.Close()

        view.TopRowIndex = 0
    End Sub

    Private Sub pr_populate_text_reports()
        ' Only raises the reports group; nothing is loaded here.
        grpReports.BringToFront()
    End Sub

End Class
End Namespace
