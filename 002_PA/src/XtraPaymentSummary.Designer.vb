Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class XtraPaymentSummary
    Inherits DevExpress.XtraReports.UI.XtraReport

    'System.ComponentModel.Component overrides dispose to run the component removal from the container.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the component designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary7 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary8 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary9 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary10 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary11 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary12 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Dim XrSummary14 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.grpCount = New DevExpress.XtraReports.UI.XRLabel()
        Me.grpPayType = New DevExpress.XtraReports.UI.XRLabel()
        Me.grpTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrPayType = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.logo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.lblTimestamp = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.cellBkType1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter2 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.cellSubAmount = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellSubSurcharge = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellBkType2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellSubTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.param_start_date = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_end_date = New DevExpress.XtraReports.Parameters.Parameter()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.grpSurcharge = New DevExpress.XtraReports.UI.XRLabel()
        Me.grpAmount = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.cellVAT = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellTotalSurcharge = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellTotalTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellTotalAmount = New DevExpress.XtraReports.UI.XRLabel()
        Me.param_groupby = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_subtotal = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_using = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_display = New DevExpress.XtraReports.Parameters.Parameter()
        Me.grpNetAmount = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellSubNetAmount = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellTotalNetAmount = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.HeightF = 3.958321!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'grpCount
        '
        Me.grpCount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpCount.LocationFloat = New DevExpress.Utils.PointFloat(203.125!, 0.0!)
        Me.grpCount.Name = "grpCount"
        Me.grpCount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.grpCount.SizeF = New System.Drawing.SizeF(105.1249!, 22.99999!)
        Me.grpCount.StylePriority.UseFont = False
        Me.grpCount.StylePriority.UseTextAlignment = False
        XrSummary1.Func = DevExpress.XtraReports.UI.SummaryFunc.Count
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.grpCount.Summary = XrSummary1
        Me.grpCount.Text = "[pay_type]"
        Me.grpCount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'grpPayType
        '
        Me.grpPayType.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpPayType.LocationFloat = New DevExpress.Utils.PointFloat(60.41667!, 0.0!)
        Me.grpPayType.Name = "grpPayType"
        Me.grpPayType.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.grpPayType.SizeF = New System.Drawing.SizeF(142.7083!, 22.99999!)
        Me.grpPayType.StylePriority.UseFont = False
        Me.grpPayType.Text = "[pay_type]"
        '
        'grpTotal
        '
        Me.grpTotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpTotal.LocationFloat = New DevExpress.Utils.PointFloat(537.4166!, 0.0!)
        Me.grpTotal.Name = "grpTotal"
        Me.grpTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.grpTotal.SizeF = New System.Drawing.SizeF(111.5417!, 22.99999!)
        Me.grpTotal.StylePriority.UseFont = False
        Me.grpTotal.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:c}"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.grpTotal.Summary = XrSummary2
        Me.grpTotal.Text = "grpTotal"
        Me.grpTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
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
        Me.PageHeader.HeightF = 79.16666!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 54.16667!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(648.9583!, 21.875!)
        Me.XrTable1.StylePriority.UseBorders = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.hdrPayType, Me.XrTableCell6, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell7})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Weight = 0.11496289077425927R
        '
        'hdrPayType
        '
        Me.hdrPayType.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrPayType.Name = "hdrPayType"
        Me.hdrPayType.StylePriority.UseFont = False
        Me.hdrPayType.Tag = "pay_type"
        Me.hdrPayType.Text = "Payment Type"
        Me.hdrPayType.Weight = 0.2715501979938444R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.StylePriority.UseFont = False
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.Tag = "bk_paid_amt"
        Me.XrTableCell6.Text = "No. Payments"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell6.Weight = 0.20003515788182316R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseFont = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Tag = "pay_surcharge"
        Me.XrTableCell2.Text = "Surcharge"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell2.Weight = 0.2180330998016551R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.StylePriority.UseFont = False
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        Me.XrTableCell3.Tag = "pay_amount"
        Me.XrTableCell3.Text = "Amount"
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell3.Weight = 0.21803298366190735R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.StylePriority.UseFont = False
        Me.XrTableCell7.StylePriority.UseTextAlignment = False
        Me.XrTableCell7.Tag = "pay_total"
        Me.XrTableCell7.Text = "Total"
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell7.Weight = 0.21224537091917658R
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
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 12.5!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(648.9583!, 30.0!)
        Me.lblTitle.StylePriority.UseBackColor = False
        Me.lblTitle.StylePriority.UseBorders = False
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Payment Summary xxx - xxx"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTimestamp, Me.XrPageInfo1})
        Me.PageFooter.HeightF = 30.83331!
        Me.PageFooter.Name = "PageFooter"
        '
        'lblTimestamp
        '
        Me.lblTimestamp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimestamp.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 9.999974!)
        Me.lblTimestamp.Name = "lblTimestamp"
        Me.lblTimestamp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTimestamp.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.lblTimestamp.SizeF = New System.Drawing.SizeF(178.125!, 20.83333!)
        Me.lblTimestamp.StylePriority.UseFont = False
        Me.lblTimestamp.StylePriority.UseTextAlignment = False
        Me.lblTimestamp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.lblTimestamp.TextFormatString = "{0:dd MMMM yyyy HH:mm}"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(470.8333!, 9.999974!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(178.125!, 20.83333!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrPageInfo1.TextFormatString = "Page {0} of {1}"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellBkType1})
        Me.GroupHeader2.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("bk_type", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader2.HeightF = 36.83332!
        Me.GroupHeader2.Level = 1
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'cellBkType1
        '
        Me.cellBkType1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBkType1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.00001!)
        Me.cellBkType1.Name = "cellBkType1"
        Me.cellBkType1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBkType1.SizeF = New System.Drawing.SizeF(275.0!, 23.0!)
        Me.cellBkType1.StylePriority.UseFont = False
        Me.cellBkType1.Text = "cellBkType1"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellSubNetAmount, Me.cellSubAmount, Me.cellSubSurcharge, Me.cellBkType2, Me.cellSubTotal})
        Me.GroupFooter2.HeightF = 39.66668!
        Me.GroupFooter2.Level = 1
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'cellSubAmount
        '
        Me.cellSubAmount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSubAmount.LocationFloat = New DevExpress.Utils.PointFloat(422.8333!, 10.00001!)
        Me.cellSubAmount.Name = "cellSubAmount"
        Me.cellSubAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSubAmount.SizeF = New System.Drawing.SizeF(114.5834!, 22.99998!)
        Me.cellSubAmount.StylePriority.UseFont = False
        Me.cellSubAmount.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:c}"
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellSubAmount.Summary = XrSummary3
        Me.cellSubAmount.Text = "[pay_amount]"
        Me.cellSubAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellSubSurcharge
        '
        Me.cellSubSurcharge.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSubSurcharge.LocationFloat = New DevExpress.Utils.PointFloat(308.2499!, 10.00001!)
        Me.cellSubSurcharge.Name = "cellSubSurcharge"
        Me.cellSubSurcharge.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSubSurcharge.SizeF = New System.Drawing.SizeF(114.5833!, 22.99998!)
        Me.cellSubSurcharge.StylePriority.UseFont = False
        Me.cellSubSurcharge.StylePriority.UseTextAlignment = False
        XrSummary4.FormatString = "{0:c}"
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellSubSurcharge.Summary = XrSummary4
        Me.cellSubSurcharge.Text = "[pay_amount]"
        Me.cellSubSurcharge.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellBkType2
        '
        Me.cellBkType2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBkType2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.00001!)
        Me.cellBkType2.Name = "cellBkType2"
        Me.cellBkType2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBkType2.SizeF = New System.Drawing.SizeF(273.9584!, 23.0!)
        Me.cellBkType2.StylePriority.UseFont = False
        Me.cellBkType2.StylePriority.UseTextAlignment = False
        Me.cellBkType2.Text = "XrLabel8"
        Me.cellBkType2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellSubTotal
        '
        Me.cellSubTotal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSubTotal.LocationFloat = New DevExpress.Utils.PointFloat(537.4166!, 10.00001!)
        Me.cellSubTotal.Name = "cellSubTotal"
        Me.cellSubTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSubTotal.SizeF = New System.Drawing.SizeF(112.5834!, 22.99998!)
        Me.cellSubTotal.StylePriority.UseFont = False
        Me.cellSubTotal.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:c}"
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellSubTotal.Summary = XrSummary5
        Me.cellSubTotal.Text = "[pay_amount]"
        Me.cellSubTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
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
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.grpNetAmount, Me.grpSurcharge, Me.grpAmount, Me.grpPayType, Me.grpCount, Me.grpTotal})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("bk_type", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending), New DevExpress.XtraReports.UI.GroupField("pay_type", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.HeightF = 29.24999!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'grpSurcharge
        '
        Me.grpSurcharge.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpSurcharge.LocationFloat = New DevExpress.Utils.PointFloat(308.2499!, 0.0!)
        Me.grpSurcharge.Name = "grpSurcharge"
        Me.grpSurcharge.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.grpSurcharge.SizeF = New System.Drawing.SizeF(114.5833!, 22.99999!)
        Me.grpSurcharge.StylePriority.UseFont = False
        Me.grpSurcharge.StylePriority.UseTextAlignment = False
        XrSummary6.FormatString = "{0:c}"
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.grpSurcharge.Summary = XrSummary6
        Me.grpSurcharge.Text = "grpSum"
        Me.grpSurcharge.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'grpAmount
        '
        Me.grpAmount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpAmount.LocationFloat = New DevExpress.Utils.PointFloat(422.8333!, 0.0!)
        Me.grpAmount.Name = "grpAmount"
        Me.grpAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.grpAmount.SizeF = New System.Drawing.SizeF(114.5833!, 22.99999!)
        Me.grpAmount.StylePriority.UseFont = False
        Me.grpAmount.StylePriority.UseTextAlignment = False
        XrSummary7.FormatString = "{0:c}"
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.grpAmount.Summary = XrSummary7
        Me.grpAmount.Text = "grpSum"
        Me.grpAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellTotalNetAmount, Me.cellVAT, Me.cellTotalSurcharge, Me.XrLabel8, Me.cellTotalTotal, Me.cellTotalAmount})
        Me.ReportFooter.HeightF = 40.70832!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'cellVAT
        '
        Me.cellVAT.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellVAT.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.00001!)
        Me.cellVAT.Name = "cellVAT"
        Me.cellVAT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellVAT.SizeF = New System.Drawing.SizeF(203.125!, 23.0!)
        Me.cellVAT.StylePriority.UseFont = False
        Me.cellVAT.StylePriority.UseTextAlignment = False
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellVAT.Summary = XrSummary8
        Me.cellVAT.Text = "Sales tax prorata"
        Me.cellVAT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellVAT.Visible = False
        '
        'cellTotalSurcharge
        '
        Me.cellTotalSurcharge.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalSurcharge.LocationFloat = New DevExpress.Utils.PointFloat(308.2497!, 9.999974!)
        Me.cellTotalSurcharge.Name = "cellTotalSurcharge"
        Me.cellTotalSurcharge.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalSurcharge.SizeF = New System.Drawing.SizeF(114.5834!, 22.99999!)
        Me.cellTotalSurcharge.StylePriority.UseFont = False
        Me.cellTotalSurcharge.StylePriority.UseTextAlignment = False
        XrSummary9.FormatString = "{0:c}"
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellTotalSurcharge.Summary = XrSummary9
        Me.cellTotalSurcharge.Text = "cellSum2"
        Me.cellTotalSurcharge.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel8
        '
        Me.XrLabel8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(222.9167!, 9.999974!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(51.04167!, 23.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "TOTAL"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellTotalTotal
        '
        Me.cellTotalTotal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalTotal.LocationFloat = New DevExpress.Utils.PointFloat(537.4166!, 9.999974!)
        Me.cellTotalTotal.Name = "cellTotalTotal"
        Me.cellTotalTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalTotal.SizeF = New System.Drawing.SizeF(113.5417!, 22.99999!)
        Me.cellTotalTotal.StylePriority.UseFont = False
        Me.cellTotalTotal.StylePriority.UseTextAlignment = False
        XrSummary10.FormatString = "{0:c}"
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellTotalTotal.Summary = XrSummary10
        Me.cellTotalTotal.Text = "cellTotalTotal"
        Me.cellTotalTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellTotalAmount
        '
        Me.cellTotalAmount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalAmount.LocationFloat = New DevExpress.Utils.PointFloat(422.8333!, 9.999974!)
        Me.cellTotalAmount.Name = "cellTotalAmount"
        Me.cellTotalAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalAmount.SizeF = New System.Drawing.SizeF(114.5834!, 22.99999!)
        Me.cellTotalAmount.StylePriority.UseFont = False
        Me.cellTotalAmount.StylePriority.UseTextAlignment = False
        XrSummary11.FormatString = "{0:c}"
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellTotalAmount.Summary = XrSummary11
        Me.cellTotalAmount.Text = "cellSum2"
        Me.cellTotalAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'param_groupby
        '
        Me.param_groupby.Description = "Group By"
        Me.param_groupby.Name = "param_groupby"
        '
        'param_subtotal
        '
        Me.param_subtotal.Description = "Subtotal by"
        Me.param_subtotal.Name = "param_subtotal"
        Me.param_subtotal.Type = GetType(Boolean)
        Me.param_subtotal.ValueInfo = "False"
        '
        'param_using
        '
        Me.param_using.Description = "Using"
        Me.param_using.Name = "param_using"
        '
        'param_display
        '
        Me.param_display.Description = "Display"
        Me.param_display.Name = "param_display"
        Me.param_display.Visible = False
        '
        'grpNetAmount
        '
        Me.grpNetAmount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpNetAmount.LocationFloat = New DevExpress.Utils.PointFloat(422.8334!, 0.0!)
        Me.grpNetAmount.Name = "grpNetAmount"
        Me.grpNetAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.grpNetAmount.SizeF = New System.Drawing.SizeF(114.5833!, 22.99999!)
        Me.grpNetAmount.StylePriority.UseFont = False
        Me.grpNetAmount.StylePriority.UseTextAlignment = False
        XrSummary12.FormatString = "{0:c}"
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.grpNetAmount.Summary = XrSummary12
        Me.grpNetAmount.Text = "grpSum"
        Me.grpNetAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellSubNetAmount
        '
        Me.cellSubNetAmount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSubNetAmount.LocationFloat = New DevExpress.Utils.PointFloat(422.8334!, 10.00001!)
        Me.cellSubNetAmount.Name = "cellSubNetAmount"
        Me.cellSubNetAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSubNetAmount.SizeF = New System.Drawing.SizeF(114.5834!, 22.99998!)
        Me.cellSubNetAmount.StylePriority.UseFont = False
        Me.cellSubNetAmount.StylePriority.UseTextAlignment = False
        XrSummary13.FormatString = "{0:c}"
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellSubNetAmount.Summary = XrSummary13
        Me.cellSubNetAmount.Text = "[pay_amount]"
        Me.cellSubNetAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellTotalNetAmount
        '
        Me.cellTotalNetAmount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalNetAmount.LocationFloat = New DevExpress.Utils.PointFloat(422.8334!, 10.00001!)
        Me.cellTotalNetAmount.Name = "cellTotalNetAmount"
        Me.cellTotalNetAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalNetAmount.SizeF = New System.Drawing.SizeF(114.5834!, 22.99999!)
        Me.cellTotalNetAmount.StylePriority.UseFont = False
        Me.cellTotalNetAmount.StylePriority.UseTextAlignment = False
        XrSummary14.FormatString = "{0:c}"
        XrSummary14.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellTotalNetAmount.Summary = XrSummary14
        Me.cellTotalNetAmount.Text = "cellSum2"
        Me.cellTotalNetAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XtraPaymentSummary
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.PageFooter, Me.GroupHeader2, Me.GroupFooter2, Me.GroupHeader1, Me.ReportFooter})
        Me.Margins = New System.Drawing.Printing.Margins(75, 75, 50, 50)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.param_using, Me.param_start_date, Me.param_end_date, Me.param_groupby, Me.param_subtotal, Me.param_display})
        Me.Version = "18.1"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents logo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents grpPayType As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents cellBkType1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupFooter2 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents grpCount As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents grpTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents param_start_date As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_end_date As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents hdrPayType As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents param_groupby As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents cellSubAmount As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellSubSurcharge As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBkType2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellSubTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents grpSurcharge As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents grpAmount As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellTotalSurcharge As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellTotalTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellTotalAmount As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTimestamp As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents param_subtotal As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_using As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents cellVAT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents param_display As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents cellSubNetAmount As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents grpNetAmount As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellTotalNetAmount As DevExpress.XtraReports.UI.XRLabel
End Class
End Namespace
