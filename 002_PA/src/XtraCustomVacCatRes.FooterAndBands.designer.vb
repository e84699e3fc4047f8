Namespace PA
Partial Class XtraCustomVacCatRes
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(XtraCustomVacCatRes))
        Me.kpm2.StylePriority.UseBackColor = False
        Me.kpm2.Weight = 0.12777759782094805R
        Me.kmnotes2.BackColor = System.Drawing.Color.Transparent
        Me.kmnotes2.Name = "kmnotes2"
        Me.kmnotes2.StylePriority.UseBackColor = False
        Me.kmnotes2.Text = " "
        Me.kmnotes2.Weight = 0.8000001591273715R
        Me.knotes2.BackColor = System.Drawing.Color.Transparent
        Me.knotes2.Name = "knotes2"
        Me.knotes2.StylePriority.UseBackColor = False
        Me.knotes2.Text = " "
        Me.knotes2.Weight = 0.95R
        Me.tabUnalloc.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.tabUnalloc.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.tabUnalloc.LocationFloat = New DevExpress.Utils.PointFloat(9.999561!, 897.7388!)
        Me.tabUnalloc.Name = "tabUnalloc"
        Me.tabUnalloc.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.tabUnalloc.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow50})
        Me.tabUnalloc.SizeF = New System.Drawing.SizeF(756.0!, 19.24589!)
        Me.tabUnalloc.StylePriority.UseBorders = False
        Me.tabUnalloc.StylePriority.UseFont = False
        Me.tabUnalloc.StylePriority.UsePadding = False
        Me.XrTableRow50.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellUnalloc, Me.XrTableCell67, Me.XrTableCell75, Me.XrTableCell76, Me.XrTableCell94, Me.XrTableCell95, Me.XrTableCell96, Me.XrTableCell103})
        Me.XrTableRow50.Name = "XrTableRow50"
        Me.XrTableRow50.Weight = 1.0R
        Me.cellUnalloc.BackColor = System.Drawing.Color.White
        Me.cellUnalloc.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellUnalloc.Multiline = True
        Me.cellUnalloc.Name = "cellUnalloc"
        Me.cellUnalloc.StylePriority.UseBackColor = False
        Me.cellUnalloc.StylePriority.UseBorders = False
        Me.cellUnalloc.Text = " "
        Me.cellUnalloc.Weight = 0.56666662597656252R
        Me.XrTableCell67.BackColor = System.Drawing.Color.White
        Me.XrTableCell67.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell67.Name = "XrTableCell67"
        Me.XrTableCell67.StylePriority.UseBackColor = False
        Me.XrTableCell67.StylePriority.UseBorders = False
        Me.XrTableCell67.Weight = 0.12698357694111169R
        Me.XrTableCell75.BackColor = System.Drawing.Color.White
        Me.XrTableCell75.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell75.Name = "XrTableCell75"
        Me.XrTableCell75.StylePriority.UseBackColor = False
        Me.XrTableCell75.StylePriority.UseBorders = False
        Me.XrTableCell75.Weight = 0.1269841805109902R
        Me.XrTableCell76.BackColor = System.Drawing.Color.White
        Me.XrTableCell76.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell76.Name = "XrTableCell76"
        Me.XrTableCell76.StylePriority.UseBackColor = False
        Me.XrTableCell76.StylePriority.UseBorders = False
        Me.XrTableCell76.Weight = 0.16894925168960812R
        Me.XrTableCell94.BackColor = System.Drawing.Color.White
        Me.XrTableCell94.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell94.Multiline = True
        Me.XrTableCell94.Name = "XrTableCell94"
        Me.XrTableCell94.StylePriority.UseBackColor = False
        Me.XrTableCell94.StylePriority.UseBorders = False
        Me.XrTableCell94.Weight = 0.13263897123790927R
        Me.XrTableCell95.BackColor = System.Drawing.Color.White
        Me.XrTableCell95.Name = "XrTableCell95"
        Me.XrTableCell95.StylePriority.UseBackColor = False
        Me.XrTableCell95.Weight = 0.12777796112544956R
        Me.XrTableCell96.BackColor = System.Drawing.Color.White
        Me.XrTableCell96.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell96.Name = "XrTableCell96"
        Me.XrTableCell96.StylePriority.UseBackColor = False
        Me.XrTableCell96.StylePriority.UseBorders = False
        Me.XrTableCell96.Weight = 0.79999943251836862R
        Me.XrTableCell103.BackColor = System.Drawing.Color.White
        Me.XrTableCell103.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell103.Multiline = True
        Me.XrTableCell103.Name = "XrTableCell103"
        Me.XrTableCell103.StylePriority.UseBackColor = False
        Me.XrTableCell103.StylePriority.UseBorders = False
        Me.XrTableCell103.Weight = 0.95R
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5})
        Me.PageFooter.HeightF = 30.83331!
        Me.PageFooter.Name = "PageFooter"
        Me.XrTable5.LocationFloat = New DevExpress.Utils.PointFloat(10.0008!, 9.999974!)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow25})
        Me.XrTable5.SizeF = New System.Drawing.SizeF(755.9987!, 20.83333!)
        Me.XrTableRow25.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell14, Me.XrTableCell22, Me.XrTableCell15, Me.XrTableCell19, Me.XrTableCell20})
        Me.XrTableRow25.Name = "XrTableRow25"
        Me.XrTableRow25.Weight = 1.0R
        Me.XrTableCell14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell14.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.StylePriority.UseBorders = False
        Me.XrTableCell14.StylePriority.UseFont = False
        Me.XrTableCell14.Text = "Signature"
        Me.XrTableCell14.Weight = 0.56666757896618381R
        Me.XrTableCell22.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell22.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.StylePriority.UseBorders = False
        Me.XrTableCell22.StylePriority.UseFont = False
        Me.XrTableCell22.StylePriority.UseTextAlignment = False
        Me.XrTableCell22.Text = "am"
        Me.XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell22.Weight = 0.18514973378212007R
        Me.XrTableCell15.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell15.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.StylePriority.UseBorders = False
        Me.XrTableCell15.StylePriority.UseFont = False
        Me.XrTableCell15.Weight = 0.90095963413721453R
        Me.XrTableCell19.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell19.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.StylePriority.UseBorders = False
        Me.XrTableCell19.StylePriority.UseFont = False
        Me.XrTableCell19.StylePriority.UseTextAlignment = False
        Me.XrTableCell19.Text = "pm"
        Me.XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell19.Weight = 0.22718231934471386R
        Me.XrTableCell20.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell20.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.StylePriority.UseBorders = False
        Me.XrTableCell20.StylePriority.UseFont = False
        Me.XrTableCell20.Weight = 1.1200407337697678R
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageFooter})
        Me.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Margins = New System.Drawing.Printing.Margins(30, 27, 50, 50)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.start_date})
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Scripts.OnAfterPrint = "XtraCustomVacationCatResort_AfterPrint"
        Me.Scripts.OnBeforePrint = "XtraCustomVacationCatResort_BeforePrint"
        Me.Scripts.OnParametersRequestBeforeShow = "XtraCustomVacationCatResort_ParametersRequestBeforeShow"
        Me.Scripts.OnParametersRequestSubmit = "XtraCustomVacationCatResort_ParametersRequestSubmit"
        Me.ScriptsSource = resources.GetString("$this.ScriptsSource")
        Me.Version = "12.2"
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabUnalloc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace
