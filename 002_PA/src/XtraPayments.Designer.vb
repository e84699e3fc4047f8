Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraPayments
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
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
        Dim XrSummary13 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.cellPayTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellPaySurcharge = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellPayAmount = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellPayRef = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellPayType = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellPayDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellBkInvDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellBkInvNo = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellCustSurname = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.logo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.lblTimestamp = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.cellBkType1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.cellSubAmount = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellSubTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellBkType2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellSubSurcharge = New DevExpress.XtraReports.UI.XRLabel()
        Me.param_start_date = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_end_date = New DevExpress.XtraReports.Parameters.Parameter()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.cellVAT = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellTotalSurcharge = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellTotalAmount = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellTotalTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.param_subtotal = New DevExpress.XtraReports.Parameters.Parameter()
        Me.GroupFooter2 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.cellGroupAmount = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellGroupSurcharge = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtGroup = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellGroupTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.param_groupby = New DevExpress.XtraReports.Parameters.Parameter()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.param_using = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_display = New DevExpress.XtraReports.Parameters.Parameter()
        Me.cellGroupNetAmount = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellSubNetAmount = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellTotalNetAmount = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellPayTotal, Me.cellPaySurcharge, Me.cellPayAmount, Me.cellPayRef, Me.cellPayType, Me.cellPayDate, Me.cellBkInvDate, Me.cellBkInvNo, Me.cellCustSurname})
        Me.Detail.HeightF = 25.79168!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'cellPayTotal
        '
        Me.cellPayTotal.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPayTotal.LocationFloat = New DevExpress.Utils.PointFloat(632.2917!, 0.0!)
        Me.cellPayTotal.Name = "cellPayTotal"
        Me.cellPayTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPayTotal.SizeF = New System.Drawing.SizeF(68.22913!, 22.99999!)
        Me.cellPayTotal.StylePriority.UseFont = False
        Me.cellPayTotal.StylePriority.UseTextAlignment = False
        Me.cellPayTotal.Text = "cellPayAmount"
        Me.cellPayTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellPaySurcharge
        '
        Me.cellPaySurcharge.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPaySurcharge.LocationFloat = New DevExpress.Utils.PointFloat(495.8333!, 0.0!)
        Me.cellPaySurcharge.Name = "cellPaySurcharge"
        Me.cellPaySurcharge.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPaySurcharge.SizeF = New System.Drawing.SizeF(68.22913!, 22.99999!)
        Me.cellPaySurcharge.StylePriority.UseFont = False
        Me.cellPaySurcharge.StylePriority.UseTextAlignment = False
        Me.cellPaySurcharge.Text = "cellPayAmount"
        Me.cellPaySurcharge.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellPayAmount
        '
        Me.cellPayAmount.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPayAmount.LocationFloat = New DevExpress.Utils.PointFloat(564.0625!, 0.0!)
        Me.cellPayAmount.Name = "cellPayAmount"
        Me.cellPayAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPayAmount.SizeF = New System.Drawing.SizeF(68.22913!, 22.99999!)
        Me.cellPayAmount.StylePriority.UseFont = False
        Me.cellPayAmount.StylePriority.UseTextAlignment = False
        Me.cellPayAmount.Text = "cellPayAmount"
        Me.cellPayAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellPayRef
        '
        Me.cellPayRef.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPayRef.LocationFloat = New DevExpress.Utils.PointFloat(394.7917!, 0.0!)
        Me.cellPayRef.Name = "cellPayRef"
        Me.cellPayRef.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPayRef.SizeF = New System.Drawing.SizeF(101.0416!, 23.0!)
        Me.cellPayRef.StylePriority.UseFont = False
        Me.cellPayRef.Text = "cellPayRef"
        '
        'cellPayType
        '
        Me.cellPayType.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPayType.LocationFloat = New DevExpress.Utils.PointFloat(326.0417!, 0.0!)
        Me.cellPayType.Name = "cellPayType"
        Me.cellPayType.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPayType.SizeF = New System.Drawing.SizeF(68.75!, 23.0!)
        Me.cellPayType.StylePriority.UseFont = False
        Me.cellPayType.Text = "cellPayType"
        '
        'cellPayDate
        '
        Me.cellPayDate.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPayDate.LocationFloat = New DevExpress.Utils.PointFloat(241.6667!, 0.0!)
        Me.cellPayDate.Name = "cellPayDate"
        Me.cellPayDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPayDate.SizeF = New System.Drawing.SizeF(84.37503!, 22.99999!)
        Me.cellPayDate.StylePriority.UseFont = False
        Me.cellPayDate.Text = "cellPayDate"
        '
        'cellBkInvDate
        '
        Me.cellBkInvDate.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBkInvDate.LocationFloat = New DevExpress.Utils.PointFloat(158.3333!, 0.0!)
        Me.cellBkInvDate.Name = "cellBkInvDate"
        Me.cellBkInvDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBkInvDate.SizeF = New System.Drawing.SizeF(83.33336!, 22.99999!)
        Me.cellBkInvDate.StylePriority.UseFont = False
        Me.cellBkInvDate.Text = "cellBkInvDate"
        '
        'cellBkInvNo
        '
        Me.cellBkInvNo.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBkInvNo.LocationFloat = New DevExpress.Utils.PointFloat(100.0!, 0.0!)
        Me.cellBkInvNo.Name = "cellBkInvNo"
        Me.cellBkInvNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBkInvNo.SizeF = New System.Drawing.SizeF(58.33331!, 22.99999!)
        Me.cellBkInvNo.StylePriority.UseFont = False
        Me.cellBkInvNo.Text = "cellBkInvNo"
        '
        'cellCustSurname
        '
        Me.cellCustSurname.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCustSurname.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.cellCustSurname.Name = "cellCustSurname"
        Me.cellCustSurname.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCustSurname.SizeF = New System.Drawing.SizeF(98.95834!, 22.99999!)
        Me.cellCustSurname.StylePriority.UseFont = False
        Me.cellCustSurname.Text = "cellCustSurname"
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
        Me.PageHeader.HeightF = 78.41666!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 53.125!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(700.0!, 21.875!)
        Me.XrTable1.StylePriority.UseBorders = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell4, Me.XrTableCell2, Me.XrTableCell5, Me.XrTableCell3, Me.XrTableCell6, Me.XrTableCell8, Me.XrTableCell7, Me.XrTableCell9})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.Tag = "cust_surname"
        Me.XrTableCell1.Text = "Surname"
        Me.XrTableCell1.Weight = 0.46875007815548575R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.StylePriority.UseFont = False
        Me.XrTableCell4.Tag = "bk_inv_no"
        Me.XrTableCell4.Text = "Inv. No."
        Me.XrTableCell4.Weight = 0.281249812023337R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseFont = False
        Me.XrTableCell2.Tag = "bk_inv_date"
        Me.XrTableCell2.Text = "Inv. Date"
        Me.XrTableCell2.Weight = 0.39473684648185964R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.StylePriority.UseFont = False
        Me.XrTableCell5.Tag = "pay_date"
        Me.XrTableCell5.Text = "Paid Date"
        Me.XrTableCell5.Weight = 0.39967082810941257R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.StylePriority.UseFont = False
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        Me.XrTableCell3.Tag = "pay_type"
        Me.XrTableCell3.Text = "Type"
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell3.Weight = 0.32565788730401496R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.StylePriority.UseFont = False
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.Tag = "pay_ref"
        Me.XrTableCell6.Text = "Reference"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell6.Weight = 0.4786186752507071R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.StylePriority.UseFont = False
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Tag = "pay_surcharge"
        Me.XrTableCell8.Text = "Surcharge"
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell8.Weight = 0.32319102771426444R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.StylePriority.UseFont = False
        Me.XrTableCell7.StylePriority.UseTextAlignment = False
        Me.XrTableCell7.Tag = "pay_amount"
        Me.XrTableCell7.Text = "Amount"
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell7.Weight = 0.32319060386767756R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.StylePriority.UseFont = False
        Me.XrTableCell9.StylePriority.UseTextAlignment = False
        Me.XrTableCell9.Tag = "pay_total"
        Me.XrTableCell9.Text = "Total"
        Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell9.Weight = 0.32072370340199396R
        '
        'logo
        '
        Me.logo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.logo.Name = "logo"
        Me.logo.SizeF = New System.Drawing.SizeF(700.0!, 7.291667!)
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
        Me.lblTitle.SizeF = New System.Drawing.SizeF(700.0!, 30.0!)
        Me.lblTitle.StylePriority.UseBackColor = False
        Me.lblTitle.StylePriority.UseBorders = False
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Payments xxx - xxx"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTimestamp, Me.XrPageInfo1})
        Me.PageFooter.HeightF = 30.83337!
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
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(521.875!, 10.00004!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(178.125!, 20.83333!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrPageInfo1.TextFormatString = "Page {0} of {1}"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellBkType1})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("bk_type", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.HeightF = 40.0!
        Me.GroupHeader1.Level = 1
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'cellBkType1
        '
        Me.cellBkType1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBkType1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.00001!)
        Me.cellBkType1.Name = "cellBkType1"
        Me.cellBkType1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBkType1.SizeF = New System.Drawing.SizeF(283.3333!, 23.0!)
        Me.cellBkType1.StylePriority.UseFont = False
        Me.cellBkType1.Text = "[bk_type]"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellSubNetAmount, Me.cellSubAmount, Me.cellSubTotal, Me.cellBkType2, Me.cellSubSurcharge})
        Me.GroupFooter1.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.GroupFooter1.HeightF = 39.66662!
        Me.GroupFooter1.Level = 1
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.StylePriority.UseFont = False
        '
        'cellSubAmount
        '
        Me.cellSubAmount.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.cellSubAmount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSubAmount.LocationFloat = New DevExpress.Utils.PointFloat(506.6874!, 4.999987!)
        Me.cellSubAmount.Name = "cellSubAmount"
        Me.cellSubAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSubAmount.SizeF = New System.Drawing.SizeF(93.75003!, 22.99998!)
        Me.cellSubAmount.StylePriority.UseBorders = False
        Me.cellSubAmount.StylePriority.UseFont = False
        Me.cellSubAmount.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:c}"
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellSubAmount.Summary = XrSummary1
        Me.cellSubAmount.Text = "[pay_amount]"
        Me.cellSubAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellSubTotal
        '
        Me.cellSubTotal.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.cellSubTotal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSubTotal.LocationFloat = New DevExpress.Utils.PointFloat(600.4374!, 4.999987!)
        Me.cellSubTotal.Name = "cellSubTotal"
        Me.cellSubTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSubTotal.SizeF = New System.Drawing.SizeF(100.0834!, 22.99999!)
        Me.cellSubTotal.StylePriority.UseBorders = False
        Me.cellSubTotal.StylePriority.UseFont = False
        Me.cellSubTotal.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:c}"
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellSubTotal.Summary = XrSummary2
        Me.cellSubTotal.Text = "[pay_amount]"
        Me.cellSubTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellBkType2
        '
        Me.cellBkType2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBkType2.LocationFloat = New DevExpress.Utils.PointFloat(24.47904!, 4.999987!)
        Me.cellBkType2.Name = "cellBkType2"
        Me.cellBkType2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBkType2.SizeF = New System.Drawing.SizeF(353.1251!, 22.99999!)
        Me.cellBkType2.StylePriority.UseFont = False
        Me.cellBkType2.StylePriority.UseTextAlignment = False
        Me.cellBkType2.Text = "XrLabel8"
        Me.cellBkType2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellSubSurcharge
        '
        Me.cellSubSurcharge.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.cellSubSurcharge.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSubSurcharge.LocationFloat = New DevExpress.Utils.PointFloat(421.2708!, 4.999987!)
        Me.cellSubSurcharge.Name = "cellSubSurcharge"
        Me.cellSubSurcharge.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSubSurcharge.SizeF = New System.Drawing.SizeF(85.41666!, 22.99999!)
        Me.cellSubSurcharge.StylePriority.UseBorders = False
        Me.cellSubSurcharge.StylePriority.UseFont = False
        Me.cellSubSurcharge.StylePriority.UseTextAlignment = False
        XrSummary3.FormatString = "{0:c}"
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellSubSurcharge.Summary = XrSummary3
        Me.cellSubSurcharge.Text = "[pay_amount]"
        Me.cellSubSurcharge.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'param_start_date
        '
        Me.param_start_date.Description = "Start Date"
        Me.param_start_date.Name = "param_start_date"
        Me.param_start_date.Type = GetType(Date)
        Me.param_start_date.ValueInfo = "01/28/2014 11:08:16"
        '
        'param_end_date
        '
        Me.param_end_date.Description = "End Date"
        Me.param_end_date.Name = "param_end_date"
        Me.param_end_date.Type = GetType(Date)
        Me.param_end_date.ValueInfo = "01/28/2014 11:08:16"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellTotalNetAmount, Me.cellVAT, Me.cellTotalSurcharge, Me.cellTotalAmount, Me.cellTotalTotal, Me.XrLabel8})
        Me.ReportFooter.HeightF = 33.41668!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'cellVAT
        '
        Me.cellVAT.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellVAT.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 4.999987!)
        Me.cellVAT.Name = "cellVAT"
        Me.cellVAT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellVAT.SizeF = New System.Drawing.SizeF(203.125!, 23.0!)
        Me.cellVAT.StylePriority.UseFont = False
        Me.cellVAT.StylePriority.UseTextAlignment = False
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellVAT.Summary = XrSummary4
        Me.cellVAT.Text = "Sales tax prorata"
        Me.cellVAT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellVAT.Visible = False
        '
        'cellTotalSurcharge
        '
        Me.cellTotalSurcharge.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.cellTotalSurcharge.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalSurcharge.LocationFloat = New DevExpress.Utils.PointFloat(421.2708!, 4.999987!)
        Me.cellTotalSurcharge.Name = "cellTotalSurcharge"
        Me.cellTotalSurcharge.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalSurcharge.SizeF = New System.Drawing.SizeF(85.41666!, 22.99999!)
        Me.cellTotalSurcharge.StylePriority.UseBorders = False
        Me.cellTotalSurcharge.StylePriority.UseFont = False
        Me.cellTotalSurcharge.StylePriority.UseTextAlignment = False
        XrSummary5.FormatString = "{0:c}"
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellTotalSurcharge.Summary = XrSummary5
        Me.cellTotalSurcharge.Text = "cellSum2"
        Me.cellTotalSurcharge.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellTotalAmount
        '
        Me.cellTotalAmount.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.cellTotalAmount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalAmount.LocationFloat = New DevExpress.Utils.PointFloat(506.6874!, 4.999987!)
        Me.cellTotalAmount.Name = "cellTotalAmount"
        Me.cellTotalAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalAmount.SizeF = New System.Drawing.SizeF(93.75003!, 22.99999!)
        Me.cellTotalAmount.StylePriority.UseBorders = False
        Me.cellTotalAmount.StylePriority.UseFont = False
        Me.cellTotalAmount.StylePriority.UseTextAlignment = False
        XrSummary6.FormatString = "{0:c}"
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellTotalAmount.Summary = XrSummary6
        Me.cellTotalAmount.Text = "cellSum2"
        Me.cellTotalAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellTotalTotal
        '
        Me.cellTotalTotal.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.cellTotalTotal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalTotal.LocationFloat = New DevExpress.Utils.PointFloat(600.4374!, 4.999987!)
        Me.cellTotalTotal.Name = "cellTotalTotal"
        Me.cellTotalTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalTotal.SizeF = New System.Drawing.SizeF(101.0417!, 22.99999!)
        Me.cellTotalTotal.StylePriority.UseBorders = False
        Me.cellTotalTotal.StylePriority.UseFont = False
        Me.cellTotalTotal.StylePriority.UseTextAlignment = False
        XrSummary7.FormatString = "{0:c}"
        XrSummary7.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellTotalTotal.Summary = XrSummary7
        Me.cellTotalTotal.Text = "cellTotalTotal"
        Me.cellTotalTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLabel8
        '
        Me.XrLabel8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(326.0417!, 4.999987!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(51.5625!, 22.99999!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseTextAlignment = False
        Me.XrLabel8.Text = "TOTAL"
        Me.XrLabel8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'param_subtotal
        '
        Me.param_subtotal.Description = "Subtotal by"
        Me.param_subtotal.Name = "param_subtotal"
        Me.param_subtotal.Type = GetType(Boolean)
        Me.param_subtotal.ValueInfo = "False"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellGroupNetAmount, Me.cellGroupAmount, Me.cellGroupSurcharge, Me.txtGroup, Me.cellGroupTotal})
        Me.GroupFooter2.HeightF = 40.70832!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'cellGroupAmount
        '
        Me.cellGroupAmount.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.cellGroupAmount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellGroupAmount.LocationFloat = New DevExpress.Utils.PointFloat(506.6874!, 5.000019!)
        Me.cellGroupAmount.Name = "cellGroupAmount"
        Me.cellGroupAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGroupAmount.SizeF = New System.Drawing.SizeF(93.75003!, 22.99998!)
        Me.cellGroupAmount.StylePriority.UseBorders = False
        Me.cellGroupAmount.StylePriority.UseFont = False
        Me.cellGroupAmount.StylePriority.UseTextAlignment = False
        XrSummary8.FormatString = "{0:c}"
        XrSummary8.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellGroupAmount.Summary = XrSummary8
        Me.cellGroupAmount.Text = "[pay_amount]"
        Me.cellGroupAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellGroupSurcharge
        '
        Me.cellGroupSurcharge.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.cellGroupSurcharge.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellGroupSurcharge.LocationFloat = New DevExpress.Utils.PointFloat(421.2708!, 5.0!)
        Me.cellGroupSurcharge.Name = "cellGroupSurcharge"
        Me.cellGroupSurcharge.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGroupSurcharge.SizeF = New System.Drawing.SizeF(85.41666!, 22.99998!)
        Me.cellGroupSurcharge.StylePriority.UseBorders = False
        Me.cellGroupSurcharge.StylePriority.UseFont = False
        Me.cellGroupSurcharge.StylePriority.UseTextAlignment = False
        XrSummary9.FormatString = "{0:c}"
        XrSummary9.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellGroupSurcharge.Summary = XrSummary9
        Me.cellGroupSurcharge.Text = "[pay_amount]"
        Me.cellGroupSurcharge.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'txtGroup
        '
        Me.txtGroup.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGroup.LocationFloat = New DevExpress.Utils.PointFloat(24.47904!, 4.999987!)
        Me.txtGroup.Name = "txtGroup"
        Me.txtGroup.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtGroup.SizeF = New System.Drawing.SizeF(353.1251!, 23.0!)
        Me.txtGroup.StylePriority.UseFont = False
        Me.txtGroup.StylePriority.UseTextAlignment = False
        Me.txtGroup.Text = "XrLabel8"
        Me.txtGroup.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellGroupTotal
        '
        Me.cellGroupTotal.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.cellGroupTotal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellGroupTotal.LocationFloat = New DevExpress.Utils.PointFloat(600.4374!, 4.999987!)
        Me.cellGroupTotal.Name = "cellGroupTotal"
        Me.cellGroupTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGroupTotal.SizeF = New System.Drawing.SizeF(100.0834!, 22.99998!)
        Me.cellGroupTotal.StylePriority.UseBorders = False
        Me.cellGroupTotal.StylePriority.UseFont = False
        Me.cellGroupTotal.StylePriority.UseTextAlignment = False
        XrSummary10.FormatString = "{0:c}"
        XrSummary10.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellGroupTotal.Summary = XrSummary10
        Me.cellGroupTotal.Text = "[pay_amount]"
        Me.cellGroupTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'param_groupby
        '
        Me.param_groupby.Description = "Group By"
        Me.param_groupby.Name = "param_groupby"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.HeightF = 0.0!
        Me.GroupHeader2.Name = "GroupHeader2"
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
        'cellGroupNetAmount
        '
        Me.cellGroupNetAmount.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.cellGroupNetAmount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellGroupNetAmount.LocationFloat = New DevExpress.Utils.PointFloat(506.6874!, 4.999987!)
        Me.cellGroupNetAmount.Name = "cellGroupNetAmount"
        Me.cellGroupNetAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGroupNetAmount.SizeF = New System.Drawing.SizeF(93.75003!, 22.99998!)
        Me.cellGroupNetAmount.StylePriority.UseBorders = False
        Me.cellGroupNetAmount.StylePriority.UseFont = False
        Me.cellGroupNetAmount.StylePriority.UseTextAlignment = False
        XrSummary11.FormatString = "{0:c}"
        XrSummary11.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellGroupNetAmount.Summary = XrSummary11
        Me.cellGroupNetAmount.Text = "[pay_amount]"
        Me.cellGroupNetAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellSubNetAmount
        '
        Me.cellSubNetAmount.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.cellSubNetAmount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSubNetAmount.LocationFloat = New DevExpress.Utils.PointFloat(506.6874!, 4.999987!)
        Me.cellSubNetAmount.Name = "cellSubNetAmount"
        Me.cellSubNetAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSubNetAmount.SizeF = New System.Drawing.SizeF(93.75003!, 22.99998!)
        Me.cellSubNetAmount.StylePriority.UseBorders = False
        Me.cellSubNetAmount.StylePriority.UseFont = False
        Me.cellSubNetAmount.StylePriority.UseTextAlignment = False
        XrSummary12.FormatString = "{0:c}"
        XrSummary12.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.cellSubNetAmount.Summary = XrSummary12
        Me.cellSubNetAmount.Text = "[pay_amount]"
        Me.cellSubNetAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'cellTotalNetAmount
        '
        Me.cellTotalNetAmount.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.cellTotalNetAmount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalNetAmount.LocationFloat = New DevExpress.Utils.PointFloat(506.6874!, 4.999987!)
        Me.cellTotalNetAmount.Name = "cellTotalNetAmount"
        Me.cellTotalNetAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalNetAmount.SizeF = New System.Drawing.SizeF(93.75003!, 22.99999!)
        Me.cellTotalNetAmount.StylePriority.UseBorders = False
        Me.cellTotalNetAmount.StylePriority.UseFont = False
        Me.cellTotalNetAmount.StylePriority.UseTextAlignment = False
        XrSummary13.FormatString = "{0:c}"
        XrSummary13.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellTotalNetAmount.Summary = XrSummary13
        Me.cellTotalNetAmount.Text = "cellSum2"
        Me.cellTotalNetAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XtraPayments
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.PageFooter, Me.GroupHeader1, Me.GroupFooter1, Me.ReportFooter, Me.GroupFooter2, Me.GroupHeader2})
        Me.Margins = New System.Drawing.Printing.Margins(75, 49, 50, 50)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.param_using, Me.param_start_date, Me.param_end_date, Me.param_groupby, Me.param_subtotal, Me.param_display})
        Me.Version = "18.1"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents logo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellPayRef As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellPayType As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellPayDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBkInvDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBkInvNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellCustSurname As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents cellBkType1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents cellPayAmount As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBkType2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellSubTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents param_start_date As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_end_date As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents cellTotalTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPaySurcharge As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPayTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellSubSurcharge As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellSubAmount As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellTotalAmount As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellTotalSurcharge As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTimestamp As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents param_subtotal As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents GroupFooter2 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents cellGroupAmount As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellGroupSurcharge As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtGroup As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellGroupTotal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents param_groupby As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents param_using As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents cellVAT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents param_display As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents cellSubNetAmount As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellTotalNetAmount As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellGroupNetAmount As DevExpress.XtraReports.UI.XRLabel
End Class
End Namespace
