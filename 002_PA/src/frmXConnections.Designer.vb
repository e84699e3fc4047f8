Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXConnections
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
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXConnections))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.gcConn = New DevExpress.XtraGrid.GridControl()
        Me.viewConn = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editShutdown = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.lblRefresh = New DevExpress.XtraEditors.LabelControl()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.editRemoveEntry = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.removeentry = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.gcConn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewConn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editShutdown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editRemoveEntry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.gcConn)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(554, 289)
        Me.PanelControl1.TabIndex = 0
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(5, 184)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(544, 100)
        Me.GroupControl1.TabIndex = 79
        Me.GroupControl1.Text = "Status"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl6.Location = New System.Drawing.Point(13, 50)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(75, 13)
        Me.LabelControl6.TabIndex = 84
        Me.LabelControl6.Text = "CONNECTED ..."
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl5.Location = New System.Drawing.Point(13, 69)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(93, 13)
        Me.LabelControl5.TabIndex = 83
        Me.LabelControl5.Text = "Not connected ..."
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(127, 50)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(202, 13)
        Me.LabelControl4.TabIndex = 82
        Me.LabelControl4.Text = "Poll signal received within last 90 seconds."
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(127, 69)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(196, 13)
        Me.LabelControl3.TabIndex = 81
        Me.LabelControl3.Text = "If no poll signal detected for 90 seconds."
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(127, 31)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(113, 13)
        Me.LabelControl2.TabIndex = 80
        Me.LabelControl2.Text = "Checking for poll signal."
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Location = New System.Drawing.Point(13, 31)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl1.TabIndex = 79
        Me.LabelControl1.Text = "Polling ..."
        '
        'gcConn
        '
        Me.gcConn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcConn.Location = New System.Drawing.Point(5, 5)
        Me.gcConn.MainView = Me.viewConn
        Me.gcConn.Name = "gcConn"
        Me.gcConn.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.editShutdown, Me.editRemoveEntry})
        Me.gcConn.Size = New System.Drawing.Size(544, 173)
        Me.gcConn.TabIndex = 77
        Me.gcConn.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewConn})
        '
        'viewConn
        '
        Me.viewConn.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn5, Me.GridColumn6, Me.GridColumn1, Me.editor, Me.removeentry})
        Me.viewConn.GridControl = Me.gcConn
        Me.viewConn.Name = "viewConn"
        Me.viewConn.OptionsCustomization.AllowColumnMoving = False
        Me.viewConn.OptionsCustomization.AllowFilter = False
        Me.viewConn.OptionsCustomization.AllowSort = False
        Me.viewConn.OptionsMenu.EnableColumnMenu = False
        Me.viewConn.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewConn.OptionsView.ColumnAutoWidth = False
        Me.viewConn.OptionsView.ShowGroupPanel = False
        Me.viewConn.OptionsView.ShowIndicator = False
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "PC Name"
        Me.GridColumn5.FieldName = "pc_name"
        Me.GridColumn5.MinWidth = 125
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        Me.GridColumn5.Width = 125
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Status"
        Me.GridColumn6.FieldName = "pc_status"
        Me.GridColumn6.MinWidth = 125
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        Me.GridColumn6.Width = 125
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Last Activity"
        Me.GridColumn1.FieldName = "poll1"
        Me.GridColumn1.MinWidth = 75
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        '
        'editor
        '
        Me.editor.ColumnEdit = Me.editShutdown
        Me.editor.MinWidth = 180
        Me.editor.Name = "editor"
        Me.editor.Visible = True
        Me.editor.VisibleIndex = 3
        Me.editor.Width = 180
        '
        'editShutdown
        '
        Me.editShutdown.AutoHeight = False
        Me.editShutdown.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Force PetAdmin shutdown ...", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.editShutdown.Name = "editShutdown"
        Me.editShutdown.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'lblRefresh
        '
        Me.lblRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblRefresh.Location = New System.Drawing.Point(30, 307)
        Me.lblRefresh.Name = "lblRefresh"
        Me.lblRefresh.Size = New System.Drawing.Size(124, 13)
        Me.lblRefresh.TabIndex = 78
        Me.lblRefresh.Text = "Refreshing in xx seconds."
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(501, 307)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(65, 25)
        Me.btnClose.TabIndex = 25
        Me.btnClose.Text = "Close"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'editRemoveEntry
        '
        Me.editRemoveEntry.AutoHeight = False
        Me.editRemoveEntry.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Remove entry ...", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.editRemoveEntry.Name = "editRemoveEntry"
        Me.editRemoveEntry.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'removeentry
        '
        Me.removeentry.ColumnEdit = Me.editRemoveEntry
        Me.removeentry.MinWidth = 120
        Me.removeentry.Name = "removeentry"
        Me.removeentry.Visible = True
        Me.removeentry.VisibleIndex = 4
        Me.removeentry.Width = 120
        '
        'frmXConnections
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(578, 346)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lblRefresh)
        Me.Controls.Add(Me.PanelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(586, 380)
        Me.Name = "frmXConnections"
        Me.Text = "PC Connections"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.gcConn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewConn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editShutdown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editRemoveEntry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcConn As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewConn As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editShutdown As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblRefresh As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents removeentry As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editRemoveEntry As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
End Class
End Namespace
