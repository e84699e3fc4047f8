Namespace PA
Partial Class frmXSystemEdit
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXSystemEdit))
        '
        'dtpClosedTo
        '
        Me.dtpClosedTo.Name = "dtpClosedTo"
        Me.dtpClosedTo.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpClosedTo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpClosedTo.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpClosedTo.Size = New System.Drawing.Size(115, 20)
        Me.dtpClosedTo.TabIndex = 103
        '
        'dtpClosedFrom
        '
        Me.dtpClosedFrom.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpClosedFrom.Location = New System.Drawing.Point(134, 77)
        Me.dtpClosedFrom.Name = "dtpClosedFrom"
        Me.dtpClosedFrom.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpClosedFrom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpClosedFrom.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpClosedFrom.Size = New System.Drawing.Size(115, 20)
        Me.dtpClosedFrom.TabIndex = 102
        '
        'LabelControl85
        '
        Me.LabelControl85.Location = New System.Drawing.Point(108, 54)
        Me.LabelControl85.Name = "LabelControl85"
        Me.LabelControl85.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl85.TabIndex = 100
        Me.LabelControl85.Text = "Run"
        '
        'LabelControl80
        '
        Me.LabelControl80.Location = New System.Drawing.Point(69, 80)
        Me.LabelControl80.Name = "LabelControl80"
        Me.LabelControl80.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl80.TabIndex = 98
        Me.LabelControl80.Text = "Closed From"
        '
        'LabelControl82
        '
        Me.LabelControl82.Location = New System.Drawing.Point(81, 106)
        Me.LabelControl82.Name = "LabelControl82"
        Me.LabelControl82.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl82.TabIndex = 6
        Me.LabelControl82.Text = "Closed To"
        '
        'sfTemplate
        '
        Me.sfTemplate.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfTemplate.AppearanceCaption.Options.UseFont = True
        Me.sfTemplate.Controls.Add(Me.lstTemplateScreens)
        Me.sfTemplate.Controls.Add(Me.txtTemplateDesc)
        Me.sfTemplate.Controls.Add(Me.txtTemplateName)
        Me.sfTemplate.Controls.Add(Me.LabelControl81)
        Me.sfTemplate.Controls.Add(Me.LabelControl83)
        Me.sfTemplate.Controls.Add(Me.LabelControl84)
        Me.sfTemplate.Location = New System.Drawing.Point(482, 159)
        Me.sfTemplate.Name = "sfTemplate"
        Me.sfTemplate.Size = New System.Drawing.Size(420, 250)
        Me.sfTemplate.TabIndex = 62
        Me.sfTemplate.Text = "Reports - Email Template"
        '
        'lstTemplateScreens
        '
        Me.lstTemplateScreens.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lstTemplateScreens.CheckOnClick = True
        Me.lstTemplateScreens.Location = New System.Drawing.Point(133, 95)
        Me.lstTemplateScreens.Name = "lstTemplateScreens"
        Me.lstTemplateScreens.Size = New System.Drawing.Size(191, 141)
        Me.lstTemplateScreens.TabIndex = 2
        '
        'txtTemplateDesc
        '
        Me.txtTemplateDesc.Location = New System.Drawing.Point(133, 67)
        Me.txtTemplateDesc.Name = "txtTemplateDesc"
        Me.txtTemplateDesc.Properties.MaxLength = 25
        Me.txtTemplateDesc.Size = New System.Drawing.Size(191, 20)
        Me.txtTemplateDesc.TabIndex = 1
        '
        'txtTemplateName
        '
        Me.txtTemplateName.Location = New System.Drawing.Point(133, 41)
        Me.txtTemplateName.Name = "txtTemplateName"
        Me.txtTemplateName.Properties.MaxLength = 8
        Me.txtTemplateName.Size = New System.Drawing.Size(191, 20)
        Me.txtTemplateName.TabIndex = 0
        '
        'LabelControl81
        '
        Me.LabelControl81.Location = New System.Drawing.Point(74, 70)
        Me.LabelControl81.Name = "LabelControl81"
        Me.LabelControl81.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl81.TabIndex = 7
        Me.LabelControl81.Text = "Description"
        '
        'LabelControl83
        '
        Me.LabelControl83.Location = New System.Drawing.Point(89, 95)
        Me.LabelControl83.Name = "LabelControl83"
        Me.LabelControl83.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl83.TabIndex = 6
        Me.LabelControl83.Text = "Screens"
        '
        'LabelControl84
        '
        Me.LabelControl84.Location = New System.Drawing.Point(100, 44)
        Me.LabelControl84.Name = "LabelControl84"
        Me.LabelControl84.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl84.TabIndex = 0
        Me.LabelControl84.Text = "Name"
        '
        'sfScoreValue
        '
        Me.sfScoreValue.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfScoreValue.AppearanceCaption.Options.UseFont = True
        Me.sfScoreValue.Controls.Add(Me.udScoreValue)
        Me.sfScoreValue.Controls.Add(Me.cmbScoreType)
        Me.sfScoreValue.Controls.Add(Me.txtScoreValue)
        Me.sfScoreValue.Controls.Add(Me.LabelControl87)
        Me.sfScoreValue.Controls.Add(Me.LabelControl88)
        Me.sfScoreValue.Controls.Add(Me.LabelControl94)
        Me.sfScoreValue.Location = New System.Drawing.Point(452, 143)
        Me.sfScoreValue.Name = "sfScoreValue"
        Me.sfScoreValue.Size = New System.Drawing.Size(420, 250)
        Me.sfScoreValue.TabIndex = 63
        Me.sfScoreValue.Text = "Score Value"
        '
        'udScoreValue
        '
        Me.udScoreValue.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.udScoreValue.Location = New System.Drawing.Point(134, 103)
        Me.udScoreValue.Name = "udScoreValue"
        Me.udScoreValue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.udScoreValue.Properties.Mask.EditMask = "n0"
        Me.udScoreValue.Size = New System.Drawing.Size(71, 20)
        Me.udScoreValue.TabIndex = 8
        '
        'cmbScoreType
        '
        Me.cmbScoreType.Location = New System.Drawing.Point(133, 51)
        Me.cmbScoreType.Name = "cmbScoreType"
        Me.cmbScoreType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbScoreType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbScoreType.Size = New System.Drawing.Size(236, 20)
        Me.cmbScoreType.TabIndex = 2
        '
        'txtScoreValue
        '
        Me.txtScoreValue.Location = New System.Drawing.Point(133, 77)
        Me.txtScoreValue.Name = "txtScoreValue"
        Me.txtScoreValue.Properties.MaxLength = 25
        Me.txtScoreValue.Size = New System.Drawing.Size(237, 20)
        Me.txtScoreValue.TabIndex = 1
        '
        'LabelControl87
        '
        Me.LabelControl87.Location = New System.Drawing.Point(74, 80)
        Me.LabelControl87.Name = "LabelControl87"
        Me.LabelControl87.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl87.TabIndex = 7
        Me.LabelControl87.Text = "Description"
        '
        'LabelControl88
        '
        Me.LabelControl88.Location = New System.Drawing.Point(71, 106)
        Me.LabelControl88.Name = "LabelControl88"
        Me.LabelControl88.Size = New System.Drawing.Size(56, 13)
        Me.LabelControl88.TabIndex = 6
        Me.LabelControl88.Text = "Score Value"
        '
        'LabelControl94
        '
        Me.LabelControl94.Location = New System.Drawing.Point(103, 54)
        Me.LabelControl94.Name = "LabelControl94"
        Me.LabelControl94.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl94.TabIndex = 0
        Me.LabelControl94.Text = "Type"
        '
        'sfScoreResult
        '
        Me.sfScoreResult.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfScoreResult.AppearanceCaption.Options.UseFont = True
        Me.sfScoreResult.Controls.Add(Me.udMinScoreResult)
        Me.sfScoreResult.Controls.Add(Me.LabelControl91)
        Me.sfScoreResult.Controls.Add(Me.udMaxScoreResult)
        Me.sfScoreResult.Controls.Add(Me.txtScoreResult)
        Me.sfScoreResult.Controls.Add(Me.LabelControl86)
        Me.sfScoreResult.Controls.Add(Me.LabelControl89)
        Me.sfScoreResult.Location = New System.Drawing.Point(447, 13)
        Me.sfScoreResult.Name = "sfScoreResult"
        Me.sfScoreResult.Size = New System.Drawing.Size(420, 250)
        Me.sfScoreResult.TabIndex = 64
        Me.sfScoreResult.Text = "Score Result"
        '
        'udMinScoreResult
        '
        Me.udMinScoreResult.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.udMinScoreResult.Location = New System.Drawing.Point(133, 77)
        Me.udMinScoreResult.Name = "udMinScoreResult"
        Me.udMinScoreResult.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.udMinScoreResult.Properties.Mask.EditMask = "n0"
        Me.udMinScoreResult.Size = New System.Drawing.Size(71, 20)
        Me.udMinScoreResult.TabIndex = 10
        '
        'LabelControl91
        '
        Me.LabelControl91.Location = New System.Drawing.Point(78, 80)
        Me.LabelControl91.Name = "LabelControl91"
        Me.LabelControl91.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl91.TabIndex = 9
        Me.LabelControl91.Text = "Min. Value"
        '
        'udMaxScoreResult
        '
        Me.udMaxScoreResult.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.udMaxScoreResult.Location = New System.Drawing.Point(134, 103)
        Me.udMaxScoreResult.Name = "udMaxScoreResult"
        Me.udMaxScoreResult.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.udMaxScoreResult.Properties.Mask.EditMask = "n0"
        Me.udMaxScoreResult.Size = New System.Drawing.Size(71, 20)
        Me.udMaxScoreResult.TabIndex = 8
        '
        'txtScoreResult
        '
        Me.txtScoreResult.Location = New System.Drawing.Point(133, 51)
        Me.txtScoreResult.Name = "txtScoreResult"
        Me.txtScoreResult.Properties.MaxLength = 25
        Me.txtScoreResult.Size = New System.Drawing.Size(237, 20)
        Me.txtScoreResult.TabIndex = 1
        '
        'LabelControl86
        '
        Me.LabelControl86.Location = New System.Drawing.Point(74, 54)
        Me.LabelControl86.Name = "LabelControl86"
        Me.LabelControl86.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl86.TabIndex = 7
        Me.LabelControl86.Text = "Description"
        '
        'LabelControl89
        '
        Me.LabelControl89.Location = New System.Drawing.Point(74, 106)
        Me.LabelControl89.Name = "LabelControl89"
        Me.LabelControl89.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl89.TabIndex = 6
        Me.LabelControl89.Text = "Max. Value"
        '
        'cmbBookingTypeSMS
        '
        Me.cmbBookingTypeSMS.Enabled = False
        Me.cmbBookingTypeSMS.Location = New System.Drawing.Point(134, 203)
        Me.cmbBookingTypeSMS.Name = "cmbBookingTypeSMS"
        Me.cmbBookingTypeSMS.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBookingTypeSMS.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbBookingTypeSMS.Size = New System.Drawing.Size(127, 20)
        Me.cmbBookingTypeSMS.TabIndex = 16
        '
        'LabelControl75
        '
        Me.LabelControl75.Location = New System.Drawing.Point(64, 205)
        Me.LabelControl75.Name = "LabelControl75"
        Me.LabelControl75.Size = New System.Drawing.Size(64, 13)
        Me.LabelControl75.TabIndex = 17
        Me.LabelControl75.Text = "Booking Type"
        '
        'LabelControl77
        '
        Me.LabelControl77.Location = New System.Drawing.Point(104, 180)
        Me.LabelControl77.Name = "LabelControl77"
        Me.LabelControl77.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl77.TabIndex = 18
        Me.LabelControl77.Text = "Send"
        '
        'frmXSystemEdit
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(967, 565)
        Me.Controls.Add(Me.sfSMS)
        Me.Controls.Add(Me.sfAnimal)
        Me.Controls.Add(Me.sfRun)
        Me.Controls.Add(Me.sfScoreResult)
        Me.Controls.Add(Me.sfScoreValue)
        Me.Controls.Add(Me.sfTemplate)
        Me.Controls.Add(Me.sfCustom)
        Me.Controls.Add(Me.sfMSWord)
        Me.Controls.Add(Me.sfRTF)
        Me.Controls.Add(Me.sfRunClosed)
        Me.Controls.Add(Me.sfPayment)
        Me.Controls.Add(Me.sfSurcharge)
        Me.Controls.Add(Me.PopupContainerControl1)
        Me.Controls.Add(Me.sfTranslate)
        Me.Controls.Add(Me.sfResource)
        Me.Controls.Add(Me.sfClub)
        Me.Controls.Add(Me.sfFeed)
        Me.Controls.Add(Me.sfComments)
        Me.Controls.Add(Me.sfColour)
        Me.Controls.Add(Me.sfSource)
        Me.Controls.Add(Me.sfTitle)
        Me.Controls.Add(Me.sfLocation)
        Me.Controls.Add(Me.sfCategory)
        Me.Controls.Add(Me.sfRunType)
        Me.Controls.Add(Me.sfTraining)
        Me.Controls.Add(Me.sfUser)
        Me.Controls.Add(Me.sfPayRef)
        Me.Controls.Add(Me.sfExtra)
        Me.Controls.Add(Me.sfPickup)
        Me.Controls.Add(Me.sfBreed)
        Me.Controls.Add(Me.sfVat)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.sfService)
        Me.Controls.Add(Me.sfInnoculation)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmXSystemEdit"
        Me.Text = "System Edit"
        CType(Me.sfService, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfService.ResumeLayout(False)
        Me.sfService.PerformLayout()
        CType(Me.chkInactive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbVat2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbVat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBillingType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBookingType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSrvDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSrvCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfVat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfVat.ResumeLayout(False)
        Me.sfVat.PerformLayout()
        CType(Me.txtVatPercentage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVatDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVatCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfMSWord, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfMSWord.ResumeLayout(False)
        Me.sfMSWord.PerformLayout()
        CType(Me.lstMSWScreens, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMswPath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMswDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMswName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfBreed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfBreed.ResumeLayout(False)
        Me.sfBreed.PerformLayout()
        CType(Me.cmbCategory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAnimal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBreed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfPickup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfPickup.ResumeLayout(False)
        Me.sfPickup.PerformLayout()
        CType(Me.chkZoneInactive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRateType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZoneCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfExtra, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfExtra.ResumeLayout(False)
        Me.sfExtra.PerformLayout()
        CType(Me.cmbExVat2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbExVat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExtraNetAmt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExtraDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfPayRef, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfPayRef.ResumeLayout(False)
        Me.sfPayRef.PerformLayout()
        CType(Me.txtPayRefText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfSMS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfSMS.ResumeLayout(False)
        Me.sfSMS.PerformLayout()
        CType(Me.cmbAutoSend.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinAutoDays.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAutoSMS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSMSText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSMSCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfUser, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfUser.ResumeLayout(False)
        Me.sfUser.PerformLayout()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udTimeout.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInitials.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfRun, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfRun.ResumeLayout(False)
        Me.sfRun.PerformLayout()
        CType(Me.chkOnline.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRunGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstSpecies, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkRunInactive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udRunMaxNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRunType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRunSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRunCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfInnoculation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfInnoculation.ResumeLayout(False)
        Me.sfInnoculation.PerformLayout()
        CType(Me.udInnDuration.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMandatory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbInocAnimal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInnDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfTraining, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfTraining.ResumeLayout(False)
        Me.sfTraining.PerformLayout()
        CType(Me.udPlaces.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udDuration.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCourse.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfAnimal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfAnimal.ResumeLayout(False)
        Me.sfAnimal.PerformLayout()
        CType(Me.udALertLow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udAlertPeak.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udAlert.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udMaxPlaces.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAnimal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfRunType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfRunType.ResumeLayout(False)
        Me.sfRunType.PerformLayout()
        CType(Me.txtRunType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfPayment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfPayment.ResumeLayout(False)
        Me.sfPayment.PerformLayout()
        CType(Me.cmbBkStatusNew.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSurcharge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupContainerControl1.ResumeLayout(False)
        CType(Me.memoAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.optPayment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPayType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpPmt.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpPmt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPmtAmt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPayRef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfCategory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfCategory.ResumeLayout(False)
        Me.sfCategory.PerformLayout()
        CType(Me.txtCategory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfLocation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfLocation.ResumeLayout(False)
        Me.sfLocation.PerformLayout()
        CType(Me.txtLocName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfTitle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfTitle.ResumeLayout(False)
        Me.sfTitle.PerformLayout()
        CType(Me.txtTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfSource.ResumeLayout(False)
        Me.sfSource.PerformLayout()
        CType(Me.txtSrcDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfColour, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfColour.ResumeLayout(False)
        Me.sfColour.PerformLayout()
        CType(Me.txtColour.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfComments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfComments.ResumeLayout(False)
        Me.sfComments.PerformLayout()
        CType(Me.txtCommentsText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCommentsCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfFeed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfFeed.ResumeLayout(False)
        Me.sfFeed.PerformLayout()
        CType(Me.cmbFeedAnimal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeedType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfClub, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfClub.ResumeLayout(False)
        Me.sfClub.PerformLayout()
        CType(Me.udClubPlaces.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpClubTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbClubDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClubName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfResource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfResource.ResumeLayout(False)
        Me.sfResource.PerformLayout()
        CType(Me.chkResInactive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpStartTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udResPlaces.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEndTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbResDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtResourceName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfRTF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfRTF.ResumeLayout(False)
        Me.sfRTF.PerformLayout()
        CType(Me.lstRTFScreens, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRTFPath.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRTFDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRTFName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfCustom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfCustom.ResumeLayout(False)
        Me.sfCustom.PerformLayout()
        CType(Me.lstScreens, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustomName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustomCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfTranslate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfTranslate.ResumeLayout(False)
        Me.sfTranslate.PerformLayout()
        CType(Me.cmbMatch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTransTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTransFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfSurcharge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfSurcharge.ResumeLayout(False)
        Me.sfSurcharge.PerformLayout()
        CType(Me.txtSurDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.txtSurAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSurPercent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSurPayType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfRunClosed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfRunClosed.ResumeLayout(False)
        Me.sfRunClosed.PerformLayout()
        CType(Me.cmbRunCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpClosedTo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpClosedTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpClosedFrom.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpClosedFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfTemplate.ResumeLayout(False)
        Me.sfTemplate.PerformLayout()
        CType(Me.lstTemplateScreens, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTemplateDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTemplateName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfScoreValue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfScoreValue.ResumeLayout(False)
        Me.sfScoreValue.PerformLayout()
        CType(Me.udScoreValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbScoreType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScoreValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfScoreResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfScoreResult.ResumeLayout(False)
        Me.sfScoreResult.PerformLayout()
        CType(Me.udMinScoreResult.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.udMaxScoreResult.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScoreResult.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBookingTypeSMS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
