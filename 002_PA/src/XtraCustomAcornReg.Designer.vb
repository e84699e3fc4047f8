Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraCustomAcornReg
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Microsoft Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Microsoft Report Designer
    'It can be modified using the Microsoft Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(XtraCustomAcornReg))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellStartDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellCustomer = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellSpecies = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellSex = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellID = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellBreed = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDOB = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellMother = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellEndDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDestination = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellCause = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.lblFooter = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.hdr1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.mainHdr1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.start_date = New DevExpress.XtraReports.Parameters.Parameter()
        Me.end_date = New DevExpress.XtraReports.Parameters.Parameter()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.h1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.h2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.h3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.h4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.h5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.h6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.h7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.h8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.h9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.h10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.h11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.h12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.h13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.h14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.h15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.h16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo2 = New DevExpress.XtraReports.UI.XRPageInfo()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.Detail.HeightF = 23.95834!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable3
        '
        Me.XrTable3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(1072.0!, 23.95834!)
        Me.XrTable3.StylePriority.UseFont = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellStartDate, Me.cellCustomer, Me.cellSpecies, Me.cellSex, Me.cellID, Me.cellBreed, Me.cellDOB, Me.cellMother, Me.cellEndDate, Me.cellDestination, Me.cellCause})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'cellStartDate
        '
        Me.cellStartDate.BackColor = System.Drawing.Color.LightGray
        Me.cellStartDate.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.cellStartDate.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cellStartDate.Multiline = True
        Me.cellStartDate.Name = "cellStartDate"
        Me.cellStartDate.Scripts.OnPreviewClick = "hdrApt_PreviewClick"
        Me.cellStartDate.StylePriority.UseBackColor = False
        Me.cellStartDate.StylePriority.UseBorders = False
        Me.cellStartDate.StylePriority.UseFont = False
        Me.cellStartDate.StylePriority.UseTextAlignment = False
        Me.cellStartDate.Tag = "run_code"
        Me.cellStartDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellStartDate.Weight = 0.339825028707313R
        '
        'cellCustomer
        '
        Me.cellCustomer.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.cellCustomer.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cellCustomer.Multiline = True
        Me.cellCustomer.Name = "cellCustomer"
        Me.cellCustomer.Scripts.OnBeforePrint = "cellCustomer_BeforePrint"
        Me.cellCustomer.Scripts.OnPreviewClick = "hdrPet_PreviewClick"
        Me.cellCustomer.StylePriority.UseBorders = False
        Me.cellCustomer.StylePriority.UseFont = False
        Me.cellCustomer.StylePriority.UseTextAlignment = False
        Me.cellCustomer.Tag = "pet_name"
        Me.cellCustomer.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellCustomer.Weight = 0.495569011222832R
        '
        'cellSpecies
        '
        Me.cellSpecies.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellSpecies.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cellSpecies.Multiline = True
        Me.cellSpecies.Name = "cellSpecies"
        Me.cellSpecies.Scripts.OnBeforePrint = "cellSpecies_BeforePrint"
        Me.cellSpecies.Scripts.OnPreviewClick = "hdrCustomer_PreviewClick"
        Me.cellSpecies.StylePriority.UseBorders = False
        Me.cellSpecies.StylePriority.UseFont = False
        Me.cellSpecies.StylePriority.UseTextAlignment = False
        Me.cellSpecies.Tag = "cust_surname"
        Me.cellSpecies.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellSpecies.Weight = 0.25045166625453R
        '
        'cellSex
        '
        Me.cellSex.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.cellSex.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cellSex.Multiline = True
        Me.cellSex.Name = "cellSex"
        Me.cellSex.Scripts.OnBeforePrint = "cellSex_BeforePrint"
        Me.cellSex.StylePriority.UseBorders = False
        Me.cellSex.StylePriority.UseFont = False
        Me.cellSex.StylePriority.UseTextAlignment = False
        Me.cellSex.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellSex.Weight = 0.2445737133439927R
        '
        'cellID
        '
        Me.cellID.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.cellID.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cellID.Multiline = True
        Me.cellID.Name = "cellID"
        Me.cellID.Scripts.OnBeforePrint = "cellID_BeforePrint"
        Me.cellID.StylePriority.UseBorders = False
        Me.cellID.StylePriority.UseFont = False
        Me.cellID.StylePriority.UseTextAlignment = False
        Me.cellID.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellID.Weight = 0.5375642552236365R
        '
        'cellBreed
        '
        Me.cellBreed.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.cellBreed.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cellBreed.Multiline = True
        Me.cellBreed.Name = "cellBreed"
        Me.cellBreed.Scripts.OnBeforePrint = "cellBreed_BeforePrint"
        Me.cellBreed.StylePriority.UseBorders = False
        Me.cellBreed.StylePriority.UseFont = False
        Me.cellBreed.StylePriority.UseTextAlignment = False
        Me.cellBreed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellBreed.Weight = 0.40912405922750134R
        '
        'cellDOB
        '
        Me.cellDOB.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.cellDOB.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cellDOB.Multiline = True
        Me.cellDOB.Name = "cellDOB"
        Me.cellDOB.Scripts.OnBeforePrint = "cellDOB_BeforePrint"
        Me.cellDOB.StylePriority.UseBorders = False
        Me.cellDOB.StylePriority.UseFont = False
        Me.cellDOB.StylePriority.UseTextAlignment = False
        Me.cellDOB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellDOB.Weight = 0.38712775659828924R
        '
        'cellMother
        '
        Me.cellMother.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.cellMother.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cellMother.Multiline = True
        Me.cellMother.Name = "cellMother"
        Me.cellMother.Scripts.OnBeforePrint = "cellMother_BeforePrint"
        Me.cellMother.StylePriority.UseBorders = False
        Me.cellMother.StylePriority.UseFont = False
        Me.cellMother.StylePriority.UseTextAlignment = False
        Me.cellMother.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellMother.Weight = 0.6221432695083449R
        '
        'cellEndDate
        '
        Me.cellEndDate.BackColor = System.Drawing.Color.LightGray
        Me.cellEndDate.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.cellEndDate.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cellEndDate.Multiline = True
        Me.cellEndDate.Name = "cellEndDate"
        Me.cellEndDate.Scripts.OnBeforePrint = "cellEndDate_BeforePrint"
        Me.cellEndDate.StylePriority.UseBackColor = False
        Me.cellEndDate.StylePriority.UseBorders = False
        Me.cellEndDate.StylePriority.UseFont = False
        Me.cellEndDate.StylePriority.UseTextAlignment = False
        Me.cellEndDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellEndDate.Weight = 0.37478302801336827R
        '
        'cellDestination
        '
        Me.cellDestination.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.cellDestination.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cellDestination.Multiline = True
        Me.cellDestination.Name = "cellDestination"
        Me.cellDestination.Scripts.OnBeforePrint = "cellDestination_BeforePrint"
        Me.cellDestination.StylePriority.UseBorders = False
        Me.cellDestination.StylePriority.UseFont = False
        Me.cellDestination.StylePriority.UseTextAlignment = False
        Me.cellDestination.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellDestination.Weight = 0.47966619119452064R
        '
        'cellCause
        '
        Me.cellCause.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.cellCause.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.cellCause.Multiline = True
        Me.cellCause.Name = "cellCause"
        Me.cellCause.Scripts.OnBeforePrint = "cellCause_BeforePrint"
        Me.cellCause.StylePriority.UseBorders = False
        Me.cellCause.StylePriority.UseFont = False
        Me.cellCause.StylePriority.UseTextAlignment = False
        Me.cellCause.Text = ChrW(13) & ChrW(10)
        Me.cellCause.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellCause.Weight = 0.3649553001086629R
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 35.41667!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 13.54167!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo2, Me.h16, Me.h15, Me.h14, Me.h13, Me.h12, Me.h11, Me.h10, Me.h9, Me.h8, Me.h7, Me.h6, Me.h5, Me.h4, Me.h3, Me.h2, Me.h1})
        Me.ReportHeader.HeightF = 765.625!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0002543131!, 10.00001!)
        Me.lblTitle.Multiline = True
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(1072.0!, 29.25!)
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Registre des entrées et sorties - 01/06/2024 au 18/07/2024"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(871.0507!, 9.999974!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(178.125!, 20.83333!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrPageInfo1.TextFormatString = "Folio {0} sur {1}"
        '
        'lblFooter
        '
        Me.lblFooter.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblFooter.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 9.999974!)
        Me.lblFooter.Multiline = True
        Me.lblFooter.Name = "lblFooter"
        Me.lblFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFooter.SizeF = New System.Drawing.SizeF(606.3441!, 19.79167!)
        Me.lblFooter.StylePriority.UseFont = False
        Me.lblFooter.Text = "PENSION DU VALLON - 000000000 - Généré le 18/07/2024 "
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitle, Me.XrTable1, Me.XrTable2})
        Me.PageHeader.HeightF = 173.625!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.PrintOn = DevExpress.XtraReports.UI.PrintOnPages.NotWithReportFooter
        '
        'XrTable1
        '
        Me.XrTable1.BackColor = System.Drawing.Color.LightGray
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 73.62502!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1072.0!, 100.0!)
        Me.XrTable1.StylePriority.UseBackColor = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.hdr1, Me.hdr2, Me.hdr3, Me.hdr4, Me.hdr5, Me.hdr6, Me.hdr7, Me.hdr8, Me.hdr9, Me.hdr10, Me.hdr11})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'hdr1
        '
        Me.hdr1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hdr1.Multiline = True
        Me.hdr1.Name = "hdr1"
        Me.hdr1.StylePriority.UseBorders = False
        Me.hdr1.StylePriority.UseTextAlignment = False
        Me.hdr1.Tag = "run_code"
        Me.hdr1.Text = "Date" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "d'entrée"
        Me.hdr1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.hdr1.Weight = 0.33982500477938227R
        '
        'hdr2
        '
        Me.hdr2.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hdr2.Multiline = True
        Me.hdr2.Name = "hdr2"
        Me.hdr2.Scripts.OnPreviewClick = "hdrPet_PreviewClick"
        Me.hdr2.StylePriority.UseBorders = False
        Me.hdr2.StylePriority.UseTextAlignment = False
        Me.hdr2.Tag = "pet_name"
        Me.hdr2.Text = "Provenance" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(nom, qualité et" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "adresse du" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "pro" &
    "priétaire de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "l'animal)"
        Me.hdr2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.hdr2.Weight = 0.49556901226763167R
        '
        'hdr3
        '
        Me.hdr3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr3.Multiline = True
        Me.hdr3.Name = "hdr3"
        Me.hdr3.Scripts.OnPreviewClick = "hdrCustomer_PreviewClick"
        Me.hdr3.StylePriority.UseBorders = False
        Me.hdr3.StylePriority.UseTextAlignment = False
        Me.hdr3.Tag = "cust_surname"
        Me.hdr3.Text = "Espèce"
        Me.hdr3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.hdr3.Weight = 0.2504516733938611R
        '
        'hdr4
        '
        Me.hdr4.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hdr4.Multiline = True
        Me.hdr4.Name = "hdr4"
        Me.hdr4.Scripts.OnPreviewClick = "hdrIn_PreviewClick"
        Me.hdr4.StylePriority.UseBorders = False
        Me.hdr4.StylePriority.UseTextAlignment = False
        Me.hdr4.Text = "Sexe"
        Me.hdr4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.hdr4.Weight = 0.24457369187671973R
        '
        'hdr5
        '
        Me.hdr5.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hdr5.Multiline = True
        Me.hdr5.Name = "hdr5"
        Me.hdr5.StylePriority.UseBorders = False
        Me.hdr5.StylePriority.UseTextAlignment = False
        Me.hdr5.Text = "Numéro" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "d'identification" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Nom)"
        Me.hdr5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.hdr5.Weight = 0.5375642189280487R
        '
        'hdr6
        '
        Me.hdr6.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hdr6.Multiline = True
        Me.hdr6.Name = "hdr6"
        Me.hdr6.Scripts.OnBeforePrint = "hdrTotalUnits_BeforePrint"
        Me.hdr6.StylePriority.UseBorders = False
        Me.hdr6.StylePriority.UseTextAlignment = False
        Me.hdr6.Text = "Description" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Race, robe," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "poils, taille," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "signe" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "particuliers"
        Me.hdr6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.hdr6.Weight = 0.40912401930678666R
        '
        'hdr7
        '
        Me.hdr7.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hdr7.Multiline = True
        Me.hdr7.Name = "hdr7"
        Me.hdr7.Scripts.OnBeforePrint = "hdrServices_BeforePrint"
        Me.hdr7.StylePriority.UseBorders = False
        Me.hdr7.StylePriority.UseTextAlignment = False
        Me.hdr7.Text = "Date de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "naissance" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ou âge"
        Me.hdr7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.hdr7.Weight = 0.3871277563589581R
        '
        'hdr8
        '
        Me.hdr8.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hdr8.Multiline = True
        Me.hdr8.Name = "hdr8"
        Me.hdr8.Scripts.OnPreviewClick = "hdrTotal_PreviewClick"
        Me.hdr8.StylePriority.UseBorders = False
        Me.hdr8.StylePriority.UseTextAlignment = False
        Me.hdr8.Text = "Pour chaque" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "naissance dans" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "l'établissement n°" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "d'identification de la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mère ou" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "signalement"
        Me.hdr8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.hdr8.Weight = 0.6221432536663427R
        '
        'hdr9
        '
        Me.hdr9.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hdr9.Multiline = True
        Me.hdr9.Name = "hdr9"
        Me.hdr9.Scripts.OnPreviewClick = "hdrUnpaid_PreviewClick"
        Me.hdr9.StylePriority.UseBorders = False
        Me.hdr9.StylePriority.UseTextAlignment = False
        Me.hdr9.Text = "Date de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sortie ou" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mort"
        Me.hdr9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.hdr9.Weight = 0.3747830171911509R
        '
        'hdr10
        '
        Me.hdr10.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hdr10.Multiline = True
        Me.hdr10.Name = "hdr10"
        Me.hdr10.StylePriority.UseBorders = False
        Me.hdr10.StylePriority.UseTextAlignment = False
        Me.hdr10.Text = "Destination" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(nom, qualité" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "adresse du" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "proprié" &
    "taire de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "l'animal)"
        Me.hdr10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.hdr10.Weight = 0.47966619978586006R
        '
        'hdr11
        '
        Me.hdr11.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.hdr11.Multiline = True
        Me.hdr11.Name = "hdr11"
        Me.hdr11.StylePriority.UseBorders = False
        Me.hdr11.StylePriority.UseTextAlignment = False
        Me.hdr11.Text = "Cause" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mort de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "l'animal"
        Me.hdr11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.hdr11.Weight = 0.3649551854768568R
        '
        'XrTable2
        '
        Me.XrTable2.BackColor = System.Drawing.Color.LightGray
        Me.XrTable2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 49.66669!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1072.0!, 23.95834!)
        Me.XrTable2.StylePriority.UseBackColor = False
        Me.XrTable2.StylePriority.UseFont = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.mainHdr1, Me.XrTableCell10, Me.XrTableCell11})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'mainHdr1
        '
        Me.mainHdr1.BackColor = System.Drawing.Color.LightGray
        Me.mainHdr1.BorderColor = System.Drawing.Color.Black
        Me.mainHdr1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.mainHdr1.Name = "mainHdr1"
        Me.mainHdr1.Scripts.OnBeforePrint = "hdrPetName_BeforePrint"
        Me.mainHdr1.Scripts.OnPreviewClick = "hdrApt_PreviewClick"
        Me.mainHdr1.StylePriority.UseBackColor = False
        Me.mainHdr1.StylePriority.UseBorderColor = False
        Me.mainHdr1.StylePriority.UseBorders = False
        Me.mainHdr1.StylePriority.UseTextAlignment = False
        Me.mainHdr1.Tag = "run_code"
        Me.mainHdr1.Text = "ENTRÉE"
        Me.mainHdr1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.mainHdr1.Weight = 0.7834617318945529R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.BackColor = System.Drawing.Color.LightGray
        Me.XrTableCell10.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Scripts.OnPreviewClick = "hdrUnpaid_PreviewClick"
        Me.XrTableCell10.StylePriority.UseBackColor = False
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        Me.XrTableCell10.Text = "ANIMAL"
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell10.Weight = 2.298616183629258R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.BackColor = System.Drawing.Color.LightGray
        Me.XrTableCell11.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.StylePriority.UseBackColor = False
        Me.XrTableCell11.StylePriority.UseBorders = False
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        Me.XrTableCell11.Text = "SORTIE"
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell11.Weight = 1.1435991967098145R
        '
        'start_date
        '
        Me.start_date.Description = "Start Date"
        Me.start_date.Name = "start_date"
        Me.start_date.Type = GetType(Date)
        '
        'end_date
        '
        Me.end_date.Description = "End Date"
        Me.end_date.Name = "end_date"
        Me.end_date.Type = GetType(Date)
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.lblFooter})
        Me.PageFooter.HeightF = 40.625!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.PrintOn = DevExpress.XtraReports.UI.PrintOnPages.NotWithReportFooter
        '
        'h1
        '
        Me.h1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.00001!)
        Me.h1.Multiline = True
        Me.h1.Name = "h1"
        Me.h1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.h1.SizeF = New System.Drawing.SizeF(1072.0!, 44.87498!)
        Me.h1.StylePriority.UseFont = False
        Me.h1.StylePriority.UseTextAlignment = False
        Me.h1.Text = "Registre des entrées et sorties de chiens ou de chats"
        Me.h1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'h2
        '
        Me.h2.BackColor = System.Drawing.Color.LightGray
        Me.h2.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.h2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h2.LocationFloat = New DevExpress.Utils.PointFloat(0.0002543131!, 67.70834!)
        Me.h2.Multiline = True
        Me.h2.Name = "h2"
        Me.h2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.h2.SizeF = New System.Drawing.SizeF(1072.0!, 67.79163!)
        Me.h2.StylePriority.UseBackColor = False
        Me.h2.StylePriority.UseBorders = False
        Me.h2.StylePriority.UseFont = False
        Me.h2.StylePriority.UseTextAlignment = False
        Me.h2.Text = "IDENTIFICATION DE L'ETABLISSEMENT"
        Me.h2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'h3
        '
        Me.h3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.h3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h3.LocationFloat = New DevExpress.Utils.PointFloat(0.0002543131!, 135.5!)
        Me.h3.Multiline = True
        Me.h3.Name = "h3"
        Me.h3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 10, 0, 100.0!)
        Me.h3.SizeF = New System.Drawing.SizeF(1072.0!, 121.9583!)
        Me.h3.StylePriority.UseBorders = False
        Me.h3.StylePriority.UseFont = False
        Me.h3.StylePriority.UsePadding = False
        Me.h3.StylePriority.UseTextAlignment = False
        Me.h3.Text = "Noms et prénoms ou dénomination : PENSION DU VALLON" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Adresse : 12 Chem" &
    "in Fictif" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "00000 Villefictive" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "France"
        Me.h3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'h4
        '
        Me.h4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.h4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 257.4583!)
        Me.h4.Multiline = True
        Me.h4.Name = "h4"
        Me.h4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 10, 0, 100.0!)
        Me.h4.SizeF = New System.Drawing.SizeF(1072.0!, 50.0!)
        Me.h4.StylePriority.UseBorders = False
        Me.h4.StylePriority.UseFont = False
        Me.h4.StylePriority.UsePadding = False
        Me.h4.StylePriority.UseTextAlignment = False
        Me.h4.Text = "Noms et prénoms de l'exploitant : Jeanne DUPONT"
        Me.h4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'h5
        '
        Me.h5.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.h5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 307.4583!)
        Me.h5.Multiline = True
        Me.h5.Name = "h5"
        Me.h5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 10, 0, 100.0!)
        Me.h5.SizeF = New System.Drawing.SizeF(725.0302!, 50.0!)
        Me.h5.StylePriority.UseBorders = False
        Me.h5.StylePriority.UseFont = False
        Me.h5.StylePriority.UsePadding = False
        Me.h5.StylePriority.UseTextAlignment = False
        Me.h5.Text = "N° SIRET : 000000000 "
        Me.h5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'h6
        '
        Me.h6.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.h6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h6.LocationFloat = New DevExpress.Utils.PointFloat(725.0302!, 307.4583!)
        Me.h6.Multiline = True
        Me.h6.Name = "h6"
        Me.h6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 10, 0, 100.0!)
        Me.h6.SizeF = New System.Drawing.SizeF(346.9696!, 50.0!)
        Me.h6.StylePriority.UseBorders = False
        Me.h6.StylePriority.UseFont = False
        Me.h6.StylePriority.UsePadding = False
        Me.h6.StylePriority.UseTextAlignment = False
        Me.h6.Text = "Code A.P.E. : 96.09Z"
        Me.h6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'h7
        '
        Me.h7.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.h7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h7.LocationFloat = New DevExpress.Utils.PointFloat(0.0002543131!, 357.4583!)
        Me.h7.Multiline = True
        Me.h7.Name = "h7"
        Me.h7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 10, 0, 100.0!)
        Me.h7.SizeF = New System.Drawing.SizeF(1072.0!, 50.0!)
        Me.h7.StylePriority.UseBorders = False
        Me.h7.StylePriority.UseFont = False
        Me.h7.StylePriority.UsePadding = False
        Me.h7.StylePriority.UseTextAlignment = False
        Me.h7.Text = "Capacité maximale d'hébergement : 34 chats & 22 chiens"
        Me.h7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'h8
        '
        Me.h8.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.h8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 407.4583!)
        Me.h8.Multiline = True
        Me.h8.Name = "h8"
        Me.h8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 10, 0, 100.0!)
        Me.h8.SizeF = New System.Drawing.SizeF(1072.0!, 50.0!)
        Me.h8.StylePriority.UseBorders = False
        Me.h8.StylePriority.UseFont = False
        Me.h8.StylePriority.UsePadding = False
        Me.h8.StylePriority.UseTextAlignment = False
        Me.h8.Text = "Date du récépissé de la déclaration adressée au Préfet (Services Vétérinaires) : " &
    "31/03/2008"
        Me.h8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'h9
        '
        Me.h9.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.h9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h9.LocationFloat = New DevExpress.Utils.PointFloat(0.0002543131!, 475.2499!)
        Me.h9.Multiline = True
        Me.h9.Name = "h9"
        Me.h9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 10, 0, 100.0!)
        Me.h9.SizeF = New System.Drawing.SizeF(531.375!, 50.0!)
        Me.h9.StylePriority.UseBorders = False
        Me.h9.StylePriority.UseFont = False
        Me.h9.StylePriority.UsePadding = False
        Me.h9.StylePriority.UseTextAlignment = False
        Me.h9.Text = "Registre ouvert le : 01/06/2024"
        Me.h9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'h10
        '
        Me.h10.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.h10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h10.LocationFloat = New DevExpress.Utils.PointFloat(0.0002543131!, 525.2499!)
        Me.h10.Multiline = True
        Me.h10.Name = "h10"
        Me.h10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 10, 0, 100.0!)
        Me.h10.SizeF = New System.Drawing.SizeF(531.375!, 50.0!)
        Me.h10.StylePriority.UseBorders = False
        Me.h10.StylePriority.UseFont = False
        Me.h10.StylePriority.UsePadding = False
        Me.h10.StylePriority.UseTextAlignment = False
        Me.h10.Text = "Registre ouvert le : 01/06/2024"
        Me.h10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'h11
        '
        Me.h11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h11.LocationFloat = New DevExpress.Utils.PointFloat(692.7087!, 475.2499!)
        Me.h11.Multiline = True
        Me.h11.Name = "h11"
        Me.h11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.h11.SizeF = New System.Drawing.SizeF(379.2917!, 29.25!)
        Me.h11.StylePriority.UseFont = False
        Me.h11.StylePriority.UseTextAlignment = False
        Me.h11.Text = "A, Villefictive"
        Me.h11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'h12
        '
        Me.h12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h12.LocationFloat = New DevExpress.Utils.PointFloat(692.7087!, 525.2499!)
        Me.h12.Multiline = True
        Me.h12.Name = "h12"
        Me.h12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.h12.SizeF = New System.Drawing.SizeF(379.2917!, 29.25!)
        Me.h12.StylePriority.UseFont = False
        Me.h12.StylePriority.UseTextAlignment = False
        Me.h12.Text = "Le 01/06/2024"
        Me.h12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'h13
        '
        Me.h13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h13.LocationFloat = New DevExpress.Utils.PointFloat(0.0002543131!, 596.7082!)
        Me.h13.Multiline = True
        Me.h13.Name = "h13"
        Me.h13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.h13.SizeF = New System.Drawing.SizeF(379.2917!, 55.29163!)
        Me.h13.StylePriority.UseFont = False
        Me.h13.StylePriority.UseTextAlignment = False
        Me.h13.Text = "Ce registre doit être conservé 3 années" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "à compter de la dern" &
    "ière inscription"
        Me.h13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'h14
        '
        Me.h14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h14.LocationFloat = New DevExpress.Utils.PointFloat(692.7087!, 581.0832!)
        Me.h14.Multiline = True
        Me.h14.Name = "h14"
        Me.h14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.h14.SizeF = New System.Drawing.SizeF(379.2918!, 70.91656!)
        Me.h14.StylePriority.UseFont = False
        Me.h14.StylePriority.UseTextAlignment = False
        Me.h14.Text = "Signature de l'exploitant et" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cachet de l'étalissement"
        Me.h14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'h15
        '
        Me.h15.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h15.LocationFloat = New DevExpress.Utils.PointFloat(0.0002543131!, 702.5415!)
        Me.h15.Multiline = True
        Me.h15.Name = "h15"
        Me.h15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.h15.SizeF = New System.Drawing.SizeF(258.3403!, 25.08325!)
        Me.h15.StylePriority.UseFont = False
        Me.h15.StylePriority.UseTextAlignment = False
        Me.h15.Text = "Le présent registre est folioté de 2 à "
        Me.h15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'h16
        '
        Me.h16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.h16.LocationFloat = New DevExpress.Utils.PointFloat(0.0002543131!, 727.6248!)
        Me.h16.Multiline = True
        Me.h16.Name = "h16"
        Me.h16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.h16.SizeF = New System.Drawing.SizeF(1072.0!, 36.95856!)
        Me.h16.StylePriority.UseFont = False
        Me.h16.StylePriority.UseTextAlignment = False
        Me.h16.Text = resources.GetString("h16.Text")
        Me.h16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrPageInfo2
        '
        Me.XrPageInfo2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo2.LocationFloat = New DevExpress.Utils.PointFloat(247.9239!, 702.5415!)
        Me.XrPageInfo2.Name = "XrPageInfo2"
        Me.XrPageInfo2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrPageInfo2.PageInfo = DevExpress.XtraPrinting.PageInfo.Total
        Me.XrPageInfo2.SizeF = New System.Drawing.SizeF(110.4167!, 25.08325!)
        Me.XrPageInfo2.StylePriority.UseFont = False
        '
        'XtraCustomAcornReg
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.PageFooter})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(48, 49, 35, 14)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.start_date, Me.end_date})
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Scripts.OnAfterPrint = "XtraCustomAcornRegister_AfterPrint"
        Me.Scripts.OnBeforePrint = "XtraCustomAcornRegister_BeforePrint"
        Me.Scripts.OnParametersRequestBeforeShow = "XtraCustomAcornRegister_ParametersRequestBeforeShow"
        Me.Scripts.OnParametersRequestSubmit = "XtraCustomAcornRegister_ParametersRequestSubmit"
        Me.ScriptsSource = resources.GetString("$this.ScriptsSource")
        Me.Version = "18.1"
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents mainHdr1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents hdr1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellStartDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellCustomer As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellSpecies As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellSex As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellID As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBreed As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDOB As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMother As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellEndDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDestination As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellCause As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblFooter As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents start_date As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents end_date As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents h16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents h15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents h14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents h13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents h12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents h11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents h10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents h9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents h8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents h7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents h6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents h5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents h4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents h3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents h2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents h1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo2 As DevExpress.XtraReports.UI.XRPageInfo
End Class
End Namespace
