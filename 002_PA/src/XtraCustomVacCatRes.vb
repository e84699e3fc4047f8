Imports DevExpress.XtraReports.UI
Imports System.Drawing
Imports System.Windows.Forms
Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class XtraCustomVacCatRes
    Inherits DevExpress.XtraReports.UI.XtraReport
#Region " Designer generated code "

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' XrTableCell105, XrTableCell111 and XrTableCell113 have generic designer names rather than a
    ''' prefix and a number. They therefore stand outside the numbered r sets that follow.
    ''' </summary>
    Friend WithEvents XrTableCell105 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell111 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell113 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' ram2, rmnotes2 and rnotes2 are the last three cells of the r2 set. In every full set below,
    ''' the same three come after a name cell and three generic cells, in that order.
    ''' </summary>
    Friend WithEvents ram2 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' In Visual Basic, WithEvents turns each field into a property. Assigning a new cell moves any
    ''' Handles-clause handlers from the old object to the new one, so a replacement cell gets those
    ''' handlers only if it is assigned through this field.
    ''' </summary>
    Friend WithEvents rmnotes2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rnotes2 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' Each r row declares its cells in a fixed order: a generic leading cell, the name cell, three
    ''' generic cells, then am, mnotes and notes. That makes eight cells per row, and XrTableRow20
    ''' carries the r4 set in that order.
    ''' </summary>
    Friend WithEvents XrTableRow20 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell135 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' The number in rname4 is the set number, not the row number. For the r rows here the row
    ''' number is the set number plus 16, for example row 20 for set 4 and row 24 for set 8. Nothing
    ''' in the declarations enforces that.
    ''' </summary>
    Friend WithEvents rname4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell137 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell138 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell139 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' Friend access lets any code in the same assembly reach ram4 and its siblings directly.
    ''' Renaming one of these fields therefore breaks those references at compile time rather than
    ''' at run time.
    ''' </summary>
    Friend WithEvents ram4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rmnotes4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rnotes4 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' XrTableRow22 moves on to set 6, so the r numbers declared in this list run 2, 4, 6, 7, 8
    ''' rather than forming a gap-free sequence.
    ''' </summary>
    Friend WithEvents XrTableRow22 As DevExpress.XtraReports.UI.XRTableRow
    ''' <summary>
    ''' The generic numbers skip exactly one value where the name cell stands: 155, then rname6,
    ''' then 157 to 159. Generic numbers and set numbers are two separate series.
    ''' </summary>
    Friend WithEvents XrTableCell155 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rname6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell157 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell158 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell159 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ram6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rmnotes6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rnotes6 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' From XrTableRow23 onward the r rows are consecutive, with set 7 in row 23 and set 8 in row
    ''' 24. The offset of 16 still holds (23 − 7 = 16).
    ''' </summary>
    Friend WithEvents XrTableRow23 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell165 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rname7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell167 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell168 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell169 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ram7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rmnotes7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rnotes7 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' XrTableRow24 is the last r row declared. Its leading generic cell is 175, ten above the 165
    ''' of the row before, which matches the ten-per-row step of 135, 155 and 165.
    ''' </summary>
    Friend WithEvents XrTableRow24 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell175 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rname8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell177 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell178 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell179 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ram8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rmnotes8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents rnotes8 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' The z-prefixed cells numbered 11 and above are declared under this table, and the lower
    ''' numbers are declared under XrTable3. The z numbers therefore span two tables, and one z
    ''' number may sit in either one.
    ''' </summary>
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    ''' <summary>
    ''' XrTableRow41 holds z11. The z rows in this table are 41 and 43 to 48, and each row number is
    ''' its z number plus 30, for example 48 for z18.
    ''' </summary>
    Friend WithEvents XrTableRow41 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell337 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' The leading generic cell of each z row here is 337 + 10 × (n − 11) for z number n. That
    ''' gives 357 for z13, 367 for z14 and 407 for z18, even across the skipped 12.
    ''' </summary>
    Friend WithEvents zname11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell339 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell340 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell341 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' In declaration order, zam11 is the sixth cell of its row, after the leading cell, the name
    ''' and three generic cells. Field order alone does not fix the cells' order inside the row
    ''' object.
    ''' </summary>
    Friend WithEvents zam11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zmnotes11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents znotes11 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' The z numbers go from 11 straight to 13 at XrTableRow43. That is why the row numbers also
    ''' step from 41 to 43 while the offset stays at 30.
    ''' </summary>
    Friend WithEvents XrTableRow43 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell357 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zname13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell359 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell360 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell361 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zam13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zmnotes13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents znotes13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow44 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell367 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zname14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell369 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell370 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell371 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zam14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zmnotes14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents znotes14 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' XrTableRow45 holds z15 (45 − 30 = 15), with its leading generic cell at 377 (337 + 10 × 4).
    ''' </summary>
    Friend WithEvents XrTableRow45 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell377 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zname15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell379 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell380 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell381 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zam15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zmnotes15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents znotes15 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' XrTableRow46 continues the same eight-cell layout for z16. Its generic cells are 387 and 389
    ''' to 391, and the name cell stands in the 388 position.
    ''' </summary>
    Friend WithEvents XrTableRow46 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell387 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zname16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell389 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell390 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell391 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zam16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zmnotes16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents znotes16 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' XrTableRow47 holds z17. Its generic numbers 397 and 399 to 401 follow the same ten-step rule
    ''' used by every row in this table.
    ''' </summary>
    Friend WithEvents XrTableRow47 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell397 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zname17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell399 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell400 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell401 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zam17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zmnotes17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents znotes17 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' XrTableRow48 with z18 is the last row declared under XrTable4 (48 − 30 = 18).
    ''' </summary>
    Friend WithEvents XrTableRow48 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell407 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zname18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell409 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell410 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell411 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zam18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zmnotes18 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' znotes18 closes the XrTable4 list. Every z set under XrTable4 has eight cells and no pm
    ''' cell, unlike z19 and z20 further down.
    ''' </summary>
    Friend WithEvents znotes18 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' The z-prefixed cells declared under this table carry the lower numbers, and those above 10
    ''' are declared under XrTable4. Do not assume that a z number identifies its table.
    ''' </summary>
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    ''' <summary>
    ''' XrTableRow27 holds only generic cells, five of them: 205 to 208 and 210. No prefixed field
    ''' points into this row.
    ''' </summary>
    Friend WithEvents XrTableRow27 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell205 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell206 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell207 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell208 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell210 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' XrTableRow28 has eight generic cells, 211 to 215 and 218 to 220. That is the same count as
    ''' each eight-cell z row below it.
    ''' </summary>
    Friend WithEvents XrTableRow28 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell211 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell212 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell213 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell214 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell215 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell218 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell219 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell220 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' In this part of XrTable3, the row number minus 28 gives the z number: row 29 for z1, 31 for
    ''' z3, 33 for z5.
    ''' </summary>
    Friend WithEvents XrTableRow29 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell221 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' The leading generic cell of these rows is 221 + 10 × (n − 1) for z number n. That gives 241
    ''' for z3, 251 for z4 and 261 for z5.
    ''' </summary>
    Friend WithEvents zname1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell223 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell224 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell225 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zam1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zmnotes1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents znotes1 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' XrTableRow31 jumps from z1 to z3, matching the jump from row 29 to row 31. The offset of 28
    ''' is kept.
    ''' </summary>
    Friend WithEvents XrTableRow31 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell241 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zname3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell243 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell244 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell245 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zam3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zmnotes3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents znotes3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow32 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell251 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zname4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell253 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell254 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell255 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zam4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zmnotes4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents znotes4 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' XrTableRow33 holds z5, the highest of the low z numbers declared in XrTable3.
    ''' </summary>
    Friend WithEvents XrTableRow33 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell261 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zname5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell263 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell264 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell265 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zam5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zmnotes5 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' XrTableCell76, 94, 95, 96 and 103 are declared between the z5 cells and XrTableRow51. Their
    ''' numbers do not follow the ten-step pattern of the z rows, so their row cannot be read from
    ''' the numbering.
    ''' </summary>
    Friend WithEvents XrTableCell76 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell94 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell95 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell96 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell103 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' XrTableRow51 holds z19, so here the row number minus 32 gives the z number. That is a
    ''' different offset from the 28 used for z1 to z5 in the same table.
    ''' </summary>
    Friend WithEvents XrTableRow51 As DevExpress.XtraReports.UI.XRTableRow
    ''' <summary>
    ''' Rows XrTableRow51 and XrTableRow52 declare their pm cell in line with the rest of the row,
    ''' so the z numbers 19 and 20 keep all their cells together here.
    ''' </summary>
    Friend WithEvents XrTableCell49 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zname19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell104 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell112 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell121 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zam19 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' zpm19 sits between zam19 and zmnotes19, which makes these rows nine cells long. Code that
    ''' counts positions with the eight-cell layout of z1 to z18 lands one cell early from mnotes
    ''' onward.
    ''' </summary>
    Friend WithEvents zpm19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zmnotes19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents znotes19 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' XrTableRow52 repeats the nine-cell layout for z20 (52 − 32 = 20). Its generic cells 134 and
    ''' 142 to 144 do not follow a ten-step rule.
    ''' </summary>
    Friend WithEvents XrTableRow52 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell134 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zname20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell142 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell143 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell144 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zam20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zpm20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents zmnotes20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents znotes20 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' The k-prefixed cells below have a pet cell as well as a name cell. Their sets therefore hold
    ''' one more cell than the r and z sets, which is worth checking when code treats the prefixes
    ''' alike.
    ''' </summary>
    Friend WithEvents XrTable8 As DevExpress.XtraReports.UI.XRTable
    ''' <summary>
    ''' XrTableRow26 opens XrTable8 with five generic cells. XrTableRow27 opens XrTable3 with the
    ''' same count.
    ''' </summary>
    Friend WithEvents XrTableRow26 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell58 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell124 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell154 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell156 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell162 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' XrTableRow53 has nine generic cells, the same count as each k row below it.
    ''' </summary>
    Friend WithEvents XrTableRow53 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell163 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell164 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell166 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell172 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell173 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell182 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell183 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell184 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell185 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' In XrTable8, the row number minus 53 gives the k number: row 54 for k1 and row 55 for k2.
    ''' </summary>
    Friend WithEvents XrTableRow54 As DevExpress.XtraReports.UI.XRTableRow
    ''' <summary>
    ''' kpet1 comes before kname1. In the k rows, a pet cell takes the leading place that a generic
    ''' cell holds in the r and z rows, and the name is the second cell.
    ''' </summary>
    Friend WithEvents kpet1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents kname1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell188 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell189 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell190 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents kam1 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' kpm1 sits between kam1 and kmnotes1, the same place zpm19 holds in its row. The k sets share
    ''' the nine-cell length of z19 and z20.
    ''' </summary>
    Friend WithEvents kpm1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents kmnotes1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents knotes1 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' XrTableRow55 repeats the k layout for set 2: pet, name, three generic cells 199 to 201, then
    ''' am, pm, mnotes and notes.
    ''' </summary>
    Friend WithEvents XrTableRow55 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents kpet2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents kname2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell199 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell200 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell201 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents kam2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents kpm2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents kmnotes2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents knotes2 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' The page footer prints at the bottom of every page, so its height is taken from each page's
    ''' printable area. A taller footer leaves less room for the detail band and can move rows onto
    ''' later pages.
    ''' </summary>
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    ''' <summary>
    ''' XrTable5 is declared after PageFooter and has a single row, XrTableRow25, with five generic
    ''' cells.
    ''' </summary>
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow25 As DevExpress.XtraReports.UI.XRTableRow
    ''' <summary>
    ''' The cells of XrTableRow25 are declared in the order 14, 22, 15, 19, 20, not numerically. A
    ''' generic number therefore says nothing about a cell's position in its row.
    ''' </summary>
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' XrTableCell20 is the last field in the designer region. Declarations inside this region can
    ''' be rewritten when the designer regenerates the class, so hand edits here may not last.
    ''' </summary>
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
#End Region
End Class
End Namespace
