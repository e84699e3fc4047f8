Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXInsurerDetail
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
        Me.lblName = New DevExpress.XtraEditors.LabelControl()
        Me.txtName = New DevExpress.XtraEditors.TextEdit()
        Me.lblAddr1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAddr1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtAddr2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtAddr2a = New DevExpress.XtraEditors.TextEdit()
        Me.txtAddr2b = New DevExpress.XtraEditors.TextEdit()
        Me.lblCounty = New DevExpress.XtraEditors.LabelControl()
        Me.txtCounty = New DevExpress.XtraEditors.TextEdit()
        Me.lblPostcode = New DevExpress.XtraEditors.LabelControl()
        Me.txtPostcode = New DevExpress.XtraEditors.TextEdit()
        Me.lblPhone1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPhone1 = New DevExpress.XtraEditors.TextEdit()
        Me.lblPhone2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPhone2 = New DevExpress.XtraEditors.TextEdit()
        Me.lblFax = New DevExpress.XtraEditors.LabelControl()
        Me.txtFax = New DevExpress.XtraEditors.TextEdit()
        Me.lblNotes = New DevExpress.XtraEditors.LabelControl()
        Me.txtNotes = New DevExpress.XtraEditors.MemoEdit()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(12, 15)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(80, 13)
        Me.lblName.Text = "Name"
        '
        'txtName
        '
        Me.txtName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtName.Location = New System.Drawing.Point(100, 12)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(288, 20)
        Me.txtName.TabIndex = 0
        '
        'lblAddr1
        '
        Me.lblAddr1.Location = New System.Drawing.Point(12, 41)
        Me.lblAddr1.Name = "lblAddr1"
        Me.lblAddr1.Size = New System.Drawing.Size(80, 13)
        Me.lblAddr1.Text = "Address"
        '
        'txtAddr1
        '
        Me.txtAddr1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAddr1.Location = New System.Drawing.Point(100, 38)
        Me.txtAddr1.Name = "txtAddr1"
        Me.txtAddr1.Size = New System.Drawing.Size(288, 20)
        Me.txtAddr1.TabIndex = 1
        '
        'txtAddr2
        '
        Me.txtAddr2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAddr2.Location = New System.Drawing.Point(100, 64)
        Me.txtAddr2.Name = "txtAddr2"
        Me.txtAddr2.Size = New System.Drawing.Size(288, 20)
        Me.txtAddr2.TabIndex = 2
        '
        'txtAddr2a
        '
        Me.txtAddr2a.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAddr2a.Location = New System.Drawing.Point(100, 90)
        Me.txtAddr2a.Name = "txtAddr2a"
        Me.txtAddr2a.Size = New System.Drawing.Size(288, 20)
        Me.txtAddr2a.TabIndex = 3
        '
        'txtAddr2b
        '
        Me.txtAddr2b.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAddr2b.Location = New System.Drawing.Point(100, 116)
        Me.txtAddr2b.Name = "txtAddr2b"
        Me.txtAddr2b.Size = New System.Drawing.Size(288, 20)
        Me.txtAddr2b.TabIndex = 4
        '
        'lblCounty
        '
        Me.lblCounty.Location = New System.Drawing.Point(12, 145)
        Me.lblCounty.Name = "lblCounty"
        Me.lblCounty.Size = New System.Drawing.Size(80, 13)
        Me.lblCounty.Text = "County"
        '
        'txtCounty
        '
        Me.txtCounty.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCounty.Location = New System.Drawing.Point(100, 142)
        Me.txtCounty.Name = "txtCounty"
        Me.txtCounty.Size = New System.Drawing.Size(288, 20)
        Me.txtCounty.TabIndex = 5
        '
        'lblPostcode
        '
        Me.lblPostcode.Location = New System.Drawing.Point(12, 171)
        Me.lblPostcode.Name = "lblPostcode"
        Me.lblPostcode.Size = New System.Drawing.Size(80, 13)
        Me.lblPostcode.Text = "Postcode"
        '
        'txtPostcode
        '
        Me.txtPostcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPostcode.Location = New System.Drawing.Point(100, 168)
        Me.txtPostcode.Name = "txtPostcode"
        Me.txtPostcode.Size = New System.Drawing.Size(288, 20)
        Me.txtPostcode.TabIndex = 6
        '
        'lblPhone1
        '
        Me.lblPhone1.Location = New System.Drawing.Point(12, 197)
        Me.lblPhone1.Name = "lblPhone1"
        Me.lblPhone1.Size = New System.Drawing.Size(80, 13)
        Me.lblPhone1.Text = "Phone 1"
        '
        'txtPhone1
        '
        Me.txtPhone1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPhone1.Location = New System.Drawing.Point(100, 194)
        Me.txtPhone1.Name = "txtPhone1"
        Me.txtPhone1.Size = New System.Drawing.Size(288, 20)
        Me.txtPhone1.TabIndex = 7
        '
        'lblPhone2
        '
        Me.lblPhone2.Location = New System.Drawing.Point(12, 223)
        Me.lblPhone2.Name = "lblPhone2"
        Me.lblPhone2.Size = New System.Drawing.Size(80, 13)
        Me.lblPhone2.Text = "Phone 2"
        '
        'txtPhone2
        '
        Me.txtPhone2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPhone2.Location = New System.Drawing.Point(100, 220)
        Me.txtPhone2.Name = "txtPhone2"
        Me.txtPhone2.Size = New System.Drawing.Size(288, 20)
        Me.txtPhone2.TabIndex = 8
        '
        'lblFax
        '
        Me.lblFax.Location = New System.Drawing.Point(12, 249)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Size = New System.Drawing.Size(80, 13)
        Me.lblFax.Text = "Fax"
        '
        'txtFax
        '
        Me.txtFax.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFax.Location = New System.Drawing.Point(100, 246)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(288, 20)
        Me.txtFax.TabIndex = 9
        '
        'lblNotes
        '
        Me.lblNotes.Location = New System.Drawing.Point(12, 275)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(80, 13)
        Me.lblNotes.Text = "Notes"
        '
        'txtNotes
        '
        Me.txtNotes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNotes.Location = New System.Drawing.Point(100, 272)
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(288, 70)
        Me.txtNotes.TabIndex = 10
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(220, 352)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 24)
        Me.btnOK.TabIndex = 11
        Me.btnOK.Text = "Save"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(306, 352)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 24)
        Me.btnCancel.TabIndex = 12
        Me.btnCancel.Text = "Cancel"
        '
        'frmXInsurerDetail
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(400, 388)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtNotes)
        Me.Controls.Add(Me.lblNotes)
        Me.Controls.Add(Me.txtFax)
        Me.Controls.Add(Me.lblFax)
        Me.Controls.Add(Me.txtPhone2)
        Me.Controls.Add(Me.lblPhone2)
        Me.Controls.Add(Me.txtPhone1)
        Me.Controls.Add(Me.lblPhone1)
        Me.Controls.Add(Me.txtPostcode)
        Me.Controls.Add(Me.lblPostcode)
        Me.Controls.Add(Me.txtCounty)
        Me.Controls.Add(Me.lblCounty)
        Me.Controls.Add(Me.txtAddr2b)
        Me.Controls.Add(Me.txtAddr2a)
        Me.Controls.Add(Me.txtAddr2)
        Me.Controls.Add(Me.txtAddr1)
        Me.Controls.Add(Me.lblAddr1)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.lblName)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmXInsurerDetail"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Insurer Details"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblAddr1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAddr1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtAddr2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtAddr2a As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtAddr2b As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCounty As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCounty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPostcode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPostcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPhone1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPhone1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPhone2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPhone2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblFax As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNotes As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNotes As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
