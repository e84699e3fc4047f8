Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraCustomPampered
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso (components IsNot Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(XtraCustomPampered))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellPet = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellCustomer = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellType = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellBreed = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellRun = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellUnpaid = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellBlank = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTransport = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.hdrPetName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrCustomer = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrBreed = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrIn = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrOut = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrServices = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblGroup = New DevExpress.XtraReports.UI.XRLabel()
        Me.start_date = New DevExpress.XtraReports.Parameters.Parameter()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.HeightF = 23.95834!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1078.125!, 23.95834!)
        Me.XrTable2.StylePriority.UseFont = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellPet, Me.cellCustomer, Me.cellType, Me.cellBreed, Me.cellRun, Me.cellDate, Me.cellUnpaid, Me.cellBlank, Me.cellTransport})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'cellPet
        '
        Me.cellPet.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellPet.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPet.Name = "cellPet"
        Me.cellPet.Scripts.OnPreviewClick = "hdrApt_PreviewClick"
        Me.cellPet.StylePriority.UseBorders = False
        Me.cellPet.StylePriority.UseFont = False
        Me.cellPet.StylePriority.UseTextAlignment = False
        Me.cellPet.Tag = "run_code"
        Me.cellPet.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellPet.Weight = 0.53893664814396077R
        '
        'cellCustomer
        '
        Me.cellCustomer.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellCustomer.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCustomer.Name = "cellCustomer"
        Me.cellCustomer.Scripts.OnPreviewClick = "hdrPet_PreviewClick"
        Me.cellCustomer.StylePriority.UseBorders = False
        Me.cellCustomer.StylePriority.UseFont = False
        Me.cellCustomer.StylePriority.UseTextAlignment = False
        Me.cellCustomer.Tag = "pet_name"
        Me.cellCustomer.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellCustomer.Weight = 0.62268640072541509R
        '
        'cellType
        '
        Me.cellType.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellType.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellType.Name = "cellType"
        Me.cellType.Scripts.OnPreviewClick = "hdrCustomer_PreviewClick"
        Me.cellType.StylePriority.UseBorders = False
        Me.cellType.StylePriority.UseFont = False
        Me.cellType.StylePriority.UseTextAlignment = False
        Me.cellType.Tag = "cust_surname"
        Me.cellType.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellType.Weight = 0.26968823484039328R
        '
        'cellBreed
        '
        Me.cellBreed.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellBreed.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBreed.Name = "cellBreed"
        Me.cellBreed.Scripts.OnBeforePrint = "cellIn_BeforePrint"
        Me.cellBreed.StylePriority.UseBorders = False
        Me.cellBreed.StylePriority.UseFont = False
        Me.cellBreed.StylePriority.UseTextAlignment = False
        Me.cellBreed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellBreed.Weight = 0.96393151051080882R
        '
        'cellRun
        '
        Me.cellRun.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellRun.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellRun.Name = "cellRun"
        Me.cellRun.Scripts.OnBeforePrint = "cellOut_BeforePrint"
        Me.cellRun.StylePriority.UseBorders = False
        Me.cellRun.StylePriority.UseFont = False
        Me.cellRun.StylePriority.UseTextAlignment = False
        Me.cellRun.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellRun.Weight = 0.40287840529567792R
        '
        'cellDate
        '
        Me.cellDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellDate.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellDate.Name = "cellDate"
        Me.cellDate.Scripts.OnBeforePrint = "cellServices_BeforePrint"
        Me.cellDate.StylePriority.UseBorders = False
        Me.cellDate.StylePriority.UseFont = False
        Me.cellDate.StylePriority.UseTextAlignment = False
        Me.cellDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellDate.Weight = 0.40787518081383317R
        '
        'cellUnpaid
        '
        Me.cellUnpaid.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellUnpaid.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellUnpaid.Name = "cellUnpaid"
        Me.cellUnpaid.Scripts.OnBeforePrint = "cellTotal_BeforePrint"
        Me.cellUnpaid.StylePriority.UseBorders = False
        Me.cellUnpaid.StylePriority.UseFont = False
        Me.cellUnpaid.StylePriority.UseTextAlignment = False
        Me.cellUnpaid.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cellUnpaid.Weight = 0.64409121072933358R
        '
        'cellBlank
        '
        Me.cellBlank.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellBlank.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBlank.Name = "cellBlank"
        Me.cellBlank.Scripts.OnBeforePrint = "cellUnpaid_BeforePrint"
        Me.cellBlank.StylePriority.UseBorders = False
        Me.cellBlank.StylePriority.UseFont = False
        Me.cellBlank.StylePriority.UseTextAlignment = False
        Me.cellBlank.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.cellBlank.Weight = 0.15834321611671595R
        '
        'cellTransport
        '
        Me.cellTransport.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellTransport.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTransport.Name = "cellTransport"
        Me.cellTransport.Scripts.OnBeforePrint = "cellTransport_BeforePrint"
        Me.cellTransport.StylePriority.UseBorders = False
        Me.cellTransport.StylePriority.UseFont = False
        Me.cellTransport.StylePriority.UseTextAlignment = False
        Me.cellTransport.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.cellTransport.Weight = 0.32561894181960852R
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 31.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 36.45833!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine1, Me.lblDate, Me.XrPageInfo2, Me.XrLabel1})
        Me.PageHeader.HeightF = 92.70834!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 77.16669!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(1091.917!, 11.87499!)
        '
        'lblDate
        '
        Me.lblDate.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate.ForeColor = System.Drawing.Color.Green
        Me.lblDate.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 51.75002!)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDate.SizeF = New System.Drawing.SizeF(217.7083!, 25.41666!)
        Me.lblDate.StylePriority.UseFont = False
        Me.lblDate.StylePriority.UseForeColor = False
        Me.lblDate.Text = "TodaysDate"
        '
        'XrPageInfo2
        '
        Me.XrPageInfo2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo2.Format = "Page {0} of {1}"
        Me.XrPageInfo2.LocationFloat = New DevExpress.Utils.PointFloat(915.875!, 51.75002!)
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo2.SizeF = New System.Drawing.SizeF(178.125!, 20.83333!)
        Me.XrPageInfo2.StylePriority.UseFont = False
        Me.XrPageInfo2.StylePriority.UseTextAlignment = False
        Me.XrPageInfo2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.00001!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(496.875!, 41.75!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "Meadowbrook Animal Lodge"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1, Me.lblGroup})
        Me.GroupHeader1.HeightF = 71.87501!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatEveryPage = True
        '
        'XrTable1
        '
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 47.91667!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1078.125!, 23.95834!)
        Me.XrTable1.StylePriority.UseFont = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.hdrPetName, Me.hdrCustomer, Me.hdrBreed, Me.hdrIn, Me.hdrOut, Me.hdrDate, Me.hdrServices, Me.XrTableCell1, Me.XrTableCell8})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'hdrPetName
        '
        Me.hdrPetName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.hdrPetName.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrPetName.Name = "hdrPetName"
        Me.hdrPetName.Scripts.OnBeforePrint = "hdrPetName_BeforePrint"
        Me.hdrPetName.Scripts.OnPreviewClick = "hdrApt_PreviewClick"
        Me.hdrPetName.StylePriority.UseBorders = False
        Me.hdrPetName.StylePriority.UseFont = False
        Me.hdrPetName.StylePriority.UseTextAlignment = False
        Me.hdrPetName.Tag = "run_code"
        Me.hdrPetName.Text = "Animals Name:"
        Me.hdrPetName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.hdrPetName.Weight = 0.53893664814396077R
        '
        'hdrCustomer
        '
        Me.hdrCustomer.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.hdrCustomer.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrCustomer.Name = "hdrCustomer"
        Me.hdrCustomer.Scripts.OnPreviewClick = "hdrPet_PreviewClick"
        Me.hdrCustomer.StylePriority.UseBorders = False
        Me.hdrCustomer.StylePriority.UseFont = False
        Me.hdrCustomer.StylePriority.UseTextAlignment = False
        Me.hdrCustomer.Tag = "pet_name"
        Me.hdrCustomer.Text = "Client Surname:"
        Me.hdrCustomer.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.hdrCustomer.Weight = 0.62268640072541531R
        '
        'hdrBreed
        '
        Me.hdrBreed.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.hdrBreed.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrBreed.Name = "hdrBreed"
        Me.hdrBreed.Scripts.OnPreviewClick = "hdrCustomer_PreviewClick"
        Me.hdrBreed.StylePriority.UseBorders = False
        Me.hdrBreed.StylePriority.UseFont = False
        Me.hdrBreed.StylePriority.UseTextAlignment = False
        Me.hdrBreed.Tag = "cust_surname"
        Me.hdrBreed.Text = "Type:"
        Me.hdrBreed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.hdrBreed.Weight = 0.26968811216009014R
        '
        'hdrIn
        '
        Me.hdrIn.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.hdrIn.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrIn.Name = "hdrIn"
        Me.hdrIn.Scripts.OnPreviewClick = "hdrIn_PreviewClick"
        Me.hdrIn.StylePriority.UseBorders = False
        Me.hdrIn.StylePriority.UseFont = False
        Me.hdrIn.StylePriority.UseTextAlignment = False
        Me.hdrIn.Text = "Breed:"
        Me.hdrIn.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.hdrIn.Weight = 0.96393178654149095R
        '
        'hdrOut
        '
        Me.hdrOut.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.hdrOut.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrOut.Name = "hdrOut"
        Me.hdrOut.StylePriority.UseBorders = False
        Me.hdrOut.StylePriority.UseFont = False
        Me.hdrOut.StylePriority.UseTextAlignment = False
        Me.hdrOut.Text = "Kennel Ref:"
        Me.hdrOut.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.hdrOut.Weight = 0.4028781906051473R
        '
        'hdrDate
        '
        Me.hdrDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.hdrDate.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrDate.Name = "hdrDate"
        Me.hdrDate.Scripts.OnBeforePrint = "hdrTotalUnits_BeforePrint"
        Me.hdrDate.StylePriority.UseBorders = False
        Me.hdrDate.StylePriority.UseFont = False
        Me.hdrDate.StylePriority.UseTextAlignment = False
        Me.hdrDate.Text = "Date Out:"
        Me.hdrDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.hdrDate.Weight = 0.40787521889672017R
        '
        'hdrServices
        '
        Me.hdrServices.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.hdrServices.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdrServices.Name = "hdrServices"
        Me.hdrServices.Scripts.OnBeforePrint = "hdrServices_BeforePrint"
        Me.hdrServices.StylePriority.UseBorders = False
        Me.hdrServices.StylePriority.UseFont = False
        Me.hdrServices.StylePriority.UseTextAlignment = False
        Me.hdrServices.Text = "Invoiced Total Unpaid:"
        Me.hdrServices.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.hdrServices.Weight = 0.6440914926081169R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.Text = " "
        Me.XrTableCell1.Weight = 0.15834297282297105R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell8.CanGrow = False
        Me.XrTableCell8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.StylePriority.UseBorders = False
        Me.XrTableCell8.StylePriority.UseFont = False
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "Transport:"
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell8.Weight = 0.32561892649183466R
        Me.XrTableCell8.WordWrap = False
        '
        'lblGroup
        '
        Me.lblGroup.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGroup.ForeColor = System.Drawing.Color.Green
        Me.lblGroup.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.00001!)
        Me.lblGroup.Name = "lblGroup"
        Me.lblGroup.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGroup.Scripts.OnBeforePrint = "lblGroup_BeforePrint"
        Me.lblGroup.SizeF = New System.Drawing.SizeF(217.7083!, 25.41666!)
        Me.lblGroup.StylePriority.UseFont = False
        Me.lblGroup.StylePriority.UseForeColor = False
        Me.lblGroup.Text = "Arrivals/Departures"
        '
        'start_date
        '
        Me.start_date.Description = "Date"
        Me.start_date.Name = "start_date"
        Me.start_date.Type = GetType(Date)
        Me.start_date.ValueInfo = "09/28/2015 20:28:44"
        '
        'XtraCustomPampered
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.GroupHeader1})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(53, 12, 31, 36)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.start_date})
        Me.RequestParameters = False
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Scripts.OnAfterPrint = "XtraCustomPampered_AfterPrint"
        Me.Scripts.OnBeforePrint = "XtraCustomPampered_BeforePrint"
        Me.Scripts.OnParametersRequestBeforeShow = "XtraCustomPampered_ParametersRequestBeforeShow"
        Me.Scripts.OnParametersRequestSubmit = "XtraCustomPampered_ParametersRequestSubmit"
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
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents lblDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGroup As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents hdrPetName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrCustomer As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrBreed As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrIn As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrOut As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrServices As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellPet As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellCustomer As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellType As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBreed As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellRun As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellUnpaid As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBlank As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTransport As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents start_date As DevExpress.XtraReports.Parameters.Parameter
End Class
End Namespace
