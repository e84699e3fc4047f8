Imports DevExpress.XtraReports.UI

Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraCustomK9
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
    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Dim xrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
    Dim xrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(XtraCustomK9))
    Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
    Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
    Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
    Me.cellCustNo = New DevExpress.XtraReports.UI.XRTableCell()
    Me.cellCustForename = New DevExpress.XtraReports.UI.XRTableCell()
    Me.cellCustSurname = New DevExpress.XtraReports.UI.XRTableCell()
    Me.cellSuburb = New DevExpress.XtraReports.UI.XRTableCell()
    Me.cellPetName = New DevExpress.XtraReports.UI.XRTableCell()
    Me.cellFirstVisit = New DevExpress.XtraReports.UI.XRTableCell()
    Me.cellBookings = New DevExpress.XtraReports.UI.XRTableCell()
    Me.cellYTD = New DevExpress.XtraReports.UI.XRTableCell()
    Me.cellHowDidTheyFindUs = New DevExpress.XtraReports.UI.XRTableCell()
    Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
    Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
    Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
    Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
    Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
    Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
    Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
    Me.start_date = New DevExpress.XtraReports.Parameters.Parameter()
    Me.end_date = New DevExpress.XtraReports.Parameters.Parameter()
    Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
    Me.cellTotalCount = New DevExpress.XtraReports.UI.XRLabel()
    Me.cellTotalSpend = New DevExpress.XtraReports.UI.XRLabel()
    CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
    '
    'Detail
    '
    Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
    Me.Detail.HeightF = 28.54169!
    Me.Detail.Name = "Detail"
    Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'XrTable2
    '
    Me.XrTable2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
    Me.XrTable2.Name = "XrTable2"
    Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
    Me.XrTable2.SizeF = New System.Drawing.SizeF(747.9999!, 26.875!)
    Me.XrTable2.StylePriority.UseFont = false
    '
    'XrTableRow2
    '
    Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellCustNo, Me.cellCustForename, Me.cellCustSurname, Me.cellSuburb, Me.cellPetName, Me.cellFirstVisit, Me.cellBookings, Me.cellYTD, Me.cellHowDidTheyFindUs})
    Me.XrTableRow2.Name = "XrTableRow2"
    Me.XrTableRow2.Weight = 1.0R
    '
    'cellCustNo
    '
    Me.cellCustNo.Name = "cellCustNo"
    Me.cellCustNo.StylePriority.UseTextAlignment = false
    Me.cellCustNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    Me.cellCustNo.Weight = 0.68749999999999989R
    '
    'cellCustForename
    '
    Me.cellCustForename.Name = "cellCustForename"
    Me.cellCustForename.StylePriority.UseTextAlignment = false
    Me.cellCustForename.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    Me.cellCustForename.Weight = 0.90624999999999989R
    '
    'cellCustSurname
    '
    Me.cellCustSurname.Name = "cellCustSurname"
    Me.cellCustSurname.StylePriority.UseTextAlignment = false
    Me.cellCustSurname.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    Me.cellCustSurname.Weight = 1.0054165649414063R
    '
    'cellSuburb
    '
    Me.cellSuburb.Name = "cellSuburb"
    Me.cellSuburb.StylePriority.UseTextAlignment = false
    Me.cellSuburb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    Me.cellSuburb.Weight = 0.94541664123535156R
    '
    'cellPetName
    '
    Me.cellPetName.Name = "cellPetName"
    Me.cellPetName.Scripts.OnBeforePrint = "cellPetName_BeforePrint"
    Me.cellPetName.StylePriority.UseTextAlignment = false
    Me.cellPetName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    Me.cellPetName.Weight = 0.97666656494140619R
    '
    'cellFirstVisit
    '
    Me.cellFirstVisit.Name = "cellFirstVisit"
    Me.cellFirstVisit.StylePriority.UseTextAlignment = false
    Me.cellFirstVisit.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    Me.cellFirstVisit.Weight = 0.76833282470703123R
    '
    'cellBookings
    '
    Me.cellBookings.Name = "cellBookings"
    Me.cellBookings.StylePriority.UseTextAlignment = false
    Me.cellBookings.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    Me.cellBookings.Weight = 0.63291687011718742R
    '
    'cellYTD
    '
    Me.cellYTD.Name = "cellYTD"
    Me.cellYTD.StylePriority.UseTextAlignment = false
    Me.cellYTD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    Me.cellYTD.Weight = 0.57041687011718738R
    '
    'cellHowDidTheyFindUs
    '
    Me.cellHowDidTheyFindUs.Name = "cellHowDidTheyFindUs"
    Me.cellHowDidTheyFindUs.StylePriority.UseTextAlignment = false
    Me.cellHowDidTheyFindUs.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    Me.cellHowDidTheyFindUs.Weight = 0.98708305358886727R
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
    Me.BottomMargin.HeightF = 42.0!
    Me.BottomMargin.Name = "BottomMargin"
    Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
    Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
    '
    'PageHeader
    '
    Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitle, Me.XrTable1})
    Me.PageHeader.HeightF = 76.875!
    Me.PageHeader.Name = "PageHeader"
    '
    'lblTitle
    '
    Me.lblTitle.BackColor = System.Drawing.Color.Silver
    Me.lblTitle.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
    Me.lblTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
    Me.lblTitle.Name = "lblTitle"
    Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.lblTitle.SizeF = New System.Drawing.SizeF(748.0!, 29.99999!)
    Me.lblTitle.StylePriority.UseBackColor = false
    Me.lblTitle.StylePriority.UseBorders = false
    Me.lblTitle.StylePriority.UseFont = false
    Me.lblTitle.StylePriority.UseTextAlignment = false
    Me.lblTitle.Text = "Northside Dog Club - Customer Spend"
    Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
    '
    'XrTable1
    '
    Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(3.178914E-05!, 39.99999!)
    Me.XrTable1.Name = "XrTable1"
    Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
    Me.XrTable1.SizeF = New System.Drawing.SizeF(747.9999!, 36.87501!)
    Me.XrTable1.StylePriority.UseFont = false
    '
    'XrTableRow1
    '
    Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell6, Me.XrTableCell9, Me.XrTableCell4, Me.XrTableCell8, Me.XrTableCell5, Me.XrTableCell7})
    Me.XrTableRow1.Name = "XrTableRow1"
    Me.XrTableRow1.Weight = 1.0R
    '
    'XrTableCell1
    '
    Me.XrTableCell1.Name = "XrTableCell1"
    Me.XrTableCell1.StylePriority.UseTextAlignment = false
    Me.XrTableCell1.Text = "Cust ID"
    Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    Me.XrTableCell1.Weight = 0.68749999999999989R
    '
    'XrTableCell2
    '
    Me.XrTableCell2.Name = "XrTableCell2"
    Me.XrTableCell2.Text = "Forename"
    Me.XrTableCell2.Weight = 0.90624999999999989R
    '
    'XrTableCell3
    '
    Me.XrTableCell3.Name = "XrTableCell3"
    Me.XrTableCell3.Text = "Surname"
    Me.XrTableCell3.Weight = 1.0054165649414063R
    '
    'XrTableCell6
    '
    Me.XrTableCell6.Name = "XrTableCell6"
    Me.XrTableCell6.Text = "Suburb"
    Me.XrTableCell6.Weight = 0.94541664123535156R
    '
    'XrTableCell9
    '
    Me.XrTableCell9.Name = "XrTableCell9"
    Me.XrTableCell9.Text = "Pet"
    Me.XrTableCell9.Weight = 0.97666656494140619R
    '
    'XrTableCell4
    '
    Me.XrTableCell4.Name = "XrTableCell4"
    Me.XrTableCell4.Text = "1st Visit"
    Me.XrTableCell4.Weight = 0.76833282470703123R
    '
    'XrTableCell8
    '
    Me.XrTableCell8.Name = "XrTableCell8"
    Me.XrTableCell8.StylePriority.UseTextAlignment = false
    Me.XrTableCell8.Text = "Bookings"
    Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    Me.XrTableCell8.Weight = 0.63291687011718742R
    '
    'XrTableCell5
    '
    Me.XrTableCell5.Name = "XrTableCell5"
    Me.XrTableCell5.StylePriority.UseTextAlignment = false
    Me.XrTableCell5.Text = "YTD Spend"
    Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    Me.XrTableCell5.Weight = 0.57041687011718738R
    '
    'XrTableCell7
    '
    Me.XrTableCell7.Name = "XrTableCell7"
    Me.XrTableCell7.Text = "How did they find us"
    Me.XrTableCell7.Weight = 0.98708305358886727R
    '
    'start_date
    '
    Me.start_date.Description = "Start Date"
    Me.start_date.Name = "start_date"
    Me.start_date.Type = GetType(Date)
    Me.start_date.ValueInfo = "06/01/2016 09:39:10"
    '
    'end_date
    '
    Me.end_date.Description = "End Date"
    Me.end_date.Name = "end_date"
    Me.end_date.Type = GetType(Date)
    Me.end_date.ValueInfo = "06/01/2016 09:39:10"
    '
    'GroupFooter1
    '
    Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellTotalSpend, Me.cellTotalCount})
    Me.GroupFooter1.HeightF = 32.99999!
    Me.GroupFooter1.Name = "GroupFooter1"
    '
    'cellTotalCount
    '
    Me.cellTotalCount.Borders = DevExpress.XtraPrinting.BorderSide.Top
    Me.cellTotalCount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cellTotalCount.LocationFloat = New DevExpress.Utils.PointFloat(541.4581!, 10.00001!)
    Me.cellTotalCount.Name = "cellTotalCount"
    Me.cellTotalCount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.cellTotalCount.SizeF = New System.Drawing.SizeF(45.0!, 22.99998!)
    Me.cellTotalCount.StylePriority.UseBorders = false
    Me.cellTotalCount.StylePriority.UseFont = false
    Me.cellTotalCount.StylePriority.UseTextAlignment = false
    xrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
    Me.cellTotalCount.Summary = xrSummary2
    Me.cellTotalCount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    '
    'cellTotalSpend
    '
    Me.cellTotalSpend.Borders = DevExpress.XtraPrinting.BorderSide.Top
    Me.cellTotalSpend.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cellTotalSpend.LocationFloat = New DevExpress.Utils.PointFloat(586.4581!, 10.00001!)
    Me.cellTotalSpend.Name = "cellTotalSpend"
    Me.cellTotalSpend.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
    Me.cellTotalSpend.SizeF = New System.Drawing.SizeF(79.95831!, 22.99998!)
    Me.cellTotalSpend.StylePriority.UseBorders = false
    Me.cellTotalSpend.StylePriority.UseFont = false
    Me.cellTotalSpend.StylePriority.UseTextAlignment = false
    xrSummary1.FormatString = "{0:c}"
    xrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
    Me.cellTotalSpend.Summary = xrSummary1
    Me.cellTotalSpend.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
    '
    'XtraCustomK9
    '
    Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.GroupFooter1})
    Me.Margins = New System.Drawing.Printing.Margins(42, 30, 33, 42)
    Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.start_date, Me.end_date})
    Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
    Me.Scripts.OnAfterPrint = "XtraCustomK9_AfterPrint"
    Me.Scripts.OnBeforePrint = "XtraCustomK9_BeforePrint"
    Me.Scripts.OnParametersRequestBeforeShow = "XtraCustomK9_ParametersRequestBeforeShow"
    Me.Scripts.OnParametersRequestSubmit = "XtraCustomK9_ParametersRequestSubmit"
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
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellCustNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellCustForename As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellCustSurname As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellSuburb As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPetName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellFirstVisit As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBookings As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellYTD As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellHowDidTheyFindUs As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents start_date As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents end_date As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents cellTotalSpend As DevExpress.XtraReports.UI.XRLabel
  Friend WithEvents cellTotalCount As XRLabel
End Class
End Namespace
