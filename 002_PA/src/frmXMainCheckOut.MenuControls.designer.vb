Namespace PA
Partial Class frmXMainCheckOut
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents mnuPreviewInvoiceThis As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPreviewInvoiceAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuGoToCheckIn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuBookingProperties As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mnuShowLog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPreviewAllPets As DevExpress.XtraBars.BarSubItem
    Friend WithEvents editTime As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
    Friend WithEvents mnuShowBooking As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPrintMSWordAll As DevExpress.XtraBars.BarListItem
    Friend WithEvents mnuPreviewRTFAllPets As DevExpress.XtraBars.BarListItem
    Friend WithEvents mnuPrintCustomAll As DevExpress.XtraBars.BarListItem
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents mnuPreviewAllBookings As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuPreviewRTFAllBookings As DevExpress.XtraBars.BarListItem
    Friend WithEvents mnuSMS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblBlankScreen As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents popPreview As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents popEmail As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents popPrint As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents PopupPrint As DevExpress.XtraBars.PopupMenu
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editNotes As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents mnuAddBooking As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popPrint2 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editStatus As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents editStatusImage As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mnuAddProvisional As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAddStandBy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mnuPreviewDailyNotesThis As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmbSearch As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblSearch As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn46 As DevExpress.XtraGrid.Columns.GridColumn

End Class
End Namespace
