Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXOutlook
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
        Me.lblExport = New DevExpress.XtraEditors.LabelControl()
        Me.rgExport = New DevExpress.XtraEditors.RadioGroup()
        Me.lblFrom = New DevExpress.XtraEditors.LabelControl()
        Me.dteFrom = New DevExpress.XtraEditors.DateEdit()
        Me.lblTo = New DevExpress.XtraEditors.LabelControl()
        Me.dteTo = New DevExpress.XtraEditors.DateEdit()
        Me.chkNotExported = New DevExpress.XtraEditors.CheckEdit()
        Me.lblEmail = New DevExpress.XtraEditors.LabelControl()
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.lblResult = New DevExpress.XtraEditors.LabelControl()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'lblExport
        '
        Me.lblExport.Location = New System.Drawing.Point(12, 15)
        Me.lblExport.Name = "lblExport"
        Me.lblExport.Size = New System.Drawing.Size(80, 13)
        Me.lblExport.Text = "Export"
        '
        'rgExport
        '
        Me.rgExport.Location = New System.Drawing.Point(100, 10)
        Me.rgExport.Name = "rgExport"
        Me.rgExport.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("B", "Bookings"), New DevExpress.XtraEditors.Controls.RadioGroupItem("C", "Customers")})
        Me.rgExport.Size = New System.Drawing.Size(288, 26)
        Me.rgExport.TabIndex = 0
        '
        'lblFrom
        '
        Me.lblFrom.Location = New System.Drawing.Point(12, 47)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Size = New System.Drawing.Size(80, 13)
        Me.lblFrom.Text = "Bookings from"
        '
        'dteFrom
        '
        Me.dteFrom.Location = New System.Drawing.Point(100, 44)
        Me.dteFrom.Name = "dteFrom"
        Me.dteFrom.EditValue = Nothing
        Me.dteFrom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteFrom.Size = New System.Drawing.Size(100, 20)
        Me.dteFrom.TabIndex = 1
        '
        'lblTo
        '
        Me.lblTo.Location = New System.Drawing.Point(210, 47)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(20, 13)
        Me.lblTo.Text = "to"
        '
        'dteTo
        '
        Me.dteTo.Location = New System.Drawing.Point(236, 44)
        Me.dteTo.Name = "dteTo"
        Me.dteTo.EditValue = Nothing
        Me.dteTo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteTo.Size = New System.Drawing.Size(100, 20)
        Me.dteTo.TabIndex = 2
        '
        'chkNotExported
        '
        Me.chkNotExported.Location = New System.Drawing.Point(98, 70)
        Me.chkNotExported.Name = "chkNotExported"
        Me.chkNotExported.Properties.Caption = "Only bookings not exported before"
        Me.chkNotExported.Size = New System.Drawing.Size(290, 19)
        Me.chkNotExported.TabIndex = 3
        '
        'lblEmail
        '
        Me.lblEmail.Location = New System.Drawing.Point(12, 99)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(80, 13)
        Me.lblEmail.Text = "Send to"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(100, 96)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(288, 20)
        Me.txtEmail.TabIndex = 4
        '
        'lblResult
        '
        Me.lblResult.Location = New System.Drawing.Point(12, 130)
        Me.lblResult.Name = "lblResult"
        Me.lblResult.Size = New System.Drawing.Size(376, 40)
        Me.lblResult.Text = ""
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(220, 196)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 24)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "Export"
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
        'frmXOutlook
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(400, 230)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblResult)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.lblEmail)
        Me.Controls.Add(Me.chkNotExported)
        Me.Controls.Add(Me.dteTo)
        Me.Controls.Add(Me.lblTo)
        Me.Controls.Add(Me.dteFrom)
        Me.Controls.Add(Me.lblFrom)
        Me.Controls.Add(Me.rgExport)
        Me.Controls.Add(Me.lblExport)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmXOutlook"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Outlook Export"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblExport As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rgExport As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblFrom As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dteFrom As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblTo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dteTo As DevExpress.XtraEditors.DateEdit
    Friend WithEvents chkNotExported As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblEmail As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblResult As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
