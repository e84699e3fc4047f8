Namespace PA
Partial Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents viewPayments As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mnuAdhocsSearch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents mnuPmtsSearch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpPmt2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpPmt1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents barVets As DevExpress.XtraBars.Bar
    Friend WithEvents StandaloneBarDockControl7 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents gcVets As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewVets As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mnuVetsAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuVetsModify As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuVetsRemove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuVetsReport As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuVetsPreviewList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuVetsSearch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbDailyViewAnimal As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl8 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents dtpDailyView As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblLeftMonth As DevExpress.XtraEditors.LabelControl
    Friend WithEvents barDaily As DevExpress.XtraBars.Bar
    Friend WithEvents StandaloneBarDockControl8 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents mnuDailyAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDailyModify As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDailyRemove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDailyShow As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuDailyReport As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuDailyView As DevExpress.XtraBars.BarSubItem
    Friend WithEvents gcDaily As DevExpress.XtraGrid.GridControl

End Class
End Namespace
