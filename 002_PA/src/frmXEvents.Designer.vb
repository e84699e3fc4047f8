Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXEvents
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
        Me.gcEvents = New DevExpress.XtraGrid.GridControl()
        Me.viewEvents = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ev_no = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ev_name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ev_date = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ev_time = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.loc_name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ev_places = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ev_taken = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ev_rate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblName = New DevExpress.XtraEditors.LabelControl()
        Me.txtName = New DevExpress.XtraEditors.TextEdit()
        Me.lblLocation = New DevExpress.XtraEditors.LabelControl()
        Me.cmbLocation = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblDate = New DevExpress.XtraEditors.LabelControl()
        Me.dteDate = New DevExpress.XtraEditors.DateEdit()
        Me.lblTime = New DevExpress.XtraEditors.LabelControl()
        Me.txtTime = New DevExpress.XtraEditors.TextEdit()
        Me.lblPlaces = New DevExpress.XtraEditors.LabelControl()
        Me.spinPlaces = New DevExpress.XtraEditors.SpinEdit()
        Me.lblRate = New DevExpress.XtraEditors.LabelControl()
        Me.spinRate = New DevExpress.XtraEditors.SpinEdit()
        Me.lblVat = New DevExpress.XtraEditors.LabelControl()
        Me.spinVat = New DevExpress.XtraEditors.SpinEdit()
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnReport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'gcEvents
        '
        Me.gcEvents.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcEvents.Location = New System.Drawing.Point(12, 12)
        Me.gcEvents.MainView = Me.viewEvents
        Me.gcEvents.Name = "gcEvents"
        Me.gcEvents.Size = New System.Drawing.Size(616, 250)
        Me.gcEvents.TabIndex = 0
        Me.gcEvents.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewEvents})
        '
        'viewEvents
        '
        Me.viewEvents.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ev_no, Me.ev_name, Me.ev_date, Me.ev_time, Me.loc_name, Me.ev_places, Me.ev_taken, Me.ev_rate})
        Me.viewEvents.GridControl = Me.gcEvents
        Me.viewEvents.Name = "viewEvents"
        Me.viewEvents.OptionsBehavior.Editable = False
        Me.viewEvents.OptionsView.ShowGroupPanel = False
        '
        'ev_no
        '
        Me.ev_no.Caption = "No"
        Me.ev_no.FieldName = "ev_no"
        Me.ev_no.Name = "ev_no"
        '
        'ev_name
        '
        Me.ev_name.Caption = "Event"
        Me.ev_name.FieldName = "ev_name"
        Me.ev_name.Name = "ev_name"
        Me.ev_name.Visible = True
        Me.ev_name.VisibleIndex = 0
        Me.ev_name.Width = 150
        '
        'ev_date
        '
        Me.ev_date.Caption = "Date"
        Me.ev_date.DisplayFormat.FormatString = "d"
        Me.ev_date.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.ev_date.FieldName = "ev_date"
        Me.ev_date.Name = "ev_date"
        Me.ev_date.Visible = True
        Me.ev_date.VisibleIndex = 1
        Me.ev_date.Width = 80
        '
        'ev_time
        '
        Me.ev_time.Caption = "Time"
        Me.ev_time.FieldName = "ev_time"
        Me.ev_time.Name = "ev_time"
        Me.ev_time.Visible = True
        Me.ev_time.VisibleIndex = 2
        Me.ev_time.Width = 50
        '
        'loc_name
        '
        Me.loc_name.Caption = "Location"
        Me.loc_name.FieldName = "loc_name"
        Me.loc_name.Name = "loc_name"
        Me.loc_name.Visible = True
        Me.loc_name.VisibleIndex = 3
        Me.loc_name.Width = 110
        '
        'ev_places
        '
        Me.ev_places.Caption = "Places"
        Me.ev_places.FieldName = "ev_places"
        Me.ev_places.Name = "ev_places"
        Me.ev_places.Visible = True
        Me.ev_places.VisibleIndex = 4
        Me.ev_places.Width = 50
        '
        'ev_taken
        '
        Me.ev_taken.Caption = "Taken"
        Me.ev_taken.FieldName = "ev_taken"
        Me.ev_taken.Name = "ev_taken"
        Me.ev_taken.Visible = True
        Me.ev_taken.VisibleIndex = 5
        Me.ev_taken.Width = 50
        '
        'ev_rate
        '
        Me.ev_rate.Caption = "Rate"
        Me.ev_rate.DisplayFormat.FormatString = "c"
        Me.ev_rate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ev_rate.FieldName = "ev_rate"
        Me.ev_rate.Name = "ev_rate"
        Me.ev_rate.Visible = True
        Me.ev_rate.VisibleIndex = 6
        Me.ev_rate.Width = 70
        '
        'lblName
        '
        Me.lblName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblName.Location = New System.Drawing.Point(12, 273)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(60, 13)
        Me.lblName.Text = "Event"
        '
        'txtName
        '
        Me.txtName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtName.Location = New System.Drawing.Point(80, 270)
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.MaxLength = 50
        Me.txtName.Size = New System.Drawing.Size(220, 20)
        Me.txtName.TabIndex = 1
        '
        'lblLocation
        '
        Me.lblLocation.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblLocation.Location = New System.Drawing.Point(320, 273)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(60, 13)
        Me.lblLocation.Text = "Location"
        '
        'cmbLocation
        '
        Me.cmbLocation.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmbLocation.Location = New System.Drawing.Point(390, 270)
        Me.cmbLocation.Name = "cmbLocation"
        Me.cmbLocation.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbLocation.Size = New System.Drawing.Size(180, 20)
        Me.cmbLocation.TabIndex = 2
        '
        'lblDate
        '
        Me.lblDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDate.Location = New System.Drawing.Point(12, 299)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(60, 13)
        Me.lblDate.Text = "Date"
        '
        'dteDate
        '
        Me.dteDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dteDate.Location = New System.Drawing.Point(80, 296)
        Me.dteDate.Name = "dteDate"
        Me.dteDate.EditValue = Nothing
        Me.dteDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteDate.Size = New System.Drawing.Size(100, 20)
        Me.dteDate.TabIndex = 3
        '
        'lblTime
        '
        Me.lblTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTime.Location = New System.Drawing.Point(190, 299)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(40, 13)
        Me.lblTime.Text = "Time"
        '
        'txtTime
        '
        Me.txtTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTime.Location = New System.Drawing.Point(230, 296)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Properties.MaxLength = 5
        Me.txtTime.Size = New System.Drawing.Size(70, 20)
        Me.txtTime.TabIndex = 4
        '
        'lblPlaces
        '
        Me.lblPlaces.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblPlaces.Location = New System.Drawing.Point(320, 299)
        Me.lblPlaces.Name = "lblPlaces"
        Me.lblPlaces.Size = New System.Drawing.Size(60, 13)
        Me.lblPlaces.Text = "Places"
        '
        'spinPlaces
        '
        Me.spinPlaces.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.spinPlaces.Location = New System.Drawing.Point(390, 296)
        Me.spinPlaces.Name = "spinPlaces"
        Me.spinPlaces.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinPlaces.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinPlaces.Properties.IsFloatValue = False
        Me.spinPlaces.Properties.Mask.EditMask = "N00"
        Me.spinPlaces.Properties.MaxValue = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.spinPlaces.Size = New System.Drawing.Size(80, 20)
        Me.spinPlaces.TabIndex = 5
        '
        'lblRate
        '
        Me.lblRate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblRate.Location = New System.Drawing.Point(12, 325)
        Me.lblRate.Name = "lblRate"
        Me.lblRate.Size = New System.Drawing.Size(60, 13)
        Me.lblRate.Text = "Rate"
        '
        'spinRate
        '
        Me.spinRate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.spinRate.Location = New System.Drawing.Point(80, 322)
        Me.spinRate.Name = "spinRate"
        Me.spinRate.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinRate.Properties.IsFloatValue = True
        Me.spinRate.Properties.Mask.EditMask = "n2"
        Me.spinRate.Properties.MaxValue = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.spinRate.Size = New System.Drawing.Size(100, 20)
        Me.spinRate.TabIndex = 6
        '
        'lblVat
        '
        Me.lblVat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblVat.Location = New System.Drawing.Point(190, 325)
        Me.lblVat.Name = "lblVat"
        Me.lblVat.Size = New System.Drawing.Size(40, 13)
        Me.lblVat.Text = "Tax %"
        '
        'spinVat
        '
        Me.spinVat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.spinVat.Location = New System.Drawing.Point(230, 322)
        Me.spinVat.Name = "spinVat"
        Me.spinVat.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinVat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinVat.Properties.IsFloatValue = True
        Me.spinVat.Properties.Mask.EditMask = "n2"
        Me.spinVat.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.spinVat.Size = New System.Drawing.Size(70, 20)
        Me.spinVat.TabIndex = 7
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(12, 404)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(80, 24)
        Me.btnAdd.TabIndex = 8
        Me.btnAdd.Text = "Add"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(98, 404)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(80, 24)
        Me.btnSave.TabIndex = 9
        Me.btnSave.Text = "Save"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(184, 404)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(80, 24)
        Me.btnDelete.TabIndex = 10
        Me.btnDelete.Text = "Delete"
        '
        'btnReport
        '
        Me.btnReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnReport.Location = New System.Drawing.Point(270, 404)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(80, 24)
        Me.btnReport.TabIndex = 11
        Me.btnReport.Text = "Register ..."
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(548, 404)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 24)
        Me.btnOK.TabIndex = 12
        Me.btnOK.Text = "Close"
        '
        'frmXEvents
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOK
        Me.ClientSize = New System.Drawing.Size(640, 440)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnReport)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.spinVat)
        Me.Controls.Add(Me.lblVat)
        Me.Controls.Add(Me.spinRate)
        Me.Controls.Add(Me.lblRate)
        Me.Controls.Add(Me.spinPlaces)
        Me.Controls.Add(Me.lblPlaces)
        Me.Controls.Add(Me.txtTime)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.dteDate)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.cmbLocation)
        Me.Controls.Add(Me.lblLocation)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.gcEvents)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmXEvents"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Events"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gcEvents As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewEvents As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ev_no As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ev_name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ev_date As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ev_time As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents loc_name As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ev_places As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ev_taken As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ev_rate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblLocation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbLocation As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dteDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblTime As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPlaces As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinPlaces As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblRate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinRate As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblVat As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinVat As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
