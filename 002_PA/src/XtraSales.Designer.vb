Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraSales
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Report Designer
    ' It can be modified using the Report Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellStart = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellEnd = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellBkNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellSurname = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStatus = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellGross = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPaid = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellOutstanding = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.logo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.hStart = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hEnd = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hBkNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hSurname = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hStatus = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hGross = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hPaid = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hOutstanding = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.lblTimestamp = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.param_start_date = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_end_date = New DevExpress.XtraReports.Parameters.Parameter()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.HeightF = 22.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(650.0!, 20.0!)
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UsePadding = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellStart, Me.cellEnd, Me.cellBkNo, Me.cellSurname, Me.cellStatus, Me.cellGross, Me.cellPaid, Me.cellOutstanding})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'cellStart
        '
        Me.cellStart.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bk_start_date", "{0:d}")})
        Me.cellStart.Multiline = True
        Me.cellStart.Name = "cellStart"
        Me.cellStart.Text = "bk_start_date"
        Me.cellStart.Weight = 0.8R
        '
        'cellEnd
        '
        Me.cellEnd.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bk_end_date", "{0:d}")})
        Me.cellEnd.Multiline = True
        Me.cellEnd.Name = "cellEnd"
        Me.cellEnd.Text = "bk_end_date"
        Me.cellEnd.Weight = 0.8R
        '
        'cellBkNo
        '
        Me.cellBkNo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bk_no")})
        Me.cellBkNo.Multiline = True
        Me.cellBkNo.Name = "cellBkNo"
        Me.cellBkNo.Text = "bk_no"
        Me.cellBkNo.Weight = 0.6R
        '
        'cellSurname
        '
        Me.cellSurname.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cust_surname")})
        Me.cellSurname.Multiline = True
        Me.cellSurname.Name = "cellSurname"
        Me.cellSurname.Text = "cust_surname"
        Me.cellSurname.Weight = 1.3R
        '
        'cellStatus
        '
        Me.cellStatus.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bk_status")})
        Me.cellStatus.Multiline = True
        Me.cellStatus.Name = "cellStatus"
        Me.cellStatus.Text = "bk_status"
        Me.cellStatus.Weight = 0.5R
        '
        'cellGross
        '
        Me.cellGross.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bk_gross_amt", "{0:c}")})
        Me.cellGross.Multiline = True
        Me.cellGross.Name = "cellGross"
        Me.cellGross.StylePriority.UseTextAlignment = False
        Me.cellGross.Text = "bk_gross_amt"
        Me.cellGross.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cellGross.Weight = 0.8R
        '
        'cellPaid
        '
        Me.cellPaid.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bk_paid_amt", "{0:c}")})
        Me.cellPaid.Multiline = True
        Me.cellPaid.Name = "cellPaid"
        Me.cellPaid.StylePriority.UseTextAlignment = False
        Me.cellPaid.Text = "bk_paid_amt"
        Me.cellPaid.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cellPaid.Weight = 0.8R
        '
        'cellOutstanding
        '
        Me.cellOutstanding.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bk_amt_outstanding", "{0:c}")})
        Me.cellOutstanding.Multiline = True
        Me.cellOutstanding.Name = "cellOutstanding"
        Me.cellOutstanding.StylePriority.UseTextAlignment = False
        Me.cellOutstanding.Text = "bk_amt_outstanding"
        Me.cellOutstanding.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cellOutstanding.Weight = 0.9R
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 50.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 50.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.logo, Me.lblTitle, Me.XrTable1})
        Me.PageHeader.HeightF = 82.5!
        Me.PageHeader.Name = "PageHeader"
        '
        'logo
        '
        Me.logo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.logo.Name = "logo"
        Me.logo.SizeF = New System.Drawing.SizeF(650.0!, 7.2917!)
        Me.logo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.AutoSize
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Silver
        Me.lblTitle.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 25.0!)
        Me.lblTitle.Multiline = True
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(650.0!, 30.0!)
        Me.lblTitle.StylePriority.UseBackColor = False
        Me.lblTitle.StylePriority.UseBorders = False
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Sales Forecast"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable1
        '
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 62.5!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(650.0!, 18.0!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UsePadding = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.hStart, Me.hEnd, Me.hBkNo, Me.hSurname, Me.hStatus, Me.hGross, Me.hPaid, Me.hOutstanding})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'hStart
        '
        Me.hStart.Multiline = True
        Me.hStart.Name = "hStart"
        Me.hStart.Tag = "bk_start_date"
        Me.hStart.Text = "Start"
        Me.hStart.Weight = 0.8R
        '
        'hEnd
        '
        Me.hEnd.Multiline = True
        Me.hEnd.Name = "hEnd"
        Me.hEnd.Tag = "bk_end_date"
        Me.hEnd.Text = "End"
        Me.hEnd.Weight = 0.8R
        '
        'hBkNo
        '
        Me.hBkNo.Multiline = True
        Me.hBkNo.Name = "hBkNo"
        Me.hBkNo.Tag = "bk_no"
        Me.hBkNo.Text = "Booking"
        Me.hBkNo.Weight = 0.6R
        '
        'hSurname
        '
        Me.hSurname.Multiline = True
        Me.hSurname.Name = "hSurname"
        Me.hSurname.Tag = "cust_surname"
        Me.hSurname.Text = "Customer"
        Me.hSurname.Weight = 1.3R
        '
        'hStatus
        '
        Me.hStatus.Multiline = True
        Me.hStatus.Name = "hStatus"
        Me.hStatus.Tag = "bk_status"
        Me.hStatus.Text = "Status"
        Me.hStatus.Weight = 0.5R
        '
        'hGross
        '
        Me.hGross.Multiline = True
        Me.hGross.Name = "hGross"
        Me.hGross.Tag = "bk_gross_amt"
        Me.hGross.Text = "Total"
        Me.hGross.Weight = 0.8R
        '
        'hPaid
        '
        Me.hPaid.Multiline = True
        Me.hPaid.Name = "hPaid"
        Me.hPaid.Tag = "bk_paid_amt"
        Me.hPaid.Text = "Paid"
        Me.hPaid.Weight = 0.8R
        '
        'hOutstanding
        '
        Me.hOutstanding.Multiline = True
        Me.hOutstanding.Name = "hOutstanding"
        Me.hOutstanding.Tag = "bk_amt_outstanding"
        Me.hOutstanding.Text = "Outstanding"
        Me.hOutstanding.Weight = 0.9R
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTotal})
        Me.ReportFooter.HeightF = 30.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'lblTotal
        '
        Me.lblTotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 5.0!)
        Me.lblTotal.Multiline = True
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTotal.SizeF = New System.Drawing.SizeF(650.0!, 20.0!)
        Me.lblTotal.StylePriority.UseFont = False
        Me.lblTotal.StylePriority.UseTextAlignment = False
        Me.lblTotal.Text = ""
        Me.lblTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTimestamp, Me.XrPageInfo1})
        Me.PageFooter.HeightF = 30.8333!
        Me.PageFooter.Name = "PageFooter"
        '
        'lblTimestamp
        '
        Me.lblTimestamp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimestamp.Format = "{0:dd MMMM yyyy HH:mm}"
        Me.lblTimestamp.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.0!)
        Me.lblTimestamp.Name = "lblTimestamp"
        Me.lblTimestamp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTimestamp.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.lblTimestamp.SizeF = New System.Drawing.SizeF(178.125!, 20.8333!)
        Me.lblTimestamp.StylePriority.UseFont = False
        Me.lblTimestamp.StylePriority.UseTextAlignment = False
        Me.lblTimestamp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.Format = "Page {0} of {1}"
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(471.875!, 10.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(178.125!, 20.8333!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'param_start_date
        '
        Me.param_start_date.Description = "Start Date"
        Me.param_start_date.Name = "param_start_date"
        Me.param_start_date.Type = GetType(Date)
        '
        'param_end_date
        '
        Me.param_end_date.Description = "End Date"
        Me.param_end_date.Name = "param_end_date"
        Me.param_end_date.Type = GetType(Date)
        '
        'XtraSales
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.ReportFooter, Me.PageFooter})
        Me.Margins = New System.Drawing.Printing.Margins(75, 75, 50, 50)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.param_start_date, Me.param_end_date})
        Me.Version = "12.2"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellStart As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellEnd As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBkNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellSurname As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellStatus As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellGross As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPaid As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellOutstanding As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents logo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents hStart As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hEnd As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hBkNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hSurname As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hStatus As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hGross As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hPaid As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hOutstanding As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents lblTimestamp As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents param_start_date As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_end_date As DevExpress.XtraReports.Parameters.Parameter
End Class
End Namespace
