Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Class XtraCustomJaltedor
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(XtraCustomJaltedor))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellPet = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellCustomer = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellBreed = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellIn = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellOut = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTotalUnits = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellServices = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTotal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellUnpaid = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.hdrPetName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrCustomer = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrBreed = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrIn = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrOut = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrTotalUnits = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrServices = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrTotal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdrUnpaid = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblSpec = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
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
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1000.0!, 23.95834!)
        Me.XrTable2.StylePriority.UseFont = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellPet, Me.cellCustomer, Me.cellBreed, Me.cellIn, Me.cellOut, Me.cellTotalUnits, Me.cellServices, Me.cellTotal, Me.cellUnpaid, Me.XrTableCell17})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'cellPet
        '
        Me.cellPet.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.cellPet.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPet.Name = "cellPet"
        Me.cellPet.Scripts.OnPreviewClick = "hdrApt_PreviewClick"
        Me.cellPet.StylePriority.UseBorders = False
        Me.cellPet.StylePriority.UseFont = False
        Me.cellPet.StylePriority.UseTextAlignment = False
        Me.cellPet.Tag = "run_code"
        Me.cellPet.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellPet.Weight = 0.48868682665176711R
        '
        'cellCustomer
        '
        Me.cellCustomer.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.cellCustomer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCustomer.Name = "cellCustomer"
        Me.cellCustomer.Scripts.OnPreviewClick = "hdrPet_PreviewClick"
        Me.cellCustomer.StylePriority.UseBorders = False
        Me.cellCustomer.StylePriority.UseFont = False
        Me.cellCustomer.StylePriority.UseTextAlignment = False
        Me.cellCustomer.Tag = "pet_name"
        Me.cellCustomer.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellCustomer.Weight = 0.46356185865486976R
        '
        'cellBreed
        '
        Me.cellBreed.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellBreed.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBreed.Name = "cellBreed"
        Me.cellBreed.Scripts.OnPreviewClick = "hdrCustomer_PreviewClick"
        Me.cellBreed.StylePriority.UseBorders = False
        Me.cellBreed.StylePriority.UseFont = False
        Me.cellBreed.StylePriority.UseTextAlignment = False
        Me.cellBreed.Tag = "cust_surname"
        Me.cellBreed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellBreed.Weight = 0.48325001451981137R
        '
        'cellIn
        '
        Me.cellIn.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.cellIn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellIn.Name = "cellIn"
        Me.cellIn.Scripts.OnBeforePrint = "cellIn_BeforePrint"
        Me.cellIn.StylePriority.UseBorders = False
        Me.cellIn.StylePriority.UseFont = False
        Me.cellIn.StylePriority.UseTextAlignment = False
        Me.cellIn.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.cellIn.Weight = 0.43843745549849138R
        '
        'cellOut
        '
        Me.cellOut.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.cellOut.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellOut.Name = "cellOut"
        Me.cellOut.Scripts.OnBeforePrint = "cellOut_BeforePrint"
        Me.cellOut.StylePriority.UseBorders = False
        Me.cellOut.StylePriority.UseFont = False
        Me.cellOut.StylePriority.UseTextAlignment = False
        Me.cellOut.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.cellOut.Weight = 0.40912409019812939R
        '
        'cellTotalUnits
        '
        Me.cellTotalUnits.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.cellTotalUnits.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalUnits.Name = "cellTotalUnits"
        Me.cellTotalUnits.Scripts.OnBeforePrint = "cellTotalUnits_BeforePrint"
        Me.cellTotalUnits.StylePriority.UseBorders = False
        Me.cellTotalUnits.StylePriority.UseFont = False
        Me.cellTotalUnits.StylePriority.UseTextAlignment = False
        Me.cellTotalUnits.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.cellTotalUnits.Weight = 0.26550052531334545R
        '
        'cellServices
        '
        Me.cellServices.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.cellServices.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellServices.Name = "cellServices"
        Me.cellServices.Scripts.OnBeforePrint = "cellServices_BeforePrint"
        Me.cellServices.StylePriority.UseBorders = False
        Me.cellServices.StylePriority.UseFont = False
        Me.cellServices.StylePriority.UseTextAlignment = False
        Me.cellServices.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.cellServices.Weight = 0.38275073037529993R
        '
        'cellTotal
        '
        Me.cellTotal.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.cellTotal.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotal.Name = "cellTotal"
        Me.cellTotal.Scripts.OnBeforePrint = "cellTotal_BeforePrint"
        Me.cellTotal.StylePriority.UseBorders = False
        Me.cellTotal.StylePriority.UseFont = False
        Me.cellTotal.StylePriority.UseTextAlignment = False
        Me.cellTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.cellTotal.Weight = 0.33241552125043183R
        '
        'cellUnpaid
        '
        Me.cellUnpaid.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.cellUnpaid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellUnpaid.Name = "cellUnpaid"
        Me.cellUnpaid.Scripts.OnBeforePrint = "cellUnpaid_BeforePrint"
        Me.cellUnpaid.StylePriority.UseBorders = False
        Me.cellUnpaid.StylePriority.UseFont = False
        Me.cellUnpaid.StylePriority.UseTextAlignment = False
        Me.cellUnpaid.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.cellUnpaid.Weight = 0.27046368947499228R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.StylePriority.UseBorders = False
        Me.XrTableCell17.StylePriority.UseFont = False
        Me.XrTableCell17.StylePriority.UseTextAlignment = False
        Me.XrTableCell17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell17.Weight = 0.48579746104442409R
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 25.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 29.16667!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitle, Me.XrTable1})
        Me.PageHeader.HeightF = 79.99999!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.LightSalmon
        Me.lblTitle.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.00001!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.Scripts.OnBeforePrint = "lblTitle_BeforePrint"
        Me.lblTitle.SizeF = New System.Drawing.SizeF(1000.0!, 30.0!)
        Me.lblTitle.StylePriority.UseBackColor = False
        Me.lblTitle.StylePriority.UseBorders = False
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Check Out"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable1
        '
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.04165!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1000.0!, 23.95834!)
        Me.XrTable1.StylePriority.UseFont = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.hdrPetName, Me.hdrCustomer, Me.hdrBreed, Me.hdrIn, Me.hdrOut, Me.hdrTotalUnits, Me.hdrServices, Me.hdrTotal, Me.hdrUnpaid, Me.XrTableCell8})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'hdrPetName
        '
        Me.hdrPetName.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hdrPetName.Name = "hdrPetName"
        Me.hdrPetName.Scripts.OnBeforePrint = "hdrPetName_BeforePrint"
        Me.hdrPetName.Scripts.OnPreviewClick = "hdrApt_PreviewClick"
        Me.hdrPetName.StylePriority.UseBorders = False
        Me.hdrPetName.StylePriority.UseTextAlignment = False
        Me.hdrPetName.Tag = "run_code"
        Me.hdrPetName.Text = "Pet"
        Me.hdrPetName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.hdrPetName.Weight = 0.48868682665176711R
        '
        'hdrCustomer
        '
        Me.hdrCustomer.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hdrCustomer.Name = "hdrCustomer"
        Me.hdrCustomer.Scripts.OnPreviewClick = "hdrPet_PreviewClick"
        Me.hdrCustomer.StylePriority.UseBorders = False
        Me.hdrCustomer.StylePriority.UseTextAlignment = False
        Me.hdrCustomer.Tag = "pet_name"
        Me.hdrCustomer.Text = "Customer"
        Me.hdrCustomer.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.hdrCustomer.Weight = 0.46356179731471825R
        '
        'hdrBreed
        '
        Me.hdrBreed.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdrBreed.Name = "hdrBreed"
        Me.hdrBreed.Scripts.OnPreviewClick = "hdrCustomer_PreviewClick"
        Me.hdrBreed.StylePriority.UseBorders = False
        Me.hdrBreed.StylePriority.UseTextAlignment = False
        Me.hdrBreed.Tag = "cust_surname"
        Me.hdrBreed.Text = "Breed"
        Me.hdrBreed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.hdrBreed.Weight = 0.48325013720011456R
        '
        'hdrIn
        '
        Me.hdrIn.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hdrIn.Name = "hdrIn"
        Me.hdrIn.Scripts.OnPreviewClick = "hdrIn_PreviewClick"
        Me.hdrIn.StylePriority.UseBorders = False
        Me.hdrIn.StylePriority.UseTextAlignment = False
        Me.hdrIn.Text = "In"
        Me.hdrIn.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.hdrIn.Weight = 0.43843745549849138R
        '
        'hdrOut
        '
        Me.hdrOut.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hdrOut.Name = "hdrOut"
        Me.hdrOut.StylePriority.UseBorders = False
        Me.hdrOut.StylePriority.UseTextAlignment = False
        Me.hdrOut.Text = "Out"
        Me.hdrOut.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.hdrOut.Weight = 0.40912402885797783R
        '
        'hdrTotalUnits
        '
        Me.hdrTotalUnits.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hdrTotalUnits.Name = "hdrTotalUnits"
        Me.hdrTotalUnits.Scripts.OnBeforePrint = "hdrTotalUnits_BeforePrint"
        Me.hdrTotalUnits.StylePriority.UseBorders = False
        Me.hdrTotalUnits.StylePriority.UseTextAlignment = False
        Me.hdrTotalUnits.Text = "Total Units"
        Me.hdrTotalUnits.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.hdrTotalUnits.Weight = 0.26550052531334545R
        '
        'hdrServices
        '
        Me.hdrServices.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hdrServices.Name = "hdrServices"
        Me.hdrServices.Scripts.OnBeforePrint = "hdrServices_BeforePrint"
        Me.hdrServices.StylePriority.UseBorders = False
        Me.hdrServices.StylePriority.UseTextAlignment = False
        Me.hdrServices.Text = "Services"
        Me.hdrServices.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.hdrServices.Weight = 0.3827507303752999R
        '
        'hdrTotal
        '
        Me.hdrTotal.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hdrTotal.Name = "hdrTotal"
        Me.hdrTotal.Scripts.OnPreviewClick = "hdrTotal_PreviewClick"
        Me.hdrTotal.StylePriority.UseBorders = False
        Me.hdrTotal.StylePriority.UseTextAlignment = False
        Me.hdrTotal.Text = "Total"
        Me.hdrTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.hdrTotal.Weight = 0.33241552125043183R
        '
        'hdrUnpaid
        '
        Me.hdrUnpaid.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hdrUnpaid.Name = "hdrUnpaid"
        Me.hdrUnpaid.Scripts.OnPreviewClick = "hdrUnpaid_PreviewClick"
        Me.hdrUnpaid.StylePriority.UseBorders = False
        Me.hdrUnpaid.StylePriority.UseTextAlignment = False
        Me.hdrUnpaid.Text = "Unpaid"
        Me.hdrUnpaid.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.hdrUnpaid.Weight = 0.27046368947499228R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.StylePriority.UseBorders = False
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell8.Weight = 0.48579746104442409R
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblSpec})
        Me.GroupHeader1.HeightF = 37.5!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'lblSpec
        '
        Me.lblSpec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpec.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.00001!)
        Me.lblSpec.Name = "lblSpec"
        Me.lblSpec.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSpec.SizeF = New System.Drawing.SizeF(223.9583!, 21.875!)
        Me.lblSpec.StylePriority.UseFont = False
        Me.lblSpec.Text = "lblSpec"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1})
        Me.PageFooter.HeightF = 41.66667!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Format = "Page {0} of {1}"
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(811.8749!, 9.999974!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(178.125!, 20.83333!)
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'start_date
        '
        Me.start_date.Description = "Check Out Date"
        Me.start_date.Name = "start_date"
        Me.start_date.Type = GetType(Date)
        '
        'XtraCustomJaltedor
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.GroupHeader1, Me.PageFooter})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(100, 69, 25, 29)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.start_date})
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Scripts.OnAfterPrint = "XtraCustomJaltedor_AfterPrint"
        Me.Scripts.OnBeforePrint = "XtraCustomJaltedor_BeforePrint"
        Me.Scripts.OnParametersRequestBeforeShow = "XtraCustomJaltedor_ParametersRequestBeforeShow"
        Me.Scripts.OnParametersRequestSubmit = "XtraCustomJaltedor_ParametersRequestSubmit"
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
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents hdrPetName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrCustomer As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrBreed As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrIn As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrOut As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrTotalUnits As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrServices As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrTotal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrUnpaid As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents lblSpec As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellPet As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellCustomer As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBreed As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellIn As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellOut As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotalUnits As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellServices As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellUnpaid As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents start_date As DevExpress.XtraReports.Parameters.Parameter
End Class
End Namespace
