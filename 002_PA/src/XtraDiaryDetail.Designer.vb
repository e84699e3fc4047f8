Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraDiaryDetail
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.lbl7 = New DevExpress.XtraReports.UI.XRLabel
        Me.lbl6 = New DevExpress.XtraReports.UI.XRLabel
        Me.lbl5 = New DevExpress.XtraReports.UI.XRLabel
        Me.lbl4 = New DevExpress.XtraReports.UI.XRLabel
        Me.lbl3 = New DevExpress.XtraReports.UI.XRLabel
        Me.lbl2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lbl1 = New DevExpress.XtraReports.UI.XRLabel
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand
        Me.param_bk_type = New DevExpress.XtraReports.Parameters.Parameter
        Me.param_date = New DevExpress.XtraReports.Parameters.Parameter
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.lblDate1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblDate2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblDate3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblDate4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblDate5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblDate6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblDate7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.logo = New DevExpress.XtraReports.UI.XRPictureBox
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.lblResource = New DevExpress.XtraReports.UI.XRLabel
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.lblTimestamp = New DevExpress.XtraReports.UI.XRPageInfo
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lbl7, Me.lbl6, Me.lbl5, Me.lbl4, Me.lbl3, Me.lbl2, Me.lbl1})
        Me.Detail.HeightF = 24.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lbl7
        '
        Me.lbl7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7.LocationFloat = New DevExpress.Utils.PointFloat(771.2018!, 0.0!)
        Me.lbl7.Multiline = True
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl7.SizeF = New System.Drawing.SizeF(128.7982!, 23.0!)
        Me.lbl7.StylePriority.UseFont = False
        Me.lbl7.StylePriority.UseTextAlignment = False
        Me.lbl7.Text = "lbl7"
        Me.lbl7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lbl6
        '
        Me.lbl6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6.LocationFloat = New DevExpress.Utils.PointFloat(643.5943!, 0.0!)
        Me.lbl6.Multiline = True
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl6.SizeF = New System.Drawing.SizeF(127.6075!, 23.0!)
        Me.lbl6.StylePriority.UseFont = False
        Me.lbl6.StylePriority.UseTextAlignment = False
        Me.lbl6.Text = "lbl6"
        Me.lbl6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lbl5
        '
        Me.lbl5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5.LocationFloat = New DevExpress.Utils.PointFloat(514.2999!, 0.0!)
        Me.lbl5.Multiline = True
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl5.SizeF = New System.Drawing.SizeF(129.2944!, 23.0!)
        Me.lbl5.StylePriority.UseFont = False
        Me.lbl5.StylePriority.UseTextAlignment = False
        Me.lbl5.Text = "lbl5"
        Me.lbl5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lbl4
        '
        Me.lbl4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4.LocationFloat = New DevExpress.Utils.PointFloat(386.1964!, 0.0!)
        Me.lbl4.Multiline = True
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl4.SizeF = New System.Drawing.SizeF(128.1035!, 23.0!)
        Me.lbl4.StylePriority.UseFont = False
        Me.lbl4.StylePriority.UseTextAlignment = False
        Me.lbl4.Text = "lbl4"
        Me.lbl4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lbl3
        '
        Me.lbl3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3.LocationFloat = New DevExpress.Utils.PointFloat(256.9018!, 0.0!)
        Me.lbl3.Multiline = True
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl3.SizeF = New System.Drawing.SizeF(129.2946!, 23.0!)
        Me.lbl3.StylePriority.UseFont = False
        Me.lbl3.StylePriority.UseTextAlignment = False
        Me.lbl3.Text = "lbl3"
        Me.lbl3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lbl2
        '
        Me.lbl2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.LocationFloat = New DevExpress.Utils.PointFloat(128.7982!, 0.0!)
        Me.lbl2.Multiline = True
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl2.SizeF = New System.Drawing.SizeF(128.1036!, 23.0!)
        Me.lbl2.StylePriority.UseFont = False
        Me.lbl2.StylePriority.UseTextAlignment = False
        Me.lbl2.Text = "lbl2"
        Me.lbl2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lbl1
        '
        Me.lbl1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lbl1.Multiline = True
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl1.SizeF = New System.Drawing.SizeF(128.7982!, 23.0!)
        Me.lbl1.StylePriority.UseFont = False
        Me.lbl1.StylePriority.UseTextAlignment = False
        Me.lbl1.Text = "lbl1"
        Me.lbl1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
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
        Me.BottomMargin.HeightF = 42.70833!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'param_bk_type
        '
        Me.param_bk_type.Description = "Booking Type"
        Me.param_bk_type.Name = "param_bk_type"
        '
        'param_date
        '
        Me.param_date.Description = "Date"
        Me.param_date.Name = "param_date"
        Me.param_date.Type = GetType(Date)
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 39.83335!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(900.0!, 19.79166!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblDate1, Me.lblDate2, Me.lblDate3, Me.lblDate4, Me.lblDate5, Me.lblDate6, Me.lblDate7})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'lblDate1
        '
        Me.lblDate1.Name = "lblDate1"
        Me.lblDate1.StylePriority.UseTextAlignment = False
        Me.lblDate1.Text = "date1"
        Me.lblDate1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblDate1.Weight = 0.38311675214009133R
        '
        'lblDate2
        '
        Me.lblDate2.Name = "lblDate2"
        Me.lblDate2.StylePriority.UseTextAlignment = False
        Me.lblDate2.Text = "date2"
        Me.lblDate2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblDate2.Weight = 0.3810507083054516R
        '
        'lblDate3
        '
        Me.lblDate3.Name = "lblDate3"
        Me.lblDate3.StylePriority.UseTextAlignment = False
        Me.lblDate3.Text = "date3"
        Me.lblDate3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblDate3.Weight = 0.3845930792808297R
        '
        'lblDate4
        '
        Me.lblDate4.Name = "lblDate4"
        Me.lblDate4.StylePriority.UseTextAlignment = False
        Me.lblDate4.Text = "date4"
        Me.lblDate4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblDate4.Weight = 0.3810504748297628R
        '
        'lblDate5
        '
        Me.lblDate5.Name = "lblDate5"
        Me.lblDate5.StylePriority.UseTextAlignment = False
        Me.lblDate5.Text = "date5"
        Me.lblDate5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblDate5.Weight = 0.38459276797991127R
        '
        'lblDate6
        '
        Me.lblDate6.Name = "lblDate6"
        Me.lblDate6.StylePriority.UseTextAlignment = False
        Me.lblDate6.Text = "date6"
        Me.lblDate6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblDate6.Weight = 0.3795748188115267R
        '
        'lblDate7
        '
        Me.lblDate7.Name = "lblDate7"
        Me.lblDate7.StylePriority.UseTextAlignment = False
        Me.lblDate7.Text = "date7"
        Me.lblDate7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.lblDate7.Weight = 0.38311696195595174R
        '
        'logo
        '
        Me.logo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.logo.Name = "logo"
        Me.logo.SizeF = New System.Drawing.SizeF(900.0!, 7.291667!)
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
        Me.lblTitle.SizeF = New System.Drawing.SizeF(900.0!, 30.0!)
        Me.lblTitle.StylePriority.UseBackColor = False
        Me.lblTitle.StylePriority.UseBorders = False
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Diary Detail"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblResource, Me.XrTable1})
        Me.GroupHeader1.HeightF = 59.62502!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatEveryPage = True
        '
        'lblResource
        '
        Me.lblResource.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResource.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.00001!)
        Me.lblResource.Name = "lblResource"
        Me.lblResource.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblResource.SizeF = New System.Drawing.SizeF(430.2083!, 19.79167!)
        Me.lblResource.StylePriority.UseFont = False
        Me.lblResource.Text = "lblResource"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitle, Me.logo})
        Me.PageHeader.HeightF = 49.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.lblTimestamp})
        Me.ReportFooter.HeightF = 20.83333!
        Me.ReportFooter.Name = "ReportFooter"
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
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.Format = "Page {0} of {1}"
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(721.875!, 0.0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(178.125!, 20.83333!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XtraDiaryDetail
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GroupHeader1, Me.PageHeader, Me.ReportFooter})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(75, 75, 50, 43)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.param_bk_type, Me.param_date})
        Me.Version = "12.2"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents param_bk_type As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_date As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents logo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblDate1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblDate2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblDate3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblDate4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblDate5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblDate6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblDate7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lbl7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents lblResource As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents lblTimestamp As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
End Class
End Namespace
