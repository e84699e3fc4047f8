Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraInvoice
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

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.cellCostamt = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellPeak = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellNUmUnits = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellRateamt = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellServiceExtra = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.lblTimestamp = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblYourRefText = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblYourRef = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSpace = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTradingName = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblAddress = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellName = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVarRegNoText = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellBkNo = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellDates = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellBkInvDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellBkInvNo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVatRegNo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBkNo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.logo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblDiaryDates = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrSubreport1 = New DevExpress.XtraReports.UI.XRSubreport()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.cellBkDiscTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellNetamt = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDiscount = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblIncludesTaxText = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblIncludesTax = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellBkGrossAmt = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPaid = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellBkPaidAmt = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOutstanding = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellBkAmtOutstanding = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblText = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblVatNotes = New DevExpress.XtraReports.UI.XRLabel()
        Me.netamt = New DevExpress.XtraReports.UI.CalculatedField()
        Me.vatamt = New DevExpress.XtraReports.UI.CalculatedField()
        Me.param_cust_ref = New DevExpress.XtraReports.Parameters.Parameter()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellCostamt, Me.cellPeak, Me.cellNUmUnits, Me.cellRateamt, Me.cellServiceExtra})
        Me.Detail.HeightF = 23.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'cellCostamt
        '
        Me.cellCostamt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCostamt.LocationFloat = New DevExpress.Utils.PointFloat(550.0!, 0.0!)
        Me.cellCostamt.Name = "cellCostamt"
        Me.cellCostamt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCostamt.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.cellCostamt.StylePriority.UseFont = False
        Me.cellCostamt.StylePriority.UseTextAlignment = False
        Me.cellCostamt.Text = "cellCostamt"
        Me.cellCostamt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellPeak
        '
        Me.cellPeak.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPeak.LocationFloat = New DevExpress.Utils.PointFloat(280.2083!, 0.0!)
        Me.cellPeak.Name = "cellPeak"
        Me.cellPeak.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPeak.SizeF = New System.Drawing.SizeF(77.34378!, 22.99999!)
        Me.cellPeak.StylePriority.UseFont = False
        Me.cellPeak.Text = "cellPeak"
        '
        'cellNUmUnits
        '
        Me.cellNUmUnits.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellNUmUnits.LocationFloat = New DevExpress.Utils.PointFloat(458.8542!, 0.0!)
        Me.cellNUmUnits.Name = "cellNUmUnits"
        Me.cellNUmUnits.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellNUmUnits.SizeF = New System.Drawing.SizeF(90.10416!, 22.99999!)
        Me.cellNUmUnits.StylePriority.UseFont = False
        Me.cellNUmUnits.StylePriority.UseTextAlignment = False
        Me.cellNUmUnits.Text = "cellNUmUnits"
        Me.cellNUmUnits.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellRateamt
        '
        Me.cellRateamt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellRateamt.LocationFloat = New DevExpress.Utils.PointFloat(357.5521!, 0.0!)
        Me.cellRateamt.Name = "cellRateamt"
        Me.cellRateamt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellRateamt.SizeF = New System.Drawing.SizeF(101.3021!, 22.99999!)
        Me.cellRateamt.StylePriority.UseFont = False
        Me.cellRateamt.StylePriority.UseTextAlignment = False
        Me.cellRateamt.Text = "cellRateamt"
        Me.cellRateamt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellServiceExtra
        '
        Me.cellServiceExtra.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellServiceExtra.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.cellServiceExtra.Name = "cellServiceExtra"
        Me.cellServiceExtra.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellServiceExtra.SizeF = New System.Drawing.SizeF(280.2083!, 22.99999!)
        Me.cellServiceExtra.StylePriority.UseFont = False
        Me.cellServiceExtra.Text = "cellServiceExtra"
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
        Me.BottomMargin.HeightF = 40.00003!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTimestamp, Me.XrPageInfo1})
        Me.PageFooter.HeightF = 30.83334!
        Me.PageFooter.Name = "PageFooter"
        '
        'lblTimestamp
        '
        Me.lblTimestamp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimestamp.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 9.999974!)
        Me.lblTimestamp.Name = "lblTimestamp"
        Me.lblTimestamp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTimestamp.PageInfo = CType(16, DevExpress.XtraPrinting.PageInfo)
        Me.lblTimestamp.SizeF = New System.Drawing.SizeF(178.125!, 20.83333!)
        Me.lblTimestamp.StylePriority.UseFont = False
        Me.lblTimestamp.StylePriority.UseTextAlignment = False
        Me.lblTimestamp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.lblTimestamp.TextFormatString = "{0:dd MMMM yyyy HH:mm}"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(471.875!, 10.00001!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(178.125!, 20.83333!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrPageInfo1.TextFormatString = "Page {0} of {1}"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblYourRefText, Me.lblYourRef, Me.lblSpace, Me.lblTradingName, Me.lblAddress, Me.cellName, Me.lblVarRegNoText, Me.cellBkNo, Me.cellDates, Me.cellBkInvDate, Me.cellBkInvNo, Me.lblVatRegNo, Me.lblBkNo, Me.XrLabel8, Me.XrLabel7, Me.XrLabel6, Me.XrTable1, Me.logo, Me.lblTitle})
        Me.PageHeader.HeightF = 250.4167!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblYourRefText
        '
        Me.lblYourRefText.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYourRefText.LocationFloat = New DevExpress.Utils.PointFloat(107.2917!, 108.9583!)
        Me.lblYourRefText.Name = "lblYourRefText"
        Me.lblYourRefText.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblYourRefText.SizeF = New System.Drawing.SizeF(196.6145!, 17.70833!)
        Me.lblYourRefText.StylePriority.UseFont = False
        '
        'lblYourRef
        '
        Me.lblYourRef.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYourRef.LocationFloat = New DevExpress.Utils.PointFloat(0.0002543131!, 108.9583!)
        Me.lblYourRef.Name = "lblYourRef"
        Me.lblYourRef.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblYourRef.SizeF = New System.Drawing.SizeF(95.83333!, 17.70834!)
        Me.lblYourRef.StylePriority.UseFont = False
        Me.lblYourRef.Text = "Your Ref."
        Me.lblYourRef.WordWrap = False
        '
        'lblSpace
        '
        Me.lblSpace.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpace.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 169.375!)
        Me.lblSpace.Multiline = True
        Me.lblSpace.Name = "lblSpace"
        Me.lblSpace.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSpace.SizeF = New System.Drawing.SizeF(303.9061!, 17.70833!)
        Me.lblSpace.StylePriority.UseFont = False
        Me.lblSpace.Text = "  "
        '
        'lblTradingName
        '
        Me.lblTradingName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTradingName.LocationFloat = New DevExpress.Utils.PointFloat(346.0938!, 20.41667!)
        Me.lblTradingName.Multiline = True
        Me.lblTradingName.Name = "lblTradingName"
        Me.lblTradingName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTradingName.SizeF = New System.Drawing.SizeF(303.9061!, 135.4167!)
        Me.lblTradingName.StylePriority.UseFont = False
        Me.lblTradingName.Text = "trading name"
        '
        'lblAddress
        '
        Me.lblAddress.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 151.6667!)
        Me.lblAddress.Multiline = True
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAddress.SizeF = New System.Drawing.SizeF(305.2084!, 17.70833!)
        Me.lblAddress.StylePriority.UseFont = False
        Me.lblAddress.Text = "address"
        '
        'cellName
        '
        Me.cellName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellName.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 133.9583!)
        Me.cellName.Name = "cellName"
        Me.cellName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellName.SizeF = New System.Drawing.SizeF(305.2084!, 17.70833!)
        Me.cellName.StylePriority.UseFont = False
        Me.cellName.Text = "name"
        '
        'lblVarRegNoText
        '
        Me.lblVarRegNoText.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVarRegNoText.LocationFloat = New DevExpress.Utils.PointFloat(107.2917!, 91.25001!)
        Me.lblVarRegNoText.Name = "lblVarRegNoText"
        Me.lblVarRegNoText.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVarRegNoText.SizeF = New System.Drawing.SizeF(196.6144!, 17.70834!)
        Me.lblVarRegNoText.StylePriority.UseFont = False
        Me.lblVarRegNoText.Text = "XXX XXXX XXX"
        '
        'cellBkNo
        '
        Me.cellBkNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBkNo.LocationFloat = New DevExpress.Utils.PointFloat(107.2917!, 73.5417!)
        Me.cellBkNo.Name = "cellBkNo"
        Me.cellBkNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBkNo.SizeF = New System.Drawing.SizeF(109.375!, 17.70833!)
        Me.cellBkNo.StylePriority.UseFont = False
        Me.cellBkNo.Text = "XrLabel10"
        '
        'cellDates
        '
        Me.cellDates.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellDates.LocationFloat = New DevExpress.Utils.PointFloat(107.2917!, 55.83334!)
        Me.cellDates.Name = "cellDates"
        Me.cellDates.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDates.SizeF = New System.Drawing.SizeF(218.75!, 17.70833!)
        Me.cellDates.StylePriority.UseFont = False
        Me.cellDates.Text = "dates"
        '
        'cellBkInvDate
        '
        Me.cellBkInvDate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBkInvDate.LocationFloat = New DevExpress.Utils.PointFloat(107.2917!, 38.12501!)
        Me.cellBkInvDate.Name = "cellBkInvDate"
        Me.cellBkInvDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBkInvDate.SizeF = New System.Drawing.SizeF(109.375!, 17.70833!)
        Me.cellBkInvDate.StylePriority.UseFont = False
        Me.cellBkInvDate.Text = "XrLabel10"
        '
        'cellBkInvNo
        '
        Me.cellBkInvNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBkInvNo.LocationFloat = New DevExpress.Utils.PointFloat(107.2917!, 20.41667!)
        Me.cellBkInvNo.Name = "cellBkInvNo"
        Me.cellBkInvNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBkInvNo.SizeF = New System.Drawing.SizeF(109.375!, 17.70833!)
        Me.cellBkInvNo.StylePriority.UseFont = False
        Me.cellBkInvNo.Text = "[bk_inv_no]"
        '
        'lblVatRegNo
        '
        Me.lblVatRegNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVatRegNo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 91.25001!)
        Me.lblVatRegNo.Name = "lblVatRegNo"
        Me.lblVatRegNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVatRegNo.SizeF = New System.Drawing.SizeF(95.83333!, 17.70834!)
        Me.lblVatRegNo.StylePriority.UseFont = False
        Me.lblVatRegNo.Text = "VAT Reg No"
        Me.lblVatRegNo.WordWrap = False
        '
        'lblBkNo
        '
        Me.lblBkNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBkNo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 73.5417!)
        Me.lblBkNo.Name = "lblBkNo"
        Me.lblBkNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBkNo.SizeF = New System.Drawing.SizeF(95.83333!, 17.70834!)
        Me.lblBkNo.StylePriority.UseFont = False
        Me.lblBkNo.Text = "Booking ID"
        '
        'XrLabel8
        '
        Me.XrLabel8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 55.83334!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(95.83333!, 17.70834!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.Text = "From/To"
        '
        'XrLabel7
        '
        Me.XrLabel7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 38.12501!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(95.83333!, 17.70834!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.Text = "Invoice Date"
        '
        'XrLabel6
        '
        Me.XrLabel6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 20.41667!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(95.83333!, 17.70834!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "Invoice No."
        '
        'XrTable1
        '
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 230.2083!)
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
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell2, Me.XrTableCell5})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Multiline = True
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrTableCell1.StylePriority.UsePadding = False
        Me.XrTableCell1.Text = "Description"
        Me.XrTableCell1.Weight = 1.2932692190317006R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "Rate"
        Me.XrTableCell3.Weight = 0.356971297630897R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Multiline = True
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrTableCell4.StylePriority.UsePadding = False
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.Text = "Price per Unit"
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell4.Weight = 0.46754809159498956R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "Units"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell2.Weight = 0.41586534353402943R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Multiline = True
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrTableCell5.StylePriority.UsePadding = False
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Text = "Cost"
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell5.Weight = 0.46634604820838343R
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
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0002543131!, 187.0833!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(650.0!, 30.0!)
        Me.lblTitle.StylePriority.UseBackColor = False
        Me.lblTitle.StylePriority.UseBorders = False
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Invoice"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDiaryDates, Me.XrSubreport1, Me.XrPanel1, Me.lblText, Me.XrLine1, Me.lblVatNotes})
        Me.ReportFooter.HeightF = 186.5834!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'lblDiaryDates
        '
        Me.lblDiaryDates.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiaryDates.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 146.9165!)
        Me.lblDiaryDates.Multiline = True
        Me.lblDiaryDates.Name = "lblDiaryDates"
        Me.lblDiaryDates.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDiaryDates.SizeF = New System.Drawing.SizeF(649.9997!, 6.958252!)
        Me.lblDiaryDates.StylePriority.UseFont = False
        Me.lblDiaryDates.Text = "  "
        '
        'XrSubreport1
        '
        Me.XrSubreport1.LocationFloat = New DevExpress.Utils.PointFloat(0.0002543131!, 55.9166!)
        Me.XrSubreport1.Name = "XrSubreport1"
        Me.XrSubreport1.ReportSource = New PA.XtraInvPay()
        Me.XrSubreport1.SizeF = New System.Drawing.SizeF(326.0414!, 90.99986!)
        '
        'XrPanel1
        '
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellBkDiscTotal, Me.cellNetamt, Me.lblDiscount, Me.XrLabel18, Me.lblIncludesTaxText, Me.lblIncludesTax, Me.lblTotal, Me.cellBkGrossAmt, Me.lblPaid, Me.cellBkPaidAmt, Me.lblOutstanding, Me.cellBkAmtOutstanding})
        Me.XrPanel1.LocationFloat = New DevExpress.Utils.PointFloat(333.3333!, 10.41667!)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.SizeF = New System.Drawing.SizeF(316.6666!, 136.4998!)
        '
        'cellBkDiscTotal
        '
        Me.cellBkDiscTotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBkDiscTotal.LocationFloat = New DevExpress.Utils.PointFloat(207.2915!, 22.74996!)
        Me.cellBkDiscTotal.Name = "cellBkDiscTotal"
        Me.cellBkDiscTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBkDiscTotal.SizeF = New System.Drawing.SizeF(109.375!, 22.74997!)
        Me.cellBkDiscTotal.StylePriority.UseFont = False
        Me.cellBkDiscTotal.StylePriority.UseTextAlignment = False
        Me.cellBkDiscTotal.Text = "XrLabel10"
        Me.cellBkDiscTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellNetamt
        '
        Me.cellNetamt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellNetamt.LocationFloat = New DevExpress.Utils.PointFloat(207.2914!, 0.0!)
        Me.cellNetamt.Name = "cellNetamt"
        Me.cellNetamt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellNetamt.SizeF = New System.Drawing.SizeF(109.375!, 22.74997!)
        Me.cellNetamt.StylePriority.UseFont = False
        Me.cellNetamt.StylePriority.UseTextAlignment = False
        Me.cellNetamt.Text = "XrLabel10"
        Me.cellNetamt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblDiscount
        '
        Me.lblDiscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiscount.LocationFloat = New DevExpress.Utils.PointFloat(0.00003051758!, 22.74996!)
        Me.lblDiscount.Name = "lblDiscount"
        Me.lblDiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDiscount.SizeF = New System.Drawing.SizeF(184.375!, 22.74997!)
        Me.lblDiscount.StylePriority.UseFont = False
        Me.lblDiscount.StylePriority.UseTextAlignment = False
        Me.lblDiscount.Text = "Discount"
        Me.lblDiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel18
        '
        Me.XrLabel18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(63.54167!, 0.0!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(120.8333!, 22.74997!)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "Subtotal"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblIncludesTaxText
        '
        Me.lblIncludesTaxText.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncludesTaxText.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 45.49993!)
        Me.lblIncludesTaxText.Name = "lblIncludesTaxText"
        Me.lblIncludesTaxText.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIncludesTaxText.SizeF = New System.Drawing.SizeF(184.3748!, 22.74997!)
        Me.lblIncludesTaxText.StylePriority.UseFont = False
        Me.lblIncludesTaxText.StylePriority.UseTextAlignment = False
        Me.lblIncludesTaxText.Text = "Includes tax"
        Me.lblIncludesTaxText.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblIncludesTax
        '
        Me.lblIncludesTax.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncludesTax.LocationFloat = New DevExpress.Utils.PointFloat(207.2915!, 45.49993!)
        Me.lblIncludesTax.Name = "lblIncludesTax"
        Me.lblIncludesTax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIncludesTax.SizeF = New System.Drawing.SizeF(109.375!, 22.74997!)
        Me.lblIncludesTax.StylePriority.UseFont = False
        Me.lblIncludesTax.StylePriority.UseTextAlignment = False
        Me.lblIncludesTax.Text = "XrLabel10"
        Me.lblIncludesTax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblTotal
        '
        Me.lblTotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.LocationFloat = New DevExpress.Utils.PointFloat(0.00003051758!, 68.24989!)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTotal.SizeF = New System.Drawing.SizeF(184.3749!, 22.74997!)
        Me.lblTotal.StylePriority.UseFont = False
        Me.lblTotal.StylePriority.UseTextAlignment = False
        Me.lblTotal.Text = "TOTAL"
        Me.lblTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellBkGrossAmt
        '
        Me.cellBkGrossAmt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBkGrossAmt.LocationFloat = New DevExpress.Utils.PointFloat(207.2915!, 68.24989!)
        Me.cellBkGrossAmt.Name = "cellBkGrossAmt"
        Me.cellBkGrossAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBkGrossAmt.SizeF = New System.Drawing.SizeF(109.375!, 22.74997!)
        Me.cellBkGrossAmt.StylePriority.UseFont = False
        Me.cellBkGrossAmt.StylePriority.UseTextAlignment = False
        Me.cellBkGrossAmt.Text = "XrLabel10"
        Me.cellBkGrossAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblPaid
        '
        Me.lblPaid.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaid.LocationFloat = New DevExpress.Utils.PointFloat(0.00003051758!, 90.99986!)
        Me.lblPaid.Name = "lblPaid"
        Me.lblPaid.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPaid.SizeF = New System.Drawing.SizeF(184.3748!, 22.74996!)
        Me.lblPaid.StylePriority.UseFont = False
        Me.lblPaid.StylePriority.UseTextAlignment = False
        Me.lblPaid.Text = "Paid"
        Me.lblPaid.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellBkPaidAmt
        '
        Me.cellBkPaidAmt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBkPaidAmt.LocationFloat = New DevExpress.Utils.PointFloat(207.2915!, 90.99986!)
        Me.cellBkPaidAmt.Name = "cellBkPaidAmt"
        Me.cellBkPaidAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBkPaidAmt.SizeF = New System.Drawing.SizeF(109.375!, 22.74997!)
        Me.cellBkPaidAmt.StylePriority.UseFont = False
        Me.cellBkPaidAmt.StylePriority.UseTextAlignment = False
        Me.cellBkPaidAmt.Text = "XrLabel10"
        Me.cellBkPaidAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblOutstanding
        '
        Me.lblOutstanding.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutstanding.LocationFloat = New DevExpress.Utils.PointFloat(0.00003051758!, 113.7498!)
        Me.lblOutstanding.Name = "lblOutstanding"
        Me.lblOutstanding.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOutstanding.SizeF = New System.Drawing.SizeF(184.3748!, 22.74997!)
        Me.lblOutstanding.StylePriority.UseFont = False
        Me.lblOutstanding.StylePriority.UseTextAlignment = False
        Me.lblOutstanding.Text = "Outstanding"
        Me.lblOutstanding.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellBkAmtOutstanding
        '
        Me.cellBkAmtOutstanding.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Top
        Me.cellBkAmtOutstanding.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBkAmtOutstanding.LocationFloat = New DevExpress.Utils.PointFloat(207.2917!, 113.7499!)
        Me.cellBkAmtOutstanding.Name = "cellBkAmtOutstanding"
        Me.cellBkAmtOutstanding.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBkAmtOutstanding.SizeF = New System.Drawing.SizeF(109.375!, 22.74997!)
        Me.cellBkAmtOutstanding.StylePriority.UseFont = False
        Me.cellBkAmtOutstanding.StylePriority.UseTextAlignment = False
        Me.cellBkAmtOutstanding.Text = "XrLabel10"
        Me.cellBkAmtOutstanding.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblText
        '
        Me.lblText.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblText.LocationFloat = New DevExpress.Utils.PointFloat(0.0005086263!, 167.8334!)
        Me.lblText.Multiline = True
        Me.lblText.Name = "lblText"
        Me.lblText.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblText.SizeF = New System.Drawing.SizeF(649.9998!, 18.75!)
        Me.lblText.StylePriority.UseFont = False
        Me.lblText.Text = "  "
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0001271566!, 0.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(649.9999!, 10.41667!)
        '
        'lblVatNotes
        '
        Me.lblVatNotes.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVatNotes.LocationFloat = New DevExpress.Utils.PointFloat(0.0002543131!, 10.41667!)
        Me.lblVatNotes.Multiline = True
        Me.lblVatNotes.Name = "lblVatNotes"
        Me.lblVatNotes.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVatNotes.SizeF = New System.Drawing.SizeF(333.3331!, 45.49993!)
        Me.lblVatNotes.StylePriority.UseFont = False
        Me.lblVatNotes.Text = "  "
        '
        'netamt
        '
        Me.netamt.DataMember = "dtRepInvoice"
        Me.netamt.Expression = "[bk_net_amt] + [bk_extra_net_amt]"
        Me.netamt.FieldType = DevExpress.XtraReports.UI.FieldType.[Decimal]
        Me.netamt.Name = "netamt"
        '
        'vatamt
        '
        Me.vatamt.DataMember = "dtRepInvoice"
        Me.vatamt.Expression = "[bk_vat_amt] + [bk_vat2_amt] + [bk_extra_vat_amt] + [bk_extra_vat2_amt] - [bk_di" &
    "sc_vat] - [bk_disc_vat2]"
        Me.vatamt.FieldType = DevExpress.XtraReports.UI.FieldType.[Decimal]
        Me.vatamt.Name = "vatamt"
        '
        'param_cust_ref
        '
        Me.param_cust_ref.Description = "Your Ref."
        Me.param_cust_ref.Name = "param_cust_ref"
        '
        'XtraInvoice
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageFooter, Me.PageHeader, Me.ReportFooter})
        Me.CalculatedFields.AddRange(New DevExpress.XtraReports.UI.CalculatedField() {Me.netamt, Me.vatamt})
        Me.Margins = New System.Drawing.Printing.Margins(75, 75, 50, 40)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.param_cust_ref})
        Me.Version = "18.1"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents logo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellServiceExtra As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellCostamt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellPeak As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellNUmUnits As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellRateamt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBkNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellDates As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBkInvDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBkInvNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVatRegNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBkNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTradingName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAddress As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVarRegNoText As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents cellNetamt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOutstanding As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPaid As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblIncludesTaxText As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDiscount As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBkAmtOutstanding As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBkGrossAmt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBkDiscTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblIncludesTax As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBkPaidAmt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents netamt As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents vatamt As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents lblVatNotes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblText As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSpace As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrSubreport1 As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents lblTimestamp As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents lblYourRefText As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblYourRef As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents param_cust_ref As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents lblDiaryDates As DevExpress.XtraReports.UI.XRLabel
End Class
End Namespace
