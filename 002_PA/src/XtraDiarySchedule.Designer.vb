Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraDiarySchedule
    Inherits DevExpress.XtraReports.UI.XtraReport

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
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.cellDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellTime = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellBreedDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellSpecDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellPetName = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellCustomer = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.logo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.lblTimestamp = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.cellResDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.calc_name = New DevExpress.XtraReports.UI.CalculatedField()
        Me.calc_time = New DevExpress.XtraReports.UI.CalculatedField()
        Me.param_date = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_bk_type = New DevExpress.XtraReports.Parameters.Parameter()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellDesc, Me.cellTime, Me.cellBreedDesc, Me.cellSpecDesc, Me.cellPetName, Me.cellCustomer})
        Me.Detail.HeightF = 50.16664!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'cellDesc
        '
        Me.cellDesc.CanShrink = True
        Me.cellDesc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellDesc.LocationFloat = New DevExpress.Utils.PointFloat(138.5417!, 22.99999!)
        Me.cellDesc.Multiline = True
        Me.cellDesc.Name = "cellDesc"
        Me.cellDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDesc.SizeF = New System.Drawing.SizeF(511.4583!, 22.99999!)
        Me.cellDesc.StylePriority.UseFont = False
        Me.cellDesc.Text = "cellDesc"
        '
        'cellTime
        '
        Me.cellTime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTime.LocationFloat = New DevExpress.Utils.PointFloat(541.6666!, 0!)
        Me.cellTime.Name = "cellTime"
        Me.cellTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTime.SizeF = New System.Drawing.SizeF(108.3334!, 22.99999!)
        Me.cellTime.StylePriority.UseFont = False
        Me.cellTime.StylePriority.UseTextAlignment = False
        Me.cellTime.Text = "cellTime"
        Me.cellTime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'cellBreedDesc
        '
        Me.cellBreedDesc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBreedDesc.LocationFloat = New DevExpress.Utils.PointFloat(366.6666!, 0!)
        Me.cellBreedDesc.Name = "cellBreedDesc"
        Me.cellBreedDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBreedDesc.SizeF = New System.Drawing.SizeF(175.0!, 22.99999!)
        Me.cellBreedDesc.StylePriority.UseFont = False
        Me.cellBreedDesc.Text = "cellBreedDesc"
        '
        'cellSpecDesc
        '
        Me.cellSpecDesc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSpecDesc.LocationFloat = New DevExpress.Utils.PointFloat(266.6666!, 0!)
        Me.cellSpecDesc.Name = "cellSpecDesc"
        Me.cellSpecDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSpecDesc.SizeF = New System.Drawing.SizeF(100.0!, 23.0!)
        Me.cellSpecDesc.StylePriority.UseFont = False
        Me.cellSpecDesc.Text = "cellSpecDesc"
        '
        'cellPetName
        '
        Me.cellPetName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPetName.LocationFloat = New DevExpress.Utils.PointFloat(138.5417!, 0!)
        Me.cellPetName.Name = "cellPetName"
        Me.cellPetName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPetName.SizeF = New System.Drawing.SizeF(128.125!, 22.99999!)
        Me.cellPetName.StylePriority.UseFont = False
        Me.cellPetName.Text = "cellPetName"
        '
        'cellCustomer
        '
        Me.cellCustomer.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCustomer.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.cellCustomer.Name = "cellCustomer"
        Me.cellCustomer.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCustomer.SizeF = New System.Drawing.SizeF(138.5417!, 22.99998!)
        Me.cellCustomer.StylePriority.UseFont = False
        Me.cellCustomer.Text = "cellCustomer"
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 50.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 39.58333!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.logo, Me.lblTitle})
        Me.PageHeader.HeightF = 54.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'logo
        '
        Me.logo.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.logo.Name = "logo"
        Me.logo.SizeF = New System.Drawing.SizeF(650.0!, 7.291667!)
        Me.logo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.AutoSize
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Silver
        Me.lblTitle.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0!, 10.00001!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(650.0!, 30.0!)
        Me.lblTitle.StylePriority.UseBackColor = False
        Me.lblTitle.StylePriority.UseBorders = False
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Grooming/Hydrotherapy/Day Camp/Walking"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 45.20833!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(650.0!, 23.95834!)
        Me.XrTable1.StylePriority.UseBorders = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell4, Me.XrTableCell3, Me.XrTableCell5})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.Tag = "cust_surname"
        Me.XrTableCell1.Text = "Customer"
        Me.XrTableCell1.Weight = 0.6394231121356669R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseFont = False
        Me.XrTableCell2.Tag = "pet_name"
        Me.XrTableCell2.Text = "Pet"
        Me.XrTableCell2.Weight = 0.5913460716834437R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.StylePriority.UseFont = False
        Me.XrTableCell4.Tag = "spec_desc"
        Me.XrTableCell4.Text = "Animal"
        Me.XrTableCell4.Weight = 0.4615383441631611R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.StylePriority.UseFont = False
        Me.XrTableCell3.Tag = "breed_desc"
        Me.XrTableCell3.Text = "Breed"
        Me.XrTableCell3.Weight = 0.8076924720177283R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.StylePriority.UseFont = False
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Tag = "d_start_time"
        Me.XrTableCell5.Text = "Time"
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell5.Weight = 0.5R
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTimestamp, Me.XrPageInfo1})
        Me.PageFooter.HeightF = 20.83333!
        Me.PageFooter.Name = "PageFooter"
        '
        'lblTimestamp
        '
        Me.lblTimestamp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimestamp.LocationFloat = New DevExpress.Utils.PointFloat(0!, 0!)
        Me.lblTimestamp.Name = "lblTimestamp"
        Me.lblTimestamp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTimestamp.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.lblTimestamp.SizeF = New System.Drawing.SizeF(178.125!, 20.83333!)
        Me.lblTimestamp.StylePriority.UseFont = False
        Me.lblTimestamp.StylePriority.UseTextAlignment = False
        Me.lblTimestamp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.lblTimestamp.TextFormatString = "{0:dd MMMM yyyy HH:mm}"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(471.875!, 0!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(178.125!, 20.83333!)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        Me.XrPageInfo1.TextFormatString = "Page {0} of {1}"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellResDesc, Me.XrTable1})
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("res_desc", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.HeightF = 72.0!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatEveryPage = True
        '
        'cellResDesc
        '
        Me.cellResDesc.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellResDesc.LocationFloat = New DevExpress.Utils.PointFloat(0!, 10.00001!)
        Me.cellResDesc.Name = "cellResDesc"
        Me.cellResDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellResDesc.SizeF = New System.Drawing.SizeF(345.8333!, 23.0!)
        Me.cellResDesc.StylePriority.UseFont = False
        Me.cellResDesc.Text = "[res_desc]"
        '
        'calc_name
        '
        Me.calc_name.DataMember = "dtRepDiarySchedule"
        Me.calc_name.Expression = "[cust_surname] + Iif([cust_title] == '', '' , '(' + [cust_title] + ')')"
        Me.calc_name.FieldType = DevExpress.XtraReports.UI.FieldType.String
        Me.calc_name.Name = "calc_name"
        '
        'calc_time
        '
        Me.calc_time.DataMember = "dtRepDiarySchedule"
        Me.calc_time.Expression = "[d_start_time] + ' - ' + [d_end_time]"
        Me.calc_time.FieldType = DevExpress.XtraReports.UI.FieldType.String
        Me.calc_time.Name = "calc_time"
        '
        'param_date
        '
        Me.param_date.Description = "Date"
        Me.param_date.Name = "param_date"
        Me.param_date.Type = GetType(Date)
        '
        'param_bk_type
        '
        Me.param_bk_type.Description = "Booking Type"
        Me.param_bk_type.Name = "param_bk_type"
        '
        'XtraDiarySchedule
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.PageFooter, Me.GroupHeader1})
        Me.CalculatedFields.AddRange(New DevExpress.XtraReports.UI.CalculatedField() {Me.calc_name, Me.calc_time})
        Me.Margins = New System.Drawing.Printing.Margins(75, 75, 50, 40)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.param_bk_type, Me.param_date})
        Me.Version = "18.1"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents logo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents calc_name As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents calc_time As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents cellTime As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBreedDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellSpecDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellPetName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellCustomer As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellResDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents param_date As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_bk_type As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents cellDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTimestamp As DevExpress.XtraReports.UI.XRPageInfo
End Class
End Namespace
