Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraRunOverload
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Report Designer
    ' It can be modified using the Report Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellSpecies = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellRun = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellBkNo1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellCust1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPet1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellBkNo2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellCust2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPet2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.logo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.hDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hSpecies = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hRun = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hBkNo1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hCust1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hPet1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hBkNo2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hCust2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hPet2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.lblTimestamp = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.param_start_date = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_end_date = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_cust_no = New DevExpress.XtraReports.Parameters.Parameter()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.HeightF = 22.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1000.0!, 20.0!)
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UsePadding = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellDate, Me.cellSpecies, Me.cellRun, Me.cellBkNo1, Me.cellCust1, Me.cellPet1, Me.cellBkNo2, Me.cellCust2, Me.cellPet2})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'cellDate
        '
        Me.cellDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ro_date", "{0:d}")})
        Me.cellDate.Multiline = True
        Me.cellDate.Name = "cellDate"
        Me.cellDate.Text = "ro_date"
        Me.cellDate.Weight = 0.8R
        '
        'cellSpecies
        '
        Me.cellSpecies.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "spec_desc")})
        Me.cellSpecies.Multiline = True
        Me.cellSpecies.Name = "cellSpecies"
        Me.cellSpecies.Text = "spec_desc"
        Me.cellSpecies.Weight = 0.8R
        '
        'cellRun
        '
        Me.cellRun.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "run_code")})
        Me.cellRun.Multiline = True
        Me.cellRun.Name = "cellRun"
        Me.cellRun.Text = "run_code"
        Me.cellRun.Weight = 0.7R
        '
        'cellBkNo1
        '
        Me.cellBkNo1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bk_no1")})
        Me.cellBkNo1.Multiline = True
        Me.cellBkNo1.Name = "cellBkNo1"
        Me.cellBkNo1.Text = "bk_no1"
        Me.cellBkNo1.Weight = 0.6R
        '
        'cellCust1
        '
        Me.cellCust1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cust_surname1")})
        Me.cellCust1.Multiline = True
        Me.cellCust1.Name = "cellCust1"
        Me.cellCust1.Text = "cust_surname1"
        Me.cellCust1.Weight = 1.0R
        '
        'cellPet1
        '
        Me.cellPet1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "pet_name1")})
        Me.cellPet1.Multiline = True
        Me.cellPet1.Name = "cellPet1"
        Me.cellPet1.Text = "pet_name1"
        Me.cellPet1.Weight = 0.9R
        '
        'cellBkNo2
        '
        Me.cellBkNo2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bk_no2")})
        Me.cellBkNo2.Multiline = True
        Me.cellBkNo2.Name = "cellBkNo2"
        Me.cellBkNo2.Text = "bk_no2"
        Me.cellBkNo2.Weight = 0.6R
        '
        'cellCust2
        '
        Me.cellCust2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cust_surname2")})
        Me.cellCust2.Multiline = True
        Me.cellCust2.Name = "cellCust2"
        Me.cellCust2.Text = "cust_surname2"
        Me.cellCust2.Weight = 1.0R
        '
        'cellPet2
        '
        Me.cellPet2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "pet_name2")})
        Me.cellPet2.Multiline = True
        Me.cellPet2.Name = "cellPet2"
        Me.cellPet2.Text = "pet_name2"
        Me.cellPet2.Weight = 0.9R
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
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.logo, Me.lblTitle, Me.XrTable1})
        Me.PageHeader.HeightF = 82.5!
        Me.PageHeader.Name = "PageHeader"
        '
        'logo
        '
        Me.logo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.logo.Name = "logo"
        Me.logo.SizeF = New System.Drawing.SizeF(1000.0!, 7.2917!)
        Me.logo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.AutoSize
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Silver
        Me.lblTitle.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 25.0!)
        Me.lblTitle.Multiline = True
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(1000.0!, 30.0!)
        Me.lblTitle.StylePriority.UseBackColor = False
        Me.lblTitle.StylePriority.UseBorders = False
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Run Overload"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable1
        '
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 62.5!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1000.0!, 18.0!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UsePadding = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.hDate, Me.hSpecies, Me.hRun, Me.hBkNo1, Me.hCust1, Me.hPet1, Me.hBkNo2, Me.hCust2, Me.hPet2})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'hDate
        '
        Me.hDate.Multiline = True
        Me.hDate.Name = "hDate"
        Me.hDate.Tag = "ro_date"
        Me.hDate.Text = "Date"
        Me.hDate.Weight = 0.8R
        '
        'hSpecies
        '
        Me.hSpecies.Multiline = True
        Me.hSpecies.Name = "hSpecies"
        Me.hSpecies.Tag = "spec_desc"
        Me.hSpecies.Text = "Animal"
        Me.hSpecies.Weight = 0.8R
        '
        'hRun
        '
        Me.hRun.Multiline = True
        Me.hRun.Name = "hRun"
        Me.hRun.Tag = "run_code"
        Me.hRun.Text = "Run"
        Me.hRun.Weight = 0.7R
        '
        'hBkNo1
        '
        Me.hBkNo1.Multiline = True
        Me.hBkNo1.Name = "hBkNo1"
        Me.hBkNo1.Tag = "bk_no1"
        Me.hBkNo1.Text = "Booking"
        Me.hBkNo1.Weight = 0.6R
        '
        'hCust1
        '
        Me.hCust1.Multiline = True
        Me.hCust1.Name = "hCust1"
        Me.hCust1.Tag = "cust_surname1"
        Me.hCust1.Text = "Customer"
        Me.hCust1.Weight = 1.0R
        '
        'hPet1
        '
        Me.hPet1.Multiline = True
        Me.hPet1.Name = "hPet1"
        Me.hPet1.Tag = "pet_name1"
        Me.hPet1.Text = "Pet"
        Me.hPet1.Weight = 0.9R
        '
        'hBkNo2
        '
        Me.hBkNo2.Multiline = True
        Me.hBkNo2.Name = "hBkNo2"
        Me.hBkNo2.Tag = "bk_no2"
        Me.hBkNo2.Text = "Booking"
        Me.hBkNo2.Weight = 0.6R
        '
        'hCust2
        '
        Me.hCust2.Multiline = True
        Me.hCust2.Name = "hCust2"
        Me.hCust2.Tag = "cust_surname2"
        Me.hCust2.Text = "Customer"
        Me.hCust2.Weight = 1.0R
        '
        'hPet2
        '
        Me.hPet2.Multiline = True
        Me.hPet2.Name = "hPet2"
        Me.hPet2.Tag = "pet_name2"
        Me.hPet2.Text = "Pet"
        Me.hPet2.Weight = 0.9R
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTimestamp, Me.XrPageInfo1})
        Me.PageFooter.HeightF = 30.8333!
        Me.PageFooter.Name = "PageFooter"
        '
        'lblTimestamp
        '
        Me.lblTimestamp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimestamp.Format = "{0:dd MMMM yyyy HH:mm}"
        Me.lblTimestamp.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.0!)
        Me.lblTimestamp.Name = "lblTimestamp"
        Me.lblTimestamp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTimestamp.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.lblTimestamp.SizeF = New System.Drawing.SizeF(178.125!, 20.8333!)
        Me.lblTimestamp.StylePriority.UseFont = False
        Me.lblTimestamp.StylePriority.UseTextAlignment = False
        Me.lblTimestamp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.Format = "Page {0} of {1}"
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(821.875!, 10.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(178.125!, 20.8333!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'param_start_date
        '
        Me.param_start_date.Description = "Start Date"
        Me.param_start_date.Name = "param_start_date"
        Me.param_start_date.Type = GetType(Date)
        '
        'param_end_date
        '
        Me.param_end_date.Description = "End Date"
        Me.param_end_date.Name = "param_end_date"
        Me.param_end_date.Type = GetType(Date)
        '
        'param_cust_no
        '
        Me.param_cust_no.Description = "Customer"
        Me.param_cust_no.Name = "param_cust_no"
        Me.param_cust_no.Type = GetType(Integer)
        Me.param_cust_no.ValueInfo = "-1"
        '
        'XtraRunOverload
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.PageFooter})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.param_start_date, Me.param_end_date, Me.param_cust_no})
        Me.Version = "12.2"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellSpecies As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellRun As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBkNo1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellCust1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPet1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBkNo2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellCust2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPet2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents logo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents hDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hSpecies As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hRun As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hBkNo1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hCust1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hPet1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hBkNo2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hCust2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hPet2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents lblTimestamp As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents param_start_date As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_end_date As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_cust_no As DevExpress.XtraReports.Parameters.Parameter
End Class
End Namespace
