Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXRunCount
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
        Me.components = New System.ComponentModel.Container
        Dim editRuns As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXRunCount))
        Me.sfMain = New DevExpress.XtraEditors.GroupControl
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.gcRun = New DevExpress.XtraGrid.GridControl
        Me.viewRun = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.txtEndTime = New DevExpress.XtraEditors.TextEdit
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barStatus = New DevExpress.XtraBars.Bar
        Me.ssLastDay = New DevExpress.XtraBars.BarStaticItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.txtStartTime = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.lstPet = New DevExpress.XtraEditors.ListBoxControl
        Me.txtDays = New DevExpress.XtraEditors.TextEdit
        Me.txtEndDate = New DevExpress.XtraEditors.TextEdit
        Me.txtStartDate = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton
        Me.btnBack = New DevExpress.XtraEditors.SimpleButton
        Me.btnNext = New DevExpress.XtraEditors.SimpleButton
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        editRuns = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
        CType(editRuns, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfMain.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.gcRun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewRun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtEndTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstPet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDays.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEndDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStartDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'editRuns
        '
        editRuns.AutoHeight = False
        editRuns.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        editRuns.DisplayFormat.FormatString = "n0"
        editRuns.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        editRuns.IsFloatValue = False
        editRuns.Mask.EditMask = "n0"
        editRuns.Name = "editRuns"
        '
        'sfMain
        '
        Me.sfMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.sfMain.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfMain.AppearanceCaption.Options.UseFont = True
        Me.sfMain.Controls.Add(Me.PanelControl2)
        Me.sfMain.Controls.Add(Me.PanelControl1)
        Me.sfMain.Location = New System.Drawing.Point(12, 12)
        Me.sfMain.Name = "sfMain"
        Me.sfMain.Size = New System.Drawing.Size(613, 236)
        Me.sfMain.TabIndex = 1
        Me.sfMain.Text = "Boarding"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.LabelControl4)
        Me.PanelControl2.Controls.Add(Me.gcRun)
        Me.PanelControl2.Location = New System.Drawing.Point(397, 24)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(211, 207)
        Me.PanelControl2.TabIndex = 49
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Location = New System.Drawing.Point(13, 10)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(185, 25)
        Me.LabelControl4.TabIndex = 49
        Me.LabelControl4.Text = "Click in 'Runs' column to enter number"
        '
        'gcRun
        '
        Me.gcRun.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gcRun.Location = New System.Drawing.Point(5, 47)
        Me.gcRun.MainView = Me.viewRun
        Me.gcRun.Name = "gcRun"
        Me.gcRun.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {editRuns})
        Me.gcRun.Size = New System.Drawing.Size(201, 155)
        Me.gcRun.TabIndex = 48
        Me.gcRun.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewRun})
        '
        'viewRun
        '
        Me.viewRun.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn7, Me.GridColumn8, Me.GridColumn10})
        Me.viewRun.GridControl = Me.gcRun
        Me.viewRun.Name = "viewRun"
        Me.viewRun.OptionsCustomization.AllowFilter = False
        Me.viewRun.OptionsMenu.EnableColumnMenu = False
        Me.viewRun.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewRun.OptionsView.ColumnAutoWidth = False
        Me.viewRun.OptionsView.ShowGroupPanel = False
        Me.viewRun.OptionsView.ShowIndicator = False
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Animal"
        Me.GridColumn7.FieldName = "spec_desc"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 0
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "Runs"
        Me.GridColumn8.ColumnEdit = editRuns
        Me.GridColumn8.FieldName = "runs"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 1
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Spec ID"
        Me.GridColumn10.FieldName = "spec_no"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.ShowInCustomizationForm = False
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.txtEndTime)
        Me.PanelControl1.Controls.Add(Me.txtStartTime)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.lstPet)
        Me.PanelControl1.Controls.Add(Me.txtDays)
        Me.PanelControl1.Controls.Add(Me.txtEndDate)
        Me.PanelControl1.Controls.Add(Me.txtStartDate)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(5, 24)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(386, 207)
        Me.PanelControl1.TabIndex = 48
        '
        'txtEndTime
        '
        Me.txtEndTime.Location = New System.Drawing.Point(169, 44)
        Me.txtEndTime.MenuManager = Me.BarManager1
        Me.txtEndTime.Name = "txtEndTime"
        Me.txtEndTime.Properties.Mask.EditMask = "t"
        Me.txtEndTime.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.txtEndTime.Properties.ReadOnly = True
        Me.txtEndTime.Size = New System.Drawing.Size(64, 20)
        Me.txtEndTime.TabIndex = 24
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ssLastDay})
        Me.BarManager1.MaxItemId = 14
        '
        'barStatus
        '
        Me.barStatus.BarName = "barStatus"
        Me.barStatus.DockCol = 0
        Me.barStatus.DockRow = 0
        Me.barStatus.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.barStatus.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ssLastDay)})
        Me.barStatus.OptionsBar.AllowQuickCustomization = False
        Me.barStatus.OptionsBar.DisableClose = True
        Me.barStatus.OptionsBar.DisableCustomization = True
        Me.barStatus.OptionsBar.DrawDragBorder = False
        Me.barStatus.OptionsBar.UseWholeRow = True
        Me.barStatus.Text = "barStatus"
        Me.barStatus.Visible = False
        '
        'ssLastDay
        '
        Me.ssLastDay.AutoSize = DevExpress.XtraBars.BarStaticItemSize.None
        Me.ssLastDay.Caption = "Leaves before 00:00"
        Me.ssLastDay.Id = 4
        Me.ssLastDay.Name = "ssLastDay"
        Me.ssLastDay.TextAlignment = System.Drawing.StringAlignment.Near
        Me.ssLastDay.Width = 150
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(639, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 298)
        Me.barDockControlBottom.Size = New System.Drawing.Size(639, 29)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 298)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(639, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 298)
        '
        'txtStartTime
        '
        Me.txtStartTime.Location = New System.Drawing.Point(169, 19)
        Me.txtStartTime.MenuManager = Me.BarManager1
        Me.txtStartTime.Name = "txtStartTime"
        Me.txtStartTime.Properties.Mask.EditMask = "t"
        Me.txtStartTime.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.txtStartTime.Properties.ReadOnly = True
        Me.txtStartTime.Size = New System.Drawing.Size(64, 20)
        Me.txtStartTime.TabIndex = 23
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(26, 93)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(21, 13)
        Me.LabelControl5.TabIndex = 22
        Me.LabelControl5.Text = "Pets"
        '
        'lstPet
        '
        Me.lstPet.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lstPet.Location = New System.Drawing.Point(53, 93)
        Me.lstPet.Name = "lstPet"
        Me.lstPet.Size = New System.Drawing.Size(317, 97)
        Me.lstPet.TabIndex = 21
        '
        'txtDays
        '
        Me.txtDays.Location = New System.Drawing.Point(321, 19)
        Me.txtDays.MenuManager = Me.BarManager1
        Me.txtDays.Name = "txtDays"
        Me.txtDays.Properties.ReadOnly = True
        Me.txtDays.Size = New System.Drawing.Size(49, 20)
        Me.txtDays.TabIndex = 20
        '
        'txtEndDate
        '
        Me.txtEndDate.Location = New System.Drawing.Point(53, 44)
        Me.txtEndDate.MenuManager = Me.BarManager1
        Me.txtEndDate.Name = "txtEndDate"
        Me.txtEndDate.Properties.ReadOnly = True
        Me.txtEndDate.Size = New System.Drawing.Size(110, 20)
        Me.txtEndDate.TabIndex = 19
        '
        'txtStartDate
        '
        Me.txtStartDate.Location = New System.Drawing.Point(53, 19)
        Me.txtStartDate.MenuManager = Me.BarManager1
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.Properties.ReadOnly = True
        Me.txtStartDate.Size = New System.Drawing.Size(110, 20)
        Me.txtStartDate.TabIndex = 18
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(291, 22)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl3.TabIndex = 17
        Me.LabelControl3.Text = "Days"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(10, 47)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl2.TabIndex = 16
        Me.LabelControl2.Text = "Leaving"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(10, 22)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl1.TabIndex = 15
        Me.LabelControl1.Text = "Arriving"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(489, 254)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(65, 25)
        Me.btnSave.TabIndex = 36
        Me.btnSave.Text = "Save"
        Me.btnSave.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(560, 254)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(65, 25)
        Me.btnCancel.TabIndex = 37
        Me.btnCancel.Text = "Cancel"
        '
        'btnBack
        '
        Me.btnBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBack.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnBack.Image = CType(resources.GetObject("btnBack.Image"), System.Drawing.Image)
        Me.btnBack.Location = New System.Drawing.Point(418, 254)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(65, 25)
        Me.btnBack.TabIndex = 35
        Me.btnBack.Text = "Back"
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext.Image = CType(resources.GetObject("btnNext.Image"), System.Drawing.Image)
        Me.btnNext.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnNext.Location = New System.Drawing.Point(489, 254)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(65, 25)
        Me.btnNext.TabIndex = 42
        Me.btnNext.Text = "Next"
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Pet"
        Me.GridColumn1.FieldName = "pet_name"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Breed"
        Me.GridColumn2.FieldName = "breed_desc"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Arriving"
        Me.GridColumn4.DisplayFormat.FormatString = "d"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn4.FieldName = "arriving"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Leaving"
        Me.GridColumn5.DisplayFormat.FormatString = "d"
        Me.GridColumn5.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn5.FieldName = "leaving"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 3
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.ForeColor = System.Drawing.Color.Red
        Me.GridColumn6.AppearanceCell.Options.UseForeColor = True
        Me.GridColumn6.Caption = "Warning"
        Me.GridColumn6.FieldName = "pet_warning"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 4
        '
        'frmXRunCount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(639, 327)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.sfMain)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(655, 365)
        Me.Name = "frmXRunCount"
        Me.Text = "frmXRunCount"
        CType(editRuns, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfMain.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.gcRun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewRun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.txtEndTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstPet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDays.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEndDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtStartDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents sfMain As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBack As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barStatus As DevExpress.XtraBars.Bar
    Friend WithEvents ssLastDay As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnNext As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents gcRun As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewRun As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtDays As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEndDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtStartDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lstPet As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEndTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtStartTime As DevExpress.XtraEditors.TextEdit
End Class
End Namespace
