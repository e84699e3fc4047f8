Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXBkProp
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
        Me.memoDetails = New DevExpress.XtraEditors.MemoEdit()
        Me.lblMemo = New DevExpress.XtraEditors.LabelControl()
        Me.memoNotes = New DevExpress.XtraEditors.MemoEdit()
        Me.chkFlagIn = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFlagOut = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPrint = New DevExpress.XtraEditors.CheckEdit()
        Me.lblComments = New DevExpress.XtraEditors.LabelControl()
        Me.gcComments = New DevExpress.XtraGrid.GridControl()
        Me.viewComments = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPetName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'memoDetails
        '
        Me.memoDetails.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.memoDetails.Location = New System.Drawing.Point(12, 12)
        Me.memoDetails.Name = "memoDetails"
        Me.memoDetails.Properties.ReadOnly = True
        Me.memoDetails.Size = New System.Drawing.Size(456, 90)
        Me.memoDetails.TabIndex = 0
        '
        'lblMemo
        '
        Me.lblMemo.Location = New System.Drawing.Point(12, 110)
        Me.lblMemo.Name = "lblMemo"
        Me.lblMemo.Size = New System.Drawing.Size(60, 13)
        Me.lblMemo.Text = "Notes"
        '
        'memoNotes
        '
        Me.memoNotes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.memoNotes.Location = New System.Drawing.Point(12, 128)
        Me.memoNotes.Name = "memoNotes"
        Me.memoNotes.Size = New System.Drawing.Size(456, 90)
        Me.memoNotes.TabIndex = 1
        '
        'chkFlagIn
        '
        Me.chkFlagIn.Location = New System.Drawing.Point(12, 224)
        Me.chkFlagIn.Name = "chkFlagIn"
        Me.chkFlagIn.Properties.Caption = "Show at check in"
        Me.chkFlagIn.Size = New System.Drawing.Size(150, 19)
        Me.chkFlagIn.TabIndex = 2
        '
        'chkFlagOut
        '
        Me.chkFlagOut.Location = New System.Drawing.Point(168, 224)
        Me.chkFlagOut.Name = "chkFlagOut"
        Me.chkFlagOut.Properties.Caption = "Show at check out"
        Me.chkFlagOut.Size = New System.Drawing.Size(150, 19)
        Me.chkFlagOut.TabIndex = 3
        '
        'chkPrint
        '
        Me.chkPrint.Location = New System.Drawing.Point(324, 224)
        Me.chkPrint.Name = "chkPrint"
        Me.chkPrint.Properties.Caption = "Print on documents"
        Me.chkPrint.Size = New System.Drawing.Size(144, 19)
        Me.chkPrint.TabIndex = 4
        '
        'lblComments
        '
        Me.lblComments.Location = New System.Drawing.Point(12, 252)
        Me.lblComments.Name = "lblComments"
        Me.lblComments.Size = New System.Drawing.Size(100, 13)
        Me.lblComments.Text = "Daily notes"
        '
        'gcComments
        '
        Me.gcComments.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcComments.Location = New System.Drawing.Point(12, 270)
        Me.gcComments.MainView = Me.viewComments
        Me.gcComments.Name = "gcComments"
        Me.gcComments.Size = New System.Drawing.Size(456, 158)
        Me.gcComments.TabIndex = 5
        Me.gcComments.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewComments})
        '
        'viewComments
        '
        Me.viewComments.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPetName, Me.colDate, Me.colText})
        Me.viewComments.GridControl = Me.gcComments
        Me.viewComments.Name = "viewComments"
        Me.viewComments.OptionsBehavior.Editable = False
        Me.viewComments.OptionsView.ShowGroupPanel = False
        '
        'colPetName
        '
        Me.colPetName.Caption = "Pet"
        Me.colPetName.FieldName = "pet_name"
        Me.colPetName.Name = "colPetName"
        Me.colPetName.Visible = True
        Me.colPetName.VisibleIndex = 0
        Me.colPetName.Width = 90
        '
        'colDate
        '
        Me.colDate.Caption = "Date"
        Me.colDate.DisplayFormat.FormatString = "d"
        Me.colDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDate.FieldName = "bkcomm_date"
        Me.colDate.Name = "colDate"
        Me.colDate.Visible = True
        Me.colDate.VisibleIndex = 1
        Me.colDate.Width = 80
        '
        'colText
        '
        Me.colText.Caption = "Notes"
        Me.colText.FieldName = "bkcomm_text"
        Me.colText.Name = "colText"
        Me.colText.Visible = True
        Me.colText.VisibleIndex = 2
        Me.colText.Width = 250
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(298, 436)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 24)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Text = "Save"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(384, 436)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 24)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        '
        'frmXBkProp
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(480, 470)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.gcComments)
        Me.Controls.Add(Me.lblComments)
        Me.Controls.Add(Me.chkPrint)
        Me.Controls.Add(Me.chkFlagOut)
        Me.Controls.Add(Me.chkFlagIn)
        Me.Controls.Add(Me.memoNotes)
        Me.Controls.Add(Me.lblMemo)
        Me.Controls.Add(Me.memoDetails)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmXBkProp"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Booking Properties"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents memoDetails As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblMemo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents memoNotes As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents chkFlagIn As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFlagOut As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPrint As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblComments As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gcComments As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewComments As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPetName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colText As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
