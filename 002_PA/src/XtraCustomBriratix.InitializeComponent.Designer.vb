Namespace PA
Partial Class XtraCustomBriratix
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(XtraCustomBriratix))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cMonth1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cMonth2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cMonth3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cMonth4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cMonth5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cMonth6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cMonth7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cMonth8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cMonth9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cMonth10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cMonth11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cMonth12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cDays1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cDays2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cDays3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cDays4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cDays5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cDays6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cDays7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cDays8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cDays9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cDays10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cDays11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cDays12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBookings1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBookings2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBookings3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBookings4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBookings5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBookings6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBookings7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBookings8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBookings9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBookings10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBookings11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBookings12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cCharged1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cCharged2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cCharged3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cCharged4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cCharged5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cCharged6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cCharged7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cCharged8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cCharged9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cCharged10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cCharged11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cCharged12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvg1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvg2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvg3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvg4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvg5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvg6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvg7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvg8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvg9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvg10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvg11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvg12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBillable1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBillable2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBillable3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBillable4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBillable5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBillable6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBillable7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBillable8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBillable9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBillable10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBillable11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBillable12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvailable1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvailable2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvailable3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvailable4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvailable5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvailable6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvailable7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvailable8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvailable9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvailable10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvailable11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvailable12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cActual1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cActual2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cActual3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cActual4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cActual5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cActual6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cActual7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cActual8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cActual9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cActual10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cActual11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cActual12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell44 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cOcc1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cOcc2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cOcc3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cOcc4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cOcc5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cOcc6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cOcc7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cOcc8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cOcc9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cOcc10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cOcc11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cOcc12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.start_date = New DevExpress.XtraReports.Parameters.Parameter()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cMonth1b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cMonth2b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cMonth3b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cMonth4b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cMonth5b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cMonth6b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cMonth7b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cMonth8b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cMonth9b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cMonth10b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cMonth11b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cMonth12b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cDays1b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cDays2b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cDays3b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cDays4b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cDays5b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cDays6b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cDays7b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cDays8b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cDays9b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cDays10b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cDays11b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cDays12b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell47 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBookings1b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBookings2b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBookings3b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBookings4b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBookings5b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBookings6b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBookings7b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBookings8b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBookings9b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBookings10b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBookings11b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBookings12b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell60 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell61 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cCharged1b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cCharged2b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cCharged3b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cCharged4b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cCharged5b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cCharged6b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cCharged7b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cCharged8b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cCharged9b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cCharged10b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cCharged11b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cCharged12b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell74 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell75 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvg1b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvg2b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvg3b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvg4b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvg5b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvg6b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvg7b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvg8b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvg9b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvg10b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvg11b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvg12b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell88 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell89 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBillable1b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBillable2b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBillable3b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBillable4b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBillable5b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBillable6b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBillable7b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBillable8b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBillable9b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBillable10b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBillable11b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cBillable12b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell102 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell103 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvailable1b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvailable2b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvailable3b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvailable4b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvailable5b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvailable6b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvailable7b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvailable8b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvailable9b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvailable10b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvailable11b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cAvailable12b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell116 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell117 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cActual1b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cActual2b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cActual3b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cActual4b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cActual5b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cActual6b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cActual7b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cActual8b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cActual9b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cActual10b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cActual11b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cActual12b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell130 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell131 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cOcc1b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cOcc2b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cOcc3b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cOcc4b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cOcc5b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cOcc6b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cOcc7b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cOcc8b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cOcc9b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cOcc10b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cOcc11b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cOcc12b = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell144 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.end_date = New DevExpress.XtraReports.Parameters.Parameter()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.HeightF = 11.45833!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        Me.TopMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitle, Me.XrTable2, Me.XrTable1})
        Me.TopMargin.HeightF = 688.9585!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable1
        '
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(10.00023!, 70.41667!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 0, 0, 100.0!)
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow7, Me.XrTableRow9, Me.XrTableRow8, Me.XrTableRow6, Me.XrTableRow5, Me.XrTableRow4, Me.XrTableRow3, Me.XrTableRow2})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1021.0!, 225.0!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UsePadding = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.cMonth1, Me.cMonth2, Me.cMonth3, Me.cMonth4, Me.cMonth5, Me.cMonth6, Me.cMonth7, Me.cMonth8, Me.cMonth9, Me.cMonth10, Me.cMonth11, Me.cMonth12, Me.XrTableCell37})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "DOGS"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell1.Weight = 0.504285052053842R
        '
        'cMonth1
        '
        Me.cMonth1.Name = "cMonth1"
        Me.cMonth1.Text = "Jan-16"
        Me.cMonth1.Weight = 0.16454456228467323R
        '
        'cMonth2
        '
        Me.cMonth2.Name = "cMonth2"
        Me.cMonth2.Text = "Feb"
        Me.cMonth2.Weight = 0.16454456602090956R
        '
        'cMonth3
        '
        Me.cMonth3.Name = "cMonth3"
        Me.cMonth3.Text = "Mar"
        Me.cMonth3.Weight = 0.1645445660209095R
        '
        'cMonth4
        '
        Me.cMonth4.Name = "cMonth4"
        Me.cMonth4.Text = "Apr"
        Me.cMonth4.Weight = 0.16454456602090956R
        '
        'cMonth5
        '
        Me.cMonth5.Name = "cMonth5"
        Me.cMonth5.Text = "May"
        Me.cMonth5.Weight = 0.16454456041655507R
        '
        'cMonth6
        '
        Me.cMonth6.Name = "cMonth6"
        Me.cMonth6.Text = "Jun"
        Me.cMonth6.Weight = 0.16454455668031875R
        '
        'cMonth7
        '
        Me.cMonth7.Name = "cMonth7"
        Me.cMonth7.Text = "Jul"
        Me.cMonth7.Weight = 0.1645445678890277R
        '
        'cMonth8
        '
        Me.cMonth8.Name = "cMonth8"
        Me.cMonth8.Text = "Aug"
        Me.cMonth8.Weight = 0.16454456788902766R
        '
        'cMonth9
        '
        Me.cMonth9.Name = "cMonth9"
        Me.cMonth9.Text = "Sep"
        Me.cMonth9.Weight = 0.16454455668031875R
        '
        'cMonth10
        '
        Me.cMonth10.Name = "cMonth10"
        Me.cMonth10.Text = "Oct"
        Me.cMonth10.Weight = 0.1645445790977366R
        '
        'cMonth11
        '
        Me.cMonth11.Name = "cMonth11"
        Me.cMonth11.Text = "Nov"
        Me.cMonth11.Weight = 0.16454455668031875R
        '
        'cMonth12
        '
        Me.cMonth12.Name = "cMonth12"
        Me.cMonth12.Text = "Dec"
        Me.cMonth12.Weight = 0.1645445566803188R
        '
        'XrTableCell37
        '
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.StylePriority.UseTextAlignment = False
        Me.XrTableCell37.Text = "Comments"
        Me.XrTableCell37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell37.Weight = 0.5211801855851341R
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell19, Me.cDays1, Me.cDays2, Me.cDays3, Me.cDays4, Me.cDays5, Me.cDays6, Me.cDays7, Me.cDays8, Me.cDays9, Me.cDays10, Me.cDays11, Me.cDays12, Me.XrTableCell38})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Weight = 1.0R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.StylePriority.UseTextAlignment = False
        Me.XrTableCell19.Text = "Days per month"
        Me.XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell19.Weight = 0.504285052053842R
        '
        'cDays1
        '
        Me.cDays1.Name = "cDays1"
        Me.cDays1.Text = "30"
        Me.cDays1.Weight = 0.16454456228467323R
        '
        'cDays2
        '
        Me.cDays2.Name = "cDays2"
        Me.cDays2.Text = "30"
        Me.cDays2.Weight = 0.16454456602090956R
        '
        'cDays3
        '
        Me.cDays3.Name = "cDays3"
        Me.cDays3.Text = "30"
        Me.cDays3.Weight = 0.1645445660209095R
        '
        'cDays4
        '
        Me.cDays4.Name = "cDays4"
        Me.cDays4.Text = "30"
        Me.cDays4.Weight = 0.16454456602090956R
        '
        'cDays5
        '
        Me.cDays5.Name = "cDays5"
        Me.cDays5.Text = "30"
        Me.cDays5.Weight = 0.16454456041655507R
        '
        'cDays6
        '
        Me.cDays6.Name = "cDays6"
        Me.cDays6.Text = "30"
        Me.cDays6.Weight = 0.16454455668031875R
        '
        'cDays7
        '
        Me.cDays7.Name = "cDays7"
        Me.cDays7.Text = "30"
        Me.cDays7.Weight = 0.1645445678890277R
        '
        'cDays8
        '
        Me.cDays8.Name = "cDays8"
        Me.cDays8.Text = "30"
        Me.cDays8.Weight = 0.16454456788902766R
        '
        'cDays9
        '
        Me.cDays9.Name = "cDays9"
        Me.cDays9.Text = "30"
        Me.cDays9.Weight = 0.16454455668031875R
        '
        'cDays10
        '
        Me.cDays10.Name = "cDays10"
        Me.cDays10.Text = "30"
        Me.cDays10.Weight = 0.1645445790977366R
        '
        'cDays11
        '
        Me.cDays11.Name = "cDays11"
        Me.cDays11.Text = "30"
        Me.cDays11.Weight = 0.16454455668031875R
        '
        'cDays12
        '
        Me.cDays12.Name = "cDays12"
        Me.cDays12.Text = "30"
        Me.cDays12.Weight = 0.1645445566803188R
        '
        'XrTableCell38
        '
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.StylePriority.UseTextAlignment = False
        Me.XrTableCell38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell38.Weight = 0.5211801855851341R
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell25, Me.cBookings1, Me.cBookings2, Me.cBookings3, Me.cBookings4, Me.cBookings5, Me.cBookings6, Me.cBookings7, Me.cBookings8, Me.cBookings9, Me.cBookings10, Me.cBookings11, Me.cBookings12, Me.XrTableCell39})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Weight = 1.0R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.StylePriority.UseTextAlignment = False
        Me.XrTableCell25.Text = "Dog Bookings"
        Me.XrTableCell25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell25.Weight = 0.504285052053842R
        '
        'cBookings1
        '
        Me.cBookings1.Name = "cBookings1"
        Me.cBookings1.Weight = 0.16454456228467323R
        '
        'cBookings2
        '
        Me.cBookings2.Name = "cBookings2"
        Me.cBookings2.Weight = 0.16454456602090956R
        '
        'cBookings3
        '
        Me.cBookings3.Name = "cBookings3"
        Me.cBookings3.Weight = 0.1645445660209095R
        '
        'cBookings4
        '
        Me.cBookings4.Name = "cBookings4"
        Me.cBookings4.Weight = 0.16454456602090956R
        '
        'cBookings5
        '
        Me.cBookings5.Name = "cBookings5"
        Me.cBookings5.Weight = 0.16454456041655507R
        '
        'cBookings6
        '
        Me.cBookings6.Name = "cBookings6"
        Me.cBookings6.Weight = 0.16454455668031875R
        '
        'cBookings7
        '
        Me.cBookings7.Name = "cBookings7"
        Me.cBookings7.Weight = 0.1645445678890277R
        '
        'cBookings8
        '
        Me.cBookings8.Name = "cBookings8"
        Me.cBookings8.Weight = 0.16454456788902766R
        '
        'cBookings9
        '
        Me.cBookings9.Name = "cBookings9"
        Me.cBookings9.Weight = 0.16454455668031875R
        '
        'cBookings10
        '
        Me.cBookings10.Name = "cBookings10"
        Me.cBookings10.Weight = 0.1645445790977366R
        '
        'cBookings11
        '
        Me.cBookings11.Name = "cBookings11"
        Me.cBookings11.Weight = 0.16454455668031875R
        '
        'cBookings12
        '
        Me.cBookings12.Name = "cBookings12"
        Me.cBookings12.Weight = 0.1645445566803188R
        '
        'XrTableCell39
        '
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.StylePriority.UseTextAlignment = False
        Me.XrTableCell39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell39.Weight = 0.5211801855851341R
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell22, Me.cCharged1, Me.cCharged2, Me.cCharged3, Me.cCharged4, Me.cCharged5, Me.cCharged6, Me.cCharged7, Me.cCharged8, Me.cCharged9, Me.cCharged10, Me.cCharged11, Me.cCharged12, Me.XrTableCell40})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Weight = 1.0R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.StylePriority.UseTextAlignment = False
        Me.XrTableCell22.Text = "Days Charged"
        Me.XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell22.Weight = 0.504285052053842R
        '
        'cCharged1
        '
        Me.cCharged1.Name = "cCharged1"
        Me.cCharged1.Weight = 0.16454456228467323R
        '
        'cCharged2
        '
        Me.cCharged2.Name = "cCharged2"
        Me.cCharged2.Weight = 0.16454456602090956R
        '
        'cCharged3
        '
        Me.cCharged3.Name = "cCharged3"
        Me.cCharged3.Weight = 0.1645445660209095R
        '
        'cCharged4
        '
        Me.cCharged4.Name = "cCharged4"
        Me.cCharged4.Weight = 0.16454456602090956R
        '
        'cCharged5
        '
        Me.cCharged5.Name = "cCharged5"
        Me.cCharged5.Weight = 0.16454456041655507R
        '
        'cCharged6
        '
        Me.cCharged6.Name = "cCharged6"
        Me.cCharged6.Weight = 0.16454455668031875R
        '
        'cCharged7
        '
        Me.cCharged7.Name = "cCharged7"
        Me.cCharged7.Weight = 0.1645445678890277R
        '
        'cCharged8
        '
        Me.cCharged8.Name = "cCharged8"
        Me.cCharged8.Weight = 0.16454456788902766R
        '
        'cCharged9
        '
        Me.cCharged9.Name = "cCharged9"
        Me.cCharged9.Weight = 0.16454455668031875R
        '
        'cCharged10
        '
        Me.cCharged10.Name = "cCharged10"
        Me.cCharged10.Weight = 0.1645445790977366R
        '
        'cCharged11
        '
        Me.cCharged11.Name = "cCharged11"
        Me.cCharged11.Weight = 0.16454455668031875R
        '
        'cCharged12
        '
        Me.cCharged12.Name = "cCharged12"
        Me.cCharged12.Weight = 0.1645445566803188R
        '
        'XrTableCell40
        '
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.StylePriority.UseTextAlignment = False
        Me.XrTableCell40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell40.Weight = 0.5211801855851341R
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell16, Me.cAvg1, Me.cAvg2, Me.cAvg3, Me.cAvg4, Me.cAvg5, Me.cAvg6, Me.cAvg7, Me.cAvg8, Me.cAvg9, Me.cAvg10, Me.cAvg11, Me.cAvg12, Me.XrTableCell41})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 1.0R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.StylePriority.UseTextAlignment = False
        Me.XrTableCell16.Text = "Average Stay per Dog (days)"
        Me.XrTableCell16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell16.Weight = 0.504285052053842R
        '
        'cAvg1
        '
        Me.cAvg1.Name = "cAvg1"
        Me.cAvg1.Weight = 0.16454456228467323R
        '
        'cAvg2
        '
        Me.cAvg2.Name = "cAvg2"
        Me.cAvg2.Weight = 0.16454456602090956R
        '
        'cAvg3
        '
        Me.cAvg3.Name = "cAvg3"
        Me.cAvg3.Weight = 0.1645445660209095R
        '
        'cAvg4
        '
        Me.cAvg4.Name = "cAvg4"
        Me.cAvg4.Weight = 0.16454456602090956R
        '
        'cAvg5
        '
        Me.cAvg5.Name = "cAvg5"
        Me.cAvg5.Weight = 0.16454456041655507R
        '
        'cAvg6
        '
        Me.cAvg6.Name = "cAvg6"
        Me.cAvg6.Weight = 0.16454455668031875R
        '
        'cAvg7
        '
        Me.cAvg7.Name = "cAvg7"
        Me.cAvg7.Weight = 0.1645445678890277R
        '
        'cAvg8
        '
        Me.cAvg8.Name = "cAvg8"
        Me.cAvg8.Weight = 0.16454456788902766R
        '
        'cAvg9
        '
        Me.cAvg9.Name = "cAvg9"
        Me.cAvg9.Weight = 0.16454455668031875R
        '
        'cAvg10
        '
        Me.cAvg10.Name = "cAvg10"
        Me.cAvg10.Weight = 0.1645445790977366R
        '
        'cAvg11
        '
        Me.cAvg11.Name = "cAvg11"
        Me.cAvg11.Weight = 0.16454455668031875R
        '
        'cAvg12
        '
        Me.cAvg12.Name = "cAvg12"
        Me.cAvg12.Weight = 0.1645445566803188R
        '
        'XrTableCell41
        '
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.StylePriority.UseTextAlignment = False
        Me.XrTableCell41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell41.Weight = 0.5211801855851341R
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13, Me.cBillable1, Me.cBillable2, Me.cBillable3, Me.cBillable4, Me.cBillable5, Me.cBillable6, Me.cBillable7, Me.cBillable8, Me.cBillable9, Me.cBillable10, Me.cBillable11, Me.cBillable12, Me.XrTableCell42})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 1.0R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.StylePriority.UseTextAlignment = False
        Me.XrTableCell13.Text = "Total Billable days"
        Me.XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell13.Weight = 0.504285052053842R
        '
        'cBillable1
        '
        Me.cBillable1.Name = "cBillable1"
        Me.cBillable1.Weight = 0.16454456228467323R
        '
        'cBillable2
        '
        Me.cBillable2.Name = "cBillable2"
        Me.cBillable2.Weight = 0.16454456602090956R
        '
        'cBillable3
        '
        Me.cBillable3.Name = "cBillable3"
        Me.cBillable3.Weight = 0.1645445660209095R
        '
        'cBillable4
        '
        Me.cBillable4.Name = "cBillable4"
        Me.cBillable4.Weight = 0.16454456602090956R
        '
        'cBillable5
        '
        Me.cBillable5.Name = "cBillable5"
        Me.cBillable5.Weight = 0.16454456041655507R
        '
        'cBillable6
        '
        Me.cBillable6.Name = "cBillable6"
        Me.cBillable6.Weight = 0.16454455668031875R
        '
        'cBillable7
        '
        Me.cBillable7.Name = "cBillable7"
        Me.cBillable7.Weight = 0.1645445678890277R
        '
        'cBillable8
        '
        Me.cBillable8.Name = "cBillable8"
        Me.cBillable8.Weight = 0.16454456788902766R
        '
        'cBillable9
        '
        Me.cBillable9.Name = "cBillable9"
        Me.cBillable9.Weight = 0.16454455668031875R
        '
        'cBillable10
        '
        Me.cBillable10.Name = "cBillable10"
        Me.cBillable10.Weight = 0.1645445790977366R
        '
        'cBillable11
        '
        Me.cBillable11.Name = "cBillable11"
        Me.cBillable11.Weight = 0.16454455668031875R
        '
        'cBillable12
        '
        Me.cBillable12.Name = "cBillable12"
        Me.cBillable12.Weight = 0.1645445566803188R
        '
        'XrTableCell42
        '
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.StylePriority.UseTextAlignment = False
        Me.XrTableCell42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell42.Weight = 0.5211801855851341R
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell10, Me.cAvailable1, Me.cAvailable2, Me.cAvailable3, Me.cAvailable4, Me.cAvailable5, Me.cAvailable6, Me.cAvailable7, Me.cAvailable8, Me.cAvailable9, Me.cAvailable10, Me.cAvailable11, Me.cAvailable12, Me.XrTableCell43})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        Me.XrTableCell10.Text = "Total Dog Kennels Available"
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell10.Weight = 0.504285052053842R
        '
        'cAvailable1
        '
        Me.cAvailable1.Name = "cAvailable1"
        Me.cAvailable1.Weight = 0.16454456228467323R
        '
        'cAvailable2
        '
        Me.cAvailable2.Name = "cAvailable2"
        Me.cAvailable2.Weight = 0.16454456602090956R
        '
        'cAvailable3
        '
        Me.cAvailable3.Name = "cAvailable3"
        Me.cAvailable3.Weight = 0.1645445660209095R
        '
        'cAvailable4
        '
        Me.cAvailable4.Name = "cAvailable4"
        Me.cAvailable4.Weight = 0.16454456602090956R
        '
        'cAvailable5
        '
        Me.cAvailable5.Name = "cAvailable5"
        Me.cAvailable5.Weight = 0.16454456041655507R
        '
        'cAvailable6
        '
        Me.cAvailable6.Name = "cAvailable6"
        Me.cAvailable6.Weight = 0.16454455668031875R
        '
        'cAvailable7
        '
        Me.cAvailable7.Name = "cAvailable7"
        Me.cAvailable7.Weight = 0.1645445678890277R
        '
        'cAvailable8
        '
        Me.cAvailable8.Name = "cAvailable8"
        Me.cAvailable8.Weight = 0.16454456788902766R
        '
        'cAvailable9
        '
        Me.cAvailable9.Name = "cAvailable9"
        Me.cAvailable9.Weight = 0.16454455668031875R
        '
        'cAvailable10
        '
        Me.cAvailable10.Name = "cAvailable10"
        Me.cAvailable10.Weight = 0.1645445790977366R
        '
        'cAvailable11
        '
        Me.cAvailable11.Name = "cAvailable11"
        Me.cAvailable11.Weight = 0.16454455668031875R
        '
        'cAvailable12
        '
        Me.cAvailable12.Name = "cAvailable12"
        Me.cAvailable12.Weight = 0.1645445566803188R
        '
        'XrTableCell43
        '
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.StylePriority.UseTextAlignment = False
        Me.XrTableCell43.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell43.Weight = 0.5211801855851341R
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.cActual1, Me.cActual2, Me.cActual3, Me.cActual4, Me.cActual5, Me.cActual6, Me.cActual7, Me.cActual8, Me.cActual9, Me.cActual10, Me.cActual11, Me.cActual12, Me.XrTableCell44})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.StylePriority.UseTextAlignment = False
        Me.XrTableCell7.Text = "Actual Kennels billed per day"
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell7.Weight = 0.504285052053842R
        '
        'cActual1
        '
        Me.cActual1.Name = "cActual1"
        Me.cActual1.Weight = 0.16454456228467323R
        '
        'cActual2
        '
        Me.cActual2.Name = "cActual2"
        Me.cActual2.Weight = 0.16454456602090956R
        '
        'cActual3
        '
        Me.cActual3.Name = "cActual3"
        Me.cActual3.Weight = 0.1645445660209095R
        '
        'cActual4
        '
        Me.cActual4.Name = "cActual4"
        Me.cActual4.Weight = 0.16454456602090956R
        '
        'cActual5
        '
        Me.cActual5.Name = "cActual5"
        Me.cActual5.Weight = 0.16454456041655507R
        '
        'cActual6
        '
        Me.cActual6.Name = "cActual6"
        Me.cActual6.Weight = 0.16454455668031875R
        '
        'cActual7
        '
        Me.cActual7.Name = "cActual7"
        Me.cActual7.Weight = 0.1645445678890277R
        '
        'cActual8
        '
        Me.cActual8.Name = "cActual8"
        Me.cActual8.Weight = 0.16454456788902766R
        '
        'cActual9
        '
        Me.cActual9.Name = "cActual9"
        Me.cActual9.Weight = 0.16454455668031875R
        '
        'cActual10
        '
        Me.cActual10.Name = "cActual10"
        Me.cActual10.Weight = 0.1645445790977366R
        '
        'cActual11
        '
        Me.cActual11.Name = "cActual11"
        Me.cActual11.Weight = 0.16454455668031875R
        '
        'cActual12
        '
        Me.cActual12.Name = "cActual12"
        Me.cActual12.Weight = 0.1645445566803188R
        '
        'XrTableCell44
        '
        Me.XrTableCell44.Name = "XrTableCell44"
        Me.XrTableCell44.StylePriority.UseTextAlignment = False
        Me.XrTableCell44.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell44.Weight = 0.5211801855851341R
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4, Me.cOcc1, Me.cOcc2, Me.cOcc3, Me.cOcc4, Me.cOcc5, Me.cOcc6, Me.cOcc7, Me.cOcc8, Me.cOcc9, Me.cOcc10, Me.cOcc11, Me.cOcc12, Me.XrTableCell45})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.Text = "Occupancy (kennels billed)"
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell4.Weight = 0.504285052053842R
        '
        'cOcc1
        '
        Me.cOcc1.Name = "cOcc1"
        Me.cOcc1.Weight = 0.16454456228467323R
        '
        'cOcc2
        '
        Me.cOcc2.Name = "cOcc2"
        Me.cOcc2.Weight = 0.16454456602090956R
        '
        'cOcc3
        '
        Me.cOcc3.Name = "cOcc3"
        Me.cOcc3.Weight = 0.1645445660209095R
        '
        'cOcc4
        '
        Me.cOcc4.Name = "cOcc4"
        Me.cOcc4.Weight = 0.16454456602090956R
        '
        'cOcc5
        '
        Me.cOcc5.Name = "cOcc5"
        Me.cOcc5.Weight = 0.16454456041655507R
        '
        'cOcc6
        '
        Me.cOcc6.Name = "cOcc6"
        Me.cOcc6.Weight = 0.16454455668031875R
        '
        'cOcc7
        '
        Me.cOcc7.Name = "cOcc7"
        Me.cOcc7.Weight = 0.1645445678890277R
        '
        'cOcc8
        '
        Me.cOcc8.Name = "cOcc8"
        Me.cOcc8.Weight = 0.16454456788902766R
        '
        'cOcc9
        '
        Me.cOcc9.Name = "cOcc9"
        Me.cOcc9.Weight = 0.16454455668031875R
        '
        'cOcc10
        '
        Me.cOcc10.Name = "cOcc10"
        Me.cOcc10.Weight = 0.1645445790977366R
        '
        'cOcc11
        '
        Me.cOcc11.Name = "cOcc11"
        Me.cOcc11.Weight = 0.16454455668031875R
        '
        'cOcc12
        '
        Me.cOcc12.Name = "cOcc12"
        Me.cOcc12.Weight = 0.1645445566803188R
        '
        'XrTableCell45
        '
        Me.XrTableCell45.Name = "XrTableCell45"
        Me.XrTableCell45.StylePriority.UseTextAlignment = False
        Me.XrTableCell45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell45.Weight = 0.5211801855851341R
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 20.83333!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'start_date
        '
        Me.start_date.Description = "Start Date"
        Me.start_date.Name = "start_date"
        Me.start_date.Type = GetType(Date)
        Me.start_date.ValueInfo = "10/26/2016 12:06:58"
        '
        'XrTable2
        '
        Me.XrTable2.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(9.999974!, 338.125!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 3, 0, 0, 100.0!)
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow10, Me.XrTableRow11, Me.XrTableRow12, Me.XrTableRow13, Me.XrTableRow14, Me.XrTableRow15, Me.XrTableRow16, Me.XrTableRow17, Me.XrTableRow18})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1021.0!, 225.0!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UsePadding = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2, Me.cMonth1b, Me.cMonth2b, Me.cMonth3b, Me.cMonth4b, Me.cMonth5b, Me.cMonth6b, Me.cMonth7b, Me.cMonth8b, Me.cMonth9b, Me.cMonth10b, Me.cMonth11b, Me.cMonth12b, Me.XrTableCell21})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Weight = 1.0R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseFont = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "CATS"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell2.Weight = 0.504285052053842R
        '
        'cMonth1b
        '
        Me.cMonth1b.Name = "cMonth1b"
        Me.cMonth1b.Text = "Jan-16"
        Me.cMonth1b.Weight = 0.16454456228467323R
        '
        'cMonth2b
        '
        Me.cMonth2b.Name = "cMonth2b"
        Me.cMonth2b.Text = "Feb"
        Me.cMonth2b.Weight = 0.16454456602090956R
        '
        'cMonth3b
        '
        Me.cMonth3b.Name = "cMonth3b"
        Me.cMonth3b.Text = "Mar"
        Me.cMonth3b.Weight = 0.1645445660209095R
        '
        'cMonth4b
        '
        Me.cMonth4b.Name = "cMonth4b"
        Me.cMonth4b.Text = "Apr"
        Me.cMonth4b.Weight = 0.16454456602090956R
        '
        'cMonth5b
        '
        Me.cMonth5b.Name = "cMonth5b"
        Me.cMonth5b.Text = "May"
        Me.cMonth5b.Weight = 0.16454456041655507R
        '
        'cMonth6b
        '
        Me.cMonth6b.Name = "cMonth6b"
        Me.cMonth6b.Text = "Jun"
        Me.cMonth6b.Weight = 0.16454455668031875R
        '
        'cMonth7b
        '
        Me.cMonth7b.Name = "cMonth7b"
        Me.cMonth7b.Text = "Jul"
        Me.cMonth7b.Weight = 0.1645445678890277R
        '
        'cMonth8b
        '
        Me.cMonth8b.Name = "cMonth8b"
        Me.cMonth8b.Text = "Aug"
        Me.cMonth8b.Weight = 0.16454456788902766R
        '
        'cMonth9b
        '
        Me.cMonth9b.Name = "cMonth9b"
        Me.cMonth9b.Text = "Sep"
        Me.cMonth9b.Weight = 0.16454455668031875R
        '
        'cMonth10b
        '
        Me.cMonth10b.Name = "cMonth10b"
        Me.cMonth10b.Text = "Oct"
        Me.cMonth10b.Weight = 0.1645445790977366R
        '
        'cMonth11b
        '
        Me.cMonth11b.Name = "cMonth11b"
        Me.cMonth11b.Text = "Nov"
        Me.cMonth11b.Weight = 0.16454455668031875R
        '
        'cMonth12b
        '
        Me.cMonth12b.Name = "cMonth12b"
        Me.cMonth12b.Text = "Dec"
        Me.cMonth12b.Weight = 0.1645445566803188R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.StylePriority.UseTextAlignment = False
        Me.XrTableCell21.Text = "Comments"
        Me.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell21.Weight = 0.5211801855851341R
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell23, Me.cDays1b, Me.cDays2b, Me.cDays3b, Me.cDays4b, Me.cDays5b, Me.cDays6b, Me.cDays7b, Me.cDays8b, Me.cDays9b, Me.cDays10b, Me.cDays11b, Me.cDays12b, Me.XrTableCell46})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Weight = 1.0R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.StylePriority.UseTextAlignment = False
        Me.XrTableCell23.Text = "Days per month"
        Me.XrTableCell23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell23.Weight = 0.504285052053842R
        '
        'cDays1b
        '
        Me.cDays1b.Name = "cDays1b"
        Me.cDays1b.Text = "30"
        Me.cDays1b.Weight = 0.16454456228467323R
        '
        'cDays2b
        '
        Me.cDays2b.Name = "cDays2b"
        Me.cDays2b.Text = "30"
        Me.cDays2b.Weight = 0.16454456602090956R
        '
        'cDays3b
        '
        Me.cDays3b.Name = "cDays3b"
        Me.cDays3b.Text = "30"
        Me.cDays3b.Weight = 0.1645445660209095R
        '
        'cDays4b
        '
        Me.cDays4b.Name = "cDays4b"
        Me.cDays4b.Text = "30"
        Me.cDays4b.Weight = 0.16454456602090956R
        '
        'cDays5b
        '
        Me.cDays5b.Name = "cDays5b"
        Me.cDays5b.Text = "30"
        Me.cDays5b.Weight = 0.16454456041655507R
        '
        'cDays6b
        '
        Me.cDays6b.Name = "cDays6b"
        Me.cDays6b.Text = "30"
        Me.cDays6b.Weight = 0.16454455668031875R
        '
        'cDays7b
        '
        Me.cDays7b.Name = "cDays7b"
        Me.cDays7b.Text = "30"
        Me.cDays7b.Weight = 0.1645445678890277R
        '
        'cDays8b
        '
        Me.cDays8b.Name = "cDays8b"
        Me.cDays8b.Text = "30"
        Me.cDays8b.Weight = 0.16454456788902766R
        '
        'cDays9b
        '
        Me.cDays9b.Name = "cDays9b"
        Me.cDays9b.Text = "30"
        Me.cDays9b.Weight = 0.16454455668031875R
        '
        'cDays10b
        '
        Me.cDays10b.Name = "cDays10b"
        Me.cDays10b.Text = "30"
        Me.cDays10b.Weight = 0.1645445790977366R
        '
        'cDays11b
        '
        Me.cDays11b.Name = "cDays11b"
        Me.cDays11b.Text = "30"
        Me.cDays11b.Weight = 0.16454455668031875R
        '
        'cDays12b
        '
        Me.cDays12b.Name = "cDays12b"
        Me.cDays12b.Text = "30"
        Me.cDays12b.Weight = 0.1645445566803188R
        '
        'XrTableCell46
        '
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.StylePriority.UseTextAlignment = False
        Me.XrTableCell46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell46.Weight = 0.5211801855851341R
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell47, Me.cBookings1b, Me.cBookings2b, Me.cBookings3b, Me.cBookings4b, Me.cBookings5b, Me.cBookings6b, Me.cBookings7b, Me.cBookings8b, Me.cBookings9b, Me.cBookings10b, Me.cBookings11b, Me.cBookings12b, Me.XrTableCell60})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Weight = 1.0R
        '
        'XrTableCell47
        '
        Me.XrTableCell47.Name = "XrTableCell47"
        Me.XrTableCell47.StylePriority.UseTextAlignment = False
        Me.XrTableCell47.Text = "Cat Bookings"
        Me.XrTableCell47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell47.Weight = 0.504285052053842R
        '
        'cBookings1b
        '
        Me.cBookings1b.Name = "cBookings1b"
        Me.cBookings1b.Weight = 0.16454456228467323R
        '
        'cBookings2b
        '
        Me.cBookings2b.Name = "cBookings2b"
        Me.cBookings2b.Weight = 0.16454456602090956R
        '
        'cBookings3b
        '
        Me.cBookings3b.Name = "cBookings3b"
        Me.cBookings3b.Weight = 0.1645445660209095R
        '
        'cBookings4b
        '
        Me.cBookings4b.Name = "cBookings4b"
        Me.cBookings4b.Weight = 0.16454456602090956R
        '
        'cBookings5b
        '
        Me.cBookings5b.Name = "cBookings5b"
        Me.cBookings5b.Weight = 0.16454456041655507R
        '
        'cBookings6b
        '
        Me.cBookings6b.Name = "cBookings6b"
        Me.cBookings6b.Weight = 0.16454455668031875R
        '
        'cBookings7b
        '
        Me.cBookings7b.Name = "cBookings7b"
        Me.cBookings7b.Weight = 0.1645445678890277R
        '
        'cBookings8b
        '
        Me.cBookings8b.Name = "cBookings8b"
        Me.cBookings8b.Weight = 0.16454456788902766R
        '
        'cBookings9b
        '
        Me.cBookings9b.Name = "cBookings9b"
        Me.cBookings9b.Weight = 0.16454455668031875R
        '
        'cBookings10b
        '
        Me.cBookings10b.Name = "cBookings10b"
        Me.cBookings10b.Weight = 0.1645445790977366R
        '
        'cBookings11b
        '
        Me.cBookings11b.Name = "cBookings11b"
        Me.cBookings11b.Weight = 0.16454455668031875R
        '
        'cBookings12b
        '
        Me.cBookings12b.Name = "cBookings12b"
        Me.cBookings12b.Weight = 0.1645445566803188R
        '
        'XrTableCell60
        '
        Me.XrTableCell60.Name = "XrTableCell60"
        Me.XrTableCell60.StylePriority.UseTextAlignment = False
        Me.XrTableCell60.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell60.Weight = 0.5211801855851341R
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell61, Me.cCharged1b, Me.cCharged2b, Me.cCharged3b, Me.cCharged4b, Me.cCharged5b, Me.cCharged6b, Me.cCharged7b, Me.cCharged8b, Me.cCharged9b, Me.cCharged10b, Me.cCharged11b, Me.cCharged12b, Me.XrTableCell74})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Weight = 1.0R
        '
        'XrTableCell61
        '
        Me.XrTableCell61.Name = "XrTableCell61"
        Me.XrTableCell61.StylePriority.UseTextAlignment = False
        Me.XrTableCell61.Text = "Days Charged"
        Me.XrTableCell61.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell61.Weight = 0.504285052053842R
        '
        'cCharged1b
        '
        Me.cCharged1b.Name = "cCharged1b"
        Me.cCharged1b.Weight = 0.16454456228467323R
        '
        'cCharged2b
        '
        Me.cCharged2b.Name = "cCharged2b"
        Me.cCharged2b.Weight = 0.16454456602090956R
        '
        'cCharged3b
        '
        Me.cCharged3b.Name = "cCharged3b"
        Me.cCharged3b.Weight = 0.1645445660209095R
        '
        'cCharged4b
        '
        Me.cCharged4b.Name = "cCharged4b"
        Me.cCharged4b.Weight = 0.16454456602090956R
        '
        'cCharged5b
        '
        Me.cCharged5b.Name = "cCharged5b"
        Me.cCharged5b.Weight = 0.16454456041655507R
        '
        'cCharged6b
        '
        Me.cCharged6b.Name = "cCharged6b"
        Me.cCharged6b.Weight = 0.16454455668031875R
        '
        'cCharged7b
        '
        Me.cCharged7b.Name = "cCharged7b"
        Me.cCharged7b.Weight = 0.1645445678890277R
        '
        'cCharged8b
        '
        Me.cCharged8b.Name = "cCharged8b"
        Me.cCharged8b.Weight = 0.16454456788902766R
        '
        'cCharged9b
        '
        Me.cCharged9b.Name = "cCharged9b"
        Me.cCharged9b.Weight = 0.16454455668031875R
        '
        'cCharged10b
        '
        Me.cCharged10b.Name = "cCharged10b"
        Me.cCharged10b.Weight = 0.1645445790977366R
        '
        'cCharged11b
        '
        Me.cCharged11b.Name = "cCharged11b"
        Me.cCharged11b.Weight = 0.16454455668031875R
        '
        'cCharged12b
        '
        Me.cCharged12b.Name = "cCharged12b"
        Me.cCharged12b.Weight = 0.1645445566803188R
        '
        'XrTableCell74
        '
        Me.XrTableCell74.Name = "XrTableCell74"
        Me.XrTableCell74.StylePriority.UseTextAlignment = False
        Me.XrTableCell74.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell74.Weight = 0.5211801855851341R
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell75, Me.cAvg1b, Me.cAvg2b, Me.cAvg3b, Me.cAvg4b, Me.cAvg5b, Me.cAvg6b, Me.cAvg7b, Me.cAvg8b, Me.cAvg9b, Me.cAvg10b, Me.cAvg11b, Me.cAvg12b, Me.XrTableCell88})
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Weight = 1.0R
        '
        'XrTableCell75
        '
        Me.XrTableCell75.Name = "XrTableCell75"
        Me.XrTableCell75.StylePriority.UseTextAlignment = False
        Me.XrTableCell75.Text = "Average Stay per Cat (days)"
        Me.XrTableCell75.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell75.Weight = 0.504285052053842R
        '
        'cAvg1b
        '
        Me.cAvg1b.Name = "cAvg1b"
        Me.cAvg1b.Weight = 0.16454456228467323R
        '
        'cAvg2b
        '
        Me.cAvg2b.Name = "cAvg2b"
        Me.cAvg2b.Weight = 0.16454456602090956R
        '
        'cAvg3b
        '
        Me.cAvg3b.Name = "cAvg3b"
        Me.cAvg3b.Weight = 0.1645445660209095R
        '
        'cAvg4b
        '
        Me.cAvg4b.Name = "cAvg4b"
        Me.cAvg4b.Weight = 0.16454456602090956R
        '
        'cAvg5b
        '
        Me.cAvg5b.Name = "cAvg5b"
        Me.cAvg5b.Weight = 0.16454456041655507R
        '
        'cAvg6b
        '
        Me.cAvg6b.Name = "cAvg6b"
        Me.cAvg6b.Weight = 0.16454455668031875R
        '
        'cAvg7b
        '
        Me.cAvg7b.Name = "cAvg7b"
        Me.cAvg7b.Weight = 0.1645445678890277R
        '
        'cAvg8b
        '
        Me.cAvg8b.Name = "cAvg8b"
        Me.cAvg8b.Weight = 0.16454456788902766R
        '
        'cAvg9b
        '
        Me.cAvg9b.Name = "cAvg9b"
        Me.cAvg9b.Weight = 0.16454455668031875R
        '
        'cAvg10b
        '
        Me.cAvg10b.Name = "cAvg10b"
        Me.cAvg10b.Weight = 0.1645445790977366R
        '
        'cAvg11b
        '
        Me.cAvg11b.Name = "cAvg11b"
        Me.cAvg11b.Weight = 0.16454455668031875R
        '
        'cAvg12b
        '
        Me.cAvg12b.Name = "cAvg12b"
        Me.cAvg12b.Weight = 0.1645445566803188R
        '
        'XrTableCell88
        '
        Me.XrTableCell88.Name = "XrTableCell88"
        Me.XrTableCell88.StylePriority.UseTextAlignment = False
        Me.XrTableCell88.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell88.Weight = 0.5211801855851341R
        '
        'XrTableRow15
        '
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell89, Me.cBillable1b, Me.cBillable2b, Me.cBillable3b, Me.cBillable4b, Me.cBillable5b, Me.cBillable6b, Me.cBillable7b, Me.cBillable8b, Me.cBillable9b, Me.cBillable10b, Me.cBillable11b, Me.cBillable12b, Me.XrTableCell102})
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Weight = 1.0R
        '
        'XrTableCell89
        '
        Me.XrTableCell89.Name = "XrTableCell89"
        Me.XrTableCell89.StylePriority.UseTextAlignment = False
        Me.XrTableCell89.Text = "Total Billable days"
        Me.XrTableCell89.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell89.Weight = 0.504285052053842R
        '
        'cBillable1b
        '
        Me.cBillable1b.Name = "cBillable1b"
        Me.cBillable1b.Weight = 0.16454456228467323R
        '
        'cBillable2b
        '
        Me.cBillable2b.Name = "cBillable2b"
        Me.cBillable2b.Weight = 0.16454456602090956R
        '
        'cBillable3b
        '
        Me.cBillable3b.Name = "cBillable3b"
        Me.cBillable3b.Weight = 0.1645445660209095R
        '
        'cBillable4b
        '
        Me.cBillable4b.Name = "cBillable4b"
        Me.cBillable4b.Weight = 0.16454456602090956R
        '
        'cBillable5b
        '
        Me.cBillable5b.Name = "cBillable5b"
        Me.cBillable5b.Weight = 0.16454456041655507R
        '
        'cBillable6b
        '
        Me.cBillable6b.Name = "cBillable6b"
        Me.cBillable6b.Weight = 0.16454455668031875R
        '
        'cBillable7b
        '
        Me.cBillable7b.Name = "cBillable7b"
        Me.cBillable7b.Weight = 0.1645445678890277R
        '
        'cBillable8b
        '
        Me.cBillable8b.Name = "cBillable8b"
        Me.cBillable8b.Weight = 0.16454456788902766R
        '
        'cBillable9b
        '
        Me.cBillable9b.Name = "cBillable9b"
        Me.cBillable9b.Weight = 0.16454455668031875R
        '
        'cBillable10b
        '
        Me.cBillable10b.Name = "cBillable10b"
        Me.cBillable10b.Weight = 0.1645445790977366R
        '
        'cBillable11b
        '
        Me.cBillable11b.Name = "cBillable11b"
        Me.cBillable11b.Weight = 0.16454455668031875R
        '
        'cBillable12b
        '
        Me.cBillable12b.Name = "cBillable12b"
        Me.cBillable12b.Weight = 0.1645445566803188R
        '
        'XrTableCell102
        '
        Me.XrTableCell102.Name = "XrTableCell102"
        Me.XrTableCell102.StylePriority.UseTextAlignment = False
        Me.XrTableCell102.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell102.Weight = 0.5211801855851341R
        '
        'XrTableRow16
        '
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell103, Me.cAvailable1b, Me.cAvailable2b, Me.cAvailable3b, Me.cAvailable4b, Me.cAvailable5b, Me.cAvailable6b, Me.cAvailable7b, Me.cAvailable8b, Me.cAvailable9b, Me.cAvailable10b, Me.cAvailable11b, Me.cAvailable12b, Me.XrTableCell116})
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.Weight = 1.0R
        '
        'XrTableCell103
        '
        Me.XrTableCell103.Name = "XrTableCell103"
        Me.XrTableCell103.StylePriority.UseTextAlignment = False
        Me.XrTableCell103.Text = "Total Cat Pens Available"
        Me.XrTableCell103.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell103.Weight = 0.504285052053842R
        '
        'cAvailable1b
        '
        Me.cAvailable1b.Name = "cAvailable1b"
        Me.cAvailable1b.Weight = 0.16454456228467323R
        '
        'cAvailable2b
        '
        Me.cAvailable2b.Name = "cAvailable2b"
        Me.cAvailable2b.Weight = 0.16454456602090956R
        '
        'cAvailable3b
        '
        Me.cAvailable3b.Name = "cAvailable3b"
        Me.cAvailable3b.Weight = 0.1645445660209095R
        '
        'cAvailable4b
        '
        Me.cAvailable4b.Name = "cAvailable4b"
        Me.cAvailable4b.Weight = 0.16454456602090956R
        '
        'cAvailable5b
        '
        Me.cAvailable5b.Name = "cAvailable5b"
        Me.cAvailable5b.Weight = 0.16454456041655507R
        '
        'cAvailable6b
        '
        Me.cAvailable6b.Name = "cAvailable6b"
        Me.cAvailable6b.Weight = 0.16454455668031875R
        '
        'cAvailable7b
        '
        Me.cAvailable7b.Name = "cAvailable7b"
        Me.cAvailable7b.Weight = 0.1645445678890277R
        '
        'cAvailable8b
        '
        Me.cAvailable8b.Name = "cAvailable8b"
        Me.cAvailable8b.Weight = 0.16454456788902766R
        '
        'cAvailable9b
        '
        Me.cAvailable9b.Name = "cAvailable9b"
        Me.cAvailable9b.Weight = 0.16454455668031875R
        '
        'cAvailable10b
        '
        Me.cAvailable10b.Name = "cAvailable10b"
        Me.cAvailable10b.Weight = 0.1645445790977366R
        '
        'cAvailable11b
        '
        Me.cAvailable11b.Name = "cAvailable11b"
        Me.cAvailable11b.Weight = 0.16454455668031875R
        '
        'cAvailable12b
        '
        Me.cAvailable12b.Name = "cAvailable12b"
        Me.cAvailable12b.Weight = 0.1645445566803188R
        '
        'XrTableCell116
        '
        Me.XrTableCell116.Name = "XrTableCell116"
        Me.XrTableCell116.StylePriority.UseTextAlignment = False
        Me.XrTableCell116.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell116.Weight = 0.5211801855851341R
        '
        'XrTableRow17
        '
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell117, Me.cActual1b, Me.cActual2b, Me.cActual3b, Me.cActual4b, Me.cActual5b, Me.cActual6b, Me.cActual7b, Me.cActual8b, Me.cActual9b, Me.cActual10b, Me.cActual11b, Me.cActual12b, Me.XrTableCell130})
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.Weight = 1.0R
        '
        'XrTableCell117
        '
        Me.XrTableCell117.Name = "XrTableCell117"
        Me.XrTableCell117.StylePriority.UseTextAlignment = False
        Me.XrTableCell117.Text = "Actual Pens billed per day"
        Me.XrTableCell117.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell117.Weight = 0.504285052053842R
        '
        'cActual1b
        '
        Me.cActual1b.Name = "cActual1b"
        Me.cActual1b.Weight = 0.16454456228467323R
        '
        'cActual2b
        '
        Me.cActual2b.Name = "cActual2b"
        Me.cActual2b.Weight = 0.16454456602090956R
        '
        'cActual3b
        '
        Me.cActual3b.Name = "cActual3b"
        Me.cActual3b.Weight = 0.1645445660209095R
        '
        'cActual4b
        '
        Me.cActual4b.Name = "cActual4b"
        Me.cActual4b.Weight = 0.16454456602090956R
        '
        'cActual5b
        '
        Me.cActual5b.Name = "cActual5b"
        Me.cActual5b.Weight = 0.16454456041655507R
        '
        'cActual6b
        '
        Me.cActual6b.Name = "cActual6b"
        Me.cActual6b.Weight = 0.16454455668031875R
        '
        'cActual7b
        '
        Me.cActual7b.Name = "cActual7b"
        Me.cActual7b.Weight = 0.1645445678890277R
        '
        'cActual8b
        '
        Me.cActual8b.Name = "cActual8b"
        Me.cActual8b.Weight = 0.16454456788902766R
        '
        'cActual9b
        '
        Me.cActual9b.Name = "cActual9b"
        Me.cActual9b.Weight = 0.16454455668031875R
        '
        'cActual10b
        '
        Me.cActual10b.Name = "cActual10b"
        Me.cActual10b.Weight = 0.1645445790977366R
        '
        'cActual11b
        '
        Me.cActual11b.Name = "cActual11b"
        Me.cActual11b.Weight = 0.16454455668031875R
        '
        'cActual12b
        '
        Me.cActual12b.Name = "cActual12b"
        Me.cActual12b.Weight = 0.1645445566803188R
        '
        'XrTableCell130
        '
        Me.XrTableCell130.Name = "XrTableCell130"
        Me.XrTableCell130.StylePriority.UseTextAlignment = False
        Me.XrTableCell130.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell130.Weight = 0.5211801855851341R
        '
        'XrTableRow18
        '
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell131, Me.cOcc1b, Me.cOcc2b, Me.cOcc3b, Me.cOcc4b, Me.cOcc5b, Me.cOcc6b, Me.cOcc7b, Me.cOcc8b, Me.cOcc9b, Me.cOcc10b, Me.cOcc11b, Me.cOcc12b, Me.XrTableCell144})
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Weight = 1.0R
        '
        'XrTableCell131
        '
        Me.XrTableCell131.Name = "XrTableCell131"
        Me.XrTableCell131.StylePriority.UseTextAlignment = False
        Me.XrTableCell131.Text = "Occupancy (pens billed)"
        Me.XrTableCell131.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell131.Weight = 0.504285052053842R
        '
        'cOcc1b
        '
        Me.cOcc1b.Name = "cOcc1b"
        Me.cOcc1b.Weight = 0.16454456228467323R
        '
        'cOcc2b
        '
        Me.cOcc2b.Name = "cOcc2b"
        Me.cOcc2b.Weight = 0.16454456602090956R
        '
        'cOcc3b
        '
        Me.cOcc3b.Name = "cOcc3b"
        Me.cOcc3b.Weight = 0.1645445660209095R
        '
        'cOcc4b
        '
        Me.cOcc4b.Name = "cOcc4b"
        Me.cOcc4b.Weight = 0.16454456602090956R
        '
        'cOcc5b
        '
        Me.cOcc5b.Name = "cOcc5b"
        Me.cOcc5b.Weight = 0.16454456041655507R
        '
        'cOcc6b
        '
        Me.cOcc6b.Name = "cOcc6b"
        Me.cOcc6b.Weight = 0.16454455668031875R
        '
        'cOcc7b
        '
        Me.cOcc7b.Name = "cOcc7b"
        Me.cOcc7b.Weight = 0.1645445678890277R
        '
        'cOcc8b
        '
        Me.cOcc8b.Name = "cOcc8b"
        Me.cOcc8b.Weight = 0.16454456788902766R
        '
        'cOcc9b
        '
        Me.cOcc9b.Name = "cOcc9b"
        Me.cOcc9b.Weight = 0.16454455668031875R
        '
        'cOcc10b
        '
        Me.cOcc10b.Name = "cOcc10b"
        Me.cOcc10b.Weight = 0.1645445790977366R
        '
        'cOcc11b
        '
        Me.cOcc11b.Name = "cOcc11b"
        Me.cOcc11b.Weight = 0.16454455668031875R
        '
        'cOcc12b
        '
        Me.cOcc12b.Name = "cOcc12b"
        Me.cOcc12b.Weight = 0.1645445566803188R
        '
        'XrTableCell144
        '
        Me.XrTableCell144.Name = "XrTableCell144"
        Me.XrTableCell144.StylePriority.UseTextAlignment = False
        Me.XrTableCell144.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCell144.Weight = 0.5211801855851341R
        '
        'end_date
        '
        Me.end_date.Description = "End Date"
        Me.end_date.Name = "end_date"
        Me.end_date.Type = GetType(Date)
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(9.999974!, 20.83333!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(1021.0!, 19.79167!)
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "lblTitle"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XtraCustomBriratix
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(31, 28, 689, 21)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.start_date, Me.end_date})
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Scripts.OnAfterPrint = "XtraCustomBriratix_AfterPrint"
        Me.Scripts.OnBeforePrint = "XtraCustomBriratix_BeforePrint"
        Me.Scripts.OnParametersRequestBeforeShow = "XtraCustomBriratix_ParametersRequestBeforeShow"
        Me.Scripts.OnParametersRequestSubmit = "XtraCustomBriratix_ParametersRequestSubmit"
        Me.ScriptsSource = resources.GetString("$this.ScriptsSource")
        Me.Version = "12.2"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace
