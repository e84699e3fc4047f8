Namespace PA
Partial Class frmXSystemEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.cmbSurcharge.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSurcharge.Properties.DropDownRows = 9
        Me.cmbSurcharge.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbSurcharge.Size = New System.Drawing.Size(100, 20)
        Me.cmbSurcharge.TabIndex = 13
        '
        'lblPlusSurcharge
        '
        Me.lblPlusSurcharge.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlusSurcharge.Appearance.Options.UseFont = True
        Me.lblPlusSurcharge.Location = New System.Drawing.Point(232, 132)
        Me.lblPlusSurcharge.Name = "lblPlusSurcharge"
        Me.lblPlusSurcharge.Size = New System.Drawing.Size(115, 13)
        Me.lblPlusSurcharge.TabIndex = 12
        Me.lblPlusSurcharge.Text = "+ surcharge = £0.00"
        Me.lblPlusSurcharge.Visible = False
        '
        'popAddress
        '
        Me.popAddress.EditValue = "Address"
        Me.popAddress.Location = New System.Drawing.Point(297, 51)
        Me.popAddress.Name = "popAddress"
        Me.popAddress.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.popAddress.Properties.PopupControl = Me.PopupContainerControl1
        Me.popAddress.Size = New System.Drawing.Size(73, 20)
        Me.popAddress.TabIndex = 11
        '
        'PopupContainerControl1
        '
        Me.PopupContainerControl1.Controls.Add(Me.memoAddress)
        Me.PopupContainerControl1.Location = New System.Drawing.Point(517, 37)
        Me.PopupContainerControl1.Name = "PopupContainerControl1"
        Me.PopupContainerControl1.Size = New System.Drawing.Size(140, 95)
        Me.PopupContainerControl1.TabIndex = 59
        '
        'memoAddress
        '
        Me.memoAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.memoAddress.Location = New System.Drawing.Point(4, 4)
        Me.memoAddress.Name = "memoAddress"
        Me.memoAddress.Properties.ReadOnly = True
        Me.memoAddress.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.memoAddress.Size = New System.Drawing.Size(133, 88)
        Me.memoAddress.TabIndex = 0
        '
        'optPayment
        '
        Me.optPayment.EditValue = "full"
        Me.optPayment.Location = New System.Drawing.Point(133, 188)
        Me.optPayment.Name = "optPayment"
        Me.optPayment.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("apportion", "Apportion payment across invoices"), New DevExpress.XtraEditors.Controls.RadioGroupItem("full", "Pay invoices in full")})
        Me.optPayment.Size = New System.Drawing.Size(237, 46)
        Me.optPayment.TabIndex = 5
        Me.optPayment.Visible = False
        '
        'cmbPayType
        '
        Me.cmbPayType.Location = New System.Drawing.Point(133, 77)
        Me.cmbPayType.Name = "cmbPayType"
        Me.cmbPayType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPayType.Properties.DropDownRows = 9
        Me.cmbPayType.Properties.Items.AddRange(New Object() {"Bank Xfer", "Cash", "Cheque", "Credit Card", "Debit Card", "Direct Debit", "EFTPOS", "iCredit", "iDebit", "Internet", "Other", "Prepaid", "Refused Card", "Refused Cheq", "Transfer"})
        Me.cmbPayType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPayType.Size = New System.Drawing.Size(115, 20)
        Me.cmbPayType.TabIndex = 1
        '
        'dtpPmt
        '
        Me.dtpPmt.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpPmt.Location = New System.Drawing.Point(133, 51)
        Me.dtpPmt.Name = "dtpPmt"
        Me.dtpPmt.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpPmt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpPmt.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpPmt.Size = New System.Drawing.Size(115, 20)
        Me.dtpPmt.TabIndex = 0
        '
        'txtPmtAmt
        '
        Me.txtPmtAmt.Location = New System.Drawing.Point(133, 129)
        Me.txtPmtAmt.Name = "txtPmtAmt"
        Me.txtPmtAmt.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPmtAmt.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPmtAmt.Properties.Mask.EditMask = "c"
        Me.txtPmtAmt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtPmtAmt.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtPmtAmt.Size = New System.Drawing.Size(93, 20)
        Me.txtPmtAmt.TabIndex = 3
        '
        'btnDeposit
        '
        Me.btnDeposit.Location = New System.Drawing.Point(133, 155)
        Me.btnDeposit.Name = "btnDeposit"
        Me.btnDeposit.Size = New System.Drawing.Size(65, 25)
        Me.btnDeposit.TabIndex = 4
        Me.btnDeposit.Text = "Click"
        Me.btnDeposit.Visible = False
        '
        'cmbPayRef
        '
        Me.cmbPayRef.Location = New System.Drawing.Point(133, 103)
        Me.cmbPayRef.Name = "cmbPayRef"
        Me.cmbPayRef.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPayRef.Size = New System.Drawing.Size(237, 20)
        Me.cmbPayRef.TabIndex = 2
        '
        'LabelControl45
        '
        Me.LabelControl45.Location = New System.Drawing.Point(103, 80)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl45.TabIndex = 7
        Me.LabelControl45.Text = "Type"
        '
        'LabelControl46
        '
        Me.LabelControl46.Location = New System.Drawing.Point(77, 106)
        Me.LabelControl46.Name = "LabelControl46"
        Me.LabelControl46.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl46.TabIndex = 6
        Me.LabelControl46.Text = "Reference"
        '
        'LabelControl47
        '
        Me.LabelControl47.Location = New System.Drawing.Point(90, 132)
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl47.TabIndex = 5
        Me.LabelControl47.Text = "Amount"
        '
        'lblDeposit1
        '
        Me.lblDeposit1.Location = New System.Drawing.Point(23, 162)
        Me.lblDeposit1.Name = "lblDeposit1"
        Me.lblDeposit1.Size = New System.Drawing.Size(94, 13)
        Me.lblDeposit1.TabIndex = 4
        Me.lblDeposit1.Text = "Need deposit xx.xx"
        Me.lblDeposit1.Visible = False
        '
        'lblDeposit2
        '
        Me.lblDeposit2.Location = New System.Drawing.Point(204, 162)
        Me.lblDeposit2.Name = "lblDeposit2"
        Me.lblDeposit2.Size = New System.Drawing.Size(86, 13)
        Me.lblDeposit2.TabIndex = 1
        Me.lblDeposit2.Text = "to update amount"
        Me.lblDeposit2.Visible = False
        '
        'LabelControl50
        '
        Me.LabelControl50.Location = New System.Drawing.Point(104, 54)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Size = New System.Drawing.Size(23, 13)
        Me.LabelControl50.TabIndex = 0
        Me.LabelControl50.Text = "Date"
        '
        'sfCategory
        '
        Me.sfCategory.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfCategory.AppearanceCaption.Options.UseFont = True
        Me.sfCategory.Controls.Add(Me.txtCategory)
        Me.sfCategory.Controls.Add(Me.lblCategory2)
        Me.sfCategory.Location = New System.Drawing.Point(476, 246)
        Me.sfCategory.Name = "sfCategory"
        Me.sfCategory.Size = New System.Drawing.Size(420, 250)
        Me.sfCategory.TabIndex = 47
        Me.sfCategory.Text = "Category"
        '
        'txtCategory
        '
        Me.txtCategory.Location = New System.Drawing.Point(133, 51)
        Me.txtCategory.Name = "txtCategory"
        Me.txtCategory.Properties.MaxLength = 35
        Me.txtCategory.Size = New System.Drawing.Size(237, 20)
        Me.txtCategory.TabIndex = 0
        '
        'lblCategory2
        '
        Me.lblCategory2.Location = New System.Drawing.Point(82, 54)
        Me.lblCategory2.Name = "lblCategory2"
        Me.lblCategory2.Size = New System.Drawing.Size(45, 13)
        Me.lblCategory2.TabIndex = 0
        Me.lblCategory2.Text = "Category"
        '
        'sfLocation
        '
        Me.sfLocation.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfLocation.AppearanceCaption.Options.UseFont = True
        Me.sfLocation.Controls.Add(Me.txtLocName)
        Me.sfLocation.Controls.Add(Me.LabelControl49)
        Me.sfLocation.Location = New System.Drawing.Point(467, 273)
        Me.sfLocation.Name = "sfLocation"
        Me.sfLocation.Size = New System.Drawing.Size(420, 250)
        Me.sfLocation.TabIndex = 48
        Me.sfLocation.Text = "Location"
        '
        'txtLocName
        '
        Me.txtLocName.Location = New System.Drawing.Point(133, 51)
        Me.txtLocName.Name = "txtLocName"
        Me.txtLocName.Properties.MaxLength = 50
        Me.txtLocName.Size = New System.Drawing.Size(237, 20)
        Me.txtLocName.TabIndex = 0
        '
        'LabelControl49
        '
        Me.LabelControl49.Location = New System.Drawing.Point(82, 54)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl49.TabIndex = 0
        Me.LabelControl49.Text = "Location"
        '
        'sfTitle
        '
        Me.sfTitle.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfTitle.AppearanceCaption.Options.UseFont = True
        Me.sfTitle.Controls.Add(Me.txtTitle)
        Me.sfTitle.Controls.Add(Me.LabelControl51)
        Me.sfTitle.Location = New System.Drawing.Point(447, 292)
        Me.sfTitle.Name = "sfTitle"
        Me.sfTitle.Size = New System.Drawing.Size(420, 250)
        Me.sfTitle.TabIndex = 49
        Me.sfTitle.Text = "Title"
        '
        'txtTitle
        '
        Me.txtTitle.Location = New System.Drawing.Point(133, 51)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Properties.MaxLength = 10
        Me.txtTitle.Size = New System.Drawing.Size(119, 20)
        Me.txtTitle.TabIndex = 0
        '
        'LabelControl51
        '
        Me.LabelControl51.Location = New System.Drawing.Point(107, 54)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Size = New System.Drawing.Size(20, 13)
        Me.LabelControl51.TabIndex = 0
        Me.LabelControl51.Text = "Title"
        '
        'sfSource
        '
        Me.sfSource.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfSource.AppearanceCaption.Options.UseFont = True
        Me.sfSource.Controls.Add(Me.txtSrcDesc)
        Me.sfSource.Controls.Add(Me.LabelControl52)
        Me.sfSource.Location = New System.Drawing.Point(437, 309)
        Me.sfSource.Name = "sfSource"
        Me.sfSource.Size = New System.Drawing.Size(420, 250)
        Me.sfSource.TabIndex = 50
        Me.sfSource.Text = "Source"
        '
        'txtSrcDesc
        '
        Me.txtSrcDesc.Location = New System.Drawing.Point(133, 51)
        Me.txtSrcDesc.Name = "txtSrcDesc"
        Me.txtSrcDesc.Properties.MaxLength = 20
        Me.txtSrcDesc.Size = New System.Drawing.Size(237, 20)
        Me.txtSrcDesc.TabIndex = 0
        '
        'LabelControl52
        '
        Me.LabelControl52.Location = New System.Drawing.Point(74, 54)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl52.TabIndex = 0
        Me.LabelControl52.Text = "Description"
        '
        'sfColour
        '
        Me.sfColour.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfColour.AppearanceCaption.Options.UseFont = True
        Me.sfColour.Controls.Add(Me.txtColour)
        Me.sfColour.Controls.Add(Me.LabelControl53)
        Me.sfColour.Location = New System.Drawing.Point(418, 325)
        Me.sfColour.Name = "sfColour"
        Me.sfColour.Size = New System.Drawing.Size(420, 250)
        Me.sfColour.TabIndex = 51
        Me.sfColour.Text = "Colour"
        '
        'txtColour
        '
        Me.txtColour.Location = New System.Drawing.Point(133, 52)
        Me.txtColour.Name = "txtColour"
        Me.txtColour.Properties.MaxLength = 20
        Me.txtColour.Size = New System.Drawing.Size(237, 20)
        Me.txtColour.TabIndex = 0
        '
        'LabelControl53
        '
        Me.LabelControl53.Location = New System.Drawing.Point(96, 55)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl53.TabIndex = 0
        Me.LabelControl53.Text = "Colour"
        '
        'sfComments
        '
        Me.sfComments.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfComments.AppearanceCaption.Options.UseFont = True
        Me.sfComments.Controls.Add(Me.LabelControl54)
        Me.sfComments.Controls.Add(Me.txtCommentsText)
        Me.sfComments.Controls.Add(Me.txtCommentsCode)
        Me.sfComments.Controls.Add(Me.LabelControl55)
        Me.sfComments.Location = New System.Drawing.Point(396, 341)
        Me.sfComments.Name = "sfComments"
        Me.sfComments.Size = New System.Drawing.Size(420, 250)
        Me.sfComments.TabIndex = 52
        Me.sfComments.Text = "Comments"
        '
        'LabelControl54
        '
        Me.LabelControl54.Location = New System.Drawing.Point(76, 80)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl54.TabIndex = 11
        Me.LabelControl54.Text = "Notes text"
        '
        'txtCommentsText
        '
        Me.txtCommentsText.Location = New System.Drawing.Point(133, 77)
        Me.txtCommentsText.Name = "txtCommentsText"
        Me.txtCommentsText.Size = New System.Drawing.Size(237, 143)
        Me.txtCommentsText.TabIndex = 1
        '
        'txtCommentsCode
        '
        Me.txtCommentsCode.Location = New System.Drawing.Point(133, 51)
        Me.txtCommentsCode.Name = "txtCommentsCode"
        Me.txtCommentsCode.Properties.MaxLength = 15
        Me.txtCommentsCode.Size = New System.Drawing.Size(106, 20)
        Me.txtCommentsCode.TabIndex = 0
        '
        'LabelControl55
        '
        Me.LabelControl55.Location = New System.Drawing.Point(102, 54)
        Me.LabelControl55.Name = "LabelControl55"
        Me.LabelControl55.Size = New System.Drawing.Size(25, 13)
        Me.LabelControl55.TabIndex = 0
        Me.LabelControl55.Text = "Code"
        '
        'sfFeed
        '
        Me.sfFeed.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfFeed.AppearanceCaption.Options.UseFont = True
        Me.sfFeed.Controls.Add(Me.cmbFeedAnimal)
        Me.sfFeed.Controls.Add(Me.txtFeedType)
        Me.sfFeed.Controls.Add(Me.LabelControl56)
        Me.sfFeed.Controls.Add(Me.LabelControl60)
        Me.sfFeed.Location = New System.Drawing.Point(375, 357)
        Me.sfFeed.Name = "sfFeed"
        Me.sfFeed.Size = New System.Drawing.Size(420, 250)
        Me.sfFeed.TabIndex = 53
        Me.sfFeed.Text = "Feed"
        '
        'cmbFeedAnimal
        '
        Me.cmbFeedAnimal.Location = New System.Drawing.Point(133, 77)
        Me.cmbFeedAnimal.Name = "cmbFeedAnimal"
        Me.cmbFeedAnimal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFeedAnimal.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbFeedAnimal.Size = New System.Drawing.Size(127, 20)
        Me.cmbFeedAnimal.TabIndex = 1
        '
        'txtFeedType
        '
        Me.txtFeedType.Location = New System.Drawing.Point(133, 51)
        Me.txtFeedType.Name = "txtFeedType"
        Me.txtFeedType.Properties.MaxLength = 50
        Me.txtFeedType.Size = New System.Drawing.Size(237, 20)
        Me.txtFeedType.TabIndex = 0
        '
        'LabelControl56
        '
        Me.LabelControl56.Location = New System.Drawing.Point(96, 80)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl56.TabIndex = 7
        Me.LabelControl56.Text = "Animal"
        '
        'LabelControl60
        '
        Me.LabelControl60.Location = New System.Drawing.Point(103, 54)
        Me.LabelControl60.Name = "LabelControl60"
        Me.LabelControl60.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl60.TabIndex = 0
        Me.LabelControl60.Text = "Feed"
        '
        'sfClub
        '
        Me.sfClub.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfClub.AppearanceCaption.Options.UseFont = True
        Me.sfClub.Controls.Add(Me.udClubPlaces)
        Me.sfClub.Controls.Add(Me.dtpClubTime)
        Me.sfClub.Controls.Add(Me.cmbClubDay)
        Me.sfClub.Controls.Add(Me.txtClubName)
        Me.sfClub.Controls.Add(Me.LabelControl58)
        Me.sfClub.Controls.Add(Me.LabelControl59)
        Me.sfClub.Controls.Add(Me.LabelControl61)
        Me.sfClub.Controls.Add(Me.LabelControl66)
        Me.sfClub.Location = New System.Drawing.Point(367, 380)
        Me.sfClub.Name = "sfClub"
        Me.sfClub.Size = New System.Drawing.Size(420, 250)
        Me.sfClub.TabIndex = 54
        Me.sfClub.Text = "Club"
        '
        'udClubPlaces
        '
        Me.udClubPlaces.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.udClubPlaces.Location = New System.Drawing.Point(133, 129)
        Me.udClubPlaces.Name = "udClubPlaces"
        Me.udClubPlaces.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.udClubPlaces.Properties.IsFloatValue = False
        Me.udClubPlaces.Properties.Mask.EditMask = "N00"
        Me.udClubPlaces.Size = New System.Drawing.Size(60, 20)
        Me.udClubPlaces.TabIndex = 3
        '
        'dtpClubTime
        '
        Me.dtpClubTime.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.dtpClubTime.Location = New System.Drawing.Point(133, 103)
        Me.dtpClubTime.Name = "dtpClubTime"
        Me.dtpClubTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpClubTime.Properties.Mask.EditMask = "t"
        Me.dtpClubTime.Size = New System.Drawing.Size(80, 20)
        Me.dtpClubTime.TabIndex = 2
        '
        'cmbClubDay
        '
        Me.cmbClubDay.Location = New System.Drawing.Point(133, 77)
        Me.cmbClubDay.Name = "cmbClubDay"
        Me.cmbClubDay.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbClubDay.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbClubDay.Size = New System.Drawing.Size(127, 20)
        Me.cmbClubDay.TabIndex = 1
        '
        'txtClubName
        '
        Me.txtClubName.Location = New System.Drawing.Point(133, 51)
        Me.txtClubName.Name = "txtClubName"
        Me.txtClubName.Properties.MaxLength = 50
        Me.txtClubName.Size = New System.Drawing.Size(237, 20)
        Me.txtClubName.TabIndex = 0
        '
        'LabelControl58
        '
        Me.LabelControl58.Location = New System.Drawing.Point(108, 80)
        Me.LabelControl58.Name = "LabelControl58"
        Me.LabelControl58.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl58.TabIndex = 7
        Me.LabelControl58.Text = "Day"
        '
        'LabelControl59
        '
        Me.LabelControl59.Location = New System.Drawing.Point(105, 106)
        Me.LabelControl59.Name = "LabelControl59"
        Me.LabelControl59.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl59.TabIndex = 6
        Me.LabelControl59.Text = "Time"
        '
        'LabelControl61
        '
        Me.LabelControl61.Location = New System.Drawing.Point(97, 132)
        Me.LabelControl61.Name = "LabelControl61"
        Me.LabelControl61.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl61.TabIndex = 5
        Me.LabelControl61.Text = "Places"
        '
        'LabelControl66
        '
        Me.LabelControl66.Location = New System.Drawing.Point(76, 54)
        Me.LabelControl66.Name = "LabelControl66"
        Me.LabelControl66.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl66.TabIndex = 0
        Me.LabelControl66.Text = "Club Name"
        '
        'sfResource
        '
        Me.sfResource.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfResource.AppearanceCaption.Options.UseFont = True
        Me.sfResource.Controls.Add(Me.chkResInactive)
        Me.sfResource.Controls.Add(Me.dtpStartTime)
        Me.sfResource.Controls.Add(Me.LabelControl65)
        Me.sfResource.Controls.Add(Me.udResPlaces)
        Me.sfResource.Controls.Add(Me.dtpEndTime)
        Me.sfResource.Controls.Add(Me.cmbResDay)
        Me.sfResource.Controls.Add(Me.txtResourceName)
        Me.sfResource.Controls.Add(Me.lblResDay)
        Me.sfResource.Controls.Add(Me.LabelControl62)
        Me.sfResource.Controls.Add(Me.lblResPlaces)
        Me.sfResource.Controls.Add(Me.lblResource)
        Me.sfResource.Location = New System.Drawing.Point(344, 391)
        Me.sfResource.Name = "sfResource"
        Me.sfResource.Size = New System.Drawing.Size(420, 250)
        Me.sfResource.TabIndex = 55
        Me.sfResource.Text = "Resource"
        '
        'chkResInactive
        '
        Me.chkResInactive.Location = New System.Drawing.Point(131, 181)
        Me.chkResInactive.Name = "chkResInactive"
        Me.chkResInactive.Properties.Caption = "Inactive"
        Me.chkResInactive.Size = New System.Drawing.Size(69, 19)
        Me.chkResInactive.TabIndex = 99
        '
        'dtpStartTime
        '
        Me.dtpStartTime.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.dtpStartTime.Location = New System.Drawing.Point(133, 77)
        Me.dtpStartTime.Name = "dtpStartTime"
        Me.dtpStartTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpStartTime.Properties.Mask.EditMask = "t"
        Me.dtpStartTime.Size = New System.Drawing.Size(80, 20)
        Me.dtpStartTime.TabIndex = 1
        '
        'LabelControl65
        '
        Me.LabelControl65.Location = New System.Drawing.Point(79, 80)
        Me.LabelControl65.Name = "LabelControl65"
        Me.LabelControl65.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl65.TabIndex = 98
        Me.LabelControl65.Text = "Start Time"
        '
        'udResPlaces
        '
        Me.udResPlaces.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.udResPlaces.Location = New System.Drawing.Point(133, 129)
        Me.udResPlaces.Name = "udResPlaces"
        Me.udResPlaces.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.udResPlaces.Size = New System.Drawing.Size(55, 20)
        Me.udResPlaces.TabIndex = 3
        '
        'dtpEndTime
        '
        Me.dtpEndTime.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.dtpEndTime.Location = New System.Drawing.Point(133, 103)
        Me.dtpEndTime.Name = "dtpEndTime"
        Me.dtpEndTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpEndTime.Properties.Mask.EditMask = "t"
        Me.dtpEndTime.Size = New System.Drawing.Size(80, 20)
        Me.dtpEndTime.TabIndex = 2
        '
        'cmbResDay
        '
        Me.cmbResDay.Location = New System.Drawing.Point(133, 155)
        Me.cmbResDay.Name = "cmbResDay"
        Me.cmbResDay.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbResDay.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbResDay.Size = New System.Drawing.Size(127, 20)
        Me.cmbResDay.TabIndex = 4
        '
        'txtResourceName
        '
        Me.txtResourceName.Location = New System.Drawing.Point(133, 51)
        Me.txtResourceName.Name = "txtResourceName"
        Me.txtResourceName.Properties.MaxLength = 50
        Me.txtResourceName.Size = New System.Drawing.Size(237, 20)
        Me.txtResourceName.TabIndex = 0
        '
        'lblResDay
        '
        Me.lblResDay.Location = New System.Drawing.Point(109, 158)
        Me.lblResDay.Name = "lblResDay"
        Me.lblResDay.Size = New System.Drawing.Size(19, 13)
        Me.lblResDay.TabIndex = 7
        Me.lblResDay.Text = "Day"
        '
        'LabelControl62
        '
        Me.LabelControl62.Location = New System.Drawing.Point(85, 106)
        Me.LabelControl62.Name = "LabelControl62"
        Me.LabelControl62.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl62.TabIndex = 6
        Me.LabelControl62.Text = "End Time"
        '
        'lblResPlaces
        '
        Me.lblResPlaces.Location = New System.Drawing.Point(98, 132)
        Me.lblResPlaces.Name = "lblResPlaces"
        Me.lblResPlaces.Size = New System.Drawing.Size(30, 13)
        Me.lblResPlaces.TabIndex = 5
        Me.lblResPlaces.Text = "Places"
        '
        'lblResource
        '
        Me.lblResource.Location = New System.Drawing.Point(76, 54)
        Me.lblResource.Name = "lblResource"
        Me.lblResource.Size = New System.Drawing.Size(52, 13)
        Me.lblResource.TabIndex = 0
        Me.lblResource.Text = "Pool / User"
        '
        'sfRTF
        '
        Me.sfRTF.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfRTF.AppearanceCaption.Options.UseFont = True
        Me.sfRTF.Controls.Add(Me.lstRTFScreens)
        Me.sfRTF.Controls.Add(Me.LabelControl48)
        Me.sfRTF.Controls.Add(Me.btnRTFBrowse)
        Me.sfRTF.Controls.Add(Me.txtRTFPath)
        Me.sfRTF.Controls.Add(Me.LabelControl57)
        Me.sfRTF.Controls.Add(Me.btnRTFEditor)
        Me.sfRTF.Controls.Add(Me.txtRTFDesc)
        Me.sfRTF.Controls.Add(Me.txtRTFName)
        Me.sfRTF.Controls.Add(Me.LabelControl32)
        Me.sfRTF.Controls.Add(Me.LabelControl67)
        Me.sfRTF.Location = New System.Drawing.Point(325, 411)
        Me.sfRTF.Name = "sfRTF"
        Me.sfRTF.Size = New System.Drawing.Size(420, 250)
        Me.sfRTF.TabIndex = 56
        Me.sfRTF.Text = "Reports - RTF"
        '
        'lstRTFScreens
        '
        Me.lstRTFScreens.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lstRTFScreens.CheckOnClick = True
        Me.lstRTFScreens.Location = New System.Drawing.Point(133, 118)
        Me.lstRTFScreens.Name = "lstRTFScreens"
        Me.lstRTFScreens.Size = New System.Drawing.Size(237, 117)
        Me.lstRTFScreens.TabIndex = 5
        '
        'LabelControl48
        '
        Me.LabelControl48.Location = New System.Drawing.Point(89, 119)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl48.TabIndex = 38
        Me.LabelControl48.Text = "Screens"
        '
        'btnRTFBrowse
        '
        Me.btnRTFBrowse.Location = New System.Drawing.Point(373, 93)
        Me.btnRTFBrowse.Name = "btnRTFBrowse"
        Me.btnRTFBrowse.Size = New System.Drawing.Size(26, 20)
        Me.btnRTFBrowse.TabIndex = 4
        Me.btnRTFBrowse.Text = "..."
        '
        'txtRTFPath
        '
        Me.txtRTFPath.Location = New System.Drawing.Point(133, 92)
        Me.txtRTFPath.Name = "txtRTFPath"
        Me.txtRTFPath.Size = New System.Drawing.Size(237, 20)
        Me.txtRTFPath.TabIndex = 3
        '
        'LabelControl57
        '
        Me.LabelControl57.Location = New System.Drawing.Point(105, 96)
        Me.LabelControl57.Name = "LabelControl57"
        Me.LabelControl57.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl57.TabIndex = 35
        Me.LabelControl57.Text = "Path"
        '
        'btnRTFEditor
        '
        Me.btnRTFEditor.Location = New System.Drawing.Point(286, 39)
        Me.btnRTFEditor.Name = "btnRTFEditor"
        Me.btnRTFEditor.Size = New System.Drawing.Size(84, 25)
        Me.btnRTFEditor.TabIndex = 1
        Me.btnRTFEditor.Text = "RTF Editor ..."
        '
        'txtRTFDesc
        '
        Me.txtRTFDesc.Location = New System.Drawing.Point(133, 67)
        Me.txtRTFDesc.Name = "txtRTFDesc"
        Me.txtRTFDesc.Properties.MaxLength = 25
        Me.txtRTFDesc.Size = New System.Drawing.Size(237, 20)
        Me.txtRTFDesc.TabIndex = 2
        '
        'txtRTFName
        '
        Me.txtRTFName.Location = New System.Drawing.Point(133, 41)
        Me.txtRTFName.Name = "txtRTFName"
        Me.txtRTFName.Properties.MaxLength = 25
        Me.txtRTFName.Size = New System.Drawing.Size(143, 20)
        Me.txtRTFName.TabIndex = 0
        '
        'LabelControl32
        '
        Me.LabelControl32.Location = New System.Drawing.Point(74, 70)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl32.TabIndex = 7
        Me.LabelControl32.Text = "Description"
        '
        'LabelControl67
        '
        Me.LabelControl67.Location = New System.Drawing.Point(100, 44)
        Me.LabelControl67.Name = "LabelControl67"
        Me.LabelControl67.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl67.TabIndex = 0
        Me.LabelControl67.Text = "Name"
        '
        'sfCustom
        '
        Me.sfCustom.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfCustom.AppearanceCaption.Options.UseFont = True
        Me.sfCustom.Controls.Add(Me.btnReload)
        Me.sfCustom.Controls.Add(Me.lstScreens)
        Me.sfCustom.Controls.Add(Me.txtCustomName)
        Me.sfCustom.Controls.Add(Me.txtCustomCode)
        Me.sfCustom.Controls.Add(Me.LabelControl64)
        Me.sfCustom.Controls.Add(Me.LabelControl68)
        Me.sfCustom.Controls.Add(Me.LabelControl69)
        Me.sfCustom.Location = New System.Drawing.Point(304, 430)
        Me.sfCustom.Name = "sfCustom"
        Me.sfCustom.Size = New System.Drawing.Size(420, 250)
        Me.sfCustom.TabIndex = 57
        Me.sfCustom.Text = "Reports - Custom"
        '
        'btnReload
        '
        Me.btnReload.Location = New System.Drawing.Point(330, 41)
        Me.btnReload.Name = "btnReload"
        Me.btnReload.Size = New System.Drawing.Size(65, 20)
        Me.btnReload.TabIndex = 31
        Me.btnReload.Text = "Save"
        '
        'lstScreens
        '
        Me.lstScreens.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lstScreens.CheckOnClick = True
        Me.lstScreens.Location = New System.Drawing.Point(133, 95)
        Me.lstScreens.Name = "lstScreens"
        Me.lstScreens.Size = New System.Drawing.Size(191, 141)
        Me.lstScreens.TabIndex = 2
        '
        'txtCustomName
        '
        Me.txtCustomName.Location = New System.Drawing.Point(133, 67)
        Me.txtCustomName.Name = "txtCustomName"
        Me.txtCustomName.Properties.MaxLength = 25
        Me.txtCustomName.Size = New System.Drawing.Size(191, 20)
        Me.txtCustomName.TabIndex = 1
        '
        'txtCustomCode
        '
        Me.txtCustomCode.Enabled = False
        Me.txtCustomCode.Location = New System.Drawing.Point(133, 41)
        Me.txtCustomCode.Name = "txtCustomCode"
        Me.txtCustomCode.Properties.MaxLength = 8
        Me.txtCustomCode.Size = New System.Drawing.Size(191, 20)
        Me.txtCustomCode.TabIndex = 0
        '
        'LabelControl64
        '
        Me.LabelControl64.Location = New System.Drawing.Point(100, 70)
        Me.LabelControl64.Name = "LabelControl64"
        Me.LabelControl64.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl64.TabIndex = 7
        Me.LabelControl64.Text = "Name"
        '
        'LabelControl68
        '
        Me.LabelControl68.Location = New System.Drawing.Point(89, 95)
        Me.LabelControl68.Name = "LabelControl68"
        Me.LabelControl68.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl68.TabIndex = 6
        Me.LabelControl68.Text = "Screens"
        '
        'LabelControl69
        '
        Me.LabelControl69.Location = New System.Drawing.Point(116, 44)
        Me.LabelControl69.Name = "LabelControl69"
        Me.LabelControl69.Size = New System.Drawing.Size(11, 13)
        Me.LabelControl69.TabIndex = 0
        Me.LabelControl69.Text = "ID"
        '
        'sfTranslate
        '
        Me.sfTranslate.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfTranslate.AppearanceCaption.Options.UseFont = True
        Me.sfTranslate.Controls.Add(Me.LabelControl11)
        Me.sfTranslate.Controls.Add(Me.cmbMatch)
        Me.sfTranslate.Controls.Add(Me.txtTransTo)
        Me.sfTranslate.Controls.Add(Me.txtTransFrom)
        Me.sfTranslate.Controls.Add(Me.LabelControl10)
        Me.sfTranslate.Controls.Add(Me.LabelControl63)
        Me.sfTranslate.Location = New System.Drawing.Point(272, 450)
        Me.sfTranslate.Name = "sfTranslate"
        Me.sfTranslate.Size = New System.Drawing.Size(420, 250)
        Me.sfTranslate.TabIndex = 58
        Me.sfTranslate.Text = "Report Text Translation"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(98, 131)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl11.TabIndex = 11
        Me.LabelControl11.Text = "Match"
        '
        'cmbMatch
        '
        Me.cmbMatch.Location = New System.Drawing.Point(133, 128)
        Me.cmbMatch.Name = "cmbMatch"
        Me.cmbMatch.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbMatch.Properties.Items.AddRange(New Object() {"Exact Match", "Part Match"})
        Me.cmbMatch.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbMatch.Size = New System.Drawing.Size(127, 20)
        Me.cmbMatch.TabIndex = 10
        '
        'txtTransTo
        '
        Me.txtTransTo.Location = New System.Drawing.Point(133, 89)
        Me.txtTransTo.Name = "txtTransTo"
        Me.txtTransTo.Size = New System.Drawing.Size(247, 20)
        Me.txtTransTo.TabIndex = 9
        '
        'txtTransFrom
        '
        Me.txtTransFrom.Location = New System.Drawing.Point(133, 49)
        Me.txtTransFrom.Name = "txtTransFrom"
        Me.txtTransFrom.Size = New System.Drawing.Size(247, 20)
        Me.txtTransFrom.TabIndex = 8
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(67, 92)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl10.TabIndex = 7
        Me.LabelControl10.Text = "Translate To"
        '
        'LabelControl63
        '
        Me.LabelControl63.Location = New System.Drawing.Point(69, 52)
        Me.LabelControl63.Name = "LabelControl63"
        Me.LabelControl63.Size = New System.Drawing.Size(58, 13)
        Me.LabelControl63.TabIndex = 0
        Me.LabelControl63.Text = "Report Text"
        '
        'sfSurcharge
        '
        Me.sfSurcharge.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfSurcharge.AppearanceCaption.Options.UseFont = True
        Me.sfSurcharge.Controls.Add(Me.LabelControl71)
        Me.sfSurcharge.Controls.Add(Me.txtSurDesc)
        Me.sfSurcharge.Controls.Add(Me.LabelControl70)
        Me.sfSurcharge.Controls.Add(Me.GroupControl2)
        Me.sfSurcharge.Controls.Add(Me.cmbSurPayType)
        Me.sfSurcharge.Controls.Add(Me.LabelControl74)
        Me.sfSurcharge.Location = New System.Drawing.Point(181, 519)
        Me.sfSurcharge.Name = "sfSurcharge"
        Me.sfSurcharge.Size = New System.Drawing.Size(420, 250)
        Me.sfSurcharge.TabIndex = 60
        Me.sfSurcharge.Text = "Payment Surcharges"
        '
        'LabelControl71
        '
        Me.LabelControl71.Location = New System.Drawing.Point(255, 88)
        Me.LabelControl71.Name = "LabelControl71"
        Me.LabelControl71.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl71.TabIndex = 37
        Me.LabelControl71.Text = "eg. VISA"
        '
        'txtSurDesc
        '
        Me.txtSurDesc.Location = New System.Drawing.Point(133, 85)
        Me.txtSurDesc.Name = "txtSurDesc"
        Me.txtSurDesc.Properties.MaxLength = 15
        Me.txtSurDesc.Size = New System.Drawing.Size(116, 20)
        Me.txtSurDesc.TabIndex = 35
        '
        'LabelControl70
        '
        Me.LabelControl70.Location = New System.Drawing.Point(74, 88)
        Me.LabelControl70.Name = "LabelControl70"
        Me.LabelControl70.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl70.TabIndex = 36
        Me.LabelControl70.Text = "Description"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.txtSurAmount)
        Me.GroupControl2.Controls.Add(Me.txtSurPercent)
        Me.GroupControl2.Controls.Add(Me.RadioGroup1)
        Me.GroupControl2.Location = New System.Drawing.Point(133, 115)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(217, 78)
        Me.GroupControl2.TabIndex = 34
        Me.GroupControl2.Text = "Surcharge"
        '
        'txtSurAmount
        '
        Me.txtSurAmount.Enabled = False
        Me.txtSurAmount.Location = New System.Drawing.Point(140, 27)
        Me.txtSurAmount.Name = "txtSurAmount"
        Me.txtSurAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.txtSurAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtSurAmount.Properties.Mask.EditMask = "c"
        Me.txtSurAmount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtSurAmount.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtSurAmount.Size = New System.Drawing.Size(60, 20)
        Me.txtSurAmount.TabIndex = 7
        '
        'txtSurPercent
        '
        Me.txtSurPercent.Enabled = False
        Me.txtSurPercent.Location = New System.Drawing.Point(140, 52)
        Me.txtSurPercent.Name = "txtSurPercent"
        Me.txtSurPercent.Properties.Appearance.Options.UseTextOptions = True
        Me.txtSurPercent.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtSurPercent.Properties.Mask.EditMask = "F2"
        Me.txtSurPercent.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtSurPercent.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtSurPercent.Size = New System.Drawing.Size(60, 20)
        Me.txtSurPercent.TabIndex = 9
        '
        'RadioGroup1
        '
        Me.RadioGroup1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioGroup1.Location = New System.Drawing.Point(2, 20)
        Me.RadioGroup1.Name = "RadioGroup1"
        Me.RadioGroup1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RadioGroup1.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("Amount", "Amount Surcharge"), New DevExpress.XtraEditors.Controls.RadioGroupItem("Percent", "Percent Surcharge")})
        Me.RadioGroup1.Size = New System.Drawing.Size(213, 56)
        Me.RadioGroup1.TabIndex = 13
        '
        'cmbSurPayType
        '
        Me.cmbSurPayType.Location = New System.Drawing.Point(133, 59)
        Me.cmbSurPayType.Name = "cmbSurPayType"
        Me.cmbSurPayType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSurPayType.Properties.DropDownRows = 9
        Me.cmbSurPayType.Properties.Items.AddRange(New Object() {"Bank Xfer", "Cash", "Cheque", "Credit Card", "Debit Card", "Direct Debit", "EFTPOS", "iCredit", "iDebit", "Internet", "Other", "Prepaid", "Refused Card", "Refused Cheq", "Transfer"})
        Me.cmbSurPayType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbSurPayType.Size = New System.Drawing.Size(115, 20)
        Me.cmbSurPayType.TabIndex = 32
        '
        'LabelControl74
        '
        Me.LabelControl74.Location = New System.Drawing.Point(58, 62)
        Me.LabelControl74.Name = "LabelControl74"
        Me.LabelControl74.Size = New System.Drawing.Size(69, 13)
        Me.LabelControl74.TabIndex = 33
        Me.LabelControl74.Text = "Payment Type"
        '
        'sfRunClosed
        '
        Me.sfRunClosed.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfRunClosed.AppearanceCaption.Options.UseFont = True
        Me.sfRunClosed.Controls.Add(Me.cmbRunCode)
        Me.sfRunClosed.Controls.Add(Me.dtpClosedTo)
        Me.sfRunClosed.Controls.Add(Me.dtpClosedFrom)
        Me.sfRunClosed.Controls.Add(Me.LabelControl85)
        Me.sfRunClosed.Controls.Add(Me.LabelControl80)
        Me.sfRunClosed.Controls.Add(Me.LabelControl82)
        Me.sfRunClosed.Location = New System.Drawing.Point(673, 21)
        Me.sfRunClosed.Name = "sfRunClosed"
        Me.sfRunClosed.Size = New System.Drawing.Size(420, 250)
        Me.sfRunClosed.TabIndex = 61
        Me.sfRunClosed.Text = "Run Closed Dates"
        '
        'cmbRunCode
        '
        Me.cmbRunCode.Location = New System.Drawing.Point(133, 51)
        Me.cmbRunCode.Name = "cmbRunCode"
        Me.cmbRunCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRunCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRunCode.Size = New System.Drawing.Size(115, 20)
        Me.cmbRunCode.TabIndex = 104
        '
        'dtpClosedTo
        '
        Me.dtpClosedTo.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpClosedTo.Location = New System.Drawing.Point(133, 103)

    End Sub

End Class

End Namespace
