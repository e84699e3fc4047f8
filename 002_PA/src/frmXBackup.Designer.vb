Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXBackup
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
        Me.lblFolder = New DevExpress.XtraEditors.LabelControl()
        Me.gcBackups = New DevExpress.XtraGrid.GridControl()
        Me.viewBackups = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFile = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPath = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnBackup = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRestore = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'lblFolder
        '
        Me.lblFolder.Location = New System.Drawing.Point(12, 12)
        Me.lblFolder.Name = "lblFolder"
        Me.lblFolder.Size = New System.Drawing.Size(496, 13)
        Me.lblFolder.Text = ""
        '
        'gcBackups
        '
        Me.gcBackups.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcBackups.Location = New System.Drawing.Point(12, 32)
        Me.gcBackups.MainView = Me.viewBackups
        Me.gcBackups.Name = "gcBackups"
        Me.gcBackups.Size = New System.Drawing.Size(496, 300)
        Me.gcBackups.TabIndex = 0
        Me.gcBackups.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewBackups})
        '
        'viewBackups
        '
        Me.viewBackups.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDate, Me.colFile, Me.colPath})
        Me.viewBackups.GridControl = Me.gcBackups
        Me.viewBackups.Name = "viewBackups"
        Me.viewBackups.OptionsBehavior.Editable = False
        Me.viewBackups.OptionsView.ShowGroupPanel = False
        '
        'colDate
        '
        Me.colDate.Caption = "Backup Date"
        Me.colDate.FieldName = "backup_date"
        Me.colDate.Name = "colDate"
        Me.colDate.Visible = True
        Me.colDate.VisibleIndex = 0
        Me.colDate.Width = 140
        '
        'colFile
        '
        Me.colFile.Caption = "File"
        Me.colFile.FieldName = "backup_file"
        Me.colFile.Name = "colFile"
        Me.colFile.Visible = True
        Me.colFile.VisibleIndex = 1
        Me.colFile.Width = 300
        '
        'colPath
        '
        Me.colPath.Caption = "Path"
        Me.colPath.FieldName = "backup_path"
        Me.colPath.Name = "colPath"
        '
        'btnBackup
        '
        Me.btnBackup.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBackup.Location = New System.Drawing.Point(12, 344)
        Me.btnBackup.Name = "btnBackup"
        Me.btnBackup.Size = New System.Drawing.Size(90, 24)
        Me.btnBackup.TabIndex = 1
        Me.btnBackup.Text = "Backup Now"
        '
        'btnRestore
        '
        Me.btnRestore.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRestore.Location = New System.Drawing.Point(108, 344)
        Me.btnRestore.Name = "btnRestore"
        Me.btnRestore.Size = New System.Drawing.Size(90, 24)
        Me.btnRestore.TabIndex = 2
        Me.btnRestore.Text = "Restore ..."
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(428, 344)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 24)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "Close"
        '
        'frmXBackup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOK
        Me.ClientSize = New System.Drawing.Size(520, 380)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnRestore)
        Me.Controls.Add(Me.btnBackup)
        Me.Controls.Add(Me.gcBackups)
        Me.Controls.Add(Me.lblFolder)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmXBackup"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Backup / Restore"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblFolder As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcBackups As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewBackups As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFile As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPath As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnBackup As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRestore As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
