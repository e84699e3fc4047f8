Namespace PA
Partial Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents viewDaily As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents run_code As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents i0 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents i1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents i2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents i3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents i4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents i5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents i6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl9 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents StandaloneBarDockControl9 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents barAddress As DevExpress.XtraBars.Bar
    Friend WithEvents gcAddress As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewAddress As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mnuAddrAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAddrModify As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAddrRemove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAddrPreviewList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAddrSearch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl10 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents barInsurers As DevExpress.XtraBars.Bar
    Friend WithEvents StandaloneBarDockControl10 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents mnuInsurerAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuInsurerModify As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuInsurerRemove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents gcInsurer As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewInsurers As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mnuInsurerSearch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents mnuDailyShowCustomer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDailyShowPet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDailyShowInvoice As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
