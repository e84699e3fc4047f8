Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXSecurity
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXSecurity))
        Me.sf = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lstReports = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.lstFunctions = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.lstMenus = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.sf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sf.SuspendLayout()
        CType(Me.lstReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstFunctions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstMenus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sf
        '
        Me.sf.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sf.AppearanceCaption.Options.UseFont = True
        Me.sf.Controls.Add(Me.LabelControl3)
        Me.sf.Controls.Add(Me.LabelControl2)
        Me.sf.Controls.Add(Me.LabelControl1)
        Me.sf.Controls.Add(Me.lstReports)
        Me.sf.Controls.Add(Me.lstFunctions)
        Me.sf.Controls.Add(Me.lstMenus)
        Me.sf.Location = New System.Drawing.Point(12, 12)
        Me.sf.Name = "sf"
        Me.sf.Size = New System.Drawing.Size(624, 329)
        Me.sf.TabIndex = 0
        Me.sf.Text = "Access Permissions for ..."
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Location = New System.Drawing.Point(399, 38)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "Reports"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Location = New System.Drawing.Point(15, 38)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "Menus"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Location = New System.Drawing.Point(207, 38)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "Functions"
        '
        'lstReports
        '
        Me.lstReports.CheckOnClick = True
        Me.lstReports.Location = New System.Drawing.Point(420, 57)
        Me.lstReports.Name = "lstReports"
        Me.lstReports.Size = New System.Drawing.Size(185, 257)
        Me.lstReports.TabIndex = 2
        '
        'lstFunctions
        '
        Me.lstFunctions.CheckOnClick = True
        Me.lstFunctions.Location = New System.Drawing.Point(217, 57)
        Me.lstFunctions.Name = "lstFunctions"
        Me.lstFunctions.Size = New System.Drawing.Size(185, 257)
        Me.lstFunctions.TabIndex = 1
        '
        'lstMenus
        '
        Me.lstMenus.CheckOnClick = True
        Me.lstMenus.Location = New System.Drawing.Point(15, 57)
        Me.lstMenus.Name = "lstMenus"
        Me.lstMenus.Size = New System.Drawing.Size(185, 257)
        Me.lstMenus.TabIndex = 0
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(500, 347)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(65, 25)
        Me.btnOK.TabIndex = 32
        Me.btnOK.Text = "Save"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(571, 347)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(65, 25)
        Me.btnCancel.TabIndex = 31
        Me.btnCancel.Text = "Cancel"
        '
        'frmXSecurity
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(648, 384)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.sf)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmXSecurity"
        Me.Text = "Security"
        CType(Me.sf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sf.ResumeLayout(False)
        Me.sf.PerformLayout()
        CType(Me.lstReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstFunctions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstMenus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents sf As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lstReports As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents lstFunctions As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents lstMenus As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl

End Class
End Namespace
