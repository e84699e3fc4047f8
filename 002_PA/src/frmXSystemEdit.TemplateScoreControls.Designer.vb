Namespace PA
Partial Class frmXSystemEdit
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents txtSurDesc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl70 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lstSpecies As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents chkResInactive As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents udALertLow As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents udAlertPeak As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents udAlert As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl72 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAlertLow As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl78 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAlertPeak As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl76 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl73 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBookingStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl79 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbRunGroup As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents sfRunClosed As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbRunCode As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents dtpClosedTo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpClosedFrom As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl85 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl80 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl82 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sfTemplate As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lstTemplateScreens As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents txtTemplateDesc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTemplateName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl81 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl83 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl84 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents cmbBkStatusNew As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents sfScoreValue As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbScoreType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtScoreValue As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl87 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl88 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl94 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents udScoreValue As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents sfScoreResult As DevExpress.XtraEditors.GroupControl
    Friend WithEvents udMinScoreResult As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl91 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents udMaxScoreResult As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtScoreResult As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl86 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl89 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkAutoSMS As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmbAutoSend As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl90 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinAutoDays As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents chkOnline As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmbBookingTypeSMS As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl75 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl77 As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
