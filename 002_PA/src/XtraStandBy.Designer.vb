Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraStandBy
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
        Me.cellSurname = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTelno = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellSpecies = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellNumber = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStart = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellEnd = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellRequest = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.logo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.hSurname = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hTelno = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hSpecies = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hNumber = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hStart = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hEnd = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hRequest = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.lblTimestamp = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.param_from = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_to = New DevExpress.XtraReports.Parameters.Parameter()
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
        Me.XrTable2.SizeF = New System.Drawing.SizeF(650.0!, 20.0!)
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UsePadding = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSurname, Me.cellTelno, Me.cellSpecies, Me.cellNumber, Me.cellStart, Me.cellEnd, Me.cellRequest})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'cellSurname
        '
        Me.cellSurname.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cust_surname")})
        Me.cellSurname.Multiline = True
        Me.cellSurname.Name = "cellSurname"
        Me.cellSurname.Text = "cust_surname"
        Me.cellSurname.Weight = 1.4R
        '
        'cellTelno
        '
        Me.cellTelno.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "cust_telno_home")})
        Me.cellTelno.Multiline = True
        Me.cellTelno.Name = "cellTelno"
        Me.cellTelno.Text = "cust_telno_home"
        Me.cellTelno.Weight = 1.1R
        '
        'cellSpecies
        '
        Me.cellSpecies.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "spec_desc")})
        Me.cellSpecies.Multiline = True
        Me.cellSpecies.Name = "cellSpecies"
        Me.cellSpecies.Text = "spec_desc"
        Me.cellSpecies.Weight = 0.8R
        '
        'cellNumber
        '
        Me.cellNumber.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sb_number")})
        Me.cellNumber.Multiline = True
        Me.cellNumber.Name = "cellNumber"
        Me.cellNumber.StylePriority.UseTextAlignment = False
        Me.cellNumber.Text = "sb_number"
        Me.cellNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cellNumber.Weight = 0.6R
        '
        'cellStart
        '
        Me.cellStart.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sb_startdate", "{0:d}")})
        Me.cellStart.Multiline = True
        Me.cellStart.Name = "cellStart"
        Me.cellStart.Text = "sb_startdate"
        Me.cellStart.Weight = 0.8R
        '
        'cellEnd
        '
        Me.cellEnd.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sb_enddate", "{0:d}")})
        Me.cellEnd.Multiline = True
        Me.cellEnd.Name = "cellEnd"
        Me.cellEnd.Text = "sb_enddate"
        Me.cellEnd.Weight = 0.8R
        '
        'cellRequest
        '
        Me.cellRequest.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sb_requestdate", "{0:d}")})
        Me.cellRequest.Multiline = True
        Me.cellRequest.Name = "cellRequest"
        Me.cellRequest.Text = "sb_requestdate"
        Me.cellRequest.Weight = 0.8R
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
        Me.logo.SizeF = New System.Drawing.SizeF(650.0!, 7.2917!)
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
        Me.lblTitle.SizeF = New System.Drawing.SizeF(650.0!, 30.0!)
        Me.lblTitle.StylePriority.UseBackColor = False
        Me.lblTitle.StylePriority.UseBorders = False
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Stand By"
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
        Me.XrTable1.SizeF = New System.Drawing.SizeF(650.0!, 18.0!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UsePadding = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.hSurname, Me.hTelno, Me.hSpecies, Me.hNumber, Me.hStart, Me.hEnd, Me.hRequest})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'hSurname
        '
        Me.hSurname.Multiline = True
        Me.hSurname.Name = "hSurname"
        Me.hSurname.Tag = "cust_surname"
        Me.hSurname.Text = "Customer"
        Me.hSurname.Weight = 1.4R
        '
        'hTelno
        '
        Me.hTelno.Multiline = True
        Me.hTelno.Name = "hTelno"
        Me.hTelno.Tag = "cust_telno_home"
        Me.hTelno.Text = "Telephone"
        Me.hTelno.Weight = 1.1R
        '
        'hSpecies
        '
        Me.hSpecies.Multiline = True
        Me.hSpecies.Name = "hSpecies"
        Me.hSpecies.Tag = "spec_desc"
        Me.hSpecies.Text = "Animal"
        Me.hSpecies.Weight = 0.8R
        '
        'hNumber
        '
        Me.hNumber.Multiline = True
        Me.hNumber.Name = "hNumber"
        Me.hNumber.Tag = "sb_number"
        Me.hNumber.Text = "Number"
        Me.hNumber.Weight = 0.6R
        '
        'hStart
        '
        Me.hStart.Multiline = True
        Me.hStart.Name = "hStart"
        Me.hStart.Tag = "sb_startdate"
        Me.hStart.Text = "From"
        Me.hStart.Weight = 0.8R
        '
        'hEnd
        '
        Me.hEnd.Multiline = True
        Me.hEnd.Name = "hEnd"
        Me.hEnd.Tag = "sb_enddate"
        Me.hEnd.Text = "To"
        Me.hEnd.Weight = 0.8R
        '
        'hRequest
        '
        Me.hRequest.Multiline = True
        Me.hRequest.Name = "hRequest"
        Me.hRequest.Tag = "sb_requestdate"
        Me.hRequest.Text = "Requested"
        Me.hRequest.Weight = 0.8R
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
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(471.875!, 10.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(178.125!, 20.8333!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'param_from
        '
        Me.param_from.Description = "From"
        Me.param_from.Name = "param_from"
        Me.param_from.Type = GetType(Date)
        '
        'param_to
        '
        Me.param_to.Description = "To"
        Me.param_to.Name = "param_to"
        Me.param_to.Type = GetType(Date)
        '
        'XtraStandBy
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.PageFooter})
        Me.Margins = New System.Drawing.Printing.Margins(75, 75, 50, 50)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.param_from, Me.param_to})
        Me.Version = "12.2"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellSurname As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTelno As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellSpecies As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellNumber As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellStart As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellEnd As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellRequest As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents logo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents hSurname As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hTelno As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hSpecies As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hNumber As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hStart As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hEnd As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hRequest As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents lblTimestamp As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents param_from As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_to As DevExpress.XtraReports.Parameters.Parameter
End Class
End Namespace
