Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXDailyNotes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXDailyNotes))
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.mnuReport = New DevExpress.XtraBars.BarSubItem()
        Me.mnuPreviewDailyNotes = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.mnuSummary = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuCustomer = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuPet = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuProperties = New DevExpress.XtraBars.BarButtonItem()
        Me.barStatus = New DevExpress.XtraBars.Bar()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.popPreview = New DevExpress.XtraBars.BarCheckItem()
        Me.popEmail = New DevExpress.XtraBars.BarCheckItem()
        Me.popPrint = New DevExpress.XtraBars.BarCheckItem()
        Me.popPrint2 = New DevExpress.XtraBars.BarCheckItem()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.gcDailyNotes = New DevExpress.XtraGrid.GridControl()
        Me.viewNotes = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editAlert = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editNotes = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.commentList = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editList = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dtpDate = New DevExpress.XtraEditors.DateEdit()
        Me.PopupPrint = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.gcDailyNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editAlert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.dtpDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(554, 30)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'BarManager1
        '
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1, Me.barStatus})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.mnuSummary, Me.BarSubItem1, Me.mnuCustomer, Me.mnuPet, Me.mnuProperties, Me.mnuReport, Me.mnuPreviewDailyNotes, Me.popPreview, Me.popEmail, Me.popPrint, Me.popPrint2})
        Me.BarManager1.MaxItemId = 18
        '
        'Bar1
        '
        Me.Bar1.BarItemHorzIndent = 15
        Me.Bar1.BarName = "barDailyNotes"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuReport), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem1)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableClose = True
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.Bar1.Text = "barDailyNotes"
        '
        'mnuReport
        '
        Me.mnuReport.Caption = "Report"
        Me.mnuReport.Id = 8
        Me.mnuReport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewDailyNotes)})
        Me.mnuReport.Name = "mnuReport"
        '
        'mnuPreviewDailyNotes
        '
        Me.mnuPreviewDailyNotes.Caption = "Daily Notes"
        Me.mnuPreviewDailyNotes.Id = 9
        Me.mnuPreviewDailyNotes.Name = "mnuPreviewDailyNotes"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Screen"
        Me.BarSubItem1.Id = 4
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSummary), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCustomer, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPet), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuProperties)})
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'mnuSummary
        '
        Me.mnuSummary.Caption = "Summary"
        Me.mnuSummary.CausesValidation = True
        Me.mnuSummary.Id = 1
        Me.mnuSummary.Name = "mnuSummary"
        '
        'mnuCustomer
        '
        Me.mnuCustomer.Caption = "Customer ..."
        Me.mnuCustomer.CausesValidation = True
        Me.mnuCustomer.Id = 5
        Me.mnuCustomer.Name = "mnuCustomer"
        '
        'mnuPet
        '
        Me.mnuPet.Caption = "Pet ..."
        Me.mnuPet.CausesValidation = True
        Me.mnuPet.Id = 6
        Me.mnuPet.Name = "mnuPet"
        '
        'mnuProperties
        '
        Me.mnuProperties.Caption = "Properties ..."
        Me.mnuProperties.CausesValidation = True
        Me.mnuProperties.Id = 7
        Me.mnuProperties.Name = "mnuProperties"
        '
        'barStatus
        '
        Me.barStatus.BarName = "barStatus"
        Me.barStatus.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.barStatus.DockCol = 0
        Me.barStatus.DockRow = 0
        Me.barStatus.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.barStatus.FloatLocation = New System.Drawing.Point(1359, 532)
        Me.barStatus.FloatSize = New System.Drawing.Size(82, 26)
        Me.barStatus.OptionsBar.AllowQuickCustomization = False
        Me.barStatus.OptionsBar.DisableClose = True
        Me.barStatus.OptionsBar.DisableCustomization = True
        Me.barStatus.OptionsBar.DrawDragBorder = False
        Me.barStatus.OptionsBar.UseWholeRow = True
        Me.barStatus.Text = "barStatus"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(592, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 337)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(592, 29)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 337)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(592, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 337)
        '
        'popPreview
        '
        Me.popPreview.Caption = "Preview"
        Me.popPreview.Id = 14
        Me.popPreview.Name = "popPreview"
        '
        'popEmail
        '
        Me.popEmail.Caption = "Email"
        Me.popEmail.Id = 15
        Me.popEmail.Name = "popEmail"
        '
        'popPrint
        '
        Me.popPrint.Caption = "Print"
        Me.popPrint.Id = 16
        Me.popPrint.Name = "popPrint"
        '
        'popPrint2
        '
        Me.popPrint2.Caption = "Print x 2"
        Me.popPrint2.Id = 17
        Me.popPrint2.Name = "popPrint2"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.gcDailyNotes)
        Me.PanelControl2.Controls.Add(Me.StandaloneBarDockControl1)
        Me.PanelControl2.Location = New System.Drawing.Point(5, 49)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(558, 233)
        Me.PanelControl2.TabIndex = 34
        '
        'gcDailyNotes
        '
        Me.gcDailyNotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcDailyNotes.Location = New System.Drawing.Point(2, 32)
        Me.gcDailyNotes.MainView = Me.viewNotes
        Me.gcDailyNotes.Name = "gcDailyNotes"
        Me.gcDailyNotes.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.editNotes, Me.editAlert, Me.editList})
        Me.gcDailyNotes.Size = New System.Drawing.Size(554, 199)
        Me.gcDailyNotes.TabIndex = 90
        Me.gcDailyNotes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewNotes})
        '
        'viewNotes
        '
        Me.viewNotes.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.commentList, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8})
        Me.viewNotes.GridControl = Me.gcDailyNotes
        Me.viewNotes.Name = "viewNotes"
        Me.viewNotes.OptionsCustomization.AllowFilter = False
        Me.viewNotes.OptionsMenu.EnableColumnMenu = False
        Me.viewNotes.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewNotes.OptionsView.ColumnAutoWidth = False
        Me.viewNotes.OptionsView.RowAutoHeight = True
        Me.viewNotes.OptionsView.ShowGroupPanel = False
        Me.viewNotes.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Run"
        Me.GridColumn1.FieldName = "run_code"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Pet"
        Me.GridColumn2.FieldName = "pet_name"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Check-in Alert"
        Me.GridColumn3.ColumnEdit = Me.editAlert
        Me.GridColumn3.FieldName = "bkcomm_flagin"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'editAlert
        '
        Me.editAlert.AutoHeight = False
        Me.editAlert.Name = "editAlert"
        Me.editAlert.ValueChecked = "Y"
        Me.editAlert.ValueUnchecked = ""
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Check-out Alert"
        Me.GridColumn4.ColumnEdit = Me.editAlert
        Me.GridColumn4.FieldName = "bkcomm_flagout"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn5.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn5.Caption = "Notes"
        Me.GridColumn5.ColumnEdit = Me.editNotes
        Me.GridColumn5.FieldName = "bkcomm_text"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        '
        'editNotes
        '
        Me.editNotes.Name = "editNotes"
        Me.editNotes.ScrollBars = System.Windows.Forms.ScrollBars.None
        '
        'commentList
        '
        Me.commentList.Caption = "Add to Notes"
        Me.commentList.ColumnEdit = Me.editList
        Me.commentList.FieldName = "addToNotes"
        Me.commentList.Name = "commentList"
        Me.commentList.Visible = True
        Me.commentList.VisibleIndex = 5
        '
        'editList
        '
        Me.editList.AutoHeight = False
        Me.editList.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.editList.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("comm_code", "Code"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("comm_text", "Comment")})
        Me.editList.DisplayMember = "comm_code"
        Me.editList.Name = "editList"
        Me.editList.ValueMember = "comm_text"
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "bi_bk_no"
        Me.GridColumn6.FieldName = "bi_bk_no"
        Me.GridColumn6.Name = "GridColumn6"
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "pet_no"
        Me.GridColumn7.FieldName = "pet_no"
        Me.GridColumn7.Name = "GridColumn7"
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "bk_cust_no"
        Me.GridColumn8.FieldName = "bk_cust_no"
        Me.GridColumn8.Name = "GridColumn8"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.Location = New System.Drawing.Point(513, 305)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(65, 25)
        Me.btnOK.TabIndex = 37
        Me.btnOK.Text = "Close"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.dtpDate)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(568, 287)
        Me.PanelControl1.TabIndex = 42
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 17)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(26, 13)
        Me.LabelControl1.TabIndex = 93
        Me.LabelControl1.Text = "Show"
        '
        'dtpDate
        '
        Me.dtpDate.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpDate.Location = New System.Drawing.Point(44, 14)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.False
        Me.dtpDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpDate.Properties.EditValueChangedDelay = 1500
        Me.dtpDate.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.dtpDate.Size = New System.Drawing.Size(115, 20)
        Me.dtpDate.TabIndex = 92
        '
        'PopupPrint
        '
        Me.PopupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.popPreview), New DevExpress.XtraBars.LinkPersistInfo(Me.popEmail), New DevExpress.XtraBars.LinkPersistInfo(Me.popPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.popPrint2)})
        Me.PopupPrint.Manager = Me.BarManager1
        Me.PopupPrint.Name = "PopupPrint"
        '
        'frmXDailyNotes
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOK
        Me.ClientSize = New System.Drawing.Size(592, 366)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 400)
        Me.Name = "frmXDailyNotes"
        Me.Text = "Daily Notes"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.gcDailyNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editAlert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.dtpDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gcDailyNotes As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewNotes As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents mnuSummary As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barStatus As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents editNotes As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents editAlert As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents editList As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents commentList As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuCustomer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuProperties As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mnuReport As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuPreviewDailyNotes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PopupPrint As DevExpress.XtraBars.PopupMenu
    Friend WithEvents popPreview As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents popEmail As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents popPrint As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents popPrint2 As DevExpress.XtraBars.BarCheckItem
End Class
End Namespace
