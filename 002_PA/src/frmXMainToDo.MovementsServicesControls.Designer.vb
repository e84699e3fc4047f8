Namespace PA
Partial Class frmXMainToDo
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents gcMovements As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewMovements As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents schTasks As DevExpress.XtraScheduler.SchedulerControl
    Friend WithEvents SchedulerStorage1 As DevExpress.XtraScheduler.SchedulerStorage
    Friend WithEvents tabtasks As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabservices As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gcServices As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewServices As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tabmovements As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabToDo As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barMovements As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents dtpMovements As DevExpress.XtraEditors.DateEdit
    Friend WithEvents mnuMovementsPreviewMovement As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barServices1 As DevExpress.XtraBars.Bar
    Friend WithEvents barServices2 As DevExpress.XtraBars.Bar
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents StandaloneBarDockControl3 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents dtpServices As DevExpress.XtraEditors.DateEdit
    Friend WithEvents mnuSetAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuClearAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuServicesPreviewServices As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lstTodayServices As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents barTasks As DevExpress.XtraBars.Bar
    Friend WithEvents StandaloneBarDockControl4 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
End Class
End Namespace
