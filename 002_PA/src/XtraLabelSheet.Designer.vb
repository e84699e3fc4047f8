Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraLabelSheet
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

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.lblAddress = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.param_height = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_width = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_top_margin = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_left_margin = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_vertical_pitch = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_horiz_pitch = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_paper_kind = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_left_indent = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_top_indent = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_lines = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_landscape = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_name = New DevExpress.XtraReports.Parameters.Parameter()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 338.0!
        Me.Detail.MultiColumn.ColumnSpacing = 25.4!
        Me.Detail.MultiColumn.ColumnWidth = 640.08!
        Me.Detail.MultiColumn.Layout = DevExpress.XtraPrinting.ColumnLayout.AcrossThenDown
        Me.Detail.MultiColumn.Mode = DevExpress.XtraReports.UI.MultiColumnMode.UseColumnWidth
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrPanel1
        '
        Me.XrPanel1.BorderColor = System.Drawing.Color.Gray
        Me.XrPanel1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
        Me.XrPanel1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel1.CanGrow = False
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblAddress})
        Me.XrPanel1.Dpi = 254.0!
        Me.XrPanel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.SizeF = New System.Drawing.SizeF(640.08!, 337.82!)
        Me.XrPanel1.StylePriority.UseBorderColor = False
        Me.XrPanel1.StylePriority.UseBorderDashStyle = False
        Me.XrPanel1.StylePriority.UseBorders = False
        '
        'lblAddress
        '
        Me.lblAddress.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dash
        Me.lblAddress.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblAddress.CanShrink = True
        Me.lblAddress.Dpi = 254.0!
        Me.lblAddress.LocationFloat = New DevExpress.Utils.PointFloat(25.39993!, 25.40002!)
        Me.lblAddress.Multiline = True
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblAddress.SizeF = New System.Drawing.SizeF(614.68!, 312.42!)
        Me.lblAddress.StylePriority.UseBorderDashStyle = False
        Me.lblAddress.StylePriority.UseBorders = False
        Me.lblAddress.StylePriority.UsePadding = False
        Me.lblAddress.Text = "lblAddress"
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.Dpi = 254.0!
        Me.TopMarginBand1.HeightF = 137.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.Dpi = 254.0!
        Me.BottomMarginBand1.HeightF = 0.0!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'param_height
        '
        Me.param_height.Description = "Height (mm)"
        Me.param_height.Name = "param_height"
        Me.param_height.Type = GetType(Integer)
        '
        'param_width
        '
        Me.param_width.Description = "Width (mm)"
        Me.param_width.Name = "param_width"
        Me.param_width.Type = GetType(Integer)
        '
        'param_top_margin
        '
        Me.param_top_margin.Description = "Top Margin"
        Me.param_top_margin.Name = "param_top_margin"
        Me.param_top_margin.Type = GetType(Integer)
        '
        'param_left_margin
        '
        Me.param_left_margin.Description = "Left Margin"
        Me.param_left_margin.Name = "param_left_margin"
        Me.param_left_margin.Type = GetType(Integer)
        Me.param_left_margin.Value = 0
        '
        'param_vertical_pitch
        '
        Me.param_vertical_pitch.Description = "Vertical Pitch"
        Me.param_vertical_pitch.Name = "param_vertical_pitch"
        Me.param_vertical_pitch.Type = GetType(Integer)
        Me.param_vertical_pitch.Value = 0
        '
        'param_horiz_pitch
        '
        Me.param_horiz_pitch.Description = "Horizontal Pitch"
        Me.param_horiz_pitch.Name = "param_horiz_pitch"
        Me.param_horiz_pitch.Type = GetType(Integer)
        '
        'param_paper_kind
        '
        Me.param_paper_kind.Description = "Paper Kind"
        Me.param_paper_kind.Name = "param_paper_kind"
        Me.param_paper_kind.Value = "A4"
        '
        'param_left_indent
        '
        Me.param_left_indent.Description = "Text left indent"
        Me.param_left_indent.Name = "param_left_indent"
        Me.param_left_indent.Type = GetType(Integer)
        Me.param_left_indent.Value = 0
        '
        'param_top_indent
        '
        Me.param_top_indent.Description = "Text top indent"
        Me.param_top_indent.Name = "param_top_indent"
        Me.param_top_indent.Type = GetType(Integer)
        Me.param_top_indent.Value = 0
        '
        'param_lines
        '
        Me.param_lines.Description = "Show Lines"
        Me.param_lines.Name = "param_lines"
        Me.param_lines.Type = GetType(Boolean)
        '
        'param_landscape
        '
        Me.param_landscape.Description = "Orientation"
        Me.param_landscape.Name = "param_landscape"
        '
        'param_name
        '
        Me.param_name.Description = "Name"
        Me.param_name.Name = "param_name"
        '
        'XtraLabelSheet
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(64, 0, 137, 0)
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.param_name, Me.param_height, Me.param_width, Me.param_vertical_pitch, Me.param_horiz_pitch, Me.param_top_margin, Me.param_left_margin, Me.param_left_indent, Me.param_top_indent, Me.param_paper_kind, Me.param_landscape, Me.param_lines})
        Me.ReportPrintOptions.DetailCountOnEmptyDataSource = 24
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.SnapGridSize = 31.75!
        Me.Version = "11.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents lblAddress As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents param_height As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_width As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_top_margin As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_left_margin As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_vertical_pitch As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_horiz_pitch As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_paper_kind As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_left_indent As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_top_indent As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_lines As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_landscape As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_name As DevExpress.XtraReports.Parameters.Parameter
End Class
End Namespace
