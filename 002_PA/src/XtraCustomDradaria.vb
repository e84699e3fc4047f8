Namespace PA
''' <summary>
''' Each row prints two identical cards side by side, each 351.0417 wide, making 702.08 of the 706
''' left after the 12 and 109 margins on width 827. Both panels have CanGrow off, so long text is
''' clipped instead of stretching the row. Label text comes from the ScriptsSource scripts, bound to
''' labels by handler name, and several labels share a handler.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class XtraCustomDradaria
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' InitializeComponent never assigns components, so this check keeps Dispose from failing
        ' on Nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whether or not disposing is True, so the base report always releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(XtraCustomDradaria))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrPanel2 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl_LeavingB = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbl_ArrivingB = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPet2B = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPet1B = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRunB = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSurnameB = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblLeaving = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblArriving = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPet2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPet1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRun = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSurname = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.start_date = New DevExpress.XtraReports.Parameters.Parameter()
        Me.lblMicro1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMicro2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMicro2B = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMicro1B = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel2, Me.XrPanel1})
        Me.Detail.HeightF = 201.0417!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.StylePriority.UseBorders = False
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrPanel2
        '
        Me.XrPanel2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrPanel2.CanGrow = False
        Me.XrPanel2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblMicro2B, Me.lblMicro1B, Me.XrLabel1, Me.XrLabel2, Me.lbl_LeavingB, Me.lbl_ArrivingB, Me.lblPet2B, Me.lblPet1B, Me.lblRunB, Me.lblSurnameB})
        Me.XrPanel2.LocationFloat = New DevExpress.Utils.PointFloat(351.0417!, 0.0!)
        Me.XrPanel2.Name = "XrPanel2"
        Me.XrPanel2.SizeF = New System.Drawing.SizeF(351.0417!, 201.0417!)
        Me.XrPanel2.StylePriority.UseBorders = False
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(9.999974!, 168.125!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(43.12503!, 22.91663!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "OUT"
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(9.999974!, 135.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(43.12503!, 22.91667!)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "IN"
        '
        'lbl_LeavingB
        '
        Me.lbl_LeavingB.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lbl_LeavingB.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_LeavingB.LocationFloat = New DevExpress.Utils.PointFloat(67.70831!, 168.125!)
        Me.lbl_LeavingB.Name = "lbl_LeavingB"
        Me.lbl_LeavingB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl_LeavingB.Scripts.OnBeforePrint = "lblLeaving_BeforePrint"
        Me.lbl_LeavingB.SizeF = New System.Drawing.SizeF(146.875!, 22.91667!)
        Me.lbl_LeavingB.StylePriority.UseBorders = False
        Me.lbl_LeavingB.StylePriority.UseFont = False
        '
        'lbl_ArrivingB
        '
        Me.lbl_ArrivingB.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lbl_ArrivingB.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ArrivingB.LocationFloat = New DevExpress.Utils.PointFloat(67.70831!, 135.0!)
        Me.lbl_ArrivingB.Name = "lbl_ArrivingB"
        Me.lbl_ArrivingB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl_ArrivingB.Scripts.OnBeforePrint = "lblArriving_BeforePrint"
        Me.lbl_ArrivingB.SizeF = New System.Drawing.SizeF(146.875!, 22.91667!)
        Me.lbl_ArrivingB.StylePriority.UseBorders = False
        Me.lbl_ArrivingB.StylePriority.UseFont = False
        '
        'lblPet2B
        '
        Me.lblPet2B.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPet2B.CanGrow = False
        Me.lblPet2B.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPet2B.LocationFloat = New DevExpress.Utils.PointFloat(32.08339!, 100.0!)
        Me.lblPet2B.Name = "lblPet2B"
        Me.lblPet2B.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPet2B.SizeF = New System.Drawing.SizeF(311.875!, 22.91667!)
        Me.lblPet2B.StylePriority.UseBorders = False
        Me.lblPet2B.StylePriority.UseFont = False
        '
        'lblPet1B
        '
        Me.lblPet1B.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPet1B.CanGrow = False
        Me.lblPet1B.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPet1B.LocationFloat = New DevExpress.Utils.PointFloat(32.08339!, 63.00001!)
        Me.lblPet1B.Name = "lblPet1B"
        Me.lblPet1B.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPet1B.Scripts.OnBeforePrint = "lblPet1_BeforePrint"
        Me.lblPet1B.SizeF = New System.Drawing.SizeF(311.875!, 22.91667!)
        Me.lblPet1B.StylePriority.UseBorders = False
        Me.lblPet1B.StylePriority.UseFont = False
        '
        'lblRunB
        '
        Me.lblRunB.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblRunB.CanGrow = False
        Me.lblRunB.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRunB.LocationFloat = New DevExpress.Utils.PointFloat(225.4167!, 10.00001!)
        Me.lblRunB.Name = "lblRunB"
        Me.lblRunB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRunB.SizeF = New System.Drawing.SizeF(115.625!, 48.0!)
        Me.lblRunB.StylePriority.UseBorders = False
        Me.lblRunB.StylePriority.UseFont = False
        '
        'lblSurnameB
        '
        Me.lblSurnameB.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblSurnameB.CanGrow = False
        Me.lblSurnameB.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSurnameB.LocationFloat = New DevExpress.Utils.PointFloat(9.999939!, 10.00001!)
        Me.lblSurnameB.Name = "lblSurnameB"
        Me.lblSurnameB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSurnameB.SizeF = New System.Drawing.SizeF(204.5834!, 48.0!)
        Me.lblSurnameB.StylePriority.UseBorders = False
        Me.lblSurnameB.StylePriority.UseFont = False
        '
        'XrPanel1
        '
        Me.XrPanel1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel1.CanGrow = False
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblMicro2, Me.lblMicro1, Me.XrLabel6, Me.XrLabel5, Me.lblLeaving, Me.lblArriving, Me.lblPet2, Me.lblPet1, Me.lblRun, Me.lblSurname})
        Me.XrPanel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.SizeF = New System.Drawing.SizeF(351.0417!, 201.0417!)
        Me.XrPanel1.StylePriority.UseBorders = False
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel6.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(9.999974!, 168.125!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(43.12503!, 22.91663!)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "OUT"
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 135.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(43.12503!, 22.91667!)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "IN"
        '
        'lblLeaving
        '
        Me.lblLeaving.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblLeaving.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLeaving.LocationFloat = New DevExpress.Utils.PointFloat(67.70834!, 168.125!)
        Me.lblLeaving.Name = "lblLeaving"
        Me.lblLeaving.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblLeaving.Scripts.OnBeforePrint = "lblLeaving_BeforePrint"
        Me.lblLeaving.SizeF = New System.Drawing.SizeF(146.875!, 22.91667!)
        Me.lblLeaving.StylePriority.UseBorders = False
        Me.lblLeaving.StylePriority.UseFont = False
        '
        'lblArriving
        '
        Me.lblArriving.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblArriving.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArriving.LocationFloat = New DevExpress.Utils.PointFloat(67.70834!, 135.0!)
        Me.lblArriving.Name = "lblArriving"
        Me.lblArriving.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblArriving.Scripts.OnBeforePrint = "lblArriving_BeforePrint"
        Me.lblArriving.SizeF = New System.Drawing.SizeF(146.875!, 22.91667!)
        Me.lblArriving.StylePriority.UseBorders = False
        Me.lblArriving.StylePriority.UseFont = False
        '
        'lblPet2
        '
        Me.lblPet2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPet2.CanGrow = False
        Me.lblPet2.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPet2.LocationFloat = New DevExpress.Utils.PointFloat(29.16667!, 100.0!)
        Me.lblPet2.Name = "lblPet2"
        Me.lblPet2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPet2.SizeF = New System.Drawing.SizeF(311.875!, 22.91667!)
        Me.lblPet2.StylePriority.UseBorders = False
        Me.lblPet2.StylePriority.UseFont = False
        '
        'lblPet1
        '
        Me.lblPet1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPet1.CanGrow = False
        Me.lblPet1.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPet1.LocationFloat = New DevExpress.Utils.PointFloat(29.16667!, 63.0!)
        Me.lblPet1.Name = "lblPet1"
        Me.lblPet1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPet1.Scripts.OnBeforePrint = "lblPet1_BeforePrint"
        Me.lblPet1.SizeF = New System.Drawing.SizeF(311.875!, 22.91667!)
        Me.lblPet1.StylePriority.UseBorders = False
        Me.lblPet1.StylePriority.UseFont = False
        '
        'lblRun
        '
        Me.lblRun.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblRun.CanGrow = False
        Me.lblRun.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRun.LocationFloat = New DevExpress.Utils.PointFloat(225.4167!, 10.00001!)
        Me.lblRun.Name = "lblRun"
        Me.lblRun.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRun.SizeF = New System.Drawing.SizeF(115.625!, 48.0!)
        Me.lblRun.StylePriority.UseBorders = False
        Me.lblRun.StylePriority.UseFont = False
        '
        'lblSurname
        '
        Me.lblSurname.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblSurname.CanGrow = False
        Me.lblSurname.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSurname.LocationFloat = New DevExpress.Utils.PointFloat(9.999974!, 10.00001!)
        Me.lblSurname.Name = "lblSurname"
        Me.lblSurname.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSurname.SizeF = New System.Drawing.SizeF(204.5834!, 48.0!)
        Me.lblSurname.StylePriority.UseBorders = False
        Me.lblSurname.StylePriority.UseFont = False
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 9.375!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 9.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'start_date
        '
        Me.start_date.Name = "start_date"
        Me.start_date.Type = GetType(Date)
        '
        'lblMicro1
        '
        Me.lblMicro1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblMicro1.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMicro1.LocationFloat = New DevExpress.Utils.PointFloat(225.4166!, 135.0!)
        Me.lblMicro1.Name = "lblMicro1"
        Me.lblMicro1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMicro1.Scripts.OnBeforePrint = "lblArriving_BeforePrint"
        Me.lblMicro1.SizeF = New System.Drawing.SizeF(115.625!, 22.91667!)
        Me.lblMicro1.StylePriority.UseBorders = False
        Me.lblMicro1.StylePriority.UseFont = False
        '
        'lblMicro2
        '
        Me.lblMicro2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblMicro2.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMicro2.LocationFloat = New DevExpress.Utils.PointFloat(225.4168!, 168.125!)
        Me.lblMicro2.Name = "lblMicro2"
        Me.lblMicro2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMicro2.Scripts.OnBeforePrint = "lblArriving_BeforePrint"
        Me.lblMicro2.SizeF = New System.Drawing.SizeF(115.625!, 22.91667!)
        Me.lblMicro2.StylePriority.UseBorders = False
        Me.lblMicro2.StylePriority.UseFont = False
        '
        'lblMicro2B
        '
        Me.lblMicro2B.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblMicro2B.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMicro2B.LocationFloat = New DevExpress.Utils.PointFloat(225.4171!, 168.125!)
        Me.lblMicro2B.Name = "lblMicro2B"
        Me.lblMicro2B.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMicro2B.Scripts.OnBeforePrint = "lblArriving_BeforePrint"
        Me.lblMicro2B.SizeF = New System.Drawing.SizeF(115.625!, 22.91667!)
        Me.lblMicro2B.StylePriority.UseBorders = False
        Me.lblMicro2B.StylePriority.UseFont = False
        '
        'lblMicro1B
        '
        Me.lblMicro1B.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblMicro1B.Font = New System.Drawing.Font("Comic Sans MS", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMicro1B.LocationFloat = New DevExpress.Utils.PointFloat(225.4168!, 135.0!)
        Me.lblMicro1B.Name = "lblMicro1B"
        Me.lblMicro1B.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMicro1B.Scripts.OnBeforePrint = "lblArriving_BeforePrint"
        Me.lblMicro1B.SizeF = New System.Drawing.SizeF(115.625!, 22.91667!)
        Me.lblMicro1B.StylePriority.UseBorders = False
        Me.lblMicro1B.StylePriority.UseFont = False
        '
        'XtraCustomDradaria
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.Margins = New System.Drawing.Printing.Margins(12, 109, 9, 9)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.start_date})
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Scripts.OnAfterPrint = "XtraCustomDradaria_AfterPrint"
        Me.Scripts.OnBeforePrint = "XtraCustomDradaria_BeforePrint"
        Me.Scripts.OnParametersRequestBeforeShow = "XtraCustomDradaria_ParametersRequestBeforeShow"
        Me.Scripts.OnParametersRequestSubmit = "XtraCustomDradaria_ParametersRequestSubmit"
        Me.ScriptsSource = resources.GetString("$this.ScriptsSource")
        Me.Version = "18.1"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' The only data band; it has the same 201.0417 height as both panels, so each record prints
    ''' exactly one pair of cards.
    ''' </summary>
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    ''' <summary>
    ''' Typed as Date and placed in the Parameters collection, so it is the value the
    ''' ParametersRequest script handlers see.
    ''' </summary>
    Friend WithEvents start_date As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents lblSurname As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' The left card at x 0. Its Right and Bottom borders draw the line between the two cards,
    ''' since the right card has only a Bottom border.
    ''' </summary>
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents lblRun As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Fixed "OUT" and "IN" captions at y 168.125 and 135. They line up with lblLeaving and
    ''' lblArriving.
    ''' </summary>
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLeaving As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' lblArriving_BeforePrint drives six labels: this one, lbl_ArrivingB and all four lblMicro
    ''' labels. Editing that script changes every one of them.
    ''' </summary>
    Friend WithEvents lblArriving As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' Has no BeforePrint handler, unlike lblPet1, which shares lblPet1_BeforePrint with lblPet1B.
    ''' </summary>
    Friend WithEvents lblPet2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPet1 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' The right card at x 351.0417. Its pet labels sit at x 32.08 rather than 29.17, so the cards
    ''' are not pixel-identical.
    ''' </summary>
    Friend WithEvents XrPanel2 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl_LeavingB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lbl_ArrivingB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPet2B As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPet1B As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRunB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSurnameB As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' At x ≈ 225.42, the same column as lblRun, on the IN and OUT rows.
    ''' </summary>
    Friend WithEvents lblMicro2B As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMicro1B As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMicro2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMicro1 As DevExpress.XtraReports.UI.XRLabel
End Class
End Namespace
