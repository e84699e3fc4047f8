Imports System.Windows.Forms
Imports System.Net.Mail
Imports System.IO
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports System.Text

Namespace PA
Partial Class frmXPreferences
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXPreferences))
        Me.LabelControl131.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl131.TabIndex = 0
        Me.LabelControl131.Text = "Booking"
        Me.sfPostcode.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfPostcode.AppearanceCaption.Options.UseFont = True
        Me.sfPostcode.Controls.Add(Me.chkPostcodeCounty)
        Me.sfPostcode.Controls.Add(Me.LabelControl133)
        Me.sfPostcode.Controls.Add(Me.LabelControl132)
        Me.sfPostcode.Controls.Add(Me.LabelControl43)
        Me.sfPostcode.Controls.Add(Me.LabelControl76)
        Me.sfPostcode.Controls.Add(Me.HyperLinkEdit4)
        Me.sfPostcode.Controls.Add(Me.LabelControl74)
        Me.sfPostcode.Controls.Add(Me.LabelControl79)
        Me.sfPostcode.Controls.Add(Me.LabelControl87)
        Me.sfPostcode.Controls.Add(Me.btnLoadPostcode)
        Me.sfPostcode.Controls.Add(Me.LabelControl85)
        Me.sfPostcode.Controls.Add(Me.HyperLinkEdit3)
        Me.sfPostcode.Controls.Add(Me.LabelControl84)
        Me.sfPostcode.Controls.Add(Me.LabelControl83)
        Me.sfPostcode.Controls.Add(Me.LabelControl82)
        Me.sfPostcode.Controls.Add(Me.LabelControl72)
        Me.sfPostcode.Controls.Add(Me.txtPostcodeAccount)
        Me.sfPostcode.Controls.Add(Me.LabelControl73)
        Me.sfPostcode.Location = New System.Drawing.Point(144, 5)
        Me.sfPostcode.Name = "sfPostcode"
        Me.sfPostcode.Size = New System.Drawing.Size(628, 388)
        Me.sfPostcode.TabIndex = 94
        Me.sfPostcode.Text = "Postcode"
        '
        'chkPostcodeCounty
        '
        Me.chkPostcodeCounty.Location = New System.Drawing.Point(429, 317)
        Me.chkPostcodeCounty.Name = "chkPostcodeCounty"
        Me.chkPostcodeCounty.Properties.Caption = ""
        Me.chkPostcodeCounty.Size = New System.Drawing.Size(112, 19)
        Me.chkPostcodeCounty.TabIndex = 98
        '
        'LabelControl133
        '
        Me.LabelControl133.Location = New System.Drawing.Point(48, 320)
        Me.LabelControl133.Name = "LabelControl133"
        Me.LabelControl133.Size = New System.Drawing.Size(374, 13)
        Me.LabelControl133.TabIndex = 97
        Me.LabelControl133.Text = "postal addresses and are normally excluded. To include them please tick here:"
        '
        'LabelControl132
        '
        Me.LabelControl132.Location = New System.Drawing.Point(49, 300)
        Me.LabelControl132.Name = "LabelControl132"
        Me.LabelControl132.Size = New System.Drawing.Size(495, 13)
        Me.LabelControl132.TabIndex = 96
        Me.LabelControl132.Text = "The Royal Mail owns and maintains the UK postcode data. However, county details d" &
    "o not form part of "
        '
        'LabelControl43
        '
        Me.LabelControl43.Location = New System.Drawing.Point(51, 190)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(329, 13)
        Me.LabelControl43.TabIndex = 94
        Me.LabelControl43.Text = "You can buy credits to suit your usage or opt for ""Unlimited Lookups"""
        '
        'LabelControl76
        '
        Me.LabelControl76.Location = New System.Drawing.Point(51, 265)
        Me.LabelControl76.Name = "LabelControl76"
        Me.LabelControl76.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl76.TabIndex = 93
        Me.LabelControl76.Text = "Account Code"
        '
        'HyperLinkEdit4
        '
        Me.HyperLinkEdit4.EditValue = "www.kennel-software.example"
        Me.HyperLinkEdit4.Location = New System.Drawing.Point(264, 208)
        Me.HyperLinkEdit4.Name = "HyperLinkEdit4"
        Me.HyperLinkEdit4.Properties.Appearance.Options.UseTextOptions = True
        Me.HyperLinkEdit4.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.HyperLinkEdit4.Size = New System.Drawing.Size(180, 20)
        Me.HyperLinkEdit4.TabIndex = 29
        Me.HyperLinkEdit4.TabStop = False
        '
        'LabelControl74
        '
        Me.LabelControl74.Location = New System.Drawing.Point(51, 355)
        Me.LabelControl74.Name = "LabelControl74"
        Me.LabelControl74.Size = New System.Drawing.Size(290, 13)
        Me.LabelControl74.TabIndex = 28
        Me.LabelControl74.Text = "NOTE: UK Postcode data lasts for 12 months from purchase."
        '
        'LabelControl79
        '
        Me.LabelControl79.Location = New System.Drawing.Point(51, 170)
        Me.LabelControl79.Name = "LabelControl79"
        Me.LabelControl79.Size = New System.Drawing.Size(377, 13)
        Me.LabelControl79.TabIndex = 27
        Me.LabelControl79.Text = "LanreLix can now integrate postcode/zip code data directly from the internet."
        '
        'LabelControl87
        '
        Me.LabelControl87.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl87.Appearance.Options.UseFont = True
        Me.LabelControl87.Location = New System.Drawing.Point(51, 150)
        Me.LabelControl87.Name = "LabelControl87"
        Me.LabelControl87.Size = New System.Drawing.Size(191, 13)
        Me.LabelControl87.TabIndex = 24
        Me.LabelControl87.Text = "UK (street level data via internet)"
        '
        'btnLoadPostcode
        '
        Me.btnLoadPostcode.Location = New System.Drawing.Point(264, 98)
        Me.btnLoadPostcode.Name = "btnLoadPostcode"
        Me.btnLoadPostcode.Size = New System.Drawing.Size(53, 15)
        Me.btnLoadPostcode.TabIndex = 23
        Me.btnLoadPostcode.TabStop = False
        Me.btnLoadPostcode.Text = "Load"
        '
        'LabelControl85
        '
        Me.LabelControl85.Location = New System.Drawing.Point(51, 98)
        Me.LabelControl85.Name = "LabelControl85"
        Me.LabelControl85.Size = New System.Drawing.Size(206, 13)
        Me.LabelControl85.TabIndex = 22
        Me.LabelControl85.Text = "To load (or reload) the data file click ""Load"""
        '
        'HyperLinkEdit3
        '
        Me.HyperLinkEdit3.EditValue = "www.auspost.com.au/apps/postcode.html"
        Me.HyperLinkEdit3.Location = New System.Drawing.Point(264, 75)
        Me.HyperLinkEdit3.Name = "HyperLinkEdit3"
        Me.HyperLinkEdit3.Properties.Appearance.Options.UseTextOptions = True
        Me.HyperLinkEdit3.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.HyperLinkEdit3.Size = New System.Drawing.Size(240, 20)
        Me.HyperLinkEdit3.TabIndex = 21
        Me.HyperLinkEdit3.TabStop = False
        '
        'LabelControl84
        '
        Me.LabelControl84.Location = New System.Drawing.Point(51, 78)
        Me.LabelControl84.Name = "LabelControl84"
        Me.LabelControl84.Size = New System.Drawing.Size(200, 13)
        Me.LabelControl84.TabIndex = 20
        Me.LabelControl84.Text = "You can buy a copy of the data file from: "
        '
        'LabelControl83
        '
        Me.LabelControl83.Location = New System.Drawing.Point(51, 58)
        Me.LabelControl83.Name = "LabelControl83"
        Me.LabelControl83.Size = New System.Drawing.Size(299, 13)
        Me.LabelControl83.TabIndex = 19
        Me.LabelControl83.Text = "Postcode data in Australia and New Zealand is no longer free. "
        '
        'LabelControl82
        '
        Me.LabelControl82.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl82.Appearance.Options.UseFont = True
        Me.LabelControl82.Location = New System.Drawing.Point(51, 38)
        Me.LabelControl82.Name = "LabelControl82"
        Me.LabelControl82.Size = New System.Drawing.Size(134, 13)
        Me.LabelControl82.TabIndex = 18
        Me.LabelControl82.Text = "Australia / New Zealand"
        '
        'LabelControl72
        '
        Me.LabelControl72.Location = New System.Drawing.Point(51, 230)
        Me.LabelControl72.Name = "LabelControl72"
        Me.LabelControl72.Size = New System.Drawing.Size(364, 13)
        Me.LabelControl72.TabIndex = 15
        Me.LabelControl72.Text = "We will then provide you with an account code which you must enter below:"
        '
        'txtPostcodeAccount
        '
        Me.txtPostcodeAccount.Location = New System.Drawing.Point(125, 261)
        Me.txtPostcodeAccount.Name = "txtPostcodeAccount"
        Me.txtPostcodeAccount.Size = New System.Drawing.Size(319, 20)
        Me.txtPostcodeAccount.TabIndex = 1
        '
        'LabelControl73
        '
        Me.LabelControl73.Location = New System.Drawing.Point(51, 210)
        Me.LabelControl73.Name = "LabelControl73"
        Me.LabelControl73.Size = New System.Drawing.Size(154, 13)
        Me.LabelControl73.TabIndex = 13
        Me.LabelControl73.Text = "For details please contact us at:"
        '
        'sfVAT
        '
        Me.sfVAT.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfVAT.AppearanceCaption.Options.UseFont = True
        Me.sfVAT.Controls.Add(Me.chkVat)
        Me.sfVAT.Controls.Add(Me.cmbNetGross)
        Me.sfVAT.Controls.Add(Me.txtTax2)
        Me.sfVAT.Controls.Add(Me.txtVatNoName)
        Me.sfVAT.Controls.Add(Me.txtVatNo)
        Me.sfVAT.Controls.Add(Me.txtTax1)
        Me.sfVAT.Controls.Add(Me.LabelControl33)
        Me.sfVAT.Controls.Add(Me.LabelControl30)
        Me.sfVAT.Controls.Add(Me.LabelControl27)
        Me.sfVAT.Controls.Add(Me.LabelControl26)
        Me.sfVAT.Controls.Add(Me.LabelControl25)
        Me.sfVAT.Controls.Add(Me.LabelControl24)
        Me.sfVAT.Controls.Add(Me.LabelControl21)
        Me.sfVAT.Location = New System.Drawing.Point(144, 5)
        Me.sfVAT.Name = "sfVAT"
        Me.sfVAT.Size = New System.Drawing.Size(628, 388)
        Me.sfVAT.TabIndex = 93
        Me.sfVAT.Text = "Sales Tax"
        '
        'chkVat
        '
        Me.chkVat.Location = New System.Drawing.Point(164, 42)
        Me.chkVat.Name = "chkVat"
        Me.chkVat.Properties.Caption = "Apply Sales Tax"
        Me.chkVat.Size = New System.Drawing.Size(131, 19)
        Me.chkVat.TabIndex = 0
        '
        'cmbNetGross
        '
        Me.cmbNetGross.Location = New System.Drawing.Point(166, 174)
        Me.cmbNetGross.Name = "cmbNetGross"
        Me.cmbNetGross.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbNetGross.Properties.Items.AddRange(New Object() {"gross amounts (include tax)", "net amounts (exclude tax)"})
        Me.cmbNetGross.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbNetGross.Size = New System.Drawing.Size(217, 20)
        Me.cmbNetGross.TabIndex = 5
        '
        'txtTax2
        '
        Me.txtTax2.Location = New System.Drawing.Point(166, 95)
        Me.txtTax2.Name = "txtTax2"
        Me.txtTax2.Size = New System.Drawing.Size(135, 20)
        Me.txtTax2.TabIndex = 2
        '
        'txtVatNoName
        '
        Me.txtVatNoName.Location = New System.Drawing.Point(166, 122)
        Me.txtVatNoName.Name = "txtVatNoName"
        Me.txtVatNoName.Size = New System.Drawing.Size(135, 20)
        Me.txtVatNoName.TabIndex = 3
        '
        'txtVatNo
        '
        Me.txtVatNo.Location = New System.Drawing.Point(166, 148)
        Me.txtVatNo.Name = "txtVatNo"
        Me.txtVatNo.Size = New System.Drawing.Size(135, 20)
        Me.txtVatNo.TabIndex = 4
        '
        'txtTax1
        '
        Me.txtTax1.Location = New System.Drawing.Point(166, 69)
        Me.txtTax1.Name = "txtTax1"
        Me.txtTax1.Size = New System.Drawing.Size(135, 20)
        Me.txtTax1.TabIndex = 1
        '
        'LabelControl33
        '
        Me.LabelControl33.Location = New System.Drawing.Point(70, 98)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl33.TabIndex = 12
        Me.LabelControl33.Text = "Sales tax name (2)"
        '
        'LabelControl30
        '
        Me.LabelControl30.Location = New System.Drawing.Point(113, 177)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl30.TabIndex = 9
        Me.LabelControl30.Text = "Prices are"
        '
        'LabelControl27
        '
        Me.LabelControl27.Location = New System.Drawing.Point(77, 151)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(83, 13)
        Me.LabelControl27.TabIndex = 6
        Me.LabelControl27.Text = "Sales tax number"
        '
        'LabelControl26
        '
        Me.LabelControl26.Location = New System.Drawing.Point(48, 127)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(112, 13)
        Me.LabelControl26.TabIndex = 5
        Me.LabelControl26.Text = "Sales tax number name"
        '
        'LabelControl25
        '
        Me.LabelControl25.Location = New System.Drawing.Point(307, 72)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(203, 13)
        Me.LabelControl25.TabIndex = 4
        Me.LabelControl25.Text = "(eg. VAT, IVA, TVA, BTW, MOMS, GST ...)"
        '
        'LabelControl24
        '
        Me.LabelControl24.Location = New System.Drawing.Point(307, 127)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(197, 13)
        Me.LabelControl24.TabIndex = 3
        Me.LabelControl24.Text = "(eg. 'VAT Reg No.', 'NIF', 'ABN', 'CBN' ...)"
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(70, 72)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl21.TabIndex = 0
        Me.LabelControl21.Text = "Sales tax name (1)"
        '
        'sfLogo
        '
        Me.sfLogo.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfLogo.AppearanceCaption.Options.UseFont = True
        Me.sfLogo.Controls.Add(Me.imgLogo)
        Me.sfLogo.Controls.Add(Me.btnBrowseLogo)
        Me.sfLogo.Controls.Add(Me.cmbAlignment)
        Me.sfLogo.Controls.Add(Me.txtLogoPath)
        Me.sfLogo.Controls.Add(Me.LabelControl20)
        Me.sfLogo.Controls.Add(Me.LabelControl19)
        Me.sfLogo.Controls.Add(Me.LabelControl18)
        Me.sfLogo.Location = New System.Drawing.Point(144, 5)
        Me.sfLogo.Name = "sfLogo"
        Me.sfLogo.Size = New System.Drawing.Size(628, 388)
        Me.sfLogo.TabIndex = 93
        Me.sfLogo.Text = "Logo"
        '
        'imgLogo
        '
        Me.imgLogo.EditValue = resources.GetObject("imgLogo.EditValue")
        Me.imgLogo.Location = New System.Drawing.Point(97, 119)
        Me.imgLogo.Name = "imgLogo"
        Me.imgLogo.Properties.PictureAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.imgLogo.Size = New System.Drawing.Size(513, 253)
        Me.imgLogo.TabIndex = 94
        '
        'btnBrowseLogo
        '
        Me.btnBrowseLogo.Location = New System.Drawing.Point(465, 46)
        Me.btnBrowseLogo.Name = "btnBrowseLogo"
        Me.btnBrowseLogo.Size = New System.Drawing.Size(60, 24)
        Me.btnBrowseLogo.TabIndex = 1
        Me.btnBrowseLogo.Text = "Browse"
        '
        'cmbAlignment
        '
        Me.cmbAlignment.EditValue = "Left"
        Me.cmbAlignment.Location = New System.Drawing.Point(97, 76)
        Me.cmbAlignment.Name = "cmbAlignment"
        Me.cmbAlignment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAlignment.Properties.Items.AddRange(New Object() {"Left", "Centre", "Right"})
        Me.cmbAlignment.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbAlignment.Size = New System.Drawing.Size(118, 20)
        Me.cmbAlignment.TabIndex = 2
        '
        'txtLogoPath
        '
        Me.txtLogoPath.Location = New System.Drawing.Point(97, 50)
        Me.txtLogoPath.Name = "txtLogoPath"
        Me.txtLogoPath.Size = New System.Drawing.Size(362, 20)
        Me.txtLogoPath.TabIndex = 0
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(44, 79)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl20.TabIndex = 2
        Me.LabelControl20.Text = "Alignment"
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(53, 123)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl19.TabIndex = 1
        Me.LabelControl19.Text = "Preview"
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(43, 53)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl18.TabIndex = 0
        Me.LabelControl18.Text = "Logo Path"
        '
        'sfFormats
        '
        Me.sfFormats.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfFormats.AppearanceCaption.Options.UseFont = True
        Me.sfFormats.Controls.Add(Me.LabelControl106)
        Me.sfFormats.Controls.Add(Me.cmbTimeFormat)
        Me.sfFormats.Controls.Add(Me.txtTimeSample)
        Me.sfFormats.Controls.Add(Me.LabelControl109)
        Me.sfFormats.Controls.Add(Me.LabelControl111)
        Me.sfFormats.Location = New System.Drawing.Point(144, 5)
        Me.sfFormats.Name = "sfFormats"
        Me.sfFormats.Size = New System.Drawing.Size(628, 388)
        Me.sfFormats.TabIndex = 96
        Me.sfFormats.Text = "Formats"
        '
        'LabelControl106
        '
        Me.LabelControl106.Location = New System.Drawing.Point(40, 87)
        Me.LabelControl106.Name = "LabelControl106"
        Me.LabelControl106.Size = New System.Drawing.Size(541, 13)
        Me.LabelControl106.TabIndex = 26
        Me.LabelControl106.Text = "If you change the Time Format then it is recommeded you restart LanreLix so that " &
    "loaded screens are reloaded."
        '
        'cmbTimeFormat
        '
        Me.cmbTimeFormat.Location = New System.Drawing.Point(112, 50)
        Me.cmbTimeFormat.Name = "cmbTimeFormat"
        Me.cmbTimeFormat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTimeFormat.Properties.Items.AddRange(New Object() {"Default", "h:mm", "hh:mm", "H:mm", "HH:mm", "h:mm tt", "hh:mm tt", "H:mm tt", "HH:mm tt"})
        Me.cmbTimeFormat.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbTimeFormat.Size = New System.Drawing.Size(157, 20)
        Me.cmbTimeFormat.TabIndex = 25
        '
        'txtTimeSample
        '
        Me.txtTimeSample.Enabled = False
        Me.txtTimeSample.Location = New System.Drawing.Point(351, 50)
        Me.txtTimeSample.Name = "txtTimeSample"
        Me.txtTimeSample.Size = New System.Drawing.Size(174, 20)
        Me.txtTimeSample.TabIndex = 12
        '
        'LabelControl109
        '
        Me.LabelControl109.Location = New System.Drawing.Point(304, 52)
        Me.LabelControl109.Name = "LabelControl109"
        Me.LabelControl109.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl109.TabIndex = 6
        Me.LabelControl109.Text = "Sample"
        '
        'LabelControl111
        '
        Me.LabelControl111.Location = New System.Drawing.Point(40, 53)
        Me.LabelControl111.Name = "LabelControl111"
        Me.LabelControl111.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl111.TabIndex = 0
        Me.LabelControl111.Text = "Time Format"
        '
        'sfKeys
        '
        Me.sfKeys.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfKeys.AppearanceCaption.Options.UseFont = True
        Me.sfKeys.Controls.Add(Me.gcFunction)
        Me.sfKeys.Location = New System.Drawing.Point(144, 5)
        Me.sfKeys.Name = "sfKeys"
        Me.sfKeys.Size = New System.Drawing.Size(628, 388)
        Me.sfKeys.TabIndex = 1
        Me.sfKeys.Text = "Function Keys"
        '
        'gcFunction
        '
        Me.gcFunction.Location = New System.Drawing.Point(5, 25)
        Me.gcFunction.MainView = Me.viewFunctions
        Me.gcFunction.Name = "gcFunction"
        Me.gcFunction.Size = New System.Drawing.Size(618, 358)
        Me.gcFunction.TabIndex = 47
        Me.gcFunction.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewFunctions, Me.GridView3})
        '
        'viewFunctions
        '
        Me.viewFunctions.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn5, Me.GridColumn7})
        Me.viewFunctions.GridControl = Me.gcFunction
        Me.viewFunctions.Name = "viewFunctions"
        Me.viewFunctions.OptionsCustomization.AllowFilter = False
        Me.viewFunctions.OptionsMenu.EnableColumnMenu = False
        Me.viewFunctions.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewFunctions.OptionsView.ColumnAutoWidth = False
        Me.viewFunctions.OptionsView.ShowGroupPanel = False
        Me.viewFunctions.OptionsView.ShowIndicator = False
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Function Key"
        Me.GridColumn5.FieldName = "function_key"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        Me.GridColumn5.Width = 150
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Action"
        Me.GridColumn7.ColumnEdit = Me.editFunction
        Me.GridColumn7.FieldName = "action"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 1
        Me.GridColumn7.Width = 300
        '
        'GridView3
        '
        Me.GridView3.GridControl = Me.gcFunction
        Me.GridView3.Name = "GridView3"
        '
        'lstSetup
        '
        Me.lstSetup.Items.AddRange(New Object() {"Archiving", "Booking Types", "Colours", "Custom Fields", "Diary Times", "Email Settings", "Folders", "Formats", "Function Keys", "General (Default Values)", "General (Flags)", "Icons", "Invoice", "Logo", "Password", "Payments/Deposits", "Postcode/ZIP Code", "Rates", "Tasks", "Sales Tax", "SMS", "Online Bookings"})
        Me.lstSetup.Location = New System.Drawing.Point(5, 5)
        Me.lstSetup.Name = "lstSetup"
        Me.lstSetup.Size = New System.Drawing.Size(133, 388)
        Me.lstSetup.TabIndex = 0
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(724, 416)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(65, 25)
        Me.btnCancel.TabIndex = 51
        Me.btnCancel.Text = "Cancel"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(653, 416)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(65, 25)
        Me.btnOK.TabIndex = 50
        Me.btnOK.Text = "Save"
        '
        'dlgArchive
        '
        Me.dlgArchive.Filter = "MS Access file (*.mdb)|*.mdb|All files(*.*)|*.*"
        Me.dlgArchive.Title = "Save New Archive as"
        '
        'sfRates
        '
        Me.sfRates.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfRates.AppearanceCaption.Options.UseFont = True
        Me.sfRates.Controls.Add(Me.LabelControl213)
        Me.sfRates.Controls.Add(Me.txtRate2)
        Me.sfRates.Controls.Add(Me.LabelControl216)
        Me.sfRates.Controls.Add(Me.txtRate1)
        Me.sfRates.Controls.Add(Me.lblRate1)
        Me.sfRates.Location = New System.Drawing.Point(144, 5)
        Me.sfRates.Name = "sfRates"
        Me.sfRates.Size = New System.Drawing.Size(628, 388)
        Me.sfRates.TabIndex = 103
        Me.sfRates.Text = "Rates"
        '
        'txtRate2
        '
        Me.txtRate2.Location = New System.Drawing.Point(240, 103)
        Me.txtRate2.Name = "txtRate2"
        Me.txtRate2.Size = New System.Drawing.Size(188, 20)
        Me.txtRate2.TabIndex = 134
        '
        'LabelControl216
        '
        Me.LabelControl216.Location = New System.Drawing.Point(111, 106)
        Me.LabelControl216.Name = "LabelControl216"
        Me.LabelControl216.Size = New System.Drawing.Size(119, 13)
        Me.LabelControl216.TabIndex = 133
        Me.LabelControl216.Text = "Rate 2 Name eg. Holiday"
        '
        'txtRate1
        '
        Me.txtRate1.Location = New System.Drawing.Point(240, 78)
        Me.txtRate1.Name = "txtRate1"
        Me.txtRate1.Size = New System.Drawing.Size(188, 20)
        Me.txtRate1.TabIndex = 131
        '
        'lblRate1
        '
        Me.lblRate1.Location = New System.Drawing.Point(111, 82)
        Me.lblRate1.Name = "lblRate1"
        Me.lblRate1.Size = New System.Drawing.Size(107, 13)
        Me.lblRate1.TabIndex = 130
        Me.lblRate1.Text = "Rate 1 Name eg. Peak"
        '
        'LabelControl213
        '
        Me.LabelControl213.Location = New System.Drawing.Point(66, 178)
        Me.LabelControl213.Name = "LabelControl213"
        Me.LabelControl213.Size = New System.Drawing.Size(488, 91)
        Me.LabelControl213.TabIndex = 135
        Me.LabelControl213.Text = resources.GetString("LabelControl213.Text")
        '
        'frmXPreferences
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(801, 455)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmXPreferences"
        Me.Text = "Preferences"
        CType(Me.editFunction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.sfOnline, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfOnline.ResumeLayout(False)
        Me.sfOnline.PerformLayout()
        CType(Me.tabOnline, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabOnline.ResumeLayout(False)
        Me.tabFTP.ResumeLayout(False)
        Me.tabFTP.PerformLayout()
        CType(Me.chkPassive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOnlineCheckIn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFTPSite.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFTP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFTPPC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUploadFreq.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDownloadFreq.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFTPUsername.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFTPPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabWebPages.ResumeLayout(False)
        Me.tabWebPages.PerformLayout()
        CType(Me.cmbAvailCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRunType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spMaxOcc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWebFromEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbOnlineBookings.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWebTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWebCancel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWebSuccess.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWebCSS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPayments.ResumeLayout(False)
        Me.tabPayments.PerformLayout()
        CType(Me.txtEmailCopy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCustEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOnlinePSPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOnlinePSKey.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOnlineMax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOnlineSymbol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOnlineCountry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOnlineCurrency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOnlineMin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOnlineID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbOnlineMode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOnlineAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbOnlineCalc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbOnlinePayment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabServices.ResumeLayout(False)
        Me.tabServices.PerformLayout()
        CType(Me.chk3share.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk5share.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk4share.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk2share.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbService5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbService4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbService3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbService2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbService1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabHTML.ResumeLayout(False)
        Me.tabHTML.PerformLayout()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hyperOnlineLanreLix.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfHiding, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfHiding.ResumeLayout(False)
        Me.sfHiding.PerformLayout()
        CType(Me.chkReverse.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpArchive.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpArchive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbArchive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBalance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfGeneralValues, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfGeneralValues.ResumeLayout(False)
        Me.sfGeneralValues.PerformLayout()
        CType(Me.txtDropoffTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPickupTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.txtArrivingSun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLeavingSun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArrivingSat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLeavingSat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArrivingFri.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLeavingFri.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArrivingThu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLeavingThu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArrivingWed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLeavingWed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArrivingTue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLeavingTue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArrivingMon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLeavingMon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRollover.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCallerID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWorkEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWorkStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfGeneralFlags, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfGeneralFlags.ResumeLayout(False)
        Me.sfGeneralFlags.PerformLayout()
        CType(Me.chkReportTimes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkReportIcons.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkShowBalance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAdjustNoshow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAdjustNoshow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAddExtra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCancelPercent2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCancelPercent1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgPetScores.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAllocRuns.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAdjustCancelled.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAdjust.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkThresholdCharge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkThresholdAlloc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDebug.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDisconnect.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMessage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkHighlight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNewIsolated.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCheckIn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDisableAuditTrack.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBalance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkInocMessage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCustWarning.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfDiary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfDiary.ResumeLayout(False)
        Me.sfDiary.PerformLayout()
        CType(Me.dteWalkStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteWalkEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteGroomEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteHydroStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteHydroEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteDaycampStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteDaycampEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteGroomStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfColours, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfColours.ResumeLayout(False)
        Me.sfColours.PerformLayout()
        CType(Me.cmbStyles.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.availability.ResumeLayout(False)
        Me.availability.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.gcHCEOccupied, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewHCEOccupied, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editHCEProgress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colBgHCEOccEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colBgHCEFree.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colBgHCEOccStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkHorizLines.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcOccupied, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewOccupied, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editProgress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colBgOccEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colBgFree.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colBgOccStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.checkin.ResumeLayout(False)
        Me.checkin.PerformLayout()
        CType(Me.colBgCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.runallocation.ResumeLayout(False)
        Me.runallocation.PerformLayout()
        CType(Me.colBgThisPet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colFgEmpty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colBgEmpty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colBgThisBooking.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colFgOccupied.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colFgThisBooking.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colBgOccupied.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colFgFull.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colFgThisPet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colBgFull.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colBgIsolated.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colFgIsolated.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dailyview.ResumeLayout(False)
        Me.dailyview.PerformLayout()
        CType(Me.colBgClosed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colFgClosed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colBgUnknown.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colFgUnknown.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.colEvenRow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colGridLines.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colOddRow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colBgFemaleInSeason.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colFgMale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colBgMale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colBgIsolate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colFgMaleNeut.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colFgIsolate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colBgMaleNeut.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colFgFemale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colFgFemaleInSeason.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colBgFemale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colBgFemaleSpey.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colFgFemaleSpey.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.diary.ResumeLayout(False)
        Me.diary.PerformLayout()
        CType(Me.colFgWalking.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colBgWalking.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colFgGroom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colBgGroom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colFgHydro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colBgHydro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colFgDaycamp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colBgDaycamp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tasks.ResumeLayout(False)
        Me.tasks.PerformLayout()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colTaskDropoff.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colTaskPickup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTask8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTask8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTask7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTask7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTask6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTask6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTask5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTask5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTask4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTask4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTask3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTask3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTask2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTask2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTask1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTask1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colTask8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colTask7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colTask6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colTask5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colTask4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colTask3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colTask2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colTask1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.colTaskDone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSkins.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfBookingType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfBookingType.ResumeLayout(False)
        CType(Me.chkW2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkW3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkW4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkW1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkB3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkB4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkD2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkD3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkD4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkD1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkE4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkE3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkE2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkE1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkC4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkC3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkC2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkC1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkT4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkT3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkT1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkT2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkH4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkH3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkH2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkH1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkG4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkG3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkG2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkG1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkB2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkB1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfFolders, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfFolders.ResumeLayout(False)
        Me.sfFolders.PerformLayout()
        CType(Me.txtRunMapFolder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLogosFolder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhotosFolder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDocsFolder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReportsFolder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmailFolder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBackupsFolder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDebugFolder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTempFolder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSystemFolder.Properties, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
End Namespace
