Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXRateChange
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXRateChange))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.lblDates = New DevExpress.XtraEditors.LabelControl()
        Me.lblWeights = New DevExpress.XtraEditors.LabelControl()
        Me.lblRuns = New DevExpress.XtraEditors.LabelControl()
        Me.lblBreeds = New DevExpress.XtraEditors.LabelControl()
        Me.lblTax = New DevExpress.XtraEditors.LabelControl()
        Me.lblRates = New DevExpress.XtraEditors.LabelControl()
        Me.rg = New DevExpress.XtraEditors.RadioGroup()
        Me.lblMessage = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblChanges = New DevExpress.XtraEditors.LabelControl()
        Me.btnApply = New DevExpress.XtraEditors.SimpleButton()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.progbar = New DevExpress.XtraBars.BarEditItem()
        Me.editProgress = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblUpdating = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.rg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editProgress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.lblDates)
        Me.PanelControl1.Controls.Add(Me.lblWeights)
        Me.PanelControl1.Controls.Add(Me.lblRuns)
        Me.PanelControl1.Controls.Add(Me.lblBreeds)
        Me.PanelControl1.Controls.Add(Me.lblTax)
        Me.PanelControl1.Controls.Add(Me.lblRates)
        Me.PanelControl1.Controls.Add(Me.rg)
        Me.PanelControl1.Controls.Add(Me.lblMessage)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.lblChanges)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(518, 218)
        Me.PanelControl1.TabIndex = 0
        '
        'lblDates
        '
        Me.lblDates.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblDates.Location = New System.Drawing.Point(403, 33)
        Me.lblDates.Name = "lblDates"
        Me.lblDates.Size = New System.Drawing.Size(77, 13)
        Me.lblDates.TabIndex = 10
        Me.lblDates.Text = "Peak/Low Dates"
        '
        'lblWeights
        '
        Me.lblWeights.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblWeights.Location = New System.Drawing.Point(327, 33)
        Me.lblWeights.Name = "lblWeights"
        Me.lblWeights.Size = New System.Drawing.Size(39, 13)
        Me.lblWeights.TabIndex = 9
        Me.lblWeights.Text = "Weights"
        '
        'lblRuns
        '
        Me.lblRuns.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblRuns.Location = New System.Drawing.Point(247, 33)
        Me.lblRuns.Name = "lblRuns"
        Me.lblRuns.Size = New System.Drawing.Size(46, 13)
        Me.lblRuns.TabIndex = 8
        Me.lblRuns.Text = "Run Sizes"
        '
        'lblBreeds
        '
        Me.lblBreeds.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblBreeds.Location = New System.Drawing.Point(180, 33)
        Me.lblBreeds.Name = "lblBreeds"
        Me.lblBreeds.Size = New System.Drawing.Size(33, 13)
        Me.lblBreeds.TabIndex = 7
        Me.lblBreeds.Text = "Breeds"
        '
        'lblTax
        '
        Me.lblTax.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblTax.Location = New System.Drawing.Point(71, 33)
        Me.lblTax.Name = "lblTax"
        Me.lblTax.Size = New System.Drawing.Size(84, 13)
        Me.lblTax.TabIndex = 6
        Me.lblTax.Text = "Service Sales Tax"
        '
        'lblRates
        '
        Me.lblRates.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblRates.Location = New System.Drawing.Point(16, 33)
        Me.lblRates.Name = "lblRates"
        Me.lblRates.Size = New System.Drawing.Size(28, 13)
        Me.lblRates.TabIndex = 5
        Me.lblRates.Text = "Rates"
        '
        'rg
        '
        Me.rg.Location = New System.Drawing.Point(119, 102)
        Me.rg.Name = "rg"
        Me.rg.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Apply your changes (recalculate) to current and future bookings"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Apply your changes (recalculate) to future bookings only"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Leave bookings alone")})
        Me.rg.Size = New System.Drawing.Size(370, 89)
        Me.rg.TabIndex = 4
        '
        'lblMessage
        '
        Me.lblMessage.Location = New System.Drawing.Point(16, 74)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(473, 13)
        Me.lblMessage.TabIndex = 3
        Me.lblMessage.Text = "Your changes will apply to new bookings when you add them and existing ones if you" & _
            " modify them."
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(16, 112)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(86, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Would you like to:"
        '
        'lblChanges
        '
        Me.lblChanges.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblChanges.Location = New System.Drawing.Point(16, 14)
        Me.lblChanges.Name = "lblChanges"
        Me.lblChanges.Size = New System.Drawing.Size(461, 13)
        Me.lblChanges.TabIndex = 0
        Me.lblChanges.Text = "If you have changed any of the following then this may affect your booking totals" & _
            ":"
        '
        'btnApply
        '
        Me.btnApply.Location = New System.Drawing.Point(465, 236)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(65, 25)
        Me.btnApply.TabIndex = 117
        Me.btnApply.Text = "Apply"
        '
        'BarManager1
        '
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.progbar})
        Me.BarManager1.MaxItemId = 5
        Me.BarManager1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.editProgress})
        '
        'Bar1
        '
        Me.Bar1.BarName = "Custom 3"
        Me.Bar1.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar1.FloatLocation = New System.Drawing.Point(1384, 390)
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.progbar)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Custom 3"
        '
        'progbar
        '
        Me.progbar.AutoFillWidth = True
        Me.progbar.Caption = "BarEditItem2"
        Me.progbar.Edit = Me.editProgress
        Me.progbar.Id = 4
        Me.progbar.Name = "progbar"
        Me.progbar.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        Me.progbar.Width = 300
        '
        'editProgress
        '
        Me.editProgress.Name = "editProgress"
        Me.editProgress.ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Solid
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(542, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 275)
        Me.barDockControlBottom.Size = New System.Drawing.Size(542, 29)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 275)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(542, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 275)
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'lblUpdating
        '
        Me.lblUpdating.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblUpdating.Location = New System.Drawing.Point(12, 256)
        Me.lblUpdating.Name = "lblUpdating"
        Me.lblUpdating.Size = New System.Drawing.Size(58, 13)
        Me.lblUpdating.TabIndex = 122
        Me.lblUpdating.Text = "Updating ..."
        '
        'frmXRateChange
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(542, 304)
        Me.Controls.Add(Me.lblUpdating)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmXRateChange"
        Me.Text = "Update Bookings"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.rg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editProgress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblMessage As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblChanges As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rg As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnApply As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents lblWeights As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRuns As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBreeds As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTax As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRates As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDates As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents progbar As DevExpress.XtraBars.BarEditItem
    Friend WithEvents editProgress As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents lblUpdating As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
