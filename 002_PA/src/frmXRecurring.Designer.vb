Namespace PA
Partial Class frmXRecurring
  Inherits DevExpress.XtraEditors.XtraForm

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXRecurring))
    Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
    Me.txtEndTime = New DevExpress.XtraEditors.TextEdit()
    Me.txtStartTime = New DevExpress.XtraEditors.TextEdit()
    Me.txtEndDate = New DevExpress.XtraEditors.TextEdit()
    Me.txtStartDate = New DevExpress.XtraEditors.TextEdit()
    Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
    Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
    Me.txtPets = New DevExpress.XtraEditors.TextEdit()
    Me.txtCustomer = New DevExpress.XtraEditors.TextEdit()
    Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
    Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
    Me.grpBoarding = New DevExpress.XtraEditors.GroupControl()
    Me.rgBoarding2 = New DevExpress.XtraEditors.RadioGroup()
    Me.rgBoarding1 = New DevExpress.XtraEditors.RadioGroup()
    Me.tab = New DevExpress.XtraTab.XtraTabControl()
    Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
    Me.txtDailyDays = New DevExpress.XtraEditors.SpinEdit()
    Me.rgDaily = New DevExpress.XtraEditors.RadioGroup()
    Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
    Me.chkTuesday = New DevExpress.XtraEditors.CheckEdit()
    Me.chkWednesday = New DevExpress.XtraEditors.CheckEdit()
    Me.chkThursday = New DevExpress.XtraEditors.CheckEdit()
    Me.chkFriday = New DevExpress.XtraEditors.CheckEdit()
    Me.chkSunday = New DevExpress.XtraEditors.CheckEdit()
    Me.chkSaturday = New DevExpress.XtraEditors.CheckEdit()
    Me.chkMonday = New DevExpress.XtraEditors.CheckEdit()
    Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
    Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
    Me.txtWeeklyWeek = New DevExpress.XtraEditors.SpinEdit()
    Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
    Me.cmbMonthlyDay = New DevExpress.XtraEditors.ComboBoxEdit()
    Me.cmbMonthlyFreq = New DevExpress.XtraEditors.ComboBoxEdit()
    Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
    Me.txtMonthlyMonth = New DevExpress.XtraEditors.SpinEdit()
    Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
    Me.txtMonthlyDay = New DevExpress.XtraEditors.SpinEdit()
    Me.rgMonthly = New DevExpress.XtraEditors.RadioGroup()
    Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
    Me.txtYearlyDay = New DevExpress.XtraEditors.SpinEdit()
    Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
    Me.cmbYearlyFreq = New DevExpress.XtraEditors.ComboBoxEdit()
    Me.cmbYearlyDay = New DevExpress.XtraEditors.ComboBoxEdit()
    Me.cmbYearlyMonth2 = New DevExpress.XtraEditors.ComboBoxEdit()
    Me.cmbYearlyMonth1 = New DevExpress.XtraEditors.ComboBoxEdit()
    Me.rgYearly = New DevExpress.XtraEditors.RadioGroup()
    Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
    Me.lstDates = New DevExpress.XtraEditors.ListBoxControl()
    Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
    Me.dtpEnd = New DevExpress.XtraEditors.DateEdit()
    Me.txtOccurrences = New DevExpress.XtraEditors.SpinEdit()
    Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
    Me.dtpNewStartDate = New DevExpress.XtraEditors.DateEdit()
    Me.rgWhen = New DevExpress.XtraEditors.RadioGroup()
    Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
    Me.btnCreate = New DevExpress.XtraEditors.SimpleButton()
    CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl1.SuspendLayout()
    CType(Me.txtEndTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtStartTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtEndDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtStartDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtPets.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtCustomer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.grpBoarding, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.grpBoarding.SuspendLayout()
    CType(Me.rgBoarding2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.rgBoarding1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.tab, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.tab.SuspendLayout()
    Me.XtraTabPage1.SuspendLayout()
    CType(Me.txtDailyDays.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.rgDaily.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.XtraTabPage2.SuspendLayout()
    CType(Me.chkTuesday.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chkWednesday.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chkThursday.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chkFriday.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chkSunday.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chkSaturday.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chkMonday.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtWeeklyWeek.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.XtraTabPage3.SuspendLayout()
    CType(Me.cmbMonthlyDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cmbMonthlyFreq.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtMonthlyMonth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtMonthlyDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.rgMonthly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.XtraTabPage4.SuspendLayout()
    CType(Me.txtYearlyDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cmbYearlyFreq.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cmbYearlyDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cmbYearlyMonth2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cmbYearlyMonth1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.rgYearly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl3.SuspendLayout()
    CType(Me.lstDates, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupControl4.SuspendLayout()
    CType(Me.dtpEnd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.dtpEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtOccurrences.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.dtpNewStartDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.dtpNewStartDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.rgWhen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    'GroupControl1
    Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.GroupControl1.AppearanceCaption.Options.UseFont = True
    Me.GroupControl1.Controls.Add(Me.txtEndTime)
    Me.GroupControl1.Controls.Add(Me.txtStartTime)
    Me.GroupControl1.Controls.Add(Me.txtEndDate)
    Me.GroupControl1.Controls.Add(Me.txtStartDate)
    Me.GroupControl1.Controls.Add(Me.LabelControl4)
    Me.GroupControl1.Controls.Add(Me.LabelControl3)
    Me.GroupControl1.Controls.Add(Me.txtPets)
    Me.GroupControl1.Controls.Add(Me.txtCustomer)
    Me.GroupControl1.Controls.Add(Me.LabelControl2)
    Me.GroupControl1.Controls.Add(Me.LabelControl1)
    Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
    Me.GroupControl1.Name = "GroupControl1"
    Me.GroupControl1.Size = New System.Drawing.Size(577, 90)
    Me.GroupControl1.TabIndex = 0
    Me.GroupControl1.Text = "Booking"
    'txtEndTime
    Me.txtEndTime.Location = New System.Drawing.Point(494, 58)
    Me.txtEndTime.Name = "txtEndTime"
    Me.txtEndTime.Properties.ReadOnly = True
    Me.txtEndTime.Size = New System.Drawing.Size(48, 20)
    Me.txtEndTime.TabIndex = 9
    'txtStartTime
    Me.txtStartTime.Location = New System.Drawing.Point(494, 32)
    Me.txtStartTime.Name = "txtStartTime"
    Me.txtStartTime.Properties.ReadOnly = True
    Me.txtStartTime.Size = New System.Drawing.Size(48, 20)
    Me.txtStartTime.TabIndex = 8
    'txtEndDate
    Me.txtEndDate.Location = New System.Drawing.Point(380, 58)
    Me.txtEndDate.Name = "txtEndDate"
    Me.txtEndDate.Properties.ReadOnly = True
    Me.txtEndDate.Size = New System.Drawing.Size(108, 20)
    Me.txtEndDate.TabIndex = 7
    'txtStartDate
    Me.txtStartDate.Location = New System.Drawing.Point(380, 32)
    Me.txtStartDate.Name = "txtStartDate"
    Me.txtStartDate.Properties.ReadOnly = True
    Me.txtStartDate.Size = New System.Drawing.Size(108, 20)
    Me.txtStartDate.TabIndex = 6
    'LabelControl4
    Me.LabelControl4.Location = New System.Drawing.Point(324, 35)
    Me.LabelControl4.Name = "LabelControl4"
    Me.LabelControl4.Size = New System.Drawing.Size(50, 13)
    Me.LabelControl4.TabIndex = 5
    Me.LabelControl4.Text = "Start Date"
    'LabelControl3
    Me.LabelControl3.Location = New System.Drawing.Point(330, 61)
    Me.LabelControl3.Name = "LabelControl3"
    Me.LabelControl3.Size = New System.Drawing.Size(44, 13)
    Me.LabelControl3.TabIndex = 4
    Me.LabelControl3.Text = "End Date"
    'txtPets
    Me.txtPets.Location = New System.Drawing.Point(81, 58)
    Me.txtPets.Name = "txtPets"
    Me.txtPets.Properties.ReadOnly = True
    Me.txtPets.Size = New System.Drawing.Size(211, 20)
    Me.txtPets.TabIndex = 3
    'txtCustomer
    Me.txtCustomer.Location = New System.Drawing.Point(81, 32)
    Me.txtCustomer.Name = "txtCustomer"
    Me.txtCustomer.Properties.ReadOnly = True
    Me.txtCustomer.Size = New System.Drawing.Size(211, 20)
    Me.txtCustomer.TabIndex = 2
    'LabelControl2
    Me.LabelControl2.Location = New System.Drawing.Point(54, 61)
    Me.LabelControl2.Name = "LabelControl2"
    Me.LabelControl2.Size = New System.Drawing.Size(21, 13)
    Me.LabelControl2.TabIndex = 1
    Me.LabelControl2.Text = "Pets"
    'LabelControl1
    Me.LabelControl1.Location = New System.Drawing.Point(29, 35)
    Me.LabelControl1.Name = "LabelControl1"
    Me.LabelControl1.Size = New System.Drawing.Size(46, 13)
    Me.LabelControl1.TabIndex = 0
    Me.LabelControl1.Text = "Customer"
    'grpBoarding
    Me.grpBoarding.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.grpBoarding.AppearanceCaption.Options.UseFont = True
    Me.grpBoarding.Controls.Add(Me.rgBoarding2)
    Me.grpBoarding.Controls.Add(Me.rgBoarding1)
    Me.grpBoarding.Location = New System.Drawing.Point(12, 340)
    Me.grpBoarding.Name = "grpBoarding"
    Me.grpBoarding.Size = New System.Drawing.Size(577, 102)
    Me.grpBoarding.TabIndex = 1
    Me.grpBoarding.Text = "Boarding Options"
    'rgBoarding2
    Me.rgBoarding2.EditValue = "keep"
    Me.rgBoarding2.Enabled = False
    Me.rgBoarding2.Location = New System.Drawing.Point(301, 30)
    Me.rgBoarding2.Name = "rgBoarding2"
    Me.rgBoarding2.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("keep", "Keep same size booking (number of days)"), New DevExpress.XtraEditors.Controls.RadioGroupItem("month", "Make booking one month long")})
    Me.rgBoarding2.Size = New System.Drawing.Size(262, 60)
    Me.rgBoarding2.TabIndex = 7
    'rgBoarding1
    Me.rgBoarding1.EditValue = "leave"
    Me.rgBoarding1.Location = New System.Drawing.Point(17, 30)
    Me.rgBoarding1.Name = "rgBoarding1"
    Me.rgBoarding1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("leave", "Leave runs unallocated"), New DevExpress.XtraEditors.Controls.RadioGroupItem("allocate", "Allocate run used on last day of booking")})
    Me.rgBoarding1.Size = New System.Drawing.Size(262, 60)
    Me.rgBoarding1.TabIndex = 6
    'tab
    Me.tab.Location = New System.Drawing.Point(12, 108)
    Me.tab.Name = "tab"
    Me.tab.SelectedTabPage = Me.XtraTabPage1
    Me.tab.Size = New System.Drawing.Size(431, 116)
    Me.tab.TabIndex = 2
    Me.tab.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4})
    'XtraTabPage1
    Me.XtraTabPage1.Controls.Add(Me.txtDailyDays)
    Me.XtraTabPage1.Controls.Add(Me.rgDaily)
    Me.XtraTabPage1.Name = "XtraTabPage1"
    Me.XtraTabPage1.Size = New System.Drawing.Size(425, 88)
    Me.XtraTabPage1.Text = "Daily"
    'txtDailyDays
    Me.txtDailyDays.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
    Me.txtDailyDays.Location = New System.Drawing.Point(71, 21)
    Me.txtDailyDays.Name = "txtDailyDays"
    Me.txtDailyDays.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.txtDailyDays.Properties.IsFloatValue = False
    Me.txtDailyDays.Properties.Mask.EditMask = "N00"
    Me.txtDailyDays.Size = New System.Drawing.Size(61, 20)
    Me.txtDailyDays.TabIndex = 1
    'rgDaily
    Me.rgDaily.EditValue = "days"
    Me.rgDaily.Location = New System.Drawing.Point(14, 12)
    Me.rgDaily.Name = "rgDaily"
    Me.rgDaily.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("days", "Every                          day(s)"), New DevExpress.XtraEditors.Controls.RadioGroupItem("weekday", "Every weekday")})
    Me.rgDaily.Size = New System.Drawing.Size(232, 60)
    Me.rgDaily.TabIndex = 0
    'XtraTabPage2
    Me.XtraTabPage2.Controls.Add(Me.chkTuesday)
    Me.XtraTabPage2.Controls.Add(Me.chkWednesday)
    Me.XtraTabPage2.Controls.Add(Me.chkThursday)
    Me.XtraTabPage2.Controls.Add(Me.chkFriday)
    Me.XtraTabPage2.Controls.Add(Me.chkSunday)
    Me.XtraTabPage2.Controls.Add(Me.chkSaturday)
    Me.XtraTabPage2.Controls.Add(Me.chkMonday)
    Me.XtraTabPage2.Controls.Add(Me.LabelControl6)
    Me.XtraTabPage2.Controls.Add(Me.LabelControl5)
    Me.XtraTabPage2.Controls.Add(Me.txtWeeklyWeek)
    Me.XtraTabPage2.Name = "XtraTabPage2"
    Me.XtraTabPage2.Size = New System.Drawing.Size(425, 88)
    Me.XtraTabPage2.Text = "Weekly"
    'chkTuesday
    Me.chkTuesday.Location = New System.Drawing.Point(88, 48)
    Me.chkTuesday.Name = "chkTuesday"
    Me.chkTuesday.Properties.Caption = "Tuesday"
    Me.chkTuesday.Size = New System.Drawing.Size(83, 19)
    Me.chkTuesday.TabIndex = 11
    'chkWednesday
    Me.chkWednesday.Location = New System.Drawing.Point(171, 48)
    Me.chkWednesday.Name = "chkWednesday"
    Me.chkWednesday.Properties.Caption = "Wednesday"
    Me.chkWednesday.Size = New System.Drawing.Size(83, 19)
    Me.chkWednesday.TabIndex = 10
    'chkThursday
    Me.chkThursday.Location = New System.Drawing.Point(254, 48)
    Me.chkThursday.Name = "chkThursday"
    Me.chkThursday.Properties.Caption = "Thursday"
    Me.chkThursday.Size = New System.Drawing.Size(83, 19)
    Me.chkThursday.TabIndex = 9
    'chkFriday
    Me.chkFriday.Location = New System.Drawing.Point(337, 48)
    Me.chkFriday.Name = "chkFriday"
    Me.chkFriday.Properties.Caption = "Friday"
    Me.chkFriday.Size = New System.Drawing.Size(83, 19)
    Me.chkFriday.TabIndex = 8
    'chkSunday
    Me.chkSunday.Location = New System.Drawing.Point(337, 12)
    Me.chkSunday.Name = "chkSunday"
    Me.chkSunday.Properties.Caption = "Sunday"
    Me.chkSunday.Size = New System.Drawing.Size(74, 19)
    Me.chkSunday.TabIndex = 7
    'chkSaturday
    Me.chkSaturday.Location = New System.Drawing.Point(254, 12)
    Me.chkSaturday.Name = "chkSaturday"
    Me.chkSaturday.Properties.Caption = "Saturday"
    Me.chkSaturday.Size = New System.Drawing.Size(77, 19)
    Me.chkSaturday.TabIndex = 6
    'chkMonday
    Me.chkMonday.Location = New System.Drawing.Point(5, 48)
    Me.chkMonday.Name = "chkMonday"
    Me.chkMonday.Properties.Caption = "Monday"
    Me.chkMonday.Size = New System.Drawing.Size(83, 19)
    Me.chkMonday.TabIndex = 5
    'LabelControl6
    Me.LabelControl6.Location = New System.Drawing.Point(157, 15)
    Me.LabelControl6.Name = "LabelControl6"
    Me.LabelControl6.Size = New System.Drawing.Size(53, 13)
    Me.LabelControl6.TabIndex = 4
    Me.LabelControl6.Text = "week(s) on"
    'LabelControl5
    Me.LabelControl5.Location = New System.Drawing.Point(25, 15)
    Me.LabelControl5.Name = "LabelControl5"
    Me.LabelControl5.Size = New System.Drawing.Size(59, 13)
    Me.LabelControl5.TabIndex = 3
    Me.LabelControl5.Text = "Recur every"
    'txtWeeklyWeek
    Me.txtWeeklyWeek.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
    Me.txtWeeklyWeek.Location = New System.Drawing.Point(90, 12)
    Me.txtWeeklyWeek.Name = "txtWeeklyWeek"
    Me.txtWeeklyWeek.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.txtWeeklyWeek.Properties.IsFloatValue = False
    Me.txtWeeklyWeek.Properties.Mask.EditMask = "N00"
    Me.txtWeeklyWeek.Size = New System.Drawing.Size(61, 20)
    Me.txtWeeklyWeek.TabIndex = 2
    'XtraTabPage3
    Me.XtraTabPage3.Controls.Add(Me.cmbMonthlyDay)
    Me.XtraTabPage3.Controls.Add(Me.cmbMonthlyFreq)
    Me.XtraTabPage3.Controls.Add(Me.LabelControl8)
    Me.XtraTabPage3.Controls.Add(Me.txtMonthlyMonth)
    Me.XtraTabPage3.Controls.Add(Me.LabelControl7)
    Me.XtraTabPage3.Controls.Add(Me.txtMonthlyDay)
    Me.XtraTabPage3.Controls.Add(Me.rgMonthly)
    Me.XtraTabPage3.Name = "XtraTabPage3"
    Me.XtraTabPage3.Size = New System.Drawing.Size(425, 88)
    Me.XtraTabPage3.Text = "Monthly"
    'cmbMonthlyDay
    Me.cmbMonthlyDay.EditValue = "day"
    Me.cmbMonthlyDay.Location = New System.Drawing.Point(130, 44)
    Me.cmbMonthlyDay.Name = "cmbMonthlyDay"
    Me.cmbMonthlyDay.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cmbMonthlyDay.Properties.Items.AddRange(New Object() {"day", "weekday", "weekend day", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday", "Sunday"})
    Me.cmbMonthlyDay.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
    Me.cmbMonthlyDay.Size = New System.Drawing.Size(96, 20)
    Me.cmbMonthlyDay.TabIndex = 8
    'cmbMonthlyFreq
    Me.cmbMonthlyFreq.EditValue = "first"
    Me.cmbMonthlyFreq.Location = New System.Drawing.Point(63, 44)
    Me.cmbMonthlyFreq.Name = "cmbMonthlyFreq"
    Me.cmbMonthlyFreq.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cmbMonthlyFreq.Properties.Items.AddRange(New Object() {"first", "second", "third", "fourth", "last"})
    Me.cmbMonthlyFreq.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
    Me.cmbMonthlyFreq.Size = New System.Drawing.Size(61, 20)
    Me.cmbMonthlyFreq.TabIndex = 7
    'LabelControl8
    Me.LabelControl8.Location = New System.Drawing.Point(366, 36)
    Me.LabelControl8.Name = "LabelControl8"
    Me.LabelControl8.Size = New System.Drawing.Size(43, 13)
    Me.LabelControl8.TabIndex = 6
    Me.LabelControl8.Text = "month(s)"
    'txtMonthlyMonth
    Me.txtMonthlyMonth.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
    Me.txtMonthlyMonth.Location = New System.Drawing.Point(299, 33)
    Me.txtMonthlyMonth.Name = "txtMonthlyMonth"
    Me.txtMonthlyMonth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.txtMonthlyMonth.Properties.IsFloatValue = False
    Me.txtMonthlyMonth.Properties.Mask.EditMask = "N00"
    Me.txtMonthlyMonth.Properties.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
    Me.txtMonthlyMonth.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
    Me.txtMonthlyMonth.Size = New System.Drawing.Size(61, 20)
    Me.txtMonthlyMonth.TabIndex = 5
    'LabelControl7
    Me.LabelControl7.Location = New System.Drawing.Point(252, 36)
    Me.LabelControl7.Name = "LabelControl7"
    Me.LabelControl7.Size = New System.Drawing.Size(41, 13)
    Me.LabelControl7.TabIndex = 4
    Me.LabelControl7.Text = "of every"
    'txtMonthlyDay
    Me.txtMonthlyDay.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
    Me.txtMonthlyDay.Location = New System.Drawing.Point(63, 20)
    Me.txtMonthlyDay.Name = "txtMonthlyDay"
    Me.txtMonthlyDay.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.txtMonthlyDay.Properties.IsFloatValue = False
    Me.txtMonthlyDay.Properties.Mask.EditMask = "N00"
    Me.txtMonthlyDay.Properties.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
    Me.txtMonthlyDay.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
    Me.txtMonthlyDay.Size = New System.Drawing.Size(61, 20)
    Me.txtMonthlyDay.TabIndex = 3
    'rgMonthly
    Me.rgMonthly.EditValue = "day"
    Me.rgMonthly.Location = New System.Drawing.Point(14, 12)
    Me.rgMonthly.Name = "rgMonthly"
    Me.rgMonthly.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("day", "Day"), New DevExpress.XtraEditors.Controls.RadioGroupItem("frequency", "The")})
    Me.rgMonthly.Size = New System.Drawing.Size(232, 60)
    Me.rgMonthly.TabIndex = 0
    'XtraTabPage4
    Me.XtraTabPage4.Controls.Add(Me.txtYearlyDay)
    Me.XtraTabPage4.Controls.Add(Me.LabelControl9)
    Me.XtraTabPage4.Controls.Add(Me.cmbYearlyFreq)
    Me.XtraTabPage4.Controls.Add(Me.cmbYearlyDay)
    Me.XtraTabPage4.Controls.Add(Me.cmbYearlyMonth2)
    Me.XtraTabPage4.Controls.Add(Me.cmbYearlyMonth1)
    Me.XtraTabPage4.Controls.Add(Me.rgYearly)
    Me.XtraTabPage4.Name = "XtraTabPage4"
    Me.XtraTabPage4.Size = New System.Drawing.Size(425, 88)
    Me.XtraTabPage4.Text = "Yearly"
    'txtYearlyDay
    Me.txtYearlyDay.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
    Me.txtYearlyDay.Location = New System.Drawing.Point(174, 19)
    Me.txtYearlyDay.Name = "txtYearlyDay"
    Me.txtYearlyDay.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.txtYearlyDay.Properties.IsFloatValue = False
    Me.txtYearlyDay.Properties.Mask.EditMask = "N00"
    Me.txtYearlyDay.Properties.MaxValue = New Decimal(New Integer() {31, 0, 0, 0})
    Me.txtYearlyDay.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
    Me.txtYearlyDay.Size = New System.Drawing.Size(61, 20)
    Me.txtYearlyDay.TabIndex = 15
    'LabelControl9
    Me.LabelControl9.Location = New System.Drawing.Point(283, 48)
    Me.LabelControl9.Name = "LabelControl9"
    Me.LabelControl9.Size = New System.Drawing.Size(11, 13)
    Me.LabelControl9.TabIndex = 13
    Me.LabelControl9.Text = "of"
    'cmbYearlyFreq
    Me.cmbYearlyFreq.EditValue = "first"
    Me.cmbYearlyFreq.Location = New System.Drawing.Point(72, 45)
    Me.cmbYearlyFreq.Name = "cmbYearlyFreq"
    Me.cmbYearlyFreq.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cmbYearlyFreq.Properties.Items.AddRange(New Object() {"first", "second", "third", "fourth", "last"})
    Me.cmbYearlyFreq.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
    Me.cmbYearlyFreq.Size = New System.Drawing.Size(96, 20)
    Me.cmbYearlyFreq.TabIndex = 12
    'cmbYearlyDay
    Me.cmbYearlyDay.EditValue = "day"
    Me.cmbYearlyDay.Location = New System.Drawing.Point(174, 45)
    Me.cmbYearlyDay.Name = "cmbYearlyDay"
    Me.cmbYearlyDay.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cmbYearlyDay.Properties.Items.AddRange(New Object() {"day", "weekday", "weekend day", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday", "Sunday"})
    Me.cmbYearlyDay.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
    Me.cmbYearlyDay.Size = New System.Drawing.Size(103, 20)
    Me.cmbYearlyDay.TabIndex = 11
    'cmbYearlyMonth2
    Me.cmbYearlyMonth2.EditValue = "January"
    Me.cmbYearlyMonth2.Location = New System.Drawing.Point(299, 45)
    Me.cmbYearlyMonth2.Name = "cmbYearlyMonth2"
    Me.cmbYearlyMonth2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cmbYearlyMonth2.Properties.Items.AddRange(New Object() {"January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"})
    Me.cmbYearlyMonth2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
    Me.cmbYearlyMonth2.Size = New System.Drawing.Size(103, 20)
    Me.cmbYearlyMonth2.TabIndex = 10
    'cmbYearlyMonth1
    Me.cmbYearlyMonth1.EditValue = "January"
    Me.cmbYearlyMonth1.Location = New System.Drawing.Point(71, 19)
    Me.cmbYearlyMonth1.Name = "cmbYearlyMonth1"
    Me.cmbYearlyMonth1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cmbYearlyMonth1.Properties.Items.AddRange(New Object() {"January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"})
    Me.cmbYearlyMonth1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
    Me.cmbYearlyMonth1.Size = New System.Drawing.Size(97, 20)
    Me.cmbYearlyMonth1.TabIndex = 9
    'rgYearly
    Me.rgYearly.EditValue = "month"
    Me.rgYearly.Location = New System.Drawing.Point(14, 12)
    Me.rgYearly.Name = "rgYearly"
    Me.rgYearly.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("month", "Every"), New DevExpress.XtraEditors.Controls.RadioGroupItem("frequency", "The")})
    Me.rgYearly.Size = New System.Drawing.Size(397, 60)
    Me.rgYearly.TabIndex = 1
    'GroupControl3
    Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.GroupControl3.AppearanceCaption.Options.UseFont = True
    Me.GroupControl3.Controls.Add(Me.lstDates)
    Me.GroupControl3.Location = New System.Drawing.Point(449, 108)
    Me.GroupControl3.Name = "GroupControl3"
    Me.GroupControl3.Size = New System.Drawing.Size(140, 226)
    Me.GroupControl3.TabIndex = 3
    Me.GroupControl3.Text = "Recur Dates"
    'lstDates
    Me.lstDates.Location = New System.Drawing.Point(5, 25)
    Me.lstDates.Name = "lstDates"
    Me.lstDates.Size = New System.Drawing.Size(130, 196)
    Me.lstDates.TabIndex = 0
    'GroupControl4
    Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
    Me.GroupControl4.AppearanceCaption.Options.UseFont = True
    Me.GroupControl4.Controls.Add(Me.dtpEnd)
    Me.GroupControl4.Controls.Add(Me.txtOccurrences)
    Me.GroupControl4.Controls.Add(Me.LabelControl10)
    Me.GroupControl4.Controls.Add(Me.dtpNewStartDate)
    Me.GroupControl4.Controls.Add(Me.rgWhen)
    Me.GroupControl4.Location = New System.Drawing.Point(12, 230)
    Me.GroupControl4.Name = "GroupControl4"
    Me.GroupControl4.Size = New System.Drawing.Size(431, 104)
    Me.GroupControl4.TabIndex = 4
    Me.GroupControl4.Text = "Recur When"
    'dtpEnd
    Me.dtpEnd.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
    Me.dtpEnd.Location = New System.Drawing.Point(263, 61)
    Me.dtpEnd.Name = "dtpEnd"
    Me.dtpEnd.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
    Me.dtpEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.dtpEnd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.dtpEnd.Size = New System.Drawing.Size(115, 20)
    Me.dtpEnd.TabIndex = 84
    'txtOccurrences
    Me.txtOccurrences.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
    Me.txtOccurrences.Location = New System.Drawing.Point(263, 35)
    Me.txtOccurrences.Name = "txtOccurrences"
    Me.txtOccurrences.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.txtOccurrences.Properties.IsFloatValue = False
    Me.txtOccurrences.Properties.Mask.EditMask = "N00"
    Me.txtOccurrences.Size = New System.Drawing.Size(50, 20)
    Me.txtOccurrences.TabIndex = 85
    'LabelControl10
    Me.LabelControl10.Location = New System.Drawing.Point(17, 38)
    Me.LabelControl10.Name = "LabelControl10"
    Me.LabelControl10.Size = New System.Drawing.Size(50, 13)
    Me.LabelControl10.TabIndex = 85
    Me.LabelControl10.Text = "Start Date"
    'dtpNewStartDate
    Me.dtpNewStartDate.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
    Me.dtpNewStartDate.Location = New System.Drawing.Point(73, 35)
    Me.dtpNewStartDate.Name = "dtpNewStartDate"
    Me.dtpNewStartDate.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
    Me.dtpNewStartDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.dtpNewStartDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
    Me.dtpNewStartDate.Size = New System.Drawing.Size(115, 20)
    Me.dtpNewStartDate.TabIndex = 83
    'rgWhen
    Me.rgWhen.EditValue = "after"
    Me.rgWhen.Location = New System.Drawing.Point(204, 29)
    Me.rgWhen.Name = "rgWhen"
    Me.rgWhen.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("after", "After                          occurrences"), New DevExpress.XtraEditors.Controls.RadioGroupItem("by", "End By")})
    Me.rgWhen.Size = New System.Drawing.Size(209, 60)
    Me.rgWhen.TabIndex = 5
    'btnCancel
    Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.btnCancel.Location = New System.Drawing.Point(524, 448)
    Me.btnCancel.Name = "btnCancel"
    Me.btnCancel.Size = New System.Drawing.Size(65, 25)
    Me.btnCancel.TabIndex = 118
    Me.btnCancel.Text = "Cancel"
    'btnCreate
    Me.btnCreate.Location = New System.Drawing.Point(453, 448)
    Me.btnCreate.Name = "btnCreate"
    Me.btnCreate.Size = New System.Drawing.Size(65, 25)
    Me.btnCreate.TabIndex = 119
    Me.btnCreate.Text = "Create"
    'frmXRecurring
    Me.AcceptButton = Me.btnCreate
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.CancelButton = Me.btnCancel
    Me.ClientSize = New System.Drawing.Size(601, 489)
    Me.Controls.Add(Me.btnCreate)
    Me.Controls.Add(Me.btnCancel)
    Me.Controls.Add(Me.GroupControl4)
    Me.Controls.Add(Me.GroupControl3)
    Me.Controls.Add(Me.tab)
    Me.Controls.Add(Me.grpBoarding)
    Me.Controls.Add(Me.GroupControl1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "frmXRecurring"
    Me.Text = "Recurring Booking"
    CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl1.ResumeLayout(False)
    Me.GroupControl1.PerformLayout()
    CType(Me.txtEndTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtStartTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtEndDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtStartDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtPets.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtCustomer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.grpBoarding, System.ComponentModel.ISupportInitialize).EndInit()
    Me.grpBoarding.ResumeLayout(False)
    CType(Me.rgBoarding2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.rgBoarding1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.tab, System.ComponentModel.ISupportInitialize).EndInit()
    Me.tab.ResumeLayout(False)
    Me.XtraTabPage1.ResumeLayout(False)
    CType(Me.txtDailyDays.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.rgDaily.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    Me.XtraTabPage2.ResumeLayout(False)
    Me.XtraTabPage2.PerformLayout()
    CType(Me.chkTuesday.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.chkWednesday.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.chkThursday.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.chkFriday.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.chkSunday.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.chkSaturday.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.chkMonday.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtWeeklyWeek.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    Me.XtraTabPage3.ResumeLayout(False)
    Me.XtraTabPage3.PerformLayout()
    CType(Me.cmbMonthlyDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cmbMonthlyFreq.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtMonthlyMonth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtMonthlyDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.rgMonthly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    Me.XtraTabPage4.ResumeLayout(False)
    Me.XtraTabPage4.PerformLayout()
    CType(Me.txtYearlyDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cmbYearlyFreq.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cmbYearlyDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cmbYearlyMonth2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cmbYearlyMonth1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.rgYearly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl3.ResumeLayout(False)
    CType(Me.lstDates, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupControl4.ResumeLayout(False)
    Me.GroupControl4.PerformLayout()
    CType(Me.dtpEnd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.dtpEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtOccurrences.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.dtpNewStartDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.dtpNewStartDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.rgWhen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
End Class
End Namespace
