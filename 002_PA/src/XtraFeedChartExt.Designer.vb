Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraFeedChartExt
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Component overrides dispose to clean up the component list.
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
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellRoDate = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellRunCode = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblAM1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblAM2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblAM3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblAM4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblAM5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblAM6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblNoon1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblNoon2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblNoon3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblNoon4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblNoon5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblNoon6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblPM1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblPM2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblPM3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblPM4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblPM5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblPM6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblNight1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblNight2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblNight3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblNight4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblNight5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblNight6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel32 = New DevExpress.XtraReports.UI.XRLabel
        Me.cellBiCheckoutDate = New DevExpress.XtraReports.UI.XRLabel
        Me.cellBiCheckinDate = New DevExpress.XtraReports.UI.XRLabel
        Me.cellPetFeedNotes = New DevExpress.XtraReports.UI.XRLabel
        Me.cellPetFeedtype = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel
        Me.cellCustTelnoHome = New DevExpress.XtraReports.UI.XRLabel
        Me.cellCustSurname = New DevExpress.XtraReports.UI.XRLabel
        Me.cellAM = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel
        Me.cellPetSexAge = New DevExpress.XtraReports.UI.XRLabel
        Me.cellPM = New DevExpress.XtraReports.UI.XRLabel
        Me.cellNoon = New DevExpress.XtraReports.UI.XRLabel
        Me.cellNight = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.logo = New DevExpress.XtraReports.UI.XRPictureBox
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel
        Me.cellBreedDesc = New DevExpress.XtraReports.UI.XRLabel
        Me.cellSpecDesc = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.cellPetColour = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.cellPetNotes = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine
        Me.lblPetNotes = New DevExpress.XtraReports.UI.XRLabel
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.lblTimestamp = New DevExpress.XtraReports.UI.XRPageInfo
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.param_bk_no = New DevExpress.XtraReports.Parameters.Parameter
        Me.param_pet_no = New DevExpress.XtraReports.Parameters.Parameter
        Me.param_notes = New DevExpress.XtraReports.Parameters.Parameter
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.Detail.HeightF = 25.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable3
        '
        Me.XrTable3.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 0, 0, 0, 100.0!)
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(898.6153!, 25.0!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UsePadding = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellRoDate, Me.cellRunCode, Me.lblAM1, Me.lblAM2, Me.lblAM3, Me.lblAM4, Me.lblAM5, Me.lblAM6, Me.lblNoon1, Me.lblNoon2, Me.lblNoon3, Me.lblNoon4, Me.lblNoon5, Me.lblNoon6, Me.lblPM1, Me.lblPM2, Me.lblPM3, Me.lblPM4, Me.lblPM5, Me.lblPM6, Me.lblNight1, Me.lblNight2, Me.lblNight3, Me.lblNight4, Me.lblNight5, Me.lblNight6})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'cellRoDate
        '
        Me.cellRoDate.CanGrow = False
        Me.cellRoDate.Name = "cellRoDate"
        Me.cellRoDate.Text = "Date"
        Me.cellRoDate.Weight = 0.36803938579325178R
        '
        'cellRunCode
        '
        Me.cellRunCode.CanGrow = False
        Me.cellRunCode.Name = "cellRunCode"
        Me.cellRunCode.Text = "Run"
        Me.cellRunCode.Weight = 0.30365447131007112R
        '
        'lblAM1
        '
        Me.lblAM1.CanGrow = False
        Me.lblAM1.Name = "lblAM1"
        Me.lblAM1.StylePriority.UseTextAlignment = False
        Me.lblAM1.Text = "---"
        Me.lblAM1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblAM1.Weight = 0.066821366531914203R
        '
        'lblAM2
        '
        Me.lblAM2.CanGrow = False
        Me.lblAM2.Name = "lblAM2"
        Me.lblAM2.StylePriority.UseTextAlignment = False
        Me.lblAM2.Text = "W"
        Me.lblAM2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblAM2.Weight = 0.066821362324353896R
        '
        'lblAM3
        '
        Me.lblAM3.CanGrow = False
        Me.lblAM3.Name = "lblAM3"
        Me.lblAM3.StylePriority.UseTextAlignment = False
        Me.lblAM3.Text = "V"
        Me.lblAM3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblAM3.Weight = 0.066821364720952743R
        '
        'lblAM4
        '
        Me.lblAM4.CanGrow = False
        Me.lblAM4.Name = "lblAM4"
        Me.lblAM4.StylePriority.UseTextAlignment = False
        Me.lblAM4.Text = "F"
        Me.lblAM4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblAM4.Weight = 0.066821363958310841R
        '
        'lblAM5
        '
        Me.lblAM5.CanGrow = False
        Me.lblAM5.Name = "lblAM5"
        Me.lblAM5.StylePriority.UseTextAlignment = False
        Me.lblAM5.Text = "U"
        Me.lblAM5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblAM5.Weight = 0.066821364258021525R
        '
        'lblAM6
        '
        Me.lblAM6.CanGrow = False
        Me.lblAM6.Name = "lblAM6"
        Me.lblAM6.StylePriority.UseTextAlignment = False
        Me.lblAM6.Text = "Sig."
        Me.lblAM6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblAM6.Weight = 0.2497985116382498R
        '
        'lblNoon1
        '
        Me.lblNoon1.CanGrow = False
        Me.lblNoon1.Name = "lblNoon1"
        Me.lblNoon1.StylePriority.UseTextAlignment = False
        Me.lblNoon1.Text = "F"
        Me.lblNoon1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblNoon1.Weight = 0.066821364094538916R
        '
        'lblNoon2
        '
        Me.lblNoon2.CanGrow = False
        Me.lblNoon2.Name = "lblNoon2"
        Me.lblNoon2.StylePriority.UseTextAlignment = False
        Me.lblNoon2.Text = "W"
        Me.lblNoon2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblNoon2.Weight = 0.066821369568416889R
        '
        'lblNoon3
        '
        Me.lblNoon3.CanGrow = False
        Me.lblNoon3.Name = "lblNoon3"
        Me.lblNoon3.StylePriority.UseTextAlignment = False
        Me.lblNoon3.Text = "V"
        Me.lblNoon3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblNoon3.Weight = 0.066821364094538903R
        '
        'lblNoon4
        '
        Me.lblNoon4.CanGrow = False
        Me.lblNoon4.Name = "lblNoon4"
        Me.lblNoon4.StylePriority.UseTextAlignment = False
        Me.lblNoon4.Text = "F"
        Me.lblNoon4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblNoon4.Weight = 0.066821359471677212R
        '
        'lblNoon5
        '
        Me.lblNoon5.CanGrow = False
        Me.lblNoon5.Name = "lblNoon5"
        Me.lblNoon5.StylePriority.UseTextAlignment = False
        Me.lblNoon5.Text = "U"
        Me.lblNoon5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblNoon5.Weight = 0.066821358596817108R
        '
        'lblNoon6
        '
        Me.lblNoon6.CanGrow = False
        Me.lblNoon6.Name = "lblNoon6"
        Me.lblNoon6.StylePriority.UseTextAlignment = False
        Me.lblNoon6.Text = "Sig."
        Me.lblNoon6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblNoon6.Weight = 0.24391327357899079R
        '
        'lblPM1
        '
        Me.lblPM1.CanGrow = False
        Me.lblPM1.Name = "lblPM1"
        Me.lblPM1.StylePriority.UseTextAlignment = False
        Me.lblPM1.Text = "F"
        Me.lblPM1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblPM1.Weight = 0.066821364313254215R
        '
        'lblPM2
        '
        Me.lblPM2.CanGrow = False
        Me.lblPM2.Name = "lblPM2"
        Me.lblPM2.StylePriority.UseTextAlignment = False
        Me.lblPM2.Text = "W"
        Me.lblPM2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblPM2.Weight = 0.06682136420389652R
        '
        'lblPM3
        '
        Me.lblPM3.CanGrow = False
        Me.lblPM3.Name = "lblPM3"
        Me.lblPM3.StylePriority.UseTextAlignment = False
        Me.lblPM3.Text = "V"
        Me.lblPM3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblPM3.Weight = 0.066821364149217663R
        '
        'lblPM4
        '
        Me.lblPM4.CanGrow = False
        Me.lblPM4.Name = "lblPM4"
        Me.lblPM4.StylePriority.UseTextAlignment = False
        Me.lblPM4.Text = "F"
        Me.lblPM4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblPM4.Weight = 0.066821362528732696R
        '
        'lblPM5
        '
        Me.lblPM5.CanGrow = False
        Me.lblPM5.Name = "lblPM5"
        Me.lblPM5.StylePriority.UseTextAlignment = False
        Me.lblPM5.Text = "U"
        Me.lblPM5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblPM5.Weight = 0.066821366497926759R
        '
        'lblPM6
        '
        Me.lblPM6.CanGrow = False
        Me.lblPM6.Name = "lblPM6"
        Me.lblPM6.StylePriority.UseTextAlignment = False
        Me.lblPM6.Text = "Sig."
        Me.lblPM6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblPM6.Weight = 0.25802860373019093R
        '
        'lblNight1
        '
        Me.lblNight1.CanGrow = False
        Me.lblNight1.Name = "lblNight1"
        Me.lblNight1.StylePriority.UseTextAlignment = False
        Me.lblNight1.Text = "F"
        Me.lblNight1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblNight1.Weight = 0.066821364695385855R
        '
        'lblNight2
        '
        Me.lblNight2.CanGrow = False
        Me.lblNight2.Name = "lblNight2"
        Me.lblNight2.StylePriority.UseTextAlignment = False
        Me.lblNight2.Text = "W"
        Me.lblNight2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblNight2.Weight = 0.066821364394962279R
        '
        'lblNight3
        '
        Me.lblNight3.CanGrow = False
        Me.lblNight3.Name = "lblNight3"
        Me.lblNight3.StylePriority.UseTextAlignment = False
        Me.lblNight3.Text = "V"
        Me.lblNight3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblNight3.Weight = 0.066821364244750737R
        '
        'lblNight4
        '
        Me.lblNight4.CanGrow = False
        Me.lblNight4.Name = "lblNight4"
        Me.lblNight4.StylePriority.UseTextAlignment = False
        Me.lblNight4.Text = "F"
        Me.lblNight4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblNight4.Weight = 0.066821364169644785R
        '
        'lblNight5
        '
        Me.lblNight5.CanGrow = False
        Me.lblNight5.Name = "lblNight5"
        Me.lblNight5.StylePriority.UseTextAlignment = False
        Me.lblNight5.Text = "U"
        Me.lblNight5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblNight5.Weight = 0.066821364131809165R
        '
        'lblNight6
        '
        Me.lblNight6.CanGrow = False
        Me.lblNight6.Name = "lblNight6"
        Me.lblNight6.StylePriority.UseTextAlignment = False
        Me.lblNight6.Text = "SIg."
        Me.lblNight6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblNight6.Weight = 0.24247346477602283R
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 36.45833!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 37.5!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2, Me.XrLine1, Me.XrLabel33, Me.XrLabel32, Me.cellBiCheckoutDate, Me.cellBiCheckinDate, Me.cellPetFeedNotes, Me.cellPetFeedtype, Me.XrLabel17, Me.XrLabel16, Me.cellCustTelnoHome, Me.cellCustSurname, Me.cellAM, Me.XrTable1, Me.XrLabel28, Me.cellPetSexAge, Me.cellPM, Me.cellNoon, Me.cellNight, Me.XrLabel14, Me.XrLabel4, Me.XrLabel3, Me.XrLabel6, Me.XrLabel5, Me.logo, Me.lblTitle, Me.cellBreedDesc, Me.cellSpecDesc, Me.XrLabel8, Me.XrLabel13, Me.XrLabel12, Me.XrLabel15, Me.XrLabel7, Me.XrLabel10, Me.cellPetColour, Me.XrLabel9, Me.XrLine4})
        Me.GroupHeader1.HeightF = 354.6295!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(202.0833!, 308.7962!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(697.9167!, 20.83331!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell27, Me.XrTableCell28, Me.XrTableCell29, Me.XrTableCell30})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.StylePriority.UseTextAlignment = False
        Me.XrTableCell27.Text = "AM"
        Me.XrTableCell27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell27.Weight = 0.88770035032242066R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.StylePriority.UseTextAlignment = False
        Me.XrTableCell28.Text = "Noon"
        Me.XrTableCell28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell28.Weight = 0.87875341021825404R
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.StylePriority.UseTextAlignment = False
        Me.XrTableCell29.Text = "PM"
        Me.XrTableCell29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell29.Weight = 0.900212906125992R
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.StylePriority.UseTextAlignment = False
        Me.XrTableCell30.Text = "Night"
        Me.XrTableCell30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell30.Weight = 0.87830698164682553R
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 154.3333!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(898.9583!, 7.291666!)
        '
        'XrLabel33
        '
        Me.XrLabel33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(289.5833!, 267.2917!)
        Me.XrLabel33.Multiline = True
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(523.6111!, 16.04166!)
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.StylePriority.UseTextAlignment = False
        Me.XrLabel33.Text = "Faeces + Urine ; N = Normal  X = None  SL = Slighly Loose  VL = Very Loose  B = Bl" & _
            "ood  D = Dark"
        Me.XrLabel33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel32
        '
        Me.XrLabel32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel32.LocationFloat = New DevExpress.Utils.PointFloat(289.5833!, 246.8749!)
        Me.XrLabel32.Multiline = True
        Me.XrLabel32.Name = "XrLabel32"
        Me.XrLabel32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel32.SizeF = New System.Drawing.SizeF(360.4167!, 16.04163!)
        Me.XrLabel32.StylePriority.UseFont = False
        Me.XrLabel32.StylePriority.UseTextAlignment = False
        Me.XrLabel32.Text = "Food + Water : A = All  M = Most  L = Little  X = None"
        Me.XrLabel32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'cellBiCheckoutDate
        '
        Me.cellBiCheckoutDate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBiCheckoutDate.LocationFloat = New DevExpress.Utils.PointFloat(512.5!, 125.0!)
        Me.cellBiCheckoutDate.Name = "cellBiCheckoutDate"
        Me.cellBiCheckoutDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBiCheckoutDate.SizeF = New System.Drawing.SizeF(251.4583!, 23.0!)
        Me.cellBiCheckoutDate.StylePriority.UseFont = False
        Me.cellBiCheckoutDate.Text = "cellBiCheckoutDate"
        '
        'cellBiCheckinDate
        '
        Me.cellBiCheckinDate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBiCheckinDate.LocationFloat = New DevExpress.Utils.PointFloat(512.5!, 100.0!)
        Me.cellBiCheckinDate.Name = "cellBiCheckinDate"
        Me.cellBiCheckinDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBiCheckinDate.SizeF = New System.Drawing.SizeF(251.4583!, 23.0!)
        Me.cellBiCheckinDate.StylePriority.UseFont = False
        Me.cellBiCheckinDate.Text = "cellBiCheckinDate"
        '
        'cellPetFeedNotes
        '
        Me.cellPetFeedNotes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPetFeedNotes.LocationFloat = New DevExpress.Utils.PointFloat(91.66666!, 195.8333!)
        Me.cellPetFeedNotes.Multiline = True
        Me.cellPetFeedNotes.Name = "cellPetFeedNotes"
        Me.cellPetFeedNotes.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPetFeedNotes.SizeF = New System.Drawing.SizeF(279.1666!, 23.00002!)
        Me.cellPetFeedNotes.StylePriority.UseFont = False
        Me.cellPetFeedNotes.Text = "cellPetFeedNotes"
        '
        'cellPetFeedtype
        '
        Me.cellPetFeedtype.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPetFeedtype.LocationFloat = New DevExpress.Utils.PointFloat(91.66666!, 170.8333!)
        Me.cellPetFeedtype.Name = "cellPetFeedtype"
        Me.cellPetFeedtype.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPetFeedtype.SizeF = New System.Drawing.SizeF(279.1667!, 23.0!)
        Me.cellPetFeedtype.StylePriority.UseFont = False
        Me.cellPetFeedtype.Text = "cellPetFeedtype"
        '
        'XrLabel17
        '
        Me.XrLabel17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel17.LocationFloat = New DevExpress.Utils.PointFloat(675.0!, 170.8333!)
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
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(626.0417!, 170.8333!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(48.95834!, 23.00003!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "PM"
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'cellCustTelnoHome
        '
        Me.cellCustTelnoHome.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCustTelnoHome.LocationFloat = New DevExpress.Utils.PointFloat(512.5!, 75.0!)
        Me.cellCustTelnoHome.Name = "cellCustTelnoHome"
        Me.cellCustTelnoHome.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCustTelnoHome.SizeF = New System.Drawing.SizeF(251.4583!, 23.0!)
        Me.cellCustTelnoHome.StylePriority.UseFont = False
        Me.cellCustTelnoHome.Text = "cellCustTelnoHome"
        '
        'cellCustSurname
        '
        Me.cellCustSurname.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCustSurname.LocationFloat = New DevExpress.Utils.PointFloat(512.5!, 50.0!)
        Me.cellCustSurname.Name = "cellCustSurname"
        Me.cellCustSurname.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCustSurname.SizeF = New System.Drawing.SizeF(251.4583!, 23.0!)
        Me.cellCustSurname.StylePriority.UseFont = False
        Me.cellCustSurname.Text = "cellCustSurname"
        '
        'cellAM
        '
        Me.cellAM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellAM.LocationFloat = New DevExpress.Utils.PointFloat(525.0!, 195.8333!)
        Me.cellAM.Name = "cellAM"
        Me.cellAM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAM.SizeF = New System.Drawing.SizeF(48.95834!, 23.00002!)
        Me.cellAM.StylePriority.UseFont = False
        Me.cellAM.StylePriority.UseTextAlignment = False
        Me.cellAM.Text = "cellAM"
        Me.cellAM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(1.041667!, 329.6295!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 0, 0, 0, 100.0!)
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(898.6153!, 25.0!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UsePadding = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell12, Me.XrTableCell7, Me.XrTableCell8, Me.XrTableCell2, Me.XrTableCell9, Me.XrTableCell3, Me.XrTableCell10, Me.XrTableCell13, Me.XrTableCell15, Me.XrTableCell14, Me.XrTableCell11, Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell6, Me.XrTableCell16, Me.XrTableCell17, Me.XrTableCell18, Me.XrTableCell19, Me.XrTableCell20, Me.XrTableCell21, Me.XrTableCell22, Me.XrTableCell23, Me.XrTableCell24, Me.XrTableCell25, Me.XrTableCell26})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.CanGrow = False
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = "Date"
        Me.XrTableCell1.Weight = 0.36803938579325178R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.CanGrow = False
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Text = "Run"
        Me.XrTableCell12.Weight = 0.30365447131007112R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.CanGrow = False
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.StylePriority.UseTextAlignment = False
        Me.XrTableCell7.Text = "F"
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell7.Weight = 0.066821366531914203R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.CanGrow = False
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "W"
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell8.Weight = 0.066821362324353896R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.CanGrow = False
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "V"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell2.Weight = 0.066821364720952743R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.CanGrow = False
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.StylePriority.UseTextAlignment = False
        Me.XrTableCell9.Text = "F"
        Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell9.Weight = 0.066821363958310841R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.CanGrow = False
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        Me.XrTableCell3.Text = "U"
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell3.Weight = 0.066821364258021525R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.CanGrow = False
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        Me.XrTableCell10.Text = "Sig."
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell10.Weight = 0.2497985116382498R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.CanGrow = False
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.StylePriority.UseTextAlignment = False
        Me.XrTableCell13.Text = "F"
        Me.XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell13.Weight = 0.066821364094538916R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.CanGrow = False
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.StylePriority.UseTextAlignment = False
        Me.XrTableCell15.Text = "W"
        Me.XrTableCell15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell15.Weight = 0.066821369568416889R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.CanGrow = False
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.StylePriority.UseTextAlignment = False
        Me.XrTableCell14.Text = "V"
        Me.XrTableCell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell14.Weight = 0.066821364094538903R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.CanGrow = False
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        Me.XrTableCell11.Text = "F"
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell11.Weight = 0.066821359471677212R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.CanGrow = False
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.Text = "U"
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell4.Weight = 0.066821358596817108R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.CanGrow = False
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Text = "Sig."
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell5.Weight = 0.24391327357899079R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.CanGrow = False
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.Text = "F"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell6.Weight = 0.066821364313254215R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.CanGrow = False
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.StylePriority.UseTextAlignment = False
        Me.XrTableCell16.Text = "W"
        Me.XrTableCell16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell16.Weight = 0.06682136420389652R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.CanGrow = False
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.StylePriority.UseTextAlignment = False
        Me.XrTableCell17.Text = "V"
        Me.XrTableCell17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell17.Weight = 0.066821364149217663R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.CanGrow = False
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.StylePriority.UseTextAlignment = False
        Me.XrTableCell18.Text = "F"
        Me.XrTableCell18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell18.Weight = 0.066821362528732696R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.CanGrow = False
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.StylePriority.UseTextAlignment = False
        Me.XrTableCell19.Text = "U"
        Me.XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell19.Weight = 0.066821366497926759R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.CanGrow = False
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.StylePriority.UseTextAlignment = False
        Me.XrTableCell20.Text = "Sig."
        Me.XrTableCell20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell20.Weight = 0.25802860373019093R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.CanGrow = False
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.StylePriority.UseTextAlignment = False
        Me.XrTableCell21.Text = "F"
        Me.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell21.Weight = 0.066821364695385855R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.CanGrow = False
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.StylePriority.UseTextAlignment = False
        Me.XrTableCell22.Text = "W"
        Me.XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell22.Weight = 0.066821364394962279R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.CanGrow = False
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.StylePriority.UseTextAlignment = False
        Me.XrTableCell23.Text = "V"
        Me.XrTableCell23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell23.Weight = 0.066821364244750737R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.CanGrow = False
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.StylePriority.UseTextAlignment = False
        Me.XrTableCell24.Text = "F"
        Me.XrTableCell24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell24.Weight = 0.066821364169644785R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.CanGrow = False
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.StylePriority.UseTextAlignment = False
        Me.XrTableCell25.Text = "U"
        Me.XrTableCell25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell25.Weight = 0.066821364131809165R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.CanGrow = False
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.StylePriority.UseTextAlignment = False
        Me.XrTableCell26.Text = "SIg."
        Me.XrTableCell26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell26.Weight = 0.24247346477602283R
        '
        'XrLabel28
        '
        Me.XrLabel28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel28.LocationFloat = New DevExpress.Utils.PointFloat(10.0001!, 257.2916!)
        Me.XrLabel28.Multiline = True
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.SizeF = New System.Drawing.SizeF(265.0!, 16.04163!)
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = "F W V F U = Food / Water/ Vomit/ Faeces / Urine"
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'cellPetSexAge
        '
        Me.cellPetSexAge.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPetSexAge.LocationFloat = New DevExpress.Utils.PointFloat(91.66666!, 125.0!)
        Me.cellPetSexAge.Name = "cellPetSexAge"
        Me.cellPetSexAge.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPetSexAge.SizeF = New System.Drawing.SizeF(206.25!, 23.0!)
        Me.cellPetSexAge.StylePriority.UseFont = False
        Me.cellPetSexAge.Text = "cellPetSexAge"
        '
        'cellPM
        '
        Me.cellPM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPM.LocationFloat = New DevExpress.Utils.PointFloat(626.0417!, 195.8333!)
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
        Me.cellNoon.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellNoon.LocationFloat = New DevExpress.Utils.PointFloat(573.9583!, 195.8333!)
        Me.cellNoon.Name = "cellNoon"
        Me.cellNoon.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellNoon.SizeF = New System.Drawing.SizeF(52.08337!, 22.99998!)
        Me.cellNoon.StylePriority.UseFont = False
        Me.cellNoon.StylePriority.UseTextAlignment = False
        Me.cellNoon.Text = "cellNoon"
        Me.cellNoon.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'cellNight
        '
        Me.cellNight.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellNight.LocationFloat = New DevExpress.Utils.PointFloat(675.0!, 195.8333!)
        Me.cellNight.Name = "cellNight"
        Me.cellNight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellNight.SizeF = New System.Drawing.SizeF(53.125!, 23.00002!)
        Me.cellNight.StylePriority.UseFont = False
        Me.cellNight.StylePriority.UseTextAlignment = False
        Me.cellNight.Text = "cellNight"
        Me.cellNight.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel14
        '
        Me.XrLabel14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel14.LocationFloat = New DevExpress.Utils.PointFloat(525.0!, 170.8333!)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.SizeF = New System.Drawing.SizeF(48.95834!, 23.00003!)
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "AM"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel4
        '
        Me.XrLabel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 100.0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(91.66663!, 23.00002!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "Colour"
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 50.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(91.66662!, 23.00002!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "Animal"
        '
        'XrLabel6
        '
        Me.XrLabel6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 125.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(91.66663!, 23.00002!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "Sex/Age (yrs)"
        '
        'XrLabel5
        '
        Me.XrLabel5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 75.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(91.66663!, 23.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "Breed"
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
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 12.5!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(900.0!, 30.0!)
        Me.lblTitle.StylePriority.UseBackColor = False
        Me.lblTitle.StylePriority.UseBorders = False
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Feeding Chart for ..."
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellBreedDesc
        '
        Me.cellBreedDesc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBreedDesc.LocationFloat = New DevExpress.Utils.PointFloat(91.66666!, 75.0!)
        Me.cellBreedDesc.Name = "cellBreedDesc"
        Me.cellBreedDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBreedDesc.SizeF = New System.Drawing.SizeF(206.25!, 23.0!)
        Me.cellBreedDesc.StylePriority.UseFont = False
        Me.cellBreedDesc.Text = "cellBreedDesc"
        '
        'cellSpecDesc
        '
        Me.cellSpecDesc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSpecDesc.LocationFloat = New DevExpress.Utils.PointFloat(91.66666!, 50.0!)
        Me.cellSpecDesc.Name = "cellSpecDesc"
        Me.cellSpecDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSpecDesc.SizeF = New System.Drawing.SizeF(206.25!, 23.0!)
        Me.cellSpecDesc.StylePriority.UseFont = False
        Me.cellSpecDesc.Text = "cellSpecDesc"
        '
        'XrLabel8
        '
        Me.XrLabel8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(442.7083!, 75.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(69.79165!, 23.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.Text = "Phone"
        '
        'XrLabel13
        '
        Me.XrLabel13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 195.8333!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(91.66665!, 23.0!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.Text = "Feed Notes"
        '
        'XrLabel12
        '
        Me.XrLabel12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 170.8333!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(91.66663!, 23.00003!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.Text = "Feed Type"
        '
        'XrLabel15
        '
        Me.XrLabel15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(573.9583!, 170.8333!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(52.08331!, 23.00002!)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "Noon"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel7
        '
        Me.XrLabel7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(442.7083!, 50.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(69.79164!, 23.00002!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.Text = "Customer"
        '
        'XrLabel10
        '
        Me.XrLabel10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(442.7083!, 125.0!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(69.79168!, 23.00002!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.Text = "Leaving"
        '
        'cellPetColour
        '
        Me.cellPetColour.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPetColour.LocationFloat = New DevExpress.Utils.PointFloat(91.66666!, 100.0!)
        Me.cellPetColour.Name = "cellPetColour"
        Me.cellPetColour.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPetColour.SizeF = New System.Drawing.SizeF(206.25!, 23.0!)
        Me.cellPetColour.StylePriority.UseFont = False
        Me.cellPetColour.Text = "cellPetColour"
        '
        'XrLabel9
        '
        Me.XrLabel9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(442.7083!, 100.0!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(69.79166!, 23.00002!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.Text = "Arriving"
        '
        'XrLine4
        '
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 229.1666!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(898.9583!, 7.291666!)
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellPetNotes, Me.XrLine3, Me.lblPetNotes})
        Me.GroupFooter1.HeightF = 63.54167!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'cellPetNotes
        '
        Me.cellPetNotes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPetNotes.LocationFloat = New DevExpress.Utils.PointFloat(110.1563!, 31.25!)
        Me.cellPetNotes.Multiline = True
        Me.cellPetNotes.Name = "cellPetNotes"
        Me.cellPetNotes.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPetNotes.SizeF = New System.Drawing.SizeF(788.459!, 16.75002!)
        Me.cellPetNotes.StylePriority.UseFont = False
        Me.cellPetNotes.Text = "cellPetNotes"
        '
        'XrLine3
        '
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(1.041667!, 12.5!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(898.9583!, 7.291666!)
        '
        'lblPetNotes
        '
        Me.lblPetNotes.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPetNotes.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 31.25!)
        Me.lblPetNotes.Name = "lblPetNotes"
        Me.lblPetNotes.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPetNotes.SizeF = New System.Drawing.SizeF(91.66663!, 16.75002!)
        Me.lblPetNotes.StylePriority.UseFont = False
        Me.lblPetNotes.Text = "Pet Notes"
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
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(721.875!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(178.125!, 20.83333!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrPageInfo1.TextFormatString = "Page {0} of {1}"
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
        'param_notes
        '
        Me.param_notes.Description = "Show Notes"
        Me.param_notes.Name = "param_notes"
        Me.param_notes.Type = GetType(Boolean)
        Me.param_notes.ValueInfo = "True"
        '
        'XtraFeedChartExt
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GroupHeader1, Me.GroupFooter1, Me.PageFooter})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(75, 75, 36, 38)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.param_bk_no, Me.param_pet_no, Me.param_notes})
        Me.Version = "18.1"
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents cellBiCheckoutDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBiCheckinDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellPetFeedNotes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellPetFeedtype As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellCustTelnoHome As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellCustSurname As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellAM As DevExpress.XtraReports.UI.XRLabel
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
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellPetSexAge As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellPM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellNoon As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellNight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents logo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBreedDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellSpecDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellPetColour As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents lblPetNotes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel32 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellRoDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellRunCode As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblAM1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblAM2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblAM3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblAM4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblAM5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblAM6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblNoon1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblNoon2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblNoon3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblNoon4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblNoon5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblNoon6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblPM1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblPM2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblPM3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblPM4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblPM5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblPM6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblNight1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblNight2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblNight3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblNight4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblNight5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblNight6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents param_bk_no As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_pet_no As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents lblTimestamp As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents cellPetNotes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents param_notes As DevExpress.XtraReports.Parameters.Parameter
End Class
End Namespace
