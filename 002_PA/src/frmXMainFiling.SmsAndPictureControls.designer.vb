Namespace PA
Partial Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents BarSubItem24 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuPmtsShowLog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDailyShowLog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents editTime As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
    Friend WithEvents txtCell As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ev_name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents bk_ev_places As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents loc_name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tr_name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mnuBookingsShowBooking As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuInvoicesShowBooking As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDailyShowBooking As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents txtDays As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents i7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents i8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents i9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents i10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents i11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents i12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents i13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents i14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents i15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents i16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents i17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents i18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents i19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents i20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents i21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents i22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents i23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents i24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents i25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents i26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents i27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn90 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mnuPetsCustomer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDailyRuns As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit2 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit3 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit4 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit5 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit6 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit7 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit8 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit9 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit10 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents mnuCustomersSMS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPetsSMS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuInvoicesSMS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAdhocsSMS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPmtsSMS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDailySMS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDailyPreviewRunCard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDailyPreviewContract As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDailyPreviewInvoice As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
