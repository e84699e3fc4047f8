Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXBookingNotes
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
        Me.gcNotes = New DevExpress.XtraGrid.GridControl()
        Me.viewNotes = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPetIX = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNoteIX = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPetName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSrvCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'gcNotes
        '
        Me.gcNotes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcNotes.Location = New System.Drawing.Point(12, 12)
        Me.gcNotes.MainView = Me.viewNotes
        Me.gcNotes.Name = "gcNotes"
        Me.gcNotes.Size = New System.Drawing.Size(456, 276)
        Me.gcNotes.TabIndex = 0
        Me.gcNotes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewNotes})
        '
        'viewNotes
        '
        Me.viewNotes.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPetIX, Me.colNoteIX, Me.colPetName, Me.colSrvCode, Me.colNotes})
        Me.viewNotes.GridControl = Me.gcNotes
        Me.viewNotes.Name = "viewNotes"
        Me.viewNotes.OptionsView.ShowGroupPanel = False
        '
        'colPetIX
        '
        Me.colPetIX.Caption = "pet_ix"
        Me.colPetIX.FieldName = "pet_ix"
        Me.colPetIX.Name = "colPetIX"
        '
        'colNoteIX
        '
        Me.colNoteIX.Caption = "note_ix"
        Me.colNoteIX.FieldName = "note_ix"
        Me.colNoteIX.Name = "colNoteIX"
        '
        'colPetName
        '
        Me.colPetName.Caption = "Pet"
        Me.colPetName.FieldName = "pet_name"
        Me.colPetName.Name = "colPetName"
        Me.colPetName.Visible = True
        Me.colPetName.VisibleIndex = 0
        Me.colPetName.Width = 90
        '
        'colSrvCode
        '
        Me.colSrvCode.Caption = "Service"
        Me.colSrvCode.FieldName = "srv_code"
        Me.colSrvCode.Name = "colSrvCode"
        Me.colSrvCode.Visible = True
        Me.colSrvCode.VisibleIndex = 1
        Me.colSrvCode.Width = 90
        '
        'colNotes
        '
        Me.colNotes.Caption = "Notes"
        Me.colNotes.FieldName = "notes"
        Me.colNotes.Name = "colNotes"
        Me.colNotes.Visible = True
        Me.colNotes.VisibleIndex = 2
        Me.colNotes.Width = 260
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(298, 296)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 24)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(384, 296)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 24)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        '
        'frmXBookingNotes
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(480, 330)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.gcNotes)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmXBookingNotes"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Booking Notes"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gcNotes As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewNotes As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPetIX As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNoteIX As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPetName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSrvCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
