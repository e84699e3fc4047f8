Imports DevExpress.XtraReports.UI

Namespace PA
Partial Public Class XtraCustomVacCatRes
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the Code Editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.dpm4.BackColor = System.Drawing.Color.Transparent
        Me.dpm4.Name = "dpm4"
        Me.dpm4.StylePriority.UseBackColor = False
        Me.dpm4.Weight = 0.12777771892244855
        Me.dmnotes4.BackColor = System.Drawing.Color.Transparent
        Me.dmnotes4.Name = "dmnotes4"
        Me.dmnotes4.StylePriority.UseBackColor = False
        Me.dmnotes4.Text = " "
        Me.dmnotes4.Weight = 0.79999991692437057
        Me.dnotes4.BackColor = System.Drawing.Color.Transparent
        Me.dnotes4.Name = "dnotes4"
        Me.dnotes4.StylePriority.UseBackColor = False
        Me.dnotes4.Text = " "
        Me.dnotes4.Weight = 0.95
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.dpet5, Me.dname5, Me.XrTableCell52, Me.XrTableCell53, Me.XrTableCell54, Me.dam5, Me.dpm5, Me.dmnotes5, Me.dnotes5})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Weight = 1.0
        Me.dpet5.BackColor = System.Drawing.Color.Transparent
        Me.dpet5.Name = "dpet5"
        Me.dpet5.StylePriority.UseBackColor = False
        Me.dpet5.Text = "5"
        Me.dpet5.Weight = 0.12625667414589534
        Me.dname5.BackColor = System.Drawing.Color.Transparent
        Me.dname5.Multiline = True
        Me.dname5.Name = "dname5"
        Me.dname5.StylePriority.UseBackColor = False
        Me.dname5.Text = " "
        Me.dname5.Weight = 0.44040995183066711
        Me.XrTableCell52.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell52.Name = "XrTableCell52"
        Me.XrTableCell52.StylePriority.UseBackColor = False
        Me.XrTableCell52.Text = " "
        Me.XrTableCell52.Weight = 0.12698412189786396
        Me.XrTableCell53.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell53.Name = "XrTableCell53"
        Me.XrTableCell53.StylePriority.UseBackColor = False
        Me.XrTableCell53.Text = " "
        Me.XrTableCell53.Weight = 0.12698418051099017
        Me.XrTableCell54.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.StylePriority.UseBackColor = False
        Me.XrTableCell54.Text = " "
        Me.XrTableCell54.Weight = 0.16894846452985489
        Me.dam5.BackColor = System.Drawing.Color.Transparent
        Me.dam5.Name = "dam5"
        Me.dam5.StylePriority.UseBackColor = False
        Me.dam5.Text = " "
        Me.dam5.Weight = 0.13263897123790924
        Me.dpm5.BackColor = System.Drawing.Color.Transparent
        Me.dpm5.Name = "dpm5"
        Me.dpm5.StylePriority.UseBackColor = False
        Me.dpm5.Weight = 0.12777771892244855
        Me.dmnotes5.BackColor = System.Drawing.Color.Transparent
        Me.dmnotes5.Name = "dmnotes5"
        Me.dmnotes5.StylePriority.UseBackColor = False
        Me.dmnotes5.Text = " "
        Me.dmnotes5.Weight = 0.79999991692437057
        Me.dnotes5.BackColor = System.Drawing.Color.Transparent
        Me.dnotes5.Name = "dnotes5"
        Me.dnotes5.StylePriority.UseBackColor = False
        Me.dnotes5.Text = " "
        Me.dnotes5.Weight = 0.95
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.dpet6, Me.dname6, Me.XrTableCell61, Me.XrTableCell62, Me.XrTableCell63, Me.dam6, Me.dpm6, Me.dmnotes6, Me.dnotes6})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Weight = 1.0
        Me.dpet6.BackColor = System.Drawing.Color.Transparent
        Me.dpet6.Name = "dpet6"
        Me.dpet6.StylePriority.UseBackColor = False
        Me.dpet6.Text = "6"
        Me.dpet6.Weight = 0.12625667414589534
        Me.dname6.BackColor = System.Drawing.Color.Transparent
        Me.dname6.Multiline = True
        Me.dname6.Name = "dname6"
        Me.dname6.StylePriority.UseBackColor = False
        Me.dname6.Text = " "
        Me.dname6.Weight = 0.44040995183066711
        Me.XrTableCell61.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell61.Name = "XrTableCell61"
        Me.XrTableCell61.StylePriority.UseBackColor = False
        Me.XrTableCell61.Text = " "
        Me.XrTableCell61.Weight = 0.12698412189786396
        Me.XrTableCell62.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell62.Name = "XrTableCell62"
        Me.XrTableCell62.StylePriority.UseBackColor = False
        Me.XrTableCell62.Text = " "
        Me.XrTableCell62.Weight = 0.12698418051099017
        Me.XrTableCell63.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell63.Name = "XrTableCell63"
        Me.XrTableCell63.StylePriority.UseBackColor = False
        Me.XrTableCell63.Text = " "
        Me.XrTableCell63.Weight = 0.16894846452985489
        Me.dam6.BackColor = System.Drawing.Color.Transparent
        Me.dam6.Name = "dam6"
        Me.dam6.StylePriority.UseBackColor = False
        Me.dam6.Text = " "
        Me.dam6.Weight = 0.13263897123790924
        Me.dpm6.BackColor = System.Drawing.Color.Transparent
        Me.dpm6.Name = "dpm6"
        Me.dpm6.StylePriority.UseBackColor = False
        Me.dpm6.Weight = 0.12777771892244855
        Me.dmnotes6.BackColor = System.Drawing.Color.Transparent
        Me.dmnotes6.Name = "dmnotes6"
        Me.dmnotes6.StylePriority.UseBackColor = False
        Me.dmnotes6.Text = " "
        Me.dmnotes6.Weight = 0.79999991692437057
        Me.dnotes6.BackColor = System.Drawing.Color.Transparent
        Me.dnotes6.Name = "dnotes6"
        Me.dnotes6.StylePriority.UseBackColor = False
        Me.dnotes6.Text = " "
        Me.dnotes6.Weight = 0.95
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.dpet7, Me.dname7, Me.XrTableCell70, Me.XrTableCell71, Me.XrTableCell72, Me.dam7, Me.dpm7, Me.dmnotes7, Me.dnotes7})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Weight = 1.0
        Me.dpet7.BackColor = System.Drawing.Color.Transparent
        Me.dpet7.Name = "dpet7"
        Me.dpet7.StylePriority.UseBackColor = False
        Me.dpet7.Text = "7"
        Me.dpet7.Weight = 0.12625667414589534
        Me.dname7.BackColor = System.Drawing.Color.Transparent
        Me.dname7.Multiline = True
        Me.dname7.Name = "dname7"
        Me.dname7.StylePriority.UseBackColor = False
        Me.dname7.Text = " "
        Me.dname7.Weight = 0.44040995183066711
        Me.XrTableCell70.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell70.Name = "XrTableCell70"
        Me.XrTableCell70.StylePriority.UseBackColor = False
        Me.XrTableCell70.Text = " "
        Me.XrTableCell70.Weight = 0.12698412189786396
        Me.XrTableCell71.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell71.Name = "XrTableCell71"
        Me.XrTableCell71.StylePriority.UseBackColor = False
        Me.XrTableCell71.Text = " "
        Me.XrTableCell71.Weight = 0.12698418051099017
        Me.XrTableCell72.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell72.Name = "XrTableCell72"
        Me.XrTableCell72.StylePriority.UseBackColor = False
        Me.XrTableCell72.Text = " "
        Me.XrTableCell72.Weight = 0.16894846452985489
        Me.dam7.BackColor = System.Drawing.Color.Transparent
        Me.dam7.Name = "dam7"
        Me.dam7.StylePriority.UseBackColor = False
        Me.dam7.Text = " "
        Me.dam7.Weight = 0.13263897123790924
        Me.dpm7.BackColor = System.Drawing.Color.Transparent
        Me.dpm7.Name = "dpm7"
        Me.dpm7.StylePriority.UseBackColor = False
        Me.dpm7.Weight = 0.12777771892244855
        Me.dmnotes7.BackColor = System.Drawing.Color.Transparent
        Me.dmnotes7.Name = "dmnotes7"
        Me.dmnotes7.StylePriority.UseBackColor = False
        Me.dmnotes7.Text = " "
        Me.dmnotes7.Weight = 0.79999991692437057
        Me.dnotes7.BackColor = System.Drawing.Color.Transparent
        Me.dnotes7.Name = "dnotes7"
        Me.dnotes7.StylePriority.UseBackColor = False
        Me.dnotes7.Text = " "
        Me.dnotes7.Weight = 0.95
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.dpet8, Me.dname8, Me.XrTableCell79, Me.XrTableCell80, Me.XrTableCell81, Me.dam8, Me.dpm8, Me.dmnotes8, Me.dnotes8})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Weight = 1.0
        Me.dpet8.BackColor = System.Drawing.Color.Transparent
        Me.dpet8.Name = "dpet8"
        Me.dpet8.StylePriority.UseBackColor = False
        Me.dpet8.Text = "8"
        Me.dpet8.Weight = 0.12625667414589534
        Me.dname8.BackColor = System.Drawing.Color.Transparent
        Me.dname8.Multiline = True
        Me.dname8.Name = "dname8"
        Me.dname8.StylePriority.UseBackColor = False
        Me.dname8.Text = " "
        Me.dname8.Weight = 0.44040995183066711
        Me.XrTableCell79.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell79.Name = "XrTableCell79"
        Me.XrTableCell79.StylePriority.UseBackColor = False
        Me.XrTableCell79.Text = " "
        Me.XrTableCell79.Weight = 0.12698412189786396
        Me.XrTableCell80.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell80.Name = "XrTableCell80"
        Me.XrTableCell80.StylePriority.UseBackColor = False
        Me.XrTableCell80.Text = " "
        Me.XrTableCell80.Weight = 0.12698418051099017
        Me.XrTableCell81.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell81.Name = "XrTableCell81"
        Me.XrTableCell81.StylePriority.UseBackColor = False
        Me.XrTableCell81.Text = " "
        Me.XrTableCell81.Weight = 0.16894846452985489
        Me.dam8.BackColor = System.Drawing.Color.Transparent
        Me.dam8.Name = "dam8"
        Me.dam8.StylePriority.UseBackColor = False
        Me.dam8.Text = " "
        Me.dam8.Weight = 0.13263897123790924
        Me.dpm8.BackColor = System.Drawing.Color.Transparent
        Me.dpm8.Name = "dpm8"
        Me.dpm8.StylePriority.UseBackColor = False
        Me.dpm8.Weight = 0.12777771892244855
        Me.dmnotes8.BackColor = System.Drawing.Color.Transparent
        Me.dmnotes8.Name = "dmnotes8"
        Me.dmnotes8.StylePriority.UseBackColor = False
        Me.dmnotes8.Text = " "
        Me.dmnotes8.Weight = 0.79999991692437057
        Me.dnotes8.BackColor = System.Drawing.Color.Transparent
        Me.dnotes8.Name = "dnotes8"
        Me.dnotes8.StylePriority.UseBackColor = False
        Me.dnotes8.Text = " "
        Me.dnotes8.Weight = 0.95
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.dpet9, Me.dname9, Me.XrTableCell88, Me.XrTableCell89, Me.XrTableCell90, Me.dam9, Me.dpm9, Me.dmnotes9, Me.dnotes9})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Weight = 1.0
        Me.dpet9.BackColor = System.Drawing.Color.Transparent
        Me.dpet9.Name = "dpet9"
        Me.dpet9.StylePriority.UseBackColor = False
        Me.dpet9.Text = "9"
        Me.dpet9.Weight = 0.12625667414589534
        Me.dname9.BackColor = System.Drawing.Color.Transparent
        Me.dname9.Multiline = True
        Me.dname9.Name = "dname9"
        Me.dname9.StylePriority.UseBackColor = False
        Me.dname9.Text = " "
        Me.dname9.Weight = 0.44040995183066711
        Me.XrTableCell88.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell88.Name = "XrTableCell88"
        Me.XrTableCell88.StylePriority.UseBackColor = False
        Me.XrTableCell88.Text = " "
        Me.XrTableCell88.Weight = 0.12698412189786396
        Me.XrTableCell89.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell89.Name = "XrTableCell89"
        Me.XrTableCell89.StylePriority.UseBackColor = False
        Me.XrTableCell89.Text = " "
        Me.XrTableCell89.Weight = 0.12698418051099017
        Me.XrTableCell90.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell90.Name = "XrTableCell90"
        Me.XrTableCell90.StylePriority.UseBackColor = False
        Me.XrTableCell90.Text = " "
        Me.XrTableCell90.Weight = 0.16894846452985489
        Me.dam9.BackColor = System.Drawing.Color.Transparent
        Me.dam9.Name = "dam9"
        Me.dam9.StylePriority.UseBackColor = False
        Me.dam9.Text = " "
        Me.dam9.Weight = 0.13263897123790924
        Me.dpm9.BackColor = System.Drawing.Color.Transparent
        Me.dpm9.Name = "dpm9"
        Me.dpm9.StylePriority.UseBackColor = False
        Me.dpm9.Weight = 0.12777771892244855
        Me.dmnotes9.BackColor = System.Drawing.Color.Transparent
        Me.dmnotes9.Name = "dmnotes9"
        Me.dmnotes9.StylePriority.UseBackColor = False
        Me.dmnotes9.Text = " "
        Me.dmnotes9.Weight = 0.79999991692437057
        Me.dnotes9.BackColor = System.Drawing.Color.Transparent
        Me.dnotes9.Name = "dnotes9"
        Me.dnotes9.StylePriority.UseBackColor = False
        Me.dnotes9.Text = " "
        Me.dnotes9.Weight = 0.95
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.dpet10, Me.dname10, Me.XrTableCell97, Me.XrTableCell98, Me.XrTableCell99, Me.dam10, Me.dpm10, Me.dmnotes10, Me.dnotes10})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Weight = 1.0
        Me.dpet10.BackColor = System.Drawing.Color.Transparent
        Me.dpet10.Name = "dpet10"
        Me.dpet10.StylePriority.UseBackColor = False
        Me.dpet10.Text = "10"
        Me.dpet10.Weight = 0.12625667414589534
        Me.dname10.BackColor = System.Drawing.Color.Transparent
        Me.dname10.Multiline = True
        Me.dname10.Name = "dname10"
        Me.dname10.StylePriority.UseBackColor = False
        Me.dname10.Text = " "
        Me.dname10.Weight = 0.44040995183066711
        Me.XrTableCell97.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell97.Name = "XrTableCell97"
        Me.XrTableCell97.StylePriority.UseBackColor = False
        Me.XrTableCell97.Text = " "
        Me.XrTableCell97.Weight = 0.12698412189786396
        Me.XrTableCell98.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell98.Name = "XrTableCell98"
        Me.XrTableCell98.StylePriority.UseBackColor = False
        Me.XrTableCell98.Text = " "
        Me.XrTableCell98.Weight = 0.12698418051099017
        Me.XrTableCell99.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell99.Name = "XrTableCell99"
        Me.XrTableCell99.StylePriority.UseBackColor = False
        Me.XrTableCell99.Text = " "
        Me.XrTableCell99.Weight = 0.16894846452985489
        Me.dam10.BackColor = System.Drawing.Color.Transparent
        Me.dam10.Name = "dam10"
        Me.dam10.StylePriority.UseBackColor = False
        Me.dam10.Text = " "
        Me.dam10.Weight = 0.13263897123790924
        Me.dpm10.BackColor = System.Drawing.Color.Transparent
        Me.dpm10.Name = "dpm10"
        Me.dpm10.StylePriority.UseBackColor = False
        Me.dpm10.Weight = 0.12777771892244855
        Me.dmnotes10.BackColor = System.Drawing.Color.Transparent
        Me.dmnotes10.Name = "dmnotes10"
        Me.dmnotes10.StylePriority.UseBackColor = False
        Me.dmnotes10.Text = " "
        Me.dmnotes10.Weight = 0.79999991692437057
        Me.dnotes10.BackColor = System.Drawing.Color.Transparent
        Me.dnotes10.Name = "dnotes10"
        Me.dnotes10.StylePriority.UseBackColor = False
        Me.dnotes10.Text = " "
        Me.dnotes10.Weight = 0.95
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.dpet11, Me.dname11, Me.XrTableCell106, Me.XrTableCell107, Me.XrTableCell108, Me.dam11, Me.dpm11, Me.dmnotes11, Me.dnotes11})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Weight = 1.0
        Me.dpet11.BackColor = System.Drawing.Color.Transparent
        Me.dpet11.Name = "dpet11"
        Me.dpet11.StylePriority.UseBackColor = False
        Me.dpet11.Text = "11"
        Me.dpet11.Weight = 0.1262566438705202
        Me.dname11.BackColor = System.Drawing.Color.Transparent
        Me.dname11.Multiline = True
        Me.dname11.Name = "dname11"
        Me.dname11.StylePriority.UseBackColor = False
        Me.dname11.Text = " "
        Me.dname11.Weight = 0.44040998210604226
        Me.XrTableCell106.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell106.Name = "XrTableCell106"
        Me.XrTableCell106.StylePriority.UseBackColor = False
        Me.XrTableCell106.Text = " "
        Me.XrTableCell106.Weight = 0.12698412189786396
        Me.XrTableCell107.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell107.Name = "XrTableCell107"
        Me.XrTableCell107.StylePriority.UseBackColor = False
        Me.XrTableCell107.Text = " "
        Me.XrTableCell107.Weight = 0.12698418051099017
        Me.XrTableCell108.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell108.Name = "XrTableCell108"
        Me.XrTableCell108.StylePriority.UseBackColor = False
        Me.XrTableCell108.Text = " "
        Me.XrTableCell108.Weight = 0.16894846452985489
        Me.dam11.BackColor = System.Drawing.Color.Transparent
        Me.dam11.Name = "dam11"
        Me.dam11.StylePriority.UseBackColor = False
        Me.dam11.Text = " "
        Me.dam11.Weight = 0.13263897123790924
        Me.dpm11.BackColor = System.Drawing.Color.Transparent
        Me.dpm11.Name = "dpm11"
        Me.dpm11.StylePriority.UseBackColor = False
        Me.dpm11.Weight = 0.12777771892244855
        Me.dmnotes11.BackColor = System.Drawing.Color.Transparent
        Me.dmnotes11.Name = "dmnotes11"
        Me.dmnotes11.StylePriority.UseBackColor = False
        Me.dmnotes11.Text = " "
        Me.dmnotes11.Weight = 0.79999991692437057
        Me.dnotes11.BackColor = System.Drawing.Color.Transparent
        Me.dnotes11.Name = "dnotes11"
        Me.dnotes11.StylePriority.UseBackColor = False
        Me.dnotes11.Text = " "
        Me.dnotes11.Weight = 0.95
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.dpet12, Me.dname12, Me.XrTableCell115, Me.XrTableCell116, Me.XrTableCell117, Me.dam12, Me.dpm12, Me.dmnotes12, Me.dnotes12})
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Weight = 1.0
        Me.dpet12.BackColor = System.Drawing.Color.Transparent
        Me.dpet12.Name = "dpet12"
        Me.dpet12.StylePriority.UseBackColor = False
        Me.dpet12.Text = "12"
        Me.dpet12.Weight = 0.12625663630167641
        Me.dname12.BackColor = System.Drawing.Color.Transparent
        Me.dname12.Multiline = True
        Me.dname12.Name = "dname12"
        Me.dname12.StylePriority.UseBackColor = False
        Me.dname12.Text = " "
        Me.dname12.Weight = 0.44040998967488613
        Me.XrTableCell115.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell115.Name = "XrTableCell115"
        Me.XrTableCell115.StylePriority.UseBackColor = False
        Me.XrTableCell115.Text = " "
        Me.XrTableCell115.Weight = 0.12698412189786396
        Me.XrTableCell116.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell116.Name = "XrTableCell116"
        Me.XrTableCell116.StylePriority.UseBackColor = False
        Me.XrTableCell116.Text = " "
        Me.XrTableCell116.Weight = 0.12698418051099017
        Me.XrTableCell117.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell117.Name = "XrTableCell117"
        Me.XrTableCell117.StylePriority.UseBackColor = False
        Me.XrTableCell117.Text = " "
        Me.XrTableCell117.Weight = 0.16894846452985489
        Me.dam12.BackColor = System.Drawing.Color.Transparent
        Me.dam12.Name = "dam12"
        Me.dam12.StylePriority.UseBackColor = False
        Me.dam12.Text = " "
        Me.dam12.Weight = 0.13263897123790924
        Me.dpm12.BackColor = System.Drawing.Color.Transparent
        Me.dpm12.Name = "dpm12"
        Me.dpm12.StylePriority.UseBackColor = False
        Me.dpm12.Weight = 0.12777771892244855
        Me.dmnotes12.BackColor = System.Drawing.Color.Transparent
        Me.dmnotes12.Name = "dmnotes12"
        Me.dmnotes12.StylePriority.UseBackColor = False
        Me.dmnotes12.Text = " "
        Me.dmnotes12.Weight = 0.79999991692437057
        Me.dnotes12.BackColor = System.Drawing.Color.Transparent
        Me.dnotes12.Name = "dnotes12"
        Me.dnotes12.StylePriority.UseBackColor = False
        Me.dnotes12.Text = " "
        Me.dnotes12.Weight = 0.95
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 50.41676!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'start_date
        '
        Me.start_date.Description = "Date"
        Me.start_date.Name = "start_date"
        Me.start_date.Type = GetType(Date)
        Me.start_date.ValueInfo = "12/06/2021 15:49:54"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable8, Me.tabUnalloc, Me.lblDate, Me.XrTable1, Me.XrTable2, Me.XrTable3, Me.XrTable4})
        Me.ReportHeader.HeightF = 916.9847!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable8
        '
        Me.XrTable8.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable8.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTable8.LocationFloat = New DevExpress.Utils.PointFloat(10.0008!, 31.67105!)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow26, Me.XrTableRow53, Me.XrTableRow54, Me.XrTableRow55})
        Me.XrTable8.SizeF = New System.Drawing.SizeF(756.0!, 76.98417!)
        Me.XrTable8.StylePriority.UseBorders = False
        Me.XrTable8.StylePriority.UseFont = False
        Me.XrTable8.StylePriority.UsePadding = False
        '
        'XrTableRow26
        '
        Me.XrTableRow26.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell58, Me.XrTableCell124, Me.XrTableCell154, Me.XrTableCell156, Me.XrTableCell162})
        Me.XrTableRow26.Name = "XrTableRow26"
        Me.XrTableRow26.Weight = 1.0
        '
        'XrTableCell58
        '
        Me.XrTableCell58.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell58.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell58.Name = "XrTableCell58"
        Me.XrTableCell58.StylePriority.UseBorders = False
        Me.XrTableCell58.StylePriority.UseFont = False
        Me.XrTableCell58.Text = "STUDIO"
        Me.XrTableCell58.Weight = 0.50654765925331725
        '
        'XrTableCell124
        '
        Me.XrTableCell124.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell124.Name = "XrTableCell124"
        Me.XrTableCell124.StylePriority.UseBorders = False
        Me.XrTableCell124.Text = " "
        Me.XrTableCell124.Weight = 0.060118966723245265
        '
        'XrTableCell154
        '
        Me.XrTableCell154.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell154.Name = "XrTableCell154"
        Me.XrTableCell154.StylePriority.UseFont = False
        Me.XrTableCell154.Text = "Daily check"
        Me.XrTableCell154.Weight = 0.42291682845827109
        '
        'XrTableCell156
        '
        Me.XrTableCell156.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell156.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell156.Name = "XrTableCell156"
        Me.XrTableCell156.StylePriority.UseBorders = False
        Me.XrTableCell156.StylePriority.UseFont = False
        Me.XrTableCell156.Text = "Meds / diets"
        Me.XrTableCell156.Weight = 1.0604166844685872
        '
        'XrTableCell162
        '
        Me.XrTableCell162.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell162.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell162.Name = "XrTableCell162"
        Me.XrTableCell162.StylePriority.UseBorders = False
        Me.XrTableCell162.StylePriority.UseFont = False
        Me.XrTableCell162.Text = "NOTES"
        Me.XrTableCell162.Weight = 0.94999986109657898
        '
        'XrTableRow53
        '
        Me.XrTableRow53.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell163, Me.XrTableCell164, Me.XrTableCell166, Me.XrTableCell172, Me.XrTableCell173, Me.XrTableCell182, Me.XrTableCell183, Me.XrTableCell184, Me.XrTableCell185})
        Me.XrTableRow53.Name = "XrTableRow53"
        Me.XrTableRow53.Weight = 1.0
        '
        'XrTableCell163
        '
        Me.XrTableCell163.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell163.Name = "XrTableCell163"
        Me.XrTableCell163.StylePriority.UseBorders = False
        Me.XrTableCell163.Weight = 0.50654771980406742
        '
        'XrTableCell164
        '
        Me.XrTableCell164.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell164.Name = "XrTableCell164"
        Me.XrTableCell164.StylePriority.UseBorders = False
        Me.XrTableCell164.Text = " "
        Me.XrTableCell164.Weight = 0.060118906172495019
        '
        'XrTableCell166
        '
        Me.XrTableCell166.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell166.Name = "XrTableCell166"
        Me.XrTableCell166.StylePriority.UseFont = False
        Me.XrTableCell166.Text = "poo"
        Me.XrTableCell166.Weight = 0.1269841289823017
        '
        'XrTableCell172
        '
        Me.XrTableCell172.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell172.Name = "XrTableCell172"
        Me.XrTableCell172.StylePriority.UseFont = False
        Me.XrTableCell172.Text = "wee"
        Me.XrTableCell172.Weight = 0.12698412801348977
        '
        'XrTableCell173
        '
        Me.XrTableCell173.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell173.Name = "XrTableCell173"
        Me.XrTableCell173.StylePriority.UseFont = False
        Me.XrTableCell173.Text = "diet"
        Me.XrTableCell173.Weight = 0.16894870673285595
        '
        'XrTableCell182
        '
        Me.XrTableCell182.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell182.Name = "XrTableCell182"
        Me.XrTableCell182.StylePriority.UseFont = False
        Me.XrTableCell182.Text = "am"
        Me.XrTableCell182.Weight = 0.13263871389722065
        '
        'XrTableCell183
        '
        Me.XrTableCell183.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell183.Name = "XrTableCell183"
        Me.XrTableCell183.StylePriority.UseFont = False
        Me.XrTableCell183.Text = "pm"
        Me.XrTableCell183.Weight = 0.12777166384742375
        '
        'XrTableCell184
        '
        Me.XrTableCell184.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell184.Name = "XrTableCell184"
        Me.XrTableCell184.StylePriority.UseFont = False
        Me.XrTableCell184.Weight = 0.80000603255014573
        '
        'XrTableCell185
        '
        Me.XrTableCell185.Name = "XrTableCell185"
        Me.XrTableCell185.Weight = 0.95
        '
        'XrTableRow54
        '
        Me.XrTableRow54.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.kpet1, Me.kname1, Me.XrTableCell188, Me.XrTableCell189, Me.XrTableCell190, Me.kam1, Me.kpm1, Me.kmnotes1, Me.knotes1})
        Me.XrTableRow54.Name = "XrTableRow54"
        Me.XrTableRow54.Weight = 1.0
        '
        'kpet1
        '
        Me.kpet1.BackColor = System.Drawing.Color.Transparent
        Me.kpet1.Multiline = True
        Me.kpet1.Name = "kpet1"
        Me.kpet1.StylePriority.UseBackColor = False
        Me.kpet1.Text = "1"
        Me.kpet1.Weight = 0.1262566363016764
        '
        'kname1
        '
        Me.kname1.BackColor = System.Drawing.Color.Transparent
        Me.kname1.Multiline = True
        Me.kname1.Name = "kname1"
        Me.kname1.StylePriority.UseBackColor = False
        Me.kname1.Text = " "
        Me.kname1.Weight = 0.44040998967488613
        '
        'XrTableCell188
        '
        Me.XrTableCell188.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell188.Name = "XrTableCell188"
        Me.XrTableCell188.StylePriority.UseBackColor = False
        Me.XrTableCell188.Weight = 0.12698412189786396
        '
        'XrTableCell189
        '
        Me.XrTableCell189.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell189.Name = "XrTableCell189"
        Me.XrTableCell189.StylePriority.UseBackColor = False
        Me.XrTableCell189.Weight = 0.12698418051099017
        '
        'XrTableCell190
        '
        Me.XrTableCell190.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell190.Name = "XrTableCell190"
        Me.XrTableCell190.StylePriority.UseBackColor = False
        Me.XrTableCell190.Weight = 0.16894858563135541
        '
        'kam1
        '
        Me.kam1.BackColor = System.Drawing.Color.Transparent
        Me.kam1.Multiline = True
        Me.kam1.Name = "kam1"
        Me.kam1.StylePriority.UseBackColor = False
        Me.kam1.Weight = 0.13263872903490825
        '
        'kpm1
        '
        Me.kpm1.BackColor = System.Drawing.Color.Transparent
        Me.kpm1.Name = "kpm1"
        Me.kpm1.StylePriority.UseBackColor = False
        Me.kpm1.Weight = 0.12777750699482268
        '
        'kmnotes1
        '
        Me.kmnotes1.BackColor = System.Drawing.Color.Transparent
        Me.kmnotes1.Name = "kmnotes1"
        Me.kmnotes1.StylePriority.UseBackColor = False
        Me.kmnotes1.Weight = 0.80000024995349702
        '
        'knotes1
        '
        Me.knotes1.BackColor = System.Drawing.Color.Transparent
        Me.knotes1.Multiline = True
        Me.knotes1.Name = "knotes1"
        Me.knotes1.StylePriority.UseBackColor = False
        Me.knotes1.Weight = 0.95
        '
        'XrTableRow55
        '
        Me.XrTableRow55.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.kpet2, Me.kname2, Me.XrTableCell199, Me.XrTableCell200, Me.XrTableCell201, Me.kam2, Me.kpm2, Me.kmnotes2, Me.knotes2})
        Me.XrTableRow55.Name = "XrTableRow55"
        Me.XrTableRow55.Weight = 1.0
        '
        'kpet2
        '
        Me.kpet2.BackColor = System.Drawing.Color.Transparent
        Me.kpet2.Name = "kpet2"
        Me.kpet2.StylePriority.UseBackColor = False
        Me.kpet2.Text = "2"
        Me.kpet2.Weight = 0.12625667414589534
        '
        'kname2
        '
        Me.kname2.BackColor = System.Drawing.Color.Transparent
        Me.kname2.Multiline = True
        Me.kname2.Name = "kname2"
        Me.kname2.StylePriority.UseBackColor = False
        Me.kname2.Text = " "
        Me.kname2.Weight = 0.44040995183066711
        '
        'XrTableCell199
        '
        Me.XrTableCell199.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell199.Name = "XrTableCell199"
        Me.XrTableCell199.StylePriority.UseBackColor = False
        Me.XrTableCell199.Text = " "
        Me.XrTableCell199.Weight = 0.12698412189786396
        '
        'XrTableCell200
        '
        Me.XrTableCell200.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell200.Name = "XrTableCell200"
        Me.XrTableCell200.StylePriority.UseBackColor = False
        Me.XrTableCell200.Text = " "
        Me.XrTableCell200.Weight = 0.12698418051099017
        '
        'XrTableCell201
        '
        Me.XrTableCell201.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell201.Name = "XrTableCell201"
        Me.XrTableCell201.StylePriority.UseBackColor = False
        Me.XrTableCell201.Text = " "
        Me.XrTableCell201.Weight = 0.16894858563135541
        '
        'kam2
        '
        Me.kam2.BackColor = System.Drawing.Color.Transparent
        Me.kam2.Name = "kam2"
        Me.kam2.StylePriority.UseBackColor = False
        Me.kam2.Text = " "
        Me.kam2.Weight = 0.13263872903490825
        '
        'kpm2
        '
        Me.kpm2.BackColor = System.Drawing.Color.Transparent
        Me.kpm2.Name = "kpm2"
    End Sub

End Class
End Namespace
