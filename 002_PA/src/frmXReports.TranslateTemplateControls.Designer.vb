Namespace PA
Partial Class frmXReports
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents custom_no As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StandaloneBarDockControl3 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents barCustom As DevExpress.XtraBars.Bar
    Friend WithEvents mnuCustomAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCustomModify As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCustomRemove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents dlgFind As System.Windows.Forms.OpenFileDialog
    Friend WithEvents email As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editEmailRTF As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents editEmailMSWord As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents editEmailBuiltIn As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents emailMSWord As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editEmailCustom As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents rtf_email_no As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents msw_email_no As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents custom_email_no As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents translate As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents gcTranslations As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewTranslations As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents RepositoryItemButtonEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StandaloneBarDockControl4 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents mnuTransAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuTransModify As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuTransRemove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editTranslate As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editReloadCustom As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents advanced As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editAdvanced As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents printer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editPrinter As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents template As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents gcTemplate As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewTemplate As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editEmailText As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StandaloneBarDockControl5 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents barTemplate As DevExpress.XtraBars.Bar
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents mnuTemplateAdd As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
