Namespace PA
Partial Class frmXInvoice
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents grpMain As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBack As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNext As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barStatus As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents barMenu As DevExpress.XtraBars.Bar
    Friend WithEvents gcInvoice As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewInvoice As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPetName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPeakLow As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mnuExtras As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuExtrasAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuExtrasModify As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuExtrasRemove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPayments As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuReport As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuPaymentsList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ssBalance As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents ssNet As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents ssTax1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents ssTax2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents mnuPreviewInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPreviewAck As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPreviewConf As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPreviewStatement As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblVAT As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBkNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtDiscAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDiscPercent As DevExpress.XtraEditors.TextEdit

End Class
End Namespace
