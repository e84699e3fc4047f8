Namespace PA
Partial Class frmXCustomer
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents cmbSource As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAdhocsAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTotalAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNoshowAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCancelledAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPastAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblFutureAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAdhocsCount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTotalCount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNoshowCount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCancelledCount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPastCount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblFutureCount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents XtraTabPage9 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtRecommend As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnRecommend As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage10 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabcontacts As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabmisc As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabnotes As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabpets As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabdocuments As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabadhocs As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabpayments As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabsummary As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents barDocs As DevExpress.XtraBars.Bar
    Friend WithEvents mnuDocsAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDocsRemove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl5 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents gcDocs As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewDocs As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editBrowseDocs As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editViewDoc As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents dlgFind As System.Windows.Forms.OpenFileDialog
    Friend WithEvents txtMobile2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tabcustom As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtCustom1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCustom3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCustom3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCustom2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCustom2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCustom1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents cmbCustRef As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents mnuPaymentsDelete As DevExpress.XtraBars.BarButtonItem

End Class
End Namespace
