Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXPrintCollar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXPrintCollar))
        Me.lblSize = New DevExpress.XtraEditors.TextEdit()
        Me.chkDefault = New DevExpress.XtraEditors.CheckEdit()
        Me.cmbSize = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbCollar = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbPrinter = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblType = New DevExpress.XtraEditors.LabelControl()
        Me.lblSize1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblCollarSize = New DevExpress.XtraEditors.LabelControl()
        Me.lblSize2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.sf = New DevExpress.XtraEditors.GroupControl()
        CType(Me.lblSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDefault.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCollar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPrinter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sf.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblSize
        '
        Me.lblSize.Location = New System.Drawing.Point(141, 88)
        Me.lblSize.Name = "lblSize"
        Me.lblSize.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblSize.Properties.Appearance.Options.UseFont = True
        Me.lblSize.Properties.ReadOnly = True
        Me.lblSize.Size = New System.Drawing.Size(39, 20)
        Me.lblSize.TabIndex = 9
        '
        'chkDefault
        '
        Me.chkDefault.Location = New System.Drawing.Point(222, 115)
        Me.chkDefault.Name = "chkDefault"
        Me.chkDefault.Properties.Caption = "Set as new default size"
        Me.chkDefault.Size = New System.Drawing.Size(147, 19)
        Me.chkDefault.TabIndex = 8
        '
        'cmbSize
        '
        Me.cmbSize.Location = New System.Drawing.Point(141, 114)
        Me.cmbSize.Name = "cmbSize"
        Me.cmbSize.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSize.Properties.Items.AddRange(New Object() {"6", "12", "18", "24", "30", "36", "42", "48", "54", "60", "66", "72"})
        Me.cmbSize.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbSize.Size = New System.Drawing.Size(56, 20)
        Me.cmbSize.TabIndex = 7
        '
        'cmbCollar
        '
        Me.cmbCollar.Location = New System.Drawing.Point(141, 62)
        Me.cmbCollar.Name = "cmbCollar"
        Me.cmbCollar.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCollar.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCollar.Size = New System.Drawing.Size(213, 20)
        Me.cmbCollar.TabIndex = 6
        '
        'cmbPrinter
        '
        Me.cmbPrinter.Location = New System.Drawing.Point(141, 36)
        Me.cmbPrinter.Name = "cmbPrinter"
        Me.cmbPrinter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPrinter.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPrinter.Size = New System.Drawing.Size(213, 20)
        Me.cmbPrinter.TabIndex = 5
        '
        'lblType
        '
        Me.lblType.Location = New System.Drawing.Point(108, 65)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(27, 13)
        Me.lblType.TabIndex = 4
        Me.lblType.Text = "Collar"
        '
        'lblSize1
        '
        Me.lblSize1.Location = New System.Drawing.Point(38, 91)
        Me.lblSize1.Name = "lblSize1"
        Me.lblSize1.Size = New System.Drawing.Size(97, 13)
        Me.lblSize1.TabIndex = 3
        Me.lblSize1.Text = "Default size (inches)"
        '
        'lblCollarSize
        '
        Me.lblCollarSize.Location = New System.Drawing.Point(45, 117)
        Me.lblCollarSize.Name = "lblCollarSize"
        Me.lblCollarSize.Size = New System.Drawing.Size(90, 13)
        Me.lblCollarSize.TabIndex = 2
        Me.lblCollarSize.Text = "Collar Size (inches)"
        '
        'lblSize2
        '
        Me.lblSize2.Location = New System.Drawing.Point(187, 91)
        Me.lblSize2.Name = "lblSize2"
        Me.lblSize2.Size = New System.Drawing.Size(53, 13)
        Me.lblSize2.TabIndex = 1
        Me.lblSize2.Text = "for this pet"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(103, 39)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(32, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Printer"
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(312, 175)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(65, 25)
        Me.btnPrint.TabIndex = 115
        Me.btnPrint.Text = "Print"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(383, 175)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(65, 25)
        Me.btnCancel.TabIndex = 114
        Me.btnCancel.Text = "Cancel"
        '
        'sf
        '
        Me.sf.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sf.AppearanceCaption.Options.UseFont = True
        Me.sf.Controls.Add(Me.lblSize)
        Me.sf.Controls.Add(Me.cmbPrinter)
        Me.sf.Controls.Add(Me.chkDefault)
        Me.sf.Controls.Add(Me.LabelControl1)
        Me.sf.Controls.Add(Me.cmbSize)
        Me.sf.Controls.Add(Me.lblSize2)
        Me.sf.Controls.Add(Me.cmbCollar)
        Me.sf.Controls.Add(Me.lblCollarSize)
        Me.sf.Controls.Add(Me.lblSize1)
        Me.sf.Controls.Add(Me.lblType)
        Me.sf.Location = New System.Drawing.Point(12, 12)
        Me.sf.Name = "sf"
        Me.sf.Size = New System.Drawing.Size(436, 157)
        Me.sf.TabIndex = 116
        Me.sf.Text = "pet"
        '
        'frmXPrintCollar
        '
        Me.AcceptButton = Me.btnPrint
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(460, 211)
        Me.Controls.Add(Me.sf)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmXPrintCollar"
        Me.Text = "Print Collar"
        CType(Me.lblSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDefault.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCollar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPrinter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sf.ResumeLayout(False)
        Me.sf.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmbSize As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCollar As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbPrinter As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblType As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSize1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCollarSize As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSize2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkDefault As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblSize As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents sf As DevExpress.XtraEditors.GroupControl
End Class
End Namespace
