Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraFeedChart
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport Designer
	Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReport Designer
    'It can be modified using the XtraReport Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
		Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
		Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
		Me.cellRoDate = New DevExpress.XtraReports.UI.XRTableCell()
		Me.cellRunCode = New DevExpress.XtraReports.UI.XRTableCell()
		Me.cellAM1 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.cellAMInits = New DevExpress.XtraReports.UI.XRTableCell()
		Me.cellNoon1 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.cellNoonInits = New DevExpress.XtraReports.UI.XRTableCell()
		Me.cellPM1 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.cellPMInits = New DevExpress.XtraReports.UI.XRTableCell()
		Me.cellNight1 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.cellNightInits = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
		Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
		Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
		Me.lblTimestamp = New DevExpress.XtraReports.UI.XRPageInfo()
		Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
		Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
		Me.cellPetSexAge = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
		Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
		Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
		Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
		Me.cellNight = New DevExpress.XtraReports.UI.XRLabel()
		Me.cellPM = New DevExpress.XtraReports.UI.XRLabel()
		Me.cellNoon = New DevExpress.XtraReports.UI.XRLabel()
		Me.cellAM = New DevExpress.XtraReports.UI.XRLabel()
		Me.cellPetFeedNotes = New DevExpress.XtraReports.UI.XRLabel()
		Me.cellPetFeedtype = New DevExpress.XtraReports.UI.XRLabel()
		Me.cellBiCheckoutDate = New DevExpress.XtraReports.UI.XRLabel()
		Me.cellBiCheckinDate = New DevExpress.XtraReports.UI.XRLabel()
		Me.cellCustTelnoHome = New DevExpress.XtraReports.UI.XRLabel()
		Me.cellCustSurname = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
		Me.cellPetColour = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
		Me.cellBreedDesc = New DevExpress.XtraReports.UI.XRLabel()
		Me.cellSpecDesc = New DevExpress.XtraReports.UI.XRLabel()
		Me.logo = New DevExpress.XtraReports.UI.XRPictureBox()
		Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
		Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
		Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel()
		Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
		Me.groupAM = New DevExpress.XtraReports.UI.CalculatedField()
		Me.groupNoon = New DevExpress.XtraReports.UI.CalculatedField()
		Me.groupNight = New DevExpress.XtraReports.UI.CalculatedField()
		Me.groupPM = New DevExpress.XtraReports.UI.CalculatedField()
		Me.detailAM = New DevExpress.XtraReports.UI.CalculatedField()
		Me.detailPM = New DevExpress.XtraReports.UI.CalculatedField()
		Me.detailNoon = New DevExpress.XtraReports.UI.CalculatedField()
		Me.detailNight = New DevExpress.XtraReports.UI.CalculatedField()
		Me.param_pet_no = New DevExpress.XtraReports.Parameters.Parameter()
		Me.param_bk_no = New DevExpress.XtraReports.Parameters.Parameter()
		Me.cellPetNotes = New DevExpress.XtraReports.UI.XRLabel()
		CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'Detail
		'
		Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
		Me.Detail.HeightF = 25.0!
		Me.Detail.Name = "Detail"
		Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
		Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'XrTable2
		'
		Me.XrTable2.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
		Me.XrTable2.Borders = DevExpress.XtraPrinting.BorderSide.All
		Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(3.051758E-05!, 0.0!)
		Me.XrTable2.Name = "XrTable2"
		Me.XrTable2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 0, 0, 0, 100.0!)
		Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
		Me.XrTable2.SizeF = New System.Drawing.SizeF(675.0!, 25.0!)
		Me.XrTable2.StylePriority.UseBorders = False
		Me.XrTable2.StylePriority.UsePadding = False
		'
		'XrTableRow2
		'
		Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellRoDate, Me.cellRunCode, Me.cellAM1, Me.cellAMInits, Me.cellNoon1, Me.cellNoonInits, Me.cellPM1, Me.cellPMInits, Me.cellNight1, Me.cellNightInits, Me.XrTableCell23, Me.XrTableCell24})
		Me.XrTableRow2.Name = "XrTableRow2"
		Me.XrTableRow2.Weight = 1.0R
		'
		'cellRoDate
		'
		Me.cellRoDate.CanGrow = False
		Me.cellRoDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cellRoDate.Name = "cellRoDate"
		Me.cellRoDate.StylePriority.UseFont = False
		Me.cellRoDate.Text = "cellRoDate"
		Me.cellRoDate.Weight = 0.49038443841876117R
		'
		'cellRunCode
		'
		Me.cellRunCode.CanGrow = False
		Me.cellRunCode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cellRunCode.Name = "cellRunCode"
		Me.cellRunCode.StylePriority.UseFont = False
		Me.cellRunCode.Text = "cellRunCode"
		Me.cellRunCode.Weight = 0.31730772797172935R
		'
		'cellAM1
		'
		Me.cellAM1.CanGrow = False
		Me.cellAM1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cellAM1.Name = "cellAM1"
		Me.cellAM1.StylePriority.UseFont = False
		Me.cellAM1.StylePriority.UseTextAlignment = False
		Me.cellAM1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		Me.cellAM1.Weight = 0.23076925830728462R
		'
		'cellAMInits
		'
		Me.cellAMInits.CanGrow = False
		Me.cellAMInits.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cellAMInits.Name = "cellAMInits"
		Me.cellAMInits.StylePriority.UseFont = False
		Me.cellAMInits.StylePriority.UseTextAlignment = False
		Me.cellAMInits.Text = "Inits"
		Me.cellAMInits.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		Me.cellAMInits.Weight = 0.23076938155136179R
		'
		'cellNoon1
		'
		Me.cellNoon1.CanGrow = False
		Me.cellNoon1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cellNoon1.Name = "cellNoon1"
		Me.cellNoon1.StylePriority.UseFont = False
		Me.cellNoon1.StylePriority.UseTextAlignment = False
		Me.cellNoon1.Text = "Noon"
		Me.cellNoon1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		Me.cellNoon1.Weight = 0.23076898247530264R
		'
		'cellNoonInits
		'
		Me.cellNoonInits.CanGrow = False
		Me.cellNoonInits.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cellNoonInits.Name = "cellNoonInits"
		Me.cellNoonInits.StylePriority.UseFont = False
		Me.cellNoonInits.StylePriority.UseTextAlignment = False
		Me.cellNoonInits.Text = "Inits"
		Me.cellNoonInits.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		Me.cellNoonInits.Weight = 0.24038497834519396R
		'
		'cellPM1
		'
		Me.cellPM1.CanGrow = False
		Me.cellPM1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cellPM1.Name = "cellPM1"
		Me.cellPM1.StylePriority.UseFont = False
		Me.cellPM1.StylePriority.UseTextAlignment = False
		Me.cellPM1.Text = "PM"
		Me.cellPM1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		Me.cellPM1.Weight = 0.22115340915653275R
		'
		'cellPMInits
		'
		Me.cellPMInits.CanGrow = False
		Me.cellPMInits.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cellPMInits.Name = "cellPMInits"
		Me.cellPMInits.StylePriority.UseFont = False
		Me.cellPMInits.StylePriority.UseTextAlignment = False
		Me.cellPMInits.Text = "Inits"
		Me.cellPMInits.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		Me.cellPMInits.Weight = 0.22596177095494385R
		'
		'cellNight1
		'
		Me.cellNight1.CanGrow = False
		Me.cellNight1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cellNight1.Name = "cellNight1"
		Me.cellNight1.StylePriority.UseFont = False
		Me.cellNight1.StylePriority.UseTextAlignment = False
		Me.cellNight1.Text = "Night"
		Me.cellNight1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		Me.cellNight1.Weight = 0.2403845381877759R
		'
		'cellNightInits
		'
		Me.cellNightInits.CanGrow = False
		Me.cellNightInits.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cellNightInits.Name = "cellNightInits"
		Me.cellNightInits.StylePriority.UseFont = False
		Me.cellNightInits.StylePriority.UseTextAlignment = False
		Me.cellNightInits.Text = "Inits"
		Me.cellNightInits.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		Me.cellNightInits.Weight = 0.22596189126463823R
		'
		'XrTableCell23
		'
		Me.XrTableCell23.CanGrow = False
		Me.XrTableCell23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrTableCell23.Name = "XrTableCell23"
		Me.XrTableCell23.StylePriority.UseFont = False
		Me.XrTableCell23.StylePriority.UseTextAlignment = False
		Me.XrTableCell23.Text = "H A P"
		Me.XrTableCell23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		Me.XrTableCell23.Weight = 0.22716318649650558R
		'
		'XrTableCell24
		'
		Me.XrTableCell24.CanGrow = False
		Me.XrTableCell24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrTableCell24.Name = "XrTableCell24"
		Me.XrTableCell24.StylePriority.UseFont = False
		Me.XrTableCell24.StylePriority.UseTextAlignment = False
		Me.XrTableCell24.Text = "N L"
		Me.XrTableCell24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		Me.XrTableCell24.Weight = 0.23437520393960382R
		'
		'TopMargin
		'
		Me.TopMargin.HeightF = 38.54167!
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
		'PageFooter
		'
		Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTimestamp, Me.XrPageInfo1})
		Me.PageFooter.HeightF = 22.91667!
		Me.PageFooter.Name = "PageFooter"
		'
		'lblTimestamp
		'
		Me.lblTimestamp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTimestamp.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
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
		Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(496.875!, 0.0!)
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
		Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellPetSexAge, Me.XrTable1, Me.XrLabel28, Me.XrLine2, Me.cellNight, Me.cellPM, Me.cellNoon, Me.cellAM, Me.cellPetFeedNotes, Me.cellPetFeedtype, Me.cellBiCheckoutDate, Me.cellBiCheckinDate, Me.cellCustTelnoHome, Me.cellCustSurname, Me.XrLabel17, Me.XrLabel16, Me.XrLabel14, Me.XrLabel15, Me.XrLabel12, Me.XrLabel13, Me.XrLine1, Me.cellPetColour, Me.XrLabel9, Me.XrLabel10, Me.XrLabel7, Me.XrLabel8, Me.XrLabel6, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.cellBreedDesc, Me.cellSpecDesc, Me.logo, Me.lblTitle})
		Me.GroupHeader1.Font = New System.Drawing.Font("Times New Roman", 9.75!)
		Me.GroupHeader1.HeightF = 302.0!
		Me.GroupHeader1.Name = "GroupHeader1"
		Me.GroupHeader1.StylePriority.UseFont = False
		'
		'cellPetSexAge
		'
		Me.cellPetSexAge.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cellPetSexAge.LocationFloat = New DevExpress.Utils.PointFloat(91.66666!, 120.0!)
		Me.cellPetSexAge.Name = "cellPetSexAge"
		Me.cellPetSexAge.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.cellPetSexAge.SizeF = New System.Drawing.SizeF(206.25!, 23.0!)
		Me.cellPetSexAge.StylePriority.UseFont = False
		Me.cellPetSexAge.Text = "cellPetSexAge"
		'
		'XrTable1
		'
		Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.All
		Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 277.0!)
		Me.XrTable1.Name = "XrTable1"
		Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 0, 0, 0, 100.0!)
		Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
		Me.XrTable1.SizeF = New System.Drawing.SizeF(675.0!, 25.0!)
		Me.XrTable1.StylePriority.UseBorders = False
		Me.XrTable1.StylePriority.UsePadding = False
		'
		'XrTableRow1
		'
		Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell12, Me.XrTableCell7, Me.XrTableCell8, Me.XrTableCell2, Me.XrTableCell9, Me.XrTableCell3, Me.XrTableCell10, Me.XrTableCell13, Me.XrTableCell15, Me.XrTableCell14, Me.XrTableCell11})
		Me.XrTableRow1.Name = "XrTableRow1"
		Me.XrTableRow1.Weight = 1.0R
		'
		'XrTableCell1
		'
		Me.XrTableCell1.CanGrow = False
		Me.XrTableCell1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrTableCell1.Name = "XrTableCell1"
		Me.XrTableCell1.StylePriority.UseFont = False
		Me.XrTableCell1.Text = "Date"
		Me.XrTableCell1.Weight = 0.49038443841876117R
		'
		'XrTableCell12
		'
		Me.XrTableCell12.CanGrow = False
		Me.XrTableCell12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrTableCell12.Name = "XrTableCell12"
		Me.XrTableCell12.StylePriority.UseFont = False
		Me.XrTableCell12.Text = "Run"
		Me.XrTableCell12.Weight = 0.31730772797172935R
		'
		'XrTableCell7
		'
		Me.XrTableCell7.CanGrow = False
		Me.XrTableCell7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrTableCell7.Name = "XrTableCell7"
		Me.XrTableCell7.StylePriority.UseFont = False
		Me.XrTableCell7.StylePriority.UseTextAlignment = False
		Me.XrTableCell7.Text = "AM"
		Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		Me.XrTableCell7.Weight = 0.23076925830728462R
		'
		'XrTableCell8
		'
		Me.XrTableCell8.CanGrow = False
		Me.XrTableCell8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrTableCell8.Name = "XrTableCell8"
		Me.XrTableCell8.StylePriority.UseFont = False
		Me.XrTableCell8.StylePriority.UseTextAlignment = False
		Me.XrTableCell8.Text = "Inits"
		Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		Me.XrTableCell8.Weight = 0.23076938155136179R
		'
		'XrTableCell2
		'
		Me.XrTableCell2.CanGrow = False
		Me.XrTableCell2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrTableCell2.Name = "XrTableCell2"
		Me.XrTableCell2.StylePriority.UseFont = False
		Me.XrTableCell2.StylePriority.UseTextAlignment = False
		Me.XrTableCell2.Text = "Noon"
		Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		Me.XrTableCell2.Weight = 0.23076898247530264R
		'
		'XrTableCell9
		'
		Me.XrTableCell9.CanGrow = False
		Me.XrTableCell9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrTableCell9.Name = "XrTableCell9"
		Me.XrTableCell9.StylePriority.UseFont = False
		Me.XrTableCell9.StylePriority.UseTextAlignment = False
		Me.XrTableCell9.Text = "Inits"
		Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		Me.XrTableCell9.Weight = 0.24038497834519396R
		'
		'XrTableCell3
		'
		Me.XrTableCell3.CanGrow = False
		Me.XrTableCell3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrTableCell3.Name = "XrTableCell3"
		Me.XrTableCell3.StylePriority.UseFont = False
		Me.XrTableCell3.StylePriority.UseTextAlignment = False
		Me.XrTableCell3.Text = "PM"
		Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		Me.XrTableCell3.Weight = 0.22115340915653275R
		'
		'XrTableCell10
		'
		Me.XrTableCell10.CanGrow = False
		Me.XrTableCell10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrTableCell10.Name = "XrTableCell10"
		Me.XrTableCell10.StylePriority.UseFont = False
		Me.XrTableCell10.StylePriority.UseTextAlignment = False
		Me.XrTableCell10.Text = "Inits"
		Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		Me.XrTableCell10.Weight = 0.22596177095494385R
		'
		'XrTableCell13
		'
		Me.XrTableCell13.CanGrow = False
		Me.XrTableCell13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrTableCell13.Name = "XrTableCell13"
		Me.XrTableCell13.StylePriority.UseFont = False
		Me.XrTableCell13.StylePriority.UseTextAlignment = False
		Me.XrTableCell13.Text = "Night"
		Me.XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		Me.XrTableCell13.Weight = 0.2403845381877759R
		'
		'XrTableCell15
		'
		Me.XrTableCell15.CanGrow = False
		Me.XrTableCell15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrTableCell15.Name = "XrTableCell15"
		Me.XrTableCell15.StylePriority.UseFont = False
		Me.XrTableCell15.StylePriority.UseTextAlignment = False
		Me.XrTableCell15.Text = "Inits"
		Me.XrTableCell15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		Me.XrTableCell15.Weight = 0.22596189126463823R
		'
		'XrTableCell14
		'
		Me.XrTableCell14.CanGrow = False
		Me.XrTableCell14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrTableCell14.Name = "XrTableCell14"
		Me.XrTableCell14.StylePriority.UseFont = False
		Me.XrTableCell14.StylePriority.UseTextAlignment = False
		Me.XrTableCell14.Text = "App"
		Me.XrTableCell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		Me.XrTableCell14.Weight = 0.22716318649650558R
		'
		'XrTableCell11
		'
		Me.XrTableCell11.CanGrow = False
		Me.XrTableCell11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrTableCell11.Name = "XrTableCell11"
		Me.XrTableCell11.StylePriority.UseFont = False
		Me.XrTableCell11.StylePriority.UseTextAlignment = False
		Me.XrTableCell11.Text = "Mot"
		Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		Me.XrTableCell11.Weight = 0.23437520393960382R
		'
		'XrLabel28
		'
		Me.XrLabel28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 239.5833!)
		Me.XrLabel28.Multiline = True
		Me.XrLabel28.Name = "XrLabel28"
		Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel28.SizeF = New System.Drawing.SizeF(649.9999!, 28.54163!)
		Me.XrLabel28.StylePriority.UseFont = False
		Me.XrLabel28.StylePriority.UseTextAlignment = False
		Me.XrLabel28.Text = "Tick and initial relevant column when feed has been given; Appetite and Motions cr" & _
	"oss out or circle as appropriate. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Appetite H=Healthy, A=Average, P=Poor; Motions" & _
	" N=Normal, L=Loose"
		Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		'
		'XrLine2
		'
		Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 227.0833!)
		Me.XrLine2.Name = "XrLine2"
		Me.XrLine2.SizeF = New System.Drawing.SizeF(675.0!, 2.083344!)
		'
		'cellNight
		'
		Me.cellNight.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cellNight.LocationFloat = New DevExpress.Utils.PointFloat(550.0!, 192.0!)
		Me.cellNight.Name = "cellNight"
		Me.cellNight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.cellNight.SizeF = New System.Drawing.SizeF(53.125!, 23.00002!)
		Me.cellNight.StylePriority.UseFont = False
		Me.cellNight.StylePriority.UseTextAlignment = False
		Me.cellNight.Text = "cellNight"
		Me.cellNight.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		'
		'cellPM
		'
		Me.cellPM.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cellPM.LocationFloat = New DevExpress.Utils.PointFloat(501.0417!, 192.0!)
		Me.cellPM.Name = "cellPM"
		Me.cellPM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.cellPM.SizeF = New System.Drawing.SizeF(48.95834!, 22.99998!)
		Me.cellPM.StylePriority.UseFont = False
		Me.cellPM.StylePriority.UseTextAlignment = False
		Me.cellPM.Text = "cellPM"
		Me.cellPM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		'
		'cellNoon
		'
		Me.cellNoon.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cellNoon.LocationFloat = New DevExpress.Utils.PointFloat(448.9583!, 192.0!)
		Me.cellNoon.Name = "cellNoon"
		Me.cellNoon.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.cellNoon.SizeF = New System.Drawing.SizeF(52.08337!, 22.99998!)
		Me.cellNoon.StylePriority.UseFont = False
		Me.cellNoon.StylePriority.UseTextAlignment = False
		Me.cellNoon.Text = "cellNoon"
		Me.cellNoon.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		'
		'cellAM
		'
		Me.cellAM.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cellAM.LocationFloat = New DevExpress.Utils.PointFloat(400.0!, 192.0!)
		Me.cellAM.Name = "cellAM"
		Me.cellAM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.cellAM.SizeF = New System.Drawing.SizeF(48.95834!, 23.00002!)
		Me.cellAM.StylePriority.UseFont = False
		Me.cellAM.StylePriority.UseTextAlignment = False
		Me.cellAM.Text = "cellAM"
		Me.cellAM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		'
		'cellPetFeedNotes
		'
		Me.cellPetFeedNotes.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cellPetFeedNotes.LocationFloat = New DevExpress.Utils.PointFloat(91.66666!, 192.0!)
		Me.cellPetFeedNotes.Multiline = True
		Me.cellPetFeedNotes.Name = "cellPetFeedNotes"
		Me.cellPetFeedNotes.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.cellPetFeedNotes.SizeF = New System.Drawing.SizeF(279.1666!, 23.00002!)
		Me.cellPetFeedNotes.StylePriority.UseFont = False
		Me.cellPetFeedNotes.Text = "cellPetFeedNotes"
		'
		'cellPetFeedtype
		'
		Me.cellPetFeedtype.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cellPetFeedtype.LocationFloat = New DevExpress.Utils.PointFloat(91.66666!, 164.625!)
		Me.cellPetFeedtype.Name = "cellPetFeedtype"
		Me.cellPetFeedtype.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.cellPetFeedtype.SizeF = New System.Drawing.SizeF(279.1667!, 23.0!)
		Me.cellPetFeedtype.StylePriority.UseFont = False
		Me.cellPetFeedtype.Text = "cellPetFeedtype"
		'
		'cellBiCheckoutDate
		'
		Me.cellBiCheckoutDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cellBiCheckoutDate.LocationFloat = New DevExpress.Utils.PointFloat(388.5417!, 120.0!)
		Me.cellBiCheckoutDate.Name = "cellBiCheckoutDate"
		Me.cellBiCheckoutDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.cellBiCheckoutDate.SizeF = New System.Drawing.SizeF(251.4583!, 23.0!)
		Me.cellBiCheckoutDate.StylePriority.UseFont = False
		Me.cellBiCheckoutDate.Text = "cellBiCheckoutDate"
		'
		'cellBiCheckinDate
		'
		Me.cellBiCheckinDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cellBiCheckinDate.LocationFloat = New DevExpress.Utils.PointFloat(388.5417!, 96.99996!)
		Me.cellBiCheckinDate.Name = "cellBiCheckinDate"
		Me.cellBiCheckinDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.cellBiCheckinDate.SizeF = New System.Drawing.SizeF(251.4583!, 23.0!)
		Me.cellBiCheckinDate.StylePriority.UseFont = False
		Me.cellBiCheckinDate.Text = "cellBiCheckinDate"
		'
		'cellCustTelnoHome
		'
		Me.cellCustTelnoHome.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cellCustTelnoHome.LocationFloat = New DevExpress.Utils.PointFloat(388.5417!, 73.99998!)
		Me.cellCustTelnoHome.Name = "cellCustTelnoHome"
		Me.cellCustTelnoHome.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.cellCustTelnoHome.SizeF = New System.Drawing.SizeF(251.4583!, 23.0!)
		Me.cellCustTelnoHome.StylePriority.UseFont = False
		Me.cellCustTelnoHome.Text = "cellCustTelnoHome"
		'
		'cellCustSurname
		'
		Me.cellCustSurname.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cellCustSurname.LocationFloat = New DevExpress.Utils.PointFloat(388.5417!, 50.99999!)
		Me.cellCustSurname.Name = "cellCustSurname"
		Me.cellCustSurname.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.cellCustSurname.SizeF = New System.Drawing.SizeF(251.4583!, 23.0!)
		Me.cellCustSurname.StylePriority.UseFont = False
		Me.cellCustSurname.Text = "cellCustSurname"
		'
		'XrLabel17
		'
		Me.XrLabel17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(551.0417!, 164.625!)
		Me.XrLabel17.Name = "XrLabel17"
		Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel17.SizeF = New System.Drawing.SizeF(52.08331!, 23.00002!)
		Me.XrLabel17.StylePriority.UseFont = False
		Me.XrLabel17.StylePriority.UseTextAlignment = False
		Me.XrLabel17.Text = "Night"
		Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		'
		'XrLabel16
		'
		Me.XrLabel16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(501.0417!, 164.625!)
		Me.XrLabel16.Name = "XrLabel16"
		Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel16.SizeF = New System.Drawing.SizeF(48.95834!, 23.00003!)
		Me.XrLabel16.StylePriority.UseFont = False
		Me.XrLabel16.StylePriority.UseTextAlignment = False
		Me.XrLabel16.Text = "PM"
		Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		'
		'XrLabel14
		'
		Me.XrLabel14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(400.0!, 164.625!)
		Me.XrLabel14.Name = "XrLabel14"
		Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel14.SizeF = New System.Drawing.SizeF(48.95834!, 23.00003!)
		Me.XrLabel14.StylePriority.UseFont = False
		Me.XrLabel14.StylePriority.UseTextAlignment = False
		Me.XrLabel14.Text = "AM"
		Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		'
		'XrLabel15
		'
		Me.XrLabel15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(448.9583!, 164.625!)
		Me.XrLabel15.Name = "XrLabel15"
		Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel15.SizeF = New System.Drawing.SizeF(52.08331!, 23.00002!)
		Me.XrLabel15.StylePriority.UseFont = False
		Me.XrLabel15.StylePriority.UseTextAlignment = False
		Me.XrLabel15.Text = "Noon"
		Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		'
		'XrLabel12
		'
		Me.XrLabel12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 164.625!)
		Me.XrLabel12.Name = "XrLabel12"
		Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel12.SizeF = New System.Drawing.SizeF(91.66663!, 23.00003!)
		Me.XrLabel12.StylePriority.UseFont = False
		Me.XrLabel12.Text = "Feed Type"
		'
		'XrLabel13
		'
		Me.XrLabel13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 192.0!)
		Me.XrLabel13.Name = "XrLabel13"
		Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel13.SizeF = New System.Drawing.SizeF(91.66665!, 23.0!)
		Me.XrLabel13.StylePriority.UseFont = False
		Me.XrLabel13.Text = "Feed Notes"
		'
		'XrLine1
		'
		Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 151.0417!)
		Me.XrLine1.Name = "XrLine1"
		Me.XrLine1.SizeF = New System.Drawing.SizeF(675.0!, 2.083328!)
		'
		'cellPetColour
		'
		Me.cellPetColour.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cellPetColour.LocationFloat = New DevExpress.Utils.PointFloat(91.66666!, 97.00003!)
		Me.cellPetColour.Name = "cellPetColour"
		Me.cellPetColour.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.cellPetColour.SizeF = New System.Drawing.SizeF(206.25!, 23.0!)
		Me.cellPetColour.StylePriority.UseFont = False
		Me.cellPetColour.Text = "cellPetColour"
		'
		'XrLabel9
		'
		Me.XrLabel9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(318.75!, 96.99996!)
		Me.XrLabel9.Name = "XrLabel9"
		Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel9.SizeF = New System.Drawing.SizeF(69.79166!, 23.00002!)
		Me.XrLabel9.StylePriority.UseFont = False
		Me.XrLabel9.Text = "Arriving"
		'
		'XrLabel10
		'
		Me.XrLabel10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(318.75!, 119.9999!)
		Me.XrLabel10.Name = "XrLabel10"
		Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel10.SizeF = New System.Drawing.SizeF(69.79168!, 23.00002!)
		Me.XrLabel10.StylePriority.UseFont = False
		Me.XrLabel10.Text = "Leaving"
		'
		'XrLabel7
		'
		Me.XrLabel7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(318.75!, 50.99999!)
		Me.XrLabel7.Name = "XrLabel7"
		Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel7.SizeF = New System.Drawing.SizeF(69.79164!, 23.00002!)
		Me.XrLabel7.StylePriority.UseFont = False
		Me.XrLabel7.Text = "Customer"
		'
		'XrLabel8
		'
		Me.XrLabel8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(318.7501!, 73.99998!)
		Me.XrLabel8.Name = "XrLabel8"
		Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel8.SizeF = New System.Drawing.SizeF(69.79165!, 23.0!)
		Me.XrLabel8.StylePriority.UseFont = False
		Me.XrLabel8.Text = "Phone"
		'
		'XrLabel6
		'
		Me.XrLabel6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 120.0!)
		Me.XrLabel6.Name = "XrLabel6"
		Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel6.SizeF = New System.Drawing.SizeF(91.66663!, 23.00002!)
		Me.XrLabel6.StylePriority.UseFont = False
		Me.XrLabel6.Text = "Sex/Age (yrs)"
		'
		'XrLabel5
		'
		Me.XrLabel5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 74.00001!)
		Me.XrLabel5.Name = "XrLabel5"
		Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel5.SizeF = New System.Drawing.SizeF(91.66663!, 23.0!)
		Me.XrLabel5.StylePriority.UseFont = False
		Me.XrLabel5.Text = "Breed"
		'
		'XrLabel4
		'
		Me.XrLabel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 96.99999!)
		Me.XrLabel4.Name = "XrLabel4"
		Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel4.SizeF = New System.Drawing.SizeF(91.66663!, 23.00002!)
		Me.XrLabel4.StylePriority.UseFont = False
		Me.XrLabel4.Text = "Colour"
		'
		'XrLabel3
		'
		Me.XrLabel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 50.99999!)
		Me.XrLabel3.Name = "XrLabel3"
		Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel3.SizeF = New System.Drawing.SizeF(91.66662!, 23.00002!)
		Me.XrLabel3.StylePriority.UseFont = False
		Me.XrLabel3.Text = "Animal"
		'
		'cellBreedDesc
		'
		Me.cellBreedDesc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cellBreedDesc.LocationFloat = New DevExpress.Utils.PointFloat(91.66666!, 73.99998!)
		Me.cellBreedDesc.Name = "cellBreedDesc"
		Me.cellBreedDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.cellBreedDesc.SizeF = New System.Drawing.SizeF(206.25!, 23.0!)
		Me.cellBreedDesc.StylePriority.UseFont = False
		Me.cellBreedDesc.Text = "cellBreedDesc"
		'
		'cellSpecDesc
		'
		Me.cellSpecDesc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cellSpecDesc.LocationFloat = New DevExpress.Utils.PointFloat(91.66666!, 50.99999!)
		Me.cellSpecDesc.Name = "cellSpecDesc"
		Me.cellSpecDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.cellSpecDesc.SizeF = New System.Drawing.SizeF(206.25!, 23.0!)
		Me.cellSpecDesc.StylePriority.UseFont = False
		Me.cellSpecDesc.Text = "[spec_desc]"
		'
		'logo
		'
		Me.logo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
		Me.logo.Name = "logo"
		Me.logo.SizeF = New System.Drawing.SizeF(675.0!, 7.291667!)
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
		Me.lblTitle.SizeF = New System.Drawing.SizeF(675.0!, 30.0!)
		Me.lblTitle.StylePriority.UseBackColor = False
		Me.lblTitle.StylePriority.UseBorders = False
		Me.lblTitle.StylePriority.UseFont = False
		Me.lblTitle.StylePriority.UseTextAlignment = False
		Me.lblTitle.Text = "Feeding Chart for ..."
		Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
		'
		'GroupFooter1
		'
		Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellPetNotes, Me.XrLabel29, Me.XrLine3})
		Me.GroupFooter1.HeightF = 55.62503!
		Me.GroupFooter1.Name = "GroupFooter1"
		'
		'XrLabel29
		'
		Me.XrLabel29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.XrLabel29.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 22.62497!)
		Me.XrLabel29.Name = "XrLabel29"
		Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.XrLabel29.SizeF = New System.Drawing.SizeF(76.04166!, 17.79168!)
		Me.XrLabel29.StylePriority.UseFont = False
		Me.XrLabel29.Text = "Pet Notes"
		'
		'XrLine3
		'
		Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 9.999974!)
		Me.XrLine3.Name = "XrLine3"
		Me.XrLine3.SizeF = New System.Drawing.SizeF(675.0!, 2.083334!)
		'
		'groupAM
		'
		Me.groupAM.DataMember = "dtRepFeedChart"
		Me.groupAM.Expression = "Iif([pet_feed_am] == 'Y', 'Y' , '-')"
		Me.groupAM.Name = "groupAM"
		'
		'groupNoon
		'
		Me.groupNoon.DataMember = "dtRepFeedChart"
		Me.groupNoon.Expression = "Iif([pet_feed_noon] == 'Y', 'Y' , '-')"
		Me.groupNoon.Name = "groupNoon"
		'
		'groupNight
		'
		Me.groupNight.DataMember = "dtRepFeedChart"
		Me.groupNight.Expression = "Iif([pet_feed_night] == 'Y', 'Y' , '-')"
		Me.groupNight.Name = "groupNight"
		'
		'groupPM
		'
		Me.groupPM.DataMember = "dtRepFeedChart"
		Me.groupPM.Expression = "Iif([pet_feed_pm] == 'Y', 'Y' , '-')"
		Me.groupPM.Name = "groupPM"
		'
		'detailAM
		'
		Me.detailAM.DataMember = "dtRepFeedChart"
		Me.detailAM.Expression = "Iif([pet_feed_am] == 'Y', ' ' , '---')"
		Me.detailAM.Name = "detailAM"
		'
		'detailPM
		'
		Me.detailPM.DataMember = "dtRepFeedChart"
		Me.detailPM.Expression = "Iif([pet_feed_pm] == 'Y', ' ' , '---')"
		Me.detailPM.Name = "detailPM"
		'
		'detailNoon
		'
		Me.detailNoon.DataMember = "dtRepFeedChart"
		Me.detailNoon.Expression = "Iif([pet_feed_noon] == 'Y', ' ' , '---')"
		Me.detailNoon.Name = "detailNoon"
		'
		'detailNight
		'
		Me.detailNight.DataMember = "dtRepFeedChart"
		Me.detailNight.Expression = "Iif([pet_feed_night] == 'Y', ' ' , '---')"
		Me.detailNight.Name = "detailNight"
		'
		'param_pet_no
		'
		Me.param_pet_no.Description = "Pet ID"
		Me.param_pet_no.Name = "param_pet_no"
		Me.param_pet_no.Type = GetType(Integer)
		Me.param_pet_no.ValueInfo = "0"
		'
		'param_bk_no
		'
		Me.param_bk_no.Description = "Booking ID"
		Me.param_bk_no.Name = "param_bk_no"
		Me.param_bk_no.Type = GetType(Integer)
		Me.param_bk_no.ValueInfo = "0"
		'
		'cellPetNotes
		'
		Me.cellPetNotes.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cellPetNotes.LocationFloat = New DevExpress.Utils.PointFloat(109.375!, 22.62497!)
		Me.cellPetNotes.Name = "cellPetNotes"
		Me.cellPetNotes.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
		Me.cellPetNotes.SizeF = New System.Drawing.SizeF(565.625!, 17.79168!)
		Me.cellPetNotes.StylePriority.UseFont = False
		Me.cellPetNotes.Text = "cellPetNotes"
		'
		'XtraFeedChart
		'
		Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageFooter, Me.GroupHeader1, Me.GroupFooter1})
		Me.CalculatedFields.AddRange(New DevExpress.XtraReports.UI.CalculatedField() {Me.groupAM, Me.groupNoon, Me.groupNight, Me.groupPM, Me.detailAM, Me.detailPM, Me.detailNoon, Me.detailNight})
		Me.Margins = New System.Drawing.Printing.Margins(75, 75, 39, 36)
		Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.param_bk_no, Me.param_pet_no})
		Me.Version = "18.1"
		CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
	Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
	Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
	Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
	Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
	Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
	Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
	Friend WithEvents logo As DevExpress.XtraReports.UI.XRPictureBox
	Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBreedDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellSpecDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellPetColour As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents cellNight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellPM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellNoon As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellAM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellPetFeedNotes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellPetFeedtype As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBiCheckoutDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBiCheckinDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellCustTelnoHome As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellCustSurname As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellRoDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellRunCode As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellAM1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellAMInits As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellNoon1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellNoonInits As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPM1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPMInits As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellNight1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellNightInits As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel29 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents groupAM As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents groupNoon As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents groupNight As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents groupPM As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents detailAM As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents detailPM As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents detailNoon As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents detailNight As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents cellPetSexAge As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents param_pet_no As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_bk_no As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents lblTimestamp As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents cellPetNotes As DevExpress.XtraReports.UI.XRLabel
End Class
End Namespace
