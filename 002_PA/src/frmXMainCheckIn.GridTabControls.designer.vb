Namespace PA
Partial Class frmXMainCheckIn
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barCheckIn As DevExpress.XtraBars.Bar
    Friend WithEvents barStatus As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents gcCheckIn As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewCheckIn As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents tabCheckIn As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents boarding As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents grooming As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents hydrotherapy As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents daycamp As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents training As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents clubs As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents _events As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents dtpCheckIn As DevExpress.XtraEditors.DateEdit
    Friend WithEvents chkShow As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents mnuCheckIn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuReport As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem3 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents ssRows As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ssOverdue As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ssContact As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPreviewCheckIn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPreviewRunCardThis As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPreviewRunCardAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPreviewContractThis As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPreviewContractAll As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
