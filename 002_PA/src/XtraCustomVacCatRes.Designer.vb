Namespace PA
Partial Class XtraCustomVacCatRes
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow41 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell337 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zname11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell339 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell340 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell341 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zam11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zpm11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zmnotes11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.znotes11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow43 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell357 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zname13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell359 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell360 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell361 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zam13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zpm13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zmnotes13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.znotes13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow44 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell367 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zname14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell369 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell370 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell371 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zam14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zpm14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zmnotes14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.znotes14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow45 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell377 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zname15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell379 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell380 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell381 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zam15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zpm15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zmnotes15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.znotes15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow46 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell387 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zname16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell389 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell390 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell391 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zam16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zpm16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zmnotes16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.znotes16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow47 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell397 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zname17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell399 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell400 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell401 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zam17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zpm17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zmnotes17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.znotes17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow48 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell407 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zname18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell409 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell410 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell411 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zam18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zpm18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zmnotes18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.znotes18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow51 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell49 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zname19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell104 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell112 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell121 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zam19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zpm19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zmnotes19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.znotes19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow52 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell134 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zname20 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell142 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell143 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell144 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zam20 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zpm20 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zmnotes20 = New DevExpress.XtraReports.UI.XRTableCell
        Me.znotes20 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow27 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell205 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell206 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell207 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell208 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell210 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow28 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell211 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell212 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell213 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell214 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell215 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell218 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell228 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell219 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell220 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow29 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell221 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zname1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell223 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell224 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell225 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zam1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zpm1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zmnotes1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.znotes1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow31 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell241 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zname3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell243 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell244 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell245 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zam3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zpm3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zmnotes3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.znotes3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow32 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell251 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zname4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell253 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell254 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell255 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zam4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zpm4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zmnotes4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.znotes4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow33 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell261 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zname5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell263 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell264 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell265 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zam5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zpm5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zmnotes5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.znotes5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow34 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell271 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zname6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell273 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell274 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell275 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zam6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zpm6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zmnotes6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.znotes6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow36 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell291 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zname8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell293 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell294 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell295 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zam8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zpm8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zmnotes8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.znotes8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow37 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell301 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zname9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell303 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell304 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell305 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zam9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zpm9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zmnotes9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.znotes9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow38 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell311 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zname10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell313 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell314 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell315 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zam10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zpm10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.zmnotes10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.znotes10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell48 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell50 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell51 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell60 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell66 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell68 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell69 = New DevExpress.XtraReports.UI.XRTableCell
        Me.rname1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell77 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell78 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell84 = New DevExpress.XtraReports.UI.XRTableCell
        Me.ram1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.rpm1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.rmnotes1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.rnotes1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell102 = New DevExpress.XtraReports.UI.XRTableCell
        Me.rname2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell105 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell111 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell113 = New DevExpress.XtraReports.UI.XRTableCell
        Me.ram2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.rpm2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.rmnotes2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.rnotes2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow20 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell135 = New DevExpress.XtraReports.UI.XRTableCell
        Me.rname4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell137 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell138 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell139 = New DevExpress.XtraReports.UI.XRTableCell
        Me.ram4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.rpm4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.rmnotes4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.rnotes4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow22 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell155 = New DevExpress.XtraReports.UI.XRTableCell
        Me.rname6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell157 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell158 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell159 = New DevExpress.XtraReports.UI.XRTableCell
        Me.ram6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.rpm6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.rmnotes6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.rnotes6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow23 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell165 = New DevExpress.XtraReports.UI.XRTableCell
        Me.rname7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell167 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell168 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell169 = New DevExpress.XtraReports.UI.XRTableCell
        Me.ram7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.rpm7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.rmnotes7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.rnotes7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow24 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell175 = New DevExpress.XtraReports.UI.XRTableCell
        Me.rname8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell177 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell178 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell179 = New DevExpress.XtraReports.UI.XRTableCell
        Me.ram8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.rpm8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.rmnotes8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.rnotes8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblDate = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.dpet1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dname1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dam1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dpm1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dmnotes1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dnotes1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.dpet2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dname2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dam2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dpm2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dmnotes2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dnotes2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow
        Me.dpet3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dname3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dam3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dpm3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dmnotes3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dnotes3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow
        Me.dpet4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dname4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell44 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dam4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dpm4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dmnotes4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dnotes4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow
        Me.dpet5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dname5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell52 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell53 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell54 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dam5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dpm5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dmnotes5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dnotes5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow
        Me.dpet6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dname6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell61 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell62 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell63 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dam6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dpm6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dmnotes6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dnotes6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow
        Me.dpet7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dname7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell70 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell71 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell72 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dam7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dpm7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dmnotes7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dnotes7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow
        Me.dpet8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dname8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell79 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell80 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell81 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dam8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dpm8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dmnotes8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dnotes8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow
        Me.dpet9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dname9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell88 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell89 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell90 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dam9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dpm9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dmnotes9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dnotes9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow
        Me.dpet10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dname10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell97 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell98 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell99 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dam10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dpm10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dmnotes10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dnotes10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow
        Me.dpet11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dname11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell106 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell107 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell108 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dam11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dpm11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dmnotes11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dnotes11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow
        Me.dpet12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dname12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell115 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell116 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell117 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dam12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dpm12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dmnotes12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.dnotes12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand
        Me.start_date = New DevExpress.XtraReports.Parameters.Parameter
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow26 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell58 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell124 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell154 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell156 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell162 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow53 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell163 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell164 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell166 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell172 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell173 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell182 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell183 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell184 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell185 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow54 = New DevExpress.XtraReports.UI.XRTableRow
        Me.kpet1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.kname1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell188 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell189 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell190 = New DevExpress.XtraReports.UI.XRTableCell
        Me.kam1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.kpm1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.kmnotes1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.knotes1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow55 = New DevExpress.XtraReports.UI.XRTableRow
        Me.kpet2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.kname2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell199 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell200 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell201 = New DevExpress.XtraReports.UI.XRTableCell
        Me.kam2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.kpm2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.kmnotes2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.knotes2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.tabUnalloc = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow50 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellUnalloc = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell67 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell75 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell76 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell94 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell95 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell96 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell103 = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow25 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabUnalloc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.HeightF = 0.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 50.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable4
        '
        Me.XrTable4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable4.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTable4.LocationFloat = New DevExpress.Utils.PointFloat(10.0008!, 724.5258!)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow41, Me.XrTableRow43, Me.XrTableRow44, Me.XrTableRow45, Me.XrTableRow46, Me.XrTableRow47, Me.XrTableRow48, Me.XrTableRow51, Me.XrTableRow52})
        Me.XrTable4.SizeF = New System.Drawing.SizeF(756.0!, 173.213!)
        Me.XrTable4.StylePriority.UseBorders = False
        Me.XrTable4.StylePriority.UseFont = False
        Me.XrTable4.StylePriority.UsePadding = False
        '
        'XrTableRow41
        '
        Me.XrTableRow41.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell337, Me.zname11, Me.XrTableCell339, Me.XrTableCell340, Me.XrTableCell341, Me.zam11, Me.zpm11, Me.zmnotes11, Me.znotes11})
        Me.XrTableRow41.Name = "XrTableRow41"
        Me.XrTableRow41.Weight = 1.0R
        '
        'XrTableCell337
        '
        Me.XrTableCell337.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell337.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell337.Multiline = True
        Me.XrTableCell337.Name = "XrTableCell337"
        Me.XrTableCell337.StylePriority.UseBackColor = False
        Me.XrTableCell337.StylePriority.UseBorders = False
        Me.XrTableCell337.Text = "11"
        Me.XrTableCell337.Weight = 0.12625663630167642
        '
        'zname11
        '
        Me.zname11.BackColor = System.Drawing.Color.Transparent
        Me.zname11.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.zname11.Multiline = True
        Me.zname11.Name = "zname11"
        Me.zname11.StylePriority.UseBackColor = False
        Me.zname11.StylePriority.UseBorders = False
        Me.zname11.Text = " "
        Me.zname11.Weight = 0.44040998967488611
        '
        'XrTableCell339
        '
        Me.XrTableCell339.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell339.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell339.Name = "XrTableCell339"
        Me.XrTableCell339.StylePriority.UseBackColor = False
        Me.XrTableCell339.StylePriority.UseBorders = False
        Me.XrTableCell339.Weight = 0.12698357694111171
        '
        'XrTableCell340
        '
        Me.XrTableCell340.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell340.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell340.Name = "XrTableCell340"
        Me.XrTableCell340.StylePriority.UseBackColor = False
        Me.XrTableCell340.StylePriority.UseBorders = False
        Me.XrTableCell340.Weight = 0.12698418051099016
        '
        'XrTableCell341
        '
        Me.XrTableCell341.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell341.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell341.Name = "XrTableCell341"
        Me.XrTableCell341.StylePriority.UseBackColor = False
        Me.XrTableCell341.StylePriority.UseBorders = False
        Me.XrTableCell341.Weight = 0.16894919113885787
        '
        'zam11
        '
        Me.zam11.BackColor = System.Drawing.Color.Transparent
        Me.zam11.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.zam11.Multiline = True
        Me.zam11.Name = "zam11"
        Me.zam11.StylePriority.UseBackColor = False
        Me.zam11.StylePriority.UseBorders = False
        Me.zam11.Weight = 0.13263897123790927
        '
        'zpm11
        '
        Me.zpm11.BackColor = System.Drawing.Color.Transparent
        Me.zpm11.Name = "zpm11"
        Me.zpm11.StylePriority.UseBackColor = False
        Me.zpm11.Weight = 0.12777796112544949
        '
        'zmnotes11
        '
        Me.zmnotes11.BackColor = System.Drawing.Color.Transparent
        Me.zmnotes11.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.zmnotes11.Name = "zmnotes11"
        Me.zmnotes11.StylePriority.UseBackColor = False
        Me.zmnotes11.StylePriority.UseBorders = False
        Me.zmnotes11.Weight = 0.79999949306911892
        '
        'znotes11
        '
        Me.znotes11.BackColor = System.Drawing.Color.Transparent
        Me.znotes11.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.znotes11.Multiline = True
        Me.znotes11.Name = "znotes11"
        Me.znotes11.StylePriority.UseBackColor = False
        Me.znotes11.StylePriority.UseBorders = False
        Me.znotes11.Weight = 0.95
        '
        'XrTableRow43
        '
        Me.XrTableRow43.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell357, Me.zname13, Me.XrTableCell359, Me.XrTableCell360, Me.XrTableCell361, Me.zam13, Me.zpm13, Me.zmnotes13, Me.znotes13})
        Me.XrTableRow43.Name = "XrTableRow43"
        Me.XrTableRow43.Weight = 1.0R
        '
        'XrTableCell357
        '
        Me.XrTableCell357.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell357.Name = "XrTableCell357"
        Me.XrTableCell357.StylePriority.UseBackColor = False
        Me.XrTableCell357.Text = "13"
        Me.XrTableCell357.Weight = 0.12625667414589534
        '
        'zname13
        '
        Me.zname13.BackColor = System.Drawing.Color.Transparent
        Me.zname13.Multiline = True
        Me.zname13.Name = "zname13"
        Me.zname13.StylePriority.UseBackColor = False
        Me.zname13.Text = " "
        Me.zname13.Weight = 0.44040995183066709
        '
        'XrTableCell359
        '
        Me.XrTableCell359.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell359.Name = "XrTableCell359"
        Me.XrTableCell359.StylePriority.UseBackColor = False
        Me.XrTableCell359.Text = " "
        Me.XrTableCell359.Weight = 0.12698357694111171
        '
        'XrTableCell360
        '
        Me.XrTableCell360.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell360.Name = "XrTableCell360"
        Me.XrTableCell360.StylePriority.UseBackColor = False
        Me.XrTableCell360.Text = " "
        Me.XrTableCell360.Weight = 0.12698418051099016
        '
        'XrTableCell361
        '
        Me.XrTableCell361.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell361.Name = "XrTableCell361"
        Me.XrTableCell361.StylePriority.UseBackColor = False
        Me.XrTableCell361.Text = " "
        Me.XrTableCell361.Weight = 0.16894919113885787
        '
        'zam13
        '
        Me.zam13.BackColor = System.Drawing.Color.Transparent
        Me.zam13.Name = "zam13"
        Me.zam13.StylePriority.UseBackColor = False
        Me.zam13.Text = " "
        Me.zam13.Weight = 0.13263897123790927
        '
        'zpm13
        '
        Me.zpm13.BackColor = System.Drawing.Color.Transparent
        Me.zpm13.Name = "zpm13"
        Me.zpm13.StylePriority.UseBackColor = False
        Me.zpm13.Weight = 0.12777796112544949
        '
        'zmnotes13
        '
        Me.zmnotes13.BackColor = System.Drawing.Color.Transparent
        Me.zmnotes13.Name = "zmnotes13"
        Me.zmnotes13.StylePriority.UseBackColor = False
        Me.zmnotes13.Text = " "
        Me.zmnotes13.Weight = 0.79999949306911892
        '
        'znotes13
        '
        Me.znotes13.BackColor = System.Drawing.Color.Transparent
        Me.znotes13.Name = "znotes13"
        Me.znotes13.StylePriority.UseBackColor = False
        Me.znotes13.Text = " "
        Me.znotes13.Weight = 0.95
        '
        'XrTableRow44
        '
        Me.XrTableRow44.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell367, Me.zname14, Me.XrTableCell369, Me.XrTableCell370, Me.XrTableCell371, Me.zam14, Me.zpm14, Me.zmnotes14, Me.znotes14})
        Me.XrTableRow44.Name = "XrTableRow44"
        Me.XrTableRow44.Weight = 1.0R
        '
        'XrTableCell367
        '
        Me.XrTableCell367.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell367.Name = "XrTableCell367"
        Me.XrTableCell367.StylePriority.UseBackColor = False
        Me.XrTableCell367.Text = "14"
        Me.XrTableCell367.Weight = 0.12625667414589534
        '
        'zname14
        '
        Me.zname14.BackColor = System.Drawing.Color.Transparent
        Me.zname14.Multiline = True
        Me.zname14.Name = "zname14"
        Me.zname14.StylePriority.UseBackColor = False
        Me.zname14.Text = " "
        Me.zname14.Weight = 0.44040995183066709
        '
        'XrTableCell369
        '
        Me.XrTableCell369.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell369.Name = "XrTableCell369"
        Me.XrTableCell369.StylePriority.UseBackColor = False
        Me.XrTableCell369.Text = " "
        Me.XrTableCell369.Weight = 0.12698357694111171
        '
        'XrTableCell370
        '
        Me.XrTableCell370.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell370.Name = "XrTableCell370"
        Me.XrTableCell370.StylePriority.UseBackColor = False
        Me.XrTableCell370.Text = " "
        Me.XrTableCell370.Weight = 0.12698418051099016
        '
        'XrTableCell371
        '
        Me.XrTableCell371.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell371.Name = "XrTableCell371"
        Me.XrTableCell371.StylePriority.UseBackColor = False
        Me.XrTableCell371.Text = " "
        Me.XrTableCell371.Weight = 0.16894919113885787
        '
        'zam14
        '
        Me.zam14.BackColor = System.Drawing.Color.Transparent
        Me.zam14.Name = "zam14"
        Me.zam14.StylePriority.UseBackColor = False
        Me.zam14.Text = " "
        Me.zam14.Weight = 0.13263897123790927
        '
        'zpm14
        '
        Me.zpm14.BackColor = System.Drawing.Color.Transparent
        Me.zpm14.Name = "zpm14"
        Me.zpm14.StylePriority.UseBackColor = False
        Me.zpm14.Weight = 0.12777796112544949
        '
        'zmnotes14
        '
        Me.zmnotes14.BackColor = System.Drawing.Color.Transparent
        Me.zmnotes14.Name = "zmnotes14"
        Me.zmnotes14.StylePriority.UseBackColor = False
        Me.zmnotes14.Text = " "
        Me.zmnotes14.Weight = 0.79999949306911892
        '
        'znotes14
        '
        Me.znotes14.BackColor = System.Drawing.Color.Transparent
        Me.znotes14.Name = "znotes14"
        Me.znotes14.StylePriority.UseBackColor = False
        Me.znotes14.Text = " "
        Me.znotes14.Weight = 0.95
        '
        'XrTableRow45
        '
        Me.XrTableRow45.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell377, Me.zname15, Me.XrTableCell379, Me.XrTableCell380, Me.XrTableCell381, Me.zam15, Me.zpm15, Me.zmnotes15, Me.znotes15})
        Me.XrTableRow45.Name = "XrTableRow45"
        Me.XrTableRow45.Weight = 1.0R
        '
        'XrTableCell377
        '
        Me.XrTableCell377.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell377.Name = "XrTableCell377"
        Me.XrTableCell377.StylePriority.UseBackColor = False
        Me.XrTableCell377.Text = "15"
        Me.XrTableCell377.Weight = 0.12625667414589534
        '
        'zname15
        '
        Me.zname15.BackColor = System.Drawing.Color.Transparent
        Me.zname15.Multiline = True
        Me.zname15.Name = "zname15"
        Me.zname15.StylePriority.UseBackColor = False
        Me.zname15.Text = " "
        Me.zname15.Weight = 0.44040995183066709
        '
        'XrTableCell379
        '
        Me.XrTableCell379.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell379.Name = "XrTableCell379"
        Me.XrTableCell379.StylePriority.UseBackColor = False
        Me.XrTableCell379.Text = " "
        Me.XrTableCell379.Weight = 0.12698357694111171
        '
        'XrTableCell380
        '
        Me.XrTableCell380.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell380.Name = "XrTableCell380"
        Me.XrTableCell380.StylePriority.UseBackColor = False
        Me.XrTableCell380.Text = " "
        Me.XrTableCell380.Weight = 0.12698418051099016
        '
        'XrTableCell381
        '
        Me.XrTableCell381.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell381.Name = "XrTableCell381"
        Me.XrTableCell381.StylePriority.UseBackColor = False
        Me.XrTableCell381.Text = " "
        Me.XrTableCell381.Weight = 0.16894919113885787
        '
        'zam15
        '
        Me.zam15.BackColor = System.Drawing.Color.Transparent
        Me.zam15.Name = "zam15"
        Me.zam15.StylePriority.UseBackColor = False
        Me.zam15.Text = " "
        Me.zam15.Weight = 0.13263897123790927
        '
        'zpm15
        '
        Me.zpm15.BackColor = System.Drawing.Color.Transparent
        Me.zpm15.Name = "zpm15"
        Me.zpm15.StylePriority.UseBackColor = False
        Me.zpm15.Weight = 0.12777796112544949
        '
        'zmnotes15
        '
        Me.zmnotes15.BackColor = System.Drawing.Color.Transparent
        Me.zmnotes15.Name = "zmnotes15"
        Me.zmnotes15.StylePriority.UseBackColor = False
        Me.zmnotes15.Text = " "
        Me.zmnotes15.Weight = 0.79999949306911892
        '
        'znotes15
        '
        Me.znotes15.BackColor = System.Drawing.Color.Transparent
        Me.znotes15.Name = "znotes15"
        Me.znotes15.StylePriority.UseBackColor = False
        Me.znotes15.Text = " "
        Me.znotes15.Weight = 0.95
        '
        'XrTableRow46
        '
        Me.XrTableRow46.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell387, Me.zname16, Me.XrTableCell389, Me.XrTableCell390, Me.XrTableCell391, Me.zam16, Me.zpm16, Me.zmnotes16, Me.znotes16})
        Me.XrTableRow46.Name = "XrTableRow46"
        Me.XrTableRow46.Weight = 1.0R
        '
        'XrTableCell387
        '
        Me.XrTableCell387.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell387.Name = "XrTableCell387"
        Me.XrTableCell387.StylePriority.UseBackColor = False
        Me.XrTableCell387.Text = "16"
        Me.XrTableCell387.Weight = 0.12625667414589534
        '
        'zname16
        '
        Me.zname16.BackColor = System.Drawing.Color.Transparent
        Me.zname16.Multiline = True
        Me.zname16.Name = "zname16"
        Me.zname16.StylePriority.UseBackColor = False
        Me.zname16.Text = " "
        Me.zname16.Weight = 0.44040995183066709
        '
        'XrTableCell389
        '
        Me.XrTableCell389.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell389.Name = "XrTableCell389"
        Me.XrTableCell389.StylePriority.UseBackColor = False
        Me.XrTableCell389.Text = " "
        Me.XrTableCell389.Weight = 0.12698357694111171
        '
        'XrTableCell390
        '
        Me.XrTableCell390.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell390.Name = "XrTableCell390"
        Me.XrTableCell390.StylePriority.UseBackColor = False
        Me.XrTableCell390.Text = " "
        Me.XrTableCell390.Weight = 0.12698418051099016
        '
        'XrTableCell391
        '
        Me.XrTableCell391.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell391.Name = "XrTableCell391"
        Me.XrTableCell391.StylePriority.UseBackColor = False
        Me.XrTableCell391.Text = " "
        Me.XrTableCell391.Weight = 0.16894919113885787
        '
        'zam16
        '
        Me.zam16.BackColor = System.Drawing.Color.Transparent
        Me.zam16.Name = "zam16"
        Me.zam16.StylePriority.UseBackColor = False
        Me.zam16.Text = " "
        Me.zam16.Weight = 0.13263897123790927
        '
        'zpm16
        '
        Me.zpm16.BackColor = System.Drawing.Color.Transparent
        Me.zpm16.Name = "zpm16"
        Me.zpm16.StylePriority.UseBackColor = False
        Me.zpm16.Weight = 0.12777796112544949
        '
        'zmnotes16
        '
        Me.zmnotes16.BackColor = System.Drawing.Color.Transparent
        Me.zmnotes16.Name = "zmnotes16"
        Me.zmnotes16.StylePriority.UseBackColor = False
        Me.zmnotes16.Text = " "
        Me.zmnotes16.Weight = 0.79999949306911892
        '
        'znotes16
        '
        Me.znotes16.BackColor = System.Drawing.Color.Transparent
        Me.znotes16.Name = "znotes16"
        Me.znotes16.StylePriority.UseBackColor = False
        Me.znotes16.Text = " "
        Me.znotes16.Weight = 0.95
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
End Namespace
