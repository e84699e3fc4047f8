Namespace PA
Partial Class frmXService
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents grpMain As DevExpress.XtraEditors.GroupControl
    Friend WithEvents splitter As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barMenu As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNext As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBack As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcService As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewService As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editUnits As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mnuApply As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuClear As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmb As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblCombo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grpNotes As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lstUnits As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents lstFrequency As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents lstService As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents lstPet As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents btnPrevNotes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txxtNotes As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents barStatus As DevExpress.XtraBars.Bar
    Friend WithEvents ssLastDay As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents ssInsurer As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents editServiceOn As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents editServiceOff As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents btnUp As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDown As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents mnuNotes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents chkAllPets As System.Windows.Forms.CheckBox
    Friend WithEvents colPickup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDropoff As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmbDropoff As DevExpress.XtraBars.BarEditItem
    Friend WithEvents dropoff As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents mnuDropoffMain As DevExpress.XtraBars.BarSubItem
End Class
End Namespace
