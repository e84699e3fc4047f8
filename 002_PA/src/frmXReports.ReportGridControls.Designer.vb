Namespace PA
Partial Class frmXReports
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents tab As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents builtin As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents RTF As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents msword As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents custom As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gcReport As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewReport As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editCopies As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editActive As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editHeader As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcRTF As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewRTF As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barRTF As DevExpress.XtraBars.Bar
    Friend WithEvents mnuRTFAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuRTFModify As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuRTFRemove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents rtf_no As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents gcMSWord As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewMSWord As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents msw_name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents msw_desc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents msw_path As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents msw_no As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents barMSWord As DevExpress.XtraBars.Bar
    Friend WithEvents mnuMSWordAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuMSWordModify As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuMSWordRemove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents editor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editRTF As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents MSWeditor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editMSW As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents gcCustom As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewCustom As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents custom_name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents custom_code As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editCustom As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
End Class
End Namespace
