Namespace PA
Partial Class frmXPreferences
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'txtLeavingFri
        '
        Me.txtLeavingFri.Name = "txtLeavingFri"
        '
        '
        '
        Me.txtLeavingFri.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLeavingFri.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtLeavingFri.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtLeavingFri.Properties.Mask.EditMask = "t"
        Me.txtLeavingFri.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtLeavingFri.Size = New System.Drawing.Size(80, 20)
        Me.txtLeavingFri.TabIndex = 9
        '
        'LabelControl195
        '
        Me.LabelControl195.Location = New System.Drawing.Point(52, 114)
        Me.LabelControl195.Name = "LabelControl195"
        Me.LabelControl195.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl195.TabIndex = 123
        Me.LabelControl195.Text = "Thursday"
        '
        'txtArrivingThu
        '
        Me.txtArrivingThu.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.txtArrivingThu.Location = New System.Drawing.Point(107, 111)
        Me.txtArrivingThu.Name = "txtArrivingThu"
        '
        '
        '
        Me.txtArrivingThu.Properties.Appearance.Options.UseTextOptions = True
        Me.txtArrivingThu.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtArrivingThu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtArrivingThu.Properties.Mask.EditMask = "t"
        Me.txtArrivingThu.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtArrivingThu.Size = New System.Drawing.Size(80, 20)
        Me.txtArrivingThu.TabIndex = 6
        '
        'LabelControl196
        '
        Me.LabelControl196.Location = New System.Drawing.Point(194, 114)
        Me.LabelControl196.Name = "LabelControl196"
        Me.LabelControl196.Size = New System.Drawing.Size(4, 13)
        Me.LabelControl196.TabIndex = 126
        Me.LabelControl196.Text = "/"
        '
        'txtLeavingThu
        '
        Me.txtLeavingThu.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.txtLeavingThu.Location = New System.Drawing.Point(206, 111)
        Me.txtLeavingThu.Name = "txtLeavingThu"
        '
        '
        '
        Me.txtLeavingThu.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLeavingThu.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtLeavingThu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtLeavingThu.Properties.Mask.EditMask = "t"
        Me.txtLeavingThu.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtLeavingThu.Size = New System.Drawing.Size(80, 20)
        Me.txtLeavingThu.TabIndex = 7
        '
        'LabelControl193
        '
        Me.LabelControl193.Location = New System.Drawing.Point(40, 88)
        Me.LabelControl193.Name = "LabelControl193"
        Me.LabelControl193.Size = New System.Drawing.Size(57, 13)
        Me.LabelControl193.TabIndex = 119
        Me.LabelControl193.Text = "Wednesday"
        '
        'txtArrivingWed
        '
        Me.txtArrivingWed.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.txtArrivingWed.Location = New System.Drawing.Point(107, 85)
        Me.txtArrivingWed.Name = "txtArrivingWed"
        '
        '
        '
        Me.txtArrivingWed.Properties.Appearance.Options.UseTextOptions = True
        Me.txtArrivingWed.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtArrivingWed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtArrivingWed.Properties.Mask.EditMask = "t"
        Me.txtArrivingWed.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtArrivingWed.Size = New System.Drawing.Size(80, 20)
        Me.txtArrivingWed.TabIndex = 4
        '
        'LabelControl194
        '
        Me.LabelControl194.Location = New System.Drawing.Point(194, 88)
        Me.LabelControl194.Name = "LabelControl194"
        Me.LabelControl194.Size = New System.Drawing.Size(4, 13)
        Me.LabelControl194.TabIndex = 122
        Me.LabelControl194.Text = "/"
        '
        'txtLeavingWed
        '
        Me.txtLeavingWed.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.txtLeavingWed.Location = New System.Drawing.Point(206, 85)
        Me.txtLeavingWed.Name = "txtLeavingWed"
        '
        '
        '
        Me.txtLeavingWed.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLeavingWed.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtLeavingWed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtLeavingWed.Properties.Mask.EditMask = "t"
        Me.txtLeavingWed.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtLeavingWed.Size = New System.Drawing.Size(80, 20)
        Me.txtLeavingWed.TabIndex = 5
        '
        'LabelControl191
        '
        Me.LabelControl191.Location = New System.Drawing.Point(56, 62)
        Me.LabelControl191.Name = "LabelControl191"
        Me.LabelControl191.Size = New System.Drawing.Size(41, 13)
        Me.LabelControl191.TabIndex = 115
        Me.LabelControl191.Text = "Tuesday"
        '
        'txtArrivingTue
        '
        Me.txtArrivingTue.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.txtArrivingTue.Location = New System.Drawing.Point(107, 59)
        Me.txtArrivingTue.Name = "txtArrivingTue"
        '
        '
        '
        Me.txtArrivingTue.Properties.Appearance.Options.UseTextOptions = True
        Me.txtArrivingTue.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtArrivingTue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtArrivingTue.Properties.Mask.EditMask = "t"
        Me.txtArrivingTue.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtArrivingTue.Size = New System.Drawing.Size(80, 20)
        Me.txtArrivingTue.TabIndex = 2
        '
        'LabelControl192
        '
        Me.LabelControl192.Location = New System.Drawing.Point(194, 62)
        Me.LabelControl192.Name = "LabelControl192"
        Me.LabelControl192.Size = New System.Drawing.Size(4, 13)
        Me.LabelControl192.TabIndex = 118
        Me.LabelControl192.Text = "/"
        '
        'txtLeavingTue
        '
        Me.txtLeavingTue.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.txtLeavingTue.Location = New System.Drawing.Point(206, 59)
        Me.txtLeavingTue.Name = "txtLeavingTue"
        '
        '
        '
        Me.txtLeavingTue.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLeavingTue.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtLeavingTue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtLeavingTue.Properties.Mask.EditMask = "t"
        Me.txtLeavingTue.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtLeavingTue.Size = New System.Drawing.Size(80, 20)
        Me.txtLeavingTue.TabIndex = 3
        '
        'LabelControl65
        '
        Me.LabelControl65.Location = New System.Drawing.Point(59, 37)
        Me.LabelControl65.Name = "LabelControl65"
        Me.LabelControl65.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl65.TabIndex = 111
        Me.LabelControl65.Text = "Monday"
        '
        'txtArrivingMon
        '
        Me.txtArrivingMon.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.txtArrivingMon.Location = New System.Drawing.Point(107, 33)
        Me.txtArrivingMon.Name = "txtArrivingMon"
        '
        '
        '
        Me.txtArrivingMon.Properties.Appearance.Options.UseTextOptions = True
        Me.txtArrivingMon.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtArrivingMon.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtArrivingMon.Properties.Mask.EditMask = "t"
        Me.txtArrivingMon.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtArrivingMon.Size = New System.Drawing.Size(80, 20)
        Me.txtArrivingMon.TabIndex = 0
        '
        'LabelControl53
        '
        Me.LabelControl53.Location = New System.Drawing.Point(194, 36)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(4, 13)
        Me.LabelControl53.TabIndex = 114
        Me.LabelControl53.Text = "/"
        '
        'txtLeavingMon
        '
        Me.txtLeavingMon.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.txtLeavingMon.Location = New System.Drawing.Point(206, 33)
        Me.txtLeavingMon.Name = "txtLeavingMon"
        '
        '
        '
        Me.txtLeavingMon.Properties.Appearance.Options.UseTextOptions = True
        Me.txtLeavingMon.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtLeavingMon.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtLeavingMon.Properties.Mask.EditMask = "t"
        Me.txtLeavingMon.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtLeavingMon.Size = New System.Drawing.Size(80, 20)
        Me.txtLeavingMon.TabIndex = 1
        '
        'cmbRollover
        '
        Me.cmbRollover.Location = New System.Drawing.Point(177, 326)
        Me.cmbRollover.Name = "cmbRollover"
        Me.cmbRollover.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRollover.Properties.Items.AddRange(New Object() {"Automatic", "None"})
        Me.cmbRollover.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRollover.Size = New System.Drawing.Size(134, 20)
        Me.cmbRollover.TabIndex = 16
        '
        'LabelControl126
        '
        Me.LabelControl126.Location = New System.Drawing.Point(105, 329)
        Me.LabelControl126.Name = "LabelControl126"
        Me.LabelControl126.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl126.TabIndex = 109
        Me.LabelControl126.Text = "Date Rollover"
        '
        'lblCallerID
        '
        Me.lblCallerID.Location = New System.Drawing.Point(95, 355)
        Me.lblCallerID.Name = "lblCallerID"
        Me.lblCallerID.Size = New System.Drawing.Size(76, 13)
        Me.lblCallerID.TabIndex = 108
        Me.lblCallerID.Text = "Caller ID Device"
        '
        'cmbCallerID
        '
        Me.cmbCallerID.Location = New System.Drawing.Point(177, 352)
        Me.cmbCallerID.Name = "cmbCallerID"
        Me.cmbCallerID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCallerID.Properties.Items.AddRange(New Object() {"Yes (assign pets to actual runs)", "No (simply enter number of runs needed)"})
        Me.cmbCallerID.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCallerID.Size = New System.Drawing.Size(282, 20)
        Me.cmbCallerID.TabIndex = 17
        '
        'LabelControl108
        '
        Me.LabelControl108.Location = New System.Drawing.Point(263, 278)
        Me.LabelControl108.Name = "LabelControl108"
        Me.LabelControl108.Size = New System.Drawing.Size(10, 13)
        Me.LabelControl108.TabIndex = 103
        Me.LabelControl108.Text = "to"
        '
        'txtWorkEnd
        '
        Me.txtWorkEnd.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.txtWorkEnd.Location = New System.Drawing.Point(277, 274)
        Me.txtWorkEnd.Name = "txtWorkEnd"
        '
        '
        '
        Me.txtWorkEnd.Properties.Appearance.Options.UseTextOptions = True
        Me.txtWorkEnd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtWorkEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtWorkEnd.Properties.Mask.EditMask = "t"
        Me.txtWorkEnd.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtWorkEnd.Size = New System.Drawing.Size(80, 20)
        Me.txtWorkEnd.TabIndex = 15
        '
        'txtWorkStart
        '
        Me.txtWorkStart.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.txtWorkStart.Location = New System.Drawing.Point(177, 274)
        Me.txtWorkStart.Name = "txtWorkStart"
        '
        '
        '
        Me.txtWorkStart.Properties.Appearance.Options.UseTextOptions = True
        Me.txtWorkStart.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtWorkStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtWorkStart.Properties.Mask.EditMask = "t"
        Me.txtWorkStart.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtWorkStart.Size = New System.Drawing.Size(80, 20)
        Me.txtWorkStart.TabIndex = 14
        '
        'LabelControl107
        '
        Me.LabelControl107.Location = New System.Drawing.Point(72, 278)
        Me.LabelControl107.Name = "LabelControl107"
        Me.LabelControl107.Size = New System.Drawing.Size(99, 13)
        Me.LabelControl107.TabIndex = 100
        Me.LabelControl107.Text = "Working Day (Tasks)"
        '
        'sfGeneralFlags
        '
        Me.sfGeneralFlags.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfGeneralFlags.AppearanceCaption.Options.UseFont = True
        Me.sfGeneralFlags.Controls.Add(Me.chkReportTimes)
        Me.sfGeneralFlags.Controls.Add(Me.chkReportIcons)
        Me.sfGeneralFlags.Controls.Add(Me.chkShowBalance)
        Me.sfGeneralFlags.Controls.Add(Me.cmbAdjustNoshow)
        Me.sfGeneralFlags.Controls.Add(Me.chkAdjustNoshow)
        Me.sfGeneralFlags.Controls.Add(Me.chkAddExtra)
        Me.sfGeneralFlags.Controls.Add(Me.lblCancelPercent2)
        Me.sfGeneralFlags.Controls.Add(Me.txtCancelPercent2)
        Me.sfGeneralFlags.Controls.Add(Me.lblCancelFee2)
        Me.sfGeneralFlags.Controls.Add(Me.lblCancelPercent1)
        Me.sfGeneralFlags.Controls.Add(Me.txtCancelPercent1)
        Me.sfGeneralFlags.Controls.Add(Me.lblCancelFee1)
        Me.sfGeneralFlags.Controls.Add(Me.rgPetScores)
        Me.sfGeneralFlags.Controls.Add(Me.chkAllocRuns)
        Me.sfGeneralFlags.Controls.Add(Me.cmbAdjustCancelled)
        Me.sfGeneralFlags.Controls.Add(Me.chkAdjust)
        Me.sfGeneralFlags.Controls.Add(Me.chkThresholdCharge)
        Me.sfGeneralFlags.Controls.Add(Me.chkThresholdAlloc)
        Me.sfGeneralFlags.Controls.Add(Me.chkDebug)
        Me.sfGeneralFlags.Controls.Add(Me.chkDisconnect)
        Me.sfGeneralFlags.Controls.Add(Me.chkMessage)
        Me.sfGeneralFlags.Controls.Add(Me.chkHighlight)
        Me.sfGeneralFlags.Controls.Add(Me.chkNewIsolated)
        Me.sfGeneralFlags.Controls.Add(Me.chkCheckIn)
        Me.sfGeneralFlags.Controls.Add(Me.chkDisableAuditTrack)
        Me.sfGeneralFlags.Controls.Add(Me.chkBalance)
        Me.sfGeneralFlags.Controls.Add(Me.chkInocMessage)
        Me.sfGeneralFlags.Controls.Add(Me.chkCustWarning)
        Me.sfGeneralFlags.Location = New System.Drawing.Point(144, 5)
        Me.sfGeneralFlags.Name = "sfGeneralFlags"
        Me.sfGeneralFlags.Size = New System.Drawing.Size(628, 388)
        Me.sfGeneralFlags.TabIndex = 93
        Me.sfGeneralFlags.Text = "General (Flags)"
        '
        'chkReportTimes
        '
        Me.chkReportTimes.Location = New System.Drawing.Point(380, 351)
        Me.chkReportTimes.Name = "chkReportTimes"
        Me.chkReportTimes.Properties.Caption = "Show times on customer reports"
        Me.chkReportTimes.Size = New System.Drawing.Size(230, 19)
        Me.chkReportTimes.TabIndex = 113
        '
        'chkReportIcons
        '
        Me.chkReportIcons.Location = New System.Drawing.Point(380, 326)
        Me.chkReportIcons.Name = "chkReportIcons"
        Me.chkReportIcons.Properties.Caption = "Display Report menu print/email icons"
        Me.chkReportIcons.Size = New System.Drawing.Size(230, 19)
        Me.chkReportIcons.TabIndex = 112
        '
        'chkShowBalance
        '
        Me.chkShowBalance.Location = New System.Drawing.Point(380, 301)
        Me.chkShowBalance.Name = "chkShowBalance"
        Me.chkShowBalance.Properties.Caption = "Display customer balance"
        Me.chkShowBalance.Size = New System.Drawing.Size(230, 19)
        Me.chkShowBalance.TabIndex = 111
        '
        'cmbAdjustNoshow
        '
        Me.cmbAdjustNoshow.Location = New System.Drawing.Point(206, 73)
        Me.cmbAdjustNoshow.Name = "cmbAdjustNoshow"
        Me.cmbAdjustNoshow.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAdjustNoshow.Properties.Items.AddRange(New Object() {"to match payments", "to zero"})
        Me.cmbAdjustNoshow.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbAdjustNoshow.Size = New System.Drawing.Size(119, 20)
        Me.cmbAdjustNoshow.TabIndex = 109
        '
        'chkAdjustNoshow
        '
        Me.chkAdjustNoshow.Location = New System.Drawing.Point(25, 74)
        Me.chkAdjustNoshow.Name = "chkAdjustNoshow"
        Me.chkAdjustNoshow.Properties.Caption = "Adjust no-show booking value"
        Me.chkAdjustNoshow.Size = New System.Drawing.Size(180, 19)
        Me.chkAdjustNoshow.TabIndex = 110
        '
        'chkAddExtra
        '
        Me.chkAddExtra.Location = New System.Drawing.Point(380, 276)
        Me.chkAddExtra.Name = "chkAddExtra"
        Me.chkAddExtra.Properties.Caption = "Prompt to add Extras"
        Me.chkAddExtra.Size = New System.Drawing.Size(230, 19)
        Me.chkAddExtra.TabIndex = 108
        '
        'lblCancelPercent2
        '
        Me.lblCancelPercent2.Location = New System.Drawing.Point(570, 77)
        Me.lblCancelPercent2.Name = "lblCancelPercent2"
        Me.lblCancelPercent2.Size = New System.Drawing.Size(22, 13)
        Me.lblCancelPercent2.TabIndex = 107
        Me.lblCancelPercent2.Text = "%%"
        '
        'txtCancelPercent2
        '
        Me.txtCancelPercent2.Location = New System.Drawing.Point(510, 75)
        Me.txtCancelPercent2.Name = "txtCancelPercent2"
        Me.txtCancelPercent2.Properties.Mask.EditMask = "f3"
        Me.txtCancelPercent2.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtCancelPercent2.Size = New System.Drawing.Size(46, 20)
        Me.txtCancelPercent2.TabIndex = 106
        '
        'lblCancelFee2
        '
        Me.lblCancelFee2.Location = New System.Drawing.Point(380, 78)
        Me.lblCancelFee2.Name = "lblCancelFee2"
        Me.lblCancelFee2.Size = New System.Drawing.Size(125, 13)
        Me.lblCancelFee2.TabIndex = 105
        Me.lblCancelFee2.Text = "Cancellation/ no-show fee"
        '
        'lblCancelPercent1
        '
        Me.lblCancelPercent1.Location = New System.Drawing.Point(570, 52)
        Me.lblCancelPercent1.Name = "lblCancelPercent1"
        Me.lblCancelPercent1.Size = New System.Drawing.Size(22, 13)
        Me.lblCancelPercent1.TabIndex = 104
        Me.lblCancelPercent1.Text = "%%"
        '
        'txtCancelPercent1
        '
        Me.txtCancelPercent1.Location = New System.Drawing.Point(509, 50)
        Me.txtCancelPercent1.Name = "txtCancelPercent1"
        Me.txtCancelPercent1.Properties.Mask.EditMask = "f3"
        Me.txtCancelPercent1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtCancelPercent1.Size = New System.Drawing.Size(46, 20)
        Me.txtCancelPercent1.TabIndex = 103
        '
        'lblCancelFee1
        '
        Me.lblCancelFee1.Location = New System.Drawing.Point(380, 53)
        Me.lblCancelFee1.Name = "lblCancelFee1"
        Me.lblCancelFee1.Size = New System.Drawing.Size(125, 13)
        Me.lblCancelFee1.TabIndex = 102
        Me.lblCancelFee1.Text = "Cancellation/ no-show fee"
        '
        'rgPetScores
        '
        Me.rgPetScores.EditValue = "Pickup"
        Me.rgPetScores.Location = New System.Drawing.Point(23, 283)
        Me.rgPetScores.Name = "rgPetScores"
        Me.rgPetScores.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("Add", "Add Pet Scores"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Multiply", "Multiply Pet Scores")})
        Me.rgPetScores.Size = New System.Drawing.Size(225, 60)
        Me.rgPetScores.TabIndex = 101
        '
        'chkAllocRuns
        '
        Me.chkAllocRuns.Location = New System.Drawing.Point(25, 250)
        Me.chkAllocRuns.Name = "chkAllocRuns"
        Me.chkAllocRuns.Properties.Caption = "Use Run Count when no runs are allocated"
        Me.chkAllocRuns.Size = New System.Drawing.Size(334, 19)
        Me.chkAllocRuns.TabIndex = 20
        '
        'cmbAdjustCancelled
        '
        Me.cmbAdjustCancelled.Location = New System.Drawing.Point(206, 49)
        Me.cmbAdjustCancelled.Name = "cmbAdjustCancelled"
        Me.cmbAdjustCancelled.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAdjustCancelled.Properties.Items.AddRange(New Object() {"to match payments", "to zero"})
        Me.cmbAdjustCancelled.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbAdjustCancelled.Size = New System.Drawing.Size(119, 20)
        Me.cmbAdjustCancelled.TabIndex = 12
        '
        'chkAdjust
        '
        Me.chkAdjust.Location = New System.Drawing.Point(25, 50)
        Me.chkAdjust.Name = "chkAdjust"
        Me.chkAdjust.Properties.Caption = "Adjust cancelled booking value"
        Me.chkAdjust.Size = New System.Drawing.Size(180, 19)
        Me.chkAdjust.TabIndex = 15
        '
        'chkThresholdCharge
        '
        Me.chkThresholdCharge.Location = New System.Drawing.Point(25, 224)
        Me.chkThresholdCharge.Name = "chkThresholdCharge"
        Me.chkThresholdCharge.Properties.Caption = "Threshold time affects last day charging"
        Me.chkThresholdCharge.Size = New System.Drawing.Size(334, 19)
        Me.chkThresholdCharge.TabIndex = 14
        '
        'chkThresholdAlloc
        '
        Me.chkThresholdAlloc.Location = New System.Drawing.Point(25, 199)
        Me.chkThresholdAlloc.Name = "chkThresholdAlloc"
        Me.chkThresholdAlloc.Properties.Caption = "Threshold time affects last day allocations"
        Me.chkThresholdAlloc.Size = New System.Drawing.Size(334, 19)
        Me.chkThresholdAlloc.TabIndex = 13
        '
        'chkDebug
        '
        Me.chkDebug.Location = New System.Drawing.Point(25, 174)
        Me.chkDebug.Name = "chkDebug"
        Me.chkDebug.Properties.Caption = "Save debug info (used by Technical Assistance)"
        Me.chkDebug.Size = New System.Drawing.Size(334, 19)
        Me.chkDebug.TabIndex = 11
        '
        'chkDisconnect
        '
        Me.chkDisconnect.Location = New System.Drawing.Point(25, 149)
        Me.chkDisconnect.Name = "chkDisconnect"
        Me.chkDisconnect.Properties.Caption = "Force database disconnect on logoff"
        Me.chkDisconnect.Size = New System.Drawing.Size(315, 19)
        Me.chkDisconnect.TabIndex = 8
        '
        'chkMessage
        '
        Me.chkMessage.Location = New System.Drawing.Point(380, 126)
        Me.chkMessage.Name = "chkMessage"
        Me.chkMessage.Properties.Caption = "Booking added/changed message"
        Me.chkMessage.Size = New System.Drawing.Size(238, 19)
        Me.chkMessage.TabIndex = 0
        '
        'chkHighlight
        '
        Me.chkHighlight.Location = New System.Drawing.Point(380, 151)
        Me.chkHighlight.Name = "chkHighlight"
        Me.chkHighlight.Properties.Caption = "Highlight ""isolated"" pets"
        Me.chkHighlight.Size = New System.Drawing.Size(238, 19)
        Me.chkHighlight.TabIndex = 1
        '
        'chkNewIsolated
        '
        Me.chkNewIsolated.Location = New System.Drawing.Point(380, 176)
        Me.chkNewIsolated.Name = "chkNewIsolated"
        Me.chkNewIsolated.Properties.Caption = "Default new pet to ""isolated"""
        Me.chkNewIsolated.Size = New System.Drawing.Size(253, 19)
        Me.chkNewIsolated.TabIndex = 2
        '
        'chkCheckIn
        '
        Me.chkCheckIn.Location = New System.Drawing.Point(25, 124)
        Me.chkCheckIn.Name = "chkCheckIn"
        Me.chkCheckIn.Properties.Caption = "Include cancelled/no-shows in check in/out screens"
        Me.chkCheckIn.Size = New System.Drawing.Size(308, 19)
        Me.chkCheckIn.TabIndex = 7
        '
        'chkDisableAuditTrack
        '
        Me.chkDisableAuditTrack.Location = New System.Drawing.Point(380, 251)
        Me.chkDisableAuditTrack.Name = "chkDisableAuditTrack"
        Me.chkDisableAuditTrack.Properties.Caption = "Disable Bookings Audit Track"
        Me.chkDisableAuditTrack.Size = New System.Drawing.Size(230, 19)
        Me.chkDisableAuditTrack.TabIndex = 5
        '
        'chkBalance
        '
        Me.chkBalance.Location = New System.Drawing.Point(25, 99)
        Me.chkBalance.Name = "chkBalance"
        Me.chkBalance.Properties.Caption = "Include cancelled/no-shows in customer balances"
        Me.chkBalance.Size = New System.Drawing.Size(337, 19)
        Me.chkBalance.TabIndex = 6
        '
        'chkInocMessage
        '
        Me.chkInocMessage.Location = New System.Drawing.Point(380, 226)
        Me.chkInocMessage.Name = "chkInocMessage"
        Me.chkInocMessage.Properties.Caption = "Inoculations with same date message"
        Me.chkInocMessage.Size = New System.Drawing.Size(253, 19)
        Me.chkInocMessage.TabIndex = 4
        '
        'chkCustWarning
        '
        Me.chkCustWarning.Location = New System.Drawing.Point(380, 201)
        Me.chkCustWarning.Name = "chkCustWarning"
        Me.chkCustWarning.Properties.Caption = "Disguise customer warnings"
        Me.chkCustWarning.Size = New System.Drawing.Size(253, 19)
        Me.chkCustWarning.TabIndex = 3
        '
        'sfDiary
        '
        Me.sfDiary.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfDiary.AppearanceCaption.Options.UseFont = True
        Me.sfDiary.Controls.Add(Me.dteWalkStart)
        Me.sfDiary.Controls.Add(Me.dteWalkEnd)
        Me.sfDiary.Controls.Add(Me.LabelControl207)
        Me.sfDiary.Controls.Add(Me.dteGroomEnd)
        Me.sfDiary.Controls.Add(Me.dteHydroStart)
        Me.sfDiary.Controls.Add(Me.dteHydroEnd)
        Me.sfDiary.Controls.Add(Me.dteDaycampStart)
        Me.sfDiary.Controls.Add(Me.dteDaycampEnd)
        Me.sfDiary.Controls.Add(Me.LabelControl105)
        Me.sfDiary.Controls.Add(Me.LabelControl100)
        Me.sfDiary.Controls.Add(Me.LabelControl98)
        Me.sfDiary.Controls.Add(Me.dteGroomStart)
        Me.sfDiary.Controls.Add(Me.LabelControl81)
        Me.sfDiary.Controls.Add(Me.LabelControl88)
        Me.sfDiary.Location = New System.Drawing.Point(144, 5)
        Me.sfDiary.Name = "sfDiary"
        Me.sfDiary.Size = New System.Drawing.Size(628, 388)
        Me.sfDiary.TabIndex = 95
        Me.sfDiary.Text = "Diary Times"
        '
        'dteWalkStart
        '
        Me.dteWalkStart.EditValue = New Date(2010, 12, 14, 0, 0, 0, 0)
        Me.dteWalkStart.Location = New System.Drawing.Point(162, 190)
        Me.dteWalkStart.Name = "dteWalkStart"
        '
        '
        '
        Me.dteWalkStart.Properties.Appearance.Options.UseTextOptions = True
        Me.dteWalkStart.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.dteWalkStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteWalkStart.Properties.Mask.EditMask = "t"
        Me.dteWalkStart.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.dteWalkStart.Size = New System.Drawing.Size(80, 20)
        Me.dteWalkStart.TabIndex = 10
        '
        'dteWalkEnd
        '
        Me.dteWalkEnd.EditValue = New Date(2010, 12, 14, 0, 0, 0, 0)
        Me.dteWalkEnd.Location = New System.Drawing.Point(286, 190)
        Me.dteWalkEnd.Name = "dteWalkEnd"
        '
        '
        '
        Me.dteWalkEnd.Properties.Appearance.Options.UseTextOptions = True
        Me.dteWalkEnd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.dteWalkEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteWalkEnd.Properties.Mask.EditMask = "t"
        Me.dteWalkEnd.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.dteWalkEnd.Size = New System.Drawing.Size(80, 20)
        Me.dteWalkEnd.TabIndex = 11
        '
        'LabelControl207
        '
        Me.LabelControl207.Location = New System.Drawing.Point(111, 193)
        Me.LabelControl207.Name = "LabelControl207"
        Me.LabelControl207.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl207.TabIndex = 12
        Me.LabelControl207.Text = "Walking"
        '
        'dteGroomEnd
        '
        Me.dteGroomEnd.EditValue = New Date(2010, 12, 14, 0, 0, 0, 0)
        Me.dteGroomEnd.Location = New System.Drawing.Point(286, 91)
        Me.dteGroomEnd.Name = "dteGroomEnd"
        '
        '
        '
        Me.dteGroomEnd.Properties.Appearance.Options.UseTextOptions = True
        Me.dteGroomEnd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.dteGroomEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteGroomEnd.Properties.Mask.EditMask = "t"
        Me.dteGroomEnd.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.dteGroomEnd.Size = New System.Drawing.Size(80, 20)
        Me.dteGroomEnd.TabIndex = 1
        '
        'dteHydroStart
        '
        Me.dteHydroStart.EditValue = New Date(2010, 12, 14, 0, 0, 0, 0)
        Me.dteHydroStart.Location = New System.Drawing.Point(162, 124)
        Me.dteHydroStart.Name = "dteHydroStart"
        '
        '
        '
        Me.dteHydroStart.Properties.Appearance.Options.UseTextOptions = True
        Me.dteHydroStart.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.dteHydroStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteHydroStart.Properties.Mask.EditMask = "t"
        Me.dteHydroStart.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.dteHydroStart.Size = New System.Drawing.Size(80, 20)
        Me.dteHydroStart.TabIndex = 2
        '
        'dteHydroEnd
        '
        Me.dteHydroEnd.EditValue = New Date(2010, 12, 14, 0, 0, 0, 0)
        Me.dteHydroEnd.Location = New System.Drawing.Point(286, 124)
        Me.dteHydroEnd.Name = "dteHydroEnd"
        '
        '
        '
        Me.dteHydroEnd.Properties.Appearance.Options.UseTextOptions = True
        Me.dteHydroEnd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.dteHydroEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteHydroEnd.Properties.Mask.EditMask = "t"
        Me.dteHydroEnd.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.dteHydroEnd.Size = New System.Drawing.Size(80, 20)
        Me.dteHydroEnd.TabIndex = 3
        '
        'dteDaycampStart
        '
        Me.dteDaycampStart.EditValue = New Date(2010, 12, 14, 0, 0, 0, 0)
        Me.dteDaycampStart.Location = New System.Drawing.Point(162, 157)
        Me.dteDaycampStart.Name = "dteDaycampStart"
        '
        '
        '
        Me.dteDaycampStart.Properties.Appearance.Options.UseTextOptions = True
        Me.dteDaycampStart.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.dteDaycampStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteDaycampStart.Properties.Mask.EditMask = "t"
        Me.dteDaycampStart.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.dteDaycampStart.Size = New System.Drawing.Size(80, 20)
        Me.dteDaycampStart.TabIndex = 4
        '
        'dteDaycampEnd
        '
        Me.dteDaycampEnd.EditValue = New Date(2010, 12, 14, 0, 0, 0, 0)
        Me.dteDaycampEnd.Location = New System.Drawing.Point(286, 157)
        Me.dteDaycampEnd.Name = "dteDaycampEnd"
        '
        '
        '
        Me.dteDaycampEnd.Properties.Appearance.Options.UseTextOptions = True
        Me.dteDaycampEnd.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.dteDaycampEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteDaycampEnd.Properties.Mask.EditMask = "t"
        Me.dteDaycampEnd.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.dteDaycampEnd.Size = New System.Drawing.Size(80, 20)
        Me.dteDaycampEnd.TabIndex = 5
        '
        'LabelControl105
        '
        Me.LabelControl105.Location = New System.Drawing.Point(103, 94)
        Me.LabelControl105.Name = "LabelControl105"
        Me.LabelControl105.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl105.TabIndex = 9
        Me.LabelControl105.Text = "Grooming"
        '
        'LabelControl100
        '
        Me.LabelControl100.Location = New System.Drawing.Point(81, 127)
        Me.LabelControl100.Name = "LabelControl100"
        Me.LabelControl100.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl100.TabIndex = 8
        Me.LabelControl100.Text = "Hydrotherapy"
        '
        'LabelControl98
        '
        Me.LabelControl98.Location = New System.Drawing.Point(99, 160)
        Me.LabelControl98.Name = "LabelControl98"
        Me.LabelControl98.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl98.TabIndex = 7
        Me.LabelControl98.Text = "Day Camp"
        '
        'dteGroomStart
        '
        Me.dteGroomStart.EditValue = New Date(2010, 12, 14, 0, 0, 0, 0)
        Me.dteGroomStart.Location = New System.Drawing.Point(162, 91)
        Me.dteGroomStart.Name = "dteGroomStart"
        '
        '
        '
        Me.dteGroomStart.Properties.Appearance.Options.UseTextOptions = True
        Me.dteGroomStart.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.dteGroomStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteGroomStart.Properties.Mask.EditMask = "t"
        Me.dteGroomStart.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.dteGroomStart.Size = New System.Drawing.Size(80, 20)
        Me.dteGroomStart.TabIndex = 0
        '
        'LabelControl81
        '
        Me.LabelControl81.Location = New System.Drawing.Point(286, 71)
        Me.LabelControl81.Name = "LabelControl81"
        Me.LabelControl81.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl81.TabIndex = 1
        Me.LabelControl81.Text = "End Time"
        '
        'LabelControl88
        '
        Me.LabelControl88.Location = New System.Drawing.Point(162, 71)
        Me.LabelControl88.Name = "LabelControl88"
        Me.LabelControl88.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl88.TabIndex = 0
        Me.LabelControl88.Text = "Start Time"
        '
        'sfColours
        '
        Me.sfColours.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfColours.AppearanceCaption.Options.UseFont = True
        Me.sfColours.Controls.Add(Me.LabelControl97)
        Me.sfColours.Controls.Add(Me.cmbStyles)
        Me.sfColours.Controls.Add(Me.XtraTabControl1)
        Me.sfColours.Controls.Add(Me.LabelControl22)
        Me.sfColours.Controls.Add(Me.cmbSkins)
        Me.sfColours.Location = New System.Drawing.Point(144, 5)
        Me.sfColours.Name = "sfColours"
        Me.sfColours.Size = New System.Drawing.Size(628, 388)
        Me.sfColours.TabIndex = 93
        Me.sfColours.Text = "Colours"
        '
        'LabelControl97
        '
        Me.LabelControl97.Location = New System.Drawing.Point(7, 107)
        Me.LabelControl97.Name = "LabelControl97"
        Me.LabelControl97.Size = New System.Drawing.Size(89, 13)
        Me.LabelControl97.TabIndex = 25
        Me.LabelControl97.Text = "Look && Feel (grids)"
        '
        'cmbStyles
        '
        Me.cmbStyles.Location = New System.Drawing.Point(7, 126)
        Me.cmbStyles.Name = "cmbStyles"
        Me.cmbStyles.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbStyles.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbStyles.Size = New System.Drawing.Size(145, 20)
        Me.cmbStyles.TabIndex = 24
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(171, 25)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.availability
        Me.XtraTabControl1.Size = New System.Drawing.Size(452, 359)
        Me.XtraTabControl1.TabIndex = 23
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.availability, Me.checkin, Me.runallocation, Me.dailyview, Me.diary, Me.tasks})
        '
        'availability
        '
        Me.availability.Controls.Add(Me.GroupBox1)
        Me.availability.Controls.Add(Me.chkHorizLines)
        Me.availability.Controls.Add(Me.LabelControl49)
        Me.availability.Controls.Add(Me.LabelControl45)
        Me.availability.Controls.Add(Me.gcOccupied)
        Me.availability.Controls.Add(Me.colBgOccEnd)
        Me.availability.Controls.Add(Me.lblFree)
        Me.availability.Controls.Add(Me.colBgFree)
        Me.availability.Controls.Add(Me.LabelControl77)
        Me.availability.Controls.Add(Me.LabelControl78)
        Me.availability.Controls.Add(Me.colBgOccStart)
        Me.availability.Name = "availability"
        Me.availability.Size = New System.Drawing.Size(446, 331)
        Me.availability.Text = "Availability"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelControl183)
        Me.GroupBox1.Controls.Add(Me.LabelControl184)
        Me.GroupBox1.Controls.Add(Me.gcHCEOccupied)
        Me.GroupBox1.Controls.Add(Me.colBgHCEOccEnd)
        Me.GroupBox1.Controls.Add(Me.lblHCEFree)
        Me.GroupBox1.Controls.Add(Me.colBgHCEFree)
        Me.GroupBox1.Controls.Add(Me.LabelControl186)
        Me.GroupBox1.Controls.Add(Me.LabelControl187)
        Me.GroupBox1.Controls.Add(Me.colBgHCEOccStart)
        Me.GroupBox1.Location = New System.Drawing.Point(41, 157)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(388, 129)
        Me.GroupBox1.TabIndex = 67
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Holiday / Closed / Empty"
        '
        'LabelControl183
        '
        Me.LabelControl183.Location = New System.Drawing.Point(138, 85)
        Me.LabelControl183.Name = "LabelControl183"
        Me.LabelControl183.Size = New System.Drawing.Size(58, 13)
        Me.LabelControl183.TabIndex = 74
        Me.LabelControl183.Text = "(end colour)"
        '
        'LabelControl184
        '
        Me.LabelControl184.Location = New System.Drawing.Point(138, 59)
        Me.LabelControl184.Name = "LabelControl184"
        Me.LabelControl184.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl184.TabIndex = 73
        Me.LabelControl184.Text = "(start colour)"
        '
        'gcHCEOccupied
        '
        Me.gcHCEOccupied.Location = New System.Drawing.Point(290, 57)
        Me.gcHCEOccupied.MainView = Me.viewHCEOccupied
        Me.gcHCEOccupied.Name = "gcHCEOccupied"
        Me.gcHCEOccupied.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.editHCEProgress})
        Me.gcHCEOccupied.Size = New System.Drawing.Size(80, 63)
        Me.gcHCEOccupied.TabIndex = 72
        Me.gcHCEOccupied.TabStop = False
        Me.gcHCEOccupied.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewHCEOccupied})
        '
        'viewHCEOccupied
        '
        Me.viewHCEOccupied.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2})
        Me.viewHCEOccupied.GridControl = Me.gcHCEOccupied
        Me.viewHCEOccupied.Name = "viewHCEOccupied"
        Me.viewHCEOccupied.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.viewHCEOccupied.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.viewHCEOccupied.OptionsBehavior.AllowPartialRedrawOnScrolling = False
        Me.viewHCEOccupied.OptionsBehavior.Editable = False
        Me.viewHCEOccupied.OptionsView.ColumnAutoWidth = False
        Me.viewHCEOccupied.OptionsView.ShowColumnHeaders = False
        Me.viewHCEOccupied.OptionsView.ShowDetailButtons = False
        Me.viewHCEOccupied.OptionsView.ShowGroupExpandCollapseButtons = False
        Me.viewHCEOccupied.OptionsView.ShowGroupPanel = False
        Me.viewHCEOccupied.OptionsView.ShowIndicator = False
        Me.viewHCEOccupied.OptionsView.ShowPreviewRowLines = DevExpress.Utils.DefaultBoolean.[False]
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "GridColumn1"
        Me.GridColumn2.ColumnEdit = Me.editHCEProgress
        Me.GridColumn2.FieldName = "col"
        Me.GridColumn2.MinWidth = 80
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowFocus = False
        Me.GridColumn2.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn2.OptionsColumn.AllowIncrementalSearch = False
        Me.GridColumn2.OptionsColumn.AllowSize = False
        Me.GridColumn2.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn2.OptionsColumn.ReadOnly = True
        Me.GridColumn2.OptionsColumn.ShowCaption = False
        Me.GridColumn2.OptionsColumn.ShowInCustomizationForm = False
        Me.GridColumn2.Visible = True
    End Sub

End Class
End Namespace
