Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXHistory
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
        Me.gcHistory = New DevExpress.XtraGrid.GridControl()
        Me.viewHistory = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.hist_no = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.hist_date = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.hist_user = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.hist_type = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.hist_report = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.hist_destination = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.hist_subject = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.memoMsg = New DevExpress.XtraEditors.MemoEdit()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'gcHistory
        '
        Me.gcHistory.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcHistory.Location = New System.Drawing.Point(12, 12)
        Me.gcHistory.MainView = Me.viewHistory
        Me.gcHistory.Name = "gcHistory"
        Me.gcHistory.Size = New System.Drawing.Size(676, 270)
        Me.gcHistory.TabIndex = 0
        Me.gcHistory.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewHistory})
        '
        'viewHistory
        '
        Me.viewHistory.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.hist_no, Me.hist_date, Me.hist_user, Me.hist_type, Me.hist_report, Me.hist_destination, Me.hist_subject})
        Me.viewHistory.GridControl = Me.gcHistory
        Me.viewHistory.Name = "viewHistory"
        Me.viewHistory.OptionsBehavior.Editable = False
        Me.viewHistory.OptionsView.ShowGroupPanel = False
        '
        'hist_no
        '
        Me.hist_no.Caption = "No"
        Me.hist_no.FieldName = "hist_no"
        Me.hist_no.Name = "hist_no"
        '
        'hist_date
        '
        Me.hist_date.Caption = "Date"
        Me.hist_date.DisplayFormat.FormatString = "g"
        Me.hist_date.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.hist_date.FieldName = "hist_date"
        Me.hist_date.Name = "hist_date"
        Me.hist_date.Visible = True
        Me.hist_date.VisibleIndex = 0
        Me.hist_date.Width = 110
        '
        'hist_user
        '
        Me.hist_user.Caption = "User"
        Me.hist_user.FieldName = "hist_user"
        Me.hist_user.Name = "hist_user"
        Me.hist_user.Visible = True
        Me.hist_user.VisibleIndex = 1
        Me.hist_user.Width = 40
        '
        'hist_type
        '
        Me.hist_type.Caption = "Type"
        Me.hist_type.FieldName = "hist_type"
        Me.hist_type.Name = "hist_type"
        Me.hist_type.Visible = True
        Me.hist_type.VisibleIndex = 2
        Me.hist_type.Width = 80
        '
        'hist_report
        '
        Me.hist_report.Caption = "Report"
        Me.hist_report.FieldName = "hist_report"
        Me.hist_report.Name = "hist_report"
        Me.hist_report.Visible = True
        Me.hist_report.VisibleIndex = 3
        Me.hist_report.Width = 120
        '
        'hist_destination
        '
        Me.hist_destination.Caption = "Sent To"
        Me.hist_destination.FieldName = "hist_destination"
        Me.hist_destination.Name = "hist_destination"
        Me.hist_destination.Visible = True
        Me.hist_destination.VisibleIndex = 4
        Me.hist_destination.Width = 140
        '
        'hist_subject
        '
        Me.hist_subject.Caption = "Subject"
        Me.hist_subject.FieldName = "hist_subject"
        Me.hist_subject.Name = "hist_subject"
        Me.hist_subject.Visible = True
        Me.hist_subject.VisibleIndex = 5
        Me.hist_subject.Width = 160
        '
        'memoMsg
        '
        Me.memoMsg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.memoMsg.Location = New System.Drawing.Point(12, 288)
        Me.memoMsg.Name = "memoMsg"
        Me.memoMsg.Properties.ReadOnly = True
        Me.memoMsg.Size = New System.Drawing.Size(676, 130)
        Me.memoMsg.TabIndex = 1
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(608, 426)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 24)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "Close"
        '
        'frmXHistory
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOK
        Me.ClientSize = New System.Drawing.Size(700, 460)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.memoMsg)
        Me.Controls.Add(Me.gcHistory)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmXHistory"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "History"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gcHistory As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewHistory As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents hist_no As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents hist_date As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents hist_user As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents hist_type As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents hist_report As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents hist_destination As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents hist_subject As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents memoMsg As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
