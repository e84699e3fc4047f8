Namespace PA
Partial Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents mnuDailyPreviewSummary As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDailyGoToCheckIn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDailyGoToCheckOut As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDailyRecur As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDailyProperties As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmbBookingsType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbInvoicesType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents mnuBookingsLabel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuBookingsCollar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuBookingsSMS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCustomersPreviewMSWord As DevExpress.XtraBars.BarListItem
    Friend WithEvents mnuPetsPreviewMSWord As DevExpress.XtraBars.BarListItem
    Friend WithEvents mnuInvoicesPreviewMSWord As DevExpress.XtraBars.BarListItem
    Friend WithEvents BarListItem2 As DevExpress.XtraBars.BarListItem
    Friend WithEvents mnuAdhocsReport As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuAdhocsPreviewInv As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAdhocsPreviewMSWord As DevExpress.XtraBars.BarListItem
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuBookingsShowPets As DevExpress.XtraBars.BarListItem
    Friend WithEvents GridColumn89 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mnuPmtsPreviewSummary As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCustomersPreviewRTF As DevExpress.XtraBars.BarListItem
    Friend WithEvents mnuPetsPreviewRTF As DevExpress.XtraBars.BarListItem
    Friend WithEvents mnuInvoicesPreviewRTF As DevExpress.XtraBars.BarListItem
    Friend WithEvents mnuAdhocsPreviewRTF As DevExpress.XtraBars.BarListItem
    Friend WithEvents mnuCustomersPreviewCustom As DevExpress.XtraBars.BarListItem
    Friend WithEvents mnuPetsPreviewCustom As DevExpress.XtraBars.BarListItem
    Friend WithEvents mnuInvoicesPreviewCustom As DevExpress.XtraBars.BarListItem
    Friend WithEvents mnuAdhocsPreviewCustom As DevExpress.XtraBars.BarListItem
    Friend WithEvents mnuPmtsPreviewCustom As DevExpress.XtraBars.BarListItem
    Friend WithEvents mnuVetsPreviewCustom As DevExpress.XtraBars.BarListItem
    Friend WithEvents mnuAddrReport As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuAddrPreviewCustom As DevExpress.XtraBars.BarListItem
    Friend WithEvents mnuPmtsPreviewMSWord As DevExpress.XtraBars.BarListItem
    Friend WithEvents mnuPmtsPreviewRTF As DevExpress.XtraBars.BarListItem
    Friend WithEvents ssFemaleInSeason As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ssFemaleSpey As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ssFemale As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ssMaleNeut As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ssMale As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ssIsolate As DevExpress.XtraEditors.LabelControl

    Friend WithEvents mnuBookingsShowLog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem21 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuCustomersShowLog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem22 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuPetsShowLog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuInvoicesShowLog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem23 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuAdhocsShowLog As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
