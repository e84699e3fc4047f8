Namespace PA
Partial Class frmXBooking
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents barStatus As DevExpress.XtraBars.Bar
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents barMenu As DevExpress.XtraBars.Bar
    Friend WithEvents mnuAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuModify As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuRemove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ssRows As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNext As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBack As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents mnuSearch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents gcCustomers As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewCustomers As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblWarning As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tab As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabboarding As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabgrooming As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabhydrotherapy As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabdaycamp As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabtraining As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabclubs As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabevents As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpLeaving As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpArriving As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dteLeaving As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents dteArriving As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbDates As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbCourse As DevExpress.XtraEditors.ComboBoxEdit
End Class
End Namespace
