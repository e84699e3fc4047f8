Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraCheckIn
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the report designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(XtraCheckIn))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellBkNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellPetName = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellRunCode = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellInvTotal = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellInTime = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellCustomer = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellBreedDesc = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellPetWarning = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellUnpaid = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellLeaving = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.check_in_from = New DevExpress.XtraReports.Parameters.Parameter
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.logo = New DevExpress.XtraReports.UI.XRPictureBox
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.lblCustomer = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblUnpaid = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblRunWarning = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblInvTotal = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.lblTimestamp = New DevExpress.XtraReports.UI.XRPageInfo
        Me.param_bk_type = New DevExpress.XtraReports.Parameters.Parameter
        Me.param_amounts = New DevExpress.XtraReports.Parameters.Parameter
        Me.param_format = New DevExpress.XtraReports.Parameters.Parameter
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.check_in_to = New DevExpress.XtraReports.Parameters.Parameter
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.param_page_breaks = New DevExpress.XtraReports.Parameters.Parameter
        Me.param_groupby = New DevExpress.XtraReports.Parameters.Parameter
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBox1, Me.XrTable2, Me.XrLine1})
        Me.Detail.HeightF = 42.08333!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrPictureBox1
        '
        Me.XrPictureBox1.Image = CType(resources.GetObject("XrPictureBox1.Image"), System.Drawing.Image)
        Me.XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(659.1251!, 0.0!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(21.875!, 21.875!)
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.AutoSize
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2, Me.XrTableRow3})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(681.0!, 39.99999!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellBkNo, Me.cellPetName, Me.cellRunCode, Me.cellInvTotal, Me.cellInTime})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'cellBkNo
        '
        Me.cellBkNo.Name = "cellBkNo"
        Me.cellBkNo.StylePriority.UseTextAlignment = False
        Me.cellBkNo.Text = "cellBkNo"
        Me.cellBkNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellBkNo.Weight = 0.59134617732121396R
        '
        'cellPetName
        '
        Me.cellPetName.Name = "cellPetName"
        Me.cellPetName.StylePriority.UseTextAlignment = False
        Me.cellPetName.Tag = "pet_name"
        Me.cellPetName.Text = "cellPetName"
        Me.cellPetName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellPetName.Weight = 0.78846160888671875R
        '
        'cellRunCode
        '
        Me.cellRunCode.Name = "cellRunCode"
        Me.cellRunCode.StylePriority.UseTextAlignment = False
        Me.cellRunCode.Tag = "run_code"
        Me.cellRunCode.Text = "cellRunCode"
        Me.cellRunCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellRunCode.Weight = 0.67579348193737724R
        '
        'cellInvTotal
        '
        Me.cellInvTotal.Name = "cellInvTotal"
        Me.cellInvTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 10, 0, 0, 100.0!)
        Me.cellInvTotal.StylePriority.UsePadding = False
        Me.cellInvTotal.StylePriority.UseTextAlignment = False
        Me.cellInvTotal.Tag = "bk_gross_amt"
        Me.cellInvTotal.Text = "cellInvTotal"
        Me.cellInvTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cellInvTotal.Weight = 0.3717642373883673R
        '
        'cellInTime
        '
        Me.cellInTime.Name = "cellInTime"
        Me.cellInTime.StylePriority.UseTextAlignment = False
        Me.cellInTime.Tag = "bi_est_checkin_time"
        Me.cellInTime.Text = "cellInTime"
        Me.cellInTime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellInTime.Weight = 0.57263449446632285R
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellCustomer, Me.cellBreedDesc, Me.cellPetWarning, Me.cellUnpaid, Me.cellLeaving})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'cellCustomer
        '
        Me.cellCustomer.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellCustomer.Name = "cellCustomer"
        Me.cellCustomer.StylePriority.UseBorders = False
        Me.cellCustomer.StylePriority.UseTextAlignment = False
        Me.cellCustomer.Tag = "cust_surname"
        Me.cellCustomer.Text = "cellCustomer"
        Me.cellCustomer.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellCustomer.Weight = 0.59134617732121396R
        '
        'cellBreedDesc
        '
        Me.cellBreedDesc.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellBreedDesc.Name = "cellBreedDesc"
        Me.cellBreedDesc.StylePriority.UseBorders = False
        Me.cellBreedDesc.StylePriority.UseTextAlignment = False
        Me.cellBreedDesc.Tag = "spec_desc"
        Me.cellBreedDesc.Text = "cellBreedDesc"
        Me.cellBreedDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellBreedDesc.Weight = 0.78846160888671875R
        '
        'cellPetWarning
        '
        Me.cellPetWarning.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellPetWarning.Name = "cellPetWarning"
        Me.cellPetWarning.StylePriority.UseBorders = False
        Me.cellPetWarning.StylePriority.UseTextAlignment = False
        Me.cellPetWarning.Tag = "pet_warning"
        Me.cellPetWarning.Text = "cellPetWarning"
        Me.cellPetWarning.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellPetWarning.Weight = 0.67579378047892871R
        '
        'cellUnpaid
        '
        Me.cellUnpaid.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellUnpaid.Name = "cellUnpaid"
        Me.cellUnpaid.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 10, 0, 0, 100.0!)
        Me.cellUnpaid.StylePriority.UseBorders = False
        Me.cellUnpaid.StylePriority.UsePadding = False
        Me.cellUnpaid.StylePriority.UseTextAlignment = False
        Me.cellUnpaid.Tag = "bk_amt_outstanding"
        Me.cellUnpaid.Text = "cellUnpaid"
        Me.cellUnpaid.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cellUnpaid.Weight = 0.37176395868434119R
        '
        'cellLeaving
        '
        Me.cellLeaving.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellLeaving.Name = "cellLeaving"
        Me.cellLeaving.StylePriority.UseBorders = False
        Me.cellLeaving.StylePriority.UseTextAlignment = False
        Me.cellLeaving.Tag = "bi_checkout_date"
        Me.cellLeaving.Text = "[bi_checkout_date]"
        Me.cellLeaving.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellLeaving.Weight = 0.57263447462879718R
        '
        'XrLine1
        '
        Me.XrLine1.BackColor = System.Drawing.Color.Silver
        Me.XrLine1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(632.0417!, 0.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 15, 0, 100.0!)
        Me.XrLine1.SizeF = New System.Drawing.SizeF(48.95831!, 20.0!)
        Me.XrLine1.StylePriority.UseBackColor = False
        Me.XrLine1.StylePriority.UsePadding = False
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
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.Format = "Page {0} of {1}"
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(502.875!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(178.125!, 20.83333!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'check_in_from
        '
        Me.check_in_from.Description = "Check In From"
        Me.check_in_from.Name = "check_in_from"
        Me.check_in_from.Type = GetType(Date)
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.logo})
        Me.PageHeader.HeightF = 14.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'logo
        '
        Me.logo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.logo.Name = "logo"
        Me.logo.SizeF = New System.Drawing.SizeF(681.0!, 7.291667!)
        Me.logo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.AutoSize
        '
        'XrTable3
        '
        Me.XrTable3.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 61.45833!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(681.0001!, 19.79165!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UsePadding = False
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblCustomer, Me.XrTableCell9, Me.XrTableCell16, Me.lblUnpaid, Me.XrTableCell18})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'lblCustomer
        '
        Me.lblCustomer.Multiline = True
        Me.lblCustomer.Name = "lblCustomer"
        Me.lblCustomer.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.lblCustomer.StylePriority.UsePadding = False
        Me.lblCustomer.Tag = "cust_surname"
        Me.lblCustomer.Text = "Customer"
        Me.lblCustomer.Weight = 0.59134613037109373R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Multiline = True
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.XrTableCell9.StylePriority.UsePadding = False
        Me.XrTableCell9.Tag = "spec_desc"
        Me.XrTableCell9.Text = "Breed"
        Me.XrTableCell9.Weight = 0.78846160888671875R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Multiline = True
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.XrTableCell16.StylePriority.UsePadding = False
        Me.XrTableCell16.Tag = "pet_warning"
        Me.XrTableCell16.Text = "Warning"
        Me.XrTableCell16.Weight = 0.67579373720098901R
        '
        'lblUnpaid
        '
        Me.lblUnpaid.Multiline = True
        Me.lblUnpaid.Name = "lblUnpaid"
        Me.lblUnpaid.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 10, 0, 0, 100.0!)
        Me.lblUnpaid.StylePriority.UsePadding = False
        Me.lblUnpaid.StylePriority.UseTextAlignment = False
        Me.lblUnpaid.Tag = "bk_amt_outstanding"
        Me.lblUnpaid.Text = "Unpaid"
        Me.lblUnpaid.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblUnpaid.Weight = 0.37176365696120023R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Multiline = True
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.XrTableCell18.StylePriority.UsePadding = False
        Me.XrTableCell18.Tag = "bi_checkout_date"
        Me.XrTableCell18.Text = "Leaving"
        Me.XrTableCell18.Weight = 0.57263486657999844R
        '
        'XrTable1
        '
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 41.66667!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(681.0!, 19.79167!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UsePadding = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.lblRunWarning, Me.lblInvTotal, Me.XrTableCell5})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Multiline = True
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.XrTableCell1.StylePriority.UsePadding = False
        Me.XrTableCell1.Tag = "bk_no"
        Me.XrTableCell1.Text = "Bk ID"
        Me.XrTableCell1.Weight = 0.59134613037109373R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Multiline = True
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.XrTableCell2.StylePriority.UsePadding = False
        Me.XrTableCell2.Tag = "pet_name"
        Me.XrTableCell2.Text = "Pet"
        Me.XrTableCell2.Weight = 0.78846160888671875R
        '
        'lblRunWarning
        '
        Me.lblRunWarning.Multiline = True
        Me.lblRunWarning.Name = "lblRunWarning"
        Me.lblRunWarning.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.lblRunWarning.StylePriority.UsePadding = False
        Me.lblRunWarning.Tag = "run_code"
        Me.lblRunWarning.Text = "Run"
        Me.lblRunWarning.Weight = 0.6757943681764085R
        '
        'lblInvTotal
        '
        Me.lblInvTotal.Multiline = True
        Me.lblInvTotal.Name = "lblInvTotal"
        Me.lblInvTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 10, 0, 0, 100.0!)
        Me.lblInvTotal.StylePriority.UsePadding = False
        Me.lblInvTotal.StylePriority.UseTextAlignment = False
        Me.lblInvTotal.Tag = "bk_gross_amt"
        Me.lblInvTotal.Text = "Inv. Total"
        Me.lblInvTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.lblInvTotal.Weight = 0.37176325448027664R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Multiline = True
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.XrTableCell5.StylePriority.UsePadding = False
        Me.XrTableCell5.Tag = "bi_est_checkin_time"
        Me.XrTableCell5.Text = "Time"
        Me.XrTableCell5.Weight = 0.57263463808550241R
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Silver
        Me.lblTitle.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(681.0!, 30.0!)
        Me.lblTitle.StylePriority.UseBackColor = False
        Me.lblTitle.StylePriority.UseBorders = False
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Check In"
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
        'param_bk_type
        '
        Me.param_bk_type.Description = "Booking Type"
        Me.param_bk_type.Name = "param_bk_type"
        '
        'param_amounts
        '
        Me.param_amounts.Description = "Show"
        Me.param_amounts.Name = "param_amounts"
        Me.param_amounts.Type = GetType(Boolean)
        Me.param_amounts.ValueInfo = "False"
        '
        'param_format
        '
        Me.param_format.Description = "Name Format"
        Me.param_format.Name = "param_format"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitle, Me.XrTable1, Me.XrTable3})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("bi_checkin_date", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.HeightF = 82.0!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
        Me.GroupHeader1.RepeatEveryPage = True
        '
        'check_in_to
        '
        Me.check_in_to.Description = "Check In To"
        Me.check_in_to.Name = "check_in_to"
        Me.check_in_to.Type = GetType(Date)
        '
        'GroupHeader2
        '
        Me.GroupHeader2.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("spec_desc", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader2.HeightF = 0.0!
        Me.GroupHeader2.Level = 1
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'param_page_breaks
        '
        Me.param_page_breaks.Description = "Page Breaks"
        Me.param_page_breaks.Name = "param_page_breaks"
        '
        'param_groupby
        '
        Me.param_groupby.Description = "Group By"
        Me.param_groupby.Name = "param_groupby"
        '
        'XtraCheckIn
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.PageFooter, Me.GroupHeader1, Me.GroupHeader2})
        Me.Margins = New System.Drawing.Printing.Margins(75, 64, 50, 50)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.param_bk_type, Me.check_in_from, Me.check_in_to, Me.param_format, Me.param_amounts, Me.param_groupby, Me.param_page_breaks})
        Me.Version = "12.2"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents check_in_from As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents logo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblRunWarning As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblInvTotal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellBkNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPetName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellRunCode As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellInvTotal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellInTime As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellCustomer As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBreedDesc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellUnpaid As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellLeaving As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents cellPetWarning As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents param_bk_type As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblCustomer As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblUnpaid As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents param_amounts As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_format As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents check_in_to As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents param_page_breaks As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_groupby As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents lblTimestamp As DevExpress.XtraReports.UI.XRPageInfo
End Class
End Namespace
