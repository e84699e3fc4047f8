Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class XtraCustomJalneliaSumm
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(XtraCustomJalneliaSumm))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellDesc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell29 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d29 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.d31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.hdrDesc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr29 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.hdr31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.start_date = New DevExpress.XtraReports.Parameters.Parameter()
        Me.cell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cell8 = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.HeightF = 26.875!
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
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1019.387!, 26.875!)
        Me.XrTable2.StylePriority.UseFont = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellDesc, Me.cell1, Me.cell2, Me.cell3, Me.cell4, Me.cell5, Me.cell6, Me.cell7, Me.cell8, Me.cell9, Me.cell10, Me.cell11, Me.cell12, Me.cell13, Me.cell14, Me.cell15, Me.cell16, Me.cell17, Me.cell18, Me.cell19, Me.cell20, Me.cell21, Me.cell22, Me.cell23, Me.cell24, Me.cell25, Me.cell26, Me.cell27, Me.cell28, Me.cell29, Me.cell30, Me.cell31})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'cellDesc
        '
        Me.cellDesc.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellDesc.Name = "cellDesc"
        Me.cellDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.cellDesc.StylePriority.UseBorders = False
        Me.cellDesc.StylePriority.UsePadding = False
        Me.cellDesc.StylePriority.UseTextAlignment = False
        Me.cellDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.cellDesc.Weight = 0.8938718512765498R
        '
        'cell1
        '
        Me.cell1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell1.Name = "cell1"
        Me.cell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.cell1.Scripts.OnBeforePrint = "cell1_BeforePrint"
        Me.cell1.StylePriority.UseBorders = False
        Me.cell1.StylePriority.UsePadding = False
        Me.cell1.StylePriority.UseTextAlignment = False
        Me.cell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell1.Weight = 0.30000001394514236R
        '
        'cell2
        '
        Me.cell2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell2.Name = "cell2"
        Me.cell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.cell2.Scripts.OnBeforePrint = "cell2_BeforePrint"
        Me.cell2.StylePriority.UseBorders = False
        Me.cell2.StylePriority.UsePadding = False
        Me.cell2.StylePriority.UseTextAlignment = False
        Me.cell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell2.Weight = 0.3000000132653997R
        '
        'cell3
        '
        Me.cell3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell3.Name = "cell3"
        Me.cell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.cell3.Scripts.OnBeforePrint = "cell3_BeforePrint"
        Me.cell3.StylePriority.UseBorders = False
        Me.cell3.StylePriority.UsePadding = False
        Me.cell3.StylePriority.UseTextAlignment = False
        Me.cell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell3.Weight = 0.2999999940219481R
        '
        'cell4
        '
        Me.cell4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell4.Name = "cell4"
        Me.cell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 100.0!)
        Me.cell4.Scripts.OnBeforePrint = "cell4_BeforePrint"
        Me.cell4.StylePriority.UseBorders = False
        Me.cell4.StylePriority.UsePadding = False
        Me.cell4.StylePriority.UseTextAlignment = False
        Me.cell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell4.Weight = 0.2999999838493883R
        '
        'cell5
        '
        Me.cell5.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell5.Name = "cell5"
        Me.cell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 100.0!)
        Me.cell5.Scripts.OnBeforePrint = "cell5_BeforePrint"
        Me.cell5.StylePriority.UseBorders = False
        Me.cell5.StylePriority.UsePadding = False
        Me.cell5.StylePriority.UseTextAlignment = False
        Me.cell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell5.Weight = 0.2999998882155701R
        '
        'cell9
        '
        Me.cell9.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell9.Name = "cell9"
        Me.cell9.Scripts.OnBeforePrint = "cell9_BeforePrint"
        Me.cell9.StylePriority.UseBorders = False
        Me.cell9.StylePriority.UseTextAlignment = False
        Me.cell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell9.Weight = 0.2999999633311487R
        '
        'cell10
        '
        Me.cell10.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell10.Name = "cell10"
        Me.cell10.Scripts.OnBeforePrint = "cell10_BeforePrint"
        Me.cell10.StylePriority.UseBorders = False
        Me.cell10.StylePriority.UseTextAlignment = False
        Me.cell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell10.Weight = 0.30000000535820115R
        '
        'cell11
        '
        Me.cell11.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell11.Name = "cell11"
        Me.cell11.Scripts.OnBeforePrint = "cell11_BeforePrint"
        Me.cell11.StylePriority.UseBorders = False
        Me.cell11.StylePriority.UseTextAlignment = False
        Me.cell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell11.Weight = 0.30000000535820115R
        '
        'cell12
        '
        Me.cell12.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell12.Name = "cell12"
        Me.cell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.cell12.Scripts.OnBeforePrint = "cell12_BeforePrint"
        Me.cell12.StylePriority.UseBorders = False
        Me.cell12.StylePriority.UsePadding = False
        Me.cell12.StylePriority.UseTextAlignment = False
        Me.cell12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell12.Weight = 0.30000000535820115R
        '
        'cell13
        '
        Me.cell13.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell13.Name = "cell13"
        Me.cell13.Scripts.OnBeforePrint = "cell13_BeforePrint"
        Me.cell13.StylePriority.UseBorders = False
        Me.cell13.StylePriority.UseTextAlignment = False
        Me.cell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell13.Weight = 0.30000000535820115R
        '
        'cell14
        '
        Me.cell14.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell14.Name = "cell14"
        Me.cell14.Scripts.OnBeforePrint = "cell14_BeforePrint"
        Me.cell14.StylePriority.UseBorders = False
        Me.cell14.StylePriority.UseTextAlignment = False
        Me.cell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell14.Weight = 0.30000000454760933R
        '
        'cell15
        '
        Me.cell15.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell15.Name = "cell15"
        Me.cell15.Scripts.OnBeforePrint = "cell15_BeforePrint"
        Me.cell15.StylePriority.UseBorders = False
        Me.cell15.StylePriority.UseTextAlignment = False
        Me.cell15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell15.Weight = 0.30000000454760933R
        '
        'cell16
        '
        Me.cell16.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell16.Name = "cell16"
        Me.cell16.Scripts.OnBeforePrint = "cell16_BeforePrint"
        Me.cell16.StylePriority.UseBorders = False
        Me.cell16.StylePriority.UseTextAlignment = False
        Me.cell16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell16.Weight = 0.30000000454760933R
        '
        'cell17
        '
        Me.cell17.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell17.Name = "cell17"
        Me.cell17.Scripts.OnBeforePrint = "cell17_BeforePrint"
        Me.cell17.StylePriority.UseBorders = False
        Me.cell17.StylePriority.UseTextAlignment = False
        Me.cell17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell17.Weight = 0.3000000045476092R
        '
        'cell18
        '
        Me.cell18.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell18.Name = "cell18"
        Me.cell18.Scripts.OnBeforePrint = "cell18_BeforePrint"
        Me.cell18.StylePriority.UseBorders = False
        Me.cell18.StylePriority.UseTextAlignment = False
        Me.cell18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell18.Weight = 0.30000000454760967R
        '
        'cell19
        '
        Me.cell19.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell19.Name = "cell19"
        Me.cell19.Scripts.OnBeforePrint = "cell19_BeforePrint"
        Me.cell19.StylePriority.UseBorders = False
        Me.cell19.StylePriority.UseTextAlignment = False
        Me.cell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell19.Weight = 0.2999999756975848R
        '
        'cell20
        '
        Me.cell20.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell20.Name = "cell20"
        Me.cell20.Scripts.OnBeforePrint = "cell20_BeforePrint"
        Me.cell20.StylePriority.UseBorders = False
        Me.cell20.StylePriority.UseTextAlignment = False
        Me.cell20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell20.Weight = 0.29999997569758485R
        '
        'cell21
        '
        Me.cell21.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell21.Name = "cell21"
        Me.cell21.Scripts.OnBeforePrint = "cell21_BeforePrint"
        Me.cell21.StylePriority.UseBorders = False
        Me.cell21.StylePriority.UseTextAlignment = False
        Me.cell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell21.Weight = 0.29999997569758485R
        '
        'cell22
        '
        Me.cell22.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell22.Name = "cell22"
        Me.cell22.Scripts.OnBeforePrint = "cell22_BeforePrint"
        Me.cell22.StylePriority.UseBorders = False
        Me.cell22.StylePriority.UseTextAlignment = False
        Me.cell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell22.Weight = 0.29999997569758485R
        '
        'cell23
        '
        Me.cell23.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell23.Name = "cell23"
        Me.cell23.Scripts.OnBeforePrint = "cell23_BeforePrint"
        Me.cell23.StylePriority.UseBorders = False
        Me.cell23.StylePriority.UseTextAlignment = False
        Me.cell23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell23.Weight = 0.29999997569758485R
        '
        'cell24
        '
        Me.cell24.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell24.Name = "cell24"
        Me.cell24.Scripts.OnBeforePrint = "cell24_BeforePrint"
        Me.cell24.StylePriority.UseBorders = False
        Me.cell24.StylePriority.UseTextAlignment = False
        Me.cell24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell24.Weight = 0.2999999756975849R
        '
        'cell25
        '
        Me.cell25.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell25.Name = "cell25"
        Me.cell25.Scripts.OnBeforePrint = "cell25_BeforePrint"
        Me.cell25.StylePriority.UseBorders = False
        Me.cell25.StylePriority.UseTextAlignment = False
        Me.cell25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell25.Weight = 0.2999999851791209R
        '
        'cell26
        '
        Me.cell26.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell26.Name = "cell26"
        Me.cell26.Scripts.OnBeforePrint = "cell26_BeforePrint"
        Me.cell26.StylePriority.UseBorders = False
        Me.cell26.StylePriority.UseTextAlignment = False
        Me.cell26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell26.Weight = 0.29999998517912085R
        '
        'cell27
        '
        Me.cell27.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell27.Name = "cell27"
        Me.cell27.Scripts.OnBeforePrint = "cell27_BeforePrint"
        Me.cell27.StylePriority.UseBorders = False
        Me.cell27.StylePriority.UseTextAlignment = False
        Me.cell27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell27.Weight = 0.2999999820186089R
        '
        'cell28
        '
        Me.cell28.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell28.Name = "cell28"
        Me.cell28.Scripts.OnBeforePrint = "cell28_BeforePrint"
        Me.cell28.StylePriority.UseBorders = False
        Me.cell28.StylePriority.UseTextAlignment = False
        Me.cell28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell28.Weight = 0.2999999785347112R
        '
        'cell29
        '
        Me.cell29.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell29.Name = "cell29"
        Me.cell29.Scripts.OnBeforePrint = "cell29_BeforePrint"
        Me.cell29.StylePriority.UseBorders = False
        Me.cell29.StylePriority.UseTextAlignment = False
        Me.cell29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell29.Weight = 0.29999997853471116R
        '
        'cell30
        '
        Me.cell30.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell30.Name = "cell30"
        Me.cell30.Scripts.OnBeforePrint = "cell30_BeforePrint"
        Me.cell30.StylePriority.UseBorders = False
        Me.cell30.StylePriority.UseTextAlignment = False
        Me.cell30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell30.Weight = 0.2999999785347112R
        '
        'cell31
        '
        Me.cell31.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell31.Name = "cell31"
        Me.cell31.Scripts.OnBeforePrint = "cell31_BeforePrint"
        Me.cell31.StylePriority.UseBorders = False
        Me.cell31.StylePriority.UseTextAlignment = False
        Me.cell31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell31.Weight = 0.30000005482865355R
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 31.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 13.75001!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3, Me.XrTable1, Me.lblTitle})
        Me.PageHeader.HeightF = 122.9167!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrTable3
        '
        Me.XrTable3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 59.16669!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(1019.387!, 26.875!)
        Me.XrTable3.StylePriority.UseFont = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.d1, Me.d2, Me.d3, Me.d4, Me.d5, Me.d6, Me.d7, Me.d8, Me.d9, Me.d10, Me.d11, Me.d12, Me.d13, Me.d14, Me.d15, Me.d16, Me.d17, Me.d18, Me.d19, Me.d20, Me.d21, Me.d22, Me.d23, Me.d24, Me.d25, Me.d26, Me.d27, Me.d28, Me.d29, Me.d30, Me.d31})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.StylePriority.UsePadding = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell1.Weight = 0.8938718512765498R
        '
        'd1
        '
        Me.d1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d1.Name = "d1"
        Me.d1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.d1.StylePriority.UseBorders = False
        Me.d1.StylePriority.UseFont = False
        Me.d1.StylePriority.UsePadding = False
        Me.d1.StylePriority.UseTextAlignment = False
        Me.d1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d1.Weight = 0.30000001394514236R
        '
        'd2
        '
        Me.d2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d2.Name = "d2"
        Me.d2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.d2.StylePriority.UseBorders = False
        Me.d2.StylePriority.UseFont = False
        Me.d2.StylePriority.UsePadding = False
        Me.d2.StylePriority.UseTextAlignment = False
        Me.d2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d2.Weight = 0.3000000132653997R
        '
        'd3
        '
        Me.d3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d3.Name = "d3"
        Me.d3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.d3.StylePriority.UseBorders = False
        Me.d3.StylePriority.UseFont = False
        Me.d3.StylePriority.UsePadding = False
        Me.d3.StylePriority.UseTextAlignment = False
        Me.d3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d3.Weight = 0.2999999940219481R
        '
        'd4
        '
        Me.d4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d4.Name = "d4"
        Me.d4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 100.0!)
        Me.d4.StylePriority.UseBorders = False
        Me.d4.StylePriority.UseFont = False
        Me.d4.StylePriority.UsePadding = False
        Me.d4.StylePriority.UseTextAlignment = False
        Me.d4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d4.Weight = 0.2999999838493883R
        '
        'd5
        '
        Me.d5.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d5.Name = "d5"
        Me.d5.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 100.0!)
        Me.d5.StylePriority.UseBorders = False
        Me.d5.StylePriority.UseFont = False
        Me.d5.StylePriority.UsePadding = False
        Me.d5.StylePriority.UseTextAlignment = False
        Me.d5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d5.Weight = 0.2999998882155701R
        '
        'd6
        '
        Me.d6.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d6.Name = "d6"
        Me.d6.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.d6.Scripts.OnBeforePrint = "cellVet_BeforePrint"
        Me.d6.StylePriority.UseBorders = False
        Me.d6.StylePriority.UseFont = False
        Me.d6.StylePriority.UsePadding = False
        Me.d6.StylePriority.UseTextAlignment = False
        Me.d6.Tag = "days_outstanding"
        Me.d6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d6.Weight = 0.3000000505707665R
        '
        'd7
        '
        Me.d7.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d7.Name = "d7"
        Me.d7.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.d7.Scripts.OnBeforePrint = "cellHistory_BeforePrint"
        Me.d7.StylePriority.UseBorders = False
        Me.d7.StylePriority.UseFont = False
        Me.d7.StylePriority.UsePadding = False
        Me.d7.StylePriority.UseTextAlignment = False
        Me.d7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d7.Weight = 0.30000003061808744R
        '
        'd8
        '
        Me.d8.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d8.Name = "d8"
        Me.d8.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.d8.Scripts.OnBeforePrint = "cellCancelled_BeforePrint"
        Me.d8.StylePriority.UseBorders = False
        Me.d8.StylePriority.UseFont = False
        Me.d8.StylePriority.UsePadding = False
        Me.d8.StylePriority.UseTextAlignment = False
        Me.d8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d8.Weight = 0.30000000358467577R
        '
        'd9
        '
        Me.d9.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d9.Name = "d9"
        Me.d9.StylePriority.UseBorders = False
        Me.d9.StylePriority.UseFont = False
        Me.d9.StylePriority.UseTextAlignment = False
        Me.d9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d9.Weight = 0.3000000035846758R
        '
        'd10
        '
        Me.d10.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d10.Name = "d10"
        Me.d10.StylePriority.UseBorders = False
        Me.d10.StylePriority.UseFont = False
        Me.d10.StylePriority.UseTextAlignment = False
        Me.d10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d10.Weight = 0.30000000535820115R
        '
        'd11
        '
        Me.d11.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d11.Name = "d11"
        Me.d11.StylePriority.UseBorders = False
        Me.d11.StylePriority.UseFont = False
        Me.d11.StylePriority.UseTextAlignment = False
        Me.d11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d11.Weight = 0.30000000535820115R
        '
        'd12
        '
        Me.d12.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d12.Name = "d12"
        Me.d12.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.d12.StylePriority.UseBorders = False
        Me.d12.StylePriority.UseFont = False
        Me.d12.StylePriority.UsePadding = False
        Me.d12.StylePriority.UseTextAlignment = False
        Me.d12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d12.Weight = 0.30000000535820115R
        '
        'd13
        '
        Me.d13.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d13.Name = "d13"
        Me.d13.StylePriority.UseBorders = False
        Me.d13.StylePriority.UseFont = False
        Me.d13.StylePriority.UseTextAlignment = False
        Me.d13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d13.Weight = 0.30000000535820115R
        '
        'd14
        '
        Me.d14.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d14.Name = "d14"
        Me.d14.StylePriority.UseBorders = False
        Me.d14.StylePriority.UseFont = False
        Me.d14.StylePriority.UseTextAlignment = False
        Me.d14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d14.Weight = 0.30000000454760933R
        '
        'd15
        '
        Me.d15.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d15.Name = "d15"
        Me.d15.StylePriority.UseBorders = False
        Me.d15.StylePriority.UseFont = False
        Me.d15.StylePriority.UseTextAlignment = False
        Me.d15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d15.Weight = 0.30000000454760933R
        '
        'd16
        '
        Me.d16.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d16.Name = "d16"
        Me.d16.StylePriority.UseBorders = False
        Me.d16.StylePriority.UseFont = False
        Me.d16.StylePriority.UseTextAlignment = False
        Me.d16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d16.Weight = 0.30000000454760933R
        '
        'd17
        '
        Me.d17.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d17.Name = "d17"
        Me.d17.StylePriority.UseBorders = False
        Me.d17.StylePriority.UseFont = False
        Me.d17.StylePriority.UseTextAlignment = False
        Me.d17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d17.Weight = 0.3000000045476092R
        '
        'd18
        '
        Me.d18.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d18.Name = "d18"
        Me.d18.StylePriority.UseBorders = False
        Me.d18.StylePriority.UseFont = False
        Me.d18.StylePriority.UseTextAlignment = False
        Me.d18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d18.Weight = 0.30000000454760967R
        '
        'd19
        '
        Me.d19.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d19.Name = "d19"
        Me.d19.StylePriority.UseBorders = False
        Me.d19.StylePriority.UseFont = False
        Me.d19.StylePriority.UseTextAlignment = False
        Me.d19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d19.Weight = 0.2999999756975848R
        '
        'd20
        '
        Me.d20.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d20.Name = "d20"
        Me.d20.StylePriority.UseBorders = False
        Me.d20.StylePriority.UseFont = False
        Me.d20.StylePriority.UseTextAlignment = False
        Me.d20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d20.Weight = 0.29999997569758485R
        '
        'd21
        '
        Me.d21.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d21.Name = "d21"
        Me.d21.StylePriority.UseBorders = False
        Me.d21.StylePriority.UseFont = False
        Me.d21.StylePriority.UseTextAlignment = False
        Me.d21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d21.Weight = 0.29999997569758485R
        '
        'd22
        '
        Me.d22.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d22.Name = "d22"
        Me.d22.StylePriority.UseBorders = False
        Me.d22.StylePriority.UseFont = False
        Me.d22.StylePriority.UseTextAlignment = False
        Me.d22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d22.Weight = 0.29999997569758485R
        '
        'd23
        '
        Me.d23.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d23.Name = "d23"
        Me.d23.StylePriority.UseBorders = False
        Me.d23.StylePriority.UseFont = False
        Me.d23.StylePriority.UseTextAlignment = False
        Me.d23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d23.Weight = 0.29999997569758485R
        '
        'd24
        '
        Me.d24.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d24.Name = "d24"
        Me.d24.StylePriority.UseBorders = False
        Me.d24.StylePriority.UseFont = False
        Me.d24.StylePriority.UseTextAlignment = False
        Me.d24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d24.Weight = 0.2999999756975849R
        '
        'd25
        '
        Me.d25.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d25.Name = "d25"
        Me.d25.StylePriority.UseBorders = False
        Me.d25.StylePriority.UseFont = False
        Me.d25.StylePriority.UseTextAlignment = False
        Me.d25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d25.Weight = 0.2999999851791209R
        '
        'd26
        '
        Me.d26.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d26.Name = "d26"
        Me.d26.StylePriority.UseBorders = False
        Me.d26.StylePriority.UseFont = False
        Me.d26.StylePriority.UseTextAlignment = False
        Me.d26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d26.Weight = 0.29999998517912085R
        '
        'd27
        '
        Me.d27.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d27.Name = "d27"
        Me.d27.StylePriority.UseBorders = False
        Me.d27.StylePriority.UseFont = False
        Me.d27.StylePriority.UseTextAlignment = False
        Me.d27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d27.Weight = 0.2999999820186089R
        '
        'd28
        '
        Me.d28.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d28.Name = "d28"
        Me.d28.StylePriority.UseBorders = False
        Me.d28.StylePriority.UseFont = False
        Me.d28.StylePriority.UseTextAlignment = False
        Me.d28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d28.Weight = 0.2999999785347112R
        '
        'd29
        '
        Me.d29.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d29.Name = "d29"
        Me.d29.StylePriority.UseBorders = False
        Me.d29.StylePriority.UseFont = False
        Me.d29.StylePriority.UseTextAlignment = False
        Me.d29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d29.Weight = 0.29999997853471116R
        '
        'd30
        '
        Me.d30.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d30.Name = "d30"
        Me.d30.StylePriority.UseBorders = False
        Me.d30.StylePriority.UseFont = False
        Me.d30.StylePriority.UseTextAlignment = False
        Me.d30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d30.Weight = 0.2999999785347112R
        '
        'd31
        '
        Me.d31.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.d31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.d31.Name = "d31"
        Me.d31.StylePriority.UseBorders = False
        Me.d31.StylePriority.UseFont = False
        Me.d31.StylePriority.UseTextAlignment = False
        Me.d31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.d31.Weight = 0.30000005482865355R
        '
        'XrTable1
        '
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 86.04167!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1019.387!, 26.875!)
        Me.XrTable1.StylePriority.UseFont = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.hdrDesc, Me.hdr1, Me.hdr2, Me.hdr3, Me.hdr4, Me.hdr5, Me.hdr6, Me.hdr7, Me.hdr8, Me.hdr9, Me.hdr10, Me.hdr11, Me.hdr12, Me.hdr13, Me.hdr14, Me.hdr15, Me.hdr16, Me.hdr17, Me.hdr18, Me.hdr19, Me.hdr20, Me.hdr21, Me.hdr22, Me.hdr23, Me.hdr24, Me.hdr25, Me.hdr26, Me.hdr27, Me.hdr28, Me.hdr29, Me.hdr30, Me.hdr31})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'hdrDesc
        '
        Me.hdrDesc.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdrDesc.Name = "hdrDesc"
        Me.hdrDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.hdrDesc.StylePriority.UseBorders = False
        Me.hdrDesc.StylePriority.UsePadding = False
        Me.hdrDesc.StylePriority.UseTextAlignment = False
        Me.hdrDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.hdrDesc.Weight = 0.8938718512765498R
        '
        'hdr1
        '
        Me.hdr1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr1.Name = "hdr1"
        Me.hdr1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.hdr1.StylePriority.UseBorders = False
        Me.hdr1.StylePriority.UseFont = False
        Me.hdr1.StylePriority.UsePadding = False
        Me.hdr1.StylePriority.UseTextAlignment = False
        Me.hdr1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr1.Weight = 0.30000001394514236R
        '
        'hdr2
        '
        Me.hdr2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr2.Name = "hdr2"
        Me.hdr2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.hdr2.StylePriority.UseBorders = False
        Me.hdr2.StylePriority.UseFont = False
        Me.hdr2.StylePriority.UsePadding = False
        Me.hdr2.StylePriority.UseTextAlignment = False
        Me.hdr2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr2.Weight = 0.3000000132653997R
        '
        'hdr3
        '
        Me.hdr3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr3.Name = "hdr3"
        Me.hdr3.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.hdr3.StylePriority.UseBorders = False
        Me.hdr3.StylePriority.UseFont = False
        Me.hdr3.StylePriority.UsePadding = False
        Me.hdr3.StylePriority.UseTextAlignment = False
        Me.hdr3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr3.Weight = 0.2999999940219481R
        '
        'hdr4
        '
        Me.hdr4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr4.Name = "hdr4"
        Me.hdr4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 100.0!)
        Me.hdr4.StylePriority.UseBorders = False
        Me.hdr4.StylePriority.UseFont = False
        Me.hdr4.StylePriority.UsePadding = False
        Me.hdr4.StylePriority.UseTextAlignment = False
        Me.hdr4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr4.Weight = 0.2999999838493883R
        '
        'hdr5
        '
        Me.hdr5.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr5.Name = "hdr5"
        Me.hdr5.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 100.0!)
        Me.hdr5.StylePriority.UseBorders = False
        Me.hdr5.StylePriority.UseFont = False
        Me.hdr5.StylePriority.UsePadding = False
        Me.hdr5.StylePriority.UseTextAlignment = False
        Me.hdr5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr5.Weight = 0.2999998882155701R
        '
        'hdr6
        '
        Me.hdr6.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr6.Name = "hdr6"
        Me.hdr6.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.hdr6.Scripts.OnBeforePrint = "cellVet_BeforePrint"
        Me.hdr6.StylePriority.UseBorders = False
        Me.hdr6.StylePriority.UseFont = False
        Me.hdr6.StylePriority.UsePadding = False
        Me.hdr6.StylePriority.UseTextAlignment = False
        Me.hdr6.Tag = "days_outstanding"
        Me.hdr6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr6.Weight = 0.3000000505707665R
        '
        'hdr7
        '
        Me.hdr7.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr7.Name = "hdr7"
        Me.hdr7.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.hdr7.Scripts.OnBeforePrint = "cellHistory_BeforePrint"
        Me.hdr7.StylePriority.UseBorders = False
        Me.hdr7.StylePriority.UseFont = False
        Me.hdr7.StylePriority.UsePadding = False
        Me.hdr7.StylePriority.UseTextAlignment = False
        Me.hdr7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr7.Weight = 0.30000003061808744R
        '
        'hdr8
        '
        Me.hdr8.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr8.Name = "hdr8"
        Me.hdr8.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.hdr8.Scripts.OnBeforePrint = "cellCancelled_BeforePrint"
        Me.hdr8.StylePriority.UseBorders = False
        Me.hdr8.StylePriority.UseFont = False
        Me.hdr8.StylePriority.UsePadding = False
        Me.hdr8.StylePriority.UseTextAlignment = False
        Me.hdr8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr8.Weight = 0.30000000358467577R
        '
        'hdr9
        '
        Me.hdr9.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr9.Name = "hdr9"
        Me.hdr9.StylePriority.UseBorders = False
        Me.hdr9.StylePriority.UseFont = False
        Me.hdr9.StylePriority.UseTextAlignment = False
        Me.hdr9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr9.Weight = 0.3000000035846758R
        '
        'hdr10
        '
        Me.hdr10.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr10.Name = "hdr10"
        Me.hdr10.StylePriority.UseBorders = False
        Me.hdr10.StylePriority.UseFont = False
        Me.hdr10.StylePriority.UseTextAlignment = False
        Me.hdr10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr10.Weight = 0.30000000535820115R
        '
        'hdr11
        '
        Me.hdr11.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr11.Name = "hdr11"
        Me.hdr11.StylePriority.UseBorders = False
        Me.hdr11.StylePriority.UseFont = False
        Me.hdr11.StylePriority.UseTextAlignment = False
        Me.hdr11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr11.Weight = 0.30000000535820115R
        '
        'hdr12
        '
        Me.hdr12.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr12.Name = "hdr12"
        Me.hdr12.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.hdr12.StylePriority.UseBorders = False
        Me.hdr12.StylePriority.UseFont = False
        Me.hdr12.StylePriority.UsePadding = False
        Me.hdr12.StylePriority.UseTextAlignment = False
        Me.hdr12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr12.Weight = 0.30000000535820115R
        '
        'hdr13
        '
        Me.hdr13.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr13.Name = "hdr13"
        Me.hdr13.StylePriority.UseBorders = False
        Me.hdr13.StylePriority.UseFont = False
        Me.hdr13.StylePriority.UseTextAlignment = False
        Me.hdr13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr13.Weight = 0.30000000535820115R
        '
        'hdr14
        '
        Me.hdr14.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr14.Name = "hdr14"
        Me.hdr14.StylePriority.UseBorders = False
        Me.hdr14.StylePriority.UseFont = False
        Me.hdr14.StylePriority.UseTextAlignment = False
        Me.hdr14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr14.Weight = 0.30000000454760933R
        '
        'hdr15
        '
        Me.hdr15.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr15.Name = "hdr15"
        Me.hdr15.StylePriority.UseBorders = False
        Me.hdr15.StylePriority.UseFont = False
        Me.hdr15.StylePriority.UseTextAlignment = False
        Me.hdr15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr15.Weight = 0.30000000454760933R
        '
        'hdr16
        '
        Me.hdr16.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr16.Name = "hdr16"
        Me.hdr16.StylePriority.UseBorders = False
        Me.hdr16.StylePriority.UseFont = False
        Me.hdr16.StylePriority.UseTextAlignment = False
        Me.hdr16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr16.Weight = 0.30000000454760933R
        '
        'hdr17
        '
        Me.hdr17.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr17.Name = "hdr17"
        Me.hdr17.StylePriority.UseBorders = False
        Me.hdr17.StylePriority.UseFont = False
        Me.hdr17.StylePriority.UseTextAlignment = False
        Me.hdr17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr17.Weight = 0.3000000045476092R
        '
        'hdr18
        '
        Me.hdr18.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr18.Name = "hdr18"
        Me.hdr18.StylePriority.UseBorders = False
        Me.hdr18.StylePriority.UseFont = False
        Me.hdr18.StylePriority.UseTextAlignment = False
        Me.hdr18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr18.Weight = 0.30000000454760967R
        '
        'hdr19
        '
        Me.hdr19.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr19.Name = "hdr19"
        Me.hdr19.StylePriority.UseBorders = False
        Me.hdr19.StylePriority.UseFont = False
        Me.hdr19.StylePriority.UseTextAlignment = False
        Me.hdr19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr19.Weight = 0.2999999756975848R
        '
        'hdr20
        '
        Me.hdr20.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr20.Name = "hdr20"
        Me.hdr20.StylePriority.UseBorders = False
        Me.hdr20.StylePriority.UseFont = False
        Me.hdr20.StylePriority.UseTextAlignment = False
        Me.hdr20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr20.Weight = 0.29999997569758485R
        '
        'hdr21
        '
        Me.hdr21.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr21.Name = "hdr21"
        Me.hdr21.StylePriority.UseBorders = False
        Me.hdr21.StylePriority.UseFont = False
        Me.hdr21.StylePriority.UseTextAlignment = False
        Me.hdr21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr21.Weight = 0.29999997569758485R
        '
        'hdr22
        '
        Me.hdr22.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr22.Name = "hdr22"
        Me.hdr22.StylePriority.UseBorders = False
        Me.hdr22.StylePriority.UseFont = False
        Me.hdr22.StylePriority.UseTextAlignment = False
        Me.hdr22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr22.Weight = 0.29999997569758485R
        '
        'hdr23
        '
        Me.hdr23.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr23.Name = "hdr23"
        Me.hdr23.StylePriority.UseBorders = False
        Me.hdr23.StylePriority.UseFont = False
        Me.hdr23.StylePriority.UseTextAlignment = False
        Me.hdr23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr23.Weight = 0.29999997569758485R
        '
        'hdr24
        '
        Me.hdr24.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr24.Name = "hdr24"
        Me.hdr24.StylePriority.UseBorders = False
        Me.hdr24.StylePriority.UseFont = False
        Me.hdr24.StylePriority.UseTextAlignment = False
        Me.hdr24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr24.Weight = 0.2999999756975849R
        '
        'hdr25
        '
        Me.hdr25.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr25.Name = "hdr25"
        Me.hdr25.StylePriority.UseBorders = False
        Me.hdr25.StylePriority.UseFont = False
        Me.hdr25.StylePriority.UseTextAlignment = False
        Me.hdr25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr25.Weight = 0.2999999851791209R
        '
        'hdr26
        '
        Me.hdr26.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr26.Name = "hdr26"
        Me.hdr26.StylePriority.UseBorders = False
        Me.hdr26.StylePriority.UseFont = False
        Me.hdr26.StylePriority.UseTextAlignment = False
        Me.hdr26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr26.Weight = 0.29999998517912085R
        '
        'hdr27
        '
        Me.hdr27.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr27.Name = "hdr27"
        Me.hdr27.StylePriority.UseBorders = False
        Me.hdr27.StylePriority.UseFont = False
        Me.hdr27.StylePriority.UseTextAlignment = False
        Me.hdr27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr27.Weight = 0.2999999820186089R
        '
        'hdr28
        '
        Me.hdr28.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr28.Name = "hdr28"
        Me.hdr28.StylePriority.UseBorders = False
        Me.hdr28.StylePriority.UseFont = False
        Me.hdr28.StylePriority.UseTextAlignment = False
        Me.hdr28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr28.Weight = 0.2999999785347112R
        '
        'hdr29
        '
        Me.hdr29.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr29.Name = "hdr29"
        Me.hdr29.StylePriority.UseBorders = False
        Me.hdr29.StylePriority.UseFont = False
        Me.hdr29.StylePriority.UseTextAlignment = False
        Me.hdr29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr29.Weight = 0.29999997853471116R
        '
        'hdr30
        '
        Me.hdr30.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr30.Name = "hdr30"
        Me.hdr30.StylePriority.UseBorders = False
        Me.hdr30.StylePriority.UseFont = False
        Me.hdr30.StylePriority.UseTextAlignment = False
        Me.hdr30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr30.Weight = 0.2999999785347112R
        '
        'hdr31
        '
        Me.hdr31.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdr31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hdr31.Name = "hdr31"
        Me.hdr31.StylePriority.UseBorders = False
        Me.hdr31.StylePriority.UseFont = False
        Me.hdr31.StylePriority.UseTextAlignment = False
        Me.hdr31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.hdr31.Weight = 0.30000005482865355R
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Silver
        Me.lblTitle.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.00001!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(1019.387!, 29.99998!)
        Me.lblTitle.StylePriority.UseBackColor = False
        Me.lblTitle.StylePriority.UseBorders = False
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Work Summary date - date"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'start_date
        '
        Me.start_date.Description = "Start Date"
        Me.start_date.Name = "start_date"
        Me.start_date.Type = GetType(Date)
        Me.start_date.ValueInfo = "04/19/2023 21:16:01"
        '
        'cell6
        '
        Me.cell6.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell6.Name = "cell6"
        Me.cell6.Scripts.OnBeforePrint = "cell6_BeforePrint"
        Me.cell6.StylePriority.UseBorders = False
        Me.cell6.StylePriority.UseTextAlignment = False
        Me.cell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell6.Weight = 0.30000004639866534R
        '
        'cell7
        '
        Me.cell7.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell7.Name = "cell7"
        Me.cell7.Scripts.OnBeforePrint = "cell7_BeforePrint"
        Me.cell7.StylePriority.UseBorders = False
        Me.cell7.StylePriority.UseTextAlignment = False
        Me.cell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell7.Weight = 0.3000000385083764R
        '
        'cell8
        '
        Me.cell8.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cell8.Name = "cell8"
        Me.cell8.Scripts.OnBeforePrint = "cell8_BeforePrint"
        Me.cell8.StylePriority.UseBorders = False
        Me.cell8.StylePriority.UseTextAlignment = False
        Me.cell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.cell8.Weight = 0.30000004012001513R
        '
        'XtraCustomJalneliaSumm
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(27, 36, 31, 14)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.start_date})
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Scripts.OnAfterPrint = "XtraCustomJalneliaSumm_AfterPrint"
        Me.Scripts.OnBeforePrint = "XtraCustomJalneliaSumm_BeforePrint"
        Me.Scripts.OnParametersRequestBeforeShow = "XtraCustomJalneliaSumm_ParametersRequestBeforeShow"
        Me.Scripts.OnParametersRequestSubmit = "XtraCustomJalneliaSumm_ParametersRequestSubmit"
        Me.ScriptsSource = resources.GetString("$this.ScriptsSource")
        Me.Version = "12.2"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellDesc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell29 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell30 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell31 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents hdrDesc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr29 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr30 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdr31 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents start_date As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d29 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d30 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents d31 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cell8 As DevExpress.XtraReports.UI.XRTableCell
End Class
End Namespace
