Namespace PA
Partial Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents btnConfirmed As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnStandBy As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnProvisional As DevExpress.XtraEditors.CheckButton
    Friend WithEvents editStatus As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents editStatusImage As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuBookingsAddBooking As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuBookingsAddProvisional As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuBookingsAddStandBy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents editStatusInv As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents editStatusInvImage As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents subButtons As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BarSubItem3 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuDailyOptionsShowCheckedOut As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents mnuDailyOptionsInOutTimes As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents mnuDailyOptionsCustomerNameFirst As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents mnuDailyOptionsMergeCells As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents radRunView As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents mnuCustomersAddProvisional As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCustomersAddStandBy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPetsAddProvisional As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPetsAddStandBy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn113 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn114 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mnuDailyPreviewDailyNotes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn115 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn116 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn117 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mnuDailyPreviewDetail As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOnline As DevExpress.XtraEditors.CheckButton
    Friend WithEvents mnuDailyViewAllocations As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents mnuDailyViewCounts As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents btnRightD As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnLeftD As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnLeftM As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnLeftW As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRightW As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
