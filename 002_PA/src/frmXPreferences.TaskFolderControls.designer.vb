Namespace PA
Partial Class frmXPreferences
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents cmbConfirmedTask As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl168 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seConfirmedDays As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents chkProvTask As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents seDays As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents chkConfirmedTask As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl136 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbOnlineTask As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbProvTask As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl167 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seOnlineDays As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents chkOnlineTask As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmbBookingsTask As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl166 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents seBookingDays As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents chkBookingsTask As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmbPickupText As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbPickup As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chkPickupTask As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rgPetScores As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents sfFolders As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnBrowseArchive As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtArchiveFolder As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl42 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnBrowseBackups As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtBackupsFolder As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl176 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDebugFolder As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl175 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTempFolder As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl174 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSystemFolder As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl165 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDataFolder As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl164 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnBrowseLogos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtLogosFolder As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl181 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnBrowsePhotos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtPhotosFolder As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl180 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnBrowseDocs As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtDocsFolder As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl179 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnBrowseReports As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtReportsFolder As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl178 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnBrowseEmails As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtEmailFolder As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl177 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnBrowseRunMap As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtRunMapFolder As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl182 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents LabelControl183 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl184 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcHCEOccupied As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewHCEOccupied As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editHCEProgress As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents colBgHCEOccEnd As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents lblHCEFree As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
