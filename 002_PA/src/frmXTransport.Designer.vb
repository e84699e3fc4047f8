Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXTransport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXTransport))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.cmbDropoff = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbDropoffStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chkDropoff = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbPickupStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbPickup = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chkPickup = New DevExpress.XtraEditors.CheckEdit()
        Me.gcPets = New DevExpress.XtraGrid.GridControl()
        Me.viewPets = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.detail = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.pickup = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.editCheckYes = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.editDate = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.GridColumn6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.editTime = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        Me.GridColumn10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.editExNotes = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.dropoff = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridColumn9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barStatus = New DevExpress.XtraBars.Bar()
        Me.ssStatus = New DevExpress.XtraBars.BarStaticItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNext = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.cmbDropoff.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDropoffStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDropoff.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.cmbPickupStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPickup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPickup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcPets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewPets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editCheckYes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editDate.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editExNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Controls.Add(Me.PanelControl3)
        Me.PanelControl1.Controls.Add(Me.gcPets)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(494, 240)
        Me.PanelControl1.TabIndex = 0
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.cmbDropoff)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.cmbDropoffStatus)
        Me.PanelControl2.Controls.Add(Me.chkDropoff)
        Me.PanelControl2.Location = New System.Drawing.Point(5, 61)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(483, 50)
        Me.PanelControl2.TabIndex = 76
        '
        'cmbDropoff
        '
        Me.cmbDropoff.Enabled = False
        Me.cmbDropoff.Location = New System.Drawing.Point(84, 15)
        Me.cmbDropoff.Name = "cmbDropoff"
        Me.cmbDropoff.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDropoff.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbDropoff.Size = New System.Drawing.Size(114, 20)
        Me.cmbDropoff.TabIndex = 10
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(244, 18)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl2.TabIndex = 14
        Me.LabelControl2.Text = "Status"
        '
        'cmbDropoffStatus
        '
        Me.cmbDropoffStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbDropoffStatus.Location = New System.Drawing.Point(281, 15)
        Me.cmbDropoffStatus.Name = "cmbDropoffStatus"
        Me.cmbDropoffStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDropoffStatus.Properties.MaxLength = 50
        Me.cmbDropoffStatus.Size = New System.Drawing.Size(185, 20)
        Me.cmbDropoffStatus.TabIndex = 13
        '
        'chkDropoff
        '
        Me.chkDropoff.Location = New System.Drawing.Point(18, 16)
        Me.chkDropoff.Name = "chkDropoff"
        Me.chkDropoff.Properties.Caption = "Dropoff"
        Me.chkDropoff.Size = New System.Drawing.Size(73, 19)
        Me.chkDropoff.TabIndex = 1
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.LabelControl1)
        Me.PanelControl3.Controls.Add(Me.cmbPickupStatus)
        Me.PanelControl3.Controls.Add(Me.cmbPickup)
        Me.PanelControl3.Controls.Add(Me.chkPickup)
        Me.PanelControl3.Location = New System.Drawing.Point(6, 5)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(483, 50)
        Me.PanelControl3.TabIndex = 75
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(244, 18)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl1.TabIndex = 12
        Me.LabelControl1.Text = "Status"
        '
        'cmbPickupStatus
        '
        Me.cmbPickupStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbPickupStatus.Location = New System.Drawing.Point(281, 15)
        Me.cmbPickupStatus.Name = "cmbPickupStatus"
        Me.cmbPickupStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPickupStatus.Properties.MaxLength = 50
        Me.cmbPickupStatus.Size = New System.Drawing.Size(185, 20)
        Me.cmbPickupStatus.TabIndex = 11
        '
        'cmbPickup
        '
        Me.cmbPickup.Enabled = False
        Me.cmbPickup.Location = New System.Drawing.Point(84, 15)
        Me.cmbPickup.Name = "cmbPickup"
        Me.cmbPickup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPickup.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPickup.Size = New System.Drawing.Size(114, 20)
        Me.cmbPickup.TabIndex = 9
        '
        'chkPickup
        '
        Me.chkPickup.Location = New System.Drawing.Point(18, 16)
        Me.chkPickup.Name = "chkPickup"
        Me.chkPickup.Properties.Caption = "Pickup"
        Me.chkPickup.Size = New System.Drawing.Size(72, 19)
        Me.chkPickup.TabIndex = 0
        '
        'gcPets
        '
        Me.gcPets.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcPets.Location = New System.Drawing.Point(5, 127)
        Me.gcPets.MainView = Me.viewPets
        Me.gcPets.Name = "gcPets"
        Me.gcPets.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.editCheckYes, Me.editDate, Me.editTime, Me.editExNotes})
        Me.gcPets.Size = New System.Drawing.Size(484, 108)
        Me.gcPets.TabIndex = 69
        Me.gcPets.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewPets})
        '
        'viewPets
        '
        Me.viewPets.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.detail, Me.pickup, Me.dropoff})
        Me.viewPets.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.GridColumn18, Me.GridColumn1, Me.GridColumn2, Me.GridColumn4, Me.GridColumn3, Me.GridColumn5, Me.GridColumn6, Me.GridColumn10, Me.GridColumn9, Me.GridColumn7, Me.GridColumn8, Me.GridColumn11})
        Me.viewPets.GridControl = Me.gcPets
        Me.viewPets.Name = "viewPets"
        Me.viewPets.OptionsCustomization.AllowBandMoving = False
        Me.viewPets.OptionsCustomization.AllowColumnMoving = False
        Me.viewPets.OptionsCustomization.AllowFilter = False
        Me.viewPets.OptionsMenu.EnableColumnMenu = False
        Me.viewPets.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewPets.OptionsView.ColumnAutoWidth = False
        Me.viewPets.OptionsView.ShowGroupPanel = False
        Me.viewPets.OptionsView.ShowIndicator = False
        Me.viewPets.OptionsView.ShowPreview = True
        Me.viewPets.PreviewLineCount = 2
        '
        'detail
        '
        Me.detail.Columns.Add(Me.GridColumn18)
        Me.detail.Columns.Add(Me.GridColumn1)
        Me.detail.Columns.Add(Me.GridColumn2)
        Me.detail.Columns.Add(Me.GridColumn4)
        Me.detail.Name = "detail"
        Me.detail.Width = 225
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "pet_no"
        Me.GridColumn18.FieldName = "pet_no"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Name"
        Me.GridColumn1.FieldName = "pet_name"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Animal"
        Me.GridColumn2.FieldName = "spec_desc"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Breed"
        Me.GridColumn4.FieldName = "breed_desc"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Visible = True
        '
        'pickup
        '
        Me.pickup.Caption = "Pickup"
        Me.pickup.Columns.Add(Me.GridColumn3)
        Me.pickup.Columns.Add(Me.GridColumn5)
        Me.pickup.Columns.Add(Me.GridColumn6)
        Me.pickup.Columns.Add(Me.GridColumn10)
        Me.pickup.Name = "pickup"
        Me.pickup.Width = 275
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = " "
        Me.GridColumn3.ColumnEdit = Me.editCheckYes
        Me.GridColumn3.FieldName = "pickup"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn3.Visible = True
        Me.GridColumn3.Width = 50
        '
        'editCheckYes
        '
        Me.editCheckYes.AutoHeight = False
        Me.editCheckYes.DisplayValueChecked = "Yes"
        Me.editCheckYes.Name = "editCheckYes"
        Me.editCheckYes.ValueChecked = "Y"
        Me.editCheckYes.ValueGrayed = "N"
        Me.editCheckYes.ValueUnchecked = ""
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Date"
        Me.GridColumn5.ColumnEdit = Me.editDate
        Me.GridColumn5.DisplayFormat.FormatString = "d"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn5.FieldName = "pickup_date"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        '
        'editDate
        '
        Me.editDate.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.editDate.AutoHeight = False
        Me.editDate.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.editDate.Mask.UseMaskAsDisplayFormat = True
        Me.editDate.Name = "editDate"
        Me.editDate.NullDate = New Date(1970, 1, 1, 0, 0, 0, 0)
        Me.editDate.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Time"
        Me.GridColumn6.ColumnEdit = Me.editTime
        Me.GridColumn6.DisplayFormat.FormatString = "t"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn6.FieldName = "pickup_time"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        '
        'editTime
        '
        Me.editTime.AutoHeight = False
        Me.editTime.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.editTime.Mask.EditMask = "t"
        Me.editTime.Name = "editTime"
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Notes"
        Me.GridColumn10.ColumnEdit = Me.editExNotes
        Me.GridColumn10.FieldName = "pickup_notes"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        '
        'editExNotes
        '
        Me.editExNotes.AutoHeight = False
        Me.editExNotes.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.editExNotes.Name = "editExNotes"
        Me.editExNotes.ShowIcon = False
        '
        'dropoff
        '
        Me.dropoff.Caption = "Dropoff"
        Me.dropoff.Columns.Add(Me.GridColumn9)
        Me.dropoff.Columns.Add(Me.GridColumn7)
        Me.dropoff.Columns.Add(Me.GridColumn8)
        Me.dropoff.Columns.Add(Me.GridColumn11)
        Me.dropoff.Name = "dropoff"
        Me.dropoff.Width = 275
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = " "
        Me.GridColumn9.ColumnEdit = Me.editCheckYes
        Me.GridColumn9.FieldName = "dropoff"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn9.Visible = True
        Me.GridColumn9.Width = 50
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Date"
        Me.GridColumn7.ColumnEdit = Me.editDate
        Me.GridColumn7.DisplayFormat.FormatString = "d"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn7.FieldName = "dropoff_date"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Time"
        Me.GridColumn8.ColumnEdit = Me.editTime
        Me.GridColumn8.DisplayFormat.FormatString = "t"
        Me.GridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn8.FieldName = "dropoff_time"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Notes"
        Me.GridColumn11.ColumnEdit = Me.editExNotes
        Me.GridColumn11.FieldName = "dropoff_notes"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.barStatus})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ssStatus})
        Me.BarManager1.MaxItemId = 2
        '
        'barStatus
        '
        Me.barStatus.BarName = "Custom 2"
        Me.barStatus.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.barStatus.DockCol = 0
        Me.barStatus.DockRow = 0
        Me.barStatus.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.barStatus.FloatLocation = New System.Drawing.Point(1394, 457)
        Me.barStatus.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ssStatus)})
        Me.barStatus.OptionsBar.AllowQuickCustomization = False
        Me.barStatus.OptionsBar.DisableClose = True
        Me.barStatus.OptionsBar.DisableCustomization = True
        Me.barStatus.OptionsBar.DrawDragBorder = False
        Me.barStatus.OptionsBar.UseWholeRow = True
        Me.barStatus.Text = "Custom 2"
        '
        'ssStatus
        '
        Me.ssStatus.Caption = "ssStatus"
        Me.ssStatus.Id = 1
        Me.ssStatus.ItemAppearance.Normal.ForeColor = System.Drawing.Color.Red
        Me.ssStatus.ItemAppearance.Normal.Options.UseForeColor = True
        Me.ssStatus.Name = "ssStatus"
        Me.ssStatus.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(518, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 297)
        Me.barDockControlBottom.Size = New System.Drawing.Size(518, 29)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 297)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(518, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 297)
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(370, 258)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(65, 25)
        Me.btnOK.TabIndex = 52
        Me.btnOK.Text = "Save"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(441, 258)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(65, 25)
        Me.btnCancel.TabIndex = 53
        Me.btnCancel.Text = "Cancel"
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext.Image = CType(resources.GetObject("btnNext.Image"), System.Drawing.Image)
        Me.btnNext.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnNext.Location = New System.Drawing.Point(370, 258)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(65, 25)
        Me.btnNext.TabIndex = 58
        Me.btnNext.Text = "Next"
        '
        'frmXTransport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(518, 326)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(534, 333)
        Me.Name = "frmXTransport"
        Me.Text = "frmXTransport"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.cmbDropoff.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDropoffStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDropoff.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.cmbPickupStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPickup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPickup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcPets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewPets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editCheckYes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editDate.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editExNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcPets As DevExpress.XtraGrid.GridControl
    Friend WithEvents editDate As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents editTime As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
    Friend WithEvents editCheckYes As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents cmbDropoff As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbPickup As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chkDropoff As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPickup As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barStatus As DevExpress.XtraBars.Bar
    Friend WithEvents ssStatus As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents btnNext As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents viewPets As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents editExNotes As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents detail As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents pickup As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents dropoff As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbDropoffStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbPickupStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
End Class
End Namespace
