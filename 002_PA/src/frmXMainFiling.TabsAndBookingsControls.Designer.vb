Namespace PA
Partial Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents tabFiling As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabbookings As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabcustomers As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabpets As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabinvoices As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabadhocs As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabpayments As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabvets As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabrunview As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabaddressbook As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabinsurers As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents gcBookings As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewBookings As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn76 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn77 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn78 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn79 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn80 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn81 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn82 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn83 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn87 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn86 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn85 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn84 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn88 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents barBookings As DevExpress.XtraBars.Bar
    Friend WithEvents mnuBookingsModify As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuBookingsRemove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuBookingsShow As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuBookingsReport As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem4 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuBookingsSearch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents mnuBookingsShowCustomer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuBookingsShowInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuBookingsGoToCheckIn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuBookingsGoToCheckOut As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuBookingsRecur As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuBookingsProperties As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barStatus As DevExpress.XtraBars.Bar
    Friend WithEvents ssRows As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbBookingsShow As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents barCustomers As DevExpress.XtraBars.Bar
    Friend WithEvents gcCustomers As DevExpress.XtraGrid.GridControl
End Class
End Namespace
