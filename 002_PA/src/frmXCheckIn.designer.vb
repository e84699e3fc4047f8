Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXCheckIn
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXCheckIn))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCustName = New DevExpress.XtraEditors.TextEdit()
        Me.txtCustContact1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpCheckIn = New DevExpress.XtraEditors.DateEdit()
        Me.dteCheckIn = New DevExpress.XtraEditors.TimeEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCustPhone = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtWeight = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.chkInSeason = New DevExpress.XtraEditors.CheckEdit()
        Me.chkHeating = New DevExpress.XtraEditors.CheckEdit()
        Me.sfCheckIn = New DevExpress.XtraEditors.GroupControl()
        Me.btnSlot = New DevExpress.XtraEditors.SimpleButton()
        Me.dteCheckOut = New DevExpress.XtraEditors.TimeEdit()
        Me.txtLeaving = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.memoInventory = New DevExpress.XtraEditors.MemoExEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barStatus = New DevExpress.XtraBars.Bar()
        Me.btnBalance = New DevExpress.XtraBars.BarButtonItem()
        Me.ssPetWarning = New DevExpress.XtraBars.BarStaticItem()
        Me.ssFeed = New DevExpress.XtraBars.BarStaticItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.picMedic = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.chkMedication = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.txtPhones = New DevExpress.XtraEditors.MemoEdit()
        Me.btnCustomer = New DevExpress.XtraEditors.SimpleButton()
        Me.txtCustContact2Phone = New DevExpress.XtraEditors.TextEdit()
        Me.txtCustContact1Phone = New DevExpress.XtraEditors.TextEdit()
        Me.txtCustContact2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.txtPet = New DevExpress.XtraEditors.MemoEdit()
        Me.btnPet = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCheckIn = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.btnNotes = New DevExpress.XtraEditors.SimpleButton()
        Me.txtNotes = New DevExpress.XtraEditors.MemoEdit()
        CType(Me.txtCustName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustContact1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCheckIn.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCheckIn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteCheckIn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustPhone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkInSeason.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkHeating.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfCheckIn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfCheckIn.SuspendLayout()
        CType(Me.dteCheckOut.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLeaving.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.memoInventory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMedic.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMedication.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtPhones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustContact2Phone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustContact1Phone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustContact2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.txtPet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.txtNotes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(27, 37)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Name"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(92, 93)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Contact 1"
        '
        'txtCustName
        '
        Me.txtCustName.Location = New System.Drawing.Point(60, 34)
        Me.txtCustName.Name = "txtCustName"
        Me.txtCustName.Properties.ReadOnly = True
        Me.txtCustName.Size = New System.Drawing.Size(207, 20)
        Me.txtCustName.TabIndex = 13
        '
        'txtCustContact1
        '
        Me.txtCustContact1.Location = New System.Drawing.Point(60, 86)
        Me.txtCustContact1.Name = "txtCustContact1"
        Me.txtCustContact1.Properties.ReadOnly = True
        Me.txtCustContact1.Size = New System.Drawing.Size(53, 20)
        Me.txtCustContact1.TabIndex = 3
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(6, 22)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "Inventory"
        '
        'dtpCheckIn
        '
        Me.dtpCheckIn.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpCheckIn.Location = New System.Drawing.Point(60, 34)
        Me.dtpCheckIn.Name = "dtpCheckIn"
        Me.dtpCheckIn.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.dtpCheckIn.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCheckIn.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCheckIn.Size = New System.Drawing.Size(115, 20)
        Me.dtpCheckIn.TabIndex = 0
        '
        'dteCheckIn
        '
        Me.dteCheckIn.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.dteCheckIn.Location = New System.Drawing.Point(238, 34)
        Me.dteCheckIn.Name = "dteCheckIn"
        Me.dteCheckIn.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dteCheckIn.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteCheckIn.Properties.Mask.EditMask = "t"
        Me.dteCheckIn.Properties.NullText = "no set"
        Me.dteCheckIn.Properties.NullValuePrompt = "not set"
        Me.dteCheckIn.Properties.NullValuePromptShowForEmptyValue = True
        Me.dteCheckIn.Size = New System.Drawing.Size(80, 20)
        Me.dteCheckIn.TabIndex = 1
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl4.Location = New System.Drawing.Point(12, 37)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl4.TabIndex = 97
        Me.LabelControl4.Text = "IN Date"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl5.Location = New System.Drawing.Point(189, 37)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl5.TabIndex = 98
        Me.LabelControl5.Text = "IN Time"
        '
        'txtCustPhone
        '
        Me.txtCustPhone.Location = New System.Drawing.Point(60, 60)
        Me.txtCustPhone.Name = "txtCustPhone"
        Me.txtCustPhone.Properties.ReadOnly = True
        Me.txtCustPhone.Size = New System.Drawing.Size(53, 20)
        Me.txtCustPhone.TabIndex = 100
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(24, 63)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl6.TabIndex = 99
        Me.LabelControl6.Text = "Phone"
        '
        'txtWeight
        '
        Me.txtWeight.Location = New System.Drawing.Point(60, 45)
        Me.txtWeight.Name = "txtWeight"
        Me.txtWeight.Properties.Appearance.Options.UseTextOptions = True
        Me.txtWeight.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtWeight.Properties.Mask.EditMask = "n3"
        Me.txtWeight.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtWeight.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtWeight.Size = New System.Drawing.Size(78, 20)
        Me.txtWeight.TabIndex = 4
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(20, 48)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl7.TabIndex = 101
        Me.LabelControl7.Text = "Weight"
        '
        'chkInSeason
        '
        Me.chkInSeason.Location = New System.Drawing.Point(444, 58)
        Me.chkInSeason.Name = "chkInSeason"
        Me.chkInSeason.Properties.Caption = "In Season"
        Me.chkInSeason.Size = New System.Drawing.Size(89, 19)
        Me.chkInSeason.TabIndex = 7
        '
        'chkHeating
        '
        Me.chkHeating.Location = New System.Drawing.Point(444, 33)
        Me.chkHeating.Name = "chkHeating"
        Me.chkHeating.Properties.Caption = "Heating"
        Me.chkHeating.Size = New System.Drawing.Size(83, 19)
        Me.chkHeating.TabIndex = 6
        '
        'sfCheckIn
        '
        Me.sfCheckIn.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfCheckIn.AppearanceCaption.Options.UseFont = True
        Me.sfCheckIn.Controls.Add(Me.btnSlot)
        Me.sfCheckIn.Controls.Add(Me.dteCheckOut)
        Me.sfCheckIn.Controls.Add(Me.txtLeaving)
        Me.sfCheckIn.Controls.Add(Me.LabelControl14)
        Me.sfCheckIn.Controls.Add(Me.dtpCheckIn)
        Me.sfCheckIn.Controls.Add(Me.dteCheckIn)
        Me.sfCheckIn.Controls.Add(Me.LabelControl4)
        Me.sfCheckIn.Controls.Add(Me.LabelControl5)
        Me.sfCheckIn.Location = New System.Drawing.Point(12, 12)
        Me.sfCheckIn.Name = "sfCheckIn"
        Me.sfCheckIn.Size = New System.Drawing.Size(638, 71)
        Me.sfCheckIn.TabIndex = 103
        Me.sfCheckIn.Text = "Check In for ..."
        '
        'btnSlot
        '
        Me.btnSlot.Location = New System.Drawing.Point(589, 35)
        Me.btnSlot.Name = "btnSlot"
        Me.btnSlot.Size = New System.Drawing.Size(35, 19)
        Me.btnSlot.TabIndex = 100
        Me.btnSlot.Text = "Slot"
        '
        'dteCheckOut
        '
        Me.dteCheckOut.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.dteCheckOut.Location = New System.Drawing.Point(503, 34)
        Me.dteCheckOut.Name = "dteCheckOut"
        Me.dteCheckOut.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dteCheckOut.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteCheckOut.Properties.Mask.EditMask = "t"
        Me.dteCheckOut.Properties.NullText = "no set"
        Me.dteCheckOut.Properties.NullValuePrompt = "not set"
        Me.dteCheckOut.Properties.NullValuePromptShowForEmptyValue = True
        Me.dteCheckOut.Size = New System.Drawing.Size(80, 20)
        Me.dteCheckOut.TabIndex = 2
        '
        'txtLeaving
        '
        Me.txtLeaving.Location = New System.Drawing.Point(375, 34)
        Me.txtLeaving.Name = "txtLeaving"
        Me.txtLeaving.Properties.ReadOnly = True
        Me.txtLeaving.Size = New System.Drawing.Size(122, 20)
        Me.txtLeaving.TabIndex = 2
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(332, 37)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl14.TabIndex = 99
        Me.LabelControl14.Text = "Leaving"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.memoInventory)
        Me.PanelControl1.Controls.Add(Me.picMedic)
        Me.PanelControl1.Controls.Add(Me.LabelControl9)
        Me.PanelControl1.Controls.Add(Me.LabelControl7)
        Me.PanelControl1.Controls.Add(Me.chkMedication)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.txtWeight)
        Me.PanelControl1.Controls.Add(Me.chkHeating)
        Me.PanelControl1.Controls.Add(Me.chkInSeason)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 89)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(638, 84)
        Me.PanelControl1.TabIndex = 7
        '
        'memoInventory
        '
        Me.memoInventory.Location = New System.Drawing.Point(60, 19)
        Me.memoInventory.MenuManager = Me.BarManager1
        Me.memoInventory.Name = "memoInventory"
        Me.memoInventory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.memoInventory.Properties.MaxLength = 255
        Me.memoInventory.Properties.ShowIcon = False
        Me.memoInventory.Size = New System.Drawing.Size(319, 20)
        Me.memoInventory.TabIndex = 3
        '
        'BarManager1
        '
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.barStatus})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ssPetWarning, Me.btnBalance, Me.ssFeed})
        Me.BarManager1.MaxItemId = 4
        '
        'barStatus
        '
        Me.barStatus.BarName = "barStatus"
        Me.barStatus.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.barStatus.DockCol = 0
        Me.barStatus.DockRow = 0
        Me.barStatus.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.barStatus.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.Width, Me.btnBalance, "", False, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.Standard, "", ""), New DevExpress.XtraBars.LinkPersistInfo(Me.ssPetWarning), New DevExpress.XtraBars.LinkPersistInfo(Me.ssFeed)})
        Me.barStatus.OptionsBar.AllowQuickCustomization = False
        Me.barStatus.OptionsBar.DrawDragBorder = False
        Me.barStatus.OptionsBar.UseWholeRow = True
        Me.barStatus.Text = "barStatus"
        '
        'btnBalance
        '
        Me.btnBalance.Caption = "Customer Balance 000.00"
        Me.btnBalance.Hint = "the hint"
        Me.btnBalance.Id = 2
        Me.btnBalance.Name = "btnBalance"
        ToolTipItem1.Text = "Click here to goto Invoice screen."
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnBalance.SuperTip = SuperToolTip1
        '
        'ssPetWarning
        '
        Me.ssPetWarning.Caption = "Pet Warning"
        Me.ssPetWarning.Id = 1
        Me.ssPetWarning.ItemAppearance.Normal.ForeColor = System.Drawing.Color.Red
        Me.ssPetWarning.ItemAppearance.Normal.Options.UseForeColor = True
        Me.ssPetWarning.ItemAppearance.Normal.Options.UseTextOptions = True
        Me.ssPetWarning.ItemAppearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.ssPetWarning.Name = "ssPetWarning"
        Me.ssPetWarning.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'ssFeed
        '
        Me.ssFeed.Caption = "Feed"
        Me.ssFeed.Id = 3
        Me.ssFeed.ItemAppearance.Normal.ForeColor = System.Drawing.Color.Red
        Me.ssFeed.ItemAppearance.Normal.Options.UseForeColor = True
        Me.ssFeed.Name = "ssFeed"
        Me.ssFeed.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(662, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 506)
        Me.barDockControlBottom.Size = New System.Drawing.Size(662, 29)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 506)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(662, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 506)
        '
        'picMedic
        '
        Me.picMedic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picMedic.EditValue = CType(resources.GetObject("picMedic.EditValue"), Object)
        Me.picMedic.Location = New System.Drawing.Point(530, 2)
        Me.picMedic.MenuManager = Me.BarManager1
        Me.picMedic.Name = "picMedic"
        Me.picMedic.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.picMedic.Properties.Appearance.Options.UseBackColor = True
        Me.picMedic.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.picMedic.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.picMedic.Size = New System.Drawing.Size(32, 31)
        Me.picMedic.TabIndex = 108
        Me.picMedic.Visible = False
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(144, 48)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(11, 13)
        Me.LabelControl9.TabIndex = 107
        Me.LabelControl9.Text = "kg"
        '
        'chkMedication
        '
        Me.chkMedication.Location = New System.Drawing.Point(444, 8)
        Me.chkMedication.Name = "chkMedication"
        Me.chkMedication.Properties.Caption = "Medication"
        Me.chkMedication.Size = New System.Drawing.Size(89, 19)
        Me.chkMedication.TabIndex = 5
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.txtPhones)
        Me.GroupControl2.Controls.Add(Me.btnCustomer)
        Me.GroupControl2.Controls.Add(Me.txtCustContact2Phone)
        Me.GroupControl2.Controls.Add(Me.txtCustContact1Phone)
        Me.GroupControl2.Controls.Add(Me.txtCustContact2)
        Me.GroupControl2.Controls.Add(Me.LabelControl8)
        Me.GroupControl2.Controls.Add(Me.txtCustName)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.txtCustPhone)
        Me.GroupControl2.Controls.Add(Me.txtCustContact1)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 179)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(318, 194)
        Me.GroupControl2.TabIndex = 108
        Me.GroupControl2.Text = "Customer"
        '
        'txtPhones
        '
        Me.txtPhones.Location = New System.Drawing.Point(60, 60)
        Me.txtPhones.MenuManager = Me.BarManager1
        Me.txtPhones.Name = "txtPhones"
        Me.txtPhones.Properties.ReadOnly = True
        Me.txtPhones.Properties.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtPhones.Properties.WordWrap = False
        Me.txtPhones.Size = New System.Drawing.Size(207, 124)
        Me.txtPhones.TabIndex = 14
        '
        'btnCustomer
        '
        Me.btnCustomer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCustomer.Location = New System.Drawing.Point(0, 0)
        Me.btnCustomer.Name = "btnCustomer"
        Me.btnCustomer.Size = New System.Drawing.Size(65, 21)
        Me.btnCustomer.TabIndex = 8
        Me.btnCustomer.Text = "Customer"
        '
        'txtCustContact2Phone
        '
        Me.txtCustContact2Phone.Location = New System.Drawing.Point(60, 164)
        Me.txtCustContact2Phone.Name = "txtCustContact2Phone"
        Me.txtCustContact2Phone.Properties.ReadOnly = True
        Me.txtCustContact2Phone.Size = New System.Drawing.Size(53, 20)
        Me.txtCustContact2Phone.TabIndex = 106
        '
        'txtCustContact1Phone
        '
        Me.txtCustContact1Phone.Location = New System.Drawing.Point(60, 112)
        Me.txtCustContact1Phone.Name = "txtCustContact1Phone"
        Me.txtCustContact1Phone.Properties.ReadOnly = True
        Me.txtCustContact1Phone.Size = New System.Drawing.Size(53, 20)
        Me.txtCustContact1Phone.TabIndex = 104
        '
        'txtCustContact2
        '
        Me.txtCustContact2.Location = New System.Drawing.Point(60, 138)
        Me.txtCustContact2.Name = "txtCustContact2"
        Me.txtCustContact2.Properties.ReadOnly = True
        Me.txtCustContact2.Size = New System.Drawing.Size(53, 20)
        Me.txtCustContact2.TabIndex = 102
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(93, 141)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl8.TabIndex = 101
        Me.LabelControl8.Text = "Contact 1"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.txtPet)
        Me.GroupControl3.Controls.Add(Me.btnPet)
        Me.GroupControl3.Controls.Add(Me.LabelControl10)
        Me.GroupControl3.Location = New System.Drawing.Point(336, 179)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(314, 194)
        Me.GroupControl3.TabIndex = 109
        Me.GroupControl3.Text = "Pet"
        '
        'txtPet
        '
        Me.txtPet.Location = New System.Drawing.Point(67, 35)
        Me.txtPet.MenuManager = Me.BarManager1
        Me.txtPet.Name = "txtPet"
        Me.txtPet.Properties.ReadOnly = True
        Me.txtPet.Properties.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtPet.Properties.WordWrap = False
        Me.txtPet.Size = New System.Drawing.Size(207, 149)
        Me.txtPet.TabIndex = 15
        '
        'btnPet
        '
        Me.btnPet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPet.Location = New System.Drawing.Point(0, 0)
        Me.btnPet.Name = "btnPet"
        Me.btnPet.Size = New System.Drawing.Size(65, 21)
        Me.btnPet.TabIndex = 9
        Me.btnPet.Text = "Pet"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(29, 37)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(32, 13)
        Me.LabelControl10.TabIndex = 0
        Me.LabelControl10.Text = "Details"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(585, 478)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(65, 25)
        Me.btnCancel.TabIndex = 12
        Me.btnCancel.Text = "Cancel"
        '
        'btnCheckIn
        '
        Me.btnCheckIn.Location = New System.Drawing.Point(514, 478)
        Me.btnCheckIn.Name = "btnCheckIn"
        Me.btnCheckIn.Size = New System.Drawing.Size(65, 25)
        Me.btnCheckIn.TabIndex = 11
        Me.btnCheckIn.Text = "Check In"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.btnNotes)
        Me.GroupControl4.Controls.Add(Me.txtNotes)
        Me.GroupControl4.Location = New System.Drawing.Point(12, 379)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(638, 93)
        Me.GroupControl4.TabIndex = 112
        Me.GroupControl4.Text = "Notes"
        '
        'btnNotes
        '
        Me.btnNotes.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNotes.Location = New System.Drawing.Point(0, 0)
        Me.btnNotes.Name = "btnNotes"
        Me.btnNotes.Size = New System.Drawing.Size(65, 21)
        Me.btnNotes.TabIndex = 10
        Me.btnNotes.Text = "Notes"
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(62, 30)
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Properties.ReadOnly = True
        Me.txtNotes.Size = New System.Drawing.Size(536, 51)
        Me.txtNotes.TabIndex = 16
        '
        'frmXCheckIn
        '
        Me.AcceptButton = Me.btnCheckIn
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(662, 535)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.btnCheckIn)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.sfCheckIn)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmXCheckIn"
        Me.Text = "Check In"
        CType(Me.txtCustName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustContact1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCheckIn.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCheckIn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteCheckIn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustPhone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkInSeason.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkHeating.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfCheckIn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfCheckIn.ResumeLayout(False)
        Me.sfCheckIn.PerformLayout()
        CType(Me.dteCheckOut.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLeaving.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.memoInventory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMedic.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMedication.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtPhones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustContact2Phone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustContact1Phone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustContact2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.txtPet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.txtNotes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtCustName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCustContact1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpCheckIn As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dteCheckIn As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents txtWeight As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCustPhone As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkHeating As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkInSeason As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents sfCheckIn As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents chkMedication As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCustContact2Phone As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCustContact1Phone As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCustContact2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCustomer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnPet As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCheckIn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnNotes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtNotes As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barStatus As DevExpress.XtraBars.Bar
    Friend WithEvents ssPetWarning As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents txtLeaving As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnBalance As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents txtPhones As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtPet As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents ssFeed As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents picMedic As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents memoInventory As DevExpress.XtraEditors.MemoExEdit
    Friend WithEvents dteCheckOut As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents btnSlot As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
