Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXRunMap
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXRunMap))
        Me.PanelMain = New DevExpress.XtraEditors.PanelControl()
        Me.PanelView = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbFormat = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnPrintNow = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.listMap = New DevExpress.XtraEditors.ListBoxControl()
        Me.dtpDate = New DevExpress.XtraEditors.DateEdit()
        Me.btnPreview = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelEdit = New DevExpress.XtraEditors.PanelControl()
        Me.cmbFontSize = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.btnLoad = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbOrientation = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbRunCode = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbPaperSize = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.PanelPic = New DevExpress.XtraEditors.PanelControl()
        Me.scrollPanel = New DevExpress.XtraEditors.XtraScrollableControl()
        Me.picMap = New DevExpress.XtraEditors.PictureEdit()
        Me.lblNoMapsDefined = New DevExpress.XtraEditors.LabelControl()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.dlgBrowse = New System.Windows.Forms.OpenFileDialog()
        Me.txtCell1 = New DevExpress.XtraEditors.MemoEdit()
        Me.PrintingSystem1 = New DevExpress.XtraPrinting.PrintingSystem(Me.components)
        Me.txtCell = New DevExpress.XtraEditors.LabelControl()
        Me.chkBreed = New System.Windows.Forms.CheckBox()
        CType(Me.PanelMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelMain.SuspendLayout()
        CType(Me.PanelView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelView.SuspendLayout()
        CType(Me.cmbFormat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.listMap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEdit.SuspendLayout()
        CType(Me.cmbFontSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbOrientation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbRunCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPaperSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelPic.SuspendLayout()
        Me.scrollPanel.SuspendLayout()
        CType(Me.picMap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCell1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintingSystem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelMain
        '
        Me.PanelMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelMain.Controls.Add(Me.PanelView)
        Me.PanelMain.Controls.Add(Me.PanelEdit)
        Me.PanelMain.Controls.Add(Me.PanelPic)
        Me.PanelMain.Location = New System.Drawing.Point(12, 12)
        Me.PanelMain.Name = "PanelMain"
        Me.PanelMain.Size = New System.Drawing.Size(679, 412)
        Me.PanelMain.TabIndex = 0
        '
        'PanelView
        '
        Me.PanelView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelView.Controls.Add(Me.chkBreed)
        Me.PanelView.Controls.Add(Me.LabelControl8)
        Me.PanelView.Controls.Add(Me.cmbFormat)
        Me.PanelView.Controls.Add(Me.btnPrintNow)
        Me.PanelView.Controls.Add(Me.btnPrint)
        Me.PanelView.Controls.Add(Me.LabelControl6)
        Me.PanelView.Controls.Add(Me.listMap)
        Me.PanelView.Controls.Add(Me.dtpDate)
        Me.PanelView.Controls.Add(Me.btnPreview)
        Me.PanelView.Controls.Add(Me.LabelControl10)
        Me.PanelView.Location = New System.Drawing.Point(5, 5)
        Me.PanelView.Name = "PanelView"
        Me.PanelView.Size = New System.Drawing.Size(167, 402)
        Me.PanelView.TabIndex = 35
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(10, 210)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl8.TabIndex = 87
        Me.LabelControl8.Text = "Format"
        '
        'cmbFormat
        '
        Me.cmbFormat.Location = New System.Drawing.Point(57, 208)
        Me.cmbFormat.Name = "cmbFormat"
        Me.cmbFormat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFormat.Properties.Items.AddRange(New Object() {"New Line", "Same Line"})
        Me.cmbFormat.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbFormat.Size = New System.Drawing.Size(92, 20)
        Me.cmbFormat.TabIndex = 88
        '
        'btnPrintNow
        '
        Me.btnPrintNow.Location = New System.Drawing.Point(10, 338)
        Me.btnPrintNow.Name = "btnPrintNow"
        Me.btnPrintNow.Size = New System.Drawing.Size(139, 25)
        Me.btnPrintNow.TabIndex = 86
        Me.btnPrintNow.Text = "Print Now"
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(10, 307)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(139, 25)
        Me.btnPrint.TabIndex = 85
        Me.btnPrint.Text = "Print ..."
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(10, 9)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(23, 13)
        Me.LabelControl6.TabIndex = 84
        Me.LabelControl6.Text = "Date"
        '
        'listMap
        '
        Me.listMap.Location = New System.Drawing.Point(10, 83)
        Me.listMap.Name = "listMap"
        Me.listMap.Size = New System.Drawing.Size(139, 103)
        Me.listMap.TabIndex = 34
        '
        'dtpDate
        '
        Me.dtpDate.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpDate.Location = New System.Drawing.Point(10, 28)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpDate.Properties.EditValueChangedDelay = 1500
        Me.dtpDate.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.dtpDate.Size = New System.Drawing.Size(115, 20)
        Me.dtpDate.TabIndex = 83
        '
        'btnPreview
        '
        Me.btnPreview.Location = New System.Drawing.Point(10, 276)
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Size = New System.Drawing.Size(139, 25)
        Me.btnPreview.TabIndex = 37
        Me.btnPreview.Text = "Preview ..."
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(10, 61)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl10.TabIndex = 8
        Me.LabelControl10.Text = "Run Maps"
        '
        'PanelEdit
        '
        Me.PanelEdit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelEdit.Controls.Add(Me.cmbFontSize)
        Me.PanelEdit.Controls.Add(Me.LabelControl7)
        Me.PanelEdit.Controls.Add(Me.btnLoad)
        Me.PanelEdit.Controls.Add(Me.LabelControl1)
        Me.PanelEdit.Controls.Add(Me.txtName)
        Me.PanelEdit.Controls.Add(Me.LabelControl5)
        Me.PanelEdit.Controls.Add(Me.LabelControl2)
        Me.PanelEdit.Controls.Add(Me.btnAdd)
        Me.PanelEdit.Controls.Add(Me.LabelControl3)
        Me.PanelEdit.Controls.Add(Me.LabelControl4)
        Me.PanelEdit.Controls.Add(Me.cmbOrientation)
        Me.PanelEdit.Controls.Add(Me.cmbRunCode)
        Me.PanelEdit.Controls.Add(Me.cmbPaperSize)
        Me.PanelEdit.Location = New System.Drawing.Point(5, 5)
        Me.PanelEdit.Name = "PanelEdit"
        Me.PanelEdit.Size = New System.Drawing.Size(167, 402)
        Me.PanelEdit.TabIndex = 34
        '
        'cmbFontSize
        '
        Me.cmbFontSize.Location = New System.Drawing.Point(99, 162)
        Me.cmbFontSize.Name = "cmbFontSize"
        Me.cmbFontSize.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFontSize.Properties.Items.AddRange(New Object() {"8", "9", "10", "11", "12", "14", "16", "18", "20"})
        Me.cmbFontSize.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbFontSize.Size = New System.Drawing.Size(50, 20)
        Me.cmbFontSize.TabIndex = 39
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(99, 143)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl7.TabIndex = 38
        Me.LabelControl7.Text = "Font Size"
        '
        'btnLoad
        '
        Me.btnLoad.Location = New System.Drawing.Point(10, 9)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(139, 25)
        Me.btnLoad.TabIndex = 37
        Me.btnLoad.Text = "Load map from file ..."
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(10, 53)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Name"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(10, 72)
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.MaxLength = 15
        Me.txtName.Size = New System.Drawing.Size(139, 20)
        Me.txtName.TabIndex = 1
        '
        'LabelControl5
        '
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl5.Location = New System.Drawing.Point(10, 234)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(152, 154)
        Me.LabelControl5.TabIndex = 35
        Me.LabelControl5.Text = resources.GetString("LabelControl5.Text")
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(10, 143)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Paper Size"
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(121, 207)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(28, 20)
        Me.btnAdd.TabIndex = 34
        Me.btnAdd.Text = "-->"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(10, 98)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl3.TabIndex = 3
        Me.LabelControl3.Text = "Orientation"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(10, 188)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl4.TabIndex = 8
        Me.LabelControl4.Text = "Run Code"
        '
        'cmbOrientation
        '
        Me.cmbOrientation.Location = New System.Drawing.Point(10, 117)
        Me.cmbOrientation.Name = "cmbOrientation"
        Me.cmbOrientation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbOrientation.Properties.Items.AddRange(New Object() {"Portrait", "Landscape"})
        Me.cmbOrientation.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbOrientation.Size = New System.Drawing.Size(139, 20)
        Me.cmbOrientation.TabIndex = 4
        '
        'cmbRunCode
        '
        Me.cmbRunCode.Location = New System.Drawing.Point(10, 207)
        Me.cmbRunCode.Name = "cmbRunCode"
        Me.cmbRunCode.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRunCode.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRunCode.Size = New System.Drawing.Size(105, 20)
        Me.cmbRunCode.TabIndex = 7
        '
        'cmbPaperSize
        '
        Me.cmbPaperSize.Location = New System.Drawing.Point(10, 162)
        Me.cmbPaperSize.Name = "cmbPaperSize"
        Me.cmbPaperSize.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPaperSize.Properties.Items.AddRange(New Object() {"A4", "Letter"})
        Me.cmbPaperSize.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPaperSize.Size = New System.Drawing.Size(77, 20)
        Me.cmbPaperSize.TabIndex = 5
        '
        'PanelPic
        '
        Me.PanelPic.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelPic.Controls.Add(Me.scrollPanel)
        Me.PanelPic.Location = New System.Drawing.Point(176, 5)
        Me.PanelPic.Name = "PanelPic"
        Me.PanelPic.Size = New System.Drawing.Size(498, 402)
        Me.PanelPic.TabIndex = 36
        '
        'scrollPanel
        '
        Me.scrollPanel.Controls.Add(Me.picMap)
        Me.scrollPanel.Controls.Add(Me.lblNoMapsDefined)
        Me.scrollPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scrollPanel.Location = New System.Drawing.Point(2, 2)
        Me.scrollPanel.Name = "scrollPanel"
        Me.scrollPanel.Size = New System.Drawing.Size(494, 398)
        Me.scrollPanel.TabIndex = 6
        '
        'picMap
        '
        Me.picMap.Location = New System.Drawing.Point(0, 0)
        Me.picMap.Name = "picMap"
        Me.picMap.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.picMap.Size = New System.Drawing.Size(378, 361)
        Me.picMap.TabIndex = 0
        '
        'lblNoMapsDefined
        '
        Me.lblNoMapsDefined.Location = New System.Drawing.Point(19, 19)
        Me.lblNoMapsDefined.Name = "lblNoMapsDefined"
        Me.lblNoMapsDefined.Size = New System.Drawing.Size(323, 13)
        Me.lblNoMapsDefined.TabIndex = 35
        Me.lblNoMapsDefined.Text = "No run maps are defined. These can be configured in System Setup"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(555, 430)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(65, 25)
        Me.btnOK.TabIndex = 32
        Me.btnOK.Text = "Save"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(626, 430)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(65, 25)
        Me.btnCancel.TabIndex = 33
        Me.btnCancel.Text = "Cancel"
        '
        'dlgBrowse
        '
        Me.dlgBrowse.RestoreDirectory = True
        '
        'txtCell1
        '
        Me.txtCell1.Location = New System.Drawing.Point(12, 430)
        Me.txtCell1.Name = "txtCell1"
        Me.txtCell1.Properties.ReadOnly = True
        Me.txtCell1.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCell1.Size = New System.Drawing.Size(172, 20)
        Me.txtCell1.TabIndex = 34
        Me.txtCell1.Visible = False
        '
        'txtCell
        '
        Me.txtCell.Location = New System.Drawing.Point(209, 437)
        Me.txtCell.Name = "txtCell"
        Me.txtCell.Size = New System.Drawing.Size(31, 13)
        Me.txtCell.TabIndex = 35
        Me.txtCell.Text = "txtCell"
        Me.txtCell.Visible = False
        '
        'chkBreed
        '
        Me.chkBreed.AutoSize = True
        Me.chkBreed.Location = New System.Drawing.Point(57, 239)
        Me.chkBreed.Name = "chkBreed"
        Me.chkBreed.Size = New System.Drawing.Size(92, 17)
        Me.chkBreed.TabIndex = 89
        Me.chkBreed.Text = "Include Breed"
        Me.chkBreed.UseVisualStyleBackColor = True
        '
        'frmXRunMap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(703, 467)
        Me.Controls.Add(Me.txtCell)
        Me.Controls.Add(Me.txtCell1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.PanelMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(719, 505)
        Me.Name = "frmXRunMap"
        Me.Text = "Run Map"
        CType(Me.PanelMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelMain.ResumeLayout(False)
        CType(Me.PanelView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelView.ResumeLayout(False)
        Me.PanelView.PerformLayout()
        CType(Me.cmbFormat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.listMap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelEdit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEdit.ResumeLayout(False)
        Me.PanelEdit.PerformLayout()
        CType(Me.cmbFontSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbOrientation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbRunCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPaperSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelPic.ResumeLayout(False)
        Me.scrollPanel.ResumeLayout(False)
        Me.scrollPanel.PerformLayout()
        CType(Me.picMap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCell1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintingSystem1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelMain As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbOrientation As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbPaperSize As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents scrollPanel As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents picMap As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbRunCode As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelPic As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnLoad As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dlgBrowse As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PanelEdit As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelView As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnPreview As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents listMap As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents txtCell1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PrintingSystem1 As DevExpress.XtraPrinting.PrintingSystem
    Friend WithEvents btnPrintNow As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblNoMapsDefined As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbFontSize As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtCell As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbFormat As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chkBreed As System.Windows.Forms.CheckBox
End Class
End Namespace
