Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXSlot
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXSlot))
        Me.sfMain = New DevExpress.XtraEditors.GroupControl()
        Me.gcPM = New DevExpress.XtraGrid.GridControl()
        Me.viewPM = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gcAM = New DevExpress.XtraGrid.GridControl()
        Me.viewAM = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.radioInterval = New DevExpress.XtraEditors.RadioGroup()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSlot = New DevExpress.XtraEditors.TextEdit()
        CType(Me.sfMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfMain.SuspendLayout()
        CType(Me.gcPM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewPM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcAM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewAM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radioInterval.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSlot.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sfMain
        '
        Me.sfMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.sfMain.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfMain.AppearanceCaption.Options.UseFont = True
        Me.sfMain.Controls.Add(Me.gcPM)
        Me.sfMain.Controls.Add(Me.gcAM)
        Me.sfMain.Controls.Add(Me.LabelControl1)
        Me.sfMain.Controls.Add(Me.radioInterval)
        Me.sfMain.Location = New System.Drawing.Point(12, 12)
        Me.sfMain.Name = "sfMain"
        Me.sfMain.Size = New System.Drawing.Size(482, 572)
        Me.sfMain.TabIndex = 1
        '
        'gcPM
        '
        Me.gcPM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gcPM.Location = New System.Drawing.Point(253, 76)
        Me.gcPM.MainView = Me.viewPM
        Me.gcPM.MaximumSize = New System.Drawing.Size(210, 0)
        Me.gcPM.MinimumSize = New System.Drawing.Size(210, 478)
        Me.gcPM.Name = "gcPM"
        Me.gcPM.Size = New System.Drawing.Size(210, 478)
        Me.gcPM.TabIndex = 111
        Me.gcPM.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewPM, Me.GridView4})
        '
        'viewPM
        '
        Me.viewPM.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.viewPM.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Black
        Me.viewPM.Appearance.SelectedRow.Options.UseFont = True
        Me.viewPM.Appearance.SelectedRow.Options.UseForeColor = True
        Me.viewPM.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn5, Me.GridColumn6, Me.GridColumn7})
        Me.viewPM.GridControl = Me.gcPM
        Me.viewPM.Name = "viewPM"
        Me.viewPM.OptionsBehavior.Editable = False
        Me.viewPM.OptionsCustomization.AllowFilter = False
        Me.viewPM.OptionsSelection.MultiSelect = True
        Me.viewPM.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.viewPM.OptionsView.ColumnAutoWidth = False
        Me.viewPM.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.viewPM.OptionsView.ShowGroupPanel = False
        Me.viewPM.OptionsView.ShowIndicator = False
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "PM"
        Me.GridColumn5.FieldName = "slot"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        Me.GridColumn5.Width = 50
        '
        'GridColumn6
        '
        Me.GridColumn6.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn6.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn6.Caption = "In"
        Me.GridColumn6.FieldName = "pets_in"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        Me.GridColumn6.Width = 50
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "Out"
        Me.GridColumn7.FieldName = "pets_out"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 2
        Me.GridColumn7.Width = 50
        '
        'GridView4
        '
        Me.GridView4.GridControl = Me.gcPM
        Me.GridView4.Name = "GridView4"
        '
        'gcAM
        '
        Me.gcAM.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.gcAM.Location = New System.Drawing.Point(19, 76)
        Me.gcAM.MainView = Me.viewAM
        Me.gcAM.Name = "gcAM"
        Me.gcAM.Size = New System.Drawing.Size(210, 478)
        Me.gcAM.TabIndex = 110
        Me.gcAM.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewAM, Me.GridView3})
        '
        'viewAM
        '
        Me.viewAM.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.viewAM.Appearance.SelectedRow.Options.UseFont = True
        Me.viewAM.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn4, Me.GridColumn1, Me.GridColumn2})
        Me.viewAM.GridControl = Me.gcAM
        Me.viewAM.Name = "viewAM"
        Me.viewAM.OptionsBehavior.Editable = False
        Me.viewAM.OptionsCustomization.AllowFilter = False
        Me.viewAM.OptionsSelection.MultiSelect = True
        Me.viewAM.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CellSelect
        Me.viewAM.OptionsView.ColumnAutoWidth = False
        Me.viewAM.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.viewAM.OptionsView.ShowGroupPanel = False
        Me.viewAM.OptionsView.ShowIndicator = False
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "AM"
        Me.GridColumn4.FieldName = "slot"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn4.Width = 50
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn1.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn1.Caption = "In"
        Me.GridColumn1.FieldName = "pets_in"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        Me.GridColumn1.Width = 50
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.AppearanceHeader.Options.UseTextOptions = True
        Me.GridColumn2.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn2.Caption = "Out"
        Me.GridColumn2.FieldName = "pets_out"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        Me.GridColumn2.Width = 50
        '
        'GridView3
        '
        Me.GridView3.GridControl = Me.gcAM
        Me.GridView3.Name = "GridView3"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(19, 36)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(116, 13)
        Me.LabelControl1.TabIndex = 108
        Me.LabelControl1.Text = "Time Slot Interval (mins)"
        '
        'radioInterval
        '
        Me.radioInterval.Location = New System.Drawing.Point(151, 32)
        Me.radioInterval.Name = "radioInterval"
        Me.radioInterval.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.radioInterval.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(5, "5"), New DevExpress.XtraEditors.Controls.RadioGroupItem(10, "10"), New DevExpress.XtraEditors.Controls.RadioGroupItem(15, "15"), New DevExpress.XtraEditors.Controls.RadioGroupItem(20, "20"), New DevExpress.XtraEditors.Controls.RadioGroupItem(30, "30")})
        Me.radioInterval.Size = New System.Drawing.Size(312, 23)
        Me.radioInterval.TabIndex = 107
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(357, 590)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(65, 25)
        Me.btnOK.TabIndex = 113
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(428, 590)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(65, 25)
        Me.btnCancel.TabIndex = 112
        Me.btnCancel.Text = "Cancel"
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Location = New System.Drawing.Point(12, 599)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(61, 13)
        Me.LabelControl2.TabIndex = 114
        Me.LabelControl2.Text = "Selected slot"
        '
        'txtSlot
        '
        Me.txtSlot.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSlot.Location = New System.Drawing.Point(88, 596)
        Me.txtSlot.Name = "txtSlot"
        Me.txtSlot.Properties.Appearance.Options.UseTextOptions = True
        Me.txtSlot.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtSlot.Properties.ReadOnly = True
        Me.txtSlot.Size = New System.Drawing.Size(86, 20)
        Me.txtSlot.TabIndex = 115
        '
        'frmXSlot
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(505, 627)
        Me.Controls.Add(Me.txtSlot)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.sfMain)
        Me.Controls.Add(Me.btnCancel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(521, 665)
        Me.Name = "frmXSlot"
        Me.Text = "frmXSlot"
        CType(Me.sfMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfMain.ResumeLayout(False)
        Me.sfMain.PerformLayout()
        CType(Me.gcPM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewPM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcAM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewAM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radioInterval.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSlot.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents sfMain As DevExpress.XtraEditors.GroupControl
    Friend WithEvents radioInterval As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcAM As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewAM As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gcPM As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewPM As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSlot As DevExpress.XtraEditors.TextEdit
End Class
End Namespace
