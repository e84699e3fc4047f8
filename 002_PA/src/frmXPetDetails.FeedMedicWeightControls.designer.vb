Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Namespace PA
Partial Class frmXPetDetails
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents GridColumn17 As GridColumn
    Friend WithEvents GridColumn22 As GridColumn
    Friend WithEvents GridColumn18 As GridColumn
    Friend WithEvents GridColumn19 As GridColumn
    Friend WithEvents GridColumn20 As GridColumn
    Friend WithEvents GridColumn21 As GridColumn
    Friend WithEvents GridColumn23 As GridColumn
    Friend WithEvents txtFeedNotes As MemoEdit
    Friend WithEvents cmbFeedType As ComboBoxEdit
    Friend WithEvents LabelControl24 As LabelControl
    Friend WithEvents LabelControl23 As LabelControl
    Friend WithEvents GroupControl1 As GroupControl
    Friend WithEvents chkFeedAM As CheckEdit
    Friend WithEvents chkFeedNoon As CheckEdit
    Friend WithEvents chkFeedNight As CheckEdit
    Friend WithEvents chkFeedPM As CheckEdit
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents PanelControl2 As PanelControl
    Friend WithEvents gcMedic As GridControl
    Friend WithEvents viewMedic As GridView
    Friend WithEvents GridColumn11 As GridColumn
    Friend WithEvents GridColumn12 As GridColumn
    Friend WithEvents editCheck As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn13 As GridColumn
    Friend WithEvents GridColumn14 As GridColumn
    Friend WithEvents GridColumn15 As GridColumn
    Friend WithEvents GridColumn16 As GridColumn
    Friend WithEvents mnuWeightAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuWeightRemove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents PanelControl3 As PanelControl
    Friend WithEvents gcWeight As GridControl
    Friend WithEvents viewWeight As GridView
    Friend WithEvents GridColumn8 As GridColumn
    Friend WithEvents GridColumn9 As GridColumn
    Friend WithEvents GridColumn10 As GridColumn
    Friend WithEvents cmbScoreType As ComboBoxEdit
    Friend WithEvents LabelControl28 As LabelControl
    Friend WithEvents LabelControl27 As LabelControl
    Friend WithEvents LabelControl26 As LabelControl
    Friend WithEvents LabelControl25 As LabelControl
    Friend WithEvents txtScoreText As MemoEdit
    Friend WithEvents txtScores As TextEdit
    Friend WithEvents txtTotalScore As TextEdit
    Friend WithEvents lstScores As CheckedListBoxControl
    Friend WithEvents txtGroomNotes As MemoEdit
    Friend WithEvents LabelControl29 As LabelControl
    Friend WithEvents txtNotes As MemoEdit
    Friend WithEvents barBookings As DevExpress.XtraBars.Bar
    Friend WithEvents mnuInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuProperties As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents StandaloneBarDockControl3 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents PanelControl4 As PanelControl
    Friend WithEvents gcHistory As GridControl
    Friend WithEvents viewHistory As GridView
    Friend WithEvents GridColumn1 As GridColumn
    Friend WithEvents GridColumn2 As GridColumn
End Class
End Namespace
