Namespace PA
Partial Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents mnuInvoicesPreviewAck As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuInvoicesPreviewConf As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem10 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuInvoicesRecur As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuInvoicesProperties As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents gcInvoices As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewInvoices As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn50 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn49 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn46 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn47 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn48 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn51 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mnuPetsSearch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbInvoicesShow As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents mnuInvoicesSearch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents barAdhocs As DevExpress.XtraBars.Bar
    Friend WithEvents StandaloneBarDockControl5 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents gcAdhocs As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewAdhocs As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mnuAdhocsAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAdhocsModify As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAdhocsRemove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents barPayments As DevExpress.XtraBars.Bar
    Friend WithEvents StandaloneBarDockControl6 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents mnuPmtsAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPmtsModify As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPmtsRemove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPmtsReport As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuPmtsPreviewDetails As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents gcPayments As DevExpress.XtraGrid.GridControl
End Class
End Namespace
