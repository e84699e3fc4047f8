Imports DevExpress.XtraEditors

Namespace PA
Partial Class frmXPreferences
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents txtWorkStart As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl107 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnBrowseTemplate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtTemplate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl110 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl114 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl113 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl112 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colGridLines As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents colEvenRow As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents colOddRow As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl43 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tasks As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblTaskDone As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colTaskDone As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents checkin As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents colBgCheck As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents LabelControl75 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sfOnline As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl86 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl115 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl116 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl118 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl119 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl120 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl121 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFTPSite As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl124 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUploadFreq As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDownloadFreq As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFTPPassword As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFTPUsername As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl122 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents hyperOnlinePetAdmin As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents hyperOnlineLanreLix As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents chkHorizLines As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblCallerID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbCallerID As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblUnknown As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl128 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colBgUnknown As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents colFgUnknown As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents lblTask4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colTask4 As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents lblTask3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colTask3 As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents lblTask2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colTask2 As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents lblTask1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colTask1 As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents lblTask7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colTask7 As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents lblTask6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colTask6 As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents lblTask5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colTask5 As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents lblTask8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colTask8 As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents txtTask1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkTask1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl129 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTask8 As TextEdit
End Class
End Namespace
