Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Namespace PA
Partial Class frmXPreferences
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents PanelControl1 As PanelControl
    Friend WithEvents lstSetup As ListBoxControl
    Friend WithEvents sfKeys As GroupControl
    Friend WithEvents gcFunction As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewFunctions As GridView
    Friend WithEvents GridColumn5 As GridColumn
    Friend WithEvents GridColumn7 As GridColumn
    Friend WithEvents GridView3 As GridView
    Friend WithEvents sfHiding As GroupControl
    Friend WithEvents lblBalance As TextEdit
    Friend WithEvents lblCount As TextEdit
    Friend WithEvents LabelControl7 As LabelControl
    Friend WithEvents LabelControl6 As LabelControl
    Friend WithEvents LabelControl5 As LabelControl
    Friend WithEvents LabelControl4 As LabelControl
    Friend WithEvents LabelControl3 As LabelControl
    Friend WithEvents LabelControl2 As LabelControl
    Friend WithEvents LabelControl1 As LabelControl
    Friend WithEvents cmbArchive As ComboBoxEdit
    Friend WithEvents btnArchive As SimpleButton
    Friend WithEvents dtpArchive As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnCancel As SimpleButton
    Friend WithEvents btnOK As SimpleButton
    Friend WithEvents dlgBrowse As System.Windows.Forms.OpenFileDialog
    Friend WithEvents dlgArchive As System.Windows.Forms.SaveFileDialog
    Friend WithEvents sfEmailSettings As GroupControl
    Friend WithEvents txtSMTPUser As TextEdit
    Friend WithEvents txtSMTPPassword As TextEdit
    Friend WithEvents txtSenderName As TextEdit
    Friend WithEvents txtSenderEmail As TextEdit
    Friend WithEvents txtMessageTimeout As TextEdit
    Friend WithEvents txtSMTPPort As TextEdit
    Friend WithEvents txtSMTPServer As TextEdit
    Friend WithEvents cmbEmail As ComboBoxEdit
    Friend WithEvents LabelControl17 As LabelControl
    Friend WithEvents LabelControl16 As LabelControl
    Friend WithEvents LabelControl15 As LabelControl
    Friend WithEvents LabelControl14 As LabelControl
    Friend WithEvents LabelControl13 As LabelControl
    Friend WithEvents LabelControl12 As LabelControl
    Friend WithEvents LabelControl11 As LabelControl
    Friend WithEvents LabelControl10 As LabelControl
    Friend WithEvents LabelControl8 As LabelControl
    Friend WithEvents sfLogo As GroupControl
    Friend WithEvents btnBrowseLogo As SimpleButton
    Friend WithEvents cmbAlignment As ComboBoxEdit
    Friend WithEvents txtLogoPath As TextEdit
    Friend WithEvents LabelControl20 As LabelControl
    Friend WithEvents LabelControl19 As LabelControl
    Friend WithEvents LabelControl18 As LabelControl
    Friend WithEvents imgLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents sfVAT As GroupControl
    Friend WithEvents cmbNetGross As ComboBoxEdit
    Friend WithEvents txtTax2 As TextEdit
    Friend WithEvents txtVatNoName As TextEdit
    Friend WithEvents txtVatNo As TextEdit
    Friend WithEvents txtTax1 As TextEdit
    Friend WithEvents LabelControl33 As LabelControl
    Friend WithEvents LabelControl30 As LabelControl
    Friend WithEvents LabelControl27 As LabelControl
    Friend WithEvents LabelControl26 As LabelControl
    Friend WithEvents LabelControl25 As LabelControl
    Friend WithEvents LabelControl24 As LabelControl
    Friend WithEvents LabelControl21 As LabelControl
    Friend WithEvents chkVat As CheckEdit
    Friend WithEvents sfPassword As GroupControl
    Friend WithEvents txtPassword1 As TextEdit
    Friend WithEvents txtPassword As TextEdit
End Class
End Namespace
