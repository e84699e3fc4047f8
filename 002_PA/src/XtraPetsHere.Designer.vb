Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class XtraPetsHere
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.cellCustSurname = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellRunCode = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellPetName = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellBreedDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.logo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.cellSpecDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.lblTimestamp = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.param_date = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_animal = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_groupby = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_checked_out = New DevExpress.XtraReports.Parameters.Parameter()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellCustSurname, Me.cellRunCode, Me.cellPetName, Me.cellBreedDesc})
        Me.Detail.HeightF = 22.99999!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'cellCustSurname
        '
        Me.cellCustSurname.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCustSurname.LocationFloat = New DevExpress.Utils.PointFloat(102.0274!, 0.0!)
        Me.cellCustSurname.Name = "cellCustSurname"
        Me.cellCustSurname.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCustSurname.SizeF = New System.Drawing.SizeF(155.06!, 22.99999!)
        Me.cellCustSurname.StylePriority.UseFont = False
        Me.cellCustSurname.Text = "cellCustSurname"
        '
        'cellRunCode
        '
        Me.cellRunCode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellRunCode.LocationFloat = New DevExpress.Utils.PointFloat(1.041667!, 0.0!)
        Me.cellRunCode.Name = "cellRunCode"
        Me.cellRunCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellRunCode.SizeF = New System.Drawing.SizeF(100.9857!, 22.99999!)
        Me.cellRunCode.StylePriority.UseFont = False
        Me.cellRunCode.Text = "cellRunCode"
        '
        'cellPetName
        '
        Me.cellPetName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPetName.LocationFloat = New DevExpress.Utils.PointFloat(257.0875!, 0.0!)
        Me.cellPetName.Name = "cellPetName"
        Me.cellPetName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPetName.SizeF = New System.Drawing.SizeF(166.9191!, 22.99999!)
        Me.cellPetName.StylePriority.UseFont = False
        Me.cellPetName.Text = "cellPetName"
        '
        'cellBreedDesc
        '
        Me.cellBreedDesc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBreedDesc.LocationFloat = New DevExpress.Utils.PointFloat(424.0065!, 0.0!)
        Me.cellBreedDesc.Name = "cellBreedDesc"
        Me.cellBreedDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBreedDesc.SizeF = New System.Drawing.SizeF(304.9936!, 22.99999!)
        Me.cellBreedDesc.StylePriority.UseFont = False
        Me.cellBreedDesc.Text = "cellBreedDesc"
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 46.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 45.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1, Me.lblTitle, Me.logo})
        Me.PageHeader.Name = "PageHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 68.54166!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 0, 0, 0, 100.0!)
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(728.9999!, 17.08333!)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UsePadding = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell4, Me.XrTableCell2, Me.XrTableCell3})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Multiline = True
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrTableCell1.StylePriority.UsePadding = False
        Me.XrTableCell1.Tag = "run_code"
        Me.XrTableCell1.Text = "Run"
        Me.XrTableCell1.Weight = 0.30906799153066017R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Multiline = True
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.XrTableCell4.StylePriority.UsePadding = False
        Me.XrTableCell4.Tag = "cust_surname"
        Me.XrTableCell4.Text = "Customer"
        Me.XrTableCell4.Weight = 0.46971767896193495R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Tag = "pet_name"
        Me.XrTableCell2.Text = "Pet"
        Me.XrTableCell2.Weight = 0.505642045648774R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Tag = "breed_desc"
        Me.XrTableCell3.Text = "Breed (Colour)"
        Me.XrTableCell3.Weight = 0.92390561719196423R
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Silver
        Me.lblTitle.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 26.87499!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(729.0001!, 30.00001!)
        Me.lblTitle.StylePriority.UseBackColor = False
        Me.lblTitle.StylePriority.UseBorders = False
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Pets Here ..."
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'logo
        '
        Me.logo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 14.37499!)
        Me.logo.Name = "logo"
        Me.logo.SizeF = New System.Drawing.SizeF(728.9999!, 7.291667!)
        Me.logo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.AutoSize
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellSpecDesc})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.HeightF = 41.66667!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'cellSpecDesc
        '
        Me.cellSpecDesc.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.cellSpecDesc.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.00001!)
        Me.cellSpecDesc.Name = "cellSpecDesc"
        Me.cellSpecDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSpecDesc.SizeF = New System.Drawing.SizeF(213.5417!, 23.0!)
        Me.cellSpecDesc.StylePriority.UseFont = False
        Me.cellSpecDesc.Text = "cellSpecDesc"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.lblTimestamp})
        Me.PageFooter.HeightF = 30.83334!
        Me.PageFooter.Name = "PageFooter"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.Format = "Page {0} of {1}"
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(550.8751!, 10.00001!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(178.125!, 20.83333!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblTimestamp
        '
        Me.lblTimestamp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimestamp.Format = "{0:dd MMMM yyyy HH:mm}"
        Me.lblTimestamp.LocationFloat = New DevExpress.Utils.PointFloat(1.041667!, 10.00001!)
        Me.lblTimestamp.Name = "lblTimestamp"
        Me.lblTimestamp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTimestamp.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.lblTimestamp.SizeF = New System.Drawing.SizeF(178.125!, 20.83333!)
        Me.lblTimestamp.StylePriority.UseFont = False
        Me.lblTimestamp.StylePriority.UseTextAlignment = False
        Me.lblTimestamp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'param_date
        '
        Me.param_date.Description = "Date"
        Me.param_date.Name = "param_date"
        Me.param_date.Type = GetType(Date)
        Me.param_date.ValueInfo = "05/28/2017 17:41:06"
        '
        'param_animal
        '
        Me.param_animal.Description = "Animal"
        Me.param_animal.Name = "param_animal"
        '
        'param_groupby
        '
        Me.param_groupby.Description = "Group By"
        Me.param_groupby.Name = "param_groupby"
        '
        'param_checked_out
        '
        Me.param_checked_out.Description = "Include"
        Me.param_checked_out.Name = "param_checked_out"
        Me.param_checked_out.Type = GetType(Boolean)
        Me.param_checked_out.ValueInfo = "True"
        '
        'XtraPetsHere
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.GroupHeader1, Me.PageFooter})
        Me.Margins = New System.Drawing.Printing.Margins(49, 36, 46, 45)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.param_date, Me.param_animal, Me.param_groupby, Me.param_checked_out})
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "12.2"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents logo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents cellSpecDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellCustSurname As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellRunCode As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellPetName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBreedDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents lblTimestamp As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents param_date As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_animal As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_groupby As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_checked_out As DevExpress.XtraReports.Parameters.Parameter
End Class
End Namespace
