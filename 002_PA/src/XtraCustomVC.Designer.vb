Namespace PA
Partial Class XtraCustomVC
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(XtraCustomVC))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow53 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell164 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell166 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell172 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell173 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell185 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow54 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.kpet1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.sname1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell188 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell189 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell190 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.snotes1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow55 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.kpet2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.sname2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell199 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell200 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell201 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.snotes2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.bname1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.bnotes1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.bname2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.bnotes2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.bname3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.bnotes3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.bname4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.bnotes4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.bname5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.bnotes5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.bname6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.bnotes6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell48 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.bname7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell50 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell51 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell52 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.bnotes7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.bname8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell44 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.bnotes8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell54 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.bname9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell56 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell57 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell58 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.bnotes9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell60 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.bname10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell62 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell63 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell64 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.bnotes10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell66 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.bname11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell68 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell69 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell70 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.bnotes11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell72 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.bname12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell74 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell75 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell76 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.bnotes12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.dlname1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.dlnotes1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow24 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell49 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.dlname2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell55 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell59 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell61 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.dlnotes2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell96 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rname1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell98 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell99 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell100 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rnotes1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell102 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rname2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell104 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell105 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell106 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rnotes2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell108 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rname3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell110 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell111 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell112 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rnotes3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell114 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rname4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell116 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell117 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell118 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rnotes4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow20 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell120 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rname5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell122 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell123 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell124 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rnotes5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow31 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell184 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rname7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell187 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell191 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell192 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rnotes7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow45 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell275 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rname8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell277 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell278 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell279 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rnotes8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow42 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell257 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rname9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell259 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell260 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell261 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.rnotes9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow44 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell269 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zname1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell271 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell272 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell273 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.znotes1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow43 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell263 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zname2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell265 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell266 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell267 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.znotes2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow33 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell203 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zname3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell205 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell206 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell207 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.znotes3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow41 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell251 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zname4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell253 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell254 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell255 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.znotes4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow39 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell239 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zname5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell241 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell242 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell243 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.znotes5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow40 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell245 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zname6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell247 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell248 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell249 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.znotes6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow46 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell47 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zname17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell73 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell77 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell78 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.znotes17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow38 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell233 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zname7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell235 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell236 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell237 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.znotes7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow35 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell215 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zname8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell217 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell218 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell219 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.znotes8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow37 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell227 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zname9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell229 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell230 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell231 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.znotes9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow36 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell221 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zname10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell223 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell224 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell225 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.znotes10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow34 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell209 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zname11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell211 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell212 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell213 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.znotes11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow21 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell126 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zname12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell128 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell129 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell130 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.znotes12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zname18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell71 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.znotes18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow32 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell194 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zname13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell196 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell197 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell198 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.znotes13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow22 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell132 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zname14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell134 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell135 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell136 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.znotes14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zname16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.znotes16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow47 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zname19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell80 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell81 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell82 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.znotes19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblDate = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow25 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.start_date = New DevExpress.XtraReports.Parameters.Parameter()
        Me.XrTableRow23 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zname20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell65 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell67 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell79 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.znotes20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow26 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell84 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.zname21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell86 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell87 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell88 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.znotes21 = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TopMargin.HeightF = 23.95833!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 26.45836!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable8
        '
        Me.XrTable8.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable8.LocationFloat = New DevExpress.Utils.PointFloat(30.00005!, 35.83336!)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow53, Me.XrTableRow54, Me.XrTableRow55, Me.XrTableRow1, Me.XrTableRow2, Me.XrTableRow4, Me.XrTableRow5, Me.XrTableRow6, Me.XrTableRow3, Me.XrTableRow8, Me.XrTableRow7, Me.XrTableRow9, Me.XrTableRow10, Me.XrTableRow11, Me.XrTableRow12, Me.XrTableRow15, Me.XrTableRow24, Me.XrTableRow16, Me.XrTableRow17, Me.XrTableRow18, Me.XrTableRow19, Me.XrTableRow20, Me.XrTableRow31, Me.XrTableRow45, Me.XrTableRow42, Me.XrTableRow44, Me.XrTableRow43, Me.XrTableRow33, Me.XrTableRow41, Me.XrTableRow39, Me.XrTableRow23, Me.XrTableRow40, Me.XrTableRow46, Me.XrTableRow38, Me.XrTableRow35, Me.XrTableRow26, Me.XrTableRow37, Me.XrTableRow36, Me.XrTableRow34, Me.XrTableRow21, Me.XrTableRow13, Me.XrTableRow32, Me.XrTableRow22, Me.XrTableRow14, Me.XrTableRow47})
        Me.XrTable8.SizeF = New System.Drawing.SizeF(756.0!, 823.1067!)
        Me.XrTable8.StylePriority.UseBorders = False
        Me.XrTable8.StylePriority.UseFont = False
        Me.XrTable8.StylePriority.UsePadding = False
        '
        'XrTableRow53
        '
        Me.XrTableRow53.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell164, Me.XrTableCell166, Me.XrTableCell172, Me.XrTableCell173, Me.XrTableCell185})
        Me.XrTableRow53.Name = "XrTableRow53"
        Me.XrTableRow53.Weight = 1.0R
        '
        'XrTableCell164
        '
        Me.XrTableCell164.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell164.Name = "XrTableCell164"
        Me.XrTableCell164.StylePriority.UseBorders = False
        Me.XrTableCell164.Text = " "
        Me.XrTableCell164.Weight = 0.82063500104631686R
        '
        'XrTableCell166
        '
        Me.XrTableCell166.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell166.Name = "XrTableCell166"
        Me.XrTableCell166.StylePriority.UseFont = False
        Me.XrTableCell166.Text = "LITTER"
        Me.XrTableCell166.Weight = 0.2174273314097571R
        '
        'XrTableCell172
        '
        Me.XrTableCell172.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell172.Name = "XrTableCell172"
        Me.XrTableCell172.StylePriority.UseFont = False
        Me.XrTableCell172.Text = "DIET"
        Me.XrTableCell172.Weight = 0.18187810607183545R
        '
        'XrTableCell173
        '
        Me.XrTableCell173.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell173.Name = "XrTableCell173"
        Me.XrTableCell173.StylePriority.UseFont = False
        Me.XrTableCell173.Text = "EXTRA"
        Me.XrTableCell173.Weight = 0.20780436537000871R
        '
        'XrTableCell185
        '
        Me.XrTableCell185.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell185.Name = "XrTableCell185"
        Me.XrTableCell185.StylePriority.UseFont = False
        Me.XrTableCell185.Text = "NOTES"
        Me.XrTableCell185.Weight = 1.5722551961020818R
        '
        'XrTableRow54
        '
        Me.XrTableRow54.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.kpet1, Me.sname1, Me.XrTableCell188, Me.XrTableCell189, Me.XrTableCell190, Me.snotes1})
        Me.XrTableRow54.Name = "XrTableRow54"
        Me.XrTableRow54.Weight = 1.0R
        '
        'kpet1
        '
        Me.kpet1.BackColor = System.Drawing.Color.Transparent
        Me.kpet1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kpet1.Multiline = True
        Me.kpet1.Name = "kpet1"
        Me.kpet1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.kpet1.StylePriority.UseBackColor = False
        Me.kpet1.StylePriority.UseFont = False
        Me.kpet1.StylePriority.UsePadding = False
        Me.kpet1.StylePriority.UseTextAlignment = False
        Me.kpet1.Text = "STUDIO   1"
        Me.kpet1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.kpet1.Weight = 0.43627623536851673R
        '
        'sname1
        '
        Me.sname1.BackColor = System.Drawing.Color.Transparent
        Me.sname1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sname1.Multiline = True
        Me.sname1.Name = "sname1"
        Me.sname1.StylePriority.UseBackColor = False
        Me.sname1.StylePriority.UseFont = False
        Me.sname1.Text = " "
        Me.sname1.Weight = 0.38435331611027795R
        '
        'XrTableCell188
        '
        Me.XrTableCell188.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell188.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell188.Name = "XrTableCell188"
        Me.XrTableCell188.StylePriority.UseBackColor = False
        Me.XrTableCell188.StylePriority.UseFont = False
        Me.XrTableCell188.Weight = 0.21743271334209135R
        '
        'XrTableCell189
        '
        Me.XrTableCell189.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell189.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell189.Name = "XrTableCell189"
        Me.XrTableCell189.StylePriority.UseBackColor = False
        Me.XrTableCell189.StylePriority.UseFont = False
        Me.XrTableCell189.Weight = 0.18187809801858568R
        '
        'XrTableCell190
        '
        Me.XrTableCell190.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell190.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell190.Name = "XrTableCell190"
        Me.XrTableCell190.StylePriority.UseBackColor = False
        Me.XrTableCell190.StylePriority.UseFont = False
        Me.XrTableCell190.Weight = 0.20780436537000871R
        '
        'snotes1
        '
        Me.snotes1.BackColor = System.Drawing.Color.Transparent
        Me.snotes1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.snotes1.Multiline = True
        Me.snotes1.Name = "snotes1"
        Me.snotes1.StylePriority.UseBackColor = False
        Me.snotes1.StylePriority.UseFont = False
        Me.snotes1.Weight = 1.5722552717905198R
        '
        'XrTableRow55
        '
        Me.XrTableRow55.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.kpet2, Me.sname2, Me.XrTableCell199, Me.XrTableCell200, Me.XrTableCell201, Me.snotes2})
        Me.XrTableRow55.Name = "XrTableRow55"
        Me.XrTableRow55.Weight = 1.0R
        '
        'kpet2
        '
        Me.kpet2.BackColor = System.Drawing.Color.Transparent
        Me.kpet2.Name = "kpet2"
        Me.kpet2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.kpet2.StylePriority.UseBackColor = False
        Me.kpet2.StylePriority.UsePadding = False
        Me.kpet2.StylePriority.UseTextAlignment = False
        Me.kpet2.Text = "2"
        Me.kpet2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.kpet2.Weight = 0.4362761823866102R
        '
        'sname2
        '
        Me.sname2.BackColor = System.Drawing.Color.Transparent
        Me.sname2.Multiline = True
        Me.sname2.Name = "sname2"
        Me.sname2.StylePriority.UseBackColor = False
        Me.sname2.Text = " "
        Me.sname2.Weight = 0.3843587581089565R
        '
        'XrTableCell199
        '
        Me.XrTableCell199.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell199.Name = "XrTableCell199"
        Me.XrTableCell199.StylePriority.UseBackColor = False
        Me.XrTableCell199.Text = " "
        Me.XrTableCell199.Weight = 0.21742744542681981R
        '
        'XrTableCell200
        '
        Me.XrTableCell200.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell200.Name = "XrTableCell200"
        Me.XrTableCell200.StylePriority.UseBackColor = False
        Me.XrTableCell200.Text = " "
        Me.XrTableCell200.Weight = 0.18187785581558471R
        '
        'XrTableCell201
        '
        Me.XrTableCell201.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell201.Name = "XrTableCell201"
        Me.XrTableCell201.StylePriority.UseBackColor = False
        Me.XrTableCell201.Text = " "
        Me.XrTableCell201.Weight = 0.20780424426850824R
        '
        'snotes2
        '
        Me.snotes2.BackColor = System.Drawing.Color.Transparent
        Me.snotes2.Name = "snotes2"
        Me.snotes2.StylePriority.UseBackColor = False
        Me.snotes2.Text = " "
        Me.snotes2.Weight = 1.5722555139935208R
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.bname1, Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell6, Me.bnotes1})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell1.StylePriority.UsePadding = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "BEDROOM   1"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell1.Weight = 0.4362761823866102R
        '
        'bname1
        '
        Me.bname1.Name = "bname1"
        Me.bname1.Weight = 0.3843587581089565R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Weight = 0.21742744542681981R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Weight = 0.18187785581558471R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Weight = 0.20780424426850824R
        '
        'bnotes1
        '
        Me.bnotes1.Name = "bnotes1"
        Me.bnotes1.Weight = 1.5722555139935208R
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5, Me.bname2, Me.XrTableCell8, Me.XrTableCell10, Me.XrTableCell11, Me.bnotes2})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell5.StylePriority.UsePadding = False
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Text = "2"
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell5.Weight = 0.4362761823866102R
        '
        'bname2
        '
        Me.bname2.Name = "bname2"
        Me.bname2.Weight = 0.3843587581089565R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Weight = 0.21742744542681981R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Weight = 0.18187785581558471R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Weight = 0.20780424426850824R
        '
        'bnotes2
        '
        Me.bnotes2.Name = "bnotes2"
        Me.bnotes2.Weight = 1.5722555139935208R
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell24, Me.bname3, Me.XrTableCell26, Me.XrTableCell27, Me.XrTableCell28, Me.bnotes3})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell24.StylePriority.UsePadding = False
        Me.XrTableCell24.StylePriority.UseTextAlignment = False
        Me.XrTableCell24.Text = "3"
        Me.XrTableCell24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell24.Weight = 0.4362761823866102R
        '
        'bname3
        '
        Me.bname3.Name = "bname3"
        Me.bname3.Weight = 0.3843587581089565R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Weight = 0.21742744542681981R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Weight = 0.18187785581558471R
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Weight = 0.20780424426850824R
        '
        'bnotes3
        '
        Me.bnotes3.Name = "bnotes3"
        Me.bnotes3.Weight = 1.5722555139935208R
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell30, Me.bname4, Me.XrTableCell32, Me.XrTableCell33, Me.XrTableCell34, Me.bnotes4})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 1.0R
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell30.StylePriority.UsePadding = False
        Me.XrTableCell30.StylePriority.UseTextAlignment = False
        Me.XrTableCell30.Text = "4"
        Me.XrTableCell30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell30.Weight = 0.4362761823866102R
        '
        'bname4
        '
        Me.bname4.Name = "bname4"
        Me.bname4.Weight = 0.3843587581089565R
        '
        'XrTableCell32
        '
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Weight = 0.21742744542681981R
        '
        'XrTableCell33
        '
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.Weight = 0.18187785581558471R
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Weight = 0.20780424426850824R
        '
        'bnotes4
        '
        Me.bnotes4.Name = "bnotes4"
        Me.bnotes4.Weight = 1.5722555139935208R
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell36, Me.bname5, Me.XrTableCell38, Me.XrTableCell39, Me.XrTableCell40, Me.bnotes5})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 1.0R
        '
        'XrTableCell36
        '
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell36.StylePriority.UsePadding = False
        Me.XrTableCell36.StylePriority.UseTextAlignment = False
        Me.XrTableCell36.Text = "5"
        Me.XrTableCell36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell36.Weight = 0.4362761823866102R
        '
        'bname5
        '
        Me.bname5.Name = "bname5"
        Me.bname5.Weight = 0.3843587581089565R
        '
        'XrTableCell38
        '
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.Weight = 0.21742744542681981R
        '
        'XrTableCell39
        '
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.Weight = 0.18187785581558471R
        '
        'XrTableCell40
        '
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.Weight = 0.20780424426850824R
        '
        'bnotes5
        '
        Me.bnotes5.Name = "bnotes5"
        Me.bnotes5.Weight = 1.5722555139935208R
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13, Me.bname6, Me.XrTableCell17, Me.XrTableCell18, Me.XrTableCell21, Me.bnotes6})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell13.StylePriority.UsePadding = False
        Me.XrTableCell13.StylePriority.UseTextAlignment = False
        Me.XrTableCell13.Text = "6M"
        Me.XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell13.Weight = 0.4362761823866102R
        '
        'bname6
        '
        Me.bname6.Name = "bname6"
        Me.bname6.Weight = 0.3843587581089565R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Weight = 0.21742744542681981R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Weight = 0.18187785581558471R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Weight = 0.20780424426850824R
        '
        'bnotes6
        '
        Me.bnotes6.Name = "bnotes6"
        Me.bnotes6.Weight = 1.5722555139935208R
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell48, Me.bname7, Me.XrTableCell50, Me.XrTableCell51, Me.XrTableCell52, Me.bnotes7})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Weight = 1.0R
        '
        'XrTableCell48
        '
        Me.XrTableCell48.Name = "XrTableCell48"
        Me.XrTableCell48.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell48.StylePriority.UsePadding = False
        Me.XrTableCell48.StylePriority.UseTextAlignment = False
        Me.XrTableCell48.Text = "7M"
        Me.XrTableCell48.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell48.Weight = 0.4362761823866102R
        '
        'bname7
        '
        Me.bname7.Name = "bname7"
        Me.bname7.Weight = 0.3843587581089565R
        '
        'XrTableCell50
        '
        Me.XrTableCell50.Name = "XrTableCell50"
        Me.XrTableCell50.Weight = 0.21742744542681981R
        '
        'XrTableCell51
        '
        Me.XrTableCell51.Name = "XrTableCell51"
        Me.XrTableCell51.Weight = 0.18187785581558471R
        '
        'XrTableCell52
        '
        Me.XrTableCell52.Name = "XrTableCell52"
        Me.XrTableCell52.Weight = 0.20780424426850824R
        '
        'bnotes7
        '
        Me.bnotes7.Name = "bnotes7"
        Me.bnotes7.Weight = 1.5722555139935208R
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell42, Me.bname8, Me.XrTableCell44, Me.XrTableCell45, Me.XrTableCell46, Me.bnotes8})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Weight = 1.0R
        '
        'XrTableCell42
        '
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell42.StylePriority.UsePadding = False
        Me.XrTableCell42.StylePriority.UseTextAlignment = False
        Me.XrTableCell42.Text = "8"
        Me.XrTableCell42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell42.Weight = 0.4362761823866102R
        '
        'bname8
        '
        Me.bname8.Name = "bname8"
        Me.bname8.Weight = 0.3843587581089565R
        '
        'XrTableCell44
        '
        Me.XrTableCell44.Name = "XrTableCell44"
        Me.XrTableCell44.Weight = 0.21742744542681981R
        '
        'XrTableCell45
        '
        Me.XrTableCell45.Name = "XrTableCell45"
        Me.XrTableCell45.Weight = 0.18187785581558471R
        '
        'XrTableCell46
        '
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.Weight = 0.20780424426850824R
        '
        'bnotes8
        '
        Me.bnotes8.Name = "bnotes8"
        Me.bnotes8.Weight = 1.5722555139935208R
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell54, Me.bname9, Me.XrTableCell56, Me.XrTableCell57, Me.XrTableCell58, Me.bnotes9})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Weight = 1.0R
        '
        'XrTableCell54
        '
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell54.StylePriority.UsePadding = False
        Me.XrTableCell54.StylePriority.UseTextAlignment = False
        Me.XrTableCell54.Text = "9"
        Me.XrTableCell54.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell54.Weight = 0.4362761823866102R
        '
        'bname9
        '
        Me.bname9.Name = "bname9"
        Me.bname9.Weight = 0.3843587581089565R
        '
        'XrTableCell56
        '
        Me.XrTableCell56.Name = "XrTableCell56"
        Me.XrTableCell56.Weight = 0.21742744542681981R
        '
        'XrTableCell57
        '
        Me.XrTableCell57.Name = "XrTableCell57"
        Me.XrTableCell57.Weight = 0.18187785581558471R
        '
        'XrTableCell58
        '
        Me.XrTableCell58.Name = "XrTableCell58"
        Me.XrTableCell58.Weight = 0.20780424426850824R
        '
        'bnotes9
        '
        Me.bnotes9.Name = "bnotes9"
        Me.bnotes9.Weight = 1.5722555139935208R
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell60, Me.bname10, Me.XrTableCell62, Me.XrTableCell63, Me.XrTableCell64, Me.bnotes10})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Weight = 1.0R
        '
        'XrTableCell60
        '
        Me.XrTableCell60.Name = "XrTableCell60"
        Me.XrTableCell60.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell60.StylePriority.UsePadding = False
        Me.XrTableCell60.StylePriority.UseTextAlignment = False
        Me.XrTableCell60.Text = "10"
        Me.XrTableCell60.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell60.Weight = 0.4362761823866102R
        '
        'bname10
        '
        Me.bname10.Name = "bname10"
        Me.bname10.Weight = 0.3843587581089565R
        '
        'XrTableCell62
        '
        Me.XrTableCell62.Name = "XrTableCell62"
        Me.XrTableCell62.Weight = 0.21742744542681981R
        '
        'XrTableCell63
        '
        Me.XrTableCell63.Name = "XrTableCell63"
        Me.XrTableCell63.Weight = 0.18187785581558471R
        '
        'XrTableCell64
        '
        Me.XrTableCell64.Name = "XrTableCell64"
        Me.XrTableCell64.Weight = 0.20780424426850824R
        '
        'bnotes10
        '
        Me.bnotes10.Name = "bnotes10"
        Me.bnotes10.Weight = 1.5722555139935208R
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell66, Me.bname11, Me.XrTableCell68, Me.XrTableCell69, Me.XrTableCell70, Me.bnotes11})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Weight = 1.0R
        '
        'XrTableCell66
        '
        Me.XrTableCell66.Name = "XrTableCell66"
        Me.XrTableCell66.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell66.StylePriority.UsePadding = False
        Me.XrTableCell66.StylePriority.UseTextAlignment = False
        Me.XrTableCell66.Text = "11"
        Me.XrTableCell66.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell66.Weight = 0.4362761823866102R
        '
        'bname11
        '
        Me.bname11.Name = "bname11"
        Me.bname11.Weight = 0.3843587581089565R
        '
        'XrTableCell68
        '
        Me.XrTableCell68.Name = "XrTableCell68"
        Me.XrTableCell68.Weight = 0.21742744542681981R
        '
        'XrTableCell69
        '
        Me.XrTableCell69.Name = "XrTableCell69"
        Me.XrTableCell69.Weight = 0.18187785581558471R
        '
        'XrTableCell70
        '
        Me.XrTableCell70.Name = "XrTableCell70"
        Me.XrTableCell70.Weight = 0.20780424426850824R
        '
        'bnotes11
        '
        Me.bnotes11.Name = "bnotes11"
        Me.bnotes11.Weight = 1.5722555139935208R
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell72, Me.bname12, Me.XrTableCell74, Me.XrTableCell75, Me.XrTableCell76, Me.bnotes12})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Weight = 1.0R
        '
        'XrTableCell72
        '
        Me.XrTableCell72.Name = "XrTableCell72"
        Me.XrTableCell72.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell72.StylePriority.UsePadding = False
        Me.XrTableCell72.StylePriority.UseTextAlignment = False
        Me.XrTableCell72.Text = "12"
        Me.XrTableCell72.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell72.Weight = 0.4362761823866102R
        '
        'bname12
        '
        Me.bname12.Name = "bname12"
        Me.bname12.Weight = 0.3843587581089565R
        '
        'XrTableCell74
        '
        Me.XrTableCell74.Name = "XrTableCell74"
        Me.XrTableCell74.Weight = 0.21742744542681981R
        '
        'XrTableCell75
        '
        Me.XrTableCell75.Name = "XrTableCell75"
        Me.XrTableCell75.Weight = 0.18187785581558471R
        '
        'XrTableCell76
        '
        Me.XrTableCell76.Name = "XrTableCell76"
        Me.XrTableCell76.Weight = 0.20780424426850824R
        '
        'bnotes12
        '
        Me.bnotes12.Name = "bnotes12"
        Me.bnotes12.Weight = 1.5722555139935208R
        '
        'XrTableRow15
        '
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.dlname1, Me.XrTableCell29, Me.XrTableCell41, Me.XrTableCell43, Me.dlnotes1})
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Weight = 1.0R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Multiline = True
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell7.StylePriority.UsePadding = False
        Me.XrTableCell7.StylePriority.UseTextAlignment = False
        Me.XrTableCell7.Text = "1C"
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell7.Weight = 0.4362761823866102R
        '
        'dlname1
        '
        Me.dlname1.Multiline = True
        Me.dlname1.Name = "dlname1"
        Me.dlname1.Weight = 0.3843587581089565R
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Multiline = True
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Weight = 0.21742744542681981R
        '
        'XrTableCell41
        '
        Me.XrTableCell41.Multiline = True
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.Weight = 0.18187785581558471R
        '
        'XrTableCell43
        '
        Me.XrTableCell43.Multiline = True
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.Weight = 0.20780424426850824R
        '
        'dlnotes1
        '
        Me.dlnotes1.Multiline = True
        Me.dlnotes1.Name = "dlnotes1"
        Me.dlnotes1.Weight = 1.5722555139935208R
        '
        'XrTableRow24
        '
        Me.XrTableRow24.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell49, Me.dlname2, Me.XrTableCell55, Me.XrTableCell59, Me.XrTableCell61, Me.dlnotes2})
        Me.XrTableRow24.Name = "XrTableRow24"
        Me.XrTableRow24.Weight = 1.0R
        '
        'XrTableCell49
        '
        Me.XrTableCell49.Multiline = True
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell49.StylePriority.UsePadding = False
        Me.XrTableCell49.StylePriority.UseTextAlignment = False
        Me.XrTableCell49.Text = "1D"
        Me.XrTableCell49.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell49.Weight = 0.4362761823866102R
        '
        'dlname2
        '
        Me.dlname2.Multiline = True
        Me.dlname2.Name = "dlname2"
        Me.dlname2.Weight = 0.3843587581089565R
        '
        'XrTableCell55
        '
        Me.XrTableCell55.Multiline = True
        Me.XrTableCell55.Name = "XrTableCell55"
        Me.XrTableCell55.Weight = 0.21742744542681981R
        '
        'XrTableCell59
        '
        Me.XrTableCell59.Multiline = True
        Me.XrTableCell59.Name = "XrTableCell59"
        Me.XrTableCell59.Weight = 0.18187785581558471R
        '
        'XrTableCell61
        '
        Me.XrTableCell61.Multiline = True
        Me.XrTableCell61.Name = "XrTableCell61"
        Me.XrTableCell61.Weight = 0.20780424426850824R
        '
        'dlnotes2
        '
        Me.dlnotes2.Multiline = True
        Me.dlnotes2.Name = "dlnotes2"
        Me.dlnotes2.Weight = 1.5722555139935208R
        '
        'XrTableRow16
        '
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell96, Me.rname1, Me.XrTableCell98, Me.XrTableCell99, Me.XrTableCell100, Me.rnotes1})
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.Weight = 1.0R
        '
        'XrTableCell96
        '
        Me.XrTableCell96.Name = "XrTableCell96"
        Me.XrTableCell96.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell96.StylePriority.UsePadding = False
        Me.XrTableCell96.StylePriority.UseTextAlignment = False
        Me.XrTableCell96.Text = "RECEPTION 1SIT"
        Me.XrTableCell96.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell96.Weight = 0.4362761823866102R
        '
        'rname1
        '
        Me.rname1.Name = "rname1"
        Me.rname1.Weight = 0.3843587581089565R
        '
        'XrTableCell98
        '
        Me.XrTableCell98.Name = "XrTableCell98"
        Me.XrTableCell98.Weight = 0.21742744542681981R
        '
        'XrTableCell99
        '
        Me.XrTableCell99.Name = "XrTableCell99"
        Me.XrTableCell99.Weight = 0.18187785581558471R
        '
        'XrTableCell100
        '
        Me.XrTableCell100.Name = "XrTableCell100"
        Me.XrTableCell100.Weight = 0.20780424426850824R
        '
        'rnotes1
        '
        Me.rnotes1.Name = "rnotes1"
        Me.rnotes1.Weight = 1.5722555139935208R
        '
        'XrTableRow17
        '
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell102, Me.rname2, Me.XrTableCell104, Me.XrTableCell105, Me.XrTableCell106, Me.rnotes2})
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.Weight = 1.0R
        '
        'XrTableCell102
        '
        Me.XrTableCell102.Name = "XrTableCell102"
        Me.XrTableCell102.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell102.StylePriority.UsePadding = False
        Me.XrTableCell102.StylePriority.UseTextAlignment = False
        Me.XrTableCell102.Text = "2"
        Me.XrTableCell102.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell102.Weight = 0.4362761823866102R
        '
        'rname2
        '
        Me.rname2.Name = "rname2"
        Me.rname2.Weight = 0.3843587581089565R
        '
        'XrTableCell104
        '
        Me.XrTableCell104.Name = "XrTableCell104"
        Me.XrTableCell104.Weight = 0.21742744542681981R
        '
        'XrTableCell105
        '
        Me.XrTableCell105.Name = "XrTableCell105"
        Me.XrTableCell105.Weight = 0.18187785581558471R
        '
        'XrTableCell106
        '
        Me.XrTableCell106.Name = "XrTableCell106"
        Me.XrTableCell106.Weight = 0.20780424426850824R
        '
        'rnotes2
        '
        Me.rnotes2.Name = "rnotes2"
        Me.rnotes2.Weight = 1.5722555139935208R
        '
        'XrTableRow18
        '
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell108, Me.rname3, Me.XrTableCell110, Me.XrTableCell111, Me.XrTableCell112, Me.rnotes3})
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Weight = 1.0R
        '
        'XrTableCell108
        '
        Me.XrTableCell108.Name = "XrTableCell108"
        Me.XrTableCell108.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell108.StylePriority.UsePadding = False
        Me.XrTableCell108.StylePriority.UseTextAlignment = False
        Me.XrTableCell108.Text = "3"
        Me.XrTableCell108.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell108.Weight = 0.4362761823866102R
        '
        'rname3
        '
        Me.rname3.Name = "rname3"
        Me.rname3.Weight = 0.3843587581089565R
        '
        'XrTableCell110
        '
        Me.XrTableCell110.Name = "XrTableCell110"
        Me.XrTableCell110.Weight = 0.21742744542681981R
        '
        'XrTableCell111
        '
        Me.XrTableCell111.Name = "XrTableCell111"
        Me.XrTableCell111.Weight = 0.18187785581558471R
        '
        'XrTableCell112
        '
        Me.XrTableCell112.Name = "XrTableCell112"
        Me.XrTableCell112.Weight = 0.20780424426850824R
        '
        'rnotes3
        '
        Me.rnotes3.Name = "rnotes3"
        Me.rnotes3.Weight = 1.5722555139935208R
        '
        'XrTableRow19
        '
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell114, Me.rname4, Me.XrTableCell116, Me.XrTableCell117, Me.XrTableCell118, Me.rnotes4})
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.Weight = 1.0R
        '
        'XrTableCell114
        '
        Me.XrTableCell114.Name = "XrTableCell114"
        Me.XrTableCell114.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell114.StylePriority.UsePadding = False
        Me.XrTableCell114.StylePriority.UseTextAlignment = False
        Me.XrTableCell114.Text = "4"
        Me.XrTableCell114.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell114.Weight = 0.4362761823866102R
        '
        'rname4
        '
        Me.rname4.Name = "rname4"
        Me.rname4.Weight = 0.3843587581089565R
        '
        'XrTableCell116
        '
        Me.XrTableCell116.Name = "XrTableCell116"
        Me.XrTableCell116.Weight = 0.21742744542681981R
        '
        'XrTableCell117
        '
        Me.XrTableCell117.Name = "XrTableCell117"
        Me.XrTableCell117.Weight = 0.18187785581558471R
        '
        'XrTableCell118
        '
        Me.XrTableCell118.Name = "XrTableCell118"
        Me.XrTableCell118.Weight = 0.20780424426850824R
        '
        'rnotes4
        '
        Me.rnotes4.Name = "rnotes4"
        Me.rnotes4.Weight = 1.5722555139935208R
        '
        'XrTableRow20
        '
        Me.XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell120, Me.rname5, Me.XrTableCell122, Me.XrTableCell123, Me.XrTableCell124, Me.rnotes5})
        Me.XrTableRow20.Name = "XrTableRow20"
        Me.XrTableRow20.Weight = 1.0R
        '
        'XrTableCell120
        '
        Me.XrTableCell120.Name = "XrTableCell120"
        Me.XrTableCell120.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell120.StylePriority.UsePadding = False
        Me.XrTableCell120.StylePriority.UseTextAlignment = False
        Me.XrTableCell120.Text = "5A"
        Me.XrTableCell120.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell120.Weight = 0.4362761823866102R
        '
        'rname5
        '
        Me.rname5.Name = "rname5"
        Me.rname5.Weight = 0.3843587581089565R
        '
        'XrTableCell122
        '
        Me.XrTableCell122.Name = "XrTableCell122"
        Me.XrTableCell122.Weight = 0.21742744542681981R
        '
        'XrTableCell123
        '
        Me.XrTableCell123.Name = "XrTableCell123"
        Me.XrTableCell123.Weight = 0.18187785581558471R
        '
        'XrTableCell124
        '
        Me.XrTableCell124.Name = "XrTableCell124"
        Me.XrTableCell124.Weight = 0.20780424426850824R
        '
        'rnotes5
        '
        Me.rnotes5.Name = "rnotes5"
        Me.rnotes5.Weight = 1.5722555139935208R
        '
        'XrTableRow31
        '
        Me.XrTableRow31.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell184, Me.rname7, Me.XrTableCell187, Me.XrTableCell191, Me.XrTableCell192, Me.rnotes7})
        Me.XrTableRow31.Name = "XrTableRow31"
        Me.XrTableRow31.Weight = 1.0R
        '
        'XrTableCell184
        '
        Me.XrTableCell184.Name = "XrTableCell184"
        Me.XrTableCell184.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell184.StylePriority.UsePadding = False
        Me.XrTableCell184.StylePriority.UseTextAlignment = False
        Me.XrTableCell184.Text = "7"
        Me.XrTableCell184.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell184.Weight = 0.4362761823866102R
        '
        'rname7
        '
        Me.rname7.Name = "rname7"
        Me.rname7.Weight = 0.3843587581089565R
        '
        'XrTableCell187
        '
        Me.XrTableCell187.Name = "XrTableCell187"
        Me.XrTableCell187.Weight = 0.21742744542681981R
        '
        'XrTableCell191
        '
        Me.XrTableCell191.Name = "XrTableCell191"
        Me.XrTableCell191.Weight = 0.18187785581558471R
        '
        'XrTableCell192
        '
        Me.XrTableCell192.Name = "XrTableCell192"
        Me.XrTableCell192.Weight = 0.20780424426850824R
        '
        'rnotes7
        '
        Me.rnotes7.Name = "rnotes7"
        Me.rnotes7.Weight = 1.5722555139935208R
        '
        'XrTableRow45
        '
        Me.XrTableRow45.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell275, Me.rname8, Me.XrTableCell277, Me.XrTableCell278, Me.XrTableCell279, Me.rnotes8})
        Me.XrTableRow45.Name = "XrTableRow45"
        Me.XrTableRow45.Weight = 1.0R
        '
        'XrTableCell275
        '
        Me.XrTableCell275.Name = "XrTableCell275"
        Me.XrTableCell275.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell275.StylePriority.UsePadding = False
        Me.XrTableCell275.StylePriority.UseTextAlignment = False
        Me.XrTableCell275.Text = "8"
        Me.XrTableCell275.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell275.Weight = 0.4362761823866102R
        '
        'rname8
        '
        Me.rname8.Name = "rname8"
        Me.rname8.Weight = 0.3843587581089565R
        '
        'XrTableCell277
        '
        Me.XrTableCell277.Name = "XrTableCell277"
        Me.XrTableCell277.Weight = 0.21742744542681981R
        '
        'XrTableCell278
        '
        Me.XrTableCell278.Name = "XrTableCell278"
        Me.XrTableCell278.Weight = 0.18187785581558471R
        '
        'XrTableCell279
        '
        Me.XrTableCell279.Name = "XrTableCell279"
        Me.XrTableCell279.Weight = 0.20780424426850824R
        '
        'rnotes8
        '
        Me.rnotes8.Name = "rnotes8"
        Me.rnotes8.Weight = 1.5722555139935208R
        '
        'XrTableRow42
        '
        Me.XrTableRow42.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell257, Me.rname9, Me.XrTableCell259, Me.XrTableCell260, Me.XrTableCell261, Me.rnotes9})
        Me.XrTableRow42.Name = "XrTableRow42"
        Me.XrTableRow42.Weight = 1.0R
        '
        'XrTableCell257
        '
        Me.XrTableCell257.Name = "XrTableCell257"
        Me.XrTableCell257.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell257.StylePriority.UsePadding = False
        Me.XrTableCell257.StylePriority.UseTextAlignment = False
        Me.XrTableCell257.Text = "9"
        Me.XrTableCell257.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell257.Weight = 0.4362761823866102R
        '
        'rname9
        '
        Me.rname9.Name = "rname9"
        Me.rname9.Weight = 0.3843587581089565R
        '
        'XrTableCell259
        '
        Me.XrTableCell259.Name = "XrTableCell259"
        Me.XrTableCell259.Weight = 0.21742744542681981R
        '
        'XrTableCell260
        '
        Me.XrTableCell260.Name = "XrTableCell260"
        Me.XrTableCell260.Weight = 0.18187785581558471R
        '
        'XrTableCell261
        '
        Me.XrTableCell261.Name = "XrTableCell261"
        Me.XrTableCell261.Weight = 0.20780424426850824R
        '
        'rnotes9
        '
        Me.rnotes9.Name = "rnotes9"
        Me.rnotes9.Weight = 1.5722555139935208R
        '
        'XrTableRow44
        '
        Me.XrTableRow44.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell269, Me.zname1, Me.XrTableCell271, Me.XrTableCell272, Me.XrTableCell273, Me.znotes1})
        Me.XrTableRow44.Name = "XrTableRow44"
        Me.XrTableRow44.Weight = 1.0R
        '
        'XrTableCell269
        '
        Me.XrTableCell269.Name = "XrTableCell269"
        Me.XrTableCell269.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell269.StylePriority.UsePadding = False
        Me.XrTableCell269.StylePriority.UseTextAlignment = False
        Me.XrTableCell269.Text = "ZOO 1SIT"
        Me.XrTableCell269.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell269.Weight = 0.4362761823866102R
        '
        'zname1
        '
        Me.zname1.Name = "zname1"
        Me.zname1.Weight = 0.3843587581089565R
        '
        'XrTableCell271
        '
        Me.XrTableCell271.Name = "XrTableCell271"
        Me.XrTableCell271.Weight = 0.21742744542681981R
        '
        'XrTableCell272
        '
        Me.XrTableCell272.Name = "XrTableCell272"
        Me.XrTableCell272.Weight = 0.18187785581558471R
        '
        'XrTableCell273
        '
        Me.XrTableCell273.Name = "XrTableCell273"
        Me.XrTableCell273.Weight = 0.20780424426850824R
        '
        'znotes1
        '
        Me.znotes1.Name = "znotes1"
        Me.znotes1.Weight = 1.5722555139935208R
        '
        'XrTableRow43
        '
        Me.XrTableRow43.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell263, Me.zname2, Me.XrTableCell265, Me.XrTableCell266, Me.XrTableCell267, Me.znotes2})
        Me.XrTableRow43.Name = "XrTableRow43"
        Me.XrTableRow43.Weight = 1.0R
        '
        'XrTableCell263
        '
        Me.XrTableCell263.Name = "XrTableCell263"
        Me.XrTableCell263.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell263.StylePriority.UsePadding = False
        Me.XrTableCell263.StylePriority.UseTextAlignment = False
        Me.XrTableCell263.Text = "3"
        Me.XrTableCell263.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell263.Weight = 0.4362761823866102R
        '
        'zname2
        '
        Me.zname2.Name = "zname2"
        Me.zname2.Weight = 0.3843587581089565R
        '
        'XrTableCell265
        '
        Me.XrTableCell265.Name = "XrTableCell265"
        Me.XrTableCell265.Weight = 0.21742744542681981R
        '
        'XrTableCell266
        '
        Me.XrTableCell266.Name = "XrTableCell266"
        Me.XrTableCell266.Weight = 0.18187785581558471R
        '
        'XrTableCell267
        '
        Me.XrTableCell267.Name = "XrTableCell267"
        Me.XrTableCell267.Weight = 0.20780424426850824R
        '
        'znotes2
        '
        Me.znotes2.Name = "znotes2"
        Me.znotes2.Weight = 1.5722555139935208R
        '
        'XrTableRow33
        '
        Me.XrTableRow33.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell203, Me.zname3, Me.XrTableCell205, Me.XrTableCell206, Me.XrTableCell207, Me.znotes3})
        Me.XrTableRow33.Name = "XrTableRow33"
        Me.XrTableRow33.Weight = 1.0R
        '
        'XrTableCell203
        '
        Me.XrTableCell203.Name = "XrTableCell203"
        Me.XrTableCell203.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell203.StylePriority.UsePadding = False
        Me.XrTableCell203.StylePriority.UseTextAlignment = False
        Me.XrTableCell203.Text = "4"
        Me.XrTableCell203.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell203.Weight = 0.4362761823866102R
        '
        'zname3
        '
        Me.zname3.Name = "zname3"
        Me.zname3.Weight = 0.3843587581089565R
        '
        'XrTableCell205
        '
        Me.XrTableCell205.Name = "XrTableCell205"
        Me.XrTableCell205.Weight = 0.21742744542681981R
        '
        'XrTableCell206
        '
        Me.XrTableCell206.Name = "XrTableCell206"
        Me.XrTableCell206.Weight = 0.18187785581558471R
        '
        'XrTableCell207
        '
        Me.XrTableCell207.Name = "XrTableCell207"
        Me.XrTableCell207.Weight = 0.20780424426850824R
        '
        'znotes3
        '
        Me.znotes3.Name = "znotes3"
        Me.znotes3.Weight = 1.5722555139935208R
        '
        'XrTableRow41
        '
        Me.XrTableRow41.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell251, Me.zname4, Me.XrTableCell253, Me.XrTableCell254, Me.XrTableCell255, Me.znotes4})
        Me.XrTableRow41.Name = "XrTableRow41"
        Me.XrTableRow41.Weight = 1.0R
        '
        'XrTableCell251
        '
        Me.XrTableCell251.Name = "XrTableCell251"
        Me.XrTableCell251.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell251.StylePriority.UsePadding = False
        Me.XrTableCell251.StylePriority.UseTextAlignment = False
        Me.XrTableCell251.Text = "5"
        Me.XrTableCell251.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell251.Weight = 0.4362761823866102R
        '
        'zname4
        '
        Me.zname4.Name = "zname4"
        Me.zname4.Weight = 0.3843587581089565R
        '
        'XrTableCell253
        '
        Me.XrTableCell253.Name = "XrTableCell253"
        Me.XrTableCell253.Weight = 0.21742744542681981R
        '
        'XrTableCell254
        '
        Me.XrTableCell254.Name = "XrTableCell254"
        Me.XrTableCell254.Weight = 0.18187785581558471R
        '
        'XrTableCell255
        '
        Me.XrTableCell255.Name = "XrTableCell255"
        Me.XrTableCell255.Weight = 0.20780424426850824R
        '
        'znotes4
        '
        Me.znotes4.Name = "znotes4"
        Me.znotes4.Weight = 1.5722555139935208R
        '
        'XrTableRow39
        '
        Me.XrTableRow39.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell239, Me.zname5, Me.XrTableCell241, Me.XrTableCell242, Me.XrTableCell243, Me.znotes5})
        Me.XrTableRow39.Name = "XrTableRow39"
        Me.XrTableRow39.Weight = 1.0R
        '
        'XrTableCell239
        '
        Me.XrTableCell239.Name = "XrTableCell239"
        Me.XrTableCell239.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell239.StylePriority.UsePadding = False
        Me.XrTableCell239.StylePriority.UseTextAlignment = False
        Me.XrTableCell239.Text = "6S"
        Me.XrTableCell239.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell239.Weight = 0.4362761823866102R
        '
        'zname5
        '
        Me.zname5.Name = "zname5"
        Me.zname5.Weight = 0.3843587581089565R
        '
        'XrTableCell241
        '
        Me.XrTableCell241.Name = "XrTableCell241"
        Me.XrTableCell241.Weight = 0.21742744542681981R
        '
        'XrTableCell242
        '
        Me.XrTableCell242.Name = "XrTableCell242"
        Me.XrTableCell242.Weight = 0.18187785581558471R
        '
        'XrTableCell243
        '
        Me.XrTableCell243.Name = "XrTableCell243"
        Me.XrTableCell243.Weight = 0.20780424426850824R
        '
        'znotes5
        '
        Me.znotes5.Name = "znotes5"
        Me.znotes5.Weight = 1.5722555139935208R
        '
        'XrTableRow40
        '
        Me.XrTableRow40.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell245, Me.zname6, Me.XrTableCell247, Me.XrTableCell248, Me.XrTableCell249, Me.znotes6})
        Me.XrTableRow40.Name = "XrTableRow40"
        Me.XrTableRow40.Weight = 1.0R
        '
        'XrTableCell245
        '
        Me.XrTableCell245.Name = "XrTableCell245"
        Me.XrTableCell245.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell245.StylePriority.UsePadding = False
        Me.XrTableCell245.StylePriority.UseTextAlignment = False
        Me.XrTableCell245.Text = "8S"
        Me.XrTableCell245.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell245.Weight = 0.4362761823866102R
        '
        'zname6
        '
        Me.zname6.Name = "zname6"
        Me.zname6.Weight = 0.3843587581089565R
        '
        'XrTableCell247
        '
        Me.XrTableCell247.Name = "XrTableCell247"
        Me.XrTableCell247.Weight = 0.21742744542681981R
        '
        'XrTableCell248
        '
        Me.XrTableCell248.Name = "XrTableCell248"
        Me.XrTableCell248.Weight = 0.18187785581558471R
        '
        'XrTableCell249
        '
        Me.XrTableCell249.Name = "XrTableCell249"
        Me.XrTableCell249.Weight = 0.20780424426850824R
        '
        'znotes6
        '
        Me.znotes6.Name = "znotes6"
        Me.znotes6.Weight = 1.5722555139935208R
        '
        'XrTableRow46
        '
        Me.XrTableRow46.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell47, Me.zname17, Me.XrTableCell73, Me.XrTableCell77, Me.XrTableCell78, Me.znotes17})
        Me.XrTableRow46.Name = "XrTableRow46"
        Me.XrTableRow46.Weight = 1.0R
        '
        'XrTableCell47
        '
        Me.XrTableCell47.Multiline = True
        Me.XrTableCell47.Name = "XrTableCell47"
        Me.XrTableCell47.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell47.StylePriority.UsePadding = False
        Me.XrTableCell47.StylePriority.UseTextAlignment = False
        Me.XrTableCell47.Text = "9"
        Me.XrTableCell47.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell47.Weight = 0.4362761823866102R
        '
        'zname17
        '
        Me.zname17.Multiline = True
        Me.zname17.Name = "zname17"
        Me.zname17.Weight = 0.3843587581089565R
        '
        'XrTableCell73
        '
        Me.XrTableCell73.Multiline = True
        Me.XrTableCell73.Name = "XrTableCell73"
        Me.XrTableCell73.Weight = 0.21742744542681981R
        '
        'XrTableCell77
        '
        Me.XrTableCell77.Multiline = True
        Me.XrTableCell77.Name = "XrTableCell77"
        Me.XrTableCell77.Weight = 0.18187785581558471R
        '
        'XrTableCell78
        '
        Me.XrTableCell78.Multiline = True
        Me.XrTableCell78.Name = "XrTableCell78"
        Me.XrTableCell78.Weight = 0.20780424426850824R
        '
        'znotes17
        '
        Me.znotes17.Multiline = True
        Me.znotes17.Name = "znotes17"
        Me.znotes17.Weight = 1.5722555139935208R
        '
        'XrTableRow38
        '
        Me.XrTableRow38.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell233, Me.zname7, Me.XrTableCell235, Me.XrTableCell236, Me.XrTableCell237, Me.znotes7})
        Me.XrTableRow38.Name = "XrTableRow38"
        Me.XrTableRow38.Weight = 1.0R
        '
        'XrTableCell233
        '
        Me.XrTableCell233.Name = "XrTableCell233"
        Me.XrTableCell233.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell233.StylePriority.UsePadding = False
        Me.XrTableCell233.StylePriority.UseTextAlignment = False
        Me.XrTableCell233.Text = "10"
        Me.XrTableCell233.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell233.Weight = 0.4362761823866102R
        '
        'zname7
        '
        Me.zname7.Name = "zname7"
        Me.zname7.Weight = 0.3843587581089565R
        '
        'XrTableCell235
        '
        Me.XrTableCell235.Name = "XrTableCell235"
        Me.XrTableCell235.Weight = 0.21742744542681981R
        '
        'XrTableCell236
        '
        Me.XrTableCell236.Name = "XrTableCell236"
        Me.XrTableCell236.Weight = 0.18187785581558471R
        '
        'XrTableCell237
        '
        Me.XrTableCell237.Name = "XrTableCell237"
        Me.XrTableCell237.Weight = 0.20780424426850824R
        '
        'znotes7
        '
        Me.znotes7.Name = "znotes7"
        Me.znotes7.Weight = 1.5722555139935208R
        '
        'XrTableRow35
        '
        Me.XrTableRow35.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell215, Me.zname8, Me.XrTableCell217, Me.XrTableCell218, Me.XrTableCell219, Me.znotes8})
        Me.XrTableRow35.Name = "XrTableRow35"
        Me.XrTableRow35.Weight = 1.0R
        '
        'XrTableCell215
        '
        Me.XrTableCell215.Name = "XrTableCell215"
        Me.XrTableCell215.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell215.StylePriority.UsePadding = False
        Me.XrTableCell215.StylePriority.UseTextAlignment = False
        Me.XrTableCell215.Text = "11S"
        Me.XrTableCell215.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell215.Weight = 0.4362761823866102R
        '
        'zname8
        '
        Me.zname8.Name = "zname8"
        Me.zname8.Weight = 0.3843587581089565R
        '
        'XrTableCell217
        '
        Me.XrTableCell217.Name = "XrTableCell217"
        Me.XrTableCell217.Weight = 0.21742744542681981R
        '
        'XrTableCell218
        '
        Me.XrTableCell218.Name = "XrTableCell218"
        Me.XrTableCell218.Weight = 0.18187785581558471R
        '
        'XrTableCell219
        '
        Me.XrTableCell219.Name = "XrTableCell219"
        Me.XrTableCell219.Weight = 0.20780424426850824R
        '
        'znotes8
        '
        Me.znotes8.Name = "znotes8"
        Me.znotes8.Weight = 1.5722555139935208R
        '
        'XrTableRow37
        '
        Me.XrTableRow37.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell227, Me.zname9, Me.XrTableCell229, Me.XrTableCell230, Me.XrTableCell231, Me.znotes9})
        Me.XrTableRow37.Name = "XrTableRow37"
        Me.XrTableRow37.Weight = 1.0R
        '
        'XrTableCell227
        '
        Me.XrTableCell227.Name = "XrTableCell227"
        Me.XrTableCell227.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell227.StylePriority.UsePadding = False
        Me.XrTableCell227.StylePriority.UseTextAlignment = False
        Me.XrTableCell227.Text = "13"
        Me.XrTableCell227.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell227.Weight = 0.4362761823866102R
        '
        'zname9
        '
        Me.zname9.Name = "zname9"
        Me.zname9.Weight = 0.3843587581089565R
        '
        'XrTableCell229
        '
        Me.XrTableCell229.Name = "XrTableCell229"
        Me.XrTableCell229.Weight = 0.21742744542681981R
        '
        'XrTableCell230
        '
        Me.XrTableCell230.Name = "XrTableCell230"
        Me.XrTableCell230.Weight = 0.18187785581558471R
        '
        'XrTableCell231
        '
        Me.XrTableCell231.Name = "XrTableCell231"
        Me.XrTableCell231.Weight = 0.20780424426850824R
        '
        'znotes9
        '
        Me.znotes9.Name = "znotes9"
        Me.znotes9.Weight = 1.5722555139935208R
        '
        'XrTableRow36
        '
        Me.XrTableRow36.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell221, Me.zname10, Me.XrTableCell223, Me.XrTableCell224, Me.XrTableCell225, Me.znotes10})
        Me.XrTableRow36.Name = "XrTableRow36"
        Me.XrTableRow36.Weight = 1.0R
        '
        'XrTableCell221
        '
        Me.XrTableCell221.Name = "XrTableCell221"
        Me.XrTableCell221.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell221.StylePriority.UsePadding = False
        Me.XrTableCell221.StylePriority.UseTextAlignment = False
        Me.XrTableCell221.Text = "14"
        Me.XrTableCell221.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell221.Weight = 0.4362761823866102R
        '
        'zname10
        '
        Me.zname10.Name = "zname10"
        Me.zname10.Weight = 0.3843587581089565R
        '
        'XrTableCell223
        '
        Me.XrTableCell223.Name = "XrTableCell223"
        Me.XrTableCell223.Weight = 0.21742744542681981R
        '
        'XrTableCell224
        '
        Me.XrTableCell224.Name = "XrTableCell224"
        Me.XrTableCell224.Weight = 0.18187785581558471R
        '
        'XrTableCell225
        '
        Me.XrTableCell225.Name = "XrTableCell225"
        Me.XrTableCell225.Weight = 0.20780424426850824R
        '
        'znotes10
        '
        Me.znotes10.Name = "znotes10"
        Me.znotes10.Weight = 1.5722555139935208R
        '
        'XrTableRow34
        '
        Me.XrTableRow34.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell209, Me.zname11, Me.XrTableCell211, Me.XrTableCell212, Me.XrTableCell213, Me.znotes11})
        Me.XrTableRow34.Name = "XrTableRow34"
        Me.XrTableRow34.Weight = 1.0R
        '
        'XrTableCell209
        '
        Me.XrTableCell209.Name = "XrTableCell209"
        Me.XrTableCell209.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell209.StylePriority.UsePadding = False
        Me.XrTableCell209.StylePriority.UseTextAlignment = False
        Me.XrTableCell209.Text = "15"
        Me.XrTableCell209.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell209.Weight = 0.4362761823866102R
        '
        'zname11
        '
        Me.zname11.Name = "zname11"
        Me.zname11.Weight = 0.3843587581089565R
        '
        'XrTableCell211
        '
        Me.XrTableCell211.Name = "XrTableCell211"
        Me.XrTableCell211.Weight = 0.21742744542681981R
        '
        'XrTableCell212
        '
        Me.XrTableCell212.Name = "XrTableCell212"
        Me.XrTableCell212.Weight = 0.18187785581558471R
        '
        'XrTableCell213
        '
        Me.XrTableCell213.Name = "XrTableCell213"
        Me.XrTableCell213.Weight = 0.20780424426850824R
        '
        'znotes11
        '
        Me.znotes11.Name = "znotes11"
        Me.znotes11.Weight = 1.5722555139935208R
        '
        'XrTableRow21
        '
        Me.XrTableRow21.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell126, Me.zname12, Me.XrTableCell128, Me.XrTableCell129, Me.XrTableCell130, Me.znotes12})
        Me.XrTableRow21.Name = "XrTableRow21"
        Me.XrTableRow21.Weight = 1.0R
        '
        'XrTableCell126
        '
        Me.XrTableCell126.Name = "XrTableCell126"
        Me.XrTableCell126.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell126.StylePriority.UsePadding = False
        Me.XrTableCell126.StylePriority.UseTextAlignment = False
        Me.XrTableCell126.Text = "17S"
        Me.XrTableCell126.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell126.Weight = 0.4362761823866102R
        '
        'zname12
        '
        Me.zname12.Name = "zname12"
        Me.zname12.Weight = 0.3843587581089565R
        '
        'XrTableCell128
        '
        Me.XrTableCell128.Name = "XrTableCell128"
        Me.XrTableCell128.Weight = 0.21742744542681981R
        '
        'XrTableCell129
        '
        Me.XrTableCell129.Name = "XrTableCell129"
        Me.XrTableCell129.Weight = 0.18187785581558471R
        '
        'XrTableCell130
        '
        Me.XrTableCell130.Name = "XrTableCell130"
        Me.XrTableCell130.Weight = 0.20780424426850824R
        '
        'znotes12
        '
        Me.znotes12.Name = "znotes12"
        Me.znotes12.Weight = 1.5722555139935208R
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2, Me.zname18, Me.XrTableCell12, Me.XrTableCell16, Me.XrTableCell71, Me.znotes18})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Weight = 1.0R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Multiline = True
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell2.StylePriority.UsePadding = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "17"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell2.Weight = 0.4362761823866102R
        '
        'zname18
        '
        Me.zname18.Multiline = True
        Me.zname18.Name = "zname18"
        Me.zname18.Weight = 0.3843587581089565R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Multiline = True
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Weight = 0.21742744542681981R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Multiline = True
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Weight = 0.18187785581558471R
        '
        'XrTableCell71
        '
        Me.XrTableCell71.Multiline = True
        Me.XrTableCell71.Name = "XrTableCell71"
        Me.XrTableCell71.Weight = 0.20780424426850824R
        '
        'znotes18
        '
        Me.znotes18.Multiline = True
        Me.znotes18.Name = "znotes18"
        Me.znotes18.Weight = 1.5722555139935208R
        '
        'XrTableRow32
        '
        Me.XrTableRow32.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell194, Me.zname13, Me.XrTableCell196, Me.XrTableCell197, Me.XrTableCell198, Me.znotes13})
        Me.XrTableRow32.Name = "XrTableRow32"
        Me.XrTableRow32.Weight = 1.0R
        '
        'XrTableCell194
        '
        Me.XrTableCell194.Name = "XrTableCell194"
        Me.XrTableCell194.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell194.StylePriority.UsePadding = False
        Me.XrTableCell194.StylePriority.UseTextAlignment = False
        Me.XrTableCell194.Text = "18"
        Me.XrTableCell194.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell194.Weight = 0.4362761823866102R
        '
        'zname13
        '
        Me.zname13.Name = "zname13"
        Me.zname13.Weight = 0.3843587581089565R
        '
        'XrTableCell196
        '
        Me.XrTableCell196.Name = "XrTableCell196"
        Me.XrTableCell196.Weight = 0.21742744542681981R
        '
        'XrTableCell197
        '
        Me.XrTableCell197.Name = "XrTableCell197"
        Me.XrTableCell197.Weight = 0.18187785581558471R
        '
        'XrTableCell198
        '
        Me.XrTableCell198.Name = "XrTableCell198"
        Me.XrTableCell198.Weight = 0.20780424426850824R
        '
        'znotes13
        '
        Me.znotes13.Name = "znotes13"
        Me.znotes13.Weight = 1.5722555139935208R
        '
        'XrTableRow22
        '
        Me.XrTableRow22.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell132, Me.zname14, Me.XrTableCell134, Me.XrTableCell135, Me.XrTableCell136, Me.znotes14})
        Me.XrTableRow22.Name = "XrTableRow22"
        Me.XrTableRow22.Weight = 1.0R
        '
        'XrTableCell132
        '
        Me.XrTableCell132.Name = "XrTableCell132"
        Me.XrTableCell132.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell132.StylePriority.UsePadding = False
        Me.XrTableCell132.StylePriority.UseTextAlignment = False
        Me.XrTableCell132.Text = "19"
        Me.XrTableCell132.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell132.Weight = 0.4362761823866102R
        '
        'zname14
        '
        Me.zname14.Name = "zname14"
        Me.zname14.Weight = 0.3843587581089565R
        '
        'XrTableCell134
        '
        Me.XrTableCell134.Name = "XrTableCell134"
        Me.XrTableCell134.Weight = 0.21742744542681981R
        '
        'XrTableCell135
        '
        Me.XrTableCell135.Name = "XrTableCell135"
        Me.XrTableCell135.Weight = 0.18187785581558471R
        '
        'XrTableCell136
        '
        Me.XrTableCell136.Name = "XrTableCell136"
        Me.XrTableCell136.Weight = 0.20780424426850824R
        '
        'znotes14
        '
        Me.znotes14.Name = "znotes14"
        Me.znotes14.Weight = 1.5722555139935208R
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell25, Me.zname16, Me.XrTableCell31, Me.XrTableCell35, Me.XrTableCell37, Me.znotes16})
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Weight = 1.0R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell25.StylePriority.UsePadding = False
        Me.XrTableCell25.StylePriority.UseTextAlignment = False
        Me.XrTableCell25.Text = "20S"
        Me.XrTableCell25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell25.Weight = 0.4362761823866102R
        '
        'zname16
        '
        Me.zname16.Name = "zname16"
        Me.zname16.Weight = 0.3843587581089565R
        '
        'XrTableCell31
        '
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.Weight = 0.21742744542681981R
        '
        'XrTableCell35
        '
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.Weight = 0.18187785581558471R
        '
        'XrTableCell37
        '
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.Weight = 0.20780424426850824R
        '
        'znotes16
        '
        Me.znotes16.Name = "znotes16"
        Me.znotes16.Weight = 1.5722555139935208R
        '
        'XrTableRow47
        '
        Me.XrTableRow47.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell9, Me.zname19, Me.XrTableCell80, Me.XrTableCell81, Me.XrTableCell82, Me.znotes19})
        Me.XrTableRow47.Name = "XrTableRow47"
        Me.XrTableRow47.Weight = 1.0R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Multiline = True
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell9.StylePriority.UsePadding = False
        Me.XrTableCell9.StylePriority.UseTextAlignment = False
        Me.XrTableCell9.Text = "1C"
        Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell9.Weight = 0.4362761823866102R
        '
        'zname19
        '
        Me.zname19.Multiline = True
        Me.zname19.Name = "zname19"
        Me.zname19.Weight = 0.3843587581089565R
        '
        'XrTableCell80
        '
        Me.XrTableCell80.Multiline = True
        Me.XrTableCell80.Name = "XrTableCell80"
        Me.XrTableCell80.Weight = 0.21742744542681981R
        '
        'XrTableCell81
        '
        Me.XrTableCell81.Multiline = True
        Me.XrTableCell81.Name = "XrTableCell81"
        Me.XrTableCell81.Weight = 0.18187785581558471R
        '
        'XrTableCell82
        '
        Me.XrTableCell82.Multiline = True
        Me.XrTableCell82.Name = "XrTableCell82"
        Me.XrTableCell82.Weight = 0.20780424426850824R
        '
        'znotes19
        '
        Me.znotes19.Multiline = True
        Me.znotes19.Name = "znotes19"
        Me.znotes19.Weight = 1.5722555139935208R
        '
        'lblDate
        '
        Me.lblDate.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblDate.LocationFloat = New DevExpress.Utils.PointFloat(574.75!, 10.00001!)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDate.SizeF = New System.Drawing.SizeF(212.4999!, 15.625!)
        Me.lblDate.StylePriority.UseFont = False
        Me.lblDate.StylePriority.UseTextAlignment = False
        Me.lblDate.Text = "lblDate"
        Me.lblDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable8, Me.lblDate})
        Me.ReportHeader.HeightF = 932.1049!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5})
        Me.PageFooter.HeightF = 30.83331!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrTable5
        '
        Me.XrTable5.LocationFloat = New DevExpress.Utils.PointFloat(10.0001!, 9.999974!)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow25})
        Me.XrTable5.SizeF = New System.Drawing.SizeF(755.9987!, 20.83333!)
        '
        'XrTableRow25
        '
        Me.XrTableRow25.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell14, Me.XrTableCell22, Me.XrTableCell15, Me.XrTableCell19, Me.XrTableCell20})
        Me.XrTableRow25.Name = "XrTableRow25"
        Me.XrTableRow25.Weight = 1.0R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell14.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.StylePriority.UseBorders = False
        Me.XrTableCell14.StylePriority.UseFont = False
        Me.XrTableCell14.Text = "Signature"
        Me.XrTableCell14.Weight = 0.5666675789661838R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell22.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.StylePriority.UseBorders = False
        Me.XrTableCell22.StylePriority.UseFont = False
        Me.XrTableCell22.StylePriority.UseTextAlignment = False
        Me.XrTableCell22.Text = "am"
        Me.XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell22.Weight = 0.18514973378212007R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell15.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.StylePriority.UseBorders = False
        Me.XrTableCell15.StylePriority.UseFont = False
        Me.XrTableCell15.Weight = 0.9009596341372145R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell19.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.StylePriority.UseBorders = False
        Me.XrTableCell19.StylePriority.UseFont = False
        Me.XrTableCell19.StylePriority.UseTextAlignment = False
        Me.XrTableCell19.Text = "pm"
        Me.XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell19.Weight = 0.22718231934471386R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell20.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.StylePriority.UseBorders = False
        Me.XrTableCell20.StylePriority.UseFont = False
        Me.XrTableCell20.Weight = 1.1200407337697678R
        '
        'start_date
        '
        Me.start_date.Description = "Date"
        Me.start_date.Name = "start_date"
        Me.start_date.Type = GetType(Date)
        '
        'XrTableRow23
        '
        Me.XrTableRow23.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell23, Me.zname20, Me.XrTableCell65, Me.XrTableCell67, Me.XrTableCell79, Me.znotes20})
        Me.XrTableRow23.Name = "XrTableRow23"
        Me.XrTableRow23.Weight = 1.0R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Multiline = True
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell23.StylePriority.UsePadding = False
        Me.XrTableCell23.StylePriority.UseTextAlignment = False
        Me.XrTableCell23.Text = "7S"
        Me.XrTableCell23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell23.Weight = 0.4362761823866102R
        '
        'zname20
        '
        Me.zname20.Multiline = True
        Me.zname20.Name = "zname20"
        Me.zname20.Weight = 0.3843587581089565R
        '
        'XrTableCell65
        '
        Me.XrTableCell65.Multiline = True
        Me.XrTableCell65.Name = "XrTableCell65"
        Me.XrTableCell65.Weight = 0.21742744542681981R
        '
        'XrTableCell67
        '
        Me.XrTableCell67.Multiline = True
        Me.XrTableCell67.Name = "XrTableCell67"
        Me.XrTableCell67.Weight = 0.18187785581558471R
        '
        'XrTableCell79
        '
        Me.XrTableCell79.Multiline = True
        Me.XrTableCell79.Name = "XrTableCell79"
        Me.XrTableCell79.Weight = 0.20780424426850824R
        '
        'znotes20
        '
        Me.znotes20.Multiline = True
        Me.znotes20.Name = "znotes20"
        Me.znotes20.Weight = 1.5722555139935208R
        '
        'XrTableRow26
        '
        Me.XrTableRow26.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell84, Me.zname21, Me.XrTableCell86, Me.XrTableCell87, Me.XrTableCell88, Me.znotes21})
        Me.XrTableRow26.Name = "XrTableRow26"
        Me.XrTableRow26.Weight = 1.0R
        '
        'XrTableCell84
        '
        Me.XrTableCell84.Multiline = True
        Me.XrTableCell84.Name = "XrTableCell84"
        Me.XrTableCell84.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 5, 0, 0, 100.0!)
        Me.XrTableCell84.StylePriority.UsePadding = False
        Me.XrTableCell84.StylePriority.UseTextAlignment = False
        Me.XrTableCell84.Text = "12S"
        Me.XrTableCell84.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.XrTableCell84.Weight = 0.4362761823866102R
        '
        'zname21
        '
        Me.zname21.Multiline = True
        Me.zname21.Name = "zname21"
        Me.zname21.Weight = 0.3843587581089565R
        '
        'XrTableCell86
        '
        Me.XrTableCell86.Multiline = True
        Me.XrTableCell86.Name = "XrTableCell86"
        Me.XrTableCell86.Weight = 0.21742744542681981R
        '
        'XrTableCell87
        '
        Me.XrTableCell87.Multiline = True
        Me.XrTableCell87.Name = "XrTableCell87"
        Me.XrTableCell87.Weight = 0.18187785581558471R
        '
        'XrTableCell88
        '
        Me.XrTableCell88.Multiline = True
        Me.XrTableCell88.Name = "XrTableCell88"
        Me.XrTableCell88.Weight = 0.20780424426850824R
        '
        'znotes21
        '
        Me.znotes21.Multiline = True
        Me.znotes21.Name = "znotes21"
        Me.znotes21.Weight = 1.5722555139935208R
        '
        'XtraCustomVC
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageFooter})
        Me.Margins = New System.Drawing.Printing.Margins(27, 27, 24, 26)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.start_date})
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Scripts.OnAfterPrint = "XtraCustomVC_AfterPrint"
        Me.Scripts.OnBeforePrint = "XtraCustomVC_BeforePrint"
        Me.Scripts.OnParametersRequestBeforeShow = "XtraCustomVC_ParametersRequestBeforeShow"
        Me.Scripts.OnParametersRequestSubmit = "XtraCustomVC_ParametersRequestSubmit"
        Me.ScriptsSource = resources.GetString("$this.ScriptsSource")
        Me.Version = "18.1"
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace
