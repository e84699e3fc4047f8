Namespace PA
Partial Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents viewCustomers As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn55 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn65 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn66 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn67 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn68 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn69 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn70 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn71 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn72 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn73 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn74 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn75 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mnuCustomersAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCustomersModify As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCustomersRemove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCustomersReport As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuCustomersPreviewStatement As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCustomersSearch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents barPets As DevExpress.XtraBars.Bar
    Friend WithEvents StandaloneBarDockControl3 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents gcPets As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewPets As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn53 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn54 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn56 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn57 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn58 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn59 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn60 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn61 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn62 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn63 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn64 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn52 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mnuPetsAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPetsModify As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPetsRemove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPetsReport As DevExpress.XtraBars.BarSubItem
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents barInvoices As DevExpress.XtraBars.Bar
    Friend WithEvents StandaloneBarDockControl4 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents mnuInvoicesAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuInvoicesModify As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuInvoicesRemove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem9 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuInvoicesShowCustomer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuInvoicesPet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuInvoicesShowInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuInvoicesReport As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuInvoicesPreviewInv As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
