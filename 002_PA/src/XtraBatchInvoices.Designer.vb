Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraBatchInvoices
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(disposing As Boolean)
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
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.param_using = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_from = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_to = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_cancelled = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_from_no = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_to_no = New DevExpress.XtraReports.Parameters.Parameter()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'param_using
        '
        Me.param_using.Description = "Using"
        Me.param_using.Name = "param_using"
        '
        'param_from
        '
        Me.param_from.Description = "Start Date"
        Me.param_from.Name = "param_from"
        Me.param_from.Type = GetType(Date)
        Me.param_from.ValueInfo = "06/06/2020 15:23:46"
        '
        'param_to
        '
        Me.param_to.Description = "End Date"
        Me.param_to.Name = "param_to"
        Me.param_to.Type = GetType(Date)
        Me.param_to.ValueInfo = "06/06/2020 15:23:46"
        '
        'param_cancelled
        '
        Me.param_cancelled.Description = "Include"
        Me.param_cancelled.Name = "param_cancelled"
        '
        'param_from_no
        '
        Me.param_from_no.Description = "From No."
        Me.param_from_no.Name = "param_from_no"
        Me.param_from_no.Type = GetType(Short)
        Me.param_from_no.ValueInfo = "0"
        '
        'param_to_no
        '
        Me.param_to_no.Description = "To No."
        Me.param_to_no.Name = "param_to_no"
        Me.param_to_no.Type = GetType(Short)
        Me.param_to_no.ValueInfo = "0"
        '
        'XtraBatchInvoices
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.param_using, Me.param_from, Me.param_to, Me.param_cancelled, Me.param_from_no, Me.param_to_no})
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "12.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents param_using As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_from As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_to As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_cancelled As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_from_no As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_to_no As DevExpress.XtraReports.Parameters.Parameter
End Class
End Namespace
