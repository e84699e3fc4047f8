Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXCheckIn2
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
        Me.components = New System.ComponentModel.Container()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXCheckIn2))
        Me.dtpCheckIn = New DevExpress.XtraEditors.DateEdit()
        Me.dteCheckIn = New DevExpress.XtraEditors.TimeEdit()
        Me.lblInDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblInTime = New DevExpress.XtraEditors.LabelControl()
        Me.sfCheckIn = New DevExpress.XtraEditors.GroupControl()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCheckIn = New DevExpress.XtraEditors.SimpleButton()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barStatus = New DevExpress.XtraBars.Bar()
        Me.btnBalance = New DevExpress.XtraBars.BarButtonItem()
        Me.ssPetWarning = New DevExpress.XtraBars.BarStaticItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        CType(Me.dtpCheckIn.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCheckIn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteCheckIn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfCheckIn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfCheckIn.SuspendLayout()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtpCheckIn
        '
        Me.dtpCheckIn.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpCheckIn.Location = New System.Drawing.Point(131, 34)
        Me.dtpCheckIn.Name = "dtpCheckIn"
        Me.dtpCheckIn.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCheckIn.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCheckIn.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCheckIn.Size = New System.Drawing.Size(115, 20)
        Me.dtpCheckIn.TabIndex = 91
        '
        'dteCheckIn
        '
        Me.dteCheckIn.EditValue = New Date(2010, 5, 24, 0, 0, 0, 0)
        Me.dteCheckIn.Location = New System.Drawing.Point(332, 34)
        Me.dteCheckIn.Name = "dteCheckIn"
        Me.dteCheckIn.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteCheckIn.Properties.Mask.EditMask = "t"
        Me.dteCheckIn.Size = New System.Drawing.Size(80, 20)
        Me.dteCheckIn.TabIndex = 96
        '
        'lblInDate
        '
        Me.lblInDate.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblInDate.Location = New System.Drawing.Point(83, 37)
        Me.lblInDate.Name = "lblInDate"
        Me.lblInDate.Size = New System.Drawing.Size(42, 13)
        Me.lblInDate.TabIndex = 97
        Me.lblInDate.Text = "IN Date"
        '
        'lblInTime
        '
        Me.lblInTime.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblInTime.Location = New System.Drawing.Point(283, 37)
        Me.lblInTime.Name = "lblInTime"
        Me.lblInTime.Size = New System.Drawing.Size(43, 13)
        Me.lblInTime.TabIndex = 98
        Me.lblInTime.Text = "IN Time"
        '
        'sfCheckIn
        '
        Me.sfCheckIn.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfCheckIn.AppearanceCaption.Options.UseFont = True
        Me.sfCheckIn.Controls.Add(Me.dtpCheckIn)
        Me.sfCheckIn.Controls.Add(Me.dteCheckIn)
        Me.sfCheckIn.Controls.Add(Me.lblInDate)
        Me.sfCheckIn.Controls.Add(Me.lblInTime)
        Me.sfCheckIn.Location = New System.Drawing.Point(12, 12)
        Me.sfCheckIn.Name = "sfCheckIn"
        Me.sfCheckIn.Size = New System.Drawing.Size(598, 71)
        Me.sfCheckIn.TabIndex = 103
        Me.sfCheckIn.Text = "Check In for ..."
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(545, 89)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(65, 25)
        Me.btnCancel.TabIndex = 110
        Me.btnCancel.Text = "Cancel"
        '
        'btnCheckIn
        '
        Me.btnCheckIn.Location = New System.Drawing.Point(474, 89)
        Me.btnCheckIn.Name = "btnCheckIn"
        Me.btnCheckIn.Size = New System.Drawing.Size(65, 25)
        Me.btnCheckIn.TabIndex = 111
        Me.btnCheckIn.Text = "Check In"
        '
        'BarManager1
        '
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.barStatus})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ssPetWarning, Me.btnBalance})
        Me.BarManager1.MaxItemId = 3
        '
        'barStatus
        '
        Me.barStatus.BarName = "barStatus"
        Me.barStatus.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.barStatus.DockCol = 0
        Me.barStatus.DockRow = 0
        Me.barStatus.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.barStatus.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnBalance), New DevExpress.XtraBars.LinkPersistInfo(Me.ssPetWarning)})
        Me.barStatus.OptionsBar.AllowQuickCustomization = False
        Me.barStatus.OptionsBar.DrawDragBorder = False
        Me.barStatus.OptionsBar.UseWholeRow = True
        Me.barStatus.Text = "barStatus"
        '
        'btnBalance
        '
        Me.btnBalance.Caption = "Customer Balance 000.00"
        Me.btnBalance.Id = 2
        Me.btnBalance.Name = "btnBalance"
        ToolTipItem1.Text = "Click here to goto Invoice screen."
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnBalance.SuperTip = SuperToolTip1
        '
        'ssPetWarning
        '
        Me.ssPetWarning.Appearance.ForeColor = System.Drawing.Color.Red
        Me.ssPetWarning.Appearance.Options.UseForeColor = True
        Me.ssPetWarning.Appearance.Options.UseTextOptions = True
        Me.ssPetWarning.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.ssPetWarning.Caption = "Pet Warning"
        Me.ssPetWarning.Id = 1
        Me.ssPetWarning.Name = "ssPetWarning"
        Me.ssPetWarning.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(621, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 122)
        Me.barDockControlBottom.Size = New System.Drawing.Size(621, 29)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 122)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(621, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 122)
        '
        'frmXCheckIn2
        '
        Me.AcceptButton = Me.btnCheckIn
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(621, 151)
        Me.Controls.Add(Me.btnCheckIn)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.sfCheckIn)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmXCheckIn2"
        Me.Text = "Check In"
        CType(Me.dtpCheckIn.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCheckIn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteCheckIn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfCheckIn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfCheckIn.ResumeLayout(False)
        Me.sfCheckIn.PerformLayout()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtpCheckIn As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblInTime As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dteCheckIn As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents sfCheckIn As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCheckIn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barStatus As DevExpress.XtraBars.Bar
    Friend WithEvents ssPetWarning As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnBalance As DevExpress.XtraBars.BarButtonItem
End Class
End Namespace
