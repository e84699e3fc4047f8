Namespace PA
Partial Class XtraCustomVacCatRes
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'XrTableCell24
        '
        Me.XrTableCell24.StylePriority.UseBorders = False
        Me.XrTableCell24.Text = " "
        Me.XrTableCell24.Weight = 0.060118966723245265R
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.StylePriority.UseFont = False
        Me.XrTableCell30.Text = "Daily check"
        Me.XrTableCell30.Weight = 0.4229196861168088R
        '
        'XrTableCell32
        '
        Me.XrTableCell32.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell32.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.StylePriority.UseBorders = False
        Me.XrTableCell32.StylePriority.UseFont = False
        Me.XrTableCell32.Text = "Meds / diets"
        Me.XrTableCell32.Weight = 1.0604132092059366R
        '
        'XrTableCell39
        '
        Me.XrTableCell39.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell39.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.StylePriority.UseBorders = False
        Me.XrTableCell39.StylePriority.UseFont = False
        Me.XrTableCell39.Text = "NOTES"
        Me.XrTableCell39.Weight = 0.9500004787006919R
        '
        'XrTableRow16
        '
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell41, Me.XrTableCell42, Me.XrTableCell48, Me.XrTableCell50, Me.XrTableCell51, Me.XrTableCell60, Me.XrTableCell33, Me.XrTableCell66, Me.XrTableCell68})
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.Weight = 1.0R
        '
        'XrTableCell41
        '
        Me.XrTableCell41.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.StylePriority.UseBorders = False
        Me.XrTableCell41.Weight = 0.5065477198040674R
        '
        'XrTableCell42
        '
        Me.XrTableCell42.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.StylePriority.UseBorders = False
        Me.XrTableCell42.Text = " "
        Me.XrTableCell42.Weight = 0.06011890617249502R
        '
        'XrTableCell48
        '
        Me.XrTableCell48.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell48.Name = "XrTableCell48"
        Me.XrTableCell48.StylePriority.UseFont = False
        Me.XrTableCell48.Text = "poo"
        Me.XrTableCell48.Weight = 0.12698398687228635R
        '
        'XrTableCell50
        '
        Me.XrTableCell50.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell50.Name = "XrTableCell50"
        Me.XrTableCell50.StylePriority.UseFont = False
        Me.XrTableCell50.Text = "wee"
        Me.XrTableCell50.Weight = 0.12698416755567624R
        '
        'XrTableCell51
        '
        Me.XrTableCell51.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell51.Name = "XrTableCell51"
        Me.XrTableCell51.StylePriority.UseFont = False
        Me.XrTableCell51.Text = "diet"
        Me.XrTableCell51.Weight = 0.16895146007748418R
        '
        'XrTableCell60
        '
        Me.XrTableCell60.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell60.Name = "XrTableCell60"
        Me.XrTableCell60.StylePriority.UseFont = False
        Me.XrTableCell60.Text = "am"
        Me.XrTableCell60.Weight = 0.13263918295470767R
        '
        'XrTableCell33
        '
        Me.XrTableCell33.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.StylePriority.UseFont = False
        Me.XrTableCell33.Text = "pm"
        Me.XrTableCell33.Weight = 0.1277776816321691R
        '
        'XrTableCell66
        '
        Me.XrTableCell66.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell66.Name = "XrTableCell66"
        Me.XrTableCell66.StylePriority.UseFont = False
        Me.XrTableCell66.Weight = 0.7999968949311138R
        '
        'XrTableCell68
        '
        Me.XrTableCell68.Name = "XrTableCell68"
        Me.XrTableCell68.Weight = 0.95R
        '
        'XrTableRow17
        '
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell69, Me.rname1, Me.XrTableCell77, Me.XrTableCell78, Me.XrTableCell84, Me.ram1, Me.rpm1, Me.rmnotes1, Me.rnotes1})
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.Weight = 1.0R
        '
        'XrTableCell69
        '
        Me.XrTableCell69.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell69.Multiline = True
        Me.XrTableCell69.Name = "XrTableCell69"
        Me.XrTableCell69.StylePriority.UseBackColor = False
        Me.XrTableCell69.Text = "1"
        Me.XrTableCell69.Weight = 0.1262566363016764R
        '
        'rname1
        '
        Me.rname1.BackColor = System.Drawing.Color.Transparent
        Me.rname1.Multiline = True
        Me.rname1.Name = "rname1"
        Me.rname1.StylePriority.UseBackColor = False
        Me.rname1.Text = " "
        Me.rname1.Weight = 0.4404099896748861R
        '
        'XrTableCell77
        '
        Me.XrTableCell77.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell77.Name = "XrTableCell77"
        Me.XrTableCell77.StylePriority.UseBackColor = False
        Me.XrTableCell77.Weight = 0.1269840479074426R
        '
        'XrTableCell78
        '
        Me.XrTableCell78.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell78.Name = "XrTableCell78"
        Me.XrTableCell78.StylePriority.UseBackColor = False
        Me.XrTableCell78.Weight = 0.12698410652051997R
        '
        'XrTableCell84
        '
        Me.XrTableCell84.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell84.Name = "XrTableCell84"
        Me.XrTableCell84.StylePriority.UseBackColor = False
        Me.XrTableCell84.Weight = 0.16895146007748418R
        '
        'ram1
        '
        Me.ram1.BackColor = System.Drawing.Color.Transparent
        Me.ram1.Multiline = True
        Me.ram1.Name = "ram1"
        Me.ram1.StylePriority.UseBackColor = False
        Me.ram1.Weight = 0.13263906185322671R
        '
        'rpm1
        '
        Me.rpm1.BackColor = System.Drawing.Color.Transparent
        Me.rpm1.BorderColor = System.Drawing.Color.Black
        Me.rpm1.Name = "rpm1"
        Me.rpm1.StylePriority.UseBackColor = False
        Me.rpm1.StylePriority.UseBorderColor = False
        Me.rpm1.Weight = 0.1277776792639689R
        '
        'rmnotes1
        '
        Me.rmnotes1.BackColor = System.Drawing.Color.Transparent
        Me.rmnotes1.Name = "rmnotes1"
        Me.rmnotes1.StylePriority.UseBackColor = False
        Me.rmnotes1.Weight = 0.799997018400795R
        '
        'rnotes1
        '
        Me.rnotes1.BackColor = System.Drawing.Color.Transparent
        Me.rnotes1.Multiline = True
        Me.rnotes1.Name = "rnotes1"
        Me.rnotes1.StylePriority.UseBackColor = False
        Me.rnotes1.Weight = 0.95R
        '
        'XrTableRow18
        '
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell102, Me.rname2, Me.XrTableCell105, Me.XrTableCell111, Me.XrTableCell113, Me.ram2, Me.rpm2, Me.rmnotes2, Me.rnotes2})
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Weight = 1.0R
        '
        'XrTableCell102
        '
        Me.XrTableCell102.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell102.Name = "XrTableCell102"
        Me.XrTableCell102.StylePriority.UseBackColor = False
        Me.XrTableCell102.Text = "2"
        Me.XrTableCell102.Weight = 0.12625667414589534R
        '
        'rname2
        '
        Me.rname2.BackColor = System.Drawing.Color.Transparent
        Me.rname2.Multiline = True
        Me.rname2.Name = "rname2"
        Me.rname2.StylePriority.UseBackColor = False
        Me.rname2.Text = " "
        Me.rname2.Weight = 0.4404099518306671R
        '
        'XrTableCell105
        '
        Me.XrTableCell105.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell105.Name = "XrTableCell105"
        Me.XrTableCell105.StylePriority.UseBackColor = False
        Me.XrTableCell105.Text = " "
        Me.XrTableCell105.Weight = 0.1269840479074426R
        '
        'XrTableCell111
        '
        Me.XrTableCell111.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell111.Name = "XrTableCell111"
        Me.XrTableCell111.StylePriority.UseBackColor = False
        Me.XrTableCell111.Text = " "
        Me.XrTableCell111.Weight = 0.12698416707126045R
        '
        'XrTableCell113
        '
        Me.XrTableCell113.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell113.Name = "XrTableCell113"
        Me.XrTableCell113.StylePriority.UseBackColor = False
        Me.XrTableCell113.Text = " "
        Me.XrTableCell113.Weight = 0.1689514600774843R
        '
        'ram2
        '
        Me.ram2.BackColor = System.Drawing.Color.Transparent
        Me.ram2.Name = "ram2"
        Me.ram2.StylePriority.UseBackColor = False
        Me.ram2.Text = " "
        Me.ram2.Weight = 0.13263906185322671R
        '
        'rpm2
        '
        Me.rpm2.BackColor = System.Drawing.Color.Transparent
        Me.rpm2.BorderColor = System.Drawing.Color.Black
        Me.rpm2.Name = "rpm2"
        Me.rpm2.StylePriority.UseBackColor = False
        Me.rpm2.StylePriority.UseBorderColor = False
        Me.rpm2.Weight = 0.12777791624611473R
        '
        'rmnotes2
        '
        Me.rmnotes2.BackColor = System.Drawing.Color.Transparent
        Me.rmnotes2.Name = "rmnotes2"
        Me.rmnotes2.StylePriority.UseBackColor = False
        Me.rmnotes2.Text = " "
        Me.rmnotes2.Weight = 0.7999967208679089R
        '
        'rnotes2
        '
        Me.rnotes2.BackColor = System.Drawing.Color.Transparent
        Me.rnotes2.Name = "rnotes2"
        Me.rnotes2.StylePriority.UseBackColor = False
        Me.rnotes2.Text = " "
        Me.rnotes2.Weight = 0.95R
        '
        'XrTableRow20
        '
        Me.XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell135, Me.rname4, Me.XrTableCell137, Me.XrTableCell138, Me.XrTableCell139, Me.ram4, Me.rpm4, Me.rmnotes4, Me.rnotes4})
        Me.XrTableRow20.Name = "XrTableRow20"
        Me.XrTableRow20.Weight = 1.0R
        '
        'XrTableCell135
        '
        Me.XrTableCell135.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell135.Name = "XrTableCell135"
        Me.XrTableCell135.StylePriority.UseBackColor = False
        Me.XrTableCell135.Text = "4"
        Me.XrTableCell135.Weight = 0.12625667414589534R
        '
        'rname4
        '
        Me.rname4.BackColor = System.Drawing.Color.Transparent
        Me.rname4.Multiline = True
        Me.rname4.Name = "rname4"
        Me.rname4.StylePriority.UseBackColor = False
        Me.rname4.Text = " "
        Me.rname4.Weight = 0.4404099518306671R
        '
        'XrTableCell137
        '
        Me.XrTableCell137.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell137.Name = "XrTableCell137"
        Me.XrTableCell137.StylePriority.UseBackColor = False
        Me.XrTableCell137.Text = " "
        Me.XrTableCell137.Weight = 0.1269840479074426R
        '
        'XrTableCell138
        '
        Me.XrTableCell138.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell138.Name = "XrTableCell138"
        Me.XrTableCell138.StylePriority.UseBackColor = False
        Me.XrTableCell138.Text = " "
        Me.XrTableCell138.Weight = 0.12698416707126045R
        '
        'XrTableCell139
        '
        Me.XrTableCell139.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell139.Name = "XrTableCell139"
        Me.XrTableCell139.StylePriority.UseBackColor = False
        Me.XrTableCell139.Text = " "
        Me.XrTableCell139.Weight = 0.1689514600774843R
        '
        'ram4
        '
        Me.ram4.BackColor = System.Drawing.Color.Transparent
        Me.ram4.Name = "ram4"
        Me.ram4.StylePriority.UseBackColor = False
        Me.ram4.Text = " "
        Me.ram4.Weight = 0.13263906185322671R
        '
        'rpm4
        '
        Me.rpm4.BackColor = System.Drawing.Color.Transparent
        Me.rpm4.Name = "rpm4"
        Me.rpm4.StylePriority.UseBackColor = False
        Me.rpm4.Weight = 0.12777791624611473R
        '
        'rmnotes4
        '
        Me.rmnotes4.BackColor = System.Drawing.Color.Transparent
        Me.rmnotes4.Name = "rmnotes4"
        Me.rmnotes4.StylePriority.UseBackColor = False
        Me.rmnotes4.Text = " "
        Me.rmnotes4.Weight = 0.7999967208679089R
        '
        'rnotes4
        '
        Me.rnotes4.BackColor = System.Drawing.Color.Transparent
        Me.rnotes4.Name = "rnotes4"
        Me.rnotes4.StylePriority.UseBackColor = False
        Me.rnotes4.Text = " "
        Me.rnotes4.Weight = 0.95R
        '
        'XrTableRow22
        '
        Me.XrTableRow22.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell155, Me.rname6, Me.XrTableCell157, Me.XrTableCell158, Me.XrTableCell159, Me.ram6, Me.rpm6, Me.rmnotes6, Me.rnotes6})
        Me.XrTableRow22.Name = "XrTableRow22"
        Me.XrTableRow22.Weight = 1.0R
        '
        'XrTableCell155
        '
        Me.XrTableCell155.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell155.Name = "XrTableCell155"
        Me.XrTableCell155.StylePriority.UseBackColor = False
        Me.XrTableCell155.Text = "6"
        Me.XrTableCell155.Weight = 0.12625667414589534R
        '
        'rname6
        '
        Me.rname6.BackColor = System.Drawing.Color.Transparent
        Me.rname6.Multiline = True
        Me.rname6.Name = "rname6"
        Me.rname6.StylePriority.UseBackColor = False
        Me.rname6.Text = " "
        Me.rname6.Weight = 0.4404099518306671R
        '
        'XrTableCell157
        '
        Me.XrTableCell157.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell157.Name = "XrTableCell157"
        Me.XrTableCell157.StylePriority.UseBackColor = False
        Me.XrTableCell157.Text = " "
        Me.XrTableCell157.Weight = 0.1269840479074426R
        '
        'XrTableCell158
        '
        Me.XrTableCell158.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell158.Name = "XrTableCell158"
        Me.XrTableCell158.StylePriority.UseBackColor = False
        Me.XrTableCell158.Text = " "
        Me.XrTableCell158.Weight = 0.12698416707126045R
        '
        'XrTableCell159
        '
        Me.XrTableCell159.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell159.Name = "XrTableCell159"
        Me.XrTableCell159.StylePriority.UseBackColor = False
        Me.XrTableCell159.Text = " "
        Me.XrTableCell159.Weight = 0.1689514600774843R
        '
        'ram6
        '
        Me.ram6.BackColor = System.Drawing.Color.Transparent
        Me.ram6.Name = "ram6"
        Me.ram6.StylePriority.UseBackColor = False
        Me.ram6.Text = " "
        Me.ram6.Weight = 0.13263906185322671R
        '
        'rpm6
        '
        Me.rpm6.BackColor = System.Drawing.Color.Transparent
        Me.rpm6.BorderColor = System.Drawing.Color.Black
        Me.rpm6.Name = "rpm6"
        Me.rpm6.StylePriority.UseBackColor = False
        Me.rpm6.StylePriority.UseBorderColor = False
        Me.rpm6.Weight = 0.12777791624611473R
        '
        'rmnotes6
        '
        Me.rmnotes6.BackColor = System.Drawing.Color.Transparent
        Me.rmnotes6.Name = "rmnotes6"
        Me.rmnotes6.StylePriority.UseBackColor = False
        Me.rmnotes6.Text = " "
        Me.rmnotes6.Weight = 0.7999967208679089R
        '
        'rnotes6
        '
        Me.rnotes6.BackColor = System.Drawing.Color.Transparent
        Me.rnotes6.Name = "rnotes6"
        Me.rnotes6.StylePriority.UseBackColor = False
        Me.rnotes6.Text = " "
        Me.rnotes6.Weight = 0.95R
        '
        'XrTableRow23
        '
        Me.XrTableRow23.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell165, Me.rname7, Me.XrTableCell167, Me.XrTableCell168, Me.XrTableCell169, Me.ram7, Me.rpm7, Me.rmnotes7, Me.rnotes7})
        Me.XrTableRow23.Name = "XrTableRow23"
        Me.XrTableRow23.Weight = 1.0R
        '
        'XrTableCell165
        '
        Me.XrTableCell165.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell165.Name = "XrTableCell165"
        Me.XrTableCell165.StylePriority.UseBackColor = False
        Me.XrTableCell165.Text = "7"
        Me.XrTableCell165.Weight = 0.12625667414589534R
        '
        'rname7
        '
        Me.rname7.BackColor = System.Drawing.Color.Transparent
        Me.rname7.Multiline = True
        Me.rname7.Name = "rname7"
        Me.rname7.StylePriority.UseBackColor = False
        Me.rname7.Text = " "
        Me.rname7.Weight = 0.4404099518306671R
        '
        'XrTableCell167
        '
        Me.XrTableCell167.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell167.Name = "XrTableCell167"
        Me.XrTableCell167.StylePriority.UseBackColor = False
        Me.XrTableCell167.Text = " "
        Me.XrTableCell167.Weight = 0.1269840479074426R
        '
        'XrTableCell168
        '
        Me.XrTableCell168.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell168.Name = "XrTableCell168"
        Me.XrTableCell168.StylePriority.UseBackColor = False
        Me.XrTableCell168.Text = " "
        Me.XrTableCell168.Weight = 0.12698416707126045R
        '
        'XrTableCell169
        '
        Me.XrTableCell169.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell169.Name = "XrTableCell169"
        Me.XrTableCell169.StylePriority.UseBackColor = False
        Me.XrTableCell169.Text = " "
        Me.XrTableCell169.Weight = 0.1689514600774843R
        '
        'ram7
        '
        Me.ram7.BackColor = System.Drawing.Color.Transparent
        Me.ram7.Name = "ram7"
        Me.ram7.StylePriority.UseBackColor = False
        Me.ram7.Text = " "
        Me.ram7.Weight = 0.13263906185322671R
        '
        'rpm7
        '
        Me.rpm7.BackColor = System.Drawing.Color.Transparent
        Me.rpm7.BorderColor = System.Drawing.Color.Black
        Me.rpm7.Name = "rpm7"
        Me.rpm7.StylePriority.UseBackColor = False
        Me.rpm7.StylePriority.UseBorderColor = False
        Me.rpm7.Weight = 0.12777791624611473R
        '
        'rmnotes7
        '
        Me.rmnotes7.BackColor = System.Drawing.Color.Transparent
        Me.rmnotes7.Name = "rmnotes7"
        Me.rmnotes7.StylePriority.UseBackColor = False
        Me.rmnotes7.Text = " "
        Me.rmnotes7.Weight = 0.7999967208679089R
        '
        'rnotes7
        '
        Me.rnotes7.BackColor = System.Drawing.Color.Transparent
        Me.rnotes7.Name = "rnotes7"
        Me.rnotes7.StylePriority.UseBackColor = False
        Me.rnotes7.Text = " "
        Me.rnotes7.Weight = 0.95R
        '
        'XrTableRow24
        '
        Me.XrTableRow24.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell175, Me.rname8, Me.XrTableCell177, Me.XrTableCell178, Me.XrTableCell179, Me.ram8, Me.rpm8, Me.rmnotes8, Me.rnotes8})
        Me.XrTableRow24.Name = "XrTableRow24"
        Me.XrTableRow24.Weight = 1.0R
        '
        'XrTableCell175
        '
        Me.XrTableCell175.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell175.Name = "XrTableCell175"
        Me.XrTableCell175.StylePriority.UseBackColor = False
        Me.XrTableCell175.Text = "8"
        Me.XrTableCell175.Weight = 0.12625667414589534R
        '
        'rname8
        '
        Me.rname8.BackColor = System.Drawing.Color.Transparent
        Me.rname8.Multiline = True
        Me.rname8.Name = "rname8"
        Me.rname8.StylePriority.UseBackColor = False
        Me.rname8.Text = " "
        Me.rname8.Weight = 0.4404099518306671R
        '
        'XrTableCell177
        '
        Me.XrTableCell177.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell177.Name = "XrTableCell177"
        Me.XrTableCell177.StylePriority.UseBackColor = False
        Me.XrTableCell177.Text = " "
        Me.XrTableCell177.Weight = 0.1269840479074426R
        '
        'XrTableCell178
        '
        Me.XrTableCell178.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell178.Name = "XrTableCell178"
        Me.XrTableCell178.StylePriority.UseBackColor = False
        Me.XrTableCell178.Text = " "
        Me.XrTableCell178.Weight = 0.12698416707126045R
        '
        'XrTableCell179
        '
        Me.XrTableCell179.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell179.Name = "XrTableCell179"
        Me.XrTableCell179.StylePriority.UseBackColor = False
        Me.XrTableCell179.Text = " "
        Me.XrTableCell179.Weight = 0.1689514600774843R
        '
        'ram8
        '
        Me.ram8.BackColor = System.Drawing.Color.Transparent
        Me.ram8.Name = "ram8"
        Me.ram8.StylePriority.UseBackColor = False
        Me.ram8.Text = " "
        Me.ram8.Weight = 0.13263906185322671R
        '
        'rpm8
        '
        Me.rpm8.BackColor = System.Drawing.Color.Transparent
        Me.rpm8.Name = "rpm8"
        Me.rpm8.StylePriority.UseBackColor = False
        Me.rpm8.Weight = 0.12777791624611473R
        '
        'rmnotes8
        '
        Me.rmnotes8.BackColor = System.Drawing.Color.Transparent
        Me.rmnotes8.Name = "rmnotes8"
        Me.rmnotes8.StylePriority.UseBackColor = False
        Me.rmnotes8.Text = " "
        Me.rmnotes8.Weight = 0.7999967208679089R
        '
        'rnotes8
        '
        Me.rnotes8.BackColor = System.Drawing.Color.Transparent
        Me.rnotes8.Name = "rnotes8"
        Me.rnotes8.StylePriority.UseBackColor = False
        Me.rnotes8.Text = " "
        Me.rnotes8.Weight = 0.95R
        '
        'lblDate
        '
        Me.lblDate.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.lblDate.LocationFloat = New DevExpress.Utils.PointFloat(553.5004!, 9.999974!)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDate.SizeF = New System.Drawing.SizeF(212.4999!, 15.625!)
        Me.lblDate.StylePriority.UseFont = False
        Me.lblDate.StylePriority.UseTextAlignment = False
        Me.lblDate.Text = "lblDate"
        Me.lblDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTable1
        '
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(10.0008!, 108.6552!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2, Me.XrTableRow3, Me.XrTableRow4, Me.XrTableRow5, Me.XrTableRow6, Me.XrTableRow7, Me.XrTableRow8, Me.XrTableRow9, Me.XrTableRow10, Me.XrTableRow11, Me.XrTableRow12, Me.XrTableRow13, Me.XrTableRow14})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(756.0!, 269.4445!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UsePadding = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4, Me.XrTableCell1, Me.XrTableCell9, Me.XrTableCell2, Me.XrTableCell3})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.StylePriority.UseBorders = False
        Me.XrTableCell4.StylePriority.UseFont = False
        Me.XrTableCell4.Text = "DELUXE"
        Me.XrTableCell4.Weight = 0.5065476592533172R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.Text = " "
        Me.XrTableCell1.Weight = 0.060118966723245265R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.StylePriority.UseFont = False
        Me.XrTableCell9.Text = "Daily check"
        Me.XrTableCell9.Weight = 0.4229168284582711R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.StylePriority.UseFont = False
        Me.XrTableCell2.Text = "Meds / diets"
        Me.XrTableCell2.Weight = 1.0604166844685872R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.StylePriority.UseFont = False
        Me.XrTableCell3.Text = "NOTES"
        Me.XrTableCell3.Weight = 0.949999861096579R
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell10, Me.XrTableCell21, Me.XrTableCell11, Me.XrTableCell12, Me.XrTableCell13, Me.XrTableCell16, Me.XrTableCell6, Me.XrTableCell17, Me.XrTableCell18})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.Weight = 0.5065477198040674R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.StylePriority.UseBorders = False
        Me.XrTableCell21.Text = " "
        Me.XrTableCell21.Weight = 0.06011890617249502R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.StylePriority.UseFont = False
        Me.XrTableCell11.Text = "poo"
        Me.XrTableCell11.Weight = 0.1269841289823017R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.StylePriority.UseFont = False
        Me.XrTableCell12.Text = "wee"
        Me.XrTableCell12.Weight = 0.12698412801348977R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.StylePriority.UseFont = False
        Me.XrTableCell13.Text = "diet"
        Me.XrTableCell13.Weight = 0.16894870673285595R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.StylePriority.UseFont = False
        Me.XrTableCell16.Text = "am"
        Me.XrTableCell16.Weight = 0.13263871389722065R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.StylePriority.UseFont = False
        Me.XrTableCell6.Text = "pm"
        Me.XrTableCell6.Weight = 0.12777759782094805R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.StylePriority.UseFont = False
        Me.XrTableCell17.Weight = 0.8000000985766214R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Weight = 0.95R
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.dpet1, Me.dname1, Me.XrTableCell5, Me.XrTableCell7, Me.XrTableCell8, Me.dam1, Me.dpm1, Me.dmnotes1, Me.dnotes1})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'dpet1
        '
        Me.dpet1.BackColor = System.Drawing.Color.Transparent
        Me.dpet1.Multiline = True
        Me.dpet1.Name = "dpet1"
        Me.dpet1.StylePriority.UseBackColor = False
        Me.dpet1.Text = "1"
        Me.dpet1.Weight = 0.1262566363016764R
        '
        'dname1
        '
        Me.dname1.BackColor = System.Drawing.Color.Transparent
        Me.dname1.Multiline = True
        Me.dname1.Name = "dname1"
        Me.dname1.StylePriority.UseBackColor = False
        Me.dname1.Text = " "
        Me.dname1.Weight = 0.4404099896748861R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.StylePriority.UseBackColor = False
        Me.XrTableCell5.Weight = 0.12698412189786396R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.StylePriority.UseBackColor = False
        Me.XrTableCell7.Weight = 0.12698418051099017R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.StylePriority.UseBackColor = False
        Me.XrTableCell8.Weight = 0.1689484645298549R
        '
        'dam1
        '
        Me.dam1.BackColor = System.Drawing.Color.Transparent
        Me.dam1.Multiline = True
        Me.dam1.Name = "dam1"
        Me.dam1.StylePriority.UseBackColor = False
        Me.dam1.Weight = 0.13263897123790924R
        '
        'dpm1
        '
        Me.dpm1.BackColor = System.Drawing.Color.Transparent
        Me.dpm1.Name = "dpm1"
        Me.dpm1.StylePriority.UseBackColor = False
        Me.dpm1.Weight = 0.12777771892244855R
        '
        'dmnotes1
        '
        Me.dmnotes1.BackColor = System.Drawing.Color.Transparent
        Me.dmnotes1.Name = "dmnotes1"
        Me.dmnotes1.StylePriority.UseBackColor = False
        Me.dmnotes1.Weight = 0.7999999169243706R
        '
        'dnotes1
        '
        Me.dnotes1.BackColor = System.Drawing.Color.Transparent
        Me.dnotes1.Multiline = True
        Me.dnotes1.Name = "dnotes1"
        Me.dnotes1.StylePriority.UseBackColor = False
        Me.dnotes1.Weight = 0.95R
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.dpet2, Me.dname2, Me.XrTableCell25, Me.XrTableCell26, Me.XrTableCell27, Me.dam2, Me.dpm2, Me.dmnotes2, Me.dnotes2})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'dpet2
        '
        Me.dpet2.BackColor = System.Drawing.Color.Transparent
        Me.dpet2.Name = "dpet2"
        Me.dpet2.StylePriority.UseBackColor = False
        Me.dpet2.Text = "2"
        Me.dpet2.Weight = 0.12625667414589534R
        '
        'dname2
        '
        Me.dname2.BackColor = System.Drawing.Color.Transparent
        Me.dname2.Multiline = True
        Me.dname2.Name = "dname2"
        Me.dname2.StylePriority.UseBackColor = False
        Me.dname2.Text = " "
        Me.dname2.Weight = 0.4404099518306671R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.StylePriority.UseBackColor = False
        Me.XrTableCell25.Text = " "
        Me.XrTableCell25.Weight = 0.12698412189786396R
        '
        'XrTableCell26
        '
        Me.XrTableCell26.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.StylePriority.UseBackColor = False
        Me.XrTableCell26.Text = " "
        Me.XrTableCell26.Weight = 0.12698418051099017R
        '
        'XrTableCell27
        '
        Me.XrTableCell27.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.StylePriority.UseBackColor = False
        Me.XrTableCell27.Text = " "
        Me.XrTableCell27.Weight = 0.1689484645298549R
        '
        'dam2
        '
        Me.dam2.BackColor = System.Drawing.Color.Transparent
        Me.dam2.Name = "dam2"
        Me.dam2.StylePriority.UseBackColor = False
        Me.dam2.Text = " "
        Me.dam2.Weight = 0.13263897123790924R
        '
        'dpm2
        '
        Me.dpm2.BackColor = System.Drawing.Color.Transparent
        Me.dpm2.Name = "dpm2"
        Me.dpm2.StylePriority.UseBackColor = False
        Me.dpm2.Weight = 0.12777771892244855R
        '
        'dmnotes2
        '
        Me.dmnotes2.BackColor = System.Drawing.Color.Transparent
        Me.dmnotes2.Name = "dmnotes2"
        Me.dmnotes2.StylePriority.UseBackColor = False
        Me.dmnotes2.Text = " "
        Me.dmnotes2.Weight = 0.7999999169243706R
        '
        'dnotes2
        '
        Me.dnotes2.BackColor = System.Drawing.Color.Transparent
        Me.dnotes2.Name = "dnotes2"
        Me.dnotes2.StylePriority.UseBackColor = False
        Me.dnotes2.Text = " "
        Me.dnotes2.Weight = 0.95R
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.dpet3, Me.dname3, Me.XrTableCell34, Me.XrTableCell35, Me.XrTableCell36, Me.dam3, Me.dpm3, Me.dmnotes3, Me.dnotes3})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 1.0R
        '
        'dpet3
        '
        Me.dpet3.BackColor = System.Drawing.Color.Transparent
        Me.dpet3.Name = "dpet3"
        Me.dpet3.StylePriority.UseBackColor = False
        Me.dpet3.Text = "3"
        Me.dpet3.Weight = 0.12625667414589534R
        '
        'dname3
        '
        Me.dname3.BackColor = System.Drawing.Color.Transparent
        Me.dname3.Multiline = True
        Me.dname3.Name = "dname3"
        Me.dname3.StylePriority.UseBackColor = False
        Me.dname3.Text = " "
        Me.dname3.Weight = 0.4404099518306671R
        '
        'XrTableCell34
        '
        Me.XrTableCell34.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.StylePriority.UseBackColor = False
        Me.XrTableCell34.Text = " "
        Me.XrTableCell34.Weight = 0.12698412189786396R
        '
        'XrTableCell35
        '
        Me.XrTableCell35.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.StylePriority.UseBackColor = False
        Me.XrTableCell35.Text = " "
        Me.XrTableCell35.Weight = 0.12698418051099017R
        '
        'XrTableCell36
        '
        Me.XrTableCell36.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.StylePriority.UseBackColor = False
        Me.XrTableCell36.Text = " "
        Me.XrTableCell36.Weight = 0.1689484645298549R
        '
        'dam3
        '
        Me.dam3.BackColor = System.Drawing.Color.Transparent
        Me.dam3.Name = "dam3"
        Me.dam3.StylePriority.UseBackColor = False
        Me.dam3.Text = " "
        Me.dam3.Weight = 0.13263897123790924R
        '
        'dpm3
        '
        Me.dpm3.BackColor = System.Drawing.Color.Transparent
        Me.dpm3.Name = "dpm3"
        Me.dpm3.StylePriority.UseBackColor = False
        Me.dpm3.Weight = 0.12777771892244855R
        '
        'dmnotes3
        '
        Me.dmnotes3.BackColor = System.Drawing.Color.Transparent
        Me.dmnotes3.Name = "dmnotes3"
        Me.dmnotes3.StylePriority.UseBackColor = False
        Me.dmnotes3.Text = " "
        Me.dmnotes3.Weight = 0.7999999169243706R
        '
        'dnotes3
        '
        Me.dnotes3.BackColor = System.Drawing.Color.Transparent
        Me.dnotes3.Name = "dnotes3"
        Me.dnotes3.StylePriority.UseBackColor = False
        Me.dnotes3.Text = " "
        Me.dnotes3.Weight = 0.95R
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.dpet4, Me.dname4, Me.XrTableCell43, Me.XrTableCell44, Me.XrTableCell45, Me.dam4, Me.dpm4, Me.dmnotes4, Me.dnotes4})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 1.0R
        '
        'dpet4
        '
        Me.dpet4.BackColor = System.Drawing.Color.Transparent
        Me.dpet4.Name = "dpet4"
        Me.dpet4.StylePriority.UseBackColor = False
        Me.dpet4.Text = "4"
        Me.dpet4.Weight = 0.12625667414589534R
        '
        'dname4
        '
        Me.dname4.BackColor = System.Drawing.Color.Transparent
        Me.dname4.Multiline = True
        Me.dname4.Name = "dname4"
        Me.dname4.StylePriority.UseBackColor = False
        Me.dname4.Text = " "
        Me.dname4.Weight = 0.4404099518306671R
        '
        'XrTableCell43
        '
        Me.XrTableCell43.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.StylePriority.UseBackColor = False
        Me.XrTableCell43.Text = " "
        Me.XrTableCell43.Weight = 0.12698412189786396R
        '
        'XrTableCell44
        '
        Me.XrTableCell44.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell44.Name = "XrTableCell44"
        Me.XrTableCell44.StylePriority.UseBackColor = False
        Me.XrTableCell44.Text = " "
        Me.XrTableCell44.Weight = 0.12698418051099017R
        '
        'XrTableCell45
        '
        Me.XrTableCell45.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell45.Name = "XrTableCell45"
        Me.XrTableCell45.StylePriority.UseBackColor = False
        Me.XrTableCell45.Text = " "
        Me.XrTableCell45.Weight = 0.1689484645298549R
        '
        'dam4
        '
        Me.dam4.BackColor = System.Drawing.Color.Transparent
        Me.dam4.Name = "dam4"
        Me.dam4.StylePriority.UseBackColor = False
        Me.dam4.Text = " "
        Me.dam4.Weight = 0.13263897123790924R
    End Sub

End Class
End Namespace
