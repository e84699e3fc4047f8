Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraCustomBMLongStay
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(XtraCustomBMLongStay))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellCustomerNumber = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellBookingNumber = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellSurname = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPetName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellStartDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDaysBooked = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellBreed = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellWeight = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.days = New DevExpress.XtraReports.Parameters.Parameter()
        Me.start_date = New DevExpress.XtraReports.Parameters.Parameter()
        Me.animal = New DevExpress.XtraReports.Parameters.Parameter()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.HeightF = 26.875!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(747.9999!, 26.875!)
        Me.XrTable2.StylePriority.UseFont = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellCustomerNumber, Me.cellBookingNumber, Me.cellSurname, Me.cellPetName, Me.cellStartDate, Me.cellDaysBooked, Me.cellBreed, Me.cellWeight})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'cellCustomerNumber
        '
        Me.cellCustomerNumber.Name = "cellCustomerNumber"
        Me.cellCustomerNumber.StylePriority.UseTextAlignment = False
        Me.cellCustomerNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.cellCustomerNumber.Weight = 0.68749999999999989R
        '
        'cellBookingNumber
        '
        Me.cellBookingNumber.Name = "cellBookingNumber"
        Me.cellBookingNumber.StylePriority.UseTextAlignment = False
        Me.cellBookingNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.cellBookingNumber.Weight = 0.68750005844442934R
        '
        'cellSurname
        '
        Me.cellSurname.Name = "cellSurname"
        Me.cellSurname.StylePriority.UseTextAlignment = False
        Me.cellSurname.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellSurname.Weight = 1.3595837691336425R
        '
        'cellPetName
        '
        Me.cellPetName.Name = "cellPetName"
        Me.cellPetName.StylePriority.UseTextAlignment = False
        Me.cellPetName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellPetName.Weight = 1.1433310860956742R
        '
        'cellStartDate
        '
        Me.cellStartDate.Name = "cellStartDate"
        Me.cellStartDate.Scripts.OnBeforePrint = "cellPetName_BeforePrint"
        Me.cellStartDate.StylePriority.UseTextAlignment = False
        Me.cellStartDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellStartDate.Weight = 0.893333504552744R
        '
        'cellDaysBooked
        '
        Me.cellDaysBooked.Name = "cellDaysBooked"
        Me.cellDaysBooked.StylePriority.UseTextAlignment = False
        Me.cellDaysBooked.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.cellDaysBooked.Weight = 0.51833349095314116R
        '
        'cellBreed
        '
        Me.cellBreed.Name = "cellBreed"
        Me.cellBreed.StylePriority.UseTextAlignment = False
        Me.cellBreed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellBreed.Weight = 1.570414581502642R
        '
        'cellWeight
        '
        Me.cellWeight.Name = "cellWeight"
        Me.cellWeight.StylePriority.UseTextAlignment = False
        Me.cellWeight.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.cellWeight.Weight = 0.62000289896616399R
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 32.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 34.58335!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitle, Me.XrTable1})
        Me.PageHeader.HeightF = 76.875!
        Me.PageHeader.Name = "PageHeader"
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Silver
        Me.lblTitle.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(748.0!, 29.99999!)
        Me.lblTitle.StylePriority.UseBackColor = False
        Me.lblTitle.StylePriority.UseBorders = False
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Fentevan Long Stay"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable1
        '
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 39.99999!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(747.9999!, 36.87501!)
        Me.XrTable1.StylePriority.UseFont = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell6, Me.XrTableCell9, Me.XrTableCell4, Me.XrTableCell8, Me.XrTableCell5})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "Customer Number"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell1.Weight = 0.68749999999999989R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "Booking Number"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell2.Weight = 0.68750005844442934R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "Surname"
        Me.XrTableCell3.Weight = 1.3595844557792065R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Text = "Pet Name"
        Me.XrTableCell6.Weight = 1.1433310860956745R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Text = "Start Date"
        Me.XrTableCell9.Weight = 0.89333350455274395R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.Text = "Days Booked"
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell4.Weight = 0.51833349095314116R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "Breed"
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.XrTableCell8.Weight = 1.5704163362635275R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Text = "Weight"
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.XrTableCell5.Weight = 0.62000045755971468R
        '
        'days
        '
        Me.days.Description = "Num of Days"
        Me.days.Name = "days"
        Me.days.Type = GetType(Integer)
        Me.days.ValueInfo = "14"
        '
        'start_date
        '
        Me.start_date.Description = "Start Date"
        Me.start_date.Name = "start_date"
        Me.start_date.Type = GetType(Date)
        '
        'animal
        '
        Me.animal.Description = "Animal"
        Me.animal.Name = "animal"
        '
        'XtraCustomBMLongStay
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader})
        Me.Margins = New System.Drawing.Printing.Margins(39, 36, 32, 35)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.days, Me.start_date, Me.animal})
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Scripts.OnAfterPrint = "XtraFentevanLongStay_AfterPrint"
        Me.Scripts.OnBeforePrint = "XtraFentevanLongStay_BeforePrint"
        Me.Scripts.OnParametersRequestBeforeShow = "XtraFentevanLongStay_ParametersRequestBeforeShow"
        Me.Scripts.OnParametersRequestSubmit = "XtraFentevanLongStay_ParametersRequestSubmit"
        Me.ScriptsSource = resources.GetString("$this.ScriptsSource")
        Me.Version = "18.1"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellCustomerNumber As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBookingNumber As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellSurname As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPetName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellStartDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDaysBooked As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBreed As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellWeight As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents days As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents start_date As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents animal As DevExpress.XtraReports.Parameters.Parameter
End Class
End Namespace
