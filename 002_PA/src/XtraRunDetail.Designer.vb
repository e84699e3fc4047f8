Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraRunDetail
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
        Me.lblResource = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.logo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDay1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDay2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDay3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDay4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDay5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDay6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDay7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.lblSpecies = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.lblTimestamp = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.param_date = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_unalloc = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_empty = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_species = New DevExpress.XtraReports.Parameters.Parameter()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblResource, Me.lbl1, Me.lbl2, Me.lbl3, Me.lbl4, Me.lbl5, Me.lbl6, Me.lbl7, Me.XrLine1})
        Me.Detail.HeightF = 44.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblResource
        '
        Me.lblResource.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResource.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblResource.Multiline = True
        Me.lblResource.Name = "lblResource"
        Me.lblResource.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblResource.SizeF = New System.Drawing.SizeF(120.0!, 40.0!)
        Me.lblResource.StylePriority.UseFont = False
        Me.lblResource.Text = ""
        '
        'lbl1
        '
        Me.lbl1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.LocationFloat = New DevExpress.Utils.PointFloat(120.0!, 0.0!)
        Me.lbl1.Multiline = True
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl1.SizeF = New System.Drawing.SizeF(125.0!, 40.0!)
        Me.lbl1.StylePriority.UseFont = False
        Me.lbl1.Text = ""
        '
        'lbl2
        '
        Me.lbl2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.LocationFloat = New DevExpress.Utils.PointFloat(245.0!, 0.0!)
        Me.lbl2.Multiline = True
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl2.SizeF = New System.Drawing.SizeF(125.0!, 40.0!)
        Me.lbl2.StylePriority.UseFont = False
        Me.lbl2.Text = ""
        '
        'lbl3
        '
        Me.lbl3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 0.0!)
        Me.lbl3.Multiline = True
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl3.SizeF = New System.Drawing.SizeF(125.0!, 40.0!)
        Me.lbl3.StylePriority.UseFont = False
        Me.lbl3.Text = ""
        '
        'lbl4
        '
        Me.lbl4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4.LocationFloat = New DevExpress.Utils.PointFloat(495.0!, 0.0!)
        Me.lbl4.Multiline = True
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl4.SizeF = New System.Drawing.SizeF(125.0!, 40.0!)
        Me.lbl4.StylePriority.UseFont = False
        Me.lbl4.Text = ""
        '
        'lbl5
        '
        Me.lbl5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5.LocationFloat = New DevExpress.Utils.PointFloat(620.0!, 0.0!)
        Me.lbl5.Multiline = True
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl5.SizeF = New System.Drawing.SizeF(125.0!, 40.0!)
        Me.lbl5.StylePriority.UseFont = False
        Me.lbl5.Text = ""
        '
        'lbl6
        '
        Me.lbl6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6.LocationFloat = New DevExpress.Utils.PointFloat(745.0!, 0.0!)
        Me.lbl6.Multiline = True
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl6.SizeF = New System.Drawing.SizeF(125.0!, 40.0!)
        Me.lbl6.StylePriority.UseFont = False
        Me.lbl6.Text = ""
        '
        'lbl7
        '
        Me.lbl7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7.LocationFloat = New DevExpress.Utils.PointFloat(870.0!, 0.0!)
        Me.lbl7.Multiline = True
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl7.SizeF = New System.Drawing.SizeF(125.0!, 40.0!)
        Me.lbl7.StylePriority.UseFont = False
        Me.lbl7.Text = ""
        '
        'XrLine1
        '
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 41.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(995.0!, 2.0!)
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
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.logo, Me.lblTitle, Me.lblDay1, Me.lblDay2, Me.lblDay3, Me.lblDay4, Me.lblDay5, Me.lblDay6, Me.lblDay7})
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
        Me.lblTitle.Text = "Run View Detail"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblDay1
        '
        Me.lblDay1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay1.LocationFloat = New DevExpress.Utils.PointFloat(120.0!, 62.5!)
        Me.lblDay1.Multiline = True
        Me.lblDay1.Name = "lblDay1"
        Me.lblDay1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDay1.SizeF = New System.Drawing.SizeF(125.0!, 18.0!)
        Me.lblDay1.StylePriority.UseFont = False
        Me.lblDay1.Text = "Day 1"
        '
        'lblDay2
        '
        Me.lblDay2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay2.LocationFloat = New DevExpress.Utils.PointFloat(245.0!, 62.5!)
        Me.lblDay2.Multiline = True
        Me.lblDay2.Name = "lblDay2"
        Me.lblDay2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDay2.SizeF = New System.Drawing.SizeF(125.0!, 18.0!)
        Me.lblDay2.StylePriority.UseFont = False
        Me.lblDay2.Text = "Day 2"
        '
        'lblDay3
        '
        Me.lblDay3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay3.LocationFloat = New DevExpress.Utils.PointFloat(370.0!, 62.5!)
        Me.lblDay3.Multiline = True
        Me.lblDay3.Name = "lblDay3"
        Me.lblDay3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDay3.SizeF = New System.Drawing.SizeF(125.0!, 18.0!)
        Me.lblDay3.StylePriority.UseFont = False
        Me.lblDay3.Text = "Day 3"
        '
        'lblDay4
        '
        Me.lblDay4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay4.LocationFloat = New DevExpress.Utils.PointFloat(495.0!, 62.5!)
        Me.lblDay4.Multiline = True
        Me.lblDay4.Name = "lblDay4"
        Me.lblDay4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDay4.SizeF = New System.Drawing.SizeF(125.0!, 18.0!)
        Me.lblDay4.StylePriority.UseFont = False
        Me.lblDay4.Text = "Day 4"
        '
        'lblDay5
        '
        Me.lblDay5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay5.LocationFloat = New DevExpress.Utils.PointFloat(620.0!, 62.5!)
        Me.lblDay5.Multiline = True
        Me.lblDay5.Name = "lblDay5"
        Me.lblDay5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDay5.SizeF = New System.Drawing.SizeF(125.0!, 18.0!)
        Me.lblDay5.StylePriority.UseFont = False
        Me.lblDay5.Text = "Day 5"
        '
        'lblDay6
        '
        Me.lblDay6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay6.LocationFloat = New DevExpress.Utils.PointFloat(745.0!, 62.5!)
        Me.lblDay6.Multiline = True
        Me.lblDay6.Name = "lblDay6"
        Me.lblDay6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDay6.SizeF = New System.Drawing.SizeF(125.0!, 18.0!)
        Me.lblDay6.StylePriority.UseFont = False
        Me.lblDay6.Text = "Day 6"
        '
        'lblDay7
        '
        Me.lblDay7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDay7.LocationFloat = New DevExpress.Utils.PointFloat(870.0!, 62.5!)
        Me.lblDay7.Multiline = True
        Me.lblDay7.Name = "lblDay7"
        Me.lblDay7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDay7.SizeF = New System.Drawing.SizeF(125.0!, 18.0!)
        Me.lblDay7.StylePriority.UseFont = False
        Me.lblDay7.Text = "Day 7"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.HeightF = 0.0!
        Me.GroupHeader1.Level = 0
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblSpecies})
        Me.GroupHeader2.HeightF = 25.0!
        Me.GroupHeader2.Level = 1
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'lblSpecies
        '
        Me.lblSpecies.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpecies.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 2.0!)
        Me.lblSpecies.Multiline = True
        Me.lblSpecies.Name = "lblSpecies"
        Me.lblSpecies.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSpecies.SizeF = New System.Drawing.SizeF(1000.0!, 20.0!)
        Me.lblSpecies.StylePriority.UseFont = False
        Me.lblSpecies.Text = ""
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
        'param_date
        '
        Me.param_date.Description = "Date"
        Me.param_date.Name = "param_date"
        Me.param_date.Type = GetType(Date)
        '
        'param_unalloc
        '
        Me.param_unalloc.Description = "Include unallocated"
        Me.param_unalloc.Name = "param_unalloc"
        Me.param_unalloc.Type = GetType(Boolean)
        Me.param_unalloc.ValueInfo = "False"
        '
        'param_empty
        '
        Me.param_empty.Description = "Include empty runs"
        Me.param_empty.Name = "param_empty"
        Me.param_empty.Type = GetType(Boolean)
        Me.param_empty.ValueInfo = "False"
        '
        'param_species
        '
        Me.param_species.Description = "Animal"
        Me.param_species.Name = "param_species"
        '
        'XtraRunDetail
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.GroupHeader1, Me.GroupHeader2, Me.PageFooter})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.param_date, Me.param_unalloc, Me.param_empty, Me.param_species})
        Me.Version = "12.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents lblResource As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents logo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDay1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDay2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDay3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDay4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDay5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDay6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDay7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblSpecies As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents lblTimestamp As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents param_date As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_unalloc As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_empty As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_species As DevExpress.XtraReports.Parameters.Parameter
End Class
End Namespace
