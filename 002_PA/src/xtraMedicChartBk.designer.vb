Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraMedicChart
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Visual Studio Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Visual Studio Designer
    'It can be modified using the Visual Studio Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.cellMedication = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellAM = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellNoon = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellPM = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellNight = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellRunCode = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellRoDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.cellRunCode1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellRoDate1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.grpFooterLine = New DevExpress.XtraReports.UI.XRLine()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.lblTimestamp = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellLeaving = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellArriving = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellCustTelnoHome = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellCustSurname = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellPetSexAge = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.logo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellBreedDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellSpecDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellPetColour = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.param_bk_no = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_pet_no = New DevExpress.XtraReports.Parameters.Parameter()
        Me.GroupFooter2 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblMedicationText = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel21 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellMedication, Me.cellAM, Me.cellNoon, Me.cellPM, Me.cellNight, Me.cellRunCode, Me.cellRoDate})
        Me.Detail.HeightF = 22.99999!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'cellMedication
        '
        Me.cellMedication.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellMedication.LocationFloat = New DevExpress.Utils.PointFloat(188.5417!, 0.0!)
        Me.cellMedication.Multiline = True
        Me.cellMedication.Name = "cellMedication"
        Me.cellMedication.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellMedication.SizeF = New System.Drawing.SizeF(261.4583!, 22.99999!)
        Me.cellMedication.StylePriority.UseFont = False
        Me.cellMedication.Text = "XrLabel16"
        '
        'cellAM
        '
        Me.cellAM.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.cellAM.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellAM.LocationFloat = New DevExpress.Utils.PointFloat(451.0415!, 0.0!)
        Me.cellAM.Name = "cellAM"
        Me.cellAM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAM.SizeF = New System.Drawing.SizeF(51.04163!, 22.99999!)
        Me.cellAM.StylePriority.UseBorders = False
        Me.cellAM.StylePriority.UseFont = False
        Me.cellAM.StylePriority.UseTextAlignment = False
        Me.cellAM.Text = "cellAM"
        Me.cellAM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'cellNoon
        '
        Me.cellNoon.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.cellNoon.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellNoon.LocationFloat = New DevExpress.Utils.PointFloat(502.0832!, 0.0!)
        Me.cellNoon.Name = "cellNoon"
        Me.cellNoon.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellNoon.SizeF = New System.Drawing.SizeF(48.95847!, 22.99999!)
        Me.cellNoon.StylePriority.UseBorders = False
        Me.cellNoon.StylePriority.UseFont = False
        Me.cellNoon.StylePriority.UseTextAlignment = False
        Me.cellNoon.Text = "cellNoon"
        Me.cellNoon.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'cellPM
        '
        Me.cellPM.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.cellPM.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPM.LocationFloat = New DevExpress.Utils.PointFloat(551.0417!, 0.0!)
        Me.cellPM.Name = "cellPM"
        Me.cellPM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPM.SizeF = New System.Drawing.SizeF(49.21857!, 22.99999!)
        Me.cellPM.StylePriority.UseBorders = False
        Me.cellPM.StylePriority.UseFont = False
        Me.cellPM.StylePriority.UseTextAlignment = False
        Me.cellPM.Text = "cellPM"
        Me.cellPM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'cellNight
        '
        Me.cellNight.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.cellNight.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellNight.LocationFloat = New DevExpress.Utils.PointFloat(600.2603!, 0.0!)
        Me.cellNight.Name = "cellNight"
        Me.cellNight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellNight.SizeF = New System.Drawing.SizeF(49.73956!, 22.99999!)
        Me.cellNight.StylePriority.UseBorders = False
        Me.cellNight.StylePriority.UseFont = False
        Me.cellNight.StylePriority.UseTextAlignment = False
        Me.cellNight.Text = "cellNight"
        Me.cellNight.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'cellRunCode
        '
        Me.cellRunCode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellRunCode.LocationFloat = New DevExpress.Utils.PointFloat(104.1667!, 0.0!)
        Me.cellRunCode.Name = "cellRunCode"
        Me.cellRunCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellRunCode.SizeF = New System.Drawing.SizeF(84.37501!, 22.99999!)
        Me.cellRunCode.StylePriority.UseFont = False
        Me.cellRunCode.Text = "cellRunCode"
        '
        'cellRoDate
        '
        Me.cellRoDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellRoDate.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.cellRoDate.Name = "cellRoDate"
        Me.cellRoDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellRoDate.SizeF = New System.Drawing.SizeF(104.1666!, 22.99999!)
        Me.cellRoDate.StylePriority.UseFont = False
        Me.cellRoDate.Text = "cellRoDate"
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
        'GroupHeader1
        '
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("ro_date", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.HeightF = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellRunCode1, Me.cellRoDate1, Me.grpFooterLine})
        Me.GroupFooter1.HeightF = 29.25002!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'cellRunCode1
        '
        Me.cellRunCode1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellRunCode1.LocationFloat = New DevExpress.Utils.PointFloat(105.2083!, 0.0!)
        Me.cellRunCode1.Name = "cellRunCode1"
        Me.cellRunCode1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellRunCode1.SizeF = New System.Drawing.SizeF(84.37501!, 22.99999!)
        Me.cellRunCode1.StylePriority.UseFont = False
        Me.cellRunCode1.Text = "cellRunCode1"
        '
        'cellRoDate1
        '
        Me.cellRoDate1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellRoDate1.LocationFloat = New DevExpress.Utils.PointFloat(1.041667!, 0.0!)
        Me.cellRoDate1.Name = "cellRoDate1"
        Me.cellRoDate1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellRoDate1.SizeF = New System.Drawing.SizeF(104.1666!, 22.99999!)
        Me.cellRoDate1.StylePriority.UseFont = False
        Me.cellRoDate1.Text = "cellRoDate1"
        '
        'grpFooterLine
        '
        Me.grpFooterLine.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 23.00002!)
        Me.grpFooterLine.Name = "grpFooterLine"
        Me.grpFooterLine.SizeF = New System.Drawing.SizeF(648.9583!, 6.249999!)
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTimestamp, Me.XrPageInfo1})
        Me.PageFooter.HeightF = 31.00001!
        Me.PageFooter.Name = "PageFooter"
        '
        'lblTimestamp
        '
        Me.lblTimestamp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimestamp.LocationFloat = New DevExpress.Utils.PointFloat(1.041667!, 10.16668!)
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
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(471.875!, 9.999974!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(178.125!, 20.83333!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrPageInfo1.TextFormatString = "Page {0} of {1}"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel21, Me.lblMedicationText, Me.XrLine4, Me.XrLine3, Me.XrLabel13, Me.XrLabel12, Me.cellLeaving, Me.cellArriving, Me.cellCustTelnoHome, Me.cellCustSurname, Me.XrTable1, Me.XrLabel28, Me.cellPetSexAge, Me.XrLine2, Me.XrLabel4, Me.XrLabel3, Me.XrLabel6, Me.XrLabel5, Me.logo, Me.lblTitle, Me.cellBreedDesc, Me.cellSpecDesc, Me.XrLabel8, Me.XrLine1, Me.XrLabel7, Me.XrLabel10, Me.cellPetColour, Me.XrLabel9})
        Me.ReportHeader.HeightF = 328.1251!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLine4
        '
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(135.4167!, 213.625!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(232.6667!, 20.83333!)
        '
        'XrLine3
        '
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(450.0!, 213.625!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(191.0!, 20.83333!)
        '
        'XrLabel13
        '
        Me.XrLabel13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(395.8333!, 200.0001!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(54.16666!, 23.00002!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.Text = "Date"
        '
        'XrLabel12
        '
        Me.XrLabel12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 200.0001!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(135.4167!, 23.00002!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.Text = "Owner's Signature"
        '
        'cellLeaving
        '
        Me.cellLeaving.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellLeaving.LocationFloat = New DevExpress.Utils.PointFloat(395.8333!, 126.0417!)
        Me.cellLeaving.Name = "cellLeaving"
        Me.cellLeaving.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellLeaving.SizeF = New System.Drawing.SizeF(251.4583!, 23.0!)
        Me.cellLeaving.StylePriority.UseFont = False
        Me.cellLeaving.Text = "cellLeaving"
        '
        'cellArriving
        '
        Me.cellArriving.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellArriving.LocationFloat = New DevExpress.Utils.PointFloat(395.8333!, 101.0417!)
        Me.cellArriving.Name = "cellArriving"
        Me.cellArriving.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellArriving.SizeF = New System.Drawing.SizeF(251.4583!, 23.0!)
        Me.cellArriving.StylePriority.UseFont = False
        Me.cellArriving.Text = "cellArriving"
        '
        'cellCustTelnoHome
        '
        Me.cellCustTelnoHome.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCustTelnoHome.LocationFloat = New DevExpress.Utils.PointFloat(395.8333!, 76.04166!)
        Me.cellCustTelnoHome.Name = "cellCustTelnoHome"
        Me.cellCustTelnoHome.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCustTelnoHome.SizeF = New System.Drawing.SizeF(251.4583!, 23.0!)
        Me.cellCustTelnoHome.StylePriority.UseFont = False
        Me.cellCustTelnoHome.Text = "cellCustTelnoHome"
        '
        'cellCustSurname
        '
        Me.cellCustSurname.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCustSurname.LocationFloat = New DevExpress.Utils.PointFloat(395.8333!, 51.04167!)
        Me.cellCustSurname.Name = "cellCustSurname"
        Me.cellCustSurname.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCustSurname.SizeF = New System.Drawing.SizeF(251.4583!, 23.0!)
        Me.cellCustSurname.StylePriority.UseFont = False
        Me.cellCustSurname.Text = "cellCustSurname"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(1.041667!, 303.1251!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(650.0!, 25.0!)
        Me.XrTable1.StylePriority.UseBorders = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell12, Me.XrTableCell2, Me.XrTableCell13, Me.XrTableCell15, Me.XrTableCell14, Me.XrTableCell11})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.CanGrow = False
        Me.XrTableCell1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.Text = "Date"
        Me.XrTableCell1.Weight = 0.47596146577913406R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.CanGrow = False
        Me.XrTableCell12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.StylePriority.UseFont = False
        Me.XrTableCell12.Text = "Run"
        Me.XrTableCell12.Weight = 0.38942315457136R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.CanGrow = False
        Me.XrTableCell2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseFont = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "Medication"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell2.Weight = 1.206731287487914R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.CanGrow = False
        Me.XrTableCell13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.StylePriority.UseFont = False
        Me.XrTableCell13.StylePriority.UseTextAlignment = False
        Me.XrTableCell13.Text = "AM"
        Me.XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell13.Weight = 0.24038409216159218R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.CanGrow = False
        Me.XrTableCell15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.StylePriority.UseFont = False
        Me.XrTableCell15.StylePriority.UseTextAlignment = False
        Me.XrTableCell15.Text = "Noon"
        Me.XrTableCell15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell15.Weight = 0.22596189126463823R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.CanGrow = False
        Me.XrTableCell14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.StylePriority.UseFont = False
        Me.XrTableCell14.StylePriority.UseTextAlignment = False
        Me.XrTableCell14.Text = "PM"
        Me.XrTableCell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell14.Weight = 0.22716318649650558R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.CanGrow = False
        Me.XrTableCell11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.StylePriority.UseFont = False
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        Me.XrTableCell11.Text = "Night"
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell11.Weight = 0.23437520393960382R
        '
        'XrLabel28
        '
        Me.XrLabel28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(1.041667!, 265.6249!)
        Me.XrLabel28.Multiline = True
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(646.2499!, 18.12497!)
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = "(Tick or initial the relevant column when medication has been given)"
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'cellPetSexAge
        '
        Me.cellPetSexAge.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPetSexAge.LocationFloat = New DevExpress.Utils.PointFloat(88.54166!, 126.0417!)
        Me.cellPetSexAge.Name = "cellPetSexAge"
        Me.cellPetSexAge.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPetSexAge.SizeF = New System.Drawing.SizeF(206.25!, 23.0!)
        Me.cellPetSexAge.StylePriority.UseFont = False
        Me.cellPetSexAge.Text = "cellPetSexAge"
        '
        'XrLine2
        '
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(1.041667!, 253.1251!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(650.0!, 2.0!)
        '
        'XrLabel4
        '
        Me.XrLabel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(1.041667!, 101.0417!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(81.24998!, 23.00002!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "Colour"
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(1.041667!, 51.04167!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(81.24998!, 23.00002!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "Animal"
        '
        'XrLabel6
        '
        Me.XrLabel6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(1.041667!, 126.0417!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(87.5!, 23.00002!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "Sex/Age (yrs)"
        '
        'XrLabel5
        '
        Me.XrLabel5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(1.041667!, 76.04166!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(81.24998!, 22.99999!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "Breed"
        '
        'logo
        '
        Me.logo.LocationFloat = New DevExpress.Utils.PointFloat(1.041667!, 0.0!)
        Me.logo.Name = "logo"
        Me.logo.SizeF = New System.Drawing.SizeF(650.0!, 7.291667!)
        Me.logo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.AutoSize
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Silver
        Me.lblTitle.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(1.041667!, 13.54167!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(648.9583!, 30.0!)
        Me.lblTitle.StylePriority.UseBackColor = False
        Me.lblTitle.StylePriority.UseBorders = False
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Medication Chart for ..."
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellBreedDesc
        '
        Me.cellBreedDesc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBreedDesc.LocationFloat = New DevExpress.Utils.PointFloat(88.54166!, 76.04166!)
        Me.cellBreedDesc.Name = "cellBreedDesc"
        Me.cellBreedDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBreedDesc.SizeF = New System.Drawing.SizeF(206.25!, 23.0!)
        Me.cellBreedDesc.StylePriority.UseFont = False
        Me.cellBreedDesc.Text = "cellBreedDesc"
        '
        'cellSpecDesc
        '
        Me.cellSpecDesc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSpecDesc.LocationFloat = New DevExpress.Utils.PointFloat(88.54166!, 51.04167!)
        Me.cellSpecDesc.Name = "cellSpecDesc"
        Me.cellSpecDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSpecDesc.SizeF = New System.Drawing.SizeF(206.25!, 23.0!)
        Me.cellSpecDesc.StylePriority.UseFont = False
        Me.cellSpecDesc.Text = "[spec_desc]"
        '
        'XrLabel8
        '
        Me.XrLabel8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(326.0417!, 76.04166!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(69.79165!, 23.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.Text = "Phone"
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(1.041667!, 155.2084!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(650.0!, 2.0!)
        '
        'XrLabel7
        '
        Me.XrLabel7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(326.0417!, 51.04167!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(69.79164!, 23.00002!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.Text = "Customer"
        '
        'XrLabel10
        '
        Me.XrLabel10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(326.0417!, 126.0417!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(69.79168!, 23.00002!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.Text = "Leaving"
        '
        'cellPetColour
        '
        Me.cellPetColour.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPetColour.LocationFloat = New DevExpress.Utils.PointFloat(88.54166!, 101.0417!)
        Me.cellPetColour.Name = "cellPetColour"
        Me.cellPetColour.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPetColour.SizeF = New System.Drawing.SizeF(206.25!, 23.0!)
        Me.cellPetColour.StylePriority.UseFont = False
        Me.cellPetColour.Text = "cellPetColour"
        '
        'XrLabel9
        '
        Me.XrLabel9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(326.0417!, 101.0417!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(69.79166!, 23.00002!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.Text = "Arriving"
        '
        'param_bk_no
        '
        Me.param_bk_no.Description = "Booking ID"
        Me.param_bk_no.Name = "param_bk_no"
        Me.param_bk_no.Type = GetType(Integer)
        Me.param_bk_no.ValueInfo = "0"
        '
        'param_pet_no
        '
        Me.param_pet_no.Description = "Pet ID"
        Me.param_pet_no.Name = "param_pet_no"
        Me.param_pet_no.Type = GetType(Integer)
        Me.param_pet_no.ValueInfo = "0"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine5})
        Me.GroupFooter2.HeightF = 6.249999!
        Me.GroupFooter2.Level = 1
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'XrLine5
        '
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(648.9583!, 6.249999!)
        '
        'GroupHeader2
        '
        Me.GroupHeader2.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader2.HeightF = 0.0!
        Me.GroupHeader2.Level = 1
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'lblMedicationText
        '
        Me.lblMedicationText.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMedicationText.LocationFloat = New DevExpress.Utils.PointFloat(1.041667!, 160.4167!)
        Me.lblMedicationText.Multiline = True
        Me.lblMedicationText.Name = "lblMedicationText"
        Me.lblMedicationText.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMedicationText.SizeF = New System.Drawing.SizeF(650.0!, 16.66667!)
        Me.lblMedicationText.StylePriority.UseFont = False
        Me.lblMedicationText.Text = "lblMedicationText"
        '
        'XrLabel21
        '
        Me.XrLabel21.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 177.0834!)
        Me.XrLabel21.Name = "XrLabel21"
        Me.XrLabel21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel21.SizeF = New System.Drawing.SizeF(651.0417!, 22.91666!)
        '
        'XtraMedicChart
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GroupHeader1, Me.GroupFooter1, Me.PageFooter, Me.ReportHeader, Me.GroupFooter2, Me.GroupHeader2})
        Me.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.Margins = New System.Drawing.Printing.Margins(75, 75, 50, 50)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.param_bk_no, Me.param_pet_no})
        Me.Version = "18.1"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents cellLeaving As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellArriving As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellCustTelnoHome As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellCustSurname As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellPetSexAge As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents logo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBreedDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellSpecDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellPetColour As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellNight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellPM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellNoon As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellAM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellRunCode As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellRoDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents grpFooterLine As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents param_bk_no As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_pet_no As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents cellMedication As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTimestamp As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents cellRunCode1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellRoDate1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupFooter2 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblMedicationText As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel21 As DevExpress.XtraReports.UI.XRLabel
End Class
End Namespace
