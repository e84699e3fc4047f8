Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraTransport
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
        Me.cellTime = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellCustomer = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellAddress = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPhone = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPet = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellSpecies = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellNotes = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.logo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.hDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hTime = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hCustomer = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hAddress = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hPhone = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hPet = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hSpecies = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hNotes = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.lblTimestamp = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.param_from = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_to = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_type = New DevExpress.XtraReports.Parameters.Parameter()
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
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellDate, Me.cellTime, Me.cellCustomer, Me.cellAddress, Me.cellPhone, Me.cellPet, Me.cellSpecies, Me.cellNotes})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'cellDate
        '
        Me.cellDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "transport_date", "{0:d}")})
        Me.cellDate.Multiline = True
        Me.cellDate.Name = "cellDate"
        Me.cellDate.Text = "transport_date"
        Me.cellDate.Weight = 0.7R
        '
        'cellTime
        '
        Me.cellTime.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "transport_time")})
        Me.cellTime.Multiline = True
        Me.cellTime.Name = "cellTime"
        Me.cellTime.Text = "transport_time"
        Me.cellTime.Weight = 0.5R
        '
        'cellCustomer
        '
        Me.cellCustomer.Multiline = True
        Me.cellCustomer.Name = "cellCustomer"
        Me.cellCustomer.Text = ""
        Me.cellCustomer.Weight = 1.2R
        '
        'cellAddress
        '
        Me.cellAddress.Multiline = True
        Me.cellAddress.Name = "cellAddress"
        Me.cellAddress.Text = ""
        Me.cellAddress.Weight = 1.6R
        '
        'cellPhone
        '
        Me.cellPhone.Multiline = True
        Me.cellPhone.Name = "cellPhone"
        Me.cellPhone.Text = ""
        Me.cellPhone.Weight = 1.0R
        '
        'cellPet
        '
        Me.cellPet.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "pet_name")})
        Me.cellPet.Multiline = True
        Me.cellPet.Name = "cellPet"
        Me.cellPet.Text = "pet_name"
        Me.cellPet.Weight = 0.8R
        '
        'cellSpecies
        '
        Me.cellSpecies.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "spec_desc")})
        Me.cellSpecies.Multiline = True
        Me.cellSpecies.Name = "cellSpecies"
        Me.cellSpecies.Text = "spec_desc"
        Me.cellSpecies.Weight = 0.7R
        '
        'cellNotes
        '
        Me.cellNotes.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "sn_notes")})
        Me.cellNotes.Multiline = True
        Me.cellNotes.Name = "cellNotes"
        Me.cellNotes.Text = "sn_notes"
        Me.cellNotes.Weight = 1.5R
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
        Me.lblTitle.Text = "Pickup/Dropoff"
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
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.hDate, Me.hTime, Me.hCustomer, Me.hAddress, Me.hPhone, Me.hPet, Me.hSpecies, Me.hNotes})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'hDate
        '
        Me.hDate.Multiline = True
        Me.hDate.Name = "hDate"
        Me.hDate.Tag = "transport_date"
        Me.hDate.Text = "Date"
        Me.hDate.Weight = 0.7R
        '
        'hTime
        '
        Me.hTime.Multiline = True
        Me.hTime.Name = "hTime"
        Me.hTime.Tag = "transport_time"
        Me.hTime.Text = "Time"
        Me.hTime.Weight = 0.5R
        '
        'hCustomer
        '
        Me.hCustomer.Multiline = True
        Me.hCustomer.Name = "hCustomer"
        Me.hCustomer.Text = "Customer"
        Me.hCustomer.Weight = 1.2R
        '
        'hAddress
        '
        Me.hAddress.Multiline = True
        Me.hAddress.Name = "hAddress"
        Me.hAddress.Text = "Address"
        Me.hAddress.Weight = 1.6R
        '
        'hPhone
        '
        Me.hPhone.Multiline = True
        Me.hPhone.Name = "hPhone"
        Me.hPhone.Text = "Telephone"
        Me.hPhone.Weight = 1.0R
        '
        'hPet
        '
        Me.hPet.Multiline = True
        Me.hPet.Name = "hPet"
        Me.hPet.Tag = "pet_name"
        Me.hPet.Text = "Pet"
        Me.hPet.Weight = 0.8R
        '
        'hSpecies
        '
        Me.hSpecies.Multiline = True
        Me.hSpecies.Name = "hSpecies"
        Me.hSpecies.Tag = "spec_desc"
        Me.hSpecies.Text = "Animal"
        Me.hSpecies.Weight = 0.7R
        '
        'hNotes
        '
        Me.hNotes.Multiline = True
        Me.hNotes.Name = "hNotes"
        Me.hNotes.Tag = "sn_notes"
        Me.hNotes.Text = "Notes"
        Me.hNotes.Weight = 1.5R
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
        'param_type
        '
        Me.param_type.Description = "Type"
        Me.param_type.Name = "param_type"
        Me.param_type.ValueInfo = "Pickup"
        '
        'XtraTransport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.PageFooter})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.param_from, Me.param_to, Me.param_type})
        Me.Version = "12.2"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTime As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellCustomer As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellAddress As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPhone As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPet As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellSpecies As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellNotes As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents logo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents hDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hTime As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hCustomer As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hAddress As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hPhone As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hPet As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hSpecies As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hNotes As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents lblTimestamp As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents param_from As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_to As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_type As DevExpress.XtraReports.Parameters.Parameter
End Class
End Namespace
