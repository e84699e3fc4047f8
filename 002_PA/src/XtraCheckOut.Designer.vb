Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraCheckOut
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(XtraCheckOut))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellBkNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPetName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellRunCode = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellInvTotal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellOutTime = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellCustomer = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellBreedDesc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPetInventory = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellUnpaid = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblEmpty = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrPictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.logo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblUnpaid = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblRunWarning = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblInvTotal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.lblTimestamp = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.check_out_from = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_bk_type = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_amounts = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_format = New DevExpress.XtraReports.Parameters.Parameter()
        Me.check_out_to = New DevExpress.XtraReports.Parameters.Parameter()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.param_groupby = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_page_breaks = New DevExpress.XtraReports.Parameters.Parameter()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2, Me.XrPictureBox1, Me.XrLine1})
        Me.Detail.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.Detail.HeightF = 39.99999!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.StylePriority.UseFont = False
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2, Me.XrTableRow3})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(681.0!, 39.99999!)
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellBkNo, Me.cellPetName, Me.cellRunCode, Me.cellInvTotal, Me.cellOutTime, Me.XrTableCell1})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'cellBkNo
        '
        Me.cellBkNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBkNo.Name = "cellBkNo"
        Me.cellBkNo.StylePriority.UseFont = False
        Me.cellBkNo.Text = "cellBkNo"
        Me.cellBkNo.Weight = 0.7207032663342712R
        '
        'cellPetName
        '
        Me.cellPetName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPetName.Name = "cellPetName"
        Me.cellPetName.StylePriority.UseFont = False
        Me.cellPetName.Text = "[dtRepCheckOutBoarding.pet_name]"
        Me.cellPetName.Weight = 0.960937489728781R
        '
        'cellRunCode
        '
        Me.cellRunCode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellRunCode.Name = "cellRunCode"
        Me.cellRunCode.StylePriority.UseFont = False
        Me.cellRunCode.Text = "cellRunCode"
        Me.cellRunCode.Weight = 0.8187847399603368R
        '
        'cellInvTotal
        '
        Me.cellInvTotal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellInvTotal.Name = "cellInvTotal"
        Me.cellInvTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 10, 0, 0, 100.0!)
        Me.cellInvTotal.StylePriority.UseFont = False
        Me.cellInvTotal.StylePriority.UsePadding = False
        Me.cellInvTotal.StylePriority.UseTextAlignment = False
        Me.cellInvTotal.Text = "cellInvTotal"
        Me.cellInvTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cellInvTotal.Weight = 0.5194459632992415R
        '
        'cellOutTime
        '
        Me.cellOutTime.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellOutTime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellOutTime.Name = "cellOutTime"
        Me.cellOutTime.StylePriority.UseBorders = False
        Me.cellOutTime.StylePriority.UseFont = False
        Me.cellOutTime.StylePriority.UseTextAlignment = False
        Me.cellOutTime.Text = "cellOutTime"
        Me.cellOutTime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cellOutTime.Weight = 0.34332495160472104R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Weight = 0.29305358033712925R
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellCustomer, Me.cellBreedDesc, Me.cellPetInventory, Me.cellUnpaid, Me.lblEmpty, Me.XrTableCell2})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'cellCustomer
        '
        Me.cellCustomer.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellCustomer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCustomer.Name = "cellCustomer"
        Me.cellCustomer.StylePriority.UseBorders = False
        Me.cellCustomer.StylePriority.UseFont = False
        Me.cellCustomer.Text = "cellCustomer"
        Me.cellCustomer.Weight = 0.7207034379956638R
        '
        'cellBreedDesc
        '
        Me.cellBreedDesc.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellBreedDesc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBreedDesc.Name = "cellBreedDesc"
        Me.cellBreedDesc.StylePriority.UseBorders = False
        Me.cellBreedDesc.StylePriority.UseFont = False
        Me.cellBreedDesc.Text = "cellBreedDesc"
        Me.cellBreedDesc.Weight = 0.9609373180673884R
        '
        'cellPetInventory
        '
        Me.cellPetInventory.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellPetInventory.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPetInventory.Name = "cellPetInventory"
        Me.cellPetInventory.StylePriority.UseBorders = False
        Me.cellPetInventory.StylePriority.UseFont = False
        Me.cellPetInventory.Text = "cellPetInventory"
        Me.cellPetInventory.Weight = 0.818784934634363R
        '
        'cellUnpaid
        '
        Me.cellUnpaid.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellUnpaid.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellUnpaid.Name = "cellUnpaid"
        Me.cellUnpaid.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 10, 0, 0, 100.0!)
        Me.cellUnpaid.StylePriority.UseBorders = False
        Me.cellUnpaid.StylePriority.UseFont = False
        Me.cellUnpaid.StylePriority.UsePadding = False
        Me.cellUnpaid.StylePriority.UseTextAlignment = False
        Me.cellUnpaid.Text = "cellUnpaid"
        Me.cellUnpaid.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cellUnpaid.Weight = 0.5194459632992294R
        '
        'lblEmpty
        '
        Me.lblEmpty.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblEmpty.Name = "lblEmpty"
        Me.lblEmpty.StylePriority.UseBorders = False
        Me.lblEmpty.Weight = 0.5782155452158436R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Weight = 0.05816279205199276R
        '
        'XrPictureBox1
        '
        Me.XrPictureBox1.Image = CType(resources.GetObject("XrPictureBox1.Image"), System.Drawing.Image)
        Me.XrPictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(659.125!, 0.0!)
        Me.XrPictureBox1.Name = "XrPictureBox1"
        Me.XrPictureBox1.SizeF = New System.Drawing.SizeF(21.875!, 21.875!)
        Me.XrPictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.AutoSize
        '
        'XrLine1
        '
        Me.XrLine1.BackColor = System.Drawing.Color.Silver
        Me.XrLine1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(636.8335!, 0.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 15, 0, 100.0!)
        Me.XrLine1.SizeF = New System.Drawing.SizeF(44.1665!, 20.0!)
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
        'XrTable4
        '
        Me.XrTable4.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 60.41667!)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
        Me.XrTable4.SizeF = New System.Drawing.SizeF(681.0!, 19.79164!)
        Me.XrTable4.StylePriority.UseBorders = False
        Me.XrTable4.StylePriority.UseFont = False
        Me.XrTable4.StylePriority.UsePadding = False
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell19, Me.XrTableCell20, Me.XrTableCell21, Me.lblUnpaid, Me.XrTableCell23})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 1.0R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Multiline = True
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.XrTableCell19.StylePriority.UsePadding = False
        Me.XrTableCell19.Tag = "cust_surname"
        Me.XrTableCell19.Text = "Customer"
        Me.XrTableCell19.Weight = 0.5913461303710937R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Multiline = True
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.XrTableCell20.StylePriority.UsePadding = False
        Me.XrTableCell20.Tag = "spec_desc"
        Me.XrTableCell20.Text = "Breed"
        Me.XrTableCell20.Weight = 0.7884616088867188R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Multiline = True
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.XrTableCell21.StylePriority.UsePadding = False
        Me.XrTableCell21.Tag = "pet_inventory"
        Me.XrTableCell21.Text = "Inventory"
        Me.XrTableCell21.Weight = 0.6718228252071164R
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
        Me.lblUnpaid.Weight = 0.4262122352847549R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Multiline = True
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.XrTableCell23.StylePriority.UsePadding = False
        Me.XrTableCell23.Weight = 0.5221572002503163R
        '
        'XrTable3
        '
        Me.XrTable3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 40.625!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(681.0!, 19.79166!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UsePadding = False
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell11, Me.XrTableCell16, Me.lblRunWarning, Me.lblInvTotal, Me.XrTableCell18})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Multiline = True
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.XrTableCell11.StylePriority.UsePadding = False
        Me.XrTableCell11.Tag = "bk_no"
        Me.XrTableCell11.Text = "Bk ID"
        Me.XrTableCell11.Weight = 0.5913461303710937R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Multiline = True
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.XrTableCell16.StylePriority.UsePadding = False
        Me.XrTableCell16.Tag = "pet_name"
        Me.XrTableCell16.Text = "Pet"
        Me.XrTableCell16.Weight = 0.7884616088867188R
        '
        'lblRunWarning
        '
        Me.lblRunWarning.Multiline = True
        Me.lblRunWarning.Name = "lblRunWarning"
        Me.lblRunWarning.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.lblRunWarning.StylePriority.UsePadding = False
        Me.lblRunWarning.Tag = "run_code"
        Me.lblRunWarning.Text = "Run"
        Me.lblRunWarning.Weight = 0.6718228252071164R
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
        Me.lblInvTotal.Weight = 0.4262122352847549R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Multiline = True
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Padding = New DevExpress.XtraPrinting.PaddingInfo(1, 0, 0, 0, 100.0!)
        Me.XrTableCell18.StylePriority.UsePadding = False
        Me.XrTableCell18.StylePriority.UseTextAlignment = False
        Me.XrTableCell18.Tag = "bi_est_checkout_time"
        Me.XrTableCell18.Text = "Time"
        Me.XrTableCell18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell18.Weight = 0.5221572002503163R
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Silver
        Me.lblTitle.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(681.0!, 30.0!)
        Me.lblTitle.StylePriority.UseBackColor = False
        Me.lblTitle.StylePriority.UseBorders = False
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Check Out"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTimestamp, Me.XrPageInfo1})
        Me.PageFooter.HeightF = 20.91665!
        Me.PageFooter.Name = "PageFooter"
        '
        'lblTimestamp
        '
        Me.lblTimestamp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimestamp.Format = "{0:dd MMMM yyyy HH:mm}"
        Me.lblTimestamp.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.08331934!)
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
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.Format = "Page {0} of {1}"
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(502.875!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(178.125!, 20.83333!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'check_out_from
        '
        Me.check_out_from.Description = "Check Out From"
        Me.check_out_from.Name = "check_out_from"
        Me.check_out_from.Type = GetType(Date)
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
        'check_out_to
        '
        Me.check_out_to.Description = "Check Out To"
        Me.check_out_to.Name = "check_out_to"
        Me.check_out_to.Type = GetType(Date)
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitle, Me.XrTable3, Me.XrTable4})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("bi_checkout_date", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.HeightF = 82.0!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
        Me.GroupHeader1.RepeatEveryPage = True
        '
        'GroupHeader2
        '
        Me.GroupHeader2.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("spec_desc", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader2.HeightF = 0.0!
        Me.GroupHeader2.Level = 1
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'param_groupby
        '
        Me.param_groupby.Description = "Group By"
        Me.param_groupby.Name = "param_groupby"
        '
        'param_page_breaks
        '
        Me.param_page_breaks.Description = "Page Breaks"
        Me.param_page_breaks.Name = "param_page_breaks"
        '
        'XtraCheckOut
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.PageFooter, Me.GroupHeader1, Me.GroupHeader2})
        Me.Margins = New System.Drawing.Printing.Margins(75, 64, 50, 50)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.param_bk_type, Me.check_out_from, Me.check_out_to, Me.param_amounts, Me.param_format, Me.param_groupby, Me.param_page_breaks})
        Me.Version = "12.2"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents logo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellBkNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellRunCode As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellOutTime As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPetName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellInvTotal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellCustomer As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBreedDesc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPetInventory As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellUnpaid As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblEmpty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents check_out_from As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents param_bk_type As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblRunWarning As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblInvTotal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblUnpaid As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents param_amounts As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_format As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents XrPictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents check_out_to As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents param_groupby As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_page_breaks As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents lblTimestamp As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
End Class
End Namespace
