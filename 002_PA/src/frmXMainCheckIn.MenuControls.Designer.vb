Namespace PA
Partial Class frmXMainCheckIn
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents mnuPreviewInvoiceThis As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPreviewInvoiceAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuGoToCheckOut As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuBookingRecur As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuBookingProperties As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem8 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuShowCustomer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuShowPet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuShowInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSearch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents mnuPreviewFeedChartAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPreviewFeedChartThis As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPreviewFeedChartExtThis As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPreviewFeedChartExtAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPreviewMedicChartThis As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPreviewMedicChartAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuShowLog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPreviewAllPets As DevExpress.XtraBars.BarSubItem
    Friend WithEvents editTime As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
    Friend WithEvents mnuShowBooking As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mnuPreviewRTFAllPets As DevExpress.XtraBars.BarListItem
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents mnuPreviewAllBookings As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuPreviewRTFAllBookings As DevExpress.XtraBars.BarListItem
    Friend WithEvents mnuRuns As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSMS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblBlankScreen As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarCheckItem1 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarCheckItem2 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents popPreview As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents popEmail As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents popPrint As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents PopupPrint As DevExpress.XtraBars.PopupMenu
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editNotes As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
End Class
End Namespace
