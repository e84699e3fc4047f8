Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXPayments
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
        Me.gcPayments = New DevExpress.XtraGrid.GridControl()
        Me.viewPayments = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.pay_no = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pay_date = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pay_amount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pay_type = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pay_ref = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pay_total = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblOutstanding = New DevExpress.XtraEditors.LabelControl()
        Me.lblDate = New DevExpress.XtraEditors.LabelControl()
        Me.dtePayDate = New DevExpress.XtraEditors.DateEdit()
        Me.lblAmount = New DevExpress.XtraEditors.LabelControl()
        Me.spinAmount = New DevExpress.XtraEditors.SpinEdit()
        Me.lblType = New DevExpress.XtraEditors.LabelControl()
        Me.cmbType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblRef = New DevExpress.XtraEditors.LabelControl()
        Me.cmbRef = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'gcPayments
        '
        Me.gcPayments.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcPayments.Location = New System.Drawing.Point(12, 12)
        Me.gcPayments.MainView = Me.viewPayments
        Me.gcPayments.Name = "gcPayments"
        Me.gcPayments.Size = New System.Drawing.Size(536, 230)
        Me.gcPayments.TabIndex = 0
        Me.gcPayments.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewPayments})
        '
        'viewPayments
        '
        Me.viewPayments.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.pay_no, Me.pay_date, Me.pay_amount, Me.pay_type, Me.pay_ref, Me.pay_total})
        Me.viewPayments.GridControl = Me.gcPayments
        Me.viewPayments.Name = "viewPayments"
        Me.viewPayments.OptionsBehavior.Editable = False
        Me.viewPayments.OptionsView.ShowGroupPanel = False
        '
        'pay_no
        '
        Me.pay_no.Caption = "No"
        Me.pay_no.FieldName = "pay_no"
        Me.pay_no.Name = "pay_no"
        '
        'pay_date
        '
        Me.pay_date.Caption = "Date"
        Me.pay_date.DisplayFormat.FormatString = "d"
        Me.pay_date.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.pay_date.FieldName = "pay_date"
        Me.pay_date.Name = "pay_date"
        Me.pay_date.Visible = True
        Me.pay_date.VisibleIndex = 0
        Me.pay_date.Width = 80
        '
        'pay_amount
        '
        Me.pay_amount.Caption = "Amount"
        Me.pay_amount.DisplayFormat.FormatString = "c"
        Me.pay_amount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.pay_amount.FieldName = "pay_amount"
        Me.pay_amount.Name = "pay_amount"
        Me.pay_amount.Visible = True
        Me.pay_amount.VisibleIndex = 1
        Me.pay_amount.Width = 80
        '
        'pay_type
        '
        Me.pay_type.Caption = "Type"
        Me.pay_type.FieldName = "pay_type"
        Me.pay_type.Name = "pay_type"
        Me.pay_type.Visible = True
        Me.pay_type.VisibleIndex = 2
        Me.pay_type.Width = 110
        '
        'pay_ref
        '
        Me.pay_ref.Caption = "Reference"
        Me.pay_ref.FieldName = "pay_ref"
        Me.pay_ref.Name = "pay_ref"
        Me.pay_ref.Visible = True
        Me.pay_ref.VisibleIndex = 3
        Me.pay_ref.Width = 110
        '
        'pay_total
        '
        Me.pay_total.Caption = "Total"
        Me.pay_total.DisplayFormat.FormatString = "c"
        Me.pay_total.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.pay_total.FieldName = "pay_total"
        Me.pay_total.Name = "pay_total"
        Me.pay_total.Visible = True
        Me.pay_total.VisibleIndex = 4
        Me.pay_total.Width = 80
        '
        'lblOutstanding
        '
        Me.lblOutstanding.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblOutstanding.Location = New System.Drawing.Point(12, 250)
        Me.lblOutstanding.Name = "lblOutstanding"
        Me.lblOutstanding.Size = New System.Drawing.Size(536, 13)
        Me.lblOutstanding.Text = ""
        '
        'lblDate
        '
        Me.lblDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDate.Location = New System.Drawing.Point(12, 275)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(60, 13)
        Me.lblDate.Text = "Date"
        '
        'dtePayDate
        '
        Me.dtePayDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dtePayDate.Location = New System.Drawing.Point(80, 272)
        Me.dtePayDate.Name = "dtePayDate"
        Me.dtePayDate.EditValue = Nothing
        Me.dtePayDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtePayDate.Size = New System.Drawing.Size(100, 20)
        Me.dtePayDate.TabIndex = 1
        '
        'lblAmount
        '
        Me.lblAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblAmount.Location = New System.Drawing.Point(190, 275)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(60, 13)
        Me.lblAmount.Text = "Amount"
        '
        'spinAmount
        '
        Me.spinAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.spinAmount.Location = New System.Drawing.Point(250, 272)
        Me.spinAmount.Name = "spinAmount"
        Me.spinAmount.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinAmount.Properties.IsFloatValue = True
        Me.spinAmount.Properties.Mask.EditMask = "n2"
        Me.spinAmount.Properties.MaxValue = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.spinAmount.Size = New System.Drawing.Size(100, 20)
        Me.spinAmount.TabIndex = 2
        '
        'lblType
        '
        Me.lblType.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblType.Location = New System.Drawing.Point(12, 301)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(60, 13)
        Me.lblType.Text = "Type"
        '
        'cmbType
        '
        Me.cmbType.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmbType.Location = New System.Drawing.Point(80, 298)
        Me.cmbType.Name = "cmbType"
        Me.cmbType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbType.Size = New System.Drawing.Size(160, 20)
        Me.cmbType.TabIndex = 3
        '
        'lblRef
        '
        Me.lblRef.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblRef.Location = New System.Drawing.Point(250, 301)
        Me.lblRef.Name = "lblRef"
        Me.lblRef.Size = New System.Drawing.Size(60, 13)
        Me.lblRef.Text = "Reference"
        '
        'cmbRef
        '
        Me.cmbRef.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmbRef.Location = New System.Drawing.Point(310, 298)
        Me.cmbRef.Name = "cmbRef"
        Me.cmbRef.Size = New System.Drawing.Size(160, 20)
        Me.cmbRef.TabIndex = 4
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(12, 364)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(80, 24)
        Me.btnAdd.TabIndex = 5
        Me.btnAdd.Text = "Add"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(98, 364)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(80, 24)
        Me.btnDelete.TabIndex = 6
        Me.btnDelete.Text = "Delete"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(468, 364)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 24)
        Me.btnOK.TabIndex = 7
        Me.btnOK.Text = "Close"
        '
        'frmXPayments
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOK
        Me.ClientSize = New System.Drawing.Size(560, 400)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.cmbRef)
        Me.Controls.Add(Me.lblRef)
        Me.Controls.Add(Me.cmbType)
        Me.Controls.Add(Me.lblType)
        Me.Controls.Add(Me.spinAmount)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.dtePayDate)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.lblOutstanding)
        Me.Controls.Add(Me.gcPayments)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmXPayments"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Payments"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gcPayments As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewPayments As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents pay_no As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pay_date As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pay_amount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pay_type As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pay_ref As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents pay_total As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblOutstanding As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtePayDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinAmount As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblType As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblRef As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbRef As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
