Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXQuery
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXQuery))
        Me.splitter = New DevExpress.XtraEditors.SplitContainerControl()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.puForm = New DevExpress.XtraEditors.PopupContainerControl()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLoad = New DevExpress.XtraEditors.SimpleButton()
        Me.listQuery = New DevExpress.XtraEditors.ListBoxControl()
        Me.popupSavedQueries = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.btnRun = New DevExpress.XtraEditors.SimpleButton()
        Me.txtSQL = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblRows = New DevExpress.XtraEditors.LabelControl()
        Me.btnResults = New DevExpress.XtraEditors.SimpleButton()
        Me.gcQuery = New DevExpress.XtraGrid.GridControl()
        Me.viewQuery = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.dlgSave = New System.Windows.Forms.SaveFileDialog()
        CType(Me.splitter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitter.SuspendLayout()
        CType(Me.puForm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.puForm.SuspendLayout()
        CType(Me.listQuery, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popupSavedQueries.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSQL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcQuery, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewQuery, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'splitter
        '
        Me.splitter.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.splitter.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.splitter.Horizontal = False
        Me.splitter.Location = New System.Drawing.Point(12, 12)
        Me.splitter.Name = "splitter"
        '
        'splitter.Panel1
        '
        Me.splitter.Panel1.Controls.Add(Me.btnSave)
        Me.splitter.Panel1.Controls.Add(Me.puForm)
        Me.splitter.Panel1.Controls.Add(Me.popupSavedQueries)
        Me.splitter.Panel1.Controls.Add(Me.btnRun)
        Me.splitter.Panel1.Controls.Add(Me.txtSQL)
        Me.splitter.Panel1.Controls.Add(Me.LabelControl1)
        Me.splitter.Panel1.Text = "Panel1"
        '
        'splitter.Panel2
        '
        Me.splitter.Panel2.Controls.Add(Me.lblRows)
        Me.splitter.Panel2.Controls.Add(Me.btnResults)
        Me.splitter.Panel2.Controls.Add(Me.gcQuery)
        Me.splitter.Panel2.Text = "Panel2"
        Me.splitter.Size = New System.Drawing.Size(651, 487)
        Me.splitter.SplitterPosition = 242
        Me.splitter.TabIndex = 0
        Me.splitter.Text = "SplitContainerControl1"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(155, 205)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(109, 25)
        Me.btnSave.TabIndex = 35
        Me.btnSave.Text = "Save Query"
        '
        'puForm
        '
        Me.puForm.Controls.Add(Me.btnDelete)
        Me.puForm.Controls.Add(Me.btnLoad)
        Me.puForm.Controls.Add(Me.listQuery)
        Me.puForm.Location = New System.Drawing.Point(3, 3)
        Me.puForm.Name = "puForm"
        Me.puForm.Size = New System.Drawing.Size(302, 191)
        Me.puForm.TabIndex = 34
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnDelete.Location = New System.Drawing.Point(213, 142)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(65, 25)
        Me.btnDelete.TabIndex = 34
        Me.btnDelete.Text = "Delete"
        '
        'btnLoad
        '
        Me.btnLoad.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnLoad.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnLoad.Location = New System.Drawing.Point(24, 142)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(65, 25)
        Me.btnLoad.TabIndex = 33
        Me.btnLoad.Text = "Load"
        '
        'listQuery
        '
        Me.listQuery.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.listQuery.Location = New System.Drawing.Point(24, 19)
        Me.listQuery.Name = "listQuery"
        Me.listQuery.Size = New System.Drawing.Size(254, 102)
        Me.listQuery.TabIndex = 0
        '
        'popupSavedQueries
        '
        Me.popupSavedQueries.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.popupSavedQueries.EditValue = "Saved SQL queries ..."
        Me.popupSavedQueries.Location = New System.Drawing.Point(466, 208)
        Me.popupSavedQueries.Name = "popupSavedQueries"
        Me.popupSavedQueries.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph)})
        Me.popupSavedQueries.Properties.PopupControl = Me.puForm
        Me.popupSavedQueries.Size = New System.Drawing.Size(160, 20)
        Me.popupSavedQueries.TabIndex = 33
        '
        'btnRun
        '
        Me.btnRun.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRun.Location = New System.Drawing.Point(16, 205)
        Me.btnRun.Name = "btnRun"
        Me.btnRun.Size = New System.Drawing.Size(109, 25)
        Me.btnRun.TabIndex = 33
        Me.btnRun.Text = "Run Query"
        '
        'txtSQL
        '
        Me.txtSQL.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSQL.Location = New System.Drawing.Point(16, 32)
        Me.txtSQL.Name = "txtSQL"
        Me.txtSQL.Size = New System.Drawing.Size(610, 167)
        Me.txtSQL.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(16, 13)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(248, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Enter your SQL query below and press ""Run Query"""
        '
        'lblRows
        '
        Me.lblRows.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRows.Location = New System.Drawing.Point(543, 202)
        Me.lblRows.Name = "lblRows"
        Me.lblRows.Size = New System.Drawing.Size(51, 13)
        Me.lblRows.TabIndex = 35
        Me.lblRows.Text = "Rows: 000"
        '
        'btnResults
        '
        Me.btnResults.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnResults.Location = New System.Drawing.Point(16, 198)
        Me.btnResults.Name = "btnResults"
        Me.btnResults.Size = New System.Drawing.Size(109, 25)
        Me.btnResults.TabIndex = 34
        Me.btnResults.Text = "Preview Results ..."
        '
        'gcQuery
        '
        Me.gcQuery.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcQuery.Location = New System.Drawing.Point(16, 18)
        Me.gcQuery.MainView = Me.viewQuery
        Me.gcQuery.Name = "gcQuery"
        Me.gcQuery.Size = New System.Drawing.Size(610, 174)
        Me.gcQuery.TabIndex = 7
        Me.gcQuery.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewQuery})
        '
        'viewQuery
        '
        Me.viewQuery.GridControl = Me.gcQuery
        Me.viewQuery.Name = "viewQuery"
        Me.viewQuery.OptionsBehavior.Editable = False
        Me.viewQuery.OptionsMenu.EnableColumnMenu = False
        Me.viewQuery.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewQuery.OptionsView.ColumnAutoWidth = False
        Me.viewQuery.OptionsView.ShowIndicator = False
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.Location = New System.Drawing.Point(598, 505)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(65, 25)
        Me.btnOK.TabIndex = 32
        Me.btnOK.Text = "Close"
        '
        'dlgSave
        '
        Me.dlgSave.Filter = "Text file (*.txt)|*.txt|All files(*.*)|*.*"
        Me.dlgSave.Title = "Save Results"
        '
        'frmXQuery
        '
        Me.AcceptButton = Me.btnRun
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOK
        Me.ClientSize = New System.Drawing.Size(675, 542)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.splitter)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(690, 580)
        Me.Name = "frmXQuery"
        Me.Text = "Query (SQL)"
        CType(Me.splitter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitter.ResumeLayout(False)
        CType(Me.puForm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.puForm.ResumeLayout(False)
        CType(Me.listQuery, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popupSavedQueries.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSQL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcQuery, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewQuery, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents splitter As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSQL As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnRun As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dlgSave As System.Windows.Forms.SaveFileDialog
    Friend WithEvents btnResults As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcQuery As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewQuery As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblRows As DevExpress.XtraEditors.LabelControl
    Friend WithEvents popupSavedQueries As DevExpress.XtraEditors.PopupContainerEdit
    Friend WithEvents puForm As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents listQuery As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnLoad As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
