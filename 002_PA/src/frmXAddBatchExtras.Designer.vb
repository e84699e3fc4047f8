Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXAddBatchExtras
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
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXAddBatchExtras))
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddExtra = New DevExpress.XtraEditors.SimpleButton()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editUndo = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editCost = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblUpdating = New DevExpress.XtraEditors.LabelControl()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.viewExtras = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gcExtras = New DevExpress.XtraGrid.GridControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbAnimal = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.dtpLeaving = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpArriving = New DevExpress.XtraEditors.DateEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        CType(Me.editUndo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewExtras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcExtras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.cmbAnimal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpLeaving.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpLeaving.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpArriving.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpArriving.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(607, 348)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(65, 25)
        Me.btnClose.TabIndex = 128
        Me.btnClose.Text = "Close"
        '
        'btnAddExtra
        '
        Me.btnAddExtra.Location = New System.Drawing.Point(32, 87)
        Me.btnAddExtra.Name = "btnAddExtra"
        Me.btnAddExtra.Size = New System.Drawing.Size(192, 25)
        Me.btnAddExtra.TabIndex = 125
        Me.btnAddExtra.Text = "Add Extra Cost ..."
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "GridColumn8"
        Me.GridColumn8.FieldName = "be_no"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        '
        'editUndo
        '
        Me.editUndo.AutoHeight = False
        Me.editUndo.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Undo", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.editUndo.Name = "editUndo"
        Me.editUndo.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Undo"
        Me.GridColumn7.ColumnEdit = Me.editUndo
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        '
        'editCost
        '
        Me.editCost.Appearance.Options.UseTextOptions = True
        Me.editCost.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.editCost.AutoHeight = False
        Me.editCost.Mask.EditMask = "c"
        Me.editCost.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.editCost.Mask.UseMaskAsDisplayFormat = True
        Me.editCost.Name = "editCost"
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn5.Caption = "Cost"
        Me.GridColumn5.ColumnEdit = Me.editCost
        Me.GridColumn5.FieldName = "cost"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Description"
        Me.GridColumn6.FieldName = "be_desc"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 5
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Here To"
        Me.GridColumn4.FieldName = "be_end_date"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Here From"
        Me.GridColumn3.FieldName = "be_start_date"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'lblUpdating
        '
        Me.lblUpdating.Location = New System.Drawing.Point(49, 354)
        Me.lblUpdating.Name = "lblUpdating"
        Me.lblUpdating.Size = New System.Drawing.Size(58, 13)
        Me.lblUpdating.TabIndex = 129
        Me.lblUpdating.Text = "Updating ..."
        Me.lblUpdating.Visible = False
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Animal"
        Me.GridColumn2.FieldName = "spec_desc"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'viewExtras
        '
        Me.viewExtras.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn6, Me.GridColumn5, Me.GridColumn7, Me.GridColumn8})
        Me.viewExtras.GridControl = Me.gcExtras
        Me.viewExtras.Name = "viewExtras"
        Me.viewExtras.OptionsCustomization.AllowFilter = False
        Me.viewExtras.OptionsMenu.EnableColumnMenu = False
        Me.viewExtras.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewExtras.OptionsView.ColumnAutoWidth = False
        Me.viewExtras.OptionsView.ShowGroupPanel = False
        Me.viewExtras.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Date"
        Me.GridColumn1.FieldName = "be_date"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'gcExtras
        '
        Me.gcExtras.Location = New System.Drawing.Point(5, 23)
        Me.gcExtras.MainView = Me.viewExtras
        Me.gcExtras.Name = "gcExtras"
        Me.gcExtras.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.editCost, Me.editUndo})
        Me.gcExtras.Size = New System.Drawing.Size(598, 145)
        Me.gcExtras.TabIndex = 127
        Me.gcExtras.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewExtras})
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.gcExtras)
        Me.GroupControl2.Location = New System.Drawing.Point(32, 139)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(608, 173)
        Me.GroupControl2.TabIndex = 128
        Me.GroupControl2.Text = "Previously added extras"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(239, 42)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl1.TabIndex = 101
        Me.LabelControl1.Text = "Here between"
        '
        'cmbAnimal
        '
        Me.cmbAnimal.Location = New System.Drawing.Point(69, 39)
        Me.cmbAnimal.Name = "cmbAnimal"
        Me.cmbAnimal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAnimal.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbAnimal.Size = New System.Drawing.Size(155, 20)
        Me.cmbAnimal.TabIndex = 2
        '
        'dtpLeaving
        '
        Me.dtpLeaving.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpLeaving.Location = New System.Drawing.Point(447, 39)
        Me.dtpLeaving.Name = "dtpLeaving"
        Me.dtpLeaving.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpLeaving.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpLeaving.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpLeaving.Properties.EditValueChangedDelay = 1500
        Me.dtpLeaving.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.dtpLeaving.Size = New System.Drawing.Size(115, 20)
        Me.dtpLeaving.TabIndex = 100
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(32, 42)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl17.TabIndex = 17
        Me.LabelControl17.Text = "Animal"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(437, 42)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(4, 13)
        Me.LabelControl4.TabIndex = 98
        Me.LabelControl4.Text = "-"
        '
        'dtpArriving
        '
        Me.dtpArriving.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpArriving.Location = New System.Drawing.Point(316, 39)
        Me.dtpArriving.Name = "dtpArriving"
        Me.dtpArriving.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpArriving.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpArriving.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpArriving.Properties.EditValueChangedDelay = 1500
        Me.dtpArriving.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.dtpArriving.Size = New System.Drawing.Size(115, 20)
        Me.dtpArriving.TabIndex = 99
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.GroupControl2)
        Me.GroupControl1.Controls.Add(Me.btnAddExtra)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.cmbAnimal)
        Me.GroupControl1.Controls.Add(Me.dtpLeaving)
        Me.GroupControl1.Controls.Add(Me.LabelControl17)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.dtpArriving)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(660, 330)
        Me.GroupControl1.TabIndex = 127
        Me.GroupControl1.Text = "Add extra costs to all bookings where pets are here on selected dates."
        '
        'frmXAddBatchExtras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(685, 393)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lblUpdating)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmXAddBatchExtras"
        Me.Text = "Add Extra Cost to Bookings"
        CType(Me.editUndo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewExtras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcExtras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.cmbAnimal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpLeaving.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpLeaving.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpArriving.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpArriving.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAddExtra As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editUndo As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editCost As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblUpdating As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents viewExtras As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gcExtras As DevExpress.XtraGrid.GridControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbAnimal As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents dtpLeaving As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpArriving As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
End Class
End Namespace
