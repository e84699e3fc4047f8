Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXAudit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXAudit))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSurname = New DevExpress.XtraEditors.TextEdit()
        Me.txtAmount = New DevExpress.XtraEditors.TextEdit()
        Me.txtID = New DevExpress.XtraEditors.TextEdit()
        Me.dtpAudit1 = New DevExpress.XtraEditors.DateEdit()
        Me.dtpStart1 = New DevExpress.XtraEditors.DateEdit()
        Me.dtpEnd1 = New DevExpress.XtraEditors.DateEdit()
        Me.dtpAudit2 = New DevExpress.XtraEditors.DateEdit()
        Me.dtpStart2 = New DevExpress.XtraEditors.DateEdit()
        Me.dtpEnd2 = New DevExpress.XtraEditors.DateEdit()
        Me.chkStart = New DevExpress.XtraEditors.CheckEdit()
        Me.chkEnd = New DevExpress.XtraEditors.CheckEdit()
        Me.chkAudit = New DevExpress.XtraEditors.CheckEdit()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFilter = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbAction = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbSurname = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbAmount = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbID = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbUser = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.gcAudit = New DevExpress.XtraGrid.GridControl()
        Me.viewAudit = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.aud_no = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.aud_init = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.aud_datetime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.aud_action = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.aud_type = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.aud_key = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.aud_bk_start_date = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.aud_bk_end_date = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.aud_cust_no = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.aud_cust_surname = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.aud_amount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnFinish = New DevExpress.XtraEditors.SimpleButton()
        Me.lblWarning = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtSurname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpAudit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpAudit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpStart1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpStart1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEnd1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEnd1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpAudit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpAudit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpStart2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpStart2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEnd2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpEnd2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAudit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAction.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSurname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbUser.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcAudit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewAudit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Controls.Add(Me.LabelControl7)
        Me.PanelControl1.Controls.Add(Me.txtSurname)
        Me.PanelControl1.Controls.Add(Me.txtAmount)
        Me.PanelControl1.Controls.Add(Me.txtID)
        Me.PanelControl1.Controls.Add(Me.dtpAudit1)
        Me.PanelControl1.Controls.Add(Me.dtpStart1)
        Me.PanelControl1.Controls.Add(Me.dtpEnd1)
        Me.PanelControl1.Controls.Add(Me.dtpAudit2)
        Me.PanelControl1.Controls.Add(Me.dtpStart2)
        Me.PanelControl1.Controls.Add(Me.dtpEnd2)
        Me.PanelControl1.Controls.Add(Me.chkStart)
        Me.PanelControl1.Controls.Add(Me.chkEnd)
        Me.PanelControl1.Controls.Add(Me.chkAudit)
        Me.PanelControl1.Controls.Add(Me.btnDelete)
        Me.PanelControl1.Controls.Add(Me.btnFilter)
        Me.PanelControl1.Controls.Add(Me.cmbAction)
        Me.PanelControl1.Controls.Add(Me.cmbType)
        Me.PanelControl1.Controls.Add(Me.cmbSurname)
        Me.PanelControl1.Controls.Add(Me.cmbAmount)
        Me.PanelControl1.Controls.Add(Me.cmbID)
        Me.PanelControl1.Controls.Add(Me.cmbUser)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.gcAudit)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(762, 311)
        Me.PanelControl1.TabIndex = 0
        '
        'LabelControl8
        '
        Me.LabelControl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl8.Location = New System.Drawing.Point(254, 196)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl8.TabIndex = 99
        Me.LabelControl8.Text = "from"
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Location = New System.Drawing.Point(353, 196)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(10, 13)
        Me.LabelControl7.TabIndex = 98
        Me.LabelControl7.Text = "to"
        '
        'txtSurname
        '
        Me.txtSurname.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSurname.Location = New System.Drawing.Point(576, 266)
        Me.txtSurname.Name = "txtSurname"
        Me.txtSurname.Size = New System.Drawing.Size(81, 20)
        Me.txtSurname.TabIndex = 97
        '
        'txtAmount
        '
        Me.txtAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtAmount.Location = New System.Drawing.Point(576, 241)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(81, 20)
        Me.txtAmount.TabIndex = 96
        '
        'txtID
        '
        Me.txtID.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtID.Location = New System.Drawing.Point(576, 215)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(81, 20)
        Me.txtID.TabIndex = 95
        '
        'dtpAudit1
        '
        Me.dtpAudit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dtpAudit1.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpAudit1.Enabled = False
        Me.dtpAudit1.Location = New System.Drawing.Point(228, 215)
        Me.dtpAudit1.Name = "dtpAudit1"
        Me.dtpAudit1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpAudit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpAudit1.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpAudit1.Size = New System.Drawing.Size(97, 20)
        Me.dtpAudit1.TabIndex = 94
        '
        'dtpStart1
        '
        Me.dtpStart1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dtpStart1.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpStart1.Enabled = False
        Me.dtpStart1.Location = New System.Drawing.Point(228, 241)
        Me.dtpStart1.Name = "dtpStart1"
        Me.dtpStart1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpStart1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpStart1.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpStart1.Size = New System.Drawing.Size(97, 20)
        Me.dtpStart1.TabIndex = 93
        '
        'dtpEnd1
        '
        Me.dtpEnd1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dtpEnd1.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpEnd1.Enabled = False
        Me.dtpEnd1.Location = New System.Drawing.Point(228, 267)
        Me.dtpEnd1.Name = "dtpEnd1"
        Me.dtpEnd1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpEnd1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpEnd1.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpEnd1.Size = New System.Drawing.Size(97, 20)
        Me.dtpEnd1.TabIndex = 92
        '
        'dtpAudit2
        '
        Me.dtpAudit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dtpAudit2.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpAudit2.Enabled = False
        Me.dtpAudit2.Location = New System.Drawing.Point(331, 215)
        Me.dtpAudit2.Name = "dtpAudit2"
        Me.dtpAudit2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpAudit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpAudit2.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpAudit2.Size = New System.Drawing.Size(97, 20)
        Me.dtpAudit2.TabIndex = 91
        '
        'dtpStart2
        '
        Me.dtpStart2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dtpStart2.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpStart2.Enabled = False
        Me.dtpStart2.Location = New System.Drawing.Point(331, 241)
        Me.dtpStart2.Name = "dtpStart2"
        Me.dtpStart2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpStart2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpStart2.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpStart2.Size = New System.Drawing.Size(97, 20)
        Me.dtpStart2.TabIndex = 90
        '
        'dtpEnd2
        '
        Me.dtpEnd2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dtpEnd2.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpEnd2.Enabled = False
        Me.dtpEnd2.Location = New System.Drawing.Point(331, 267)
        Me.dtpEnd2.Name = "dtpEnd2"
        Me.dtpEnd2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpEnd2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpEnd2.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpEnd2.Size = New System.Drawing.Size(97, 20)
        Me.dtpEnd2.TabIndex = 89
        '
        'chkStart
        '
        Me.chkStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkStart.Location = New System.Drawing.Point(144, 241)
        Me.chkStart.Name = "chkStart"
        Me.chkStart.Properties.Caption = "Start Date"
        Me.chkStart.Size = New System.Drawing.Size(78, 19)
        Me.chkStart.TabIndex = 47
        '
        'chkEnd
        '
        Me.chkEnd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkEnd.Location = New System.Drawing.Point(144, 267)
        Me.chkEnd.Name = "chkEnd"
        Me.chkEnd.Properties.Caption = "End Date"
        Me.chkEnd.Size = New System.Drawing.Size(78, 19)
        Me.chkEnd.TabIndex = 46
        '
        'chkAudit
        '
        Me.chkAudit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkAudit.Location = New System.Drawing.Point(144, 215)
        Me.chkAudit.Name = "chkAudit"
        Me.chkAudit.Properties.Caption = "Audit Date"
        Me.chkAudit.Size = New System.Drawing.Size(78, 19)
        Me.chkAudit.TabIndex = 45
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(685, 262)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(65, 25)
        Me.btnDelete.TabIndex = 44
        Me.btnDelete.Text = "Delete"
        '
        'btnFilter
        '
        Me.btnFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFilter.Location = New System.Drawing.Point(685, 217)
        Me.btnFilter.Name = "btnFilter"
        Me.btnFilter.Size = New System.Drawing.Size(65, 25)
        Me.btnFilter.TabIndex = 43
        Me.btnFilter.Text = "Filter"
        '
        'cmbAction
        '
        Me.cmbAction.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmbAction.Location = New System.Drawing.Point(46, 241)
        Me.cmbAction.Name = "cmbAction"
        Me.cmbAction.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAction.Properties.Items.AddRange(New Object() {"Any", "Add", "Modify", "Delete", "Confirm", "Cancel", "No-show", "Undo", "Booking", "Provisional", "Stand-by"})
        Me.cmbAction.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbAction.Size = New System.Drawing.Size(81, 20)
        Me.cmbAction.TabIndex = 42
        '
        'cmbType
        '
        Me.cmbType.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmbType.Location = New System.Drawing.Point(46, 267)
        Me.cmbType.Name = "cmbType"
        Me.cmbType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbType.Properties.Items.AddRange(New Object() {"Any", "Booking", "Payment", "Adhoc invoice"})
        Me.cmbType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbType.Size = New System.Drawing.Size(81, 20)
        Me.cmbType.TabIndex = 41
        '
        'cmbSurname
        '
        Me.cmbSurname.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmbSurname.Location = New System.Drawing.Point(489, 266)
        Me.cmbSurname.Name = "cmbSurname"
        Me.cmbSurname.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSurname.Properties.Items.AddRange(New Object() {"Any", "Starts", "Exact", "Contains"})
        Me.cmbSurname.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbSurname.Size = New System.Drawing.Size(81, 20)
        Me.cmbSurname.TabIndex = 40
        '
        'cmbAmount
        '
        Me.cmbAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmbAmount.Location = New System.Drawing.Point(489, 240)
        Me.cmbAmount.Name = "cmbAmount"
        Me.cmbAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAmount.Properties.Items.AddRange(New Object() {"Any", "=", "<", "<=", ">", ">="})
        Me.cmbAmount.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbAmount.Size = New System.Drawing.Size(81, 20)
        Me.cmbAmount.TabIndex = 39
        '
        'cmbID
        '
        Me.cmbID.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmbID.Location = New System.Drawing.Point(489, 215)
        Me.cmbID.Name = "cmbID"
        Me.cmbID.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbID.Properties.Items.AddRange(New Object() {"Any", "=", "<", "<=", ">", ">="})
        Me.cmbID.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbID.Size = New System.Drawing.Size(81, 20)
        Me.cmbID.TabIndex = 38
        '
        'cmbUser
        '
        Me.cmbUser.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmbUser.Location = New System.Drawing.Point(46, 215)
        Me.cmbUser.Name = "cmbUser"
        Me.cmbUser.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbUser.Properties.Items.AddRange(New Object() {"checked-in or future", "checked-in", "in the future", "overdue checking in", "overdue checking out", "that left in last 30 days", "that left in last 3 months", "that left in last 6 months", "that left in last 12 months", "with outstanding invoices", "all that have left", "all bookings"})
        Me.cmbUser.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbUser.Size = New System.Drawing.Size(81, 20)
        Me.cmbUser.TabIndex = 37
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Location = New System.Drawing.Point(441, 218)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(11, 13)
        Me.LabelControl6.TabIndex = 36
        Me.LabelControl6.Text = "ID"
        '
        'LabelControl5
        '
        Me.LabelControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl5.Location = New System.Drawing.Point(9, 269)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl5.TabIndex = 35
        Me.LabelControl5.Text = "Type"
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.Location = New System.Drawing.Point(441, 244)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl4.TabIndex = 34
        Me.LabelControl4.Text = "Amount"
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Location = New System.Drawing.Point(441, 270)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl3.TabIndex = 33
        Me.LabelControl3.Text = "Surname"
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Location = New System.Drawing.Point(9, 244)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl2.TabIndex = 32
        Me.LabelControl2.Text = "Action"
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Location = New System.Drawing.Point(9, 218)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl1.TabIndex = 31
        Me.LabelControl1.Text = "User"
        '
        'gcAudit
        '
        Me.gcAudit.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcAudit.Location = New System.Drawing.Point(5, 5)
        Me.gcAudit.MainView = Me.viewAudit
        Me.gcAudit.Name = "gcAudit"
        Me.gcAudit.Size = New System.Drawing.Size(752, 177)
        Me.gcAudit.TabIndex = 30
        Me.gcAudit.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewAudit})
        '
        'viewAudit
        '
        Me.viewAudit.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.aud_no, Me.aud_init, Me.aud_datetime, Me.aud_action, Me.aud_type, Me.aud_key, Me.aud_bk_start_date, Me.aud_bk_end_date, Me.aud_cust_no, Me.aud_cust_surname, Me.aud_amount, Me.GridColumn1, Me.GridColumn2})
        Me.viewAudit.GridControl = Me.gcAudit
        Me.viewAudit.Name = "viewAudit"
        Me.viewAudit.OptionsBehavior.Editable = False
        Me.viewAudit.OptionsMenu.EnableColumnMenu = False
        Me.viewAudit.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewAudit.OptionsView.ColumnAutoWidth = False
        Me.viewAudit.OptionsView.ShowIndicator = False
        '
        'aud_no
        '
        Me.aud_no.Caption = "Audit ID"
        Me.aud_no.FieldName = "aud_no"
        Me.aud_no.Name = "aud_no"
        '
        'aud_init
        '
        Me.aud_init.Caption = "User"
        Me.aud_init.FieldName = "aud_init"
        Me.aud_init.Name = "aud_init"
        Me.aud_init.Visible = True
        Me.aud_init.VisibleIndex = 0
        '
        'aud_datetime
        '
        Me.aud_datetime.Caption = "Audit Date"
        Me.aud_datetime.FieldName = "aud_datetime"
        Me.aud_datetime.Name = "aud_datetime"
        Me.aud_datetime.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.aud_datetime.SortMode = DevExpress.XtraGrid.ColumnSortMode.Custom
        Me.aud_datetime.Visible = True
        Me.aud_datetime.VisibleIndex = 1
        '
        'aud_action
        '
        Me.aud_action.Caption = "Action"
        Me.aud_action.FieldName = "aud_action"
        Me.aud_action.Name = "aud_action"
        Me.aud_action.Visible = True
        Me.aud_action.VisibleIndex = 2
        '
        'aud_type
        '
        Me.aud_type.Caption = "Type"
        Me.aud_type.FieldName = "aud_type"
        Me.aud_type.Name = "aud_type"
        Me.aud_type.Visible = True
        Me.aud_type.VisibleIndex = 3
        '
        'aud_key
        '
        Me.aud_key.AppearanceCell.Options.UseTextOptions = True
        Me.aud_key.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.aud_key.Caption = "Id"
        Me.aud_key.FieldName = "aud_key"
        Me.aud_key.Name = "aud_key"
        Me.aud_key.Visible = True
        Me.aud_key.VisibleIndex = 4
        '
        'aud_bk_start_date
        '
        Me.aud_bk_start_date.Caption = "Start Date"
        Me.aud_bk_start_date.DisplayFormat.FormatString = "d"
        Me.aud_bk_start_date.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.aud_bk_start_date.FieldName = "aud_bk_start_date"
        Me.aud_bk_start_date.Name = "aud_bk_start_date"
        Me.aud_bk_start_date.Visible = True
        Me.aud_bk_start_date.VisibleIndex = 5
        '
        'aud_bk_end_date
        '
        Me.aud_bk_end_date.Caption = "End Date"
        Me.aud_bk_end_date.DisplayFormat.FormatString = "d"
        Me.aud_bk_end_date.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.aud_bk_end_date.FieldName = "aud_bk_end_date"
        Me.aud_bk_end_date.Name = "aud_bk_end_date"
        Me.aud_bk_end_date.Visible = True
        Me.aud_bk_end_date.VisibleIndex = 6
        '
        'aud_cust_no
        '
        Me.aud_cust_no.AppearanceCell.Options.UseTextOptions = True
        Me.aud_cust_no.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.aud_cust_no.Caption = "Cust Id"
        Me.aud_cust_no.FieldName = "aud_cust_no"
        Me.aud_cust_no.Name = "aud_cust_no"
        Me.aud_cust_no.Visible = True
        Me.aud_cust_no.VisibleIndex = 7
        '
        'aud_cust_surname
        '
        Me.aud_cust_surname.Caption = "Surname"
        Me.aud_cust_surname.FieldName = "aud_cust_surname"
        Me.aud_cust_surname.Name = "aud_cust_surname"
        Me.aud_cust_surname.Visible = True
        Me.aud_cust_surname.VisibleIndex = 8
        '
        'aud_amount
        '
        Me.aud_amount.Caption = "Amount"
        Me.aud_amount.FieldName = "aud_amount"
        Me.aud_amount.Name = "aud_amount"
        Me.aud_amount.Visible = True
        Me.aud_amount.VisibleIndex = 9
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Date"
        Me.GridColumn1.FieldName = "aud_date"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Time"
        Me.GridColumn2.FieldName = "aud_time"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn2.SortMode = DevExpress.XtraGrid.ColumnSortMode.Custom
        '
        'btnFinish
        '
        Me.btnFinish.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFinish.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnFinish.Location = New System.Drawing.Point(709, 329)
        Me.btnFinish.Name = "btnFinish"
        Me.btnFinish.Size = New System.Drawing.Size(65, 25)
        Me.btnFinish.TabIndex = 23
        Me.btnFinish.Text = "Close"
        '
        'lblWarning
        '
        Me.lblWarning.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblWarning.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblWarning.Location = New System.Drawing.Point(12, 338)
        Me.lblWarning.Name = "lblWarning"
        Me.lblWarning.Size = New System.Drawing.Size(462, 13)
        Me.lblWarning.TabIndex = 24
        Me.lblWarning.Text = "Warning: The Audit Track is currently disabled (see Preferences screen->General)"
        '
        'frmXAudit
        '
        Me.AcceptButton = Me.btnFilter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnFinish
        Me.ClientSize = New System.Drawing.Size(786, 366)
        Me.Controls.Add(Me.lblWarning)
        Me.Controls.Add(Me.btnFinish)
        Me.Controls.Add(Me.PanelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(794, 400)
        Me.Name = "frmXAudit"
        Me.Text = "Audit Trail"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.txtSurname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpAudit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpAudit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpStart1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpStart1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEnd1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEnd1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpAudit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpAudit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpStart2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpStart2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEnd2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpEnd2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAudit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAction.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSurname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbUser.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcAudit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewAudit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnFinish As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblWarning As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcAudit As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewAudit As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents aud_no As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents aud_init As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents aud_datetime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents aud_action As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents aud_type As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents aud_key As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents aud_bk_start_date As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents aud_bk_end_date As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents aud_cust_no As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents aud_cust_surname As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents aud_amount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cmbUser As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFilter As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbAction As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbSurname As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbAmount As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbID As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chkStart As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkEnd As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkAudit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dtpAudit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpStart1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpEnd1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpAudit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpStart2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpEnd2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtSurname As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
End Class
End Namespace
