Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXAdjust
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXAdjust))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton
        Me.btnLeave = New DevExpress.XtraEditors.SimpleButton
        Me.btnAuto = New DevExpress.XtraEditors.SimpleButton
        Me.btnManual = New DevExpress.XtraEditors.SimpleButton
        Me.lblAdjust = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnCancel)
        Me.PanelControl1.Controls.Add(Me.btnLeave)
        Me.PanelControl1.Controls.Add(Me.btnAuto)
        Me.PanelControl1.Controls.Add(Me.btnManual)
        Me.PanelControl1.Controls.Add(Me.lblAdjust)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(362, 260)
        Me.PanelControl1.TabIndex = 0
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(18, 212)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(328, 25)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel and go back"
        '
        'btnLeave
        '
        Me.btnLeave.Location = New System.Drawing.Point(18, 171)
        Me.btnLeave.Name = "btnLeave"
        Me.btnLeave.Size = New System.Drawing.Size(328, 25)
        Me.btnLeave.TabIndex = 5
        Me.btnLeave.Text = "Update anyway but leave booking alone"
        '
        'btnAuto
        '
        Me.btnAuto.Location = New System.Drawing.Point(18, 130)
        Me.btnAuto.Name = "btnAuto"
        Me.btnAuto.Size = New System.Drawing.Size(328, 25)
        Me.btnAuto.TabIndex = 4
        Me.btnAuto.Text = "Automatically update the dates and services"
        '
        'btnManual
        '
        Me.btnManual.Location = New System.Drawing.Point(18, 89)
        Me.btnManual.Name = "btnManual"
        Me.btnManual.Size = New System.Drawing.Size(328, 25)
        Me.btnManual.TabIndex = 3
        Me.btnManual.Text = "Manually change the booking using wizard ..."
        '
        'lblAdjust
        '
        Me.lblAdjust.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblAdjust.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblAdjust.Appearance.Options.UseFont = True
        Me.lblAdjust.Appearance.Options.UseForeColor = True
        Me.lblAdjust.Location = New System.Drawing.Point(100, 17)
        Me.lblAdjust.Name = "lblAdjust"
        Me.lblAdjust.Size = New System.Drawing.Size(107, 13)
        Me.lblAdjust.TabIndex = 2
        Me.lblAdjust.Text = "overdue by 2 days."
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(18, 49)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(312, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "The booking dates and services are out of date. Do you want to:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(18, 17)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "This customer is"
        '
        'frmXAdjust
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(386, 289)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmXAdjust"
        Me.Text = "Adjust Booking"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnManual As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblAdjust As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnLeave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAuto As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
