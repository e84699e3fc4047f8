Namespace PA
Partial Class frmXPreferences
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXPreferences))
        Me.LabelControl58.Size = New System.Drawing.Size(607, 30)
        Me.LabelControl58.TabIndex = 18
        Me.LabelControl58.Text = "VoodooSMS requires a ""sender"" ID which can be up to 11 characters eg. John Smith" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Or you can use a number if you register it first in Dashboard->Settin" &
    "gs->Sender ID Manager"
        '
        'txtSMSSenderID
        '
        Me.txtSMSSenderID.Location = New System.Drawing.Point(126, 303)
        Me.txtSMSSenderID.Name = "txtSMSSenderID"
        Me.txtSMSSenderID.Size = New System.Drawing.Size(130, 20)
        Me.txtSMSSenderID.TabIndex = 3
        '
        'LabelControl40
        '
        Me.LabelControl40.Location = New System.Drawing.Point(72, 306)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl40.TabIndex = 13
        Me.LabelControl40.Text = "Sender ID"
        '
        'HyperLinkEdit1
        '
        Me.HyperLinkEdit1.EditValue = "www.voodoosms.com"
        Me.HyperLinkEdit1.Location = New System.Drawing.Point(484, 35)
        Me.HyperLinkEdit1.Name = "HyperLinkEdit1"
        Me.HyperLinkEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.HyperLinkEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.HyperLinkEdit1.Size = New System.Drawing.Size(117, 20)
        Me.HyperLinkEdit1.TabIndex = 11
        Me.HyperLinkEdit1.TabStop = False
        '
        'LabelControl57
        '
        Me.LabelControl57.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl57.Appearance.Options.UseFont = True
        Me.LabelControl57.Location = New System.Drawing.Point(10, 29)
        Me.LabelControl57.Name = "LabelControl57"
        Me.LabelControl57.Size = New System.Drawing.Size(288, 23)
        Me.LabelControl57.TabIndex = 10
        Me.LabelControl57.Text = "SMS Service (via VoodooSMS)"
        '
        'LabelControl56
        '
        Me.LabelControl56.Appearance.Options.UseTextOptions = True
        Me.LabelControl56.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl56.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl56.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl56.Location = New System.Drawing.Point(10, 65)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(606, 42)
        Me.LabelControl56.TabIndex = 9
        Me.LabelControl56.Text = resources.GetString("LabelControl56.Text")
        '
        'LabelControl55
        '
        Me.LabelControl55.Appearance.Options.UseTextOptions = True
        Me.LabelControl55.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl55.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl55.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl55.Location = New System.Drawing.Point(9, 116)
        Me.LabelControl55.Name = "LabelControl55"
        Me.LabelControl55.Size = New System.Drawing.Size(607, 30)
        Me.LabelControl55.TabIndex = 8
        Me.LabelControl55.Text = resources.GetString("LabelControl55.Text")
        '
        'LabelControl54
        '
        Me.LabelControl54.Appearance.Options.UseTextOptions = True
        Me.LabelControl54.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl54.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LabelControl54.Location = New System.Drawing.Point(150, 194)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(148, 13)
        Me.LabelControl54.TabIndex = 7
        Me.LabelControl54.Text = "(tick to enable the SMS menus)"
        '
        'chkSMS
        '
        Me.chkSMS.Location = New System.Drawing.Point(58, 192)
        Me.chkSMS.Name = "chkSMS"
        Me.chkSMS.Properties.Caption = "SMS Enabled"
        Me.chkSMS.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkSMS.Size = New System.Drawing.Size(85, 19)
        Me.chkSMS.TabIndex = 4
        '
        'txtSMSAPIID
        '
        Me.txtSMSAPIID.Location = New System.Drawing.Point(126, 159)
        Me.txtSMSAPIID.Name = "txtSMSAPIID"
        Me.txtSMSAPIID.Size = New System.Drawing.Size(423, 20)
        Me.txtSMSAPIID.TabIndex = 2
        '
        'LabelControl52
        '
        Me.LabelControl52.Location = New System.Drawing.Point(83, 162)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl52.TabIndex = 1
        Me.LabelControl52.Text = "API Key"
        '
        'sfCustom
        '
        Me.sfCustom.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfCustom.AppearanceCaption.Options.UseFont = True
        Me.sfCustom.Controls.Add(Me.XtraTabControl2)
        Me.sfCustom.Location = New System.Drawing.Point(144, 5)
        Me.sfCustom.Name = "sfCustom"
        Me.sfCustom.Size = New System.Drawing.Size(628, 388)
        Me.sfCustom.TabIndex = 94
        Me.sfCustom.Text = "Custom Fields"
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.Location = New System.Drawing.Point(5, 24)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.customer
        Me.XtraTabControl2.Size = New System.Drawing.Size(618, 359)
        Me.XtraTabControl2.TabIndex = 11
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.booking, Me.customer, Me.pet})
        '
        'customer
        '
        Me.customer.Controls.Add(Me.cmbCustom2)
        Me.customer.Controls.Add(Me.cmbCustom3)
        Me.customer.Controls.Add(Me.cmbCustom4)
        Me.customer.Controls.Add(Me.cmbCustom5)
        Me.customer.Controls.Add(Me.cmbCustom6)
        Me.customer.Controls.Add(Me.cmbCustom7)
        Me.customer.Controls.Add(Me.cmbCustom8)
        Me.customer.Controls.Add(Me.cmbCustom9)
        Me.customer.Controls.Add(Me.cmbCustom1)
        Me.customer.Controls.Add(Me.txtCustom9)
        Me.customer.Controls.Add(Me.txtCustom8)
        Me.customer.Controls.Add(Me.txtCustom7)
        Me.customer.Controls.Add(Me.chkCustom8)
        Me.customer.Controls.Add(Me.chkCustom7)
        Me.customer.Controls.Add(Me.chkCustom9)
        Me.customer.Controls.Add(Me.txtCustom6)
        Me.customer.Controls.Add(Me.txtCustom5)
        Me.customer.Controls.Add(Me.txtcustom4)
        Me.customer.Controls.Add(Me.chkCustom5)
        Me.customer.Controls.Add(Me.chkCustom4)
        Me.customer.Controls.Add(Me.chkCustom6)
        Me.customer.Controls.Add(Me.LabelControl130)
        Me.customer.Controls.Add(Me.LabelControl127)
        Me.customer.Controls.Add(Me.LabelControl80)
        Me.customer.Controls.Add(Me.txtCustom3)
        Me.customer.Controls.Add(Me.txtCustom2)
        Me.customer.Controls.Add(Me.txtCustom1)
        Me.customer.Controls.Add(Me.chkCustom2)
        Me.customer.Controls.Add(Me.chkCustom1)
        Me.customer.Controls.Add(Me.chkCustom3)
        Me.customer.Name = "customer"
        Me.customer.Size = New System.Drawing.Size(612, 331)
        Me.customer.Text = "Customer"
        '
        'cmbCustom2
        '
        Me.cmbCustom2.Location = New System.Drawing.Point(404, 52)
        Me.cmbCustom2.Name = "cmbCustom2"
        Me.cmbCustom2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustom2.Properties.Items.AddRange(New Object() {"Text", "Tick box", "Date"})
        Me.cmbCustom2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustom2.Size = New System.Drawing.Size(93, 20)
        Me.cmbCustom2.TabIndex = 139
        '
        'cmbCustom3
        '
        Me.cmbCustom3.Location = New System.Drawing.Point(404, 77)
        Me.cmbCustom3.Name = "cmbCustom3"
        Me.cmbCustom3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustom3.Properties.Items.AddRange(New Object() {"Text", "Tick box", "Date"})
        Me.cmbCustom3.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustom3.Size = New System.Drawing.Size(93, 20)
        Me.cmbCustom3.TabIndex = 138
        '
        'cmbCustom4
        '
        Me.cmbCustom4.Location = New System.Drawing.Point(404, 102)
        Me.cmbCustom4.Name = "cmbCustom4"
        Me.cmbCustom4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustom4.Properties.Items.AddRange(New Object() {"Text", "Tick box", "Date"})
        Me.cmbCustom4.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustom4.Size = New System.Drawing.Size(93, 20)
        Me.cmbCustom4.TabIndex = 137
        '
        'cmbCustom5
        '
        Me.cmbCustom5.Location = New System.Drawing.Point(404, 127)
        Me.cmbCustom5.Name = "cmbCustom5"
        Me.cmbCustom5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustom5.Properties.Items.AddRange(New Object() {"Text", "Tick box", "Date"})
        Me.cmbCustom5.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustom5.Size = New System.Drawing.Size(93, 20)
        Me.cmbCustom5.TabIndex = 136
        '
        'cmbCustom6
        '
        Me.cmbCustom6.Location = New System.Drawing.Point(404, 152)
        Me.cmbCustom6.Name = "cmbCustom6"
        Me.cmbCustom6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustom6.Properties.Items.AddRange(New Object() {"Text", "Tick box", "Date"})
        Me.cmbCustom6.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustom6.Size = New System.Drawing.Size(93, 20)
        Me.cmbCustom6.TabIndex = 135
        '
        'cmbCustom7
        '
        Me.cmbCustom7.Location = New System.Drawing.Point(404, 177)
        Me.cmbCustom7.Name = "cmbCustom7"
        Me.cmbCustom7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustom7.Properties.Items.AddRange(New Object() {"Text", "Tick box", "Date"})
        Me.cmbCustom7.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustom7.Size = New System.Drawing.Size(93, 20)
        Me.cmbCustom7.TabIndex = 134
        '
        'cmbCustom8
        '
        Me.cmbCustom8.Location = New System.Drawing.Point(404, 202)
        Me.cmbCustom8.Name = "cmbCustom8"
        Me.cmbCustom8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustom8.Properties.Items.AddRange(New Object() {"Text", "Tick box", "Date"})
        Me.cmbCustom8.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustom8.Size = New System.Drawing.Size(93, 20)
        Me.cmbCustom8.TabIndex = 133
        '
        'cmbCustom9
        '
        Me.cmbCustom9.Location = New System.Drawing.Point(404, 227)
        Me.cmbCustom9.Name = "cmbCustom9"
        Me.cmbCustom9.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustom9.Properties.Items.AddRange(New Object() {"Text", "Tick box", "Date"})
        Me.cmbCustom9.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustom9.Size = New System.Drawing.Size(93, 20)
        Me.cmbCustom9.TabIndex = 132
        '
        'cmbCustom1
        '
        Me.cmbCustom1.Location = New System.Drawing.Point(404, 27)
        Me.cmbCustom1.Name = "cmbCustom1"
        Me.cmbCustom1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustom1.Properties.Items.AddRange(New Object() {"Text", "Tick box", "Date"})
        Me.cmbCustom1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustom1.Size = New System.Drawing.Size(93, 20)
        Me.cmbCustom1.TabIndex = 131
        '
        'txtCustom9
        '
        Me.txtCustom9.Location = New System.Drawing.Point(198, 227)
        Me.txtCustom9.Name = "txtCustom9"
        Me.txtCustom9.Size = New System.Drawing.Size(187, 20)
        Me.txtCustom9.TabIndex = 130
        '
        'txtCustom8
        '
        Me.txtCustom8.Location = New System.Drawing.Point(198, 202)
        Me.txtCustom8.Name = "txtCustom8"
        Me.txtCustom8.Size = New System.Drawing.Size(187, 20)
        Me.txtCustom8.TabIndex = 129
        '
        'txtCustom7
        '
        Me.txtCustom7.Location = New System.Drawing.Point(198, 177)
        Me.txtCustom7.Name = "txtCustom7"
        Me.txtCustom7.Size = New System.Drawing.Size(187, 20)
        Me.txtCustom7.TabIndex = 128
        '
        'chkCustom8
        '
        Me.chkCustom8.Location = New System.Drawing.Point(24, 203)
        Me.chkCustom8.Name = "chkCustom8"
        Me.chkCustom8.Properties.Caption = "Custom field 8 display text"
        Me.chkCustom8.Size = New System.Drawing.Size(170, 19)
        Me.chkCustom8.TabIndex = 125
        '
        'chkCustom7
        '
        Me.chkCustom7.Location = New System.Drawing.Point(24, 178)
        Me.chkCustom7.Name = "chkCustom7"
        Me.chkCustom7.Properties.Caption = "Custom field 7 display text"
        Me.chkCustom7.Size = New System.Drawing.Size(170, 19)
        Me.chkCustom7.TabIndex = 127
        '
        'chkCustom9
        '
        Me.chkCustom9.Location = New System.Drawing.Point(24, 228)
        Me.chkCustom9.Name = "chkCustom9"
        Me.chkCustom9.Properties.Caption = "Custom field 9 display text"
        Me.chkCustom9.Size = New System.Drawing.Size(170, 19)
        Me.chkCustom9.TabIndex = 126
        '
        'txtCustom6
        '
        Me.txtCustom6.Location = New System.Drawing.Point(198, 152)
        Me.txtCustom6.Name = "txtCustom6"
        Me.txtCustom6.Size = New System.Drawing.Size(187, 20)
        Me.txtCustom6.TabIndex = 124
        '
        'txtCustom5
        '
        Me.txtCustom5.Location = New System.Drawing.Point(198, 127)
        Me.txtCustom5.Name = "txtCustom5"
        Me.txtCustom5.Size = New System.Drawing.Size(187, 20)
        Me.txtCustom5.TabIndex = 123
        '
        'txtcustom4
        '
        Me.txtcustom4.Location = New System.Drawing.Point(198, 102)
        Me.txtcustom4.Name = "txtcustom4"
        Me.txtcustom4.Size = New System.Drawing.Size(187, 20)
        Me.txtcustom4.TabIndex = 122
        '
        'chkCustom5
        '
        Me.chkCustom5.Location = New System.Drawing.Point(24, 128)
        Me.chkCustom5.Name = "chkCustom5"
        Me.chkCustom5.Properties.Caption = "Custom field 5 display text"
        Me.chkCustom5.Size = New System.Drawing.Size(170, 19)
        Me.chkCustom5.TabIndex = 119
        '
        'chkCustom4
        '
        Me.chkCustom4.Location = New System.Drawing.Point(24, 103)
        Me.chkCustom4.Name = "chkCustom4"
        Me.chkCustom4.Properties.Caption = "Custom field 4 display text"
        Me.chkCustom4.Size = New System.Drawing.Size(170, 19)
        Me.chkCustom4.TabIndex = 121
        '
        'chkCustom6
        '
        Me.chkCustom6.Location = New System.Drawing.Point(24, 153)
        Me.chkCustom6.Name = "chkCustom6"
        Me.chkCustom6.Properties.Caption = "Custom field 6 display text"
        Me.chkCustom6.Size = New System.Drawing.Size(170, 19)
        Me.chkCustom6.TabIndex = 120
        '
        'LabelControl130
        '
        Me.LabelControl130.Location = New System.Drawing.Point(22, 292)
        Me.LabelControl130.Name = "LabelControl130"
        Me.LabelControl130.Size = New System.Drawing.Size(450, 13)
        Me.LabelControl130.TabIndex = 118
        Me.LabelControl130.Text = "These data fields can be set in the Customer screen and will be displayed in appr" &
    "opriate grids."
        '
        'LabelControl127
        '
        Me.LabelControl127.Location = New System.Drawing.Point(22, 275)
        Me.LabelControl127.Name = "LabelControl127"
        Me.LabelControl127.Size = New System.Drawing.Size(263, 13)
        Me.LabelControl127.TabIndex = 117
        Me.LabelControl127.Text = "Enter a display text that will act as a label for the field."
        '
        'LabelControl80
        '
        Me.LabelControl80.Location = New System.Drawing.Point(22, 258)
        Me.LabelControl80.Name = "LabelControl80"
        Me.LabelControl80.Size = New System.Drawing.Size(377, 13)
        Me.LabelControl80.TabIndex = 116
        Me.LabelControl80.Text = "Custom fields let you define your own data fields for data up to 30 characters."
        '
        'txtCustom3
        '
        Me.txtCustom3.Location = New System.Drawing.Point(198, 77)
        Me.txtCustom3.Name = "txtCustom3"
        Me.txtCustom3.Size = New System.Drawing.Size(187, 20)
        Me.txtCustom3.TabIndex = 115
        '
        'txtCustom2
        '
        Me.txtCustom2.Location = New System.Drawing.Point(198, 52)
        Me.txtCustom2.Name = "txtCustom2"
        Me.txtCustom2.Size = New System.Drawing.Size(187, 20)
        Me.txtCustom2.TabIndex = 114
        '
        'txtCustom1
        '
        Me.txtCustom1.Location = New System.Drawing.Point(198, 27)
        Me.txtCustom1.Name = "txtCustom1"
        Me.txtCustom1.Size = New System.Drawing.Size(187, 20)
        Me.txtCustom1.TabIndex = 113
        '
        'chkCustom2
        '
        Me.chkCustom2.Location = New System.Drawing.Point(24, 53)
        Me.chkCustom2.Name = "chkCustom2"
        Me.chkCustom2.Properties.Caption = "Custom field 2 display text"
        Me.chkCustom2.Size = New System.Drawing.Size(170, 19)
        Me.chkCustom2.TabIndex = 110
        '
        'chkCustom1
        '
        Me.chkCustom1.Location = New System.Drawing.Point(24, 28)
        Me.chkCustom1.Name = "chkCustom1"
        Me.chkCustom1.Properties.Caption = "Custom field 1 display text"
        Me.chkCustom1.Size = New System.Drawing.Size(170, 19)
        Me.chkCustom1.TabIndex = 112
        '
        'chkCustom3
        '
        Me.chkCustom3.Location = New System.Drawing.Point(24, 78)
        Me.chkCustom3.Name = "chkCustom3"
        Me.chkCustom3.Properties.Caption = "Custom field 3 display text"
        Me.chkCustom3.Size = New System.Drawing.Size(170, 19)
        Me.chkCustom3.TabIndex = 111
        '
        'booking
        '
        Me.booking.Controls.Add(Me.cmbCustomBk2)
        Me.booking.Controls.Add(Me.cmbCustomBk3)
        Me.booking.Controls.Add(Me.cmbCustomBk4)
        Me.booking.Controls.Add(Me.cmbCustomBk5)
        Me.booking.Controls.Add(Me.cmbCustomBk6)
        Me.booking.Controls.Add(Me.cmbCustomBk7)
        Me.booking.Controls.Add(Me.cmbCustomBk8)
        Me.booking.Controls.Add(Me.cmbCustomBk9)
        Me.booking.Controls.Add(Me.cmbCustomBk1)
        Me.booking.Controls.Add(Me.txtCustomBk9)
        Me.booking.Controls.Add(Me.txtCustomBk8)
        Me.booking.Controls.Add(Me.txtCustomBk7)
        Me.booking.Controls.Add(Me.chkCustomBk8)
        Me.booking.Controls.Add(Me.chkCustomBk7)
        Me.booking.Controls.Add(Me.chkCustomBk9)
        Me.booking.Controls.Add(Me.txtCustomBk6)
        Me.booking.Controls.Add(Me.txtCustomBk5)
        Me.booking.Controls.Add(Me.txtCustomBk4)
        Me.booking.Controls.Add(Me.chkCustomBk5)
        Me.booking.Controls.Add(Me.chkCustomBk4)
        Me.booking.Controls.Add(Me.chkCustomBk6)
        Me.booking.Controls.Add(Me.LabelControl203)
        Me.booking.Controls.Add(Me.LabelControl204)
        Me.booking.Controls.Add(Me.LabelControl205)
        Me.booking.Controls.Add(Me.txtCustomBk3)
        Me.booking.Controls.Add(Me.txtCustomBk2)
        Me.booking.Controls.Add(Me.txtCustomBk1)
        Me.booking.Controls.Add(Me.chkCustomBk2)
        Me.booking.Controls.Add(Me.chkCustomBk1)
        Me.booking.Controls.Add(Me.chkCustomBk3)
        Me.booking.Name = "booking"
        Me.booking.Size = New System.Drawing.Size(612, 331)
        Me.booking.Text = "Booking"
        '
        'cmbCustomBk2
        '
        Me.cmbCustomBk2.Location = New System.Drawing.Point(404, 52)
        Me.cmbCustomBk2.Name = "cmbCustomBk2"
        Me.cmbCustomBk2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustomBk2.Properties.Items.AddRange(New Object() {"Text", "Tick box", "Date"})
        Me.cmbCustomBk2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustomBk2.Size = New System.Drawing.Size(93, 20)
        Me.cmbCustomBk2.TabIndex = 169
        '
        'cmbCustomBk3
        '
        Me.cmbCustomBk3.Location = New System.Drawing.Point(404, 77)
        Me.cmbCustomBk3.Name = "cmbCustomBk3"
        Me.cmbCustomBk3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustomBk3.Properties.Items.AddRange(New Object() {"Text", "Tick box", "Date"})
        Me.cmbCustomBk3.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustomBk3.Size = New System.Drawing.Size(93, 20)
        Me.cmbCustomBk3.TabIndex = 168
        '
        'cmbCustomBk4
        '
        Me.cmbCustomBk4.Location = New System.Drawing.Point(404, 102)
        Me.cmbCustomBk4.Name = "cmbCustomBk4"
        Me.cmbCustomBk4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustomBk4.Properties.Items.AddRange(New Object() {"Text", "Tick box", "Date"})
        Me.cmbCustomBk4.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustomBk4.Size = New System.Drawing.Size(93, 20)
        Me.cmbCustomBk4.TabIndex = 167
        '
        'cmbCustomBk5
        '
        Me.cmbCustomBk5.Location = New System.Drawing.Point(404, 127)
        Me.cmbCustomBk5.Name = "cmbCustomBk5"
        Me.cmbCustomBk5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustomBk5.Properties.Items.AddRange(New Object() {"Text", "Tick box", "Date"})
        Me.cmbCustomBk5.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustomBk5.Size = New System.Drawing.Size(93, 20)
        Me.cmbCustomBk5.TabIndex = 166
        '
        'cmbCustomBk6
        '
        Me.cmbCustomBk6.Location = New System.Drawing.Point(404, 152)
        Me.cmbCustomBk6.Name = "cmbCustomBk6"
        Me.cmbCustomBk6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustomBk6.Properties.Items.AddRange(New Object() {"Text", "Tick box", "Date"})
        Me.cmbCustomBk6.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustomBk6.Size = New System.Drawing.Size(93, 20)
        Me.cmbCustomBk6.TabIndex = 165
        '
        'cmbCustomBk7
        '
        Me.cmbCustomBk7.Location = New System.Drawing.Point(404, 177)
        Me.cmbCustomBk7.Name = "cmbCustomBk7"
        Me.cmbCustomBk7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustomBk7.Properties.Items.AddRange(New Object() {"Text", "Tick box", "Date"})
        Me.cmbCustomBk7.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustomBk7.Size = New System.Drawing.Size(93, 20)
        Me.cmbCustomBk7.TabIndex = 164
        '
        'cmbCustomBk8
        '
        Me.cmbCustomBk8.Location = New System.Drawing.Point(404, 202)
        Me.cmbCustomBk8.Name = "cmbCustomBk8"
        Me.cmbCustomBk8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustomBk8.Properties.Items.AddRange(New Object() {"Text", "Tick box", "Date"})
        Me.cmbCustomBk8.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustomBk8.Size = New System.Drawing.Size(93, 20)
        Me.cmbCustomBk8.TabIndex = 163
        '
        'cmbCustomBk9
        '
        Me.cmbCustomBk9.Location = New System.Drawing.Point(404, 227)
        Me.cmbCustomBk9.Name = "cmbCustomBk9"
        Me.cmbCustomBk9.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustomBk9.Properties.Items.AddRange(New Object() {"Text", "Tick box", "Date"})
        Me.cmbCustomBk9.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustomBk9.Size = New System.Drawing.Size(93, 20)
        Me.cmbCustomBk9.TabIndex = 162
        '
        'cmbCustomBk1
        '
        Me.cmbCustomBk1.Location = New System.Drawing.Point(404, 27)
        Me.cmbCustomBk1.Name = "cmbCustomBk1"
        Me.cmbCustomBk1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustomBk1.Properties.Items.AddRange(New Object() {"Text", "Tick box", "Date"})
        Me.cmbCustomBk1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustomBk1.Size = New System.Drawing.Size(93, 20)
        Me.cmbCustomBk1.TabIndex = 161
        '
        'txtCustomBk9
        '
        Me.txtCustomBk9.Location = New System.Drawing.Point(198, 227)
        Me.txtCustomBk9.Name = "txtCustomBk9"
        Me.txtCustomBk9.Size = New System.Drawing.Size(187, 20)
        Me.txtCustomBk9.TabIndex = 160
        '
        'txtCustomBk8
        '
        Me.txtCustomBk8.Location = New System.Drawing.Point(198, 202)
        Me.txtCustomBk8.Name = "txtCustomBk8"
        Me.txtCustomBk8.Size = New System.Drawing.Size(187, 20)
        Me.txtCustomBk8.TabIndex = 159
        '
        'txtCustomBk7
        '
        Me.txtCustomBk7.Location = New System.Drawing.Point(198, 177)
        Me.txtCustomBk7.Name = "txtCustomBk7"
        Me.txtCustomBk7.Size = New System.Drawing.Size(187, 20)
        Me.txtCustomBk7.TabIndex = 158
        '
        'chkCustomBk8
        '
        Me.chkCustomBk8.Location = New System.Drawing.Point(24, 203)
        Me.chkCustomBk8.Name = "chkCustomBk8"
        Me.chkCustomBk8.Properties.Caption = "Custom field 8 display text"
        Me.chkCustomBk8.Size = New System.Drawing.Size(170, 19)
        Me.chkCustomBk8.TabIndex = 155
        '
        'chkCustomBk7
        '
        Me.chkCustomBk7.Location = New System.Drawing.Point(24, 178)
        Me.chkCustomBk7.Name = "chkCustomBk7"
        Me.chkCustomBk7.Properties.Caption = "Custom field 7 display text"
        Me.chkCustomBk7.Size = New System.Drawing.Size(170, 19)
        Me.chkCustomBk7.TabIndex = 157
        '
        'chkCustomBk9
        '
        Me.chkCustomBk9.Location = New System.Drawing.Point(24, 228)
        Me.chkCustomBk9.Name = "chkCustomBk9"
        Me.chkCustomBk9.Properties.Caption = "Custom field 9 display text"
        Me.chkCustomBk9.Size = New System.Drawing.Size(170, 19)
        Me.chkCustomBk9.TabIndex = 156
        '
        'txtCustomBk6
        '
        Me.txtCustomBk6.Location = New System.Drawing.Point(198, 152)
        Me.txtCustomBk6.Name = "txtCustomBk6"
        Me.txtCustomBk6.Size = New System.Drawing.Size(187, 20)
        Me.txtCustomBk6.TabIndex = 154
        '
        'txtCustomBk5
        '
        Me.txtCustomBk5.Location = New System.Drawing.Point(198, 127)
        Me.txtCustomBk5.Name = "txtCustomBk5"
        Me.txtCustomBk5.Size = New System.Drawing.Size(187, 20)
        Me.txtCustomBk5.TabIndex = 153
        '
        'txtCustomBk4
        '
        Me.txtCustomBk4.Location = New System.Drawing.Point(198, 102)
        Me.txtCustomBk4.Name = "txtCustomBk4"
        Me.txtCustomBk4.Size = New System.Drawing.Size(187, 20)
        Me.txtCustomBk4.TabIndex = 152
        '
        'chkCustomBk5
        '
        Me.chkCustomBk5.Location = New System.Drawing.Point(24, 128)
        Me.chkCustomBk5.Name = "chkCustomBk5"
        Me.chkCustomBk5.Properties.Caption = "Custom field 5 display text"
        Me.chkCustomBk5.Size = New System.Drawing.Size(170, 19)
        Me.chkCustomBk5.TabIndex = 149
        '
        'chkCustomBk4
        '
        Me.chkCustomBk4.Location = New System.Drawing.Point(24, 103)
        Me.chkCustomBk4.Name = "chkCustomBk4"
        Me.chkCustomBk4.Properties.Caption = "Custom field 4 display text"
        Me.chkCustomBk4.Size = New System.Drawing.Size(170, 19)
        Me.chkCustomBk4.TabIndex = 151
        '
        'chkCustomBk6
        '
        Me.chkCustomBk6.Location = New System.Drawing.Point(24, 153)
        Me.chkCustomBk6.Name = "chkCustomBk6"
        Me.chkCustomBk6.Properties.Caption = "Custom field 6 display text"
        Me.chkCustomBk6.Size = New System.Drawing.Size(170, 19)
        Me.chkCustomBk6.TabIndex = 150
        '
        'LabelControl203
        '
        Me.LabelControl203.Location = New System.Drawing.Point(22, 292)
        Me.LabelControl203.Name = "LabelControl203"
        Me.LabelControl203.Size = New System.Drawing.Size(441, 13)
        Me.LabelControl203.TabIndex = 148
        Me.LabelControl203.Text = "These data fields can be set in the Booking screen and will be displayed in appro" &
    "priate grids."
        '
        'LabelControl204
        '
        Me.LabelControl204.Location = New System.Drawing.Point(22, 275)
        Me.LabelControl204.Name = "LabelControl204"
        Me.LabelControl204.Size = New System.Drawing.Size(263, 13)
        Me.LabelControl204.TabIndex = 147
        Me.LabelControl204.Text = "Enter a display text that will act as a label for the field."
        '
        'LabelControl205
        '
        Me.LabelControl205.Location = New System.Drawing.Point(22, 258)
        Me.LabelControl205.Name = "LabelControl205"
        Me.LabelControl205.Size = New System.Drawing.Size(377, 13)
        Me.LabelControl205.TabIndex = 146
        Me.LabelControl205.Text = "Custom fields let you define your own data fields for data up to 30 characters."
        '
        'txtCustomBk3
        '
        Me.txtCustomBk3.Location = New System.Drawing.Point(198, 77)
        Me.txtCustomBk3.Name = "txtCustomBk3"
        Me.txtCustomBk3.Size = New System.Drawing.Size(187, 20)
        Me.txtCustomBk3.TabIndex = 145
        '
        'txtCustomBk2
        '
        Me.txtCustomBk2.Location = New System.Drawing.Point(198, 52)
        Me.txtCustomBk2.Name = "txtCustomBk2"
        Me.txtCustomBk2.Size = New System.Drawing.Size(187, 20)
        Me.txtCustomBk2.TabIndex = 144
        '
        'txtCustomBk1
        '
        Me.txtCustomBk1.Location = New System.Drawing.Point(198, 27)
        Me.txtCustomBk1.Name = "txtCustomBk1"
        Me.txtCustomBk1.Size = New System.Drawing.Size(187, 20)
        Me.txtCustomBk1.TabIndex = 143
        '
        'chkCustomBk2
        '
        Me.chkCustomBk2.Location = New System.Drawing.Point(24, 53)
        Me.chkCustomBk2.Name = "chkCustomBk2"
        Me.chkCustomBk2.Properties.Caption = "Custom field 2 display text"
        Me.chkCustomBk2.Size = New System.Drawing.Size(170, 19)
        Me.chkCustomBk2.TabIndex = 140
        '
        'chkCustomBk1
        '
        Me.chkCustomBk1.Location = New System.Drawing.Point(24, 28)
        Me.chkCustomBk1.Name = "chkCustomBk1"
        Me.chkCustomBk1.Properties.Caption = "Custom field 1 display text"
        Me.chkCustomBk1.Size = New System.Drawing.Size(170, 19)
        Me.chkCustomBk1.TabIndex = 142
        '
        'chkCustomBk3
        '
        Me.chkCustomBk3.Location = New System.Drawing.Point(24, 78)
        Me.chkCustomBk3.Name = "chkCustomBk3"
        Me.chkCustomBk3.Properties.Caption = "Custom field 3 display text"
        Me.chkCustomBk3.Size = New System.Drawing.Size(170, 19)
        Me.chkCustomBk3.TabIndex = 141
        '
        'pet
        '
        Me.pet.Controls.Add(Me.cmbCustomPet2)
        Me.pet.Controls.Add(Me.cmbCustomPet3)
        Me.pet.Controls.Add(Me.cmbCustomPet4)
        Me.pet.Controls.Add(Me.cmbCustomPet5)
        Me.pet.Controls.Add(Me.cmbCustomPet6)
        Me.pet.Controls.Add(Me.cmbCustomPet7)
        Me.pet.Controls.Add(Me.cmbCustomPet8)
        Me.pet.Controls.Add(Me.cmbCustomPet9)
        Me.pet.Controls.Add(Me.cmbCustomPet1)
        Me.pet.Controls.Add(Me.txtCustomPet9)
        Me.pet.Controls.Add(Me.txtCustomPet8)
        Me.pet.Controls.Add(Me.txtCustomPet7)
        Me.pet.Controls.Add(Me.chkCustomPet8)
        Me.pet.Controls.Add(Me.chkCustomPet7)
        Me.pet.Controls.Add(Me.chkCustomPet9)
        Me.pet.Controls.Add(Me.txtCustomPet6)
        Me.pet.Controls.Add(Me.txtCustomPet5)
        Me.pet.Controls.Add(Me.txtCustomPet4)
        Me.pet.Controls.Add(Me.chkCustomPet5)
        Me.pet.Controls.Add(Me.chkCustomPet4)
        Me.pet.Controls.Add(Me.chkCustomPet6)
        Me.pet.Controls.Add(Me.LabelControl39)
        Me.pet.Controls.Add(Me.LabelControl50)
        Me.pet.Controls.Add(Me.LabelControl171)
        Me.pet.Controls.Add(Me.txtCustomPet3)
        Me.pet.Controls.Add(Me.txtCustomPet2)
        Me.pet.Controls.Add(Me.txtCustomPet1)
        Me.pet.Controls.Add(Me.chkCustomPet2)
        Me.pet.Controls.Add(Me.chkCustomPet1)
        Me.pet.Controls.Add(Me.chkCustomPet3)
        Me.pet.Name = "pet"
        Me.pet.Size = New System.Drawing.Size(612, 331)
        Me.pet.Text = "Pet"
        '
        'cmbCustomPet2
        '
        Me.cmbCustomPet2.Location = New System.Drawing.Point(404, 52)
        Me.cmbCustomPet2.Name = "cmbCustomPet2"
        Me.cmbCustomPet2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustomPet2.Properties.Items.AddRange(New Object() {"Text", "Tick box", "Date"})
        Me.cmbCustomPet2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustomPet2.Size = New System.Drawing.Size(93, 20)
        Me.cmbCustomPet2.TabIndex = 139
        '
        'cmbCustomPet3
        '
        Me.cmbCustomPet3.Location = New System.Drawing.Point(404, 77)
        Me.cmbCustomPet3.Name = "cmbCustomPet3"
        Me.cmbCustomPet3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustomPet3.Properties.Items.AddRange(New Object() {"Text", "Tick box", "Date"})
        Me.cmbCustomPet3.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustomPet3.Size = New System.Drawing.Size(93, 20)
        Me.cmbCustomPet3.TabIndex = 138
        '
        'cmbCustomPet4
        '
        Me.cmbCustomPet4.Location = New System.Drawing.Point(404, 102)
        Me.cmbCustomPet4.Name = "cmbCustomPet4"
        Me.cmbCustomPet4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustomPet4.Properties.Items.AddRange(New Object() {"Text", "Tick box", "Date"})
        Me.cmbCustomPet4.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustomPet4.Size = New System.Drawing.Size(93, 20)
        Me.cmbCustomPet4.TabIndex = 137
        '
        'cmbCustomPet5
        '
        Me.cmbCustomPet5.Location = New System.Drawing.Point(404, 127)
        Me.cmbCustomPet5.Name = "cmbCustomPet5"
        Me.cmbCustomPet5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustomPet5.Properties.Items.AddRange(New Object() {"Text", "Tick box", "Date"})
        Me.cmbCustomPet5.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustomPet5.Size = New System.Drawing.Size(93, 20)
        Me.cmbCustomPet5.TabIndex = 136
        '
        'cmbCustomPet6
        '
        Me.cmbCustomPet6.Location = New System.Drawing.Point(404, 152)
        Me.cmbCustomPet6.Name = "cmbCustomPet6"
        Me.cmbCustomPet6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustomPet6.Properties.Items.AddRange(New Object() {"Text", "Tick box", "Date"})
        Me.cmbCustomPet6.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustomPet6.Size = New System.Drawing.Size(93, 20)
        Me.cmbCustomPet6.TabIndex = 135
        '
        'cmbCustomPet7
        '
        Me.cmbCustomPet7.Location = New System.Drawing.Point(404, 177)
        Me.cmbCustomPet7.Name = "cmbCustomPet7"
        Me.cmbCustomPet7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustomPet7.Properties.Items.AddRange(New Object() {"Text", "Tick box", "Date"})
        Me.cmbCustomPet7.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustomPet7.Size = New System.Drawing.Size(93, 20)
        Me.cmbCustomPet7.TabIndex = 134
        '
        'cmbCustomPet8
        '
        Me.cmbCustomPet8.Location = New System.Drawing.Point(404, 202)
        Me.cmbCustomPet8.Name = "cmbCustomPet8"
        Me.cmbCustomPet8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustomPet8.Properties.Items.AddRange(New Object() {"Text", "Tick box", "Date"})
        Me.cmbCustomPet8.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustomPet8.Size = New System.Drawing.Size(93, 20)
        Me.cmbCustomPet8.TabIndex = 133
        '
        'cmbCustomPet9
        '
        Me.cmbCustomPet9.Location = New System.Drawing.Point(404, 227)
        Me.cmbCustomPet9.Name = "cmbCustomPet9"
        Me.cmbCustomPet9.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustomPet9.Properties.Items.AddRange(New Object() {"Text", "Tick box", "Date"})
        Me.cmbCustomPet9.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustomPet9.Size = New System.Drawing.Size(93, 20)
        Me.cmbCustomPet9.TabIndex = 132
        '
        'cmbCustomPet1
        '
        Me.cmbCustomPet1.Location = New System.Drawing.Point(404, 27)
        Me.cmbCustomPet1.Name = "cmbCustomPet1"
        Me.cmbCustomPet1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustomPet1.Properties.Items.AddRange(New Object() {"Text", "Tick box", "Date"})
        Me.cmbCustomPet1.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustomPet1.Size = New System.Drawing.Size(93, 20)
        Me.cmbCustomPet1.TabIndex = 131
        '
        'txtCustomPet9
        '
        Me.txtCustomPet9.Location = New System.Drawing.Point(198, 227)
        Me.txtCustomPet9.Name = "txtCustomPet9"
        Me.txtCustomPet9.Size = New System.Drawing.Size(187, 20)
        Me.txtCustomPet9.TabIndex = 130
        '
        'txtCustomPet8
        '
        Me.txtCustomPet8.Location = New System.Drawing.Point(198, 202)
        Me.txtCustomPet8.Name = "txtCustomPet8"
        Me.txtCustomPet8.Size = New System.Drawing.Size(187, 20)
        Me.txtCustomPet8.TabIndex = 129
        '
        'txtCustomPet7
        '
        Me.txtCustomPet7.Location = New System.Drawing.Point(198, 177)
        Me.txtCustomPet7.Name = "txtCustomPet7"
        Me.txtCustomPet7.Size = New System.Drawing.Size(187, 20)
        Me.txtCustomPet7.TabIndex = 128
        '
        'chkCustomPet8
        '
        Me.chkCustomPet8.Location = New System.Drawing.Point(24, 203)
        Me.chkCustomPet8.Name = "chkCustomPet8"
        Me.chkCustomPet8.Properties.Caption = "Custom field 8 display text"
        Me.chkCustomPet8.Size = New System.Drawing.Size(170, 19)
        Me.chkCustomPet8.TabIndex = 125
        '
        'chkCustomPet7
        '
        Me.chkCustomPet7.Location = New System.Drawing.Point(24, 178)
        Me.chkCustomPet7.Name = "chkCustomPet7"
        Me.chkCustomPet7.Properties.Caption = "Custom field 7 display text"
        Me.chkCustomPet7.Size = New System.Drawing.Size(170, 19)
        Me.chkCustomPet7.TabIndex = 127
        '
        'chkCustomPet9
        '
        Me.chkCustomPet9.Location = New System.Drawing.Point(24, 228)
        Me.chkCustomPet9.Name = "chkCustomPet9"
        Me.chkCustomPet9.Properties.Caption = "Custom field 9 display text"
        Me.chkCustomPet9.Size = New System.Drawing.Size(170, 19)
        Me.chkCustomPet9.TabIndex = 126
        '
        'txtCustomPet6
        '
        Me.txtCustomPet6.Location = New System.Drawing.Point(198, 152)
    End Sub

End Class
End Namespace
