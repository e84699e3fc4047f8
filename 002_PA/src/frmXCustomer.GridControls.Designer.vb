Namespace PA
Partial Class frmXCustomer
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents viewPets As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mnuAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuModify As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuRemove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents mnuBookingsInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuBookingsProperties As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents gcBookings As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewBookings As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents StandaloneBarDockControl3 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents barAdhocs As DevExpress.XtraBars.Bar
    Friend WithEvents gcAdhocs As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewAdhocs As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mnuAdhocsInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents StandaloneBarDockControl4 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents barPayments As DevExpress.XtraBars.Bar
    Friend WithEvents mnuPaymentsInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents gcPayments As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewPayments As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblCustNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAdhocsUnpaid As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTotalUnpaid As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNoshowUnpaid As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCancelledUnpaid As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPastUnpaid As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblFutureUnpaid As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblAddedDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbPickup As DevExpress.XtraEditors.ComboBoxEdit
End Class
End Namespace
