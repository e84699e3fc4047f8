Namespace PA
Partial Class frmXPetDetails
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents dlgFind As System.Windows.Forms.OpenFileDialog
    Friend WithEvents barStatus As DevExpress.XtraBars.Bar
    Friend WithEvents ssFeedWarning As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents txtAge As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtMonths As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents editMedicNotes As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents editWeight As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbGroomer As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtOLBreed As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnChangeOwner As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tabdocuments As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents StandaloneBarDockControl4 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents gcDocs As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewDocs As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents barDocs As DevExpress.XtraBars.Bar
    Friend WithEvents mnuDocsAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDocsRemove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barMedic As DevExpress.XtraBars.Bar
    Friend WithEvents mnuMedicAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuMedicRemove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents editBrowseDocs As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents editViewDoc As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkDoB As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl39 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbFeedType2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl40 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnWebcam As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editDate As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents editFrequency As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents editStatusImage As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents btnSearchVet As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents memoInventory As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents btnImageBrowse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnImageRemove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tabcustom As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents dtpCustom2 As DevExpress.XtraEditors.DateEdit
End Class
End Namespace
