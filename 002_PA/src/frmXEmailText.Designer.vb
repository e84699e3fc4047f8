Namespace PA
Partial Class frmXEmailText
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXEmailText))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.subAttachments = New DevExpress.XtraEditors.GroupControl()
        Me.lstAttachments = New DevExpress.XtraEditors.ListBoxControl()
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.btnView = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.tcEmail = New DevExpress.XtraTab.XtraTabControl()
        Me.tabText = New DevExpress.XtraTab.XtraTabPage()
        Me.txtBody = New DevExpress.XtraEditors.MemoEdit()
        Me.tabHTML = New DevExpress.XtraTab.XtraTabPage()
        Me.htmlBody = New DevExpress.XtraRichEdit.RichEditControl()
        Me.chkHTML = New DevExpress.XtraEditors.CheckEdit()
        Me.txtSubject = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.dlgAttachment = New System.Windows.Forms.OpenFileDialog()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.subAttachments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.subAttachments.SuspendLayout()
        CType(Me.lstAttachments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tcEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tcEmail.SuspendLayout()
        Me.tabText.SuspendLayout()
        CType(Me.txtBody.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabHTML.SuspendLayout()
        CType(Me.chkHTML.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubject.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.subAttachments)
        Me.PanelControl1.Controls.Add(Me.tcEmail)
        Me.PanelControl1.Controls.Add(Me.chkHTML)
        Me.PanelControl1.Controls.Add(Me.txtSubject)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(562, 412)
        Me.PanelControl1.TabIndex = 0
        '
        'subAttachments
        '
        Me.subAttachments.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.subAttachments.Controls.Add(Me.lstAttachments)
        Me.subAttachments.Controls.Add(Me.btnAdd)
        Me.subAttachments.Controls.Add(Me.btnView)
        Me.subAttachments.Controls.Add(Me.btnDelete)
        Me.subAttachments.Location = New System.Drawing.Point(93, 46)
        Me.subAttachments.Name = "subAttachments"
        Me.subAttachments.Size = New System.Drawing.Size(450, 129)
        Me.subAttachments.TabIndex = 99
        Me.subAttachments.Text = "Attachments"
        '
        'lstAttachments
        '
        Me.lstAttachments.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstAttachments.Location = New System.Drawing.Point(5, 30)
        Me.lstAttachments.Name = "lstAttachments"
        Me.lstAttachments.Size = New System.Drawing.Size(358, 87)
        Me.lstAttachments.TabIndex = 5
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(369, 30)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(65, 25)
        Me.btnAdd.TabIndex = 6
        Me.btnAdd.Text = "Add"
        '
        'btnView
        '
        Me.btnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnView.Location = New System.Drawing.Point(369, 92)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(65, 25)
        Me.btnView.TabIndex = 8
        Me.btnView.Text = "View"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Location = New System.Drawing.Point(369, 61)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(65, 25)
        Me.btnDelete.TabIndex = 7
        Me.btnDelete.Text = "Delete"
        '
        'tcEmail
        '
        Me.tcEmail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tcEmail.Location = New System.Drawing.Point(93, 181)
        Me.tcEmail.Name = "tcEmail"
        Me.tcEmail.SelectedTabPage = Me.tabText
        Me.tcEmail.Size = New System.Drawing.Size(451, 163)
        Me.tcEmail.TabIndex = 98
        Me.tcEmail.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabText, Me.tabHTML})
        '
        'tabText
        '
        Me.tabText.Controls.Add(Me.txtBody)
        Me.tabText.Name = "tabText"
        Me.tabText.Size = New System.Drawing.Size(445, 135)
        Me.tabText.Text = "Text"
        '
        'txtBody
        '
        Me.txtBody.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtBody.Location = New System.Drawing.Point(3, 3)
        Me.txtBody.Name = "txtBody"
        Me.txtBody.Size = New System.Drawing.Size(439, 129)
        Me.txtBody.TabIndex = 3
        '
        'tabHTML
        '
        Me.tabHTML.Controls.Add(Me.htmlBody)
        Me.tabHTML.Name = "tabHTML"
        Me.tabHTML.PageEnabled = False
        Me.tabHTML.Size = New System.Drawing.Size(458, 168)
        Me.tabHTML.Text = "HTML"
        '
        'htmlBody
        '
        Me.htmlBody.ActiveViewType = DevExpress.XtraRichEdit.RichEditViewType.Simple
        Me.htmlBody.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.htmlBody.Location = New System.Drawing.Point(3, 3)
        Me.htmlBody.Name = "htmlBody"
        Me.htmlBody.Options.Fields.UseCurrentCultureDateTimeFormat = False
        Me.htmlBody.Options.MailMerge.KeepLastParagraph = False
        Me.htmlBody.ReadOnly = True
        Me.htmlBody.Size = New System.Drawing.Size(445, 186)
        Me.htmlBody.TabIndex = 2
        '
        'chkHTML
        '
        Me.chkHTML.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkHTML.Location = New System.Drawing.Point(91, 348)
        Me.chkHTML.Name = "chkHTML"
        Me.chkHTML.Properties.Caption = "Message Body is HTML"
        Me.chkHTML.Size = New System.Drawing.Size(155, 19)
        Me.chkHTML.TabIndex = 97
        '
        'txtSubject
        '
        Me.txtSubject.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSubject.Location = New System.Drawing.Point(93, 20)
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.Size = New System.Drawing.Size(451, 20)
        Me.txtSubject.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(18, 191)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(69, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Message Body"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(51, 23)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Subject"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.Location = New System.Drawing.Point(438, 430)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(65, 25)
        Me.btnOK.TabIndex = 32
        Me.btnOK.Text = "Save"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(509, 430)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(65, 25)
        Me.btnCancel.TabIndex = 33
        Me.btnCancel.Text = "Cancel"
        '
        'dlgAttachment
        '
        Me.dlgAttachment.FileName = "OpenFileDialog1"
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Location = New System.Drawing.Point(93, 382)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(408, 13)
        Me.LabelControl3.TabIndex = 100
        Me.LabelControl3.Text = "NOTE: email settings must be Outlook or Direct via SMTP to use attachments or HTM" & _
            "L"
        '
        'frmXEmailText
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(586, 467)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.PanelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 500)
        Me.Name = "frmXEmailText"
        Me.Text = "Email Text (Reports)"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.subAttachments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.subAttachments.ResumeLayout(False)
        CType(Me.lstAttachments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tcEmail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tcEmail.ResumeLayout(False)
        Me.tabText.ResumeLayout(False)
        CType(Me.txtBody.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabHTML.ResumeLayout(False)
        CType(Me.chkHTML.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubject.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtBody As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtSubject As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkHTML As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents tcEmail As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabText As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabHTML As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents htmlBody As DevExpress.XtraRichEdit.RichEditControl
    Friend WithEvents subAttachments As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lstAttachments As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents btnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnView As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dlgAttachment As System.Windows.Forms.OpenFileDialog
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
