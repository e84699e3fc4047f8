Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraContract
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
        Me.lblCheckout = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCheckin = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellSpecDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellPet = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellBkAmtOutstanding = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellBkPaidAmt = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellBkGrossAmt = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellBkNo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.logo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellCustName = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellAddress = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTradingName = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel41 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellCurrentDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblContractText = New DevExpress.XtraReports.UI.XRLabel()
        Me.param_bk_no = New DevExpress.XtraReports.Parameters.Parameter()
        Me.grpContract = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.grpAck = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.lblAckText = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.grpConf = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.lblStaffLine = New DevExpress.XtraReports.UI.XRLine()
        Me.lblDateLine = New DevExpress.XtraReports.UI.XRLine()
        Me.lblStaffText = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStaffDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel40 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellDates = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellCustName2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellBkPaidAmt2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellBkAmtOutstanding2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellBkGrossAmt2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellCurrentDate2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellBkNo2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblConfText = New DevExpress.XtraReports.UI.XRLabel()
        Me.currentDate = New DevExpress.XtraReports.UI.CalculatedField()
        Me.lblTimestamp = New DevExpress.XtraReports.UI.XRPageInfo()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCheckout, Me.lblCheckin, Me.cellSpecDesc, Me.cellPet})
        Me.Detail.HeightF = 28.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblCheckout
        '
        Me.lblCheckout.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCheckout.LocationFloat = New DevExpress.Utils.PointFloat(510.8331!, 0.0!)
        Me.lblCheckout.Name = "lblCheckout"
        Me.lblCheckout.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCheckout.SizeF = New System.Drawing.SizeF(160.0!, 22.99999!)
        Me.lblCheckout.StylePriority.UseFont = False
        Me.lblCheckout.Text = "lblCheckout"
        '
        'lblCheckin
        '
        Me.lblCheckin.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCheckin.LocationFloat = New DevExpress.Utils.PointFloat(350.8331!, 0.0!)
        Me.lblCheckin.Name = "lblCheckin"
        Me.lblCheckin.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCheckin.SizeF = New System.Drawing.SizeF(160.0!, 22.99999!)
        Me.lblCheckin.StylePriority.UseFont = False
        Me.lblCheckin.Text = "[bi_checkin_date]"
        '
        'cellSpecDesc
        '
        Me.cellSpecDesc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSpecDesc.LocationFloat = New DevExpress.Utils.PointFloat(273.3332!, 0.0!)
        Me.cellSpecDesc.Name = "cellSpecDesc"
        Me.cellSpecDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSpecDesc.SizeF = New System.Drawing.SizeF(77.49991!, 22.99999!)
        Me.cellSpecDesc.StylePriority.UseFont = False
        Me.cellSpecDesc.Text = "cellSpecDesc"
        '
        'cellPet
        '
        Me.cellPet.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPet.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.cellPet.Multiline = True
        Me.cellPet.Name = "cellPet"
        Me.cellPet.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPet.SizeF = New System.Drawing.SizeF(273.3332!, 22.99999!)
        Me.cellPet.StylePriority.UseFont = False
        Me.cellPet.Text = "cellPet"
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
        'XrLabel9
        '
        Me.XrLabel9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 83.74996!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(103.125!, 16.66667!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.Text = "Outstanding"
        '
        'XrLabel8
        '
        Me.XrLabel8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 68.12496!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(103.125!, 15.62502!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.Text = "Paid"
        '
        'XrLabel7
        '
        Me.XrLabel7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 52.49999!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(103.125!, 15.625!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.Text = "Total Amount"
        '
        'XrLabel6
        '
        Me.XrLabel6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 36.87499!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(103.125!, 15.62502!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "Booking ID"
        '
        'XrLabel5
        '
        Me.XrLabel5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 21.24999!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(103.125!, 15.625!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "Date"
        '
        'cellBkAmtOutstanding
        '
        Me.cellBkAmtOutstanding.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBkAmtOutstanding.LocationFloat = New DevExpress.Utils.PointFloat(111.9792!, 83.74996!)
        Me.cellBkAmtOutstanding.Name = "cellBkAmtOutstanding"
        Me.cellBkAmtOutstanding.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBkAmtOutstanding.SizeF = New System.Drawing.SizeF(100.0!, 16.66667!)
        Me.cellBkAmtOutstanding.StylePriority.UseFont = False
        Me.cellBkAmtOutstanding.StylePriority.UseTextAlignment = False
        Me.cellBkAmtOutstanding.Text = "cellBkAmtOutstanding"
        Me.cellBkAmtOutstanding.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellBkPaidAmt
        '
        Me.cellBkPaidAmt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBkPaidAmt.LocationFloat = New DevExpress.Utils.PointFloat(111.9792!, 68.12496!)
        Me.cellBkPaidAmt.Name = "cellBkPaidAmt"
        Me.cellBkPaidAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBkPaidAmt.SizeF = New System.Drawing.SizeF(100.0!, 15.62501!)
        Me.cellBkPaidAmt.StylePriority.UseFont = False
        Me.cellBkPaidAmt.StylePriority.UseTextAlignment = False
        Me.cellBkPaidAmt.Text = "cellBkPaidAmt"
        Me.cellBkPaidAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellBkGrossAmt
        '
        Me.cellBkGrossAmt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBkGrossAmt.LocationFloat = New DevExpress.Utils.PointFloat(111.9792!, 52.49996!)
        Me.cellBkGrossAmt.Name = "cellBkGrossAmt"
        Me.cellBkGrossAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBkGrossAmt.SizeF = New System.Drawing.SizeF(100.0!, 15.625!)
        Me.cellBkGrossAmt.StylePriority.UseFont = False
        Me.cellBkGrossAmt.StylePriority.UseTextAlignment = False
        Me.cellBkGrossAmt.Text = "cellBkGrossAmt"
        Me.cellBkGrossAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellBkNo
        '
        Me.cellBkNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBkNo.LocationFloat = New DevExpress.Utils.PointFloat(111.9792!, 36.87496!)
        Me.cellBkNo.Name = "cellBkNo"
        Me.cellBkNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBkNo.SizeF = New System.Drawing.SizeF(100.0!, 15.62502!)
        Me.cellBkNo.StylePriority.UseFont = False
        Me.cellBkNo.StylePriority.UseTextAlignment = False
        Me.cellBkNo.Text = "cellBkNo"
        Me.cellBkNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTable1
        '
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 220.8333!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(670.8334!, 17.08334!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UsePadding = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.XrTableCell1, Me.XrTableCell3, Me.XrTableCell2})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrTableCell7.StylePriority.UsePadding = False
        Me.XrTableCell7.Text = "Pet (Breed/Colour)"
        Me.XrTableCell7.Weight = 1.2615378110241635R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Multiline = True
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrTableCell1.StylePriority.UsePadding = False
        Me.XrTableCell1.Text = "Animal"
        Me.XrTableCell1.Weight = 0.35769199708517263R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrTableCell3.StylePriority.UsePadding = False
        Me.XrTableCell3.Text = "Arriving"
        Me.XrTableCell3.Weight = 0.7384613919232481R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrTableCell2.StylePriority.UsePadding = False
        Me.XrTableCell2.Text = "Leaving"
        Me.XrTableCell2.Weight = 0.7384626930713821R
        '
        'logo
        '
        Me.logo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.logo.Name = "logo"
        Me.logo.SizeF = New System.Drawing.SizeF(670.8333!, 7.291667!)
        Me.logo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.AutoSize
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Silver
        Me.lblTitle.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 179.7917!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(670.8333!, 30.0!)
        Me.lblTitle.StylePriority.UseBackColor = False
        Me.lblTitle.StylePriority.UseBorders = False
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Contract/Ack/Conf"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellCustName
        '
        Me.cellCustName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCustName.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 125.4167!)
        Me.cellCustName.Name = "cellCustName"
        Me.cellCustName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCustName.SizeF = New System.Drawing.SizeF(249.4792!, 18.83333!)
        Me.cellCustName.StylePriority.UseFont = False
        Me.cellCustName.Text = "cellCustName"
        '
        'cellAddress
        '
        Me.cellAddress.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellAddress.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 144.25!)
        Me.cellAddress.Multiline = True
        Me.cellAddress.Name = "cellAddress"
        Me.cellAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAddress.SizeF = New System.Drawing.SizeF(249.4792!, 17.79169!)
        Me.cellAddress.StylePriority.UseFont = False
        Me.cellAddress.Text = "cellAddress"
        '
        'lblTradingName
        '
        Me.lblTradingName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTradingName.LocationFloat = New DevExpress.Utils.PointFloat(348.9583!, 21.24999!)
        Me.lblTradingName.Multiline = True
        Me.lblTradingName.Name = "lblTradingName"
        Me.lblTradingName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTradingName.SizeF = New System.Drawing.SizeF(321.8748!, 130.2083!)
        Me.lblTradingName.StylePriority.UseFont = False
        Me.lblTradingName.Text = "lblTradingName"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel41, Me.cellCurrentDate, Me.lblTradingName, Me.logo, Me.XrTable1, Me.cellBkNo, Me.cellBkGrossAmt, Me.cellBkPaidAmt, Me.cellBkAmtOutstanding, Me.XrLabel5, Me.XrLabel6, Me.XrLabel7, Me.XrLabel8, Me.XrLabel9, Me.cellCustName, Me.cellAddress, Me.lblTitle})
        Me.ReportHeader.HeightF = 239.1667!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabel41
        '
        Me.XrLabel41.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel41.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 162.0417!)
        Me.XrLabel41.Name = "XrLabel41"
        Me.XrLabel41.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel41.SizeF = New System.Drawing.SizeF(303.9061!, 17.70833!)
        Me.XrLabel41.StylePriority.UseFont = False
        Me.XrLabel41.Text = "  "
        '
        'cellCurrentDate
        '
        Me.cellCurrentDate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCurrentDate.LocationFloat = New DevExpress.Utils.PointFloat(111.9792!, 21.2499!)
        Me.cellCurrentDate.Name = "cellCurrentDate"
        Me.cellCurrentDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCurrentDate.SizeF = New System.Drawing.SizeF(100.0!, 15.62506!)
        Me.cellCurrentDate.StylePriority.UseFont = False
        Me.cellCurrentDate.StylePriority.UseTextAlignment = False
        Me.cellCurrentDate.Text = "cellCurrentDate"
        Me.cellCurrentDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'ReportFooter
        '
        Me.ReportFooter.HeightF = 11.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrLabel21
        '
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 21.45831!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(670.8333!, 35.41666!)
        '
        'XrLabel20
        '
        Me.XrLabel20.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(471.875!, 68.00003!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(179.1667!, 19.79166!)
        Me.XrLabel20.StylePriority.UseBorders = False
        '
        'XrLabel19
        '
        Me.XrLabel19.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel19.LocationFloat = New DevExpress.Utils.PointFloat(117.7083!, 68.00003!)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.SizeF = New System.Drawing.SizeF(179.1667!, 19.79166!)
        Me.XrLabel19.StylePriority.UseBorders = False
        '
        'XrLabel18
        '
        Me.XrLabel18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(373.9583!, 68.00003!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(97.91669!, 19.79166!)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.Text = "Date"
        '
        'XrLabel17
        '
        Me.XrLabel17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 68.00003!)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.SizeF = New System.Drawing.SizeF(117.7083!, 19.79166!)
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.Text = "Signature"
        '
        'lblContractText
        '
        Me.lblContractText.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContractText.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 4.791641!)
        Me.lblContractText.Multiline = True
        Me.lblContractText.Name = "lblContractText"
        Me.lblContractText.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblContractText.SizeF = New System.Drawing.SizeF(670.8333!, 16.66667!)
        Me.lblContractText.StylePriority.UseFont = False
        Me.lblContractText.Text = "lblContractText"
        '
        'param_bk_no
        '
        Me.param_bk_no.Description = "bk_no"
        Me.param_bk_no.Name = "param_bk_no"
        Me.param_bk_no.Type = GetType(Integer)
        Me.param_bk_no.ValueInfo = "0"
        Me.param_bk_no.Visible = False
        '
        'grpContract
        '
        Me.grpContract.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel21, Me.XrLabel17, Me.XrLabel18, Me.XrLabel19, Me.XrLabel20, Me.lblContractText})
        Me.grpContract.HeightF = 93.0!
        Me.grpContract.Name = "grpContract"
        '
        'grpAck
        '
        Me.grpAck.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblAckText})
        Me.grpAck.HeightF = 36.0!
        Me.grpAck.Level = 1
        Me.grpAck.Name = "grpAck"
        '
        'lblAckText
        '
        Me.lblAckText.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAckText.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 9.999974!)
        Me.lblAckText.Multiline = True
        Me.lblAckText.Name = "lblAckText"
        Me.lblAckText.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAckText.SizeF = New System.Drawing.SizeF(670.8333!, 16.66667!)
        Me.lblAckText.StylePriority.UseFont = False
        Me.lblAckText.Text = "lblAckText"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTimestamp, Me.XrPageInfo1})
        Me.PageFooter.HeightF = 30.83331!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.Format = "Page {0} of {1}"
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(492.7082!, 9.999974!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(178.125!, 20.83333!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'grpConf
        '
        Me.grpConf.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblStaffLine, Me.lblDateLine, Me.lblStaffText, Me.lblStaffDate, Me.XrLine3, Me.XrLine2, Me.XrLabel40, Me.XrLabel39, Me.XrLabel38, Me.XrLabel37, Me.cellDates, Me.cellCustName2, Me.XrLabel34, Me.XrLine1, Me.XrLabel33, Me.cellBkPaidAmt2, Me.cellBkAmtOutstanding2, Me.cellBkGrossAmt2, Me.cellCurrentDate2, Me.cellBkNo2, Me.XrLabel24, Me.XrLabel23, Me.XrLabel25, Me.XrLabel27, Me.XrLabel26, Me.lblConfText})
        Me.grpConf.HeightF = 266.0!
        Me.grpConf.Level = 2
        Me.grpConf.Name = "grpConf"
        '
        'lblStaffLine
        '
        Me.lblStaffLine.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.lblStaffLine.LocationFloat = New DevExpress.Utils.PointFloat(450.5208!, 210.4167!)
        Me.lblStaffLine.Name = "lblStaffLine"
        Me.lblStaffLine.SizeF = New System.Drawing.SizeF(198.5417!, 11.45834!)
        Me.lblStaffLine.Visible = False
        '
        'lblDateLine
        '
        Me.lblDateLine.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.lblDateLine.LocationFloat = New DevExpress.Utils.PointFloat(450.5208!, 253.125!)
        Me.lblDateLine.Name = "lblDateLine"
        Me.lblDateLine.SizeF = New System.Drawing.SizeF(198.5417!, 11.45834!)
        Me.lblDateLine.Visible = False
        '
        'lblStaffText
        '
        Me.lblStaffText.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStaffText.LocationFloat = New DevExpress.Utils.PointFloat(338.0208!, 197.0556!)
        Me.lblStaffText.Name = "lblStaffText"
        Me.lblStaffText.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStaffText.SizeF = New System.Drawing.SizeF(103.125!, 15.625!)
        Me.lblStaffText.StylePriority.UseFont = False
        Me.lblStaffText.Text = "(Staff)"
        Me.lblStaffText.Visible = False
        '
        'lblStaffDate
        '
        Me.lblStaffDate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStaffDate.LocationFloat = New DevExpress.Utils.PointFloat(338.0208!, 240.375!)
        Me.lblStaffDate.Name = "lblStaffDate"
        Me.lblStaffDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStaffDate.SizeF = New System.Drawing.SizeF(103.125!, 15.625!)
        Me.lblStaffDate.StylePriority.UseFont = False
        Me.lblStaffDate.Text = "Date"
        Me.lblStaffDate.Visible = False
        '
        'XrLine3
        '
        Me.XrLine3.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(451.4583!, 167.7083!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(198.5417!, 11.45834!)
        '
        'XrLine2
        '
        Me.XrLine2.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(451.4583!, 125.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(198.5417!, 11.45834!)
        '
        'XrLabel40
        '
        Me.XrLabel40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel40.LocationFloat = New DevExpress.Utils.PointFloat(338.0208!, 153.7361!)
        Me.XrLabel40.Name = "XrLabel40"
        Me.XrLabel40.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel40.SizeF = New System.Drawing.SizeF(103.125!, 15.625!)
        Me.XrLabel40.StylePriority.UseFont = False
        Me.XrLabel40.Text = "Date"
        '
        'XrLabel39
        '
        Me.XrLabel39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel39.LocationFloat = New DevExpress.Utils.PointFloat(338.0208!, 110.4167!)
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel39.SizeF = New System.Drawing.SizeF(103.125!, 15.625!)
        Me.XrLabel39.StylePriority.UseFont = False
        Me.XrLabel39.Text = "(Pet Owner)"
        '
        'XrLabel38
        '
        Me.XrLabel38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel38.LocationFloat = New DevExpress.Utils.PointFloat(338.0208!, 83.33334!)
        Me.XrLabel38.Name = "XrLabel38"
        Me.XrLabel38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel38.SizeF = New System.Drawing.SizeF(103.125!, 15.625!)
        Me.XrLabel38.StylePriority.UseFont = False
        Me.XrLabel38.Text = "Signature"
        '
        'XrLabel37
        '
        Me.XrLabel37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel37.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 164.5833!)
        Me.XrLabel37.Name = "XrLabel37"
        Me.XrLabel37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel37.SizeF = New System.Drawing.SizeF(103.125!, 15.62502!)
        Me.XrLabel37.StylePriority.UseFont = False
        Me.XrLabel37.Text = "Booking Dates"
        '
        'cellDates
        '
        Me.cellDates.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellDates.LocationFloat = New DevExpress.Utils.PointFloat(111.9791!, 164.5833!)
        Me.cellDates.Name = "cellDates"
        Me.cellDates.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDates.SizeF = New System.Drawing.SizeF(197.3958!, 15.625!)
        Me.cellDates.StylePriority.UseFont = False
        '
        'cellCustName2
        '
        Me.cellCustName2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCustName2.LocationFloat = New DevExpress.Utils.PointFloat(111.9792!, 109.375!)
        Me.cellCustName2.Name = "cellCustName2"
        Me.cellCustName2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCustName2.SizeF = New System.Drawing.SizeF(184.8958!, 16.66666!)
        Me.cellCustName2.StylePriority.UseFont = False
        '
        'XrLabel34
        '
        Me.XrLabel34.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel34.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 109.375!)
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel34.SizeF = New System.Drawing.SizeF(103.125!, 16.66667!)
        Me.XrLabel34.StylePriority.UseFont = False
        Me.XrLabel34.Text = "Customer"
        '
        'XrLine1
        '
        Me.XrLine1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 33.54168!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(670.8332!, 15.625!)
        '
        'XrLabel33
        '
        Me.XrLabel33.BackColor = System.Drawing.Color.Silver
        Me.XrLabel33.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 49.16668!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(670.8332!, 17.49998!)
        Me.XrLabel33.StylePriority.UseBackColor = False
        Me.XrLabel33.StylePriority.UseBorders = False
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        Me.XrLabel33.Text = "Please detach, sign and return to the above address"
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellBkPaidAmt2
        '
        Me.cellBkPaidAmt2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBkPaidAmt2.LocationFloat = New DevExpress.Utils.PointFloat(111.9792!, 216.6667!)
        Me.cellBkPaidAmt2.Name = "cellBkPaidAmt2"
        Me.cellBkPaidAmt2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBkPaidAmt2.SizeF = New System.Drawing.SizeF(100.0!, 15.62501!)
        Me.cellBkPaidAmt2.StylePriority.UseFont = False
        '
        'cellBkAmtOutstanding2
        '
        Me.cellBkAmtOutstanding2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBkAmtOutstanding2.LocationFloat = New DevExpress.Utils.PointFloat(111.9792!, 243.875!)
        Me.cellBkAmtOutstanding2.Name = "cellBkAmtOutstanding2"
        Me.cellBkAmtOutstanding2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBkAmtOutstanding2.SizeF = New System.Drawing.SizeF(100.0!, 16.66667!)
        Me.cellBkAmtOutstanding2.StylePriority.UseFont = False
        '
        'cellBkGrossAmt2
        '
        Me.cellBkGrossAmt2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBkGrossAmt2.LocationFloat = New DevExpress.Utils.PointFloat(111.9792!, 190.625!)
        Me.cellBkGrossAmt2.Name = "cellBkGrossAmt2"
        Me.cellBkGrossAmt2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBkGrossAmt2.SizeF = New System.Drawing.SizeF(100.0!, 15.625!)
        Me.cellBkGrossAmt2.StylePriority.UseFont = False
        '
        'cellCurrentDate2
        '
        Me.cellCurrentDate2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCurrentDate2.LocationFloat = New DevExpress.Utils.PointFloat(111.9792!, 83.33327!)
        Me.cellCurrentDate2.Name = "cellCurrentDate2"
        Me.cellCurrentDate2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCurrentDate2.SizeF = New System.Drawing.SizeF(100.0!, 15.62506!)
        Me.cellCurrentDate2.StylePriority.UseFont = False
        '
        'cellBkNo2
        '
        Me.cellBkNo2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBkNo2.LocationFloat = New DevExpress.Utils.PointFloat(111.9792!, 137.5!)
        Me.cellBkNo2.Name = "cellBkNo2"
        Me.cellBkNo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBkNo2.SizeF = New System.Drawing.SizeF(100.0!, 15.62502!)
        Me.cellBkNo2.StylePriority.UseFont = False
        '
        'XrLabel24
        '
        Me.XrLabel24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel24.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 216.6667!)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.SizeF = New System.Drawing.SizeF(103.125!, 15.62502!)
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.Text = "Paid"
        '
        'XrLabel23
        '
        Me.XrLabel23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel23.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 243.875!)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.SizeF = New System.Drawing.SizeF(103.125!, 16.66667!)
        Me.XrLabel23.StylePriority.UseFont = False
        Me.XrLabel23.Text = "Outstanding"
        '
        'XrLabel25
        '
        Me.XrLabel25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel25.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 190.625!)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.SizeF = New System.Drawing.SizeF(103.125!, 15.625!)
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.Text = "Total Amount"
        '
        'XrLabel27
        '
        Me.XrLabel27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel27.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 83.33334!)
        Me.XrLabel27.Name = "XrLabel27"
        Me.XrLabel27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel27.SizeF = New System.Drawing.SizeF(103.125!, 15.625!)
        Me.XrLabel27.StylePriority.UseFont = False
        Me.XrLabel27.Text = "Date"
        '
        'XrLabel26
        '
        Me.XrLabel26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel26.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 137.5!)
        Me.XrLabel26.Name = "XrLabel26"
        Me.XrLabel26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel26.SizeF = New System.Drawing.SizeF(103.125!, 15.62502!)
        Me.XrLabel26.StylePriority.UseFont = False
        Me.XrLabel26.Text = "Booking ID"
        '
        'lblConfText
        '
        Me.lblConfText.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConfText.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 9.999974!)
        Me.lblConfText.Multiline = True
        Me.lblConfText.Name = "lblConfText"
        Me.lblConfText.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblConfText.SizeF = New System.Drawing.SizeF(670.8333!, 16.66667!)
        Me.lblConfText.StylePriority.UseFont = False
        Me.lblConfText.Text = "lblConfText"
        '
        'currentDate
        '
        Me.currentDate.DataMember = "dtRepContract"
        Me.currentDate.Expression = "Today()"
        Me.currentDate.FieldType = DevExpress.XtraReports.UI.FieldType.DateTime
        Me.currentDate.Name = "currentDate"
        '
        'lblTimestamp
        '
        Me.lblTimestamp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimestamp.Format = "{0:dd MMMM yyyy HH:mm}"
        Me.lblTimestamp.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 9.999974!)
        Me.lblTimestamp.Name = "lblTimestamp"
        Me.lblTimestamp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTimestamp.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.lblTimestamp.SizeF = New System.Drawing.SizeF(178.125!, 20.83333!)
        Me.lblTimestamp.StylePriority.UseFont = False
        Me.lblTimestamp.StylePriority.UseTextAlignment = False
        Me.lblTimestamp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XtraContract
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.ReportFooter, Me.grpContract, Me.grpAck, Me.PageFooter, Me.grpConf})
        Me.CalculatedFields.AddRange(New DevExpress.XtraReports.UI.CalculatedField() {Me.currentDate})
        Me.Margins = New System.Drawing.Printing.Margins(75, 75, 50, 50)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.param_bk_no})
        Me.Version = "12.2"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents logo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBkAmtOutstanding As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBkPaidAmt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBkGrossAmt As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBkNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellAddress As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellCustName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCheckout As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCheckin As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellSpecDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellPet As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTradingName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblContractText As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents param_bk_no As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents grpContract As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents grpAck As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents lblAckText As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents grpConf As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents lblConfText As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellCurrentDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents currentDate As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBkPaidAmt2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBkAmtOutstanding2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBkGrossAmt2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellCurrentDate2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBkNo2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel24 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellCustName2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel37 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellDates As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel39 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel38 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStaffLine As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblDateLine As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblStaffText As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStaffDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel40 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel41 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTimestamp As DevExpress.XtraReports.UI.XRPageInfo
End Class
End Namespace
