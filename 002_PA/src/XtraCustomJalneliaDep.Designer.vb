Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraCustomJalneliaDep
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(XtraCustomJalneliaDep))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellInvoiceNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellCustSurname = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellStartDate = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellEndDate = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotal = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellPaid = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellDaysOutstanding = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellHistory = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellCancelled = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellWarning = New DevExpress.XtraReports.UI.XRTableCell
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.hdrInvoice = New DevExpress.XtraReports.UI.XRTableCell
        Me.hdrCustomer = New DevExpress.XtraReports.UI.XRTableCell
        Me.hdrInDate = New DevExpress.XtraReports.UI.XRTableCell
        Me.hdrOutDate = New DevExpress.XtraReports.UI.XRTableCell
        Me.hdrTotal = New DevExpress.XtraReports.UI.XRTableCell
        Me.hdrPaid = New DevExpress.XtraReports.UI.XRTableCell
        Me.hdrDays = New DevExpress.XtraReports.UI.XRTableCell
        Me.hdrHistory = New DevExpress.XtraReports.UI.XRTableCell
        Me.hdrCanc = New DevExpress.XtraReports.UI.XRTableCell
        Me.hdrWarnings = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel
        Me.start_date = New DevExpress.XtraReports.Parameters.Parameter
        Me.end_date = New DevExpress.XtraReports.Parameters.Parameter
        Me.param_using = New DevExpress.XtraReports.Parameters.Parameter
        Me.param_paid = New DevExpress.XtraReports.Parameters.Parameter
        Me.param_exempt = New DevExpress.XtraReports.Parameters.Parameter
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
        Me.XrTable2.SizeF = New System.Drawing.SizeF(999.9998!, 26.875!)
        Me.XrTable2.StylePriority.UseFont = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellInvoiceNo, Me.cellCustSurname, Me.cellStartDate, Me.cellEndDate, Me.cellTotal, Me.cellPaid, Me.cellDaysOutstanding, Me.cellHistory, Me.cellCancelled, Me.cellWarning})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'cellInvoiceNo
        '
        Me.cellInvoiceNo.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellInvoiceNo.Name = "cellInvoiceNo"
        Me.cellInvoiceNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.cellInvoiceNo.StylePriority.UseBorders = False
        Me.cellInvoiceNo.StylePriority.UsePadding = False
        Me.cellInvoiceNo.StylePriority.UseTextAlignment = False
        Me.cellInvoiceNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellInvoiceNo.Weight = 0.7792886427436584
        '
        'cellCustSurname
        '
        Me.cellCustSurname.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellCustSurname.Name = "cellCustSurname"
        Me.cellCustSurname.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.cellCustSurname.StylePriority.UseBorders = False
        Me.cellCustSurname.StylePriority.UsePadding = False
        Me.cellCustSurname.StylePriority.UseTextAlignment = False
        Me.cellCustSurname.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellCustSurname.Weight = 1.358189618529024
        '
        'cellStartDate
        '
        Me.cellStartDate.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellStartDate.Name = "cellStartDate"
        Me.cellStartDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.cellStartDate.StylePriority.UseBorders = False
        Me.cellStartDate.StylePriority.UsePadding = False
        Me.cellStartDate.Weight = 0.722052824983472
        '
        'cellEndDate
        '
        Me.cellEndDate.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellEndDate.Name = "cellEndDate"
        Me.cellEndDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.cellEndDate.StylePriority.UseBorders = False
        Me.cellEndDate.StylePriority.UsePadding = False
        Me.cellEndDate.StylePriority.UseTextAlignment = False
        Me.cellEndDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.cellEndDate.Weight = 0.762020953839703
        '
        'cellTotal
        '
        Me.cellTotal.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotal.Name = "cellTotal"
        Me.cellTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 100.0!)
        Me.cellTotal.StylePriority.UseBorders = False
        Me.cellTotal.StylePriority.UsePadding = False
        Me.cellTotal.StylePriority.UseTextAlignment = False
        Me.cellTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cellTotal.Weight = 0.5953537649470569
        '
        'cellPaid
        '
        Me.cellPaid.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellPaid.Name = "cellPaid"
        Me.cellPaid.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 3, 0, 0, 100.0!)
        Me.cellPaid.StylePriority.UseBorders = False
        Me.cellPaid.StylePriority.UsePadding = False
        Me.cellPaid.StylePriority.UseTextAlignment = False
        Me.cellPaid.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.cellPaid.Weight = 0.6145242782279441
        '
        'cellDaysOutstanding
        '
        Me.cellDaysOutstanding.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellDaysOutstanding.Name = "cellDaysOutstanding"
        Me.cellDaysOutstanding.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.cellDaysOutstanding.Scripts.OnBeforePrint = "cellVet_BeforePrint"
        Me.cellDaysOutstanding.StylePriority.UseBorders = False
        Me.cellDaysOutstanding.StylePriority.UsePadding = False
        Me.cellDaysOutstanding.StylePriority.UseTextAlignment = False
        Me.cellDaysOutstanding.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.cellDaysOutstanding.Weight = 0.9181290305662881
        '
        'cellHistory
        '
        Me.cellHistory.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellHistory.Name = "cellHistory"
        Me.cellHistory.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.cellHistory.Scripts.OnBeforePrint = "cellHistory_BeforePrint"
        Me.cellHistory.StylePriority.UseBorders = False
        Me.cellHistory.StylePriority.UsePadding = False
        Me.cellHistory.StylePriority.UseTextAlignment = False
        Me.cellHistory.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.cellHistory.Weight = 0.5912244018408053
        '
        'cellCancelled
        '
        Me.cellCancelled.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellCancelled.Name = "cellCancelled"
        Me.cellCancelled.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.cellCancelled.Scripts.OnBeforePrint = "cellCancelled_BeforePrint"
        Me.cellCancelled.StylePriority.UseBorders = False
        Me.cellCancelled.StylePriority.UsePadding = False
        Me.cellCancelled.StylePriority.UseTextAlignment = False
        Me.cellCancelled.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.cellCancelled.Weight = 0.6091180684225165
        '
        'cellWarning
        '
        Me.cellWarning.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellWarning.Name = "cellWarning"
        Me.cellWarning.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.cellWarning.StylePriority.UseBorders = False
        Me.cellWarning.StylePriority.UsePadding = False
        Me.cellWarning.Weight = 3.050096790471239
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 29.16667!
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
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1, Me.lblTitle})
        Me.PageHeader.Name = "PageHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 53.125!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(999.9999!, 36.87501!)
        Me.XrTable1.StylePriority.UseFont = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.hdrInvoice, Me.hdrCustomer, Me.hdrInDate, Me.hdrOutDate, Me.hdrTotal, Me.hdrPaid, Me.hdrDays, Me.hdrHistory, Me.hdrCanc, Me.hdrWarnings})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'hdrInvoice
        '
        Me.hdrInvoice.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdrInvoice.Name = "hdrInvoice"
        Me.hdrInvoice.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.hdrInvoice.Scripts.OnPreviewClick = "hdrInvoice_PreviewClick"
        Me.hdrInvoice.StylePriority.UseBorders = False
        Me.hdrInvoice.StylePriority.UsePadding = False
        Me.hdrInvoice.StylePriority.UseTextAlignment = False
        Me.hdrInvoice.Tag = "bk_inv_no"
        Me.hdrInvoice.Text = "Invoice"
        Me.hdrInvoice.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.hdrInvoice.Weight = 0.7291665683413067
        '
        'hdrCustomer
        '
        Me.hdrCustomer.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdrCustomer.Name = "hdrCustomer"
        Me.hdrCustomer.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.hdrCustomer.Scripts.OnPreviewClick = "hdrCustomer_PreviewClick"
        Me.hdrCustomer.StylePriority.UseBorders = False
        Me.hdrCustomer.StylePriority.UsePadding = False
        Me.hdrCustomer.Tag = "cust_surname"
        Me.hdrCustomer.Text = "Customer"
        Me.hdrCustomer.Weight = 1.2708339225715144
        '
        'hdrInDate
        '
        Me.hdrInDate.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdrInDate.Name = "hdrInDate"
        Me.hdrInDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.hdrInDate.Scripts.OnPreviewClick = "hdrInDate_PreviewClick"
        Me.hdrInDate.StylePriority.UseBorders = False
        Me.hdrInDate.StylePriority.UsePadding = False
        Me.hdrInDate.Tag = "bk_start_date"
        Me.hdrInDate.Text = "In Date"
        Me.hdrInDate.Weight = 0.6756123046477569
        '
        'hdrOutDate
        '
        Me.hdrOutDate.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdrOutDate.Name = "hdrOutDate"
        Me.hdrOutDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.hdrOutDate.Scripts.OnPreviewClick = "hdrOutDate_PreviewClick"
        Me.hdrOutDate.StylePriority.UseBorders = False
        Me.hdrOutDate.StylePriority.UsePadding = False
        Me.hdrOutDate.Tag = "bk_end_date"
        Me.hdrOutDate.Text = "Out Date"
        Me.hdrOutDate.Weight = 0.7130095416037439
        '
        'hdrTotal
        '
        Me.hdrTotal.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdrTotal.Name = "hdrTotal"
        Me.hdrTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.hdrTotal.Scripts.OnParentChanged = "hdrTotal_ParentChanged"
        Me.hdrTotal.Scripts.OnPreviewClick = "hdrTotal_PreviewClick"
        Me.hdrTotal.StylePriority.UseBorders = False
        Me.hdrTotal.StylePriority.UsePadding = False
        Me.hdrTotal.Tag = "bk_gross_amt"
        Me.hdrTotal.Text = "Total"
        Me.hdrTotal.Weight = 0.5570619997848212
        '
        'hdrPaid
        '
        Me.hdrPaid.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdrPaid.Name = "hdrPaid"
        Me.hdrPaid.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.hdrPaid.Scripts.OnPreviewClick = "hdrPaid_PreviewClick"
        Me.hdrPaid.StylePriority.UseBorders = False
        Me.hdrPaid.StylePriority.UsePadding = False
        Me.hdrPaid.Tag = "paid_percentage"
        Me.hdrPaid.Text = "Paid"
        Me.hdrPaid.Weight = 0.5749989037723485
        '
        'hdrDays
        '
        Me.hdrDays.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdrDays.Multiline = True
        Me.hdrDays.Name = "hdrDays"
        Me.hdrDays.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.hdrDays.Scripts.OnPreviewClick = "hdrDays_PreviewClick"
        Me.hdrDays.StylePriority.UseBorders = False
        Me.hdrDays.StylePriority.UsePadding = False
        Me.hdrDays.Tag = "days_outstanding"
        Me.hdrDays.Text = "Days Outstanding"
        Me.hdrDays.Weight = 0.859077670608688
        '
        'hdrHistory
        '
        Me.hdrHistory.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdrHistory.Multiline = True
        Me.hdrHistory.Name = "hdrHistory"
        Me.hdrHistory.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.hdrHistory.Scripts.OnPreviewClick = "hdrHistory_PreviewClick"
        Me.hdrHistory.StylePriority.UseBorders = False
        Me.hdrHistory.StylePriority.UsePadding = False
        Me.hdrHistory.Tag = "history"
        Me.hdrHistory.Text = "Booking History"
        Me.hdrHistory.Weight = 0.5531976700260548
        '
        'hdrCanc
        '
        Me.hdrCanc.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdrCanc.Multiline = True
        Me.hdrCanc.Name = "hdrCanc"
        Me.hdrCanc.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.hdrCanc.Scripts.OnPreviewClick = "hdrCanc_PreviewClick"
        Me.hdrCanc.StylePriority.UseBorders = False
        Me.hdrCanc.StylePriority.UsePadding = False
        Me.hdrCanc.Tag = "cancelled"
        Me.hdrCanc.Text = "Canc. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "No Show"
        Me.hdrCanc.Weight = 0.5699415678439383
        '
        'hdrWarnings
        '
        Me.hdrWarnings.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.hdrWarnings.Name = "hdrWarnings"
        Me.hdrWarnings.Padding = New DevExpress.XtraPrinting.PaddingInfo(3, 0, 0, 0, 100.0!)
        Me.hdrWarnings.Scripts.OnPreviewClick = "hdrWarnings_PreviewClick"
        Me.hdrWarnings.StylePriority.UseBorders = False
        Me.hdrWarnings.StylePriority.UsePadding = False
        Me.hdrWarnings.Text = "Warnings"
        Me.hdrWarnings.Weight = 2.853922662984173
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Silver
        Me.lblTitle.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.00001!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(1000.0!, 29.99998!)
        Me.lblTitle.StylePriority.UseBackColor = False
        Me.lblTitle.StylePriority.UseBorders = False
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Deposit Report date - date"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'start_date
        '
        Me.start_date.Description = "Start Date"
        Me.start_date.Name = "start_date"
        Me.start_date.Type = GetType(Date)
        Me.start_date.ValueInfo = "04/19/2023 20:11:00"
        '
        'end_date
        '
        Me.end_date.Description = "End Date"
        Me.end_date.Name = "end_date"
        Me.end_date.Type = GetType(Date)
        Me.end_date.ValueInfo = "04/19/2023 20:11:00"
        '
        'param_using
        '
        Me.param_using.Description = "Using"
        Me.param_using.Name = "param_using"
        '
        'param_paid
        '
        Me.param_paid.Description = "% Paid"
        Me.param_paid.Name = "param_paid"
        '
        'param_exempt
        '
        Me.param_exempt.Description = "Include"
        Me.param_exempt.Name = "param_exempt"
        '
        'XtraCustomJalneliaDep
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader})
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(49, 51, 29, 35)
        Me.PageHeight = 850
        Me.PageWidth = 1100
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.param_using, Me.start_date, Me.end_date, Me.param_paid, Me.param_exempt})
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Scripts.OnAfterPrint = "XtraCustomJalneliaDep_AfterPrint"
        Me.Scripts.OnBeforePrint = "XtraCustomJalneliaDep_BeforePrint"
        Me.Scripts.OnParametersRequestBeforeShow = "XtraCustomJalneliaDep_ParametersRequestBeforeShow"
        Me.Scripts.OnParametersRequestSubmit = "XtraCustomJalneliaDep_ParametersRequestSubmit"
        Me.ScriptsSource = resources.GetString("$this.ScriptsSource")
        Me.Version = "12.2"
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
    Friend WithEvents hdrInvoice As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrCustomer As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrInDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrOutDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrPaid As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrDays As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrHistory As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrCanc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrWarnings As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents hdrTotal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellInvoiceNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellCustSurname As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellEndDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDaysOutstanding As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellStartDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPaid As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellHistory As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellCancelled As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellWarning As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents start_date As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents end_date As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_using As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_paid As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_exempt As DevExpress.XtraReports.Parameters.Parameter
End Class
End Namespace
