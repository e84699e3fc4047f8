Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraMPSRepServices
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    ' NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(XtraMPSRepServices))
		Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
		Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
		Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
		Me.cellDate = New DevExpress.XtraReports.UI.XRTableCell()
		Me.cellRun = New DevExpress.XtraReports.UI.XRTableCell()
		Me.cellService = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
		Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
		Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
		Me.lblCustomer = New DevExpress.XtraReports.UI.XRLabel()
		Me.lblLeaving = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
		Me.lblPhone = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
		Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
		Me.hdrDate = New DevExpress.XtraReports.UI.XRTableCell()
		Me.hdrRun = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.lblArriving = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
		Me.logo = New DevExpress.XtraReports.UI.XRPictureBox()
		Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
		Me.lblBreed = New DevExpress.XtraReports.UI.XRLabel()
		Me.lblAnimal = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
		Me.lblColour = New DevExpress.XtraReports.UI.XRLabel()
		Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
		Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
		Me.bk_no = New DevExpress.XtraReports.Parameters.Parameter()
		Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
		Me.cust_no = New DevExpress.XtraReports.Parameters.Parameter()
		Me.pet_no = New DevExpress.XtraReports.Parameters.Parameter()
		CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'Detail
		'
		Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
		Me.Detail.HeightF = 22.91667!
		Me.Detail.Name = "Detail"
		Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
		Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'XrTable2
		'
		Me.XrTable2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
			Or DevExpress.XtraPrinting.BorderSide.Right) _
			Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
		Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
		Me.XrTable2.Name = "XrTable2"
		Me.XrTable2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
		Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
		Me.XrTable2.SizeF = New System.Drawing.SizeF(629.1666!, 22.91667!)
		Me.XrTable2.StylePriority.UseBorders = False
		Me.XrTable2.StylePriority.UsePadding = False
		'
		'XrTableRow2
		'
		Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellDate, Me.cellRun, Me.cellService, Me.XrTableCell8})
		Me.XrTableRow2.Name = "XrTableRow2"
		Me.XrTableRow2.Weight = 1.0R
		'
		'cellDate
		'
		Me.cellDate.Name = "cellDate"
		Me.cellDate.Scripts.OnBeforePrint = "cellDate_BeforePrint"
		Me.cellDate.Weight = 0.65789481470501428R
		'
		'cellRun
		'
		Me.cellRun.Name = "cellRun"
		Me.cellRun.Weight = 0.72556390667450784R
		'
		'cellService
		'
		Me.cellService.Name = "cellService"
		Me.cellService.Weight = 0.64416122459393251R
		'
		'XrTableCell8
		'
		Me.XrTableCell8.Name = "XrTableCell8"
		Me.XrTableCell8.Weight = 0.97238005402654531R
		'
		'TopMargin
		'
		Me.TopMargin.HeightF = 33.0!
		Me.TopMargin.Name = "TopMargin"
		Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
		Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'BottomMargin
		'
		Me.BottomMargin.HeightF = 36.0!
		Me.BottomMargin.Name = "BottomMargin"
		Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
		Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'GroupHeader1
		'
		Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCustomer, Me.lblLeaving, Me.XrLabel5, Me.lblPhone, Me.XrLabel4, Me.XrTable1, Me.lblArriving, Me.XrLabel3, Me.XrLabel10, Me.logo, Me.lblTitle, Me.lblBreed, Me.lblAnimal, Me.XrLabel9, Me.XrLabel7, Me.XrLabel8, Me.lblColour})
		Me.GroupHeader1.HeightF = 200.0!
		Me.GroupHeader1.Level = 1
		Me.GroupHeader1.Name = "GroupHeader1"
		Me.GroupHeader1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
		Me.GroupHeader1.RepeatEveryPage = True
		Me.GroupHeader1.Scripts.OnBeforePrint = "GroupHeader1_BeforePrint"
		'
		'lblCustomer
		'
		Me.lblCustomer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCustomer.LocationFloat = New DevExpress.Utils.PointFloat(400.0!, 50.0!)
		Me.lblCustomer.Name = "lblCustomer"
		Me.lblCustomer.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.lblCustomer.Scripts.OnBeforePrint = "lblCustomer_BeforePrint"
		Me.lblCustomer.SizeF = New System.Drawing.SizeF(251.4583!, 23.0!)
		Me.lblCustomer.StylePriority.UseFont = False
		Me.lblCustomer.Text = "lblCustomer"
		'
		'lblLeaving
		'
		Me.lblLeaving.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLeaving.LocationFloat = New DevExpress.Utils.PointFloat(400.0!, 125.0!)
		Me.lblLeaving.Name = "lblLeaving"
		Me.lblLeaving.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.lblLeaving.Scripts.OnBeforePrint = "lblLeaving_BeforePrint"
		Me.lblLeaving.SizeF = New System.Drawing.SizeF(251.4583!, 23.0!)
		Me.lblLeaving.StylePriority.UseFont = False
		Me.lblLeaving.Text = "lblLeaving"
		'
		'XrLabel5
		'
		Me.XrLabel5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 75.0!)
		Me.XrLabel5.Name = "XrLabel5"
		Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel5.SizeF = New System.Drawing.SizeF(81.24998!, 22.99999!)
		Me.XrLabel5.StylePriority.UseFont = False
		Me.XrLabel5.Text = "Breed"
		'
		'lblPhone
		'
		Me.lblPhone.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblPhone.LocationFloat = New DevExpress.Utils.PointFloat(400.0!, 75.0!)
		Me.lblPhone.Name = "lblPhone"
		Me.lblPhone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.lblPhone.Scripts.OnBeforePrint = "lblPhone_BeforePrint"
		Me.lblPhone.SizeF = New System.Drawing.SizeF(251.4583!, 23.0!)
		Me.lblPhone.StylePriority.UseFont = False
		Me.lblPhone.Text = "lblPhone"
		'
		'XrLabel4
		'
		Me.XrLabel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 100.0!)
		Me.XrLabel4.Name = "XrLabel4"
		Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel4.SizeF = New System.Drawing.SizeF(81.24998!, 23.00002!)
		Me.XrLabel4.StylePriority.UseFont = False
		Me.XrLabel4.Text = "Colour"
		'
		'XrTable1
		'
		Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
			Or DevExpress.XtraPrinting.BorderSide.Right) _
			Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
		Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 175.0!)
		Me.XrTable1.Name = "XrTable1"
		Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
		Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
		Me.XrTable1.SizeF = New System.Drawing.SizeF(629.1666!, 25.0!)
		Me.XrTable1.StylePriority.UseBorders = False
		Me.XrTable1.StylePriority.UsePadding = False
		'
		'XrTableRow1
		'
		Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.hdrDate, Me.hdrRun, Me.XrTableCell3, Me.XrTableCell4})
		Me.XrTableRow1.Name = "XrTableRow1"
		Me.XrTableRow1.Weight = 1.0R
		'
		'hdrDate
		'
		Me.hdrDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.hdrDate.Name = "hdrDate"
		Me.hdrDate.StylePriority.UseFont = False
		Me.hdrDate.Tag = "ro_date"
		Me.hdrDate.Text = "Date"
		Me.hdrDate.Weight = 0.78475338664664141R
		'
		'hdrRun
		'
		Me.hdrRun.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.hdrRun.Name = "hdrRun"
		Me.hdrRun.StylePriority.UseFont = False
		Me.hdrRun.Text = "Run"
		Me.hdrRun.Weight = 0.86547087897066287R
		'
		'XrTableCell3
		'
		Me.XrTableCell3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrTableCell3.Name = "XrTableCell3"
		Me.XrTableCell3.StylePriority.UseFont = False
		Me.XrTableCell3.Text = "Service"
		Me.XrTableCell3.Weight = 0.76837186835108181R
		'
		'XrTableCell4
		'
		Me.XrTableCell4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrTableCell4.Name = "XrTableCell4"
		Me.XrTableCell4.StylePriority.UseFont = False
		Me.XrTableCell4.Text = "Signed"
		Me.XrTableCell4.Weight = 1.1598792933751636R
		'
		'lblArriving
		'
		Me.lblArriving.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblArriving.LocationFloat = New DevExpress.Utils.PointFloat(400.0!, 100.0!)
		Me.lblArriving.Name = "lblArriving"
		Me.lblArriving.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.lblArriving.Scripts.OnBeforePrint = "lblArriving_BeforePrint"
		Me.lblArriving.SizeF = New System.Drawing.SizeF(251.4583!, 23.0!)
		Me.lblArriving.StylePriority.UseFont = False
		Me.lblArriving.Text = "lblArriving"
		'
		'XrLabel3
		'
		Me.XrLabel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 50.0!)
		Me.XrLabel3.Name = "XrLabel3"
		Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel3.SizeF = New System.Drawing.SizeF(81.24998!, 23.00002!)
		Me.XrLabel3.StylePriority.UseFont = False
		Me.XrLabel3.Text = "Animal"
		'
		'XrLabel10
		'
		Me.XrLabel10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(325.0!, 125.0!)
		Me.XrLabel10.Name = "XrLabel10"
		Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel10.SizeF = New System.Drawing.SizeF(69.79168!, 23.00002!)
		Me.XrLabel10.StylePriority.UseFont = False
		Me.XrLabel10.Text = "Leaving"
		'
		'logo
		'
		Me.logo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
		Me.logo.Name = "logo"
		Me.logo.SizeF = New System.Drawing.SizeF(706.0!, 7.291667!)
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
		Me.lblTitle.Scripts.OnBeforePrint = "lblTitle_BeforePrint"
		Me.lblTitle.SizeF = New System.Drawing.SizeF(706.0!, 30.0!)
		Me.lblTitle.StylePriority.UseBackColor = False
		Me.lblTitle.StylePriority.UseBorders = False
		Me.lblTitle.StylePriority.UseFont = False
		Me.lblTitle.StylePriority.UseTextAlignment = False
		Me.lblTitle.Text = "Report Services for ..."
		Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
		'
		'lblBreed
		'
		Me.lblBreed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBreed.LocationFloat = New DevExpress.Utils.PointFloat(87.5!, 75.0!)
		Me.lblBreed.Name = "lblBreed"
		Me.lblBreed.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.lblBreed.SizeF = New System.Drawing.SizeF(206.25!, 23.0!)
		Me.lblBreed.StylePriority.UseFont = False
		Me.lblBreed.Text = "lblBreed"
		'
		'lblAnimal
		'
		Me.lblAnimal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAnimal.LocationFloat = New DevExpress.Utils.PointFloat(87.5!, 50.0!)
		Me.lblAnimal.Name = "lblAnimal"
		Me.lblAnimal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.lblAnimal.SizeF = New System.Drawing.SizeF(206.25!, 23.0!)
		Me.lblAnimal.StylePriority.UseFont = False
		Me.lblAnimal.Text = "lblAnimal"
		'
		'XrLabel9
		'
		Me.XrLabel9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(325.0!, 100.0!)
		Me.XrLabel9.Name = "XrLabel9"
		Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel9.SizeF = New System.Drawing.SizeF(69.79166!, 23.00002!)
		Me.XrLabel9.StylePriority.UseFont = False
		Me.XrLabel9.Text = "Arriving"
		'
		'XrLabel7
		'
		Me.XrLabel7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(325.0!, 50.0!)
		Me.XrLabel7.Name = "XrLabel7"
		Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel7.SizeF = New System.Drawing.SizeF(69.79164!, 23.00002!)
		Me.XrLabel7.StylePriority.UseFont = False
		Me.XrLabel7.Text = "Customer"
		'
		'XrLabel8
		'
		Me.XrLabel8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(325.0!, 75.0!)
		Me.XrLabel8.Name = "XrLabel8"
		Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel8.SizeF = New System.Drawing.SizeF(69.79165!, 23.0!)
		Me.XrLabel8.StylePriority.UseFont = False
		Me.XrLabel8.Text = "Phone"
		'
		'lblColour
		'
		Me.lblColour.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblColour.LocationFloat = New DevExpress.Utils.PointFloat(87.5!, 100.0!)
		Me.lblColour.Name = "lblColour"
		Me.lblColour.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.lblColour.SizeF = New System.Drawing.SizeF(206.25!, 23.0!)
		Me.lblColour.StylePriority.UseFont = False
		Me.lblColour.Text = "lblColour"
		'
		'PageFooter
		'
		Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1})
		Me.PageFooter.HeightF = 40.625!
		Me.PageFooter.Name = "PageFooter"
		Me.PageFooter.Scripts.OnAfterPrint = "PageFooter_AfterPrint"
		Me.PageFooter.Scripts.OnBeforePrint = "PageFooter_BeforePrint"
		'
		'XrPageInfo1
		'
		Me.XrPageInfo1.Format = "Page {0} of {1}"
		Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(522.875!, 9.999974!)
		Me.XrPageInfo1.Name = "XrPageInfo1"
		Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(178.125!, 20.83333!)
		Me.XrPageInfo1.StylePriority.UseTextAlignment = False
		Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
		'
		'bk_no
		'
		Me.bk_no.Description = "Bk ID"
		Me.bk_no.Name = "bk_no"
		Me.bk_no.Type = GetType(Short)
		Me.bk_no.ValueInfo = "0"
		Me.bk_no.Visible = False
		'
		'GroupHeader2
		'
		Me.GroupHeader2.GroupUnion = DevExpress.XtraReports.UI.GroupUnion.WholePage
		Me.GroupHeader2.HeightF = 0.0!
		Me.GroupHeader2.KeepTogether = True
		Me.GroupHeader2.Name = "GroupHeader2"
		'
		'cust_no
		'
		Me.cust_no.Description = "Cust ID"
		Me.cust_no.Name = "cust_no"
		Me.cust_no.Type = GetType(Short)
		Me.cust_no.ValueInfo = "0"
		Me.cust_no.Visible = False
		'
		'pet_no
		'
		Me.pet_no.Description = "Pet ID"
		Me.pet_no.Name = "pet_no"
		Me.pet_no.Type = GetType(Short)
		Me.pet_no.ValueInfo = "0"
		Me.pet_no.Visible = False
		'
		'XtraMPSRepServices
		'
		Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GroupHeader1, Me.PageFooter, Me.GroupHeader2})
		Me.Margins = New System.Drawing.Printing.Margins(56, 56, 33, 36)
		Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.bk_no, Me.cust_no, Me.pet_no})
		Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
		Me.Scripts.OnAfterPrint = "XtraMPSRepServices_AfterPrint"
		Me.Scripts.OnBeforePrint = "XtraMPSRepServices_BeforePrint"
		Me.Scripts.OnDataSourceDemanded = "XtraMPSRepServices_DataSourceDemanded"
		Me.Scripts.OnParametersRequestBeforeShow = "XtraMPSRepServices_ParametersRequestBeforeShow"
		Me.Scripts.OnParametersRequestSubmit = "XtraMPSRepServices_ParametersRequestSubmit"
		Me.ScriptsSource = resources.GetString("$this.ScriptsSource")
		Me.Version = "12.2"
		CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
	Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
	Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
	Friend WithEvents cellDate As DevExpress.XtraReports.UI.XRTableCell
	Friend WithEvents cellRun As DevExpress.XtraReports.UI.XRTableCell
	Friend WithEvents cellService As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblCustomer As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLeaving As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPhone As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents hdrDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrRun As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblArriving As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents logo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblBreed As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAnimal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblColour As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents bk_no As DevExpress.XtraReports.Parameters.Parameter
	Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
	Friend WithEvents cust_no As DevExpress.XtraReports.Parameters.Parameter
	Friend WithEvents pet_no As DevExpress.XtraReports.Parameters.Parameter
End Class
End Namespace
