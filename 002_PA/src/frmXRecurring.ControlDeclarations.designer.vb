Namespace PA
Partial Class frmXRecurring
    Inherits DevExpress.XtraEditors.XtraForm
#Region "   Windows Form Designer generated code "
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCustomer As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents grpBoarding As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtEndTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtStartTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEndDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtStartDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPets As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tab As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rgDaily As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents txtDailyDays As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents chkTuesday As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkWednesday As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkThursday As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFriday As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkSunday As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkSaturday As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkMonday As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtWeeklyWeek As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents rgMonthly As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMonthlyMonth As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMonthlyDay As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cmbMonthlyDay As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbMonthlyFreq As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbYearlyFreq As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbYearlyDay As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbYearlyMonth2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbYearlyMonth1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents rgYearly As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lstDates As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dtpEnd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtOccurrences As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpNewStartDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents rgWhen As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents rgBoarding1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents rgBoarding2 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
#End Region
End Class
End Namespace
