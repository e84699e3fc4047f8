Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraCustomRoundSto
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(XtraCustomRoundSto))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellContactName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellEmailAddress = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPOAddressLine1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPOAddressLine2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPOAddressLine3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPOAddressLine4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPOCity = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPORegion = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPOPostalCode = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPOCountry = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellInvoiceNumber = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellReference = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellInvoiceDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDueDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTotal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellInventoryItemCode = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDescription = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellQuantity = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellUnitAmount = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellDiscount = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellAccountCode = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTaxType = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTaxAmount = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTrackingName1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTrackingOption1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTrackingName2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTrackingOption2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellCurrency = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellBrandingTheme = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.start_date = New DevExpress.XtraReports.Parameters.Parameter()
        Me.end_date = New DevExpress.XtraReports.Parameters.Parameter()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.HeightF = 23.95834!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1000.0!, 23.95834!)
        Me.XrTable2.StylePriority.UseFont = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellContactName, Me.cellEmailAddress, Me.cellPOAddressLine1, Me.cellPOAddressLine2, Me.cellPOAddressLine3, Me.cellPOAddressLine4, Me.cellPOCity, Me.cellPORegion, Me.cellPOPostalCode, Me.cellPOCountry, Me.cellInvoiceNumber, Me.cellReference, Me.cellInvoiceDate, Me.cellDueDate, Me.cellTotal, Me.cellInventoryItemCode, Me.cellDescription, Me.cellQuantity, Me.cellUnitAmount, Me.cellDiscount, Me.cellAccountCode, Me.cellTaxType, Me.cellTaxAmount, Me.cellTrackingName1, Me.cellTrackingOption1, Me.cellTrackingName2, Me.cellTrackingOption2, Me.cellCurrency, Me.cellBrandingTheme})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'cellContactName
        '
        Me.cellContactName.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.cellContactName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellContactName.Name = "cellContactName"
        Me.cellContactName.Scripts.OnBeforePrint = "cellContactName_BeforePrint"
        Me.cellContactName.Scripts.OnPreviewClick = "hdrApt_PreviewClick"
        Me.cellContactName.StylePriority.UseBorders = False
        Me.cellContactName.StylePriority.UseFont = False
        Me.cellContactName.StylePriority.UseTextAlignment = False
        Me.cellContactName.Tag = "run_code"
        Me.cellContactName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellContactName.Weight = 0.10762542730783936R
        '
        'cellEmailAddress
        '
        Me.cellEmailAddress.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.cellEmailAddress.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellEmailAddress.Name = "cellEmailAddress"
        Me.cellEmailAddress.Scripts.OnPreviewClick = "hdrPet_PreviewClick"
        Me.cellEmailAddress.StylePriority.UseBorders = False
        Me.cellEmailAddress.StylePriority.UseFont = False
        Me.cellEmailAddress.StylePriority.UseTextAlignment = False
        Me.cellEmailAddress.Tag = "pet_name"
        Me.cellEmailAddress.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellEmailAddress.Weight = 0.1327503114732116R
        '
        'cellPOAddressLine1
        '
        Me.cellPOAddressLine1.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.cellPOAddressLine1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPOAddressLine1.Name = "cellPOAddressLine1"
        Me.cellPOAddressLine1.Scripts.OnPreviewClick = "hdrCustomer_PreviewClick"
        Me.cellPOAddressLine1.StylePriority.UseBorders = False
        Me.cellPOAddressLine1.StylePriority.UseFont = False
        Me.cellPOAddressLine1.StylePriority.UseTextAlignment = False
        Me.cellPOAddressLine1.Tag = "cust_surname"
        Me.cellPOAddressLine1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellPOAddressLine1.Weight = 0.12312615581041508R
        '
        'cellPOAddressLine2
        '
        Me.cellPOAddressLine2.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.cellPOAddressLine2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPOAddressLine2.Name = "cellPOAddressLine2"
        Me.cellPOAddressLine2.Scripts.OnBeforePrint = "cellIn_BeforePrint"
        Me.cellPOAddressLine2.StylePriority.UseBorders = False
        Me.cellPOAddressLine2.StylePriority.UseFont = False
        Me.cellPOAddressLine2.StylePriority.UseTextAlignment = False
        Me.cellPOAddressLine2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.cellPOAddressLine2.Weight = 0.14950080556544165R
        '
        'cellPOAddressLine3
        '
        Me.cellPOAddressLine3.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.cellPOAddressLine3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPOAddressLine3.Name = "cellPOAddressLine3"
        Me.cellPOAddressLine3.Scripts.OnBeforePrint = "cellOut_BeforePrint"
        Me.cellPOAddressLine3.StylePriority.UseBorders = False
        Me.cellPOAddressLine3.StylePriority.UseFont = False
        Me.cellPOAddressLine3.StylePriority.UseTextAlignment = False
        Me.cellPOAddressLine3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.cellPOAddressLine3.Weight = 0.12437488705183397R
        '
        'cellPOAddressLine4
        '
        Me.cellPOAddressLine4.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.cellPOAddressLine4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPOAddressLine4.Name = "cellPOAddressLine4"
        Me.cellPOAddressLine4.Scripts.OnBeforePrint = "cellTotalUnits_BeforePrint"
        Me.cellPOAddressLine4.StylePriority.UseBorders = False
        Me.cellPOAddressLine4.StylePriority.UseFont = False
        Me.cellPOAddressLine4.StylePriority.UseTextAlignment = False
        Me.cellPOAddressLine4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.cellPOAddressLine4.Weight = 0.12856273919472883R
        '
        'cellPOCity
        '
        Me.cellPOCity.Name = "cellPOCity"
        Me.cellPOCity.Weight = 0.12437556843865612R
        '
        'cellPORegion
        '
        Me.cellPORegion.Name = "cellPORegion"
        Me.cellPORegion.Weight = 0.1264690198906776R
        '
        'cellPOPostalCode
        '
        Me.cellPOPostalCode.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.cellPOPostalCode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPOPostalCode.Name = "cellPOPostalCode"
        Me.cellPOPostalCode.Scripts.OnBeforePrint = "cellServices_BeforePrint"
        Me.cellPOPostalCode.StylePriority.UseBorders = False
        Me.cellPOPostalCode.StylePriority.UseFont = False
        Me.cellPOPostalCode.StylePriority.UseTextAlignment = False
        Me.cellPOPostalCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.cellPOPostalCode.Weight = 0.11139082273468559R
        '
        'cellPOCountry
        '
        Me.cellPOCountry.Name = "cellPOCountry"
        Me.cellPOCountry.Weight = 0.14070319560257527R
        '
        'cellInvoiceNumber
        '
        Me.cellInvoiceNumber.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.cellInvoiceNumber.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellInvoiceNumber.Name = "cellInvoiceNumber"
        Me.cellInvoiceNumber.Scripts.OnBeforePrint = "cellTotal_BeforePrint"
        Me.cellInvoiceNumber.StylePriority.UseBorders = False
        Me.cellInvoiceNumber.StylePriority.UseFont = False
        Me.cellInvoiceNumber.StylePriority.UseTextAlignment = False
        Me.cellInvoiceNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.cellInvoiceNumber.Weight = 0.10629106383991616R
        '
        'cellReference
        '
        Me.cellReference.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.cellReference.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellReference.Name = "cellReference"
        Me.cellReference.Scripts.OnBeforePrint = "cellUnpaid_BeforePrint"
        Me.cellReference.StylePriority.UseBorders = False
        Me.cellReference.StylePriority.UseFont = False
        Me.cellReference.StylePriority.UseTextAlignment = False
        Me.cellReference.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.cellReference.Weight = 0.1364641654958083R
        '
        'cellInvoiceDate
        '
        Me.cellInvoiceDate.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.cellInvoiceDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellInvoiceDate.Name = "cellInvoiceDate"
        Me.cellInvoiceDate.StylePriority.UseBorders = False
        Me.cellInvoiceDate.StylePriority.UseFont = False
        Me.cellInvoiceDate.StylePriority.UseTextAlignment = False
        Me.cellInvoiceDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.cellInvoiceDate.Weight = 0.09160733270843777R
        '
        'cellDueDate
        '
        Me.cellDueDate.Name = "cellDueDate"
        Me.cellDueDate.Weight = 0.09998247164255353R
        '
        'cellTotal
        '
        Me.cellTotal.Name = "cellTotal"
        Me.cellTotal.Weight = 0.11673216677934517R
        '
        'cellInventoryItemCode
        '
        Me.cellInventoryItemCode.Name = "cellInventoryItemCode"
        Me.cellInventoryItemCode.Weight = 0.1586074934090146R
        '
        'cellDescription
        '
        Me.cellDescription.Name = "cellDescription"
        Me.cellDescription.Scripts.OnBeforePrint = "cellDescription_BeforePrint"
        Me.cellDescription.Weight = 0.12091979758655458R
        '
        'cellQuantity
        '
        Me.cellQuantity.Name = "cellQuantity"
        Me.cellQuantity.Scripts.OnBeforePrint = "cellQuantity_BeforePrint"
        Me.cellQuantity.Weight = 0.1251071830331576R
        '
        'cellUnitAmount
        '
        Me.cellUnitAmount.Name = "cellUnitAmount"
        Me.cellUnitAmount.Scripts.OnBeforePrint = "cellUnitAmount_BeforePrint"
        Me.cellUnitAmount.Weight = 0.13766964607372523R
        '
        'cellDiscount
        '
        Me.cellDiscount.Name = "cellDiscount"
        Me.cellDiscount.Scripts.OnBeforePrint = "cellDiscount_BeforePrint"
        Me.cellDiscount.Weight = 0.14440355203473307R
        '
        'cellAccountCode
        '
        Me.cellAccountCode.Name = "cellAccountCode"
        Me.cellAccountCode.Scripts.OnBeforePrint = "cellAccountCode_BeforePrint"
        Me.cellAccountCode.Weight = 0.12346644078126248R
        '
        'cellTaxType
        '
        Me.cellTaxType.Name = "cellTaxType"
        Me.cellTaxType.Scripts.OnBeforePrint = "cellTaxType_BeforePrint"
        Me.cellTaxType.Weight = 0.15062025598383116R
        '
        'cellTaxAmount
        '
        Me.cellTaxAmount.Name = "cellTaxAmount"
        Me.cellTaxAmount.Scripts.OnBeforePrint = "cellTaxAmount_BeforePrint"
        Me.cellTaxAmount.Weight = 0.1380577929432638R
        '
        'cellTrackingName1
        '
        Me.cellTrackingName1.Name = "cellTrackingName1"
        Me.cellTrackingName1.Weight = 0.145482892207545R
        '
        'cellTrackingOption1
        '
        Me.cellTrackingOption1.Name = "cellTrackingOption1"
        Me.cellTrackingOption1.Weight = 0.16223267935456404R
        '
        'cellTrackingName2
        '
        Me.cellTrackingName2.Name = "cellTrackingName2"
        Me.cellTrackingName2.Weight = 0.1580453552481123R
        '
        'cellTrackingOption2
        '
        Me.cellTrackingOption2.Name = "cellTrackingOption2"
        Me.cellTrackingOption2.Weight = 0.15858490265421527R
        '
        'cellCurrency
        '
        Me.cellCurrency.Name = "cellCurrency"
        Me.cellCurrency.Weight = 0.23841702406772888R
        '
        'cellBrandingTheme
        '
        Me.cellBrandingTheme.Name = "cellBrandingTheme"
        Me.cellBrandingTheme.Weight = 0.23841702406772888R
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 42.70833!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 45.83333!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'start_date
        '
        Me.start_date.Description = "From Date"
        Me.start_date.Name = "start_date"
        Me.start_date.Type = GetType(Date)
        Me.start_date.ValueInfo = "11/14/2015 11:56:26"
        '
        'end_date
        '
        Me.end_date.Description = "To Date"
        Me.end_date.Name = "end_date"
        Me.end_date.Type = GetType(Date)
        Me.end_date.ValueInfo = "11/14/2015 11:56:26"
        '
        'XtraCustomRoundSto
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(100, 69, 43, 46)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.start_date, Me.end_date})
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Scripts.OnAfterPrint = "XtraCustomRoundSto_AfterPrint"
        Me.Scripts.OnBeforePrint = "XtraCustomRoundSto_BeforePrint"
        Me.Scripts.OnParametersRequestBeforeShow = "XtraCustomRoundSto_ParametersRequestBeforeShow"
        Me.Scripts.OnParametersRequestSubmit = "XtraCustomRoundSto_ParametersRequestSubmit"
        Me.ScriptsSource = resources.GetString("$this.ScriptsSource")
        Me.Version = "12.2"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellContactName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellEmailAddress As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPOAddressLine1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPOAddressLine2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPOAddressLine3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPOAddressLine4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPOPostalCode As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellInvoiceNumber As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellReference As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellInvoiceDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPOCity As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPORegion As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPOCountry As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDueDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellInventoryItemCode As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDescription As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellQuantity As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellUnitAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDiscount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellAccountCode As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTaxType As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTaxAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTrackingName1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTrackingOption1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTrackingName2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTrackingOption2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellCurrency As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBrandingTheme As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents start_date As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents end_date As DevExpress.XtraReports.Parameters.Parameter
End Class
End Namespace
