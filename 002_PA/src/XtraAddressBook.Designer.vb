Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraAddressBook
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Form overrides dispose to clean up the component list.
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
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.cellAbkNotes = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellAbkFaxNo = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellAbkTelnoMobile = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellAbkTelno2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellAbkTelno1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellAbkPostcode = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellAbkAddr3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellAbkAddr2b = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellAbkAddr2a = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellAbkAddr2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellAbkAddr1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellAbkEmail = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellAbkCategory = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellAbkCompanyName = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellAbkName = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.logo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.lblTimestamp = New DevExpress.XtraReports.UI.XRPageInfo()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine1, Me.cellAbkNotes, Me.cellAbkFaxNo, Me.cellAbkTelnoMobile, Me.cellAbkTelno2, Me.cellAbkTelno1, Me.cellAbkPostcode, Me.cellAbkAddr3, Me.cellAbkAddr2b, Me.cellAbkAddr2a, Me.cellAbkAddr2, Me.cellAbkAddr1, Me.cellAbkEmail, Me.cellAbkCategory, Me.cellAbkCompanyName, Me.cellAbkName})
        Me.Detail.HeightF = 142.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 140.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(648.9584!, 2.0!)
        '
        'cellAbkNotes
        '
        Me.cellAbkNotes.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellAbkNotes.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 114.2083!)
        Me.cellAbkNotes.Name = "cellAbkNotes"
        Me.cellAbkNotes.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAbkNotes.SizeF = New System.Drawing.SizeF(639.9999!, 17.79168!)
        Me.cellAbkNotes.StylePriority.UseFont = False
        Me.cellAbkNotes.Text = "cellAbkNotes"
        '
        'cellAbkFaxNo
        '
        Me.cellAbkFaxNo.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellAbkFaxNo.LocationFloat = New DevExpress.Utils.PointFloat(471.8751!, 55.45832!)
        Me.cellAbkFaxNo.Name = "cellAbkFaxNo"
        Me.cellAbkFaxNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAbkFaxNo.SizeF = New System.Drawing.SizeF(168.1249!, 17.79168!)
        Me.cellAbkFaxNo.StylePriority.UseFont = False
        Me.cellAbkFaxNo.Text = "cellAbkFaxNo"
        '
        'cellAbkTelnoMobile
        '
        Me.cellAbkTelnoMobile.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellAbkTelnoMobile.LocationFloat = New DevExpress.Utils.PointFloat(471.8751!, 37.66667!)
        Me.cellAbkTelnoMobile.Name = "cellAbkTelnoMobile"
        Me.cellAbkTelnoMobile.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAbkTelnoMobile.SizeF = New System.Drawing.SizeF(168.1249!, 17.79167!)
        Me.cellAbkTelnoMobile.StylePriority.UseFont = False
        Me.cellAbkTelnoMobile.Text = "cellAbkTelnoMobile"
        '
        'cellAbkTelno2
        '
        Me.cellAbkTelno2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellAbkTelno2.LocationFloat = New DevExpress.Utils.PointFloat(471.8751!, 18.83335!)
        Me.cellAbkTelno2.Name = "cellAbkTelno2"
        Me.cellAbkTelno2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAbkTelno2.SizeF = New System.Drawing.SizeF(168.1249!, 18.83331!)
        Me.cellAbkTelno2.StylePriority.UseFont = False
        Me.cellAbkTelno2.Text = "cellAbkTelno2"
        '
        'cellAbkTelno1
        '
        Me.cellAbkTelno1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellAbkTelno1.LocationFloat = New DevExpress.Utils.PointFloat(471.8751!, 0.0!)
        Me.cellAbkTelno1.Name = "cellAbkTelno1"
        Me.cellAbkTelno1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAbkTelno1.SizeF = New System.Drawing.SizeF(168.1249!, 18.83334!)
        Me.cellAbkTelno1.StylePriority.UseFont = False
        Me.cellAbkTelno1.Text = "cellAbkTelno1"
        '
        'cellAbkPostcode
        '
        Me.cellAbkPostcode.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellAbkPostcode.LocationFloat = New DevExpress.Utils.PointFloat(210.4167!, 91.04169!)
        Me.cellAbkPostcode.Name = "cellAbkPostcode"
        Me.cellAbkPostcode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAbkPostcode.SizeF = New System.Drawing.SizeF(247.9167!, 17.79168!)
        Me.cellAbkPostcode.StylePriority.UseFont = False
        Me.cellAbkPostcode.Text = "cellAbkPostcode"
        '
        'cellAbkAddr3
        '
        Me.cellAbkAddr3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellAbkAddr3.LocationFloat = New DevExpress.Utils.PointFloat(210.4167!, 73.25001!)
        Me.cellAbkAddr3.Name = "cellAbkAddr3"
        Me.cellAbkAddr3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAbkAddr3.SizeF = New System.Drawing.SizeF(247.9167!, 17.79169!)
        Me.cellAbkAddr3.StylePriority.UseFont = False
        Me.cellAbkAddr3.Text = "cellAbkAddr3"
        '
        'cellAbkAddr2b
        '
        Me.cellAbkAddr2b.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellAbkAddr2b.LocationFloat = New DevExpress.Utils.PointFloat(210.4167!, 55.45832!)
        Me.cellAbkAddr2b.Name = "cellAbkAddr2b"
        Me.cellAbkAddr2b.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAbkAddr2b.SizeF = New System.Drawing.SizeF(247.9167!, 17.79168!)
        Me.cellAbkAddr2b.StylePriority.UseFont = False
        Me.cellAbkAddr2b.Text = "cellAbkAddr2b"
        '
        'cellAbkAddr2a
        '
        Me.cellAbkAddr2a.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellAbkAddr2a.LocationFloat = New DevExpress.Utils.PointFloat(210.4167!, 37.66667!)
        Me.cellAbkAddr2a.Name = "cellAbkAddr2a"
        Me.cellAbkAddr2a.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAbkAddr2a.SizeF = New System.Drawing.SizeF(247.9167!, 17.79167!)
        Me.cellAbkAddr2a.StylePriority.UseFont = False
        Me.cellAbkAddr2a.Text = "cellAbkAddr2a"
        '
        'cellAbkAddr2
        '
        Me.cellAbkAddr2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellAbkAddr2.LocationFloat = New DevExpress.Utils.PointFloat(210.4167!, 18.83332!)
        Me.cellAbkAddr2.Name = "cellAbkAddr2"
        Me.cellAbkAddr2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAbkAddr2.SizeF = New System.Drawing.SizeF(247.9167!, 18.83334!)
        Me.cellAbkAddr2.StylePriority.UseFont = False
        Me.cellAbkAddr2.Text = "cellAbkAddr2"
        '
        'cellAbkAddr1
        '
        Me.cellAbkAddr1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellAbkAddr1.LocationFloat = New DevExpress.Utils.PointFloat(210.4167!, 0.0!)
        Me.cellAbkAddr1.Name = "cellAbkAddr1"
        Me.cellAbkAddr1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAbkAddr1.SizeF = New System.Drawing.SizeF(247.9167!, 18.83334!)
        Me.cellAbkAddr1.StylePriority.UseFont = False
        Me.cellAbkAddr1.Text = "cellAbkAddr1"
        '
        'cellAbkEmail
        '
        Me.cellAbkEmail.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellAbkEmail.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 55.45832!)
        Me.cellAbkEmail.Name = "cellAbkEmail"
        Me.cellAbkEmail.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAbkEmail.SizeF = New System.Drawing.SizeF(200.0!, 17.79168!)
        Me.cellAbkEmail.StylePriority.UseFont = False
        Me.cellAbkEmail.Text = "cellAbkEmail"
        '
        'cellAbkCategory
        '
        Me.cellAbkCategory.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellAbkCategory.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 37.66667!)
        Me.cellAbkCategory.Name = "cellAbkCategory"
        Me.cellAbkCategory.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAbkCategory.SizeF = New System.Drawing.SizeF(200.0!, 17.79167!)
        Me.cellAbkCategory.StylePriority.UseFont = False
        Me.cellAbkCategory.Text = "cellAbkCategory"
        '
        'cellAbkCompanyName
        '
        Me.cellAbkCompanyName.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellAbkCompanyName.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 18.83332!)
        Me.cellAbkCompanyName.Name = "cellAbkCompanyName"
        Me.cellAbkCompanyName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAbkCompanyName.SizeF = New System.Drawing.SizeF(200.0!, 18.83334!)
        Me.cellAbkCompanyName.StylePriority.UseFont = False
        Me.cellAbkCompanyName.Text = "cellAbkCompanyName"
        '
        'cellAbkName
        '
        Me.cellAbkName.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.cellAbkName.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.cellAbkName.Name = "cellAbkName"
        Me.cellAbkName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAbkName.SizeF = New System.Drawing.SizeF(200.0!, 18.83333!)
        Me.cellAbkName.StylePriority.UseFont = False
        Me.cellAbkName.Text = "cellAbkName"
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
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1, Me.logo, Me.lblTitle})
        Me.PageHeader.HeightF = 81.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 62.5!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(650.0!, 17.08334!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UsePadding = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell4, Me.XrTableCell5})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Multiline = True
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrTableCell1.StylePriority.UsePadding = False
        Me.XrTableCell1.Text = "Name/Company/Email"
        Me.XrTableCell1.Weight = 0.97115391657902638R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Multiline = True
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrTableCell4.StylePriority.UsePadding = False
        Me.XrTableCell4.Text = "Address"
        Me.XrTableCell4.Weight = 1.2067308983435998R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Multiline = True
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrTableCell5.StylePriority.UsePadding = False
        Me.XrTableCell5.Text = "Phone/Fax"
        Me.XrTableCell5.Weight = 0.82211518507737383R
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
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 25.0!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(650.0!, 30.0!)
        Me.lblTitle.StylePriority.UseBackColor = False
        Me.lblTitle.StylePriority.UseBorders = False
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Address Book"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTimestamp, Me.XrPageInfo1})
        Me.PageFooter.HeightF = 20.83333!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.Format = "Page {0} of {1}"
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(470.8334!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(178.125!, 20.83333!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblTimestamp
        '
        Me.lblTimestamp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimestamp.Format = "{0:dd MMMM yyyy HH:mm}"
        Me.lblTimestamp.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblTimestamp.Name = "lblTimestamp"
        Me.lblTimestamp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTimestamp.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.lblTimestamp.SizeF = New System.Drawing.SizeF(178.125!, 20.83333!)
        Me.lblTimestamp.StylePriority.UseFont = False
        Me.lblTimestamp.StylePriority.UseTextAlignment = False
        Me.lblTimestamp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XtraAddressBook
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.PageFooter})
        Me.Margins = New System.Drawing.Printing.Margins(75, 75, 50, 50)
        Me.Version = "12.2"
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
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents logo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents cellAbkPostcode As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellAbkAddr3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellAbkAddr2b As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellAbkAddr2a As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellAbkAddr2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellAbkAddr1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellAbkEmail As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellAbkCategory As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellAbkCompanyName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellAbkName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents cellAbkNotes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellAbkFaxNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellAbkTelnoMobile As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellAbkTelno2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellAbkTelno1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTimestamp As DevExpress.XtraReports.UI.XRPageInfo
End Class
End Namespace
