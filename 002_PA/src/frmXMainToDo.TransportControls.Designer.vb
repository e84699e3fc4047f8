Namespace PA
Partial Class frmXMainToDo
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents mnuTasksPreviewTasks As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DateNavigator1 As DevExpress.XtraScheduler.DateNavigator
    Friend WithEvents barStatus As DevExpress.XtraBars.Bar
    Friend WithEvents mnuTasksReport As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuTasksPreviewCustom As DevExpress.XtraBars.BarListItem
    Friend WithEvents mnuMovementsReport As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuMovementsPreviewCustom As DevExpress.XtraBars.BarListItem
    Friend WithEvents mnuServicesReport As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuServicesPreviewCustom As DevExpress.XtraBars.BarListItem
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit2 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents BarSubItem4 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuRuns As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents editMemo As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents dtpServices2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpMovements2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarSubItem14 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents popPreview As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents popEmail As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents popPrint As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents PopupPrint As DevExpress.XtraBars.PopupMenu
    Friend WithEvents mnuTasksRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents tabtransport As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents barPickup As DevExpress.XtraBars.Bar
    Friend WithEvents StandaloneBarDockControl6 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents dtpPickup2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpPickup As DevExpress.XtraEditors.DateEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents gcPickup As DevExpress.XtraGrid.GridControl
    Friend WithEvents mnuPickupReport As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuPickupBooking As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPickupCustomer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPickupPet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPickupInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPickupProperties As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPickupLogs As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPickupCheckIn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPickupCheckOut As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPickupPreviewPickup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ssRows As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents rgPickup As DevExpress.XtraEditors.RadioGroup
End Class
End Namespace
