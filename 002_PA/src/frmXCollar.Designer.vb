Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXCollar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXCollar))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.panel = New DevExpress.XtraEditors.PanelControl()
        Me.lbl18 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl17 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl16 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl15 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl14 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl13 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl12 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl11 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl10 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl9 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl8 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl7 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl6 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl5 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl3 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl2 = New DevExpress.XtraEditors.LabelControl()
        Me.lbl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbText = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbFont = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbField = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chkDefault = New DevExpress.XtraEditors.CheckEdit()
        Me.txtCollar = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lblInstructions = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panel.SuspendLayout()
        CType(Me.cmbText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFont.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbField.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDefault.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCollar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.panel)
        Me.PanelControl1.Controls.Add(Me.cmbText)
        Me.PanelControl1.Controls.Add(Me.cmbFont)
        Me.PanelControl1.Controls.Add(Me.cmbField)
        Me.PanelControl1.Controls.Add(Me.chkDefault)
        Me.PanelControl1.Controls.Add(Me.txtCollar)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.lblInstructions)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(791, 324)
        Me.PanelControl1.TabIndex = 0
        '
        'panel
        '
        Me.panel.Controls.Add(Me.lbl18)
        Me.panel.Controls.Add(Me.lbl17)
        Me.panel.Controls.Add(Me.lbl16)
        Me.panel.Controls.Add(Me.lbl15)
        Me.panel.Controls.Add(Me.lbl14)
        Me.panel.Controls.Add(Me.lbl13)
        Me.panel.Controls.Add(Me.lbl12)
        Me.panel.Controls.Add(Me.lbl11)
        Me.panel.Controls.Add(Me.lbl10)
        Me.panel.Controls.Add(Me.lbl9)
        Me.panel.Controls.Add(Me.lbl8)
        Me.panel.Controls.Add(Me.lbl7)
        Me.panel.Controls.Add(Me.lbl6)
        Me.panel.Controls.Add(Me.lbl5)
        Me.panel.Controls.Add(Me.lbl4)
        Me.panel.Controls.Add(Me.lbl3)
        Me.panel.Controls.Add(Me.lbl2)
        Me.panel.Controls.Add(Me.lbl1)
        Me.panel.Location = New System.Drawing.Point(104, 55)
        Me.panel.Name = "panel"
        Me.panel.Size = New System.Drawing.Size(668, 182)
        Me.panel.TabIndex = 27
        '
        'lbl18
        '
        Me.lbl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbl18.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lbl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbl18.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lbl18.Location = New System.Drawing.Point(443, 147)
        Me.lbl18.Name = "lbl18"
        Me.lbl18.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.lbl18.Size = New System.Drawing.Size(220, 29)
        Me.lbl18.TabIndex = 44
        Me.lbl18.Text = "x"
        '
        'lbl17
        '
        Me.lbl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbl17.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lbl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbl17.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lbl17.Location = New System.Drawing.Point(224, 147)
        Me.lbl17.Name = "lbl17"
        Me.lbl17.Size = New System.Drawing.Size(220, 29)
        Me.lbl17.TabIndex = 43
        Me.lbl17.Text = "x"
        '
        'lbl16
        '
        Me.lbl16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbl16.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lbl16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbl16.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lbl16.Location = New System.Drawing.Point(5, 147)
        Me.lbl16.Name = "lbl16"
        Me.lbl16.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbl16.Size = New System.Drawing.Size(220, 29)
        Me.lbl16.TabIndex = 42
        Me.lbl16.Text = "x"
        '
        'lbl15
        '
        Me.lbl15.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbl15.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lbl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbl15.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lbl15.Location = New System.Drawing.Point(443, 119)
        Me.lbl15.Name = "lbl15"
        Me.lbl15.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.lbl15.Size = New System.Drawing.Size(220, 29)
        Me.lbl15.TabIndex = 41
        Me.lbl15.Text = "x"
        '
        'lbl14
        '
        Me.lbl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbl14.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lbl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbl14.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lbl14.Location = New System.Drawing.Point(224, 119)
        Me.lbl14.Name = "lbl14"
        Me.lbl14.Size = New System.Drawing.Size(220, 29)
        Me.lbl14.TabIndex = 40
        Me.lbl14.Text = "x"
        '
        'lbl13
        '
        Me.lbl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbl13.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lbl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbl13.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lbl13.Location = New System.Drawing.Point(5, 119)
        Me.lbl13.Name = "lbl13"
        Me.lbl13.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbl13.Size = New System.Drawing.Size(220, 29)
        Me.lbl13.TabIndex = 39
        Me.lbl13.Text = "x"
        '
        'lbl12
        '
        Me.lbl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbl12.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lbl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbl12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lbl12.Location = New System.Drawing.Point(443, 91)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.lbl12.Size = New System.Drawing.Size(220, 29)
        Me.lbl12.TabIndex = 38
        Me.lbl12.Text = "x"
        '
        'lbl11
        '
        Me.lbl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbl11.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lbl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbl11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lbl11.Location = New System.Drawing.Point(224, 91)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(220, 29)
        Me.lbl11.TabIndex = 37
        Me.lbl11.Text = "x"
        '
        'lbl10
        '
        Me.lbl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbl10.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lbl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbl10.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lbl10.Location = New System.Drawing.Point(5, 91)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbl10.Size = New System.Drawing.Size(220, 29)
        Me.lbl10.TabIndex = 36
        Me.lbl10.Text = "x"
        '
        'lbl9
        '
        Me.lbl9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbl9.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lbl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lbl9.Location = New System.Drawing.Point(443, 63)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.lbl9.Size = New System.Drawing.Size(220, 29)
        Me.lbl9.TabIndex = 35
        Me.lbl9.Text = "x"
        '
        'lbl8
        '
        Me.lbl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbl8.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lbl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lbl8.Location = New System.Drawing.Point(224, 63)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(220, 29)
        Me.lbl8.TabIndex = 34
        Me.lbl8.Text = "x"
        '
        'lbl7
        '
        Me.lbl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbl7.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lbl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lbl7.Location = New System.Drawing.Point(5, 63)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbl7.Size = New System.Drawing.Size(220, 29)
        Me.lbl7.TabIndex = 33
        Me.lbl7.Text = "x"
        '
        'lbl6
        '
        Me.lbl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbl6.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lbl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lbl6.Location = New System.Drawing.Point(443, 35)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.lbl6.Size = New System.Drawing.Size(220, 29)
        Me.lbl6.TabIndex = 32
        Me.lbl6.Text = "x"
        '
        'lbl5
        '
        Me.lbl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbl5.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lbl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lbl5.Location = New System.Drawing.Point(224, 35)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(220, 29)
        Me.lbl5.TabIndex = 31
        Me.lbl5.Text = "x"
        '
        'lbl4
        '
        Me.lbl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbl4.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lbl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lbl4.Location = New System.Drawing.Point(5, 35)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbl4.Size = New System.Drawing.Size(220, 29)
        Me.lbl4.TabIndex = 30
        Me.lbl4.Text = "x"
        '
        'lbl3
        '
        Me.lbl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbl3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lbl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lbl3.Location = New System.Drawing.Point(443, 7)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.lbl3.Size = New System.Drawing.Size(220, 29)
        Me.lbl3.TabIndex = 29
        Me.lbl3.Text = "x"
        '
        'lbl2
        '
        Me.lbl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lbl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lbl2.Location = New System.Drawing.Point(224, 7)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(220, 29)
        Me.lbl2.TabIndex = 28
        Me.lbl2.Text = "x"
        '
        'lbl1
        '
        Me.lbl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lbl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lbl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lbl1.Location = New System.Drawing.Point(5, 7)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.lbl1.Size = New System.Drawing.Size(220, 29)
        Me.lbl1.TabIndex = 27
        Me.lbl1.Text = "x"
        '
        'cmbText
        '
        Me.cmbText.Location = New System.Drawing.Point(477, 280)
        Me.cmbText.Name = "cmbText"
        Me.cmbText.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbText.Size = New System.Drawing.Size(286, 20)
        Me.cmbText.TabIndex = 8
        Me.cmbText.Visible = False
        '
        'cmbFont
        '
        Me.cmbFont.Location = New System.Drawing.Point(324, 280)
        Me.cmbFont.Name = "cmbFont"
        Me.cmbFont.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFont.Properties.Items.AddRange(New Object() {"Small font", "Medium font", "Large font", "XLarge font"})
        Me.cmbFont.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbFont.Size = New System.Drawing.Size(147, 20)
        Me.cmbFont.TabIndex = 7
        '
        'cmbField
        '
        Me.cmbField.Location = New System.Drawing.Point(104, 280)
        Me.cmbField.Name = "cmbField"
        Me.cmbField.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbField.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbField.Size = New System.Drawing.Size(214, 20)
        Me.cmbField.TabIndex = 6
        '
        'chkDefault
        '
        Me.chkDefault.Location = New System.Drawing.Point(630, 19)
        Me.chkDefault.Name = "chkDefault"
        Me.chkDefault.Properties.Caption = "Set as default collar"
        Me.chkDefault.Size = New System.Drawing.Size(133, 19)
        Me.chkDefault.TabIndex = 5
        '
        'txtCollar
        '
        Me.txtCollar.Location = New System.Drawing.Point(104, 19)
        Me.txtCollar.Name = "txtCollar"
        Me.txtCollar.Size = New System.Drawing.Size(396, 20)
        Me.txtCollar.TabIndex = 4
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(76, 283)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Field"
        '
        'lblInstructions
        '
        Me.lblInstructions.Location = New System.Drawing.Point(104, 252)
        Me.lblInstructions.Name = "lblInstructions"
        Me.lblInstructions.Size = New System.Drawing.Size(367, 13)
        Me.lblInstructions.TabIndex = 2
        Me.lblInstructions.Text = "(select a field and font size then double click on a cell to add/modify/remove)"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(65, 64)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Layout"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(45, 22)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Description"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(667, 342)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(65, 25)
        Me.btnOK.TabIndex = 29
        Me.btnOK.Text = "Save"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(738, 342)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(65, 25)
        Me.btnCancel.TabIndex = 30
        Me.btnCancel.Text = "Cancel"
        '
        'frmXCollar
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(815, 379)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmXCollar"
        Me.Text = "Edit Collar"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panel.ResumeLayout(False)
        CType(Me.cmbText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFont.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbField.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDefault.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCollar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInstructions As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkDefault As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtCollar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbText As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbFont As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbField As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents panel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lbl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl1 As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
