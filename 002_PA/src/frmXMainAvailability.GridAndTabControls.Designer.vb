Namespace PA
Partial Class frmXMainAvailability
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SchedulerStorage1 As DevExpress.XtraScheduler.SchedulerStorage
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editAllocs As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents allocations As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcAvail As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewAvail As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPeakLow As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tabAvail As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents boarding As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents grooming As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents hydrotherapy As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents daycamp As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents training As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents clubs As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents _events As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents dtpDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpDateOthers As DevExpress.XtraEditors.DateEdit
    Friend WithEvents gcOthers As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewOthers As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDateOthers As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents sfDiary As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SchedulerControl1 As DevExpress.XtraScheduler.SchedulerControl
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tt As DevExpress.Utils.ToolTipController
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit2 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblBlankScreen As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkGraph As DevExpress.XtraEditors.CheckEdit
End Class
End Namespace
