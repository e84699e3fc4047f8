Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraMPSFinDetail
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(XtraMPSFinDetail))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellBkNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellSurname = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellUnits = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellIncome = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.logo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.hdrBookingId = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrCustomer = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrIncome = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblSrvCode = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblSpecDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader3 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblBkType = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.lblSrvCodeIncome = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSrvCodeValue = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSrvCodeUnits = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSrvCodeTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter2 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.lblSpecDescIncome = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSpecDescValue = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSpecDescUnits = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSpecDescTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter3 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.lblBkTypeIncome = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBkTypeValue = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBkTypeUnits = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBkTypeTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.lblValueTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblIncomeTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUnitsTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.param_date = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_type = New DevExpress.XtraReports.Parameters.Parameter()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.HeightF = 19.79167!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(639.9999!, 19.79166!)
        Me.XrTable2.StylePriority.UsePadding = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellBkNo, Me.cellSurname, Me.cellUnits, Me.cellValue, Me.cellIncome})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'cellBkNo
        '
        Me.cellBkNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBkNo.Name = "cellBkNo"
        Me.cellBkNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.cellBkNo.StylePriority.UseFont = False
        Me.cellBkNo.StylePriority.UsePadding = False
        Me.cellBkNo.Text = "cellBkNo"
        Me.cellBkNo.Weight = 0.45800786809996297R
        '
        'cellSurname
        '
        Me.cellSurname.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSurname.Name = "cellSurname"
        Me.cellSurname.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.cellSurname.StylePriority.UseFont = False
        Me.cellSurname.StylePriority.UsePadding = False
        Me.cellSurname.Text = "cellSurname"
        Me.cellSurname.Weight = 0.9589844783768158R
        '
        'cellUnits
        '
        Me.cellUnits.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellUnits.Name = "cellUnits"
        Me.cellUnits.StylePriority.UseFont = False
        Me.cellUnits.StylePriority.UseTextAlignment = False
        Me.cellUnits.Text = "cellUnits"
        Me.cellUnits.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.cellUnits.Weight = 0.5830076535232214R
        '
        'cellValue
        '
        Me.cellValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellValue.Name = "cellValue"
        Me.cellValue.Scripts.OnBeforePrint = "cellValue_BeforePrint"
        Me.cellValue.StylePriority.UseFont = False
        Me.cellValue.StylePriority.UseTextAlignment = False
        Me.cellValue.Text = "cellValue"
        Me.cellValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cellValue.Weight = 0.5R
        '
        'cellIncome
        '
        Me.cellIncome.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellIncome.Name = "cellIncome"
        Me.cellIncome.Scripts.OnBeforePrint = "cellIncome_BeforePrint"
        Me.cellIncome.StylePriority.UseFont = False
        Me.cellIncome.StylePriority.UseTextAlignment = False
        Me.cellIncome.Text = "cellIncome"
        Me.cellIncome.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cellIncome.Weight = 0.5R
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 41.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 41.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine1, Me.logo, Me.lblTitle, Me.XrTable1})
        Me.PageHeader.HeightF = 84.375!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(1.041667!, 81.25!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(640.625!, 2.0!)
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
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.00001!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.Scripts.OnBeforePrint = "lblTitle_BeforePrint"
        Me.lblTitle.SizeF = New System.Drawing.SizeF(650.0!, 30.0!)
        Me.lblTitle.StylePriority.UseBackColor = False
        Me.lblTitle.StylePriority.UseBorders = False
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Deferred Detail"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable1
        '
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 53.54166!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(640.0!, 21.875!)
        Me.XrTable1.StylePriority.UsePadding = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.hdrBookingId, Me.hdrCustomer, Me.XrTableCell5, Me.XrTableCell3, Me.hdrIncome})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'hdrBookingId
        '
        Me.hdrBookingId.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrBookingId.Name = "hdrBookingId"
        Me.hdrBookingId.StylePriority.UseFont = False
        Me.hdrBookingId.Text = "Booking ID"
        Me.hdrBookingId.Weight = 0.45800777673721316R
        '
        'hdrCustomer
        '
        Me.hdrCustomer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrCustomer.Name = "hdrCustomer"
        Me.hdrCustomer.StylePriority.UseFont = False
        Me.hdrCustomer.Text = "Customer"
        Me.hdrCustomer.Weight = 0.9589845776557924R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.StylePriority.UseFont = False
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Text = "Booking Units"
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell5.Weight = 0.5830076456069946R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.StylePriority.UseFont = False
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        Me.XrTableCell3.Text = "Booking Value"
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell3.Weight = 0.5R
        '
        'hdrIncome
        '
        Me.hdrIncome.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrIncome.Name = "hdrIncome"
        Me.hdrIncome.StylePriority.UseFont = False
        Me.hdrIncome.StylePriority.UseTextAlignment = False
        Me.hdrIncome.Text = "Income Total"
        Me.hdrIncome.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.hdrIncome.Weight = 0.5R
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblSrvCode})
        Me.GroupHeader1.HeightF = 32.91667!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'lblSrvCode
        '
        Me.lblSrvCode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSrvCode.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.00001!)
        Me.lblSrvCode.Name = "lblSrvCode"
        Me.lblSrvCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSrvCode.SizeF = New System.Drawing.SizeF(164.5833!, 22.91667!)
        Me.lblSrvCode.StylePriority.UseFont = False
        Me.lblSrvCode.Text = "lblSrvCode"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblSpecDesc})
        Me.GroupHeader2.HeightF = 32.91667!
        Me.GroupHeader2.Level = 1
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'lblSpecDesc
        '
        Me.lblSpecDesc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpecDesc.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.00001!)
        Me.lblSpecDesc.Name = "lblSpecDesc"
        Me.lblSpecDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSpecDesc.SizeF = New System.Drawing.SizeF(164.5833!, 22.91667!)
        Me.lblSpecDesc.StylePriority.UseFont = False
        Me.lblSpecDesc.Text = "lblSpecDesc"
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblBkType})
        Me.GroupHeader3.HeightF = 32.91667!
        Me.GroupHeader3.Level = 2
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'lblBkType
        '
        Me.lblBkType.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBkType.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.00001!)
        Me.lblBkType.Name = "lblBkType"
        Me.lblBkType.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBkType.SizeF = New System.Drawing.SizeF(164.5833!, 22.91667!)
        Me.lblBkType.StylePriority.UseFont = False
        Me.lblBkType.Text = "lblBkType"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblSrvCodeIncome, Me.lblSrvCodeValue, Me.lblSrvCodeUnits, Me.lblSrvCodeTotal})
        Me.GroupFooter1.HeightF = 43.75!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'lblSrvCodeIncome
        '
        Me.lblSrvCodeIncome.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSrvCodeIncome.LocationFloat = New DevExpress.Utils.PointFloat(533.3333!, 9.999974!)
        Me.lblSrvCodeIncome.Name = "lblSrvCodeIncome"
        Me.lblSrvCodeIncome.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSrvCodeIncome.SizeF = New System.Drawing.SizeF(106.6665!, 22.91667!)
        Me.lblSrvCodeIncome.StylePriority.UseFont = False
        Me.lblSrvCodeIncome.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:c}"
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblSrvCodeIncome.Summary = XrSummary1
        Me.lblSrvCodeIncome.Text = "lblSrvCodeIncome"
        Me.lblSrvCodeIncome.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblSrvCodeValue
        '
        Me.lblSrvCodeValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSrvCodeValue.LocationFloat = New DevExpress.Utils.PointFloat(426.6668!, 9.999974!)
        Me.lblSrvCodeValue.Name = "lblSrvCodeValue"
        Me.lblSrvCodeValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSrvCodeValue.SizeF = New System.Drawing.SizeF(106.6665!, 22.91667!)
        Me.lblSrvCodeValue.StylePriority.UseFont = False
        Me.lblSrvCodeValue.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:c}"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblSrvCodeValue.Summary = XrSummary2
        Me.lblSrvCodeValue.Text = "lblSrvCodeValue"
        Me.lblSrvCodeValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblSrvCodeUnits
        '
        Me.lblSrvCodeUnits.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSrvCodeUnits.LocationFloat = New DevExpress.Utils.PointFloat(302.2916!, 9.999974!)
        Me.lblSrvCodeUnits.Name = "lblSrvCodeUnits"
        Me.lblSrvCodeUnits.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSrvCodeUnits.SizeF = New System.Drawing.SizeF(124.375!, 22.91667!)
        Me.lblSrvCodeUnits.StylePriority.UseFont = False
        Me.lblSrvCodeUnits.StylePriority.UseTextAlignment = False
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblSrvCodeUnits.Summary = XrSummary3
        Me.lblSrvCodeUnits.Text = "lblSrvCodeUnits"
        Me.lblSrvCodeUnits.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblSrvCodeTotal
        '
        Me.lblSrvCodeTotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSrvCodeTotal.LocationFloat = New DevExpress.Utils.PointFloat(44.79167!, 9.999974!)
        Me.lblSrvCodeTotal.Name = "lblSrvCodeTotal"
        Me.lblSrvCodeTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSrvCodeTotal.Scripts.OnBeforePrint = "lblSrvCodeTotal_BeforePrint"
        Me.lblSrvCodeTotal.SizeF = New System.Drawing.SizeF(246.875!, 22.91667!)
        Me.lblSrvCodeTotal.StylePriority.UseFont = False
        Me.lblSrvCodeTotal.Text = "lblSrvCodeTotal"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblSpecDescIncome, Me.lblSpecDescValue, Me.lblSpecDescUnits, Me.lblSpecDescTotal})
        Me.GroupFooter2.HeightF = 42.70833!
        Me.GroupFooter2.Level = 1
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'lblSpecDescIncome
        '
        Me.lblSpecDescIncome.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpecDescIncome.LocationFloat = New DevExpress.Utils.PointFloat(533.3333!, 9.999974!)
        Me.lblSpecDescIncome.Name = "lblSpecDescIncome"
        Me.lblSpecDescIncome.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSpecDescIncome.SizeF = New System.Drawing.SizeF(106.6665!, 22.91667!)
        Me.lblSpecDescIncome.StylePriority.UseFont = False
        Me.lblSpecDescIncome.StylePriority.UseTextAlignment = False
        XrSummary4.FormatString = "{0:c}"
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblSpecDescIncome.Summary = XrSummary4
        Me.lblSpecDescIncome.Text = "lblSpecDescIncome"
        Me.lblSpecDescIncome.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblSpecDescValue
        '
        Me.lblSpecDescValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpecDescValue.LocationFloat = New DevExpress.Utils.PointFloat(426.6668!, 9.999974!)
        Me.lblSpecDescValue.Name = "lblSpecDescValue"
        Me.lblSpecDescValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSpecDescValue.SizeF = New System.Drawing.SizeF(106.6665!, 22.91667!)
        Me.lblSpecDescValue.StylePriority.UseFont = False
        Me.lblSpecDescValue.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:c}"
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblSpecDescValue.Summary = XrSummary5
        Me.lblSpecDescValue.Text = "lblSpecDescValue"
        Me.lblSpecDescValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblSpecDescUnits
        '
        Me.lblSpecDescUnits.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpecDescUnits.LocationFloat = New DevExpress.Utils.PointFloat(302.2916!, 9.999974!)
        Me.lblSpecDescUnits.Name = "lblSpecDescUnits"
        Me.lblSpecDescUnits.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSpecDescUnits.SizeF = New System.Drawing.SizeF(124.375!, 22.91667!)
        Me.lblSpecDescUnits.StylePriority.UseFont = False
        Me.lblSpecDescUnits.StylePriority.UseTextAlignment = False
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblSpecDescUnits.Summary = XrSummary6
        Me.lblSpecDescUnits.Text = "lblSpecDescUnits"
        Me.lblSpecDescUnits.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblSpecDescTotal
        '
        Me.lblSpecDescTotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpecDescTotal.LocationFloat = New DevExpress.Utils.PointFloat(44.79167!, 9.999974!)
        Me.lblSpecDescTotal.Name = "lblSpecDescTotal"
        Me.lblSpecDescTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSpecDescTotal.Scripts.OnBeforePrint = "lblSpecDescTotal_BeforePrint"
        Me.lblSpecDescTotal.SizeF = New System.Drawing.SizeF(246.875!, 22.91667!)
        Me.lblSpecDescTotal.StylePriority.UseFont = False
        Me.lblSpecDescTotal.Text = "lblSpecDescTotal"
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblBkTypeIncome, Me.lblBkTypeValue, Me.lblBkTypeUnits, Me.lblBkTypeTotal})
        Me.GroupFooter3.HeightF = 43.75!
        Me.GroupFooter3.Level = 2
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'lblBkTypeIncome
        '
        Me.lblBkTypeIncome.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBkTypeIncome.LocationFloat = New DevExpress.Utils.PointFloat(533.3333!, 9.999974!)
        Me.lblBkTypeIncome.Name = "lblBkTypeIncome"
        Me.lblBkTypeIncome.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBkTypeIncome.SizeF = New System.Drawing.SizeF(106.6665!, 22.91667!)
        Me.lblBkTypeIncome.StylePriority.UseFont = False
        Me.lblBkTypeIncome.StylePriority.UseTextAlignment = False
        XrSummary7.FormatString = "{0:c}"
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblBkTypeIncome.Summary = XrSummary7
        Me.lblBkTypeIncome.Text = "lblBkTypeIncome"
        Me.lblBkTypeIncome.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblBkTypeValue
        '
        Me.lblBkTypeValue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBkTypeValue.LocationFloat = New DevExpress.Utils.PointFloat(426.6668!, 9.999974!)
        Me.lblBkTypeValue.Name = "lblBkTypeValue"
        Me.lblBkTypeValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBkTypeValue.SizeF = New System.Drawing.SizeF(106.6665!, 22.91667!)
        Me.lblBkTypeValue.StylePriority.UseFont = False
        Me.lblBkTypeValue.StylePriority.UseTextAlignment = False
        XrSummary8.FormatString = "{0:c}"
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblBkTypeValue.Summary = XrSummary8
        Me.lblBkTypeValue.Text = "lblBkTypeValue"
        Me.lblBkTypeValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblBkTypeUnits
        '
        Me.lblBkTypeUnits.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBkTypeUnits.LocationFloat = New DevExpress.Utils.PointFloat(302.2916!, 9.999974!)
        Me.lblBkTypeUnits.Name = "lblBkTypeUnits"
        Me.lblBkTypeUnits.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBkTypeUnits.SizeF = New System.Drawing.SizeF(124.375!, 22.91667!)
        Me.lblBkTypeUnits.StylePriority.UseFont = False
        Me.lblBkTypeUnits.StylePriority.UseTextAlignment = False
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.lblBkTypeUnits.Summary = XrSummary9
        Me.lblBkTypeUnits.Text = "lblBkTypeUnits"
        Me.lblBkTypeUnits.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblBkTypeTotal
        '
        Me.lblBkTypeTotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBkTypeTotal.LocationFloat = New DevExpress.Utils.PointFloat(44.79167!, 10.00001!)
        Me.lblBkTypeTotal.Name = "lblBkTypeTotal"
        Me.lblBkTypeTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBkTypeTotal.Scripts.OnBeforePrint = "lblBkTypeTotal_BeforePrint"
        Me.lblBkTypeTotal.SizeF = New System.Drawing.SizeF(246.875!, 22.91667!)
        Me.lblBkTypeTotal.StylePriority.UseFont = False
        Me.lblBkTypeTotal.Text = "lblBkTypeTotal"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1})
        Me.PageFooter.HeightF = 40.625!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Format = "Page {0} of {1}"
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(471.875!, 9.999974!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(178.125!, 20.83333!)
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblValueTotal, Me.lblIncomeTotal, Me.XrLabel1, Me.lblUnitsTotal})
        Me.ReportFooter.HeightF = 40.625!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'lblValueTotal
        '
        Me.lblValueTotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValueTotal.LocationFloat = New DevExpress.Utils.PointFloat(426.6665!, 7.708359!)
        Me.lblValueTotal.Name = "lblValueTotal"
        Me.lblValueTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblValueTotal.SizeF = New System.Drawing.SizeF(106.6665!, 22.91667!)
        Me.lblValueTotal.StylePriority.UseFont = False
        Me.lblValueTotal.StylePriority.UseTextAlignment = False
        XrSummary10.FormatString = "{0:c}"
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblValueTotal.Summary = XrSummary10
        Me.lblValueTotal.Text = "lblValueTotal"
        Me.lblValueTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'lblIncomeTotal
        '
        Me.lblIncomeTotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIncomeTotal.LocationFloat = New DevExpress.Utils.PointFloat(533.3333!, 7.708359!)
        Me.lblIncomeTotal.Name = "lblIncomeTotal"
        Me.lblIncomeTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblIncomeTotal.SizeF = New System.Drawing.SizeF(106.6665!, 22.91667!)
        Me.lblIncomeTotal.StylePriority.UseFont = False
        Me.lblIncomeTotal.StylePriority.UseTextAlignment = False
        XrSummary11.FormatString = "{0:c}"
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblIncomeTotal.Summary = XrSummary11
        Me.lblIncomeTotal.Text = "lblIncomeTotal"
        Me.lblIncomeTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(44.79167!, 7.708359!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(246.875!, 22.91667!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "TOTALS"
        '
        'lblUnitsTotal
        '
        Me.lblUnitsTotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitsTotal.LocationFloat = New DevExpress.Utils.PointFloat(302.2914!, 7.708359!)
        Me.lblUnitsTotal.Name = "lblUnitsTotal"
        Me.lblUnitsTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUnitsTotal.SizeF = New System.Drawing.SizeF(124.375!, 22.91667!)
        Me.lblUnitsTotal.StylePriority.UseFont = False
        Me.lblUnitsTotal.StylePriority.UseTextAlignment = False
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.lblUnitsTotal.Summary = XrSummary12
        Me.lblUnitsTotal.Text = "lblUnitsTotal"
        Me.lblUnitsTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'param_date
        '
        Me.param_date.Description = "Date"
        Me.param_date.Name = "param_date"
        '
        'param_type
        '
        Me.param_type.Description = "Type"
        Me.param_type.Name = "param_type"
        '
        'XtraMPSFinDetail
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.GroupHeader1, Me.GroupHeader2, Me.GroupHeader3, Me.GroupFooter1, Me.GroupFooter2, Me.GroupFooter3, Me.PageFooter, Me.ReportFooter})
        Me.Margins = New System.Drawing.Printing.Margins(69, 100, 41, 41)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.param_date, Me.param_type})
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Scripts.OnAfterPrint = "XtraMPSFinDetail_AfterPrint"
        Me.Scripts.OnBeforePrint = "XtraMPSFinDetail_BeforePrint"
        Me.Scripts.OnParametersRequestBeforeShow = "XtraMPSFinDetail_ParametersRequestBeforeShow"
        Me.Scripts.OnParametersRequestSubmit = "XtraMPSFinDetail_ParametersRequestSubmit"
        Me.ScriptsSource = resources.GetString("$this.ScriptsSource")
        Me.Version = "12.2"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupHeader3 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblBkType As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents hdrBookingId As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrCustomer As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblSrvCode As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSpecDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents logo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrIncome As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellBkNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellSurname As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellUnits As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellIncome As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents GroupFooter2 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents GroupFooter3 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents lblSrvCodeTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSpecDescTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSrvCodeUnits As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBkTypeTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents lblSrvCodeIncome As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSrvCodeValue As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSpecDescIncome As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSpecDescValue As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSpecDescUnits As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBkTypeIncome As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBkTypeValue As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBkTypeUnits As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblValueTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblIncomeTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUnitsTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents param_date As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents param_type As DevExpress.XtraReports.Parameters.Parameter
End Class
End Namespace
