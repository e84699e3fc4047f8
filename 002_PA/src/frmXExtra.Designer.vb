Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXExtra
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
        Me.lblDesc = New DevExpress.XtraEditors.LabelControl()
        Me.cmbDesc = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblPrice = New DevExpress.XtraEditors.LabelControl()
        Me.spinPrice = New DevExpress.XtraEditors.SpinEdit()
        Me.lblQuantity = New DevExpress.XtraEditors.LabelControl()
        Me.spinQuantity = New DevExpress.XtraEditors.SpinEdit()
        Me.lblVat = New DevExpress.XtraEditors.LabelControl()
        Me.spinVat = New DevExpress.XtraEditors.SpinEdit()
        Me.lblVat2 = New DevExpress.XtraEditors.LabelControl()
        Me.spinVat2 = New DevExpress.XtraEditors.SpinEdit()
        Me.lblTotal = New DevExpress.XtraEditors.LabelControl()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'lblDesc
        '
        Me.lblDesc.Location = New System.Drawing.Point(12, 15)
        Me.lblDesc.Name = "lblDesc"
        Me.lblDesc.Size = New System.Drawing.Size(80, 13)
        Me.lblDesc.Text = "Description"
        '
        'cmbDesc
        '
        Me.cmbDesc.Location = New System.Drawing.Point(110, 12)
        Me.cmbDesc.Name = "cmbDesc"
        Me.cmbDesc.Size = New System.Drawing.Size(278, 20)
        Me.cmbDesc.TabIndex = 0
        '
        'lblPrice
        '
        Me.lblPrice.Location = New System.Drawing.Point(12, 41)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Size = New System.Drawing.Size(80, 13)
        Me.lblPrice.Text = "Unit Price"
        '
        'spinPrice
        '
        Me.spinPrice.Location = New System.Drawing.Point(110, 38)
        Me.spinPrice.Name = "spinPrice"
        Me.spinPrice.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinPrice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinPrice.Properties.IsFloatValue = True
        Me.spinPrice.Properties.Mask.EditMask = "n2"
        Me.spinPrice.Properties.MaxValue = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.spinPrice.Size = New System.Drawing.Size(100, 20)
        Me.spinPrice.TabIndex = 1
        '
        'lblQuantity
        '
        Me.lblQuantity.Location = New System.Drawing.Point(12, 67)
        Me.lblQuantity.Name = "lblQuantity"
        Me.lblQuantity.Size = New System.Drawing.Size(80, 13)
        Me.lblQuantity.Text = "Quantity"
        '
        'spinQuantity
        '
        Me.spinQuantity.Location = New System.Drawing.Point(110, 64)
        Me.spinQuantity.Name = "spinQuantity"
        Me.spinQuantity.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinQuantity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinQuantity.Properties.IsFloatValue = False
        Me.spinQuantity.Properties.Mask.EditMask = "N00"
        Me.spinQuantity.Properties.MaxValue = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.spinQuantity.Size = New System.Drawing.Size(100, 20)
        Me.spinQuantity.TabIndex = 2
        '
        'lblVat
        '
        Me.lblVat.Location = New System.Drawing.Point(12, 93)
        Me.lblVat.Name = "lblVat"
        Me.lblVat.Size = New System.Drawing.Size(80, 13)
        Me.lblVat.Text = "Tax %"
        '
        'spinVat
        '
        Me.spinVat.Location = New System.Drawing.Point(110, 90)
        Me.spinVat.Name = "spinVat"
        Me.spinVat.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinVat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinVat.Properties.IsFloatValue = True
        Me.spinVat.Properties.Mask.EditMask = "n3"
        Me.spinVat.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.spinVat.Size = New System.Drawing.Size(100, 20)
        Me.spinVat.TabIndex = 3
        '
        'lblVat2
        '
        Me.lblVat2.Location = New System.Drawing.Point(12, 119)
        Me.lblVat2.Name = "lblVat2"
        Me.lblVat2.Size = New System.Drawing.Size(80, 13)
        Me.lblVat2.Text = "Tax 2 %"
        '
        'spinVat2
        '
        Me.spinVat2.Location = New System.Drawing.Point(110, 116)
        Me.spinVat2.Name = "spinVat2"
        Me.spinVat2.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinVat2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinVat2.Properties.IsFloatValue = True
        Me.spinVat2.Properties.Mask.EditMask = "n3"
        Me.spinVat2.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.spinVat2.Size = New System.Drawing.Size(100, 20)
        Me.spinVat2.TabIndex = 4
        '
        'lblTotal
        '
        Me.lblTotal.Location = New System.Drawing.Point(110, 146)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(278, 13)
        Me.lblTotal.Text = ""
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(220, 196)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 24)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(306, 196)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 24)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        '
        'frmXExtra
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(400, 230)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.spinVat2)
        Me.Controls.Add(Me.lblVat2)
        Me.Controls.Add(Me.spinVat)
        Me.Controls.Add(Me.lblVat)
        Me.Controls.Add(Me.spinQuantity)
        Me.Controls.Add(Me.lblQuantity)
        Me.Controls.Add(Me.spinPrice)
        Me.Controls.Add(Me.lblPrice)
        Me.Controls.Add(Me.cmbDesc)
        Me.Controls.Add(Me.lblDesc)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmXExtra"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Extra"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbDesc As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblPrice As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinPrice As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblQuantity As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinQuantity As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblVat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinVat As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblVat2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinVat2 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblTotal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
