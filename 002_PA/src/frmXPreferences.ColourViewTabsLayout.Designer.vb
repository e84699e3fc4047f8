Namespace PA
Partial Class frmXPreferences
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.GridColumn2.VisibleIndex = 0
        Me.GridColumn2.Width = 80
        Me.editHCEProgress.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.editHCEProgress.LookAndFeel.UseDefaultLookAndFeel = False
        Me.editHCEProgress.Name = "editHCEProgress"
        Me.editHCEProgress.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Broken
        Me.editHCEProgress.ReadOnly = True
        Me.editHCEProgress.ShowTitle = True
        Me.colBgHCEOccEnd.EditValue = System.Drawing.Color.Empty
        Me.colBgHCEOccEnd.Location = New System.Drawing.Point(86, 80)
        Me.colBgHCEOccEnd.Name = "colBgHCEOccEnd"
        Me.colBgHCEOccEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colBgHCEOccEnd.Size = New System.Drawing.Size(46, 20)
        Me.colBgHCEOccEnd.TabIndex = 68
        Me.lblHCEFree.Appearance.Options.UseTextOptions = True
        Me.lblHCEFree.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblHCEFree.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblHCEFree.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblHCEFree.Location = New System.Drawing.Point(291, 29)
        Me.lblHCEFree.Name = "lblHCEFree"
        Me.lblHCEFree.Size = New System.Drawing.Size(80, 17)
        Me.lblHCEFree.TabIndex = 71
        Me.lblHCEFree.Text = "Example"
        Me.colBgHCEFree.EditValue = System.Drawing.Color.Empty
        Me.colBgHCEFree.Location = New System.Drawing.Point(86, 28)
        Me.colBgHCEFree.Name = "colBgHCEFree"
        Me.colBgHCEFree.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colBgHCEFree.Size = New System.Drawing.Size(46, 20)
        Me.colBgHCEFree.TabIndex = 66
        Me.LabelControl186.Location = New System.Drawing.Point(37, 32)
        Me.LabelControl186.Name = "LabelControl186"
        Me.LabelControl186.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl186.TabIndex = 69
        Me.LabelControl186.Text = "Available"
        Me.LabelControl187.Location = New System.Drawing.Point(36, 58)
        Me.LabelControl187.Name = "LabelControl187"
        Me.LabelControl187.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl187.TabIndex = 70
        Me.LabelControl187.Text = "Occupied"
        Me.colBgHCEOccStart.EditValue = System.Drawing.Color.Empty
        Me.colBgHCEOccStart.Location = New System.Drawing.Point(86, 54)
        Me.colBgHCEOccStart.Name = "colBgHCEOccStart"
        Me.colBgHCEOccStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colBgHCEOccStart.Size = New System.Drawing.Size(46, 20)
        Me.colBgHCEOccStart.TabIndex = 67
        Me.chkHorizLines.Location = New System.Drawing.Point(329, 295)
        Me.chkHorizLines.Name = "chkHorizLines"
        Me.chkHorizLines.Properties.Caption = "Horizontal Lines"
        Me.chkHorizLines.Size = New System.Drawing.Size(105, 19)
        Me.chkHorizLines.TabIndex = 66
        Me.LabelControl49.Location = New System.Drawing.Point(178, 103)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(58, 13)
        Me.LabelControl49.TabIndex = 65
        Me.LabelControl49.Text = "(end colour)"
        Me.LabelControl45.Location = New System.Drawing.Point(178, 77)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl45.TabIndex = 64
        Me.LabelControl45.Text = "(start colour)"
        Me.gcOccupied.Location = New System.Drawing.Point(330, 75)
        Me.gcOccupied.MainView = Me.viewOccupied
        Me.gcOccupied.Name = "gcOccupied"
        Me.gcOccupied.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.editProgress})
        Me.gcOccupied.Size = New System.Drawing.Size(80, 63)
        Me.gcOccupied.TabIndex = 63
        Me.gcOccupied.TabStop = False
        Me.gcOccupied.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewOccupied})
        Me.viewOccupied.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1})
        Me.viewOccupied.GridControl = Me.gcOccupied
        Me.viewOccupied.Name = "viewOccupied"
        Me.viewOccupied.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.viewOccupied.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.viewOccupied.OptionsBehavior.AllowPartialRedrawOnScrolling = False
        Me.viewOccupied.OptionsBehavior.Editable = False
        Me.viewOccupied.OptionsView.ColumnAutoWidth = False
        Me.viewOccupied.OptionsView.ShowColumnHeaders = False
        Me.viewOccupied.OptionsView.ShowDetailButtons = False
        Me.viewOccupied.OptionsView.ShowGroupExpandCollapseButtons = False
        Me.viewOccupied.OptionsView.ShowGroupPanel = False
        Me.viewOccupied.OptionsView.ShowIndicator = False
        Me.viewOccupied.OptionsView.ShowPreviewRowLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn1.Caption = "GridColumn1"
        Me.GridColumn1.ColumnEdit = Me.editProgress
        Me.GridColumn1.FieldName = "col"
        Me.GridColumn1.MinWidth = 80
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowFocus = False
        Me.GridColumn1.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn1.OptionsColumn.AllowIncrementalSearch = False
        Me.GridColumn1.OptionsColumn.AllowSize = False
        Me.GridColumn1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn1.OptionsColumn.ReadOnly = True
        Me.GridColumn1.OptionsColumn.ShowCaption = False
        Me.GridColumn1.OptionsColumn.ShowInCustomizationForm = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 80
        Me.editProgress.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.editProgress.LookAndFeel.UseDefaultLookAndFeel = False
        Me.editProgress.Name = "editProgress"
        Me.editProgress.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Broken
        Me.editProgress.ReadOnly = True
        Me.editProgress.ShowTitle = True
        Me.colBgOccEnd.EditValue = System.Drawing.Color.Empty
        Me.colBgOccEnd.Location = New System.Drawing.Point(126, 98)
        Me.colBgOccEnd.Name = "colBgOccEnd"
        Me.colBgOccEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colBgOccEnd.Size = New System.Drawing.Size(46, 20)
        Me.colBgOccEnd.TabIndex = 3
        Me.lblFree.Appearance.Options.UseTextOptions = True
        Me.lblFree.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblFree.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFree.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblFree.Location = New System.Drawing.Point(331, 47)
        Me.lblFree.Name = "lblFree"
        Me.lblFree.Size = New System.Drawing.Size(80, 17)
        Me.lblFree.TabIndex = 56
        Me.lblFree.Text = "Example"
        Me.colBgFree.EditValue = System.Drawing.Color.Empty
        Me.colBgFree.Location = New System.Drawing.Point(126, 46)
        Me.colBgFree.Name = "colBgFree"
        Me.colBgFree.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colBgFree.Size = New System.Drawing.Size(46, 20)
        Me.colBgFree.TabIndex = 1
        Me.LabelControl77.Location = New System.Drawing.Point(77, 50)
        Me.LabelControl77.Name = "LabelControl77"
        Me.LabelControl77.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl77.TabIndex = 53
        Me.LabelControl77.Text = "Available"
        Me.LabelControl78.Location = New System.Drawing.Point(76, 76)
        Me.LabelControl78.Name = "LabelControl78"
        Me.LabelControl78.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl78.TabIndex = 55
        Me.LabelControl78.Text = "Occupied"
        Me.colBgOccStart.EditValue = System.Drawing.Color.Empty
        Me.colBgOccStart.Location = New System.Drawing.Point(126, 72)
        Me.colBgOccStart.Name = "colBgOccStart"
        Me.colBgOccStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colBgOccStart.Size = New System.Drawing.Size(46, 20)
        Me.colBgOccStart.TabIndex = 2
        Me.checkin.Controls.Add(Me.colBgCheck)
        Me.checkin.Controls.Add(Me.LabelControl75)
        Me.checkin.Name = "checkin"
        Me.checkin.Size = New System.Drawing.Size(446, 331)
        Me.checkin.Text = "Check In/Out"
        Me.colBgCheck.EditValue = System.Drawing.Color.Empty
        Me.colBgCheck.Location = New System.Drawing.Point(126, 46)
        Me.colBgCheck.Name = "colBgCheck"
        Me.colBgCheck.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colBgCheck.Size = New System.Drawing.Size(46, 20)
        Me.colBgCheck.TabIndex = 54
        Me.LabelControl75.Location = New System.Drawing.Point(44, 50)
        Me.LabelControl75.Name = "LabelControl75"
        Me.LabelControl75.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl75.TabIndex = 55
        Me.LabelControl75.Text = "Checked In/Out"
        Me.runallocation.Controls.Add(Me.lblThisBooking)
        Me.runallocation.Controls.Add(Me.lblThisPet)
        Me.runallocation.Controls.Add(Me.lblIsolated)
        Me.runallocation.Controls.Add(Me.lblFull)
        Me.runallocation.Controls.Add(Me.lblOccupied)
        Me.runallocation.Controls.Add(Me.lblEmpty)
        Me.runallocation.Controls.Add(Me.colBgThisPet)
        Me.runallocation.Controls.Add(Me.LabelControl89)
        Me.runallocation.Controls.Add(Me.LabelControl90)
        Me.runallocation.Controls.Add(Me.LabelControl91)
        Me.runallocation.Controls.Add(Me.colFgEmpty)
        Me.runallocation.Controls.Add(Me.LabelControl92)
        Me.runallocation.Controls.Add(Me.LabelControl93)
        Me.runallocation.Controls.Add(Me.LabelControl94)
        Me.runallocation.Controls.Add(Me.LabelControl95)
        Me.runallocation.Controls.Add(Me.LabelControl96)
        Me.runallocation.Controls.Add(Me.colBgEmpty)
        Me.runallocation.Controls.Add(Me.colBgThisBooking)
        Me.runallocation.Controls.Add(Me.colFgOccupied)
        Me.runallocation.Controls.Add(Me.colFgThisBooking)
        Me.runallocation.Controls.Add(Me.colBgOccupied)
        Me.runallocation.Controls.Add(Me.colFgFull)
        Me.runallocation.Controls.Add(Me.colFgThisPet)
        Me.runallocation.Controls.Add(Me.colBgFull)
        Me.runallocation.Controls.Add(Me.colBgIsolated)
        Me.runallocation.Controls.Add(Me.colFgIsolated)
        Me.runallocation.Name = "runallocation"
        Me.runallocation.Size = New System.Drawing.Size(446, 331)
        Me.runallocation.Text = "Run Allocation"
        Me.lblThisBooking.Appearance.Options.UseTextOptions = True
        Me.lblThisBooking.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblThisBooking.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblThisBooking.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblThisBooking.Location = New System.Drawing.Point(331, 178)
        Me.lblThisBooking.Name = "lblThisBooking"
        Me.lblThisBooking.Size = New System.Drawing.Size(80, 17)
        Me.lblThisBooking.TabIndex = 55
        Me.lblThisBooking.Text = "Example"
        Me.lblThisPet.Appearance.Options.UseTextOptions = True
        Me.lblThisPet.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblThisPet.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblThisPet.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblThisPet.Location = New System.Drawing.Point(331, 151)
        Me.lblThisPet.Name = "lblThisPet"
        Me.lblThisPet.Size = New System.Drawing.Size(80, 17)
        Me.lblThisPet.TabIndex = 54
        Me.lblThisPet.Text = "Example"
        Me.lblIsolated.Appearance.Options.UseTextOptions = True
        Me.lblIsolated.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblIsolated.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblIsolated.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblIsolated.Location = New System.Drawing.Point(331, 126)
        Me.lblIsolated.Name = "lblIsolated"
        Me.lblIsolated.Size = New System.Drawing.Size(80, 17)
        Me.lblIsolated.TabIndex = 53
        Me.lblIsolated.Text = "Example"
        Me.lblFull.Appearance.Options.UseTextOptions = True
        Me.lblFull.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblFull.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFull.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblFull.Location = New System.Drawing.Point(331, 101)
        Me.lblFull.Name = "lblFull"
        Me.lblFull.Size = New System.Drawing.Size(80, 17)
        Me.lblFull.TabIndex = 52
        Me.lblFull.Text = "Example"
        Me.lblOccupied.Appearance.Options.UseTextOptions = True
        Me.lblOccupied.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblOccupied.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblOccupied.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblOccupied.Location = New System.Drawing.Point(331, 74)
        Me.lblOccupied.Name = "lblOccupied"
        Me.lblOccupied.Size = New System.Drawing.Size(80, 17)
        Me.lblOccupied.TabIndex = 51
        Me.lblOccupied.Text = "Example"
        Me.lblEmpty.Appearance.Options.UseTextOptions = True
        Me.lblEmpty.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblEmpty.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblEmpty.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblEmpty.Location = New System.Drawing.Point(331, 47)
        Me.lblEmpty.Name = "lblEmpty"
        Me.lblEmpty.Size = New System.Drawing.Size(80, 17)
        Me.lblEmpty.TabIndex = 50
        Me.lblEmpty.Text = "Example"
        Me.colBgThisPet.EditValue = System.Drawing.Color.Empty
        Me.colBgThisPet.Location = New System.Drawing.Point(227, 150)
        Me.colBgThisPet.Name = "colBgThisPet"
        Me.colBgThisPet.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colBgThisPet.Size = New System.Drawing.Size(46, 20)
        Me.colBgThisPet.TabIndex = 10
        Me.LabelControl89.Location = New System.Drawing.Point(61, 180)
        Me.LabelControl89.Name = "LabelControl89"
        Me.LabelControl89.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl89.TabIndex = 49
        Me.LabelControl89.Text = "This Booking"
        Me.LabelControl90.Location = New System.Drawing.Point(126, 27)
        Me.LabelControl90.Name = "LabelControl90"
        Me.LabelControl90.Size = New System.Drawing.Size(56, 13)
        Me.LabelControl90.TabIndex = 30
        Me.LabelControl90.Text = "Foreground"
        Me.LabelControl91.Location = New System.Drawing.Point(82, 153)
        Me.LabelControl91.Name = "LabelControl91"
        Me.LabelControl91.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl91.TabIndex = 48
        Me.LabelControl91.Text = "This Pet"
        Me.colFgEmpty.EditValue = System.Drawing.Color.Empty
        Me.colFgEmpty.Location = New System.Drawing.Point(126, 46)
        Me.colFgEmpty.Name = "colFgEmpty"
        Me.colFgEmpty.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colFgEmpty.Size = New System.Drawing.Size(46, 20)
        Me.colFgEmpty.TabIndex = 1
        Me.LabelControl92.Location = New System.Drawing.Point(81, 128)
        Me.LabelControl92.Name = "LabelControl92"
        Me.LabelControl92.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl92.TabIndex = 47
        Me.LabelControl92.Text = "Isolated"
        Me.LabelControl93.Location = New System.Drawing.Point(90, 49)
        Me.LabelControl93.Name = "LabelControl93"
        Me.LabelControl93.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl93.TabIndex = 32
        Me.LabelControl93.Text = "Empty"
        Me.LabelControl94.Location = New System.Drawing.Point(104, 103)
        Me.LabelControl94.Name = "LabelControl94"
        Me.LabelControl94.Size = New System.Drawing.Size(16, 13)
        Me.LabelControl94.TabIndex = 46
        Me.LabelControl94.Text = "Full"
        Me.LabelControl95.Location = New System.Drawing.Point(227, 27)
        Me.LabelControl95.Name = "LabelControl95"
        Me.LabelControl95.Size = New System.Drawing.Size(56, 13)
        Me.LabelControl95.TabIndex = 33
        Me.LabelControl95.Text = "Background"
        Me.LabelControl96.Location = New System.Drawing.Point(76, 76)
        Me.LabelControl96.Name = "LabelControl96"
        Me.LabelControl96.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl96.TabIndex = 45
        Me.LabelControl96.Text = "Occupied"
        Me.colBgEmpty.EditValue = System.Drawing.Color.Empty
        Me.colBgEmpty.Location = New System.Drawing.Point(227, 46)
        Me.colBgEmpty.Name = "colBgEmpty"
        Me.colBgEmpty.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colBgEmpty.Size = New System.Drawing.Size(46, 20)
        Me.colBgEmpty.TabIndex = 2
        Me.colBgThisBooking.EditValue = System.Drawing.Color.Empty
        Me.colBgThisBooking.Location = New System.Drawing.Point(227, 177)
        Me.colBgThisBooking.Name = "colBgThisBooking"
        Me.colBgThisBooking.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colBgThisBooking.Size = New System.Drawing.Size(46, 20)
        Me.colBgThisBooking.TabIndex = 12
        Me.colFgOccupied.EditValue = System.Drawing.Color.Empty
        Me.colFgOccupied.Location = New System.Drawing.Point(126, 72)
        Me.colFgOccupied.Name = "colFgOccupied"
        Me.colFgOccupied.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colFgOccupied.Size = New System.Drawing.Size(46, 20)
        Me.colFgOccupied.TabIndex = 3
        Me.colFgThisBooking.EditValue = System.Drawing.Color.Empty
        Me.colFgThisBooking.Location = New System.Drawing.Point(126, 176)
        Me.colFgThisBooking.Name = "colFgThisBooking"
        Me.colFgThisBooking.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colFgThisBooking.Size = New System.Drawing.Size(46, 20)
        Me.colFgThisBooking.TabIndex = 11
        Me.colBgOccupied.EditValue = System.Drawing.Color.Empty
        Me.colBgOccupied.Location = New System.Drawing.Point(227, 72)
        Me.colBgOccupied.Name = "colBgOccupied"
        Me.colBgOccupied.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colBgOccupied.Size = New System.Drawing.Size(46, 20)
        Me.colBgOccupied.TabIndex = 4
        Me.colFgFull.EditValue = System.Drawing.Color.Empty
        Me.colFgFull.Location = New System.Drawing.Point(126, 98)
        Me.colFgFull.Name = "colFgFull"
        Me.colFgFull.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colFgFull.Size = New System.Drawing.Size(46, 20)
        Me.colFgFull.TabIndex = 5
        Me.colFgThisPet.EditValue = System.Drawing.Color.Empty
        Me.colFgThisPet.Location = New System.Drawing.Point(126, 150)
        Me.colFgThisPet.Name = "colFgThisPet"
        Me.colFgThisPet.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colFgThisPet.Size = New System.Drawing.Size(46, 20)
        Me.colFgThisPet.TabIndex = 9
        Me.colBgFull.EditValue = System.Drawing.Color.Empty
        Me.colBgFull.Location = New System.Drawing.Point(227, 99)
        Me.colBgFull.Name = "colBgFull"
        Me.colBgFull.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colBgFull.Size = New System.Drawing.Size(46, 20)
        Me.colBgFull.TabIndex = 6
        Me.colBgIsolated.EditValue = System.Drawing.Color.Empty
        Me.colBgIsolated.Location = New System.Drawing.Point(227, 126)
        Me.colBgIsolated.Name = "colBgIsolated"
        Me.colBgIsolated.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colBgIsolated.Size = New System.Drawing.Size(46, 20)
        Me.colBgIsolated.TabIndex = 8
        Me.colFgIsolated.EditValue = System.Drawing.Color.Empty
        Me.colFgIsolated.Location = New System.Drawing.Point(126, 124)
        Me.colFgIsolated.Name = "colFgIsolated"
        Me.colFgIsolated.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colFgIsolated.Size = New System.Drawing.Size(46, 20)
        Me.colFgIsolated.TabIndex = 7
        Me.dailyview.Controls.Add(Me.lblClosed)
        Me.dailyview.Controls.Add(Me.LabelControl134)
        Me.dailyview.Controls.Add(Me.colBgClosed)
        Me.dailyview.Controls.Add(Me.colFgClosed)
        Me.dailyview.Controls.Add(Me.lblUnknown)
        Me.dailyview.Controls.Add(Me.LabelControl128)
        Me.dailyview.Controls.Add(Me.colBgUnknown)
        Me.dailyview.Controls.Add(Me.colFgUnknown)
        Me.dailyview.Controls.Add(Me.GroupControl1)
        Me.dailyview.Controls.Add(Me.lblIsolate)
        Me.dailyview.Controls.Add(Me.lblFemaleInSeason)
        Me.dailyview.Controls.Add(Me.lblFemaleSpey)
        Me.dailyview.Controls.Add(Me.lblFemale)
        Me.dailyview.Controls.Add(Me.lblMaleNeut)
        Me.dailyview.Controls.Add(Me.lblMale)
        Me.dailyview.Controls.Add(Me.colBgFemaleInSeason)
        Me.dailyview.Controls.Add(Me.LabelControl41)
        Me.dailyview.Controls.Add(Me.LabelControl36)
        Me.dailyview.Controls.Add(Me.LabelControl38)
        Me.dailyview.Controls.Add(Me.colFgMale)
        Me.dailyview.Controls.Add(Me.LabelControl37)
        Me.dailyview.Controls.Add(Me.LabelControl23)
        Me.dailyview.Controls.Add(Me.LabelControl32)
        Me.dailyview.Controls.Add(Me.LabelControl29)
        Me.dailyview.Controls.Add(Me.LabelControl31)
        Me.dailyview.Controls.Add(Me.colBgMale)
        Me.dailyview.Controls.Add(Me.colBgIsolate)
        Me.dailyview.Controls.Add(Me.colFgMaleNeut)
        Me.dailyview.Controls.Add(Me.colFgIsolate)
        Me.dailyview.Controls.Add(Me.colBgMaleNeut)
        Me.dailyview.Controls.Add(Me.colFgFemale)
        Me.dailyview.Controls.Add(Me.colFgFemaleInSeason)
        Me.dailyview.Controls.Add(Me.colBgFemale)
        Me.dailyview.Controls.Add(Me.colBgFemaleSpey)
        Me.dailyview.Controls.Add(Me.colFgFemaleSpey)
        Me.dailyview.Name = "dailyview"
        Me.dailyview.Size = New System.Drawing.Size(446, 331)
        Me.dailyview.Text = "Run View"
        Me.lblClosed.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblClosed.Appearance.Options.UseFont = True
        Me.lblClosed.Appearance.Options.UseTextOptions = True
        Me.lblClosed.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblClosed.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblClosed.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblClosed.Location = New System.Drawing.Point(331, 230)
        Me.lblClosed.Name = "lblClosed"
        Me.lblClosed.Size = New System.Drawing.Size(80, 17)
        Me.lblClosed.TabIndex = 44
        Me.lblClosed.Text = "CLOSED"
        Me.LabelControl134.Location = New System.Drawing.Point(81, 233)
        Me.LabelControl134.Name = "LabelControl134"
        Me.LabelControl134.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl134.TabIndex = 43
        Me.LabelControl134.Text = "CLOSED"
        Me.colBgClosed.EditValue = System.Drawing.Color.Empty
        Me.colBgClosed.Location = New System.Drawing.Point(227, 229)
        Me.colBgClosed.Name = "colBgClosed"
        Me.colBgClosed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colBgClosed.Size = New System.Drawing.Size(46, 20)
        Me.colBgClosed.TabIndex = 42
        Me.colFgClosed.EditValue = System.Drawing.Color.Empty
        Me.colFgClosed.Location = New System.Drawing.Point(126, 228)
        Me.colFgClosed.Name = "colFgClosed"
        Me.colFgClosed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colFgClosed.Size = New System.Drawing.Size(46, 20)
        Me.colFgClosed.TabIndex = 41
        Me.lblUnknown.Appearance.Options.UseTextOptions = True
        Me.lblUnknown.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblUnknown.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblUnknown.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblUnknown.Location = New System.Drawing.Point(331, 204)
        Me.lblUnknown.Name = "lblUnknown"
        Me.lblUnknown.Size = New System.Drawing.Size(80, 17)
        Me.lblUnknown.TabIndex = 40
        Me.lblUnknown.Text = "Example"
        Me.LabelControl128.Location = New System.Drawing.Point(76, 207)
        Me.LabelControl128.Name = "LabelControl128"
        Me.LabelControl128.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl128.TabIndex = 39
        Me.LabelControl128.Text = "Unknown"
        Me.colBgUnknown.EditValue = System.Drawing.Color.Empty
        Me.colBgUnknown.Location = New System.Drawing.Point(227, 203)
        Me.colBgUnknown.Name = "colBgUnknown"
        Me.colBgUnknown.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colBgUnknown.Size = New System.Drawing.Size(46, 20)
        Me.colBgUnknown.TabIndex = 38
        Me.colFgUnknown.EditValue = System.Drawing.Color.Empty
        Me.colFgUnknown.Location = New System.Drawing.Point(126, 202)
        Me.colFgUnknown.Name = "colFgUnknown"
        Me.colFgUnknown.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colFgUnknown.Size = New System.Drawing.Size(46, 20)
        Me.colFgUnknown.TabIndex = 37
        Me.GroupControl1.Controls.Add(Me.colEvenRow)
        Me.GroupControl1.Controls.Add(Me.colGridLines)
        Me.GroupControl1.Controls.Add(Me.LabelControl114)
        Me.GroupControl1.Controls.Add(Me.LabelControl113)
        Me.GroupControl1.Controls.Add(Me.colOddRow)
        Me.GroupControl1.Controls.Add(Me.LabelControl112)
        Me.GroupControl1.Location = New System.Drawing.Point(24, 265)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(387, 55)
        Me.GroupControl1.TabIndex = 36
        Me.GroupControl1.Text = "Grid"
        Me.colEvenRow.EditValue = System.Drawing.Color.Empty
        Me.colEvenRow.Location = New System.Drawing.Point(66, 28)
        Me.colEvenRow.Name = "colEvenRow"
        Me.colEvenRow.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colEvenRow.Size = New System.Drawing.Size(46, 20)
        Me.colEvenRow.TabIndex = 34
        Me.colGridLines.EditValue = System.Drawing.Color.Empty
        Me.colGridLines.Location = New System.Drawing.Point(307, 28)
        Me.colGridLines.Name = "colGridLines"
        Me.colGridLines.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colGridLines.Size = New System.Drawing.Size(46, 20)
        Me.colGridLines.TabIndex = 35
        Me.LabelControl114.Location = New System.Drawing.Point(260, 30)
        Me.LabelControl114.Name = "LabelControl114"
        Me.LabelControl114.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl114.TabIndex = 32
        Me.LabelControl114.Text = "Gridlines"
        Me.LabelControl113.Location = New System.Drawing.Point(15, 30)
        Me.LabelControl113.Name = "LabelControl113"
        Me.LabelControl113.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl113.TabIndex = 31
        Me.LabelControl113.Text = "Even row"
        Me.colOddRow.EditValue = System.Drawing.Color.Empty
        Me.colOddRow.Location = New System.Drawing.Point(188, 28)
        Me.colOddRow.Name = "colOddRow"
        Me.colOddRow.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colOddRow.Size = New System.Drawing.Size(46, 20)
        Me.colOddRow.TabIndex = 33
        Me.LabelControl112.Location = New System.Drawing.Point(141, 30)
        Me.LabelControl112.Name = "LabelControl112"
        Me.LabelControl112.Size = New System.Drawing.Size(41, 13)
        Me.LabelControl112.TabIndex = 30
        Me.LabelControl112.Text = "Odd row"
        Me.lblIsolate.Appearance.Options.UseTextOptions = True
        Me.lblIsolate.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblIsolate.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblIsolate.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblIsolate.Location = New System.Drawing.Point(331, 178)
        Me.lblIsolate.Name = "lblIsolate"
        Me.lblIsolate.Size = New System.Drawing.Size(80, 17)
        Me.lblIsolate.TabIndex = 29
        Me.lblIsolate.Text = "Example"
        Me.lblFemaleInSeason.Appearance.Options.UseTextOptions = True
        Me.lblFemaleInSeason.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblFemaleInSeason.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFemaleInSeason.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblFemaleInSeason.Location = New System.Drawing.Point(331, 151)
        Me.lblFemaleInSeason.Name = "lblFemaleInSeason"
        Me.lblFemaleInSeason.Size = New System.Drawing.Size(80, 17)
        Me.lblFemaleInSeason.TabIndex = 28
        Me.lblFemaleInSeason.Text = "Example"
        Me.lblFemaleSpey.Appearance.Options.UseTextOptions = True
        Me.lblFemaleSpey.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblFemaleSpey.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFemaleSpey.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblFemaleSpey.Location = New System.Drawing.Point(331, 126)
        Me.lblFemaleSpey.Name = "lblFemaleSpey"
        Me.lblFemaleSpey.Size = New System.Drawing.Size(80, 17)
        Me.lblFemaleSpey.TabIndex = 27
        Me.lblFemaleSpey.Text = "Example"
        Me.lblFemale.Appearance.Options.UseTextOptions = True
        Me.lblFemale.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblFemale.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFemale.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblFemale.Location = New System.Drawing.Point(331, 101)
        Me.lblFemale.Name = "lblFemale"
        Me.lblFemale.Size = New System.Drawing.Size(80, 17)
        Me.lblFemale.TabIndex = 26
        Me.lblFemale.Text = "Example"
        Me.lblMaleNeut.Appearance.Options.UseTextOptions = True
        Me.lblMaleNeut.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMaleNeut.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblMaleNeut.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblMaleNeut.Location = New System.Drawing.Point(331, 74)
        Me.lblMaleNeut.Name = "lblMaleNeut"
        Me.lblMaleNeut.Size = New System.Drawing.Size(80, 17)
        Me.lblMaleNeut.TabIndex = 25
        Me.lblMaleNeut.Text = "Example"
        Me.lblMale.Appearance.Options.UseTextOptions = True
        Me.lblMale.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMale.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblMale.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblMale.Location = New System.Drawing.Point(331, 47)
        Me.lblMale.Name = "lblMale"
        Me.lblMale.Size = New System.Drawing.Size(80, 17)
        Me.lblMale.TabIndex = 24
        Me.lblMale.Text = "Example"
        Me.colBgFemaleInSeason.EditValue = System.Drawing.Color.Empty
        Me.colBgFemaleInSeason.Location = New System.Drawing.Point(227, 150)
        Me.colBgFemaleInSeason.Name = "colBgFemaleInSeason"
        Me.colBgFemaleInSeason.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colBgFemaleInSeason.Size = New System.Drawing.Size(46, 20)
        Me.colBgFemaleInSeason.TabIndex = 10
        Me.LabelControl41.Location = New System.Drawing.Point(87, 179)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl41.TabIndex = 22
        Me.LabelControl41.Text = "Isolate"
        Me.LabelControl36.Location = New System.Drawing.Point(126, 27)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(56, 13)
        Me.LabelControl36.TabIndex = 0
        Me.LabelControl36.Text = "Foreground"
        Me.LabelControl38.Location = New System.Drawing.Point(35, 153)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(85, 13)
        Me.LabelControl38.TabIndex = 21
        Me.LabelControl38.Text = "Female In Season"
        Me.colFgMale.EditValue = System.Drawing.Color.Empty
        Me.colFgMale.Location = New System.Drawing.Point(126, 46)
        Me.colFgMale.Name = "colFgMale"
        Me.colFgMale.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colFgMale.Size = New System.Drawing.Size(46, 20)
        Me.colFgMale.TabIndex = 1
        Me.LabelControl37.Location = New System.Drawing.Point(47, 128)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl37.TabIndex = 20
        Me.LabelControl37.Text = "Female Spayed"
        Me.LabelControl23.Location = New System.Drawing.Point(98, 49)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl23.TabIndex = 5
        Me.LabelControl23.Text = "Male"
        Me.LabelControl32.Location = New System.Drawing.Point(86, 102)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl32.TabIndex = 19
        Me.LabelControl32.Text = "Female"
        Me.LabelControl29.Location = New System.Drawing.Point(227, 27)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(56, 13)
        Me.LabelControl29.TabIndex = 6
        Me.LabelControl29.Text = "Background"
        Me.LabelControl31.Location = New System.Drawing.Point(50, 76)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl31.TabIndex = 18
        Me.LabelControl31.Text = "Male Neutered"
        Me.colBgMale.EditValue = System.Drawing.Color.Empty
        Me.colBgMale.Location = New System.Drawing.Point(227, 46)
        Me.colBgMale.Name = "colBgMale"
        Me.colBgMale.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colBgMale.Size = New System.Drawing.Size(46, 20)
        Me.colBgMale.TabIndex = 2
        Me.colBgIsolate.EditValue = System.Drawing.Color.Empty
        Me.colBgIsolate.Location = New System.Drawing.Point(227, 177)
        Me.colBgIsolate.Name = "colBgIsolate"
        Me.colBgIsolate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colBgIsolate.Size = New System.Drawing.Size(46, 20)
        Me.colBgIsolate.TabIndex = 12
        Me.colFgMaleNeut.EditValue = System.Drawing.Color.Empty
        Me.colFgMaleNeut.Location = New System.Drawing.Point(126, 72)
        Me.colFgMaleNeut.Name = "colFgMaleNeut"
        Me.colFgMaleNeut.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colFgMaleNeut.Size = New System.Drawing.Size(46, 20)
        Me.colFgMaleNeut.TabIndex = 3
        Me.colFgIsolate.EditValue = System.Drawing.Color.Empty
        Me.colFgIsolate.Location = New System.Drawing.Point(126, 176)
        Me.colFgIsolate.Name = "colFgIsolate"
        Me.colFgIsolate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.colFgIsolate.Size = New System.Drawing.Size(46, 20)
        Me.colFgIsolate.TabIndex = 11
        Me.colBgMaleNeut.EditValue = System.Drawing.Color.Empty
        Me.colBgMaleNeut.Location = New System.Drawing.Point(227, 72)
    End Sub

End Class
End Namespace
