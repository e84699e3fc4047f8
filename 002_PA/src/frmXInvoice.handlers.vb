Namespace PA
Partial Public Class frmXInvoice
    Inherits DevExpress.XtraEditors.XtraForm

#Region "report menu"

    Private Sub mnuReport_Popup(sender As Object, e As EventArgs) Handles mnuReport.Popup
        pr_clear_glyphs(mnuReport)
        ' An adhoc invoice or a new booking has no stored booking to mark yet.
        If iBkNo <= 0 Then Exit Sub
        pr_glyphs(mnuReport, iBkNo, iCustNo, 0)
    End Sub

    Private Sub popupPrint_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles popPreview.ItemClick, popEmail.ItemClick, popPrint.ItemClick, popPrint2.ItemClick
        popPreview.Checked = (e.Item.Caption = popPreview.Caption)
        popEmail.Checked = (e.Item.Caption = popEmail.Caption)
        popPrint.Checked = (e.Item.Caption = popPrint.Caption)
        popPrint2.Checked = (e.Item.Caption = popPrint2.Caption)
        sMenuAction = e.Item.Caption

        ' save action to ini
        pr_ini_write(Name, mnuPressed.Caption & "_report_popup", e.Item.Caption)

        ' now run the report whose action menu this was
        Dim bsi As DevExpress.XtraBars.ViewInfo.BarSelectionInfo = BarManager1.InternalGetService(GetType(DevExpress.XtraBars.ViewInfo.BarSelectionInfo))
        bsi.ClickLink(mnuPressed)
    End Sub

    Private Sub PopupPrint_BeforePopup(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles PopupPrint.BeforePopup
        ' the action menu is shared by all reports, so the one it opens for is remembered
        mnuPressed = BarManager1.HighlightedLink

        sMenuAction = fn_ini_read(Name, mnuPressed.Caption & "_report_popup")
        If sMenuAction = "" Then sMenuAction = popPreview.Caption

        popPreview.Checked = (sMenuAction = popPreview.Caption)
        popPrint.Checked = (sMenuAction = popPrint.Caption)
        popPrint2.Checked = (sMenuAction = popPrint2.Caption)
        popEmail.Checked = (sMenuAction = popEmail.Caption)
    End Sub

    Private Sub mnuNotes_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuNotes.ItemClick
        My.Forms.frmXBookingNotes.ShowDialog()
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Prints TextToPrint page by page within the margins; what does not fit goes on the next page.
        Dim oFont As New Font("Courier New", 10)
        Dim iChars As Integer
        Dim iLines As Integer
        e.Graphics.MeasureString(TextToPrint, oFont, e.MarginBounds.Size, StringFormat.GenericTypographic, iChars, iLines)
        e.Graphics.DrawString(TextToPrint, oFont, Brushes.Black, e.MarginBounds, StringFormat.GenericTypographic)
        TextToPrint = Mid(TextToPrint, iChars + 1)
        e.HasMorePages = (TextToPrint <> "")
    End Sub

#End Region

#Region "invoice lines"

    Private Sub gcInvoice_MouseDown(sender As Object, e As MouseEventArgs) Handles gcInvoice.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            DoShowMenu(viewInvoice.CalcHitInfo(New Point(e.X, e.Y)), viewInvoice, BarManager1, "barMenu")
        End If
    End Sub

    Private Sub viewInvoice_ShowingEditor(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles viewInvoice.ShowingEditor
        ' Only the discount of a service line is typed in the grid; extras are changed through
        ' their own menu.
        If viewInvoice.FocusedColumn.FieldName <> "ii_discount" Or viewInvoice.GetFocusedRowCellValue("ii_type") & "" = "E" Then e.Cancel = True
    End Sub

    Private Sub viewInvoice_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles viewInvoice.RowClick
        ' A double click on an extra opens it, as Modify does.
        If e.Clicks = 2 And viewInvoice.GetRowCellValue(e.RowHandle, "ii_type") & "" = "E" Then
            mnuExtrasModify_Click(sender, Nothing)
        End If
    End Sub

    Private Sub viewInvoice_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles viewInvoice.CustomDrawCell
        ' A line charged at other than the full rate shows its percentage in red.
        If e.Column.FieldName = "ii_discount" Then
            If IsNumeric(e.CellValue) AndAlso CDbl(e.CellValue) <> 100 Then e.Appearance.ForeColor = Color.Red
        End If
    End Sub

    Private Sub txtDiscountTotal_TextChanged(sender As Object, e As EventArgs) Handles txtDiscountTotal.TextChanged
        ' A discount given shows in red.
        txtDiscountTotal.ForeColor = IIf(Val(txtDiscountTotal.EditValue) <> 0, Color.Red, Color.Black)
    End Sub

    Private Sub txtTotalDue_TextChanged(sender As Object, e As EventArgs) Handles txtTotalDue.TextChanged
        ' An amount still owed shows in red, a credit in blue.
        If Val(txtTotalDue.EditValue) > 0 Then
            txtTotalDue.ForeColor = Color.Red
        ElseIf Val(txtTotalDue.EditValue) < 0 Then
            txtTotalDue.ForeColor = Color.Blue
        Else
            txtTotalDue.ForeColor = Color.Black
        End If
    End Sub

#End Region

End Class
End Namespace
