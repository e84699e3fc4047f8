Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraBookingsInvalid
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReport Designer
    'It can be modified using the XtraReport Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.cellBkGrossAmt = New DevExpress.XtraReports.UI.XRLabel
        Me.cellBkEndDate = New DevExpress.XtraReports.UI.XRLabel
        Me.cellBkStartDate = New DevExpress.XtraReports.UI.XRLabel
        Me.cellBkStatus = New DevExpress.XtraReports.UI.XRLabel
        Me.cellCustSurname = New DevExpress.XtraReports.UI.XRLabel
        Me.cellCustNo = New DevExpress.XtraReports.UI.XRLabel
        Me.cellBkNo = New DevExpress.XtraReports.UI.XRLabel
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.logo = New DevExpress.XtraReports.UI.XRPictureBox
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.lblTimestamp = New DevExpress.XtraReports.UI.XRPageInfo
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.param_using = New DevExpress.XtraReports.Parameters.Parameter
        Me.param_from = New DevExpress.XtraReports.Parameters.Parameter
        Me.param_to = New DevExpress.XtraReports.Parameters.Parameter
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellBkGrossAmt, Me.cellBkEndDate, Me.cellBkStartDate, Me.cellBkStatus, Me.cellCustSurname, Me.cellCustNo, Me.cellBkNo})
        Me.Detail.HeightF = 21.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'cellBkGrossAmt
        '
        Me.cellBkGrossAmt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBkGrossAmt.LocationFloat = New DevExpress.Utils.PointFloat(562.2397!, 0.0!)
        Me.cellBkGrossAmt.Name = "cellBkGrossAmt"
        Me.cellBkGrossAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBkGrossAmt.SizeF = New System.Drawing.SizeF(87.76019!, 18.83334!)
        Me.cellBkGrossAmt.StylePriority.UseFont = False
        Me.cellBkGrossAmt.StylePriority.UseTextAlignment = False
        Me.cellBkGrossAmt.Text = "cellBkGrossAmt"
        Me.cellBkGrossAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellBkEndDate
        '
        Me.cellBkEndDate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBkEndDate.LocationFloat = New DevExpress.Utils.PointFloat(462.2397!, 0.0!)
        Me.cellBkEndDate.Name = "cellBkEndDate"
        Me.cellBkEndDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBkEndDate.SizeF = New System.Drawing.SizeF(100.0!, 18.83334!)
        Me.cellBkEndDate.StylePriority.UseFont = False
        Me.cellBkEndDate.Text = "cellBkEndDate"
        '
        'cellBkStartDate
        '
        Me.cellBkStartDate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBkStartDate.LocationFloat = New DevExpress.Utils.PointFloat(363.9323!, 0.0!)
        Me.cellBkStartDate.Name = "cellBkStartDate"
        Me.cellBkStartDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBkStartDate.SizeF = New System.Drawing.SizeF(98.30737!, 18.83334!)
        Me.cellBkStartDate.StylePriority.UseFont = False
        Me.cellBkStartDate.Text = "cellBkStartDate"
        '
        'cellBkStatus
        '
        Me.cellBkStatus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBkStatus.LocationFloat = New DevExpress.Utils.PointFloat(300.0001!, 0.0!)
        Me.cellBkStatus.Name = "cellBkStatus"
        Me.cellBkStatus.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBkStatus.SizeF = New System.Drawing.SizeF(63.93222!, 18.83334!)
        Me.cellBkStatus.StylePriority.UseFont = False
        Me.cellBkStatus.Text = "cellBkStatus"
        '
        'cellCustSurname
        '
        Me.cellCustSurname.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCustSurname.LocationFloat = New DevExpress.Utils.PointFloat(153.125!, 0.0!)
        Me.cellCustSurname.Name = "cellCustSurname"
        Me.cellCustSurname.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCustSurname.SizeF = New System.Drawing.SizeF(146.8751!, 18.83334!)
        Me.cellCustSurname.StylePriority.UseFont = False
        Me.cellCustSurname.Text = "cellCustSurname"
        '
        'cellCustNo
        '
        Me.cellCustNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCustNo.LocationFloat = New DevExpress.Utils.PointFloat(72.39584!, 0.0!)
        Me.cellCustNo.Name = "cellCustNo"
        Me.cellCustNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCustNo.SizeF = New System.Drawing.SizeF(80.72913!, 18.83334!)
        Me.cellCustNo.StylePriority.UseFont = False
        Me.cellCustNo.Text = "cellCustNo"
        '
        'cellBkNo
        '
        Me.cellBkNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBkNo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.cellBkNo.Name = "cellBkNo"
        Me.cellBkNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBkNo.SizeF = New System.Drawing.SizeF(72.39584!, 18.83334!)
        Me.cellBkNo.StylePriority.UseFont = False
        Me.cellBkNo.Text = "cellBkNo"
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
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1, Me.logo, Me.lblTitle})
        Me.PageHeader.HeightF = 75.41667!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 58.33333!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(650.0!, 17.08334!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UsePadding = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.XrTableCell1, Me.XrTableCell4, Me.XrTableCell6, Me.XrTableCell3, Me.XrTableCell2, Me.XrTableCell5})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Tag = "bk_no"
        Me.XrTableCell7.Text = "Bk ID"
        Me.XrTableCell7.Weight = 0.33413463299091045R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Multiline = True
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrTableCell1.StylePriority.UsePadding = False
        Me.XrTableCell1.Tag = "cust_no"
        Me.XrTableCell1.Text = "Cust ID"
        Me.XrTableCell1.Weight = 0.37259607755220847R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Multiline = True
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrTableCell4.StylePriority.UsePadding = False
        Me.XrTableCell4.Tag = "cust_surname"
        Me.XrTableCell4.Text = "Customer"
        Me.XrTableCell4.Weight = 0.6778848736102767R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Tag = "bk_status"
        Me.XrTableCell6.Text = "Status"
        Me.XrTableCell6.Weight = 0.2950720610985388R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Tag = "bk_start_date"
        Me.XrTableCell3.Text = "Arriving"
        Me.XrTableCell3.Weight = 0.45372597767756534R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Tag = "bk_end_date"
        Me.XrTableCell2.Text = "Leaving"
        Me.XrTableCell2.Weight = 0.4615391511183519R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Multiline = True
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrTableCell5.StylePriority.UsePadding = False
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Tag = "bk_gross_amt"
        Me.XrTableCell5.Text = "Amount"
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell5.Weight = 0.4050472259521484R
        '
        'logo
        '
        Me.logo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.logo.Name = "logo"
        Me.logo.SizeF = New System.Drawing.SizeF(650.0!, 7.291667!)
        Me.logo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.AutoSize
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Silver
        Me.lblTitle.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 20.83333!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(650.0!, 30.0!)
        Me.lblTitle.StylePriority.UseBackColor = False
        Me.lblTitle.StylePriority.UseBorders = False
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Bookings - Invalid (   )"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTimestamp, Me.XrPageInfo1})
        Me.PageFooter.HeightF = 20.83333!
        Me.PageFooter.Name = "PageFooter"
        '
        'lblTimestamp
        '
        Me.lblTimestamp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimestamp.Format = "{0:dd MMMM yyyy HH:mm}"
        Me.lblTimestamp.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblTimestamp.Name = "lblTimestamp"
        Me.lblTimestamp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTimestamp.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.lblTimestamp.SizeF = New System.Drawing.SizeF(178.125!, 20.83333!)
        Me.lblTimestamp.StylePriority.UseFont = False
        Me.lblTimestamp.StylePriority.UseTextAlignment = False
        Me.lblTimestamp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.Format = "Page {0} of {1}"
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(471.875!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(178.125!, 20.83333!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'param_using
        '
        Me.param_using.Description = "Using"
        Me.param_using.Name = "param_using"
        '
        'param_from
        '
        Me.param_from.Description = "From Date"
        Me.param_from.Name = "param_from"
        Me.param_from.Type = GetType(Date)
        '
        'param_to
        '
        Me.param_to.Description = "To Date"
        Me.param_to.Name = "param_to"
        Me.param_to.Type = GetType(Date)
        Me.param_to.ValueInfo = "03/02/2014 12:12:18"
        '
        'XtraBookingsInvalid
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.PageFooter})
        Me.Margins = New System.Drawing.Printing.Margins(75, 75, 50, 50)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.param_using, Me.param_from, Me.param_to})
        Me.Version = "12.2"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents logo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents param_using As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_from As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_to As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents cellBkStatus As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellCustSurname As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellCustNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBkNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBkGrossAmt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBkEndDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBkStartDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTimestamp As DevExpress.XtraReports.UI.XRPageInfo
End Class
End Namespace
