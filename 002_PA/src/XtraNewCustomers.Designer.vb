Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraNewCustomers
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
        Me.cellTotalSpend = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellBooked = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellCountCustSrc = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellSrcDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.logo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.lblTimestamp = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XtraNewCustTotals1 = New DevExpress.XtraReports.UI.XRSubreport()
        Me.param_start_date = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_end_date = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_start_2 = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_end_2 = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_start_3 = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_end_3 = New DevExpress.XtraReports.Parameters.Parameter()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellTotalSpend, Me.cellBooked, Me.cellCountCustSrc, Me.cellSrcDesc})
        Me.Detail.HeightF = 26.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'cellTotalSpend
        '
        Me.cellTotalSpend.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalSpend.LocationFloat = New DevExpress.Utils.PointFloat(538.5417!, 0!)
        Me.cellTotalSpend.Name = "cellTotalSpend"
        Me.cellTotalSpend.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalSpend.SizeF = New System.Drawing.SizeF(110.4166!, 23.0!)
        Me.cellTotalSpend.StylePriority.UseFont = False
        Me.cellTotalSpend.StylePriority.UseTextAlignment = False
        Me.cellTotalSpend.Text = "cellTotalSpend"
        Me.cellTotalSpend.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellBooked
        '
        Me.cellBooked.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBooked.LocationFloat = New DevExpress.Utils.PointFloat(436.4583!, 0!)
        Me.cellBooked.Name = "cellBooked"
        Me.cellBooked.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBooked.SizeF = New System.Drawing.SizeF(87.49997!, 23.0!)
        Me.cellBooked.StylePriority.UseFont = False
        Me.cellBooked.StylePriority.UseTextAlignment = False
        Me.cellBooked.Text = "cellBooked"
        Me.cellBooked.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellCountCustSrc
        '
        Me.cellCountCustSrc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCountCustSrc.LocationFloat = New DevExpress.Utils.PointFloat(339.5833!, 0!)
        Me.cellCountCustSrc.Name = "cellCountCustSrc"
        Me.cellCountCustSrc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCountCustSrc.SizeF = New System.Drawing.SizeF(86.45831!, 23.0!)
        Me.cellCountCustSrc.StylePriority.UseFont = False
        Me.cellCountCustSrc.StylePriority.UseTextAlignment = False
        Me.cellCountCustSrc.Text = "cellCountCustSrc"
        Me.cellCountCustSrc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellSrcDesc
        '
        Me.cellSrcDesc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSrcDesc.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.cellSrcDesc.Name = "cellSrcDesc"
        Me.cellSrcDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSrcDesc.SizeF = New System.Drawing.SizeF(301.0417!, 23.0!)
        Me.cellSrcDesc.StylePriority.UseFont = False
        Me.cellSrcDesc.Text = "cellSrcDesc"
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
        Me.PageHeader.HeightF = 74.58334!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 51.04167!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(650.0!, 21.875!)
        Me.XrTable1.StylePriority.UseBorders = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4, Me.XrTableCell3, Me.XrTableCell6, Me.XrTableCell7})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrTableCell4.StylePriority.UseFont = False
        Me.XrTableCell4.StylePriority.UsePadding = False
        Me.XrTableCell4.Tag = "src_desc"
        Me.XrTableCell4.Text = "How did customer find us"
        Me.XrTableCell4.Weight = 0.99245629685103332R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.StylePriority.UseFont = False
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        Me.XrTableCell3.Tag = "count_cust_src"
        Me.XrTableCell3.Text = "Count"
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell3.Weight = 0.25268060526715271R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.StylePriority.UseFont = False
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.Tag = "booked"
        Me.XrTableCell6.Text = "Booked"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell6.Weight = 0.28616809165747951R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.StylePriority.UseFont = False
        Me.XrTableCell7.StylePriority.UseTextAlignment = False
        Me.XrTableCell7.Tag = "totalspend"
        Me.XrTableCell7.Text = "Total Spend"
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell7.Weight = 0.36836586591172108R
        '
        'logo
        '
        Me.logo.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.logo.Name = "logo"
        Me.logo.SizeF = New System.Drawing.SizeF(650.0!, 7.291667!)
        Me.logo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.AutoSize
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Silver
        Me.lblTitle.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0!, 10.00001!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(648.9583!, 30.0!)
        Me.lblTitle.StylePriority.UseBackColor = False
        Me.lblTitle.StylePriority.UseBorders = False
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "New Customers xxx and xxx"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTimestamp, Me.XrPageInfo1})
        Me.PageFooter.HeightF = 45.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'lblTimestamp
        '
        Me.lblTimestamp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimestamp.Format = "{0:dd MMMM yyyy HH:mm}"
        Me.lblTimestamp.LocationFloat = New DevExpress.Utils.PointFloat(0!, 10.00001!)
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
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(471.875!, 10.00001!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(178.125!, 20.83333!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XtraNewCustTotals1})
        Me.ReportFooter.HeightF = 63.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XtraNewCustTotals1
        '
        Me.XtraNewCustTotals1.Id = 0
        Me.XtraNewCustTotals1.LocationFloat = New DevExpress.Utils.PointFloat(0!, 10.00001!)
        Me.XtraNewCustTotals1.Name = "XtraNewCustTotals1"
        Me.XtraNewCustTotals1.ReportSource = New PA.XtraNewCustTotals()
        Me.XtraNewCustTotals1.SizeF = New System.Drawing.SizeF(648.9583!, 46.0!)
        '
        'param_start_date
        '
        Me.param_start_date.Description = "Start Date"
        Me.param_start_date.Name = "param_start_date"
        Me.param_start_date.Type = GetType(Date)
        Me.param_start_date.ValueInfo = "10/01/2013 09:14:17"
        '
        'param_end_date
        '
        Me.param_end_date.Description = "End Date"
        Me.param_end_date.Name = "param_end_date"
        Me.param_end_date.Type = GetType(Date)
        Me.param_end_date.ValueInfo = "10/01/2013 09:14:17"
        '
        'param_start_2
        '
        Me.param_start_2.Name = "param_start_2"
        Me.param_start_2.Type = GetType(Date)
        Me.param_start_2.ValueInfo = "10/01/2013 09:14:17"
        Me.param_start_2.Visible = False
        '
        'param_end_2
        '
        Me.param_end_2.Name = "param_end_2"
        Me.param_end_2.Type = GetType(Date)
        Me.param_end_2.ValueInfo = "10/01/2013 09:14:17"
        Me.param_end_2.Visible = False
        '
        'param_start_3
        '
        Me.param_start_3.Name = "param_start_3"
        Me.param_start_3.Type = GetType(Date)
        Me.param_start_3.ValueInfo = "10/01/2013 09:14:17"
        Me.param_start_3.Visible = False
        '
        'param_end_3
        '
        Me.param_end_3.Name = "param_end_3"
        Me.param_end_3.Type = GetType(Date)
        Me.param_end_3.ValueInfo = "10/01/2013 09:14:17"
        Me.param_end_3.Visible = False
        '
        'XtraNewCustomers
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.PageFooter, Me.ReportFooter})
        Me.Margins = New System.Drawing.Printing.Margins(75, 75, 50, 50)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.param_start_date, Me.param_end_date, Me.param_start_2, Me.param_end_2, Me.param_start_3, Me.param_end_3})
        Me.Version = "12.2"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents logo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellTotalSpend As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBooked As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellCountCustSrc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellSrcDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents param_start_date As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_end_date As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_start_2 As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_end_2 As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_start_3 As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_end_3 As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents XtraNewCustTotals1 As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTimestamp As DevExpress.XtraReports.UI.XRPageInfo
End Class
End Namespace
