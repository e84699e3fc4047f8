Namespace PA
Partial Class XtraCustomVacCatRes
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'XrTableRow47
        '
        Me.XrTableRow47.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell397, Me.zname17, Me.XrTableCell399, Me.XrTableCell400, Me.XrTableCell401, Me.zam17, Me.zpm17, Me.zmnotes17, Me.znotes17})
        Me.XrTableRow47.Name = "XrTableRow47"
        Me.XrTableRow47.Weight = 1.0R
        '
        'XrTableCell397
        '
        Me.XrTableCell397.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell397.Name = "XrTableCell397"
        Me.XrTableCell397.StylePriority.UseBackColor = False
        Me.XrTableCell397.Text = "17"
        Me.XrTableCell397.Weight = 0.12625667414589534R
        '
        'zname17
        '
        Me.zname17.BackColor = System.Drawing.Color.Transparent
        Me.zname17.Multiline = True
        Me.zname17.Name = "zname17"
        Me.zname17.StylePriority.UseBackColor = False
        Me.zname17.Text = " "
        Me.zname17.Weight = 0.4404099518306671R
        '
        'XrTableCell399
        '
        Me.XrTableCell399.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell399.Name = "XrTableCell399"
        Me.XrTableCell399.StylePriority.UseBackColor = False
        Me.XrTableCell399.Text = " "
        Me.XrTableCell399.Weight = 0.1269835769411117R
        '
        'XrTableCell400
        '
        Me.XrTableCell400.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell400.Name = "XrTableCell400"
        Me.XrTableCell400.StylePriority.UseBackColor = False
        Me.XrTableCell400.Text = " "
        Me.XrTableCell400.Weight = 0.1269841805109902R
        '
        'XrTableCell401
        '
        Me.XrTableCell401.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell401.Name = "XrTableCell401"
        Me.XrTableCell401.StylePriority.UseBackColor = False
        Me.XrTableCell401.Text = " "
        Me.XrTableCell401.Weight = 0.16894919113885787R
        '
        'zam17
        '
        Me.zam17.BackColor = System.Drawing.Color.Transparent
        Me.zam17.Name = "zam17"
        Me.zam17.StylePriority.UseBackColor = False
        Me.zam17.Text = " "
        Me.zam17.Weight = 0.13263897123790927R
        '
        'zpm17
        '
        Me.zpm17.BackColor = System.Drawing.Color.Transparent
        Me.zpm17.Name = "zpm17"
        Me.zpm17.StylePriority.UseBackColor = False
        Me.zpm17.Weight = 0.1277779611254495R
        '
        'zmnotes17
        '
        Me.zmnotes17.BackColor = System.Drawing.Color.Transparent
        Me.zmnotes17.Name = "zmnotes17"
        Me.zmnotes17.StylePriority.UseBackColor = False
        Me.zmnotes17.Text = " "
        Me.zmnotes17.Weight = 0.7999994930691189R
        '
        'znotes17
        '
        Me.znotes17.BackColor = System.Drawing.Color.Transparent
        Me.znotes17.Name = "znotes17"
        Me.znotes17.StylePriority.UseBackColor = False
        Me.znotes17.Text = " "
        Me.znotes17.Weight = 0.95R
        '
        'XrTableRow48
        '
        Me.XrTableRow48.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell407, Me.zname18, Me.XrTableCell409, Me.XrTableCell410, Me.XrTableCell411, Me.zam18, Me.zpm18, Me.zmnotes18, Me.znotes18})
        Me.XrTableRow48.Name = "XrTableRow48"
        Me.XrTableRow48.Weight = 1.0R
        '
        'XrTableCell407
        '
        Me.XrTableCell407.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell407.Name = "XrTableCell407"
        Me.XrTableCell407.StylePriority.UseBackColor = False
        Me.XrTableCell407.Text = "18"
        Me.XrTableCell407.Weight = 0.12625667414589534R
        '
        'zname18
        '
        Me.zname18.BackColor = System.Drawing.Color.Transparent
        Me.zname18.Multiline = True
        Me.zname18.Name = "zname18"
        Me.zname18.StylePriority.UseBackColor = False
        Me.zname18.Text = " "
        Me.zname18.Weight = 0.4404099518306671R
        '
        'XrTableCell409
        '
        Me.XrTableCell409.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell409.Name = "XrTableCell409"
        Me.XrTableCell409.StylePriority.UseBackColor = False
        Me.XrTableCell409.Text = " "
        Me.XrTableCell409.Weight = 0.1269835769411117R
        '
        'XrTableCell410
        '
        Me.XrTableCell410.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell410.Name = "XrTableCell410"
        Me.XrTableCell410.StylePriority.UseBackColor = False
        Me.XrTableCell410.Text = " "
        Me.XrTableCell410.Weight = 0.1269841805109902R
        '
        'XrTableCell411
        '
        Me.XrTableCell411.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell411.Name = "XrTableCell411"
        Me.XrTableCell411.StylePriority.UseBackColor = False
        Me.XrTableCell411.Text = " "
        Me.XrTableCell411.Weight = 0.16894919113885787R
        '
        'zam18
        '
        Me.zam18.BackColor = System.Drawing.Color.Transparent
        Me.zam18.Name = "zam18"
        Me.zam18.StylePriority.UseBackColor = False
        Me.zam18.Text = " "
        Me.zam18.Weight = 0.13263897123790927R
        '
        'zpm18
        '
        Me.zpm18.BackColor = System.Drawing.Color.Transparent
        Me.zpm18.Name = "zpm18"
        Me.zpm18.StylePriority.UseBackColor = False
        Me.zpm18.Weight = 0.1277779611254495R
        '
        'zmnotes18
        '
        Me.zmnotes18.BackColor = System.Drawing.Color.Transparent
        Me.zmnotes18.Name = "zmnotes18"
        Me.zmnotes18.StylePriority.UseBackColor = False
        Me.zmnotes18.Text = " "
        Me.zmnotes18.Weight = 0.7999994930691189R
        '
        'znotes18
        '
        Me.znotes18.BackColor = System.Drawing.Color.Transparent
        Me.znotes18.Name = "znotes18"
        Me.znotes18.StylePriority.UseBackColor = False
        Me.znotes18.Text = " "
        Me.znotes18.Weight = 0.95R
        '
        'XrTableRow51
        '
        Me.XrTableRow51.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell49, Me.zname19, Me.XrTableCell104, Me.XrTableCell112, Me.XrTableCell121, Me.zam19, Me.zpm19, Me.zmnotes19, Me.znotes19})
        Me.XrTableRow51.Name = "XrTableRow51"
        Me.XrTableRow51.Weight = 1.0R
        '
        'XrTableCell49
        '
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.Text = "19"
        Me.XrTableCell49.Weight = 0.12625667414589534R
        '
        'zname19
        '
        Me.zname19.Name = "zname19"
        Me.zname19.Weight = 0.4404099518306671R
        '
        'XrTableCell104
        '
        Me.XrTableCell104.Name = "XrTableCell104"
        Me.XrTableCell104.Weight = 0.1269835769411117R
        '
        'XrTableCell112
        '
        Me.XrTableCell112.Name = "XrTableCell112"
        Me.XrTableCell112.Weight = 0.1269841805109902R
        '
        'XrTableCell121
        '
        Me.XrTableCell121.Name = "XrTableCell121"
        Me.XrTableCell121.Weight = 0.16894919113885787R
        '
        'zam19
        '
        Me.zam19.Name = "zam19"
        Me.zam19.Weight = 0.13263897123790927R
        '
        'zpm19
        '
        Me.zpm19.Name = "zpm19"
        Me.zpm19.Weight = 0.1277779611254495R
        '
        'zmnotes19
        '
        Me.zmnotes19.Name = "zmnotes19"
        Me.zmnotes19.Weight = 0.7999994930691189R
        '
        'znotes19
        '
        Me.znotes19.Name = "znotes19"
        Me.znotes19.Weight = 0.95R
        '
        'XrTableRow52
        '
        Me.XrTableRow52.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell134, Me.zname20, Me.XrTableCell142, Me.XrTableCell143, Me.XrTableCell144, Me.zam20, Me.zpm20, Me.zmnotes20, Me.znotes20})
        Me.XrTableRow52.Name = "XrTableRow52"
        Me.XrTableRow52.Weight = 1.0R
        '
        'XrTableCell134
        '
        Me.XrTableCell134.Name = "XrTableCell134"
        Me.XrTableCell134.Text = "20"
        Me.XrTableCell134.Weight = 0.12625667414589534R
        '
        'zname20
        '
        Me.zname20.Name = "zname20"
        Me.zname20.Weight = 0.4404099518306671R
        '
        'XrTableCell142
        '
        Me.XrTableCell142.Name = "XrTableCell142"
        Me.XrTableCell142.Weight = 0.1269835769411117R
        '
        'XrTableCell143
        '
        Me.XrTableCell143.Name = "XrTableCell143"
        Me.XrTableCell143.Weight = 0.1269841805109902R
        '
        'XrTableCell144
        '
        Me.XrTableCell144.Name = "XrTableCell144"
        Me.XrTableCell144.Weight = 0.16894919113885787R
        '
        'zam20
        '
        Me.zam20.Name = "zam20"
        Me.zam20.Weight = 0.13263897123790927R
        '
        'zpm20
        '
        Me.zpm20.Name = "zpm20"
        Me.zpm20.Weight = 0.1277779611254495R
        '
        'zmnotes20
        '
        Me.zmnotes20.Name = "zmnotes20"
        Me.zmnotes20.Weight = 0.7999994930691189R
        '
        'znotes20
        '
        Me.znotes20.Name = "znotes20"
        Me.znotes20.Weight = 0.95R
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(9.999784!, 532.0668!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow27, Me.XrTableRow28, Me.XrTableRow29, Me.XrTableRow31, Me.XrTableRow32, Me.XrTableRow33, Me.XrTableRow34, Me.XrTableRow36, Me.XrTableRow37, Me.XrTableRow38})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(756.0!, 192.459!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UsePadding = False
        '
        'XrTableRow27
        '
        Me.XrTableRow27.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell205, Me.XrTableCell206, Me.XrTableCell207, Me.XrTableCell208, Me.XrTableCell210})
        Me.XrTableRow27.Name = "XrTableRow27"
        Me.XrTableRow27.Weight = 1.0R
        '
        'XrTableCell205
        '
        Me.XrTableCell205.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell205.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell205.Name = "XrTableCell205"
        Me.XrTableCell205.StylePriority.UseBorders = False
        Me.XrTableCell205.StylePriority.UseFont = False
        Me.XrTableCell205.Text = "ZOO"
        Me.XrTableCell205.Weight = 0.5065476592533172R
        '
        'XrTableCell206
        '
        Me.XrTableCell206.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell206.Name = "XrTableCell206"
        Me.XrTableCell206.StylePriority.UseBorders = False
        Me.XrTableCell206.Text = " "
        Me.XrTableCell206.Weight = 0.060118966723245265R
        '
        'XrTableCell207
        '
        Me.XrTableCell207.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell207.Name = "XrTableCell207"
        Me.XrTableCell207.StylePriority.UseFont = False
        Me.XrTableCell207.Text = "Daily check"
        Me.XrTableCell207.Weight = 0.422920461503286R
        '
        'XrTableCell208
        '
        Me.XrTableCell208.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell208.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell208.Name = "XrTableCell208"
        Me.XrTableCell208.StylePriority.UseBorders = False
        Me.XrTableCell208.StylePriority.UseFont = False
        Me.XrTableCell208.Text = "Meds / diets"
        Me.XrTableCell208.Weight = 1.060412339952257R
        '
        'XrTableCell210
        '
        Me.XrTableCell210.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell210.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell210.Name = "XrTableCell210"
        Me.XrTableCell210.StylePriority.UseBorders = False
        Me.XrTableCell210.StylePriority.UseFont = False
        Me.XrTableCell210.Text = "NOTES"
        Me.XrTableCell210.Weight = 0.9500005725678944R
        '
        'XrTableRow28
        '
        Me.XrTableRow28.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell211, Me.XrTableCell212, Me.XrTableCell213, Me.XrTableCell214, Me.XrTableCell215, Me.XrTableCell218, Me.XrTableCell228, Me.XrTableCell219, Me.XrTableCell220})
        Me.XrTableRow28.Name = "XrTableRow28"
        Me.XrTableRow28.Weight = 1.0R
        '
        'XrTableCell211
        '
        Me.XrTableCell211.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell211.Name = "XrTableCell211"
        Me.XrTableCell211.StylePriority.UseBorders = False
        Me.XrTableCell211.Weight = 0.5065477198040674R
        '
        'XrTableCell212
        '
        Me.XrTableCell212.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell212.Name = "XrTableCell212"
        Me.XrTableCell212.StylePriority.UseBorders = False
        Me.XrTableCell212.Text = " "
        Me.XrTableCell212.Weight = 0.06011890617249502R
        '
        'XrTableCell213
        '
        Me.XrTableCell213.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell213.Name = "XrTableCell213"
        Me.XrTableCell213.StylePriority.UseFont = False
        Me.XrTableCell213.Text = "poo"
        Me.XrTableCell213.Weight = 0.1269835764567057R
        '
        'XrTableCell214
        '
        Me.XrTableCell214.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell214.Name = "XrTableCell214"
        Me.XrTableCell214.StylePriority.UseFont = False
        Me.XrTableCell214.Text = "wee"
        Me.XrTableCell214.Weight = 0.1269841809953962R
        '
        'XrTableCell215
        '
        Me.XrTableCell215.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell215.Name = "XrTableCell215"
        Me.XrTableCell215.StylePriority.UseFont = False
        Me.XrTableCell215.Text = "diet"
        Me.XrTableCell215.Weight = 0.16895324803912448R
        '
        'XrTableCell218
        '
        Me.XrTableCell218.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell218.Name = "XrTableCell218"
        Me.XrTableCell218.StylePriority.UseFont = False
        Me.XrTableCell218.Text = "am"
        Me.XrTableCell218.Weight = 0.13263885013640872R
        '
        'XrTableCell228
        '
        Me.XrTableCell228.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell228.Name = "XrTableCell228"
        Me.XrTableCell228.StylePriority.UseFont = False
        Me.XrTableCell228.Text = "pm"
        Me.XrTableCell228.Weight = 0.12777771892244852R
        '
        'XrTableCell219
        '
        Me.XrTableCell219.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell219.Name = "XrTableCell219"
        Me.XrTableCell219.StylePriority.UseFont = False
        Me.XrTableCell219.Weight = 0.7999957994733539R
        '
        'XrTableCell220
        '
        Me.XrTableCell220.Name = "XrTableCell220"
        Me.XrTableCell220.Weight = 0.95R
        '
        'XrTableRow29
        '
        Me.XrTableRow29.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell221, Me.zname1, Me.XrTableCell223, Me.XrTableCell224, Me.XrTableCell225, Me.zam1, Me.zpm1, Me.zmnotes1, Me.znotes1})
        Me.XrTableRow29.Name = "XrTableRow29"
        Me.XrTableRow29.Weight = 1.0R
        '
        'XrTableCell221
        '
        Me.XrTableCell221.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell221.Multiline = True
        Me.XrTableCell221.Name = "XrTableCell221"
        Me.XrTableCell221.StylePriority.UseBackColor = False
        Me.XrTableCell221.Text = "1"
        Me.XrTableCell221.Weight = 0.1262566363016764R
        '
        'zname1
        '
        Me.zname1.BackColor = System.Drawing.Color.Transparent
        Me.zname1.Multiline = True
        Me.zname1.Name = "zname1"
        Me.zname1.StylePriority.UseBackColor = False
        Me.zname1.Text = " "
        Me.zname1.Weight = 0.4404099896748861R
        '
        'XrTableCell223
        '
        Me.XrTableCell223.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell223.Name = "XrTableCell223"
        Me.XrTableCell223.StylePriority.UseBackColor = False
        Me.XrTableCell223.Weight = 0.1269835769411117R
        '
        'XrTableCell224
        '
        Me.XrTableCell224.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell224.Name = "XrTableCell224"
        Me.XrTableCell224.StylePriority.UseBackColor = False
        Me.XrTableCell224.Weight = 0.1269841805109902R
        '
        'XrTableCell225
        '
        Me.XrTableCell225.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell225.Name = "XrTableCell225"
        Me.XrTableCell225.StylePriority.UseBackColor = False
        Me.XrTableCell225.Weight = 0.16895324803912448R
        '
        'zam1
        '
        Me.zam1.BackColor = System.Drawing.Color.Transparent
        Me.zam1.Multiline = True
        Me.zam1.Name = "zam1"
        Me.zam1.StylePriority.UseBackColor = False
        Me.zam1.Weight = 0.13263885013640878R
        '
        'zpm1
        '
        Me.zpm1.BackColor = System.Drawing.Color.Transparent
        Me.zpm1.Name = "zpm1"
        Me.zpm1.StylePriority.UseBackColor = False
        Me.zpm1.Weight = 0.1277779611254495R
        '
        'zmnotes1
        '
        Me.zmnotes1.BackColor = System.Drawing.Color.Transparent
        Me.zmnotes1.Name = "zmnotes1"
        Me.zmnotes1.StylePriority.UseBackColor = False
        Me.zmnotes1.Weight = 0.7999955572703528R
        '
        'znotes1
        '
        Me.znotes1.BackColor = System.Drawing.Color.Transparent
        Me.znotes1.Multiline = True
        Me.znotes1.Name = "znotes1"
        Me.znotes1.StylePriority.UseBackColor = False
        Me.znotes1.Weight = 0.95R
        '
        'XrTableRow31
        '
        Me.XrTableRow31.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell241, Me.zname3, Me.XrTableCell243, Me.XrTableCell244, Me.XrTableCell245, Me.zam3, Me.zpm3, Me.zmnotes3, Me.znotes3})
        Me.XrTableRow31.Name = "XrTableRow31"
        Me.XrTableRow31.Weight = 1.0R
        '
        'XrTableCell241
        '
        Me.XrTableCell241.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell241.Name = "XrTableCell241"
        Me.XrTableCell241.StylePriority.UseBackColor = False
        Me.XrTableCell241.Text = "3"
        Me.XrTableCell241.Weight = 0.12625667414589534R
        '
        'zname3
        '
        Me.zname3.BackColor = System.Drawing.Color.Transparent
        Me.zname3.Multiline = True
        Me.zname3.Name = "zname3"
        Me.zname3.StylePriority.UseBackColor = False
        Me.zname3.Text = " "
        Me.zname3.Weight = 0.4404099518306671R
        '
        'XrTableCell243
        '
        Me.XrTableCell243.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell243.Name = "XrTableCell243"
        Me.XrTableCell243.StylePriority.UseBackColor = False
        Me.XrTableCell243.Text = " "
        Me.XrTableCell243.Weight = 0.1269835769411117R
        '
        'XrTableCell244
        '
        Me.XrTableCell244.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell244.Name = "XrTableCell244"
        Me.XrTableCell244.StylePriority.UseBackColor = False
        Me.XrTableCell244.Text = " "
        Me.XrTableCell244.Weight = 0.1269841805109902R
        '
        'XrTableCell245
        '
        Me.XrTableCell245.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell245.Name = "XrTableCell245"
        Me.XrTableCell245.StylePriority.UseBackColor = False
        Me.XrTableCell245.Text = " "
        Me.XrTableCell245.Weight = 0.16895324803912448R
        '
        'zam3
        '
        Me.zam3.BackColor = System.Drawing.Color.Transparent
        Me.zam3.Name = "zam3"
        Me.zam3.StylePriority.UseBackColor = False
        Me.zam3.Text = " "
        Me.zam3.Weight = 0.13263885013640878R
        '
        'zpm3
        '
        Me.zpm3.BackColor = System.Drawing.Color.Transparent
        Me.zpm3.Name = "zpm3"
        Me.zpm3.StylePriority.UseBackColor = False
        Me.zpm3.Weight = 0.1277779611254495R
        '
        'zmnotes3
        '
        Me.zmnotes3.BackColor = System.Drawing.Color.Transparent
        Me.zmnotes3.Name = "zmnotes3"
        Me.zmnotes3.StylePriority.UseBackColor = False
        Me.zmnotes3.Text = " "
        Me.zmnotes3.Weight = 0.7999955572703528R
        '
        'znotes3
        '
        Me.znotes3.BackColor = System.Drawing.Color.Transparent
        Me.znotes3.Name = "znotes3"
        Me.znotes3.StylePriority.UseBackColor = False
        Me.znotes3.Text = " "
        Me.znotes3.Weight = 0.95R
        '
        'XrTableRow32
        '
        Me.XrTableRow32.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell251, Me.zname4, Me.XrTableCell253, Me.XrTableCell254, Me.XrTableCell255, Me.zam4, Me.zpm4, Me.zmnotes4, Me.znotes4})
        Me.XrTableRow32.Name = "XrTableRow32"
        Me.XrTableRow32.Weight = 1.0R
        '
        'XrTableCell251
        '
        Me.XrTableCell251.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell251.Name = "XrTableCell251"
        Me.XrTableCell251.StylePriority.UseBackColor = False
        Me.XrTableCell251.Text = "4"
        Me.XrTableCell251.Weight = 0.12625667414589534R
        '
        'zname4
        '
        Me.zname4.BackColor = System.Drawing.Color.Transparent
        Me.zname4.Multiline = True
        Me.zname4.Name = "zname4"
        Me.zname4.StylePriority.UseBackColor = False
        Me.zname4.Text = " "
        Me.zname4.Weight = 0.4404099518306671R
        '
        'XrTableCell253
        '
        Me.XrTableCell253.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell253.Name = "XrTableCell253"
        Me.XrTableCell253.StylePriority.UseBackColor = False
        Me.XrTableCell253.Text = " "
        Me.XrTableCell253.Weight = 0.1269835769411117R
        '
        'XrTableCell254
        '
        Me.XrTableCell254.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell254.Name = "XrTableCell254"
        Me.XrTableCell254.StylePriority.UseBackColor = False
        Me.XrTableCell254.Text = " "
        Me.XrTableCell254.Weight = 0.1269841805109902R
        '
        'XrTableCell255
        '
        Me.XrTableCell255.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell255.Name = "XrTableCell255"
        Me.XrTableCell255.StylePriority.UseBackColor = False
        Me.XrTableCell255.Text = " "
        Me.XrTableCell255.Weight = 0.16895324803912448R
        '
        'zam4
        '
        Me.zam4.BackColor = System.Drawing.Color.Transparent
        Me.zam4.Name = "zam4"
        Me.zam4.StylePriority.UseBackColor = False
        Me.zam4.Text = " "
        Me.zam4.Weight = 0.13263885013640878R
        '
        'zpm4
        '
        Me.zpm4.BackColor = System.Drawing.Color.Transparent
        Me.zpm4.Name = "zpm4"
        Me.zpm4.StylePriority.UseBackColor = False
        Me.zpm4.Weight = 0.1277779611254495R
        '
        'zmnotes4
        '
        Me.zmnotes4.BackColor = System.Drawing.Color.Transparent
        Me.zmnotes4.Name = "zmnotes4"
        Me.zmnotes4.StylePriority.UseBackColor = False
        Me.zmnotes4.Text = " "
        Me.zmnotes4.Weight = 0.7999955572703528R
        '
        'znotes4
        '
        Me.znotes4.BackColor = System.Drawing.Color.Transparent
        Me.znotes4.Name = "znotes4"
        Me.znotes4.StylePriority.UseBackColor = False
        Me.znotes4.Text = " "
        Me.znotes4.Weight = 0.95R
        '
        'XrTableRow33
        '
        Me.XrTableRow33.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell261, Me.zname5, Me.XrTableCell263, Me.XrTableCell264, Me.XrTableCell265, Me.zam5, Me.zpm5, Me.zmnotes5, Me.znotes5})
        Me.XrTableRow33.Name = "XrTableRow33"
        Me.XrTableRow33.Weight = 1.0R
        '
        'XrTableCell261
        '
        Me.XrTableCell261.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell261.Name = "XrTableCell261"
        Me.XrTableCell261.StylePriority.UseBackColor = False
        Me.XrTableCell261.Text = "5"
        Me.XrTableCell261.Weight = 0.12625667414589534R
        '
        'zname5
        '
        Me.zname5.BackColor = System.Drawing.Color.Transparent
        Me.zname5.Multiline = True
        Me.zname5.Name = "zname5"
        Me.zname5.StylePriority.UseBackColor = False
        Me.zname5.Text = " "
        Me.zname5.Weight = 0.4404099518306671R
        '
        'XrTableCell263
        '
        Me.XrTableCell263.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell263.Name = "XrTableCell263"
        Me.XrTableCell263.StylePriority.UseBackColor = False
        Me.XrTableCell263.Text = " "
        Me.XrTableCell263.Weight = 0.1269835769411117R
        '
        'XrTableCell264
        '
        Me.XrTableCell264.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell264.Name = "XrTableCell264"
        Me.XrTableCell264.StylePriority.UseBackColor = False
        Me.XrTableCell264.Text = " "
        Me.XrTableCell264.Weight = 0.1269841805109902R
        '
        'XrTableCell265
        '
        Me.XrTableCell265.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell265.Name = "XrTableCell265"
        Me.XrTableCell265.StylePriority.UseBackColor = False
        Me.XrTableCell265.Text = " "
        Me.XrTableCell265.Weight = 0.16895324803912448R
        '
        'zam5
        '
        Me.zam5.BackColor = System.Drawing.Color.Transparent
        Me.zam5.Name = "zam5"
        Me.zam5.StylePriority.UseBackColor = False
        Me.zam5.Text = " "
        Me.zam5.Weight = 0.13263885013640878R
        '
        'zpm5
        '
        Me.zpm5.BackColor = System.Drawing.Color.Transparent
        Me.zpm5.Name = "zpm5"
        Me.zpm5.StylePriority.UseBackColor = False
        Me.zpm5.Weight = 0.1277779611254495R
        '
        'zmnotes5
        '
        Me.zmnotes5.BackColor = System.Drawing.Color.Transparent
        Me.zmnotes5.Name = "zmnotes5"
        Me.zmnotes5.StylePriority.UseBackColor = False
        Me.zmnotes5.Text = " "
        Me.zmnotes5.Weight = 0.7999955572703528R
        '
        'znotes5
        '
        Me.znotes5.BackColor = System.Drawing.Color.Transparent
        Me.znotes5.Name = "znotes5"
        Me.znotes5.StylePriority.UseBackColor = False
        Me.znotes5.Text = " "
        Me.znotes5.Weight = 0.95R
        '
        'XrTableRow34
        '
        Me.XrTableRow34.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell271, Me.zname6, Me.XrTableCell273, Me.XrTableCell274, Me.XrTableCell275, Me.zam6, Me.zpm6, Me.zmnotes6, Me.znotes6})
        Me.XrTableRow34.Name = "XrTableRow34"
        Me.XrTableRow34.Weight = 1.0R
        '
        'XrTableCell271
        '
        Me.XrTableCell271.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell271.Name = "XrTableCell271"
        Me.XrTableCell271.StylePriority.UseBackColor = False
        Me.XrTableCell271.Text = "6"
        Me.XrTableCell271.Weight = 0.12625667414589534R
        '
        'zname6
        '
        Me.zname6.BackColor = System.Drawing.Color.Transparent
        Me.zname6.Multiline = True
        Me.zname6.Name = "zname6"
        Me.zname6.StylePriority.UseBackColor = False
        Me.zname6.Text = " "
        Me.zname6.Weight = 0.4404099518306671R
        '
        'XrTableCell273
        '
        Me.XrTableCell273.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell273.Name = "XrTableCell273"
        Me.XrTableCell273.StylePriority.UseBackColor = False
        Me.XrTableCell273.Text = " "
        Me.XrTableCell273.Weight = 0.1269835769411117R
        '
        'XrTableCell274
        '
        Me.XrTableCell274.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell274.Name = "XrTableCell274"
        Me.XrTableCell274.StylePriority.UseBackColor = False
        Me.XrTableCell274.Text = " "
        Me.XrTableCell274.Weight = 0.1269841805109902R
        '
        'XrTableCell275
        '
        Me.XrTableCell275.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell275.Name = "XrTableCell275"
        Me.XrTableCell275.StylePriority.UseBackColor = False
        Me.XrTableCell275.Text = " "
        Me.XrTableCell275.Weight = 0.16895324803912448R
        '
        'zam6
        '
        Me.zam6.BackColor = System.Drawing.Color.Transparent
        Me.zam6.Name = "zam6"
        Me.zam6.StylePriority.UseBackColor = False
        Me.zam6.Text = " "
        Me.zam6.Weight = 0.13263885013640878R
        '
        'zpm6
        '
        Me.zpm6.BackColor = System.Drawing.Color.Transparent
        Me.zpm6.Name = "zpm6"
        Me.zpm6.StylePriority.UseBackColor = False
        Me.zpm6.Weight = 0.1277779611254495R
        '
        'zmnotes6
        '
        Me.zmnotes6.BackColor = System.Drawing.Color.Transparent
        Me.zmnotes6.Name = "zmnotes6"
        Me.zmnotes6.StylePriority.UseBackColor = False
        Me.zmnotes6.Text = " "
        Me.zmnotes6.Weight = 0.7999955572703528R
        '
        'znotes6
        '
        Me.znotes6.BackColor = System.Drawing.Color.Transparent
        Me.znotes6.Name = "znotes6"
        Me.znotes6.StylePriority.UseBackColor = False
        Me.znotes6.Text = " "
        Me.znotes6.Weight = 0.95R
        '
        'XrTableRow36
        '
        Me.XrTableRow36.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell291, Me.zname8, Me.XrTableCell293, Me.XrTableCell294, Me.XrTableCell295, Me.zam8, Me.zpm8, Me.zmnotes8, Me.znotes8})
        Me.XrTableRow36.Name = "XrTableRow36"
        Me.XrTableRow36.Weight = 1.0R
        '
        'XrTableCell291
        '
        Me.XrTableCell291.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell291.Name = "XrTableCell291"
        Me.XrTableCell291.StylePriority.UseBackColor = False
        Me.XrTableCell291.Text = "8"
        Me.XrTableCell291.Weight = 0.12625667414589534R
        '
        'zname8
        '
        Me.zname8.BackColor = System.Drawing.Color.Transparent
        Me.zname8.Multiline = True
        Me.zname8.Name = "zname8"
        Me.zname8.StylePriority.UseBackColor = False
        Me.zname8.Text = " "
        Me.zname8.Weight = 0.4404099518306671R
        '
        'XrTableCell293
        '
        Me.XrTableCell293.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell293.Name = "XrTableCell293"
        Me.XrTableCell293.StylePriority.UseBackColor = False
        Me.XrTableCell293.Text = " "
        Me.XrTableCell293.Weight = 0.1269835769411117R
        '
        'XrTableCell294
        '
        Me.XrTableCell294.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell294.Name = "XrTableCell294"
        Me.XrTableCell294.StylePriority.UseBackColor = False
        Me.XrTableCell294.Text = " "
        Me.XrTableCell294.Weight = 0.1269841805109902R
        '
        'XrTableCell295
        '
        Me.XrTableCell295.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell295.Name = "XrTableCell295"
        Me.XrTableCell295.StylePriority.UseBackColor = False
        Me.XrTableCell295.Text = " "
        Me.XrTableCell295.Weight = 0.16895324803912448R
        '
        'zam8
        '
        Me.zam8.BackColor = System.Drawing.Color.Transparent
        Me.zam8.Name = "zam8"
        Me.zam8.StylePriority.UseBackColor = False
        Me.zam8.Text = " "
        Me.zam8.Weight = 0.13263885013640878R
        '
        'zpm8
        '
        Me.zpm8.BackColor = System.Drawing.Color.Transparent
        Me.zpm8.Name = "zpm8"
        Me.zpm8.StylePriority.UseBackColor = False
        Me.zpm8.Weight = 0.1277779611254495R
        '
        'zmnotes8
        '
        Me.zmnotes8.BackColor = System.Drawing.Color.Transparent
        Me.zmnotes8.Name = "zmnotes8"
        Me.zmnotes8.StylePriority.UseBackColor = False
        Me.zmnotes8.Text = " "
        Me.zmnotes8.Weight = 0.7999955572703528R
        '
        'znotes8
        '
        Me.znotes8.BackColor = System.Drawing.Color.Transparent
        Me.znotes8.Name = "znotes8"
        Me.znotes8.StylePriority.UseBackColor = False
        Me.znotes8.Text = " "
        Me.znotes8.Weight = 0.95R
        '
        'XrTableRow37
        '
        Me.XrTableRow37.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell301, Me.zname9, Me.XrTableCell303, Me.XrTableCell304, Me.XrTableCell305, Me.zam9, Me.zpm9, Me.zmnotes9, Me.znotes9})
        Me.XrTableRow37.Name = "XrTableRow37"
        Me.XrTableRow37.Weight = 1.0R
        '
        'XrTableCell301
        '
        Me.XrTableCell301.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell301.Name = "XrTableCell301"
        Me.XrTableCell301.StylePriority.UseBackColor = False
        Me.XrTableCell301.Text = "9"
        Me.XrTableCell301.Weight = 0.12625667414589534R
        '
        'zname9
        '
        Me.zname9.BackColor = System.Drawing.Color.Transparent
        Me.zname9.Multiline = True
        Me.zname9.Name = "zname9"
        Me.zname9.StylePriority.UseBackColor = False
        Me.zname9.Text = " "
        Me.zname9.Weight = 0.4404099518306671R
        '
        'XrTableCell303
        '
        Me.XrTableCell303.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell303.Name = "XrTableCell303"
        Me.XrTableCell303.StylePriority.UseBackColor = False
        Me.XrTableCell303.Text = " "
        Me.XrTableCell303.Weight = 0.1269835769411117R
        '
        'XrTableCell304
        '
        Me.XrTableCell304.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell304.Name = "XrTableCell304"
        Me.XrTableCell304.StylePriority.UseBackColor = False
        Me.XrTableCell304.Text = " "
        Me.XrTableCell304.Weight = 0.1269841805109902R
        '
        'XrTableCell305
        '
        Me.XrTableCell305.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell305.Name = "XrTableCell305"
        Me.XrTableCell305.StylePriority.UseBackColor = False
        Me.XrTableCell305.Text = " "
        Me.XrTableCell305.Weight = 0.16895324803912448R
        '
        'zam9
        '
        Me.zam9.BackColor = System.Drawing.Color.Transparent
        Me.zam9.Name = "zam9"
        Me.zam9.StylePriority.UseBackColor = False
        Me.zam9.Text = " "
        Me.zam9.Weight = 0.13263885013640878R
        '
        'zpm9
        '
        Me.zpm9.BackColor = System.Drawing.Color.Transparent
        Me.zpm9.Name = "zpm9"
        Me.zpm9.StylePriority.UseBackColor = False
        Me.zpm9.Weight = 0.1277779611254495R
        '
        'zmnotes9
        '
        Me.zmnotes9.BackColor = System.Drawing.Color.Transparent
        Me.zmnotes9.Name = "zmnotes9"
        Me.zmnotes9.StylePriority.UseBackColor = False
        Me.zmnotes9.Text = " "
        Me.zmnotes9.Weight = 0.7999955572703528R
        '
        'znotes9
        '
        Me.znotes9.BackColor = System.Drawing.Color.Transparent
        Me.znotes9.Name = "znotes9"
        Me.znotes9.StylePriority.UseBackColor = False
        Me.znotes9.Text = " "
        Me.znotes9.Weight = 0.95R
        '
        'XrTableRow38
        '
        Me.XrTableRow38.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell311, Me.zname10, Me.XrTableCell313, Me.XrTableCell314, Me.XrTableCell315, Me.zam10, Me.zpm10, Me.zmnotes10, Me.znotes10})
        Me.XrTableRow38.Name = "XrTableRow38"
        Me.XrTableRow38.Weight = 1.0R
        '
        'XrTableCell311
        '
        Me.XrTableCell311.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell311.Name = "XrTableCell311"
        Me.XrTableCell311.StylePriority.UseBackColor = False
        Me.XrTableCell311.Text = "10"
        Me.XrTableCell311.Weight = 0.12625667414589534R
        '
        'zname10
        '
        Me.zname10.BackColor = System.Drawing.Color.Transparent
        Me.zname10.Multiline = True
        Me.zname10.Name = "zname10"
        Me.zname10.StylePriority.UseBackColor = False
        Me.zname10.Text = " "
        Me.zname10.Weight = 0.4404099518306671R
        '
        'XrTableCell313
        '
        Me.XrTableCell313.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell313.Name = "XrTableCell313"
        Me.XrTableCell313.StylePriority.UseBackColor = False
        Me.XrTableCell313.Text = " "
        Me.XrTableCell313.Weight = 0.1269835769411117R
        '
        'XrTableCell314
        '
        Me.XrTableCell314.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell314.Name = "XrTableCell314"
        Me.XrTableCell314.StylePriority.UseBackColor = False
        Me.XrTableCell314.Text = " "
        Me.XrTableCell314.Weight = 0.1269841805109902R
        '
        'XrTableCell315
        '
        Me.XrTableCell315.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell315.Name = "XrTableCell315"
        Me.XrTableCell315.StylePriority.UseBackColor = False
        Me.XrTableCell315.Text = " "
        Me.XrTableCell315.Weight = 0.16895324803912448R
        '
        'zam10
        '
        Me.zam10.BackColor = System.Drawing.Color.Transparent
        Me.zam10.Name = "zam10"
        Me.zam10.StylePriority.UseBackColor = False
        Me.zam10.Text = " "
        Me.zam10.Weight = 0.13263885013640878R
        '
        'zpm10
        '
        Me.zpm10.BackColor = System.Drawing.Color.Transparent
        Me.zpm10.Name = "zpm10"
        Me.zpm10.StylePriority.UseBackColor = False
        Me.zpm10.Weight = 0.1277779611254495R
        '
        'zmnotes10
        '
        Me.zmnotes10.BackColor = System.Drawing.Color.Transparent
        Me.zmnotes10.Name = "zmnotes10"
        Me.zmnotes10.StylePriority.UseBackColor = False
        Me.zmnotes10.Text = " "
        Me.zmnotes10.Weight = 0.7999955572703528R
        '
        'znotes10
        '
        Me.znotes10.BackColor = System.Drawing.Color.Transparent
        Me.znotes10.Name = "znotes10"
        Me.znotes10.StylePriority.UseBackColor = False
        Me.znotes10.Text = " "
        Me.znotes10.Weight = 0.95R
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(9.999974!, 378.0997!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow15, Me.XrTableRow16, Me.XrTableRow17, Me.XrTableRow18, Me.XrTableRow20, Me.XrTableRow22, Me.XrTableRow23, Me.XrTableRow24})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(756.0001!, 153.967!)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UsePadding = False
        '
        'XrTableRow15
        '
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell23, Me.XrTableCell24, Me.XrTableCell30, Me.XrTableCell32, Me.XrTableCell39})
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Weight = 1.0R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.StylePriority.UseBorders = False
        Me.XrTableCell23.StylePriority.UseFont = False
        Me.XrTableCell23.Text = "RECEPTION"
        Me.XrTableCell23.Weight = 0.5065476592533172R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell24.Name = "XrTableCell24"
    End Sub

End Class
End Namespace
