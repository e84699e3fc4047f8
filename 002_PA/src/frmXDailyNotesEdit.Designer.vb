Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmXDailyNotesEdit
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtRunCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPetName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkDailyNotesOut As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkDailyNotesIn As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents gcComments As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewComments As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtDailyNotes As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents editNotes As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXDailyNotesEdit))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.txtDailyNotes = New DevExpress.XtraEditors.MemoEdit()
        Me.chkDailyNotesOut = New DevExpress.XtraEditors.CheckEdit()
        Me.chkDailyNotesIn = New DevExpress.XtraEditors.CheckEdit()
        Me.gcComments = New DevExpress.XtraGrid.GridControl()
        Me.viewComments = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editNotes = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.txtPetName = New DevExpress.XtraEditors.TextEdit()
        Me.txtRunCode = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtDailyNotes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDailyNotesOut.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDailyNotesIn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcComments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewComments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPetName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRunCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.txtDailyNotes)
        Me.PanelControl1.Controls.Add(Me.chkDailyNotesOut)
        Me.PanelControl1.Controls.Add(Me.chkDailyNotesIn)
        Me.PanelControl1.Controls.Add(Me.gcComments)
        Me.PanelControl1.Controls.Add(Me.txtPetName)
        Me.PanelControl1.Controls.Add(Me.txtRunCode)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(482, 321)
        Me.PanelControl1.TabIndex = 0
        '
        'txtDailyNotes
        '
        Me.txtDailyNotes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtDailyNotes.Location = New System.Drawing.Point(22, 259)
        Me.txtDailyNotes.Name = "txtDailyNotes"
        Me.txtDailyNotes.Size = New System.Drawing.Size(443, 46)
        Me.txtDailyNotes.TabIndex = 71
        '
        'chkDailyNotesOut
        '
        Me.chkDailyNotesOut.Location = New System.Drawing.Point(173, 234)
        Me.chkDailyNotesOut.Name = "chkDailyNotesOut"
        Me.chkDailyNotesOut.Properties.Caption = "Flag On Check Out"
        Me.chkDailyNotesOut.Size = New System.Drawing.Size(146, 19)
        Me.chkDailyNotesOut.TabIndex = 70
        '
        'chkDailyNotesIn
        '
        Me.chkDailyNotesIn.Location = New System.Drawing.Point(20, 234)
        Me.chkDailyNotesIn.Name = "chkDailyNotesIn"
        Me.chkDailyNotesIn.Properties.Caption = "Flag on Check In"
        Me.chkDailyNotesIn.Size = New System.Drawing.Size(124, 19)
        Me.chkDailyNotesIn.TabIndex = 69
        '
        'gcComments
        '
        Me.gcComments.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcComments.Location = New System.Drawing.Point(22, 56)
        Me.gcComments.MainView = Me.viewComments
        Me.gcComments.Name = "gcComments"
        Me.gcComments.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.editNotes})
        Me.gcComments.Size = New System.Drawing.Size(443, 149)
        Me.gcComments.TabIndex = 68
        Me.gcComments.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewComments})
        '
        'viewComments
        '
        Me.viewComments.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3})
        Me.viewComments.GridControl = Me.gcComments
        Me.viewComments.Name = "viewComments"
        Me.viewComments.OptionsBehavior.Editable = False
        Me.viewComments.OptionsCustomization.AllowFilter = False
        Me.viewComments.OptionsMenu.EnableColumnMenu = False
        Me.viewComments.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewComments.OptionsView.ColumnAutoWidth = False
        Me.viewComments.OptionsView.RowAutoHeight = True
        Me.viewComments.OptionsView.ShowGroupPanel = False
        Me.viewComments.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "comm_no"
        Me.GridColumn1.FieldName = "comm_no"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Code"
        Me.GridColumn2.FieldName = "comm_code"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn3.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridColumn3.Caption = "Comment Text"
        Me.GridColumn3.ColumnEdit = Me.editNotes
        Me.GridColumn3.FieldName = "comm_text"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        '
        'editNotes
        '
        Me.editNotes.Name = "editNotes"
        '
        'txtPetName
        '
        Me.txtPetName.Location = New System.Drawing.Point(309, 20)
        Me.txtPetName.Name = "txtPetName"
        Me.txtPetName.Properties.ReadOnly = True
        Me.txtPetName.Size = New System.Drawing.Size(156, 20)
        Me.txtPetName.TabIndex = 3
        '
        'txtRunCode
        '
        Me.txtRunCode.Location = New System.Drawing.Point(47, 20)
        Me.txtRunCode.Name = "txtRunCode"
        Me.txtRunCode.Properties.ReadOnly = True
        Me.txtRunCode.Size = New System.Drawing.Size(124, 20)
        Me.txtRunCode.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(257, 23)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Pet Name"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(22, 23)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Run"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(358, 339)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(65, 25)
        Me.btnOK.TabIndex = 32
        Me.btnOK.Text = "Save"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(429, 339)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(65, 25)
        Me.btnCancel.TabIndex = 31
        Me.btnCancel.Text = "Cancel"
        '
        'frmXDailyNotesEdit
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(506, 376)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.PanelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(514, 410)
        Me.Name = "frmXDailyNotesEdit"
        Me.Text = "Edit Daily Notes"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.txtDailyNotes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDailyNotesOut.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDailyNotesIn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcComments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewComments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPetName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRunCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
