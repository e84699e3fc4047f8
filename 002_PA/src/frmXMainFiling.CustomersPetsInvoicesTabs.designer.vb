Namespace PA
Partial Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXMainFiling))
        Dim EditorButtonImageOptions6 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject45 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject46 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject47 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject48 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.viewCustomers.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn55, Me.GridColumn65, Me.GridColumn66, Me.GridColumn67, Me.GridColumn111, Me.GridColumn68, Me.GridColumn69, Me.GridColumn100, Me.GridColumn70, Me.GridColumn71, Me.GridColumn72, Me.GridColumn73, Me.GridColumn132, Me.GridColumn74, Me.GridColumn75, Me.GridColumn108, Me.GridColumn109, Me.GridColumn110, Me.GridColumn124, Me.GridColumn125, Me.GridColumn126, Me.GridColumn127, Me.GridColumn128, Me.GridColumn129, Me.GridColumn130, Me.GridColumn133, Me.GridColumn152, Me.GridColumn153, Me.GridColumn154, Me.GridColumn155, Me.GridColumn156, Me.GridColumn157, Me.GridColumn158, Me.GridColumn159, Me.GridColumn160})
        Me.viewCustomers.GridControl = Me.gcCustomers
        Me.viewCustomers.Name = "viewCustomers"
        Me.viewCustomers.OptionsBehavior.Editable = False
        Me.viewCustomers.OptionsMenu.EnableColumnMenu = False
        Me.viewCustomers.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewCustomers.OptionsSelection.MultiSelect = True
        Me.viewCustomers.OptionsView.ColumnAutoWidth = False
        Me.viewCustomers.OptionsView.RowAutoHeight = True
        Me.viewCustomers.OptionsView.ShowGroupPanel = False
        Me.viewCustomers.OptionsView.ShowIndicator = False
        '
        'GridColumn55
        '
        Me.GridColumn55.Caption = "Cust ID"
        Me.GridColumn55.FieldName = "cust_no"
        Me.GridColumn55.Name = "GridColumn55"
        Me.GridColumn55.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn55.Visible = True
        Me.GridColumn55.VisibleIndex = 0
        '
        'GridColumn65
        '
        Me.GridColumn65.Caption = "Title"
        Me.GridColumn65.FieldName = "cust_title"
        Me.GridColumn65.Name = "GridColumn65"
        Me.GridColumn65.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn65.Visible = True
        Me.GridColumn65.VisibleIndex = 1
        '
        'GridColumn66
        '
        Me.GridColumn66.Caption = "Surname"
        Me.GridColumn66.FieldName = "cust_surname"
        Me.GridColumn66.Name = "GridColumn66"
        Me.GridColumn66.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn66.Visible = True
        Me.GridColumn66.VisibleIndex = 2
        '
        'GridColumn67
        '
        Me.GridColumn67.Caption = "Forename"
        Me.GridColumn67.FieldName = "cust_forename"
        Me.GridColumn67.Name = "GridColumn67"
        Me.GridColumn67.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn67.Visible = True
        Me.GridColumn67.VisibleIndex = 3
        '
        'GridColumn111
        '
        Me.GridColumn111.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn111.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn111.Caption = "Pet Name"
        Me.GridColumn111.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn111.FieldName = "pet_name"
        Me.GridColumn111.Name = "GridColumn111"
        Me.GridColumn111.Visible = True
        Me.GridColumn111.VisibleIndex = 4
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        '
        'GridColumn68
        '
        Me.GridColumn68.Caption = "Home Phone"
        Me.GridColumn68.FieldName = "cust_telno_home"
        Me.GridColumn68.Name = "GridColumn68"
        Me.GridColumn68.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn68.Visible = True
        Me.GridColumn68.VisibleIndex = 5
        '
        'GridColumn69
        '
        Me.GridColumn69.Caption = "Mobile Phone 1"
        Me.GridColumn69.FieldName = "cust_telno_mobile"
        Me.GridColumn69.Name = "GridColumn69"
        Me.GridColumn69.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn69.Visible = True
        Me.GridColumn69.VisibleIndex = 6
        '
        'GridColumn100
        '
        Me.GridColumn100.Caption = "Mobile Phone 2"
        Me.GridColumn100.FieldName = "cust_telno_mobile2"
        Me.GridColumn100.Name = "GridColumn100"
        Me.GridColumn100.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn100.Visible = True
        Me.GridColumn100.VisibleIndex = 7
        '
        'GridColumn70
        '
        Me.GridColumn70.Caption = "Work Phone"
        Me.GridColumn70.FieldName = "cust_telno_work"
        Me.GridColumn70.Name = "GridColumn70"
        Me.GridColumn70.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn70.Visible = True
        Me.GridColumn70.VisibleIndex = 8
        '
        'GridColumn71
        '
        Me.GridColumn71.Caption = "Post Code"
        Me.GridColumn71.FieldName = "cust_postcode"
        Me.GridColumn71.Name = "GridColumn71"
        Me.GridColumn71.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn71.Visible = True
        Me.GridColumn71.VisibleIndex = 9
        '
        'GridColumn72
        '
        Me.GridColumn72.Caption = "Address"
        Me.GridColumn72.FieldName = "cust_addr"
        Me.GridColumn72.Name = "GridColumn72"
        Me.GridColumn72.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn72.Visible = True
        Me.GridColumn72.VisibleIndex = 10
        '
        'GridColumn73
        '
        Me.GridColumn73.Caption = "Email"
        Me.GridColumn73.FieldName = "cust_email"
        Me.GridColumn73.Name = "GridColumn73"
        Me.GridColumn73.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn73.Visible = True
        Me.GridColumn73.VisibleIndex = 11
        '
        'GridColumn132
        '
        Me.GridColumn132.Caption = "Email 2"
        Me.GridColumn132.FieldName = "cust_email2"
        Me.GridColumn132.Name = "GridColumn132"
        Me.GridColumn132.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn132.Visible = True
        Me.GridColumn132.VisibleIndex = 12
        '
        'GridColumn74
        '
        Me.GridColumn74.Caption = "Warning"
        Me.GridColumn74.FieldName = "cust_warning"
        Me.GridColumn74.Name = "GridColumn74"
        Me.GridColumn74.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn75
        '
        Me.GridColumn75.Caption = "cust_status"
        Me.GridColumn75.FieldName = "cust_status"
        Me.GridColumn75.Name = "GridColumn75"
        Me.GridColumn75.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn75.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn108
        '
        Me.GridColumn108.Caption = "Custom1"
        Me.GridColumn108.FieldName = "cust_custom1"
        Me.GridColumn108.Name = "GridColumn108"
        Me.GridColumn108.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn109
        '
        Me.GridColumn109.Caption = "Custom2"
        Me.GridColumn109.FieldName = "cust_custom2"
        Me.GridColumn109.Name = "GridColumn109"
        Me.GridColumn109.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn110
        '
        Me.GridColumn110.Caption = "Custom3"
        Me.GridColumn110.FieldName = "cust_custom3"
        Me.GridColumn110.Name = "GridColumn110"
        Me.GridColumn110.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn124
        '
        Me.GridColumn124.Caption = "Custom4"
        Me.GridColumn124.FieldName = "cust_custom4"
        Me.GridColumn124.Name = "GridColumn124"
        Me.GridColumn124.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn125
        '
        Me.GridColumn125.Caption = "Custom5"
        Me.GridColumn125.FieldName = "cust_custom5"
        Me.GridColumn125.Name = "GridColumn125"
        Me.GridColumn125.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn126
        '
        Me.GridColumn126.Caption = "Custom6"
        Me.GridColumn126.FieldName = "cust_custom6"
        Me.GridColumn126.Name = "GridColumn126"
        Me.GridColumn126.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn127
        '
        Me.GridColumn127.Caption = "Custom7"
        Me.GridColumn127.FieldName = "cust_custom7"
        Me.GridColumn127.Name = "GridColumn127"
        Me.GridColumn127.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn128
        '
        Me.GridColumn128.Caption = "Custom8"
        Me.GridColumn128.FieldName = "cust_custom8"
        Me.GridColumn128.Name = "GridColumn128"
        Me.GridColumn128.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn129
        '
        Me.GridColumn129.Caption = "Custom9"
        Me.GridColumn129.FieldName = "cust_custom9"
        Me.GridColumn129.Name = "GridColumn129"
        Me.GridColumn129.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn130
        '
        Me.GridColumn130.Caption = "Last Activity"
        Me.GridColumn130.DisplayFormat.FormatString = "d"
        Me.GridColumn130.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn130.FieldName = "cust_activity"
        Me.GridColumn130.Name = "GridColumn130"
        Me.GridColumn130.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn130.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.[Date]
        Me.GridColumn130.Visible = True
        Me.GridColumn130.VisibleIndex = 13
        '
        'GridColumn133
        '
        Me.GridColumn133.Caption = "Source"
        Me.GridColumn133.FieldName = "src_desc"
        Me.GridColumn133.Name = "GridColumn133"
        Me.GridColumn133.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn133.Visible = True
        Me.GridColumn133.VisibleIndex = 14
        '
        'GridColumn152
        '
        Me.GridColumn152.Caption = "Petcustom1"
        Me.GridColumn152.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn152.FieldName = "pet_custom1"
        Me.GridColumn152.Name = "GridColumn152"
        Me.GridColumn152.OptionsColumn.AllowEdit = False
        '
        'GridColumn153
        '
        Me.GridColumn153.Caption = "Petcustom2"
        Me.GridColumn153.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn153.FieldName = "pet_custom2"
        Me.GridColumn153.Name = "GridColumn153"
        Me.GridColumn153.OptionsColumn.AllowEdit = False
        '
        'GridColumn154
        '
        Me.GridColumn154.Caption = "Petcustom3"
        Me.GridColumn154.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn154.FieldName = "pet_custom3"
        Me.GridColumn154.Name = "GridColumn154"
        Me.GridColumn154.OptionsColumn.AllowEdit = False
        '
        'GridColumn155
        '
        Me.GridColumn155.Caption = "Petcustom4"
        Me.GridColumn155.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn155.FieldName = "pet_custom4"
        Me.GridColumn155.Name = "GridColumn155"
        Me.GridColumn155.OptionsColumn.AllowEdit = False
        '
        'GridColumn156
        '
        Me.GridColumn156.Caption = "Petcustom5"
        Me.GridColumn156.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn156.FieldName = "pet_custom5"
        Me.GridColumn156.Name = "GridColumn156"
        Me.GridColumn156.OptionsColumn.AllowEdit = False
        '
        'GridColumn157
        '
        Me.GridColumn157.Caption = "Petcustom6"
        Me.GridColumn157.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn157.FieldName = "pet_custom6"
        Me.GridColumn157.Name = "GridColumn157"
        Me.GridColumn157.OptionsColumn.AllowEdit = False
        '
        'GridColumn158
        '
        Me.GridColumn158.Caption = "Petcustom7"
        Me.GridColumn158.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn158.FieldName = "pet_custom7"
        Me.GridColumn158.Name = "GridColumn158"
        Me.GridColumn158.OptionsColumn.AllowEdit = False
        '
        'GridColumn159
        '
        Me.GridColumn159.Caption = "Petcustom8"
        Me.GridColumn159.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn159.FieldName = "pet_custom8"
        Me.GridColumn159.Name = "GridColumn159"
        Me.GridColumn159.OptionsColumn.AllowEdit = False
        '
        'GridColumn160
        '
        Me.GridColumn160.Caption = "Petcustom9"
        Me.GridColumn160.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.GridColumn160.FieldName = "pet_custom9"
        Me.GridColumn160.Name = "GridColumn160"
        Me.GridColumn160.OptionsColumn.AllowEdit = False
        '
        'tabpets
        '
        Me.tabpets.Controls.Add(Me.lblPetsSearch)
        Me.tabpets.Controls.Add(Me.PictureEdit3)
        Me.tabpets.Controls.Add(Me.PanelControl3)
        Me.tabpets.Name = "tabpets"
        Me.tabpets.Size = New System.Drawing.Size(777, 386)
        Me.tabpets.Text = "Pets"
        '
        'lblPetsSearch
        '
        Me.lblPetsSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPetsSearch.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.lblPetsSearch.Appearance.Options.UseForeColor = True
        Me.lblPetsSearch.Location = New System.Drawing.Point(641, 38)
        Me.lblPetsSearch.Name = "lblPetsSearch"
        Me.lblPetsSearch.Size = New System.Drawing.Size(78, 13)
        Me.lblPetsSearch.TabIndex = 89
        Me.lblPetsSearch.Text = "Search Surname"
        Me.lblPetsSearch.Visible = False
        '
        'PictureEdit3
        '
        Me.PictureEdit3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit3.EditValue = CType(resources.GetObject("PictureEdit3.EditValue"), Object)
        Me.PictureEdit3.Location = New System.Drawing.Point(728, 4)
        Me.PictureEdit3.MenuManager = Me.BarManager1
        Me.PictureEdit3.Name = "PictureEdit3"
        Me.PictureEdit3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit3.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit3.Size = New System.Drawing.Size(45, 45)
        Me.PictureEdit3.TabIndex = 87
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.btnSearchPetsOptions)
        Me.PanelControl3.Controls.Add(Me.cmbPetsSearch)
        Me.PanelControl3.Controls.Add(Me.mnuPetsSearch)
        Me.PanelControl3.Controls.Add(Me.gcPets)
        Me.PanelControl3.Controls.Add(Me.StandaloneBarDockControl3)
        Me.PanelControl3.Location = New System.Drawing.Point(3, 52)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(770, 332)
        Me.PanelControl3.TabIndex = 0
        '
        'btnSearchPetsOptions
        '
        Me.btnSearchPetsOptions.AllowFocus = False
        Me.btnSearchPetsOptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearchPetsOptions.Location = New System.Drawing.Point(535, 5)
        Me.btnSearchPetsOptions.Name = "btnSearchPetsOptions"
        Me.btnSearchPetsOptions.Size = New System.Drawing.Size(94, 19)
        Me.btnSearchPetsOptions.TabIndex = 92
        Me.btnSearchPetsOptions.Text = "Search contains"
        '
        'cmbPetsSearch
        '
        Me.cmbPetsSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbPetsSearch.Location = New System.Drawing.Point(747, 6)
        Me.cmbPetsSearch.MenuManager = Me.BarManager1
        Me.cmbPetsSearch.Name = "cmbPetsSearch"
        Me.cmbPetsSearch.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPetsSearch.Properties.DropDownRows = 40
        Me.cmbPetsSearch.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPetsSearch.Size = New System.Drawing.Size(18, 18)
        Me.cmbPetsSearch.TabIndex = 89
        '
        'mnuPetsSearch
        '
        Me.mnuPetsSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mnuPetsSearch.Location = New System.Drawing.Point(635, 5)
        Me.mnuPetsSearch.MenuManager = Me.BarManager1
        Me.mnuPetsSearch.Name = "mnuPetsSearch"
        Me.mnuPetsSearch.Size = New System.Drawing.Size(130, 20)
        Me.mnuPetsSearch.TabIndex = 87
        '
        'gcPets
        '
        Me.gcPets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcPets.Location = New System.Drawing.Point(2, 32)
        Me.gcPets.MainView = Me.viewPets
        Me.gcPets.Name = "gcPets"
        Me.gcPets.Size = New System.Drawing.Size(766, 298)
        Me.gcPets.TabIndex = 71
        Me.gcPets.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewPets})
        '
        'viewPets
        '
        Me.viewPets.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn53, Me.GridColumn54, Me.GridColumn56, Me.GridColumn57, Me.GridColumn58, Me.GridColumn59, Me.GridColumn60, Me.GridColumn61, Me.GridColumn62, Me.GridColumn96, Me.GridColumn98, Me.GridColumn63, Me.GridColumn64, Me.GridColumn52, Me.GridColumn113, Me.GridColumn114, Me.GridColumn161, Me.GridColumn162, Me.GridColumn163, Me.GridColumn164, Me.GridColumn165, Me.GridColumn166, Me.GridColumn167, Me.GridColumn168, Me.GridColumn169})
        Me.viewPets.GridControl = Me.gcPets
        Me.viewPets.Name = "viewPets"
        Me.viewPets.OptionsBehavior.Editable = False
        Me.viewPets.OptionsMenu.EnableColumnMenu = False
        Me.viewPets.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewPets.OptionsView.ColumnAutoWidth = False
        Me.viewPets.OptionsView.ShowGroupPanel = False
        Me.viewPets.OptionsView.ShowIndicator = False
        '
        'GridColumn53
        '
        Me.GridColumn53.Caption = "Cust ID"
        Me.GridColumn53.FieldName = "cust_no"
        Me.GridColumn53.Name = "GridColumn53"
        Me.GridColumn53.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn53.Visible = True
        Me.GridColumn53.VisibleIndex = 0
        '
        'GridColumn54
        '
        Me.GridColumn54.Caption = "Surname"
        Me.GridColumn54.FieldName = "cust_surname"
        Me.GridColumn54.Name = "GridColumn54"
        Me.GridColumn54.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn54.Visible = True
        Me.GridColumn54.VisibleIndex = 1
        '
        'GridColumn56
        '
        Me.GridColumn56.Caption = "Pet ID"
        Me.GridColumn56.FieldName = "pet_no"
        Me.GridColumn56.Name = "GridColumn56"
        Me.GridColumn56.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn56.Visible = True
        Me.GridColumn56.VisibleIndex = 2
        '
        'GridColumn57
        '
        Me.GridColumn57.Caption = "Pet Name"
        Me.GridColumn57.FieldName = "pet_name"
        Me.GridColumn57.Name = "GridColumn57"
        Me.GridColumn57.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn57.Visible = True
        Me.GridColumn57.VisibleIndex = 3
        '
        'GridColumn58
        '
        Me.GridColumn58.Caption = "Animal"
        Me.GridColumn58.FieldName = "spec_desc"
        Me.GridColumn58.Name = "GridColumn58"
        Me.GridColumn58.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn58.Visible = True
        Me.GridColumn58.VisibleIndex = 4
        '
        'GridColumn59
        '
        Me.GridColumn59.Caption = "Breed"
        Me.GridColumn59.FieldName = "breed_desc"
        Me.GridColumn59.Name = "GridColumn59"
        Me.GridColumn59.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn59.Visible = True
        Me.GridColumn59.VisibleIndex = 5
        '
        'GridColumn60
        '
        Me.GridColumn60.Caption = "Isolate"
        Me.GridColumn60.FieldName = "pet_isolate"
        Me.GridColumn60.Name = "GridColumn60"
        Me.GridColumn60.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn60.Visible = True
        Me.GridColumn60.VisibleIndex = 6
        '
        'GridColumn61
        '
        Me.GridColumn61.Caption = "Microchip"
        Me.GridColumn61.FieldName = "pet_microchip"
        Me.GridColumn61.Name = "GridColumn61"
        Me.GridColumn61.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn61.Visible = True
        Me.GridColumn61.VisibleIndex = 7
        '
        'GridColumn62
        '
        Me.GridColumn62.Caption = "Notes"
        Me.GridColumn62.FieldName = "pet_notes"
        Me.GridColumn62.Name = "GridColumn62"
        Me.GridColumn62.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn62.Visible = True
        Me.GridColumn62.VisibleIndex = 8
        '
        'GridColumn96
        '
        Me.GridColumn96.Caption = "D.o.B."
        Me.GridColumn96.DisplayFormat.FormatString = "d"
        Me.GridColumn96.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn96.FieldName = "pet_dob"
        Me.GridColumn96.Name = "GridColumn96"
        Me.GridColumn96.OptionsColumn.AllowEdit = False
        Me.GridColumn96.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn96.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.[Date]
        Me.GridColumn96.Visible = True
        Me.GridColumn96.VisibleIndex = 9
        '
        'GridColumn98
        '
        Me.GridColumn98.Caption = "Age"
        Me.GridColumn98.FieldName = "pet_age"
        Me.GridColumn98.Name = "GridColumn98"
        Me.GridColumn98.OptionsColumn.AllowEdit = False
        Me.GridColumn98.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn98.Visible = True
        Me.GridColumn98.VisibleIndex = 10
        '
        'GridColumn63
        '
        Me.GridColumn63.Caption = "Warning"
        Me.GridColumn63.FieldName = "pet_warning"
        Me.GridColumn63.Name = "GridColumn63"
        Me.GridColumn63.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn64
        '
        Me.GridColumn64.Caption = "pet_deceased"
        Me.GridColumn64.FieldName = "pet_deceased"
        Me.GridColumn64.Name = "GridColumn64"
        Me.GridColumn64.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn52
        '
        Me.GridColumn52.Caption = "cust_status"
        Me.GridColumn52.FieldName = "cust_status"
        Me.GridColumn52.Name = "GridColumn52"
        Me.GridColumn52.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn113
        '
        Me.GridColumn113.Caption = "Vet ID"
        Me.GridColumn113.FieldName = "vet_no"
        Me.GridColumn113.Name = "GridColumn113"
        Me.GridColumn113.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn114
        '
        Me.GridColumn114.Caption = "Vet Practice"
        Me.GridColumn114.FieldName = "vet_practice_name"
        Me.GridColumn114.Name = "GridColumn114"
        Me.GridColumn114.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn114.Visible = True
        Me.GridColumn114.VisibleIndex = 11
        '
        'GridColumn161
        '
        Me.GridColumn161.Caption = "Petcustom1"
        Me.GridColumn161.FieldName = "pet_custom1"
        Me.GridColumn161.Name = "GridColumn161"
        Me.GridColumn161.OptionsColumn.AllowEdit = False
        Me.GridColumn161.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn162
        '
        Me.GridColumn162.Caption = "Petcustom2"
        Me.GridColumn162.FieldName = "pet_custom2"
        Me.GridColumn162.Name = "GridColumn162"
        Me.GridColumn162.OptionsColumn.AllowEdit = False
        Me.GridColumn162.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn163
        '
        Me.GridColumn163.Caption = "Petcustom3"
        Me.GridColumn163.FieldName = "pet_custom3"
        Me.GridColumn163.Name = "GridColumn163"
        Me.GridColumn163.OptionsColumn.AllowEdit = False
        Me.GridColumn163.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn164
        '
        Me.GridColumn164.Caption = "Petcustom4"
        Me.GridColumn164.FieldName = "pet_custom4"
        Me.GridColumn164.Name = "GridColumn164"
        Me.GridColumn164.OptionsColumn.AllowEdit = False
        Me.GridColumn164.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn165
        '
        Me.GridColumn165.Caption = "Petcustom5"
        Me.GridColumn165.FieldName = "pet_custom5"
        Me.GridColumn165.Name = "GridColumn165"
        Me.GridColumn165.OptionsColumn.AllowEdit = False
        Me.GridColumn165.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn166
        '
        Me.GridColumn166.Caption = "Petcustom6"
        Me.GridColumn166.FieldName = "pet_custom6"
        Me.GridColumn166.Name = "GridColumn166"
        Me.GridColumn166.OptionsColumn.AllowEdit = False
        Me.GridColumn166.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn167
        '
        Me.GridColumn167.Caption = "Petcustom7"
        Me.GridColumn167.FieldName = "pet_custom7"
        Me.GridColumn167.Name = "GridColumn167"
        Me.GridColumn167.OptionsColumn.AllowEdit = False
        Me.GridColumn167.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn168
        '
        Me.GridColumn168.Caption = "Petcustom8"
        Me.GridColumn168.FieldName = "pet_custom8"
        Me.GridColumn168.Name = "GridColumn168"
        Me.GridColumn168.OptionsColumn.AllowEdit = False
        Me.GridColumn168.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn169
        '
        Me.GridColumn169.Caption = "Petcustom9"
        Me.GridColumn169.FieldName = "pet_custom9"
        Me.GridColumn169.Name = "GridColumn169"
        Me.GridColumn169.OptionsColumn.AllowEdit = False
        Me.GridColumn169.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'tabinvoices
        '
        Me.tabinvoices.Controls.Add(Me.chkInvoicesNight)
        Me.tabinvoices.Controls.Add(Me.chkInvoicesDay)
        Me.tabinvoices.Controls.Add(Me.lblInvoicesSearch)
        Me.tabinvoices.Controls.Add(Me.PictureEdit4)
        Me.tabinvoices.Controls.Add(Me.cmbInvoicesType)
        Me.tabinvoices.Controls.Add(Me.cmbInvoicesShow)
        Me.tabinvoices.Controls.Add(Me.PanelControl4)
        Me.tabinvoices.Controls.Add(Me.LabelControl2)
        Me.tabinvoices.Name = "tabinvoices"
        Me.tabinvoices.Size = New System.Drawing.Size(777, 386)
        Me.tabinvoices.Text = "Invoices"
        '
        'chkInvoicesNight
        '
        Me.chkInvoicesNight.EditValue = True
        Me.chkInvoicesNight.Location = New System.Drawing.Point(366, 24)
        Me.chkInvoicesNight.MenuManager = Me.BarManager1
        Me.chkInvoicesNight.Name = "chkInvoicesNight"
        Me.chkInvoicesNight.Properties.Caption = "Day+Night"
        Me.chkInvoicesNight.Size = New System.Drawing.Size(89, 19)
        Me.chkInvoicesNight.TabIndex = 92
        '
        'chkInvoicesDay
        '
        Me.chkInvoicesDay.EditValue = True
        Me.chkInvoicesDay.Location = New System.Drawing.Point(366, 6)
        Me.chkInvoicesDay.MenuManager = Me.BarManager1
        Me.chkInvoicesDay.Name = "chkInvoicesDay"
        Me.chkInvoicesDay.Properties.Caption = "Day"
        Me.chkInvoicesDay.Size = New System.Drawing.Size(54, 19)
        Me.chkInvoicesDay.TabIndex = 91
        '
        'lblInvoicesSearch
        '
        Me.lblInvoicesSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblInvoicesSearch.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.lblInvoicesSearch.Appearance.Options.UseForeColor = True
        Me.lblInvoicesSearch.Location = New System.Drawing.Point(641, 38)
        Me.lblInvoicesSearch.Name = "lblInvoicesSearch"
        Me.lblInvoicesSearch.Size = New System.Drawing.Size(78, 13)
        Me.lblInvoicesSearch.TabIndex = 90
        Me.lblInvoicesSearch.Text = "Search Surname"
        Me.lblInvoicesSearch.Visible = False
        '
        'PictureEdit4
        '
        Me.PictureEdit4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit4.EditValue = CType(resources.GetObject("PictureEdit4.EditValue"), Object)
        Me.PictureEdit4.Location = New System.Drawing.Point(728, 4)
        Me.PictureEdit4.MenuManager = Me.BarManager1
        Me.PictureEdit4.Name = "PictureEdit4"
        Me.PictureEdit4.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit4.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit4.Size = New System.Drawing.Size(45, 45)
        Me.PictureEdit4.TabIndex = 89
        '
        'cmbInvoicesType
        '
        Me.cmbInvoicesType.Location = New System.Drawing.Point(5, 15)
        Me.cmbInvoicesType.MenuManager = Me.BarManager1
        Me.cmbInvoicesType.Name = "cmbInvoicesType"
        Me.cmbInvoicesType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbInvoicesType.Properties.Items.AddRange(New Object() {"checked-in or future", "checked-in", "in the future", "overdue checking in", "overdue checking out", "that left in last 30 days", "that left in last 3 months", "that left in last 6 months", "that left in last 12 months", "with outstanding invoices", "all that have left", "all bookings"})
        Me.cmbInvoicesType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbInvoicesType.Size = New System.Drawing.Size(105, 20)
        Me.cmbInvoicesType.TabIndex = 88
        '
        'cmbInvoicesShow
        '
        Me.cmbInvoicesShow.Location = New System.Drawing.Point(172, 15)
        Me.cmbInvoicesShow.MenuManager = Me.BarManager1
        Me.cmbInvoicesShow.Name = "cmbInvoicesShow"
        Me.cmbInvoicesShow.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbInvoicesShow.Properties.DropDownRows = 12
        Me.cmbInvoicesShow.Properties.Items.AddRange(New Object() {"current and future", "checked-in", "in the future", "overdue checking in", "overdue checking out", "that left in last 30 days", "that left in last 3 months", "that left in last 6 months", "that left in last 12 months", "with outstanding invoices", "all that have left", "all bookings"})
        Me.cmbInvoicesShow.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbInvoicesShow.Size = New System.Drawing.Size(160, 20)
        Me.cmbInvoicesShow.TabIndex = 87
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Controls.Add(Me.btnSearchInvoicesOptions)
        Me.PanelControl4.Controls.Add(Me.cmbInvoicesSearch)
        Me.PanelControl4.Controls.Add(Me.mnuInvoicesSearch)
        Me.PanelControl4.Controls.Add(Me.gcInvoices)
        Me.PanelControl4.Controls.Add(Me.StandaloneBarDockControl4)
        Me.PanelControl4.Location = New System.Drawing.Point(3, 52)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(770, 332)
        Me.PanelControl4.TabIndex = 0
        '
        'btnSearchInvoicesOptions
        '
        Me.btnSearchInvoicesOptions.AllowFocus = False
        Me.btnSearchInvoicesOptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearchInvoicesOptions.Location = New System.Drawing.Point(535, 5)
        Me.btnSearchInvoicesOptions.Name = "btnSearchInvoicesOptions"
        Me.btnSearchInvoicesOptions.Size = New System.Drawing.Size(94, 19)
        Me.btnSearchInvoicesOptions.TabIndex = 92
        Me.btnSearchInvoicesOptions.Text = "Search contains"
        '
        'cmbInvoicesSearch
        '
        Me.cmbInvoicesSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbInvoicesSearch.Location = New System.Drawing.Point(747, 6)
        Me.cmbInvoicesSearch.MenuManager = Me.BarManager1
        Me.cmbInvoicesSearch.Name = "cmbInvoicesSearch"
        Me.cmbInvoicesSearch.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbInvoicesSearch.Properties.DropDownRows = 40
        Me.cmbInvoicesSearch.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbInvoicesSearch.Size = New System.Drawing.Size(18, 18)
        Me.cmbInvoicesSearch.TabIndex = 90
        '
        'mnuInvoicesSearch
        '
        Me.mnuInvoicesSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mnuInvoicesSearch.Location = New System.Drawing.Point(635, 5)
        Me.mnuInvoicesSearch.MenuManager = Me.BarManager1
        Me.mnuInvoicesSearch.Name = "mnuInvoicesSearch"
        Me.mnuInvoicesSearch.Size = New System.Drawing.Size(130, 20)
        Me.mnuInvoicesSearch.TabIndex = 88
        '
        'gcInvoices
        '
        Me.gcInvoices.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcInvoices.Location = New System.Drawing.Point(2, 32)
        Me.gcInvoices.MainView = Me.viewInvoices
        Me.gcInvoices.Name = "gcInvoices"
        Me.gcInvoices.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.editStatusInv, Me.editStatusInvImage})
        Me.gcInvoices.Size = New System.Drawing.Size(766, 298)
        Me.gcInvoices.TabIndex = 70
        Me.gcInvoices.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewInvoices})
        '
        'viewInvoices
        '
        Me.viewInvoices.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn51, Me.GridColumn39, Me.GridColumn40, Me.GridColumn41, Me.GridColumn116, Me.GridColumn50, Me.GridColumn49, Me.GridColumn42, Me.GridColumn43, Me.GridColumn44, Me.GridColumn45, Me.GridColumn46, Me.GridColumn47, Me.GridColumn48, Me.GridColumn117, Me.GridColumn172})
        Me.viewInvoices.GridControl = Me.gcInvoices
        Me.viewInvoices.Name = "viewInvoices"
        Me.viewInvoices.OptionsMenu.EnableColumnMenu = False
        Me.viewInvoices.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewInvoices.OptionsView.ColumnAutoWidth = False
        Me.viewInvoices.OptionsView.ShowFooter = True
        Me.viewInvoices.OptionsView.ShowGroupPanel = False
        Me.viewInvoices.OptionsView.ShowIndicator = False
        '
        'GridColumn51
        '
        Me.GridColumn51.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn51.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn51.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn51.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn51.Caption = "Status"
        Me.GridColumn51.ColumnEdit = Me.editStatusInvImage
        Me.GridColumn51.FieldName = "bk_status"
        Me.GridColumn51.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn51.Name = "GridColumn51"
        Me.GridColumn51.OptionsColumn.AllowMove = False
        Me.GridColumn51.OptionsColumn.AllowShowHide = False
        Me.GridColumn51.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn51.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn51.OptionsFilter.AllowFilter = False
        Me.GridColumn51.Visible = True
        Me.GridColumn51.VisibleIndex = 0
        '
        'editStatusInvImage
        '
        Me.editStatusInvImage.AutoHeight = False
        Me.editStatusInvImage.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject45, SerializableAppearanceObject46, SerializableAppearanceObject47, SerializableAppearanceObject48, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.editStatusInvImage.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.editStatusInvImage.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "", 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "V", 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "C", 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "N", 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "P", 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "S", 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "O", 6)})
        Me.editStatusInvImage.Name = "editStatusInvImage"
        Me.editStatusInvImage.SmallImages = Me.ImageCollection1
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "Bk ID"
        Me.GridColumn39.FieldName = "bk_no"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.OptionsColumn.AllowEdit = False
        Me.GridColumn39.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 1
        '
        'GridColumn40
        '
        Me.GridColumn40.Caption = "Cust ID"
        Me.GridColumn40.FieldName = "cust_no"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.OptionsColumn.AllowEdit = False
        Me.GridColumn40.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn40.UnboundType = DevExpress.Data.UnboundColumnType.[Integer]
        Me.GridColumn40.Visible = True
        Me.GridColumn40.VisibleIndex = 2
        '
        'GridColumn41
        '
        Me.GridColumn41.Caption = "Surname"
        Me.GridColumn41.FieldName = "cust_surname"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.OptionsColumn.AllowEdit = False
        Me.GridColumn41.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn41.Visible = True
        Me.GridColumn41.VisibleIndex = 3
        '
        'GridColumn116
        '
        Me.GridColumn116.Caption = "Forename"
        Me.GridColumn116.FieldName = "cust_forename"
        Me.GridColumn116.Name = "GridColumn116"
        Me.GridColumn116.OptionsColumn.AllowEdit = False
        Me.GridColumn116.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn116.Visible = True
        Me.GridColumn116.VisibleIndex = 4
        '
        'GridColumn50
        '
        Me.GridColumn50.Caption = "In Date"
        Me.GridColumn50.DisplayFormat.FormatString = "d"
        Me.GridColumn50.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn50.FieldName = "bk_start_date"
        Me.GridColumn50.Name = "GridColumn50"
        Me.GridColumn50.OptionsColumn.AllowEdit = False
        Me.GridColumn50.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn50.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.[Date]
        Me.GridColumn50.Visible = True
        Me.GridColumn50.VisibleIndex = 5
        '
        'GridColumn49
        '
        Me.GridColumn49.Caption = "Out Date"
        Me.GridColumn49.DisplayFormat.FormatString = "d"
        Me.GridColumn49.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn49.FieldName = "bk_end_date"
        Me.GridColumn49.Name = "GridColumn49"
        Me.GridColumn49.OptionsColumn.AllowEdit = False
        Me.GridColumn49.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn49.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.[Date]
        Me.GridColumn49.Visible = True
        Me.GridColumn49.VisibleIndex = 6
        '
        'GridColumn42
        '
        Me.GridColumn42.Caption = "Invoice No."
        Me.GridColumn42.FieldName = "bk_inv_no"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.OptionsColumn.AllowEdit = False
        Me.GridColumn42.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn42.Visible = True
        Me.GridColumn42.VisibleIndex = 7
        '
        'GridColumn43
        '
        Me.GridColumn43.Caption = "Invoice Date"
        Me.GridColumn43.DisplayFormat.FormatString = "d"
        Me.GridColumn43.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn43.FieldName = "bk_inv_date"
        Me.GridColumn43.Name = "GridColumn43"
        Me.GridColumn43.OptionsColumn.AllowEdit = False
        Me.GridColumn43.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn43.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.[Date]
        Me.GridColumn43.Visible = True
        Me.GridColumn43.VisibleIndex = 8
        '
        'GridColumn44
        '
        Me.GridColumn44.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn44.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn44.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn44.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn44.Caption = "Amount"
        Me.GridColumn44.DisplayFormat.FormatString = "C"
        Me.GridColumn44.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn44.FieldName = "bk_net_amt"
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.OptionsColumn.AllowEdit = False
        Me.GridColumn44.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn44.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "bk_net_amt", "{0:c}")})
        Me.GridColumn44.Visible = True
        Me.GridColumn44.VisibleIndex = 9
        '
        'GridColumn45
        '
        Me.GridColumn45.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn45.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn45.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn45.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn45.Caption = "TAX1"
        Me.GridColumn45.DisplayFormat.FormatString = "C"
        Me.GridColumn45.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn45.FieldName = "bk_vat_amt"
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.OptionsColumn.AllowEdit = False
        Me.GridColumn45.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn45.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "bk_vat_amt", "{0:c}")})
        Me.GridColumn45.Visible = True
        Me.GridColumn45.VisibleIndex = 10
        '
        'GridColumn46
        '
        Me.GridColumn46.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn46.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn46.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn46.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn46.Caption = "TAX2"
        Me.GridColumn46.DisplayFormat.FormatString = "C"
        Me.GridColumn46.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn46.FieldName = "bk_vat2_amt"
        Me.GridColumn46.Name = "GridColumn46"
        Me.GridColumn46.OptionsColumn.AllowEdit = False
        Me.GridColumn46.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn46.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "bk_vat2_amt", "{0:c}")})
        Me.GridColumn46.Visible = True
        Me.GridColumn46.VisibleIndex = 11
        '
        'GridColumn47
        '
        Me.GridColumn47.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn47.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn47.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn47.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn47.Caption = "Total"
        Me.GridColumn47.DisplayFormat.FormatString = "C"
        Me.GridColumn47.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn47.FieldName = "bk_gross_amt"
        Me.GridColumn47.Name = "GridColumn47"
        Me.GridColumn47.OptionsColumn.AllowEdit = False
        Me.GridColumn47.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn47.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "bk_gross_amt", "{0:c}")})
        Me.GridColumn47.Visible = True
        Me.GridColumn47.VisibleIndex = 12
        '
        'GridColumn48
        '
        Me.GridColumn48.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn48.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn48.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn48.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn48.Caption = "Unpaid"
        Me.GridColumn48.DisplayFormat.FormatString = "C"
        Me.GridColumn48.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn48.FieldName = "bk_amt_outstanding"
        Me.GridColumn48.Name = "GridColumn48"
        Me.GridColumn48.OptionsColumn.AllowEdit = False
        Me.GridColumn48.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn48.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "bk_amt_outstanding", "{0:c}")})
        Me.GridColumn48.Visible = True
        Me.GridColumn48.VisibleIndex = 13
        '
        'GridColumn117
        '
        Me.GridColumn117.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn117.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn117.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn117.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn117.Caption = "Paid"
        Me.GridColumn117.DisplayFormat.FormatString = "C"
        Me.GridColumn117.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn117.FieldName = "bk_paid_amt"
        Me.GridColumn117.Name = "GridColumn117"
        Me.GridColumn117.OptionsColumn.AllowEdit = False
        Me.GridColumn117.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn117.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "bk_paid_amt", "{0:c}")})
        Me.GridColumn117.Visible = True
        Me.GridColumn117.VisibleIndex = 14
        '
        'GridColumn172
        '
        Me.GridColumn172.Caption = "BkDay"
        Me.GridColumn172.FieldName = "bk_day"
        Me.GridColumn172.Name = "GridColumn172"
        '
        'editStatusInv
        '
        Me.editStatusInv.AutoHeight = False
        Me.editStatusInv.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.editStatusInv.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.editStatusInv.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Booking", "", 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Confirmed", "V", 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Cancelled", "C", 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("No Show", "N", 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Provisional", "P", 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Stand By", "S", 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Online", "O", 6)})
        Me.editStatusInv.Name = "editStatusInv"
        Me.editStatusInv.SmallImages = Me.ImageCollection1
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(140, 18)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(26, 13)
        Me.LabelControl2.TabIndex = 86
        Me.LabelControl2.Text = "Show"
        '
        'tabadhocs
        '
        Me.tabadhocs.Controls.Add(Me.lblAdhocsSearch)
        Me.tabadhocs.Controls.Add(Me.PictureEdit5)
        Me.tabadhocs.Controls.Add(Me.PanelControl5)
        Me.tabadhocs.Name = "tabadhocs"
        Me.tabadhocs.Size = New System.Drawing.Size(777, 386)
        Me.tabadhocs.Text = "Adhocs"
        '
        'lblAdhocsSearch
        '
        Me.lblAdhocsSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAdhocsSearch.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.lblAdhocsSearch.Appearance.Options.UseForeColor = True
        Me.lblAdhocsSearch.Location = New System.Drawing.Point(641, 38)
        Me.lblAdhocsSearch.Name = "lblAdhocsSearch"
        Me.lblAdhocsSearch.Size = New System.Drawing.Size(78, 13)
        Me.lblAdhocsSearch.TabIndex = 89
        Me.lblAdhocsSearch.Text = "Search Surname"
        Me.lblAdhocsSearch.Visible = False
        '
        'PictureEdit5
        '
        Me.PictureEdit5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit5.EditValue = CType(resources.GetObject("PictureEdit5.EditValue"), Object)
        Me.PictureEdit5.Location = New System.Drawing.Point(728, 4)
        Me.PictureEdit5.MenuManager = Me.BarManager1
        Me.PictureEdit5.Name = "PictureEdit5"
        Me.PictureEdit5.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
    End Sub


End Class
End Namespace
