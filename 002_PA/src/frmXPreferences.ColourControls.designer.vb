Namespace PA
Partial Class frmXPreferences
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents LabelControl74 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl79 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents HyperLinkEdit4 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents LabelControl76 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkSSL As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnTestEmail As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtTestEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dlgFolder As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents cmbSkins As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents colFgMale As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colFgFemaleSpey As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents colBgFemale As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents colFgFemale As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents colBgMaleNeut As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents colFgMaleNeut As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents colBgMale As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl41 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl37 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colBgIsolate As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents colFgIsolate As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents colBgFemaleInSeason As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents colFgFemaleInSeason As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents colBgFemaleSpey As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents availability As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents runallocation As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents dailyview As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblMale As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblIsolate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFemaleInSeason As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFemaleSpey As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFemale As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMaleNeut As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblThisBooking As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblThisPet As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblIsolated As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFull As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOccupied As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEmpty As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colBgThisPet As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents LabelControl89 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl90 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl91 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colFgEmpty As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents LabelControl92 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl93 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl94 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl95 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl96 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colBgEmpty As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents colBgThisBooking As DevExpress.XtraEditors.ColorEdit
End Class
End Namespace
