Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXVetDetail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXVetDetail))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.txtNotes = New DevExpress.XtraEditors.MemoEdit()
        Me.lbAddress = New DevExpress.XtraEditors.ListBoxControl()
        Me.btnWeb = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEmail = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClipboard = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPostcode = New DevExpress.XtraEditors.SimpleButton()
        Me.txtWeb = New DevExpress.XtraEditors.TextEdit()
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.txtFax = New DevExpress.XtraEditors.TextEdit()
        Me.txtPhone2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPhone1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPostcode = New DevExpress.XtraEditors.TextEdit()
        Me.txtCounty = New DevExpress.XtraEditors.TextEdit()
        Me.txtAddr2b = New DevExpress.XtraEditors.TextEdit()
        Me.txtAddr2a = New DevExpress.XtraEditors.TextEdit()
        Me.txtAddr2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtAddr1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPractice = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.lblCountry = New DevExpress.XtraEditors.LabelControl()
        Me.lblState = New DevExpress.XtraEditors.LabelControl()
        Me.lblSuburb = New DevExpress.XtraEditors.LabelControl()
        Me.lblAddr1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtNotes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWeb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhone2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhone1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPostcode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCounty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddr2b.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddr2a.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddr2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddr1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPractice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.txtNotes)
        Me.PanelControl1.Controls.Add(Me.lbAddress)
        Me.PanelControl1.Controls.Add(Me.btnWeb)
        Me.PanelControl1.Controls.Add(Me.btnEmail)
        Me.PanelControl1.Controls.Add(Me.btnClipboard)
        Me.PanelControl1.Controls.Add(Me.btnPostcode)
        Me.PanelControl1.Controls.Add(Me.txtWeb)
        Me.PanelControl1.Controls.Add(Me.txtEmail)
        Me.PanelControl1.Controls.Add(Me.txtFax)
        Me.PanelControl1.Controls.Add(Me.txtPhone2)
        Me.PanelControl1.Controls.Add(Me.txtPhone1)
        Me.PanelControl1.Controls.Add(Me.txtPostcode)
        Me.PanelControl1.Controls.Add(Me.txtCounty)
        Me.PanelControl1.Controls.Add(Me.txtAddr2b)
        Me.PanelControl1.Controls.Add(Me.txtAddr2a)
        Me.PanelControl1.Controls.Add(Me.txtAddr2)
        Me.PanelControl1.Controls.Add(Me.txtAddr1)
        Me.PanelControl1.Controls.Add(Me.txtPractice)
        Me.PanelControl1.Controls.Add(Me.LabelControl16)
        Me.PanelControl1.Controls.Add(Me.LabelControl14)
        Me.PanelControl1.Controls.Add(Me.LabelControl13)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.LabelControl10)
        Me.PanelControl1.Controls.Add(Me.lblCountry)
        Me.PanelControl1.Controls.Add(Me.lblState)
        Me.PanelControl1.Controls.Add(Me.lblSuburb)
        Me.PanelControl1.Controls.Add(Me.lblAddr1)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.TextBox1)
        Me.PanelControl1.Location = New System.Drawing.Point(10, 11)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(493, 382)
        Me.PanelControl1.TabIndex = 27
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(71, 324)
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(361, 49)
        Me.txtNotes.TabIndex = 26
        '
        'lbAddress
        '
        Me.lbAddress.Location = New System.Drawing.Point(345, 95)
        Me.lbAddress.Name = "lbAddress"
        Me.lbAddress.Size = New System.Drawing.Size(124, 39)
        Me.lbAddress.TabIndex = 24
        Me.lbAddress.Visible = False
        '
        'btnWeb
        '
        Me.btnWeb.Location = New System.Drawing.Point(6, 295)
        Me.btnWeb.Name = "btnWeb"
        Me.btnWeb.Size = New System.Drawing.Size(59, 21)
        Me.btnWeb.TabIndex = 18
        Me.btnWeb.Text = "Web"
        '
        'btnEmail
        '
        Me.btnEmail.Location = New System.Drawing.Point(6, 269)
        Me.btnEmail.Name = "btnEmail"
        Me.btnEmail.Size = New System.Drawing.Size(59, 21)
        Me.btnEmail.TabIndex = 16
        Me.btnEmail.Text = "Email"
        '
        'btnClipboard
        '
        Me.btnClipboard.Image = CType(resources.GetObject("btnClipboard.Image"), System.Drawing.Image)
        Me.btnClipboard.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnClipboard.Location = New System.Drawing.Point(437, 13)
        Me.btnClipboard.Name = "btnClipboard"
        Me.btnClipboard.Size = New System.Drawing.Size(32, 21)
        Me.btnClipboard.TabIndex = 3
        '
        'btnPostcode
        '
        Me.btnPostcode.Location = New System.Drawing.Point(438, 143)
        Me.btnPostcode.Name = "btnPostcode"
        Me.btnPostcode.Size = New System.Drawing.Size(32, 21)
        Me.btnPostcode.TabIndex = 11
        Me.btnPostcode.Text = "..."
        '
        'txtWeb
        '
        Me.txtWeb.Location = New System.Drawing.Point(71, 296)
        Me.txtWeb.Name = "txtWeb"
        Me.txtWeb.Size = New System.Drawing.Size(361, 20)
        Me.txtWeb.TabIndex = 19
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(71, 270)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(361, 20)
        Me.txtEmail.TabIndex = 17
        '
        'txtFax
        '
        Me.txtFax.Location = New System.Drawing.Point(71, 234)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(142, 20)
        Me.txtFax.TabIndex = 15
        '
        'txtPhone2
        '
        Me.txtPhone2.Location = New System.Drawing.Point(71, 208)
        Me.txtPhone2.Name = "txtPhone2"
        Me.txtPhone2.Size = New System.Drawing.Size(142, 20)
        Me.txtPhone2.TabIndex = 14
        '
        'txtPhone1
        '
        Me.txtPhone1.Location = New System.Drawing.Point(71, 182)
        Me.txtPhone1.Name = "txtPhone1"
        Me.txtPhone1.Size = New System.Drawing.Size(142, 20)
        Me.txtPhone1.TabIndex = 12
        '
        'txtPostcode
        '
        Me.txtPostcode.Location = New System.Drawing.Point(290, 144)
        Me.txtPostcode.Name = "txtPostcode"
        Me.txtPostcode.Size = New System.Drawing.Size(142, 20)
        Me.txtPostcode.TabIndex = 10
        '
        'txtCounty
        '
        Me.txtCounty.Location = New System.Drawing.Point(71, 144)
        Me.txtCounty.Name = "txtCounty"
        Me.txtCounty.Size = New System.Drawing.Size(142, 20)
        Me.txtCounty.TabIndex = 9
        '
        'txtAddr2b
        '
        Me.txtAddr2b.Location = New System.Drawing.Point(71, 118)
        Me.txtAddr2b.Name = "txtAddr2b"
        Me.txtAddr2b.Size = New System.Drawing.Size(361, 20)
        Me.txtAddr2b.TabIndex = 8
        '
        'txtAddr2a
        '
        Me.txtAddr2a.Location = New System.Drawing.Point(71, 92)
        Me.txtAddr2a.Name = "txtAddr2a"
        Me.txtAddr2a.Size = New System.Drawing.Size(361, 20)
        Me.txtAddr2a.TabIndex = 7
        '
        'txtAddr2
        '
        Me.txtAddr2.Location = New System.Drawing.Point(71, 66)
        Me.txtAddr2.Name = "txtAddr2"
        Me.txtAddr2.Size = New System.Drawing.Size(361, 20)
        Me.txtAddr2.TabIndex = 6
        '
        'txtAddr1
        '
        Me.txtAddr1.Location = New System.Drawing.Point(71, 40)
        Me.txtAddr1.Name = "txtAddr1"
        Me.txtAddr1.Size = New System.Drawing.Size(361, 20)
        Me.txtAddr1.TabIndex = 5
        '
        'txtPractice
        '
        Me.txtPractice.Location = New System.Drawing.Point(71, 14)
        Me.txtPractice.Name = "txtPractice"
        Me.txtPractice.Size = New System.Drawing.Size(360, 20)
        Me.txtPractice.TabIndex = 1
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(38, 327)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl16.TabIndex = 15
        Me.LabelControl16.Text = "Notes"
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(48, 237)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(18, 13)
        Me.LabelControl14.TabIndex = 13
        Me.LabelControl14.Text = "Fax"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(27, 211)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl13.TabIndex = 12
        Me.LabelControl13.Text = "Phone 2"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(27, 185)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl11.TabIndex = 10
        Me.LabelControl11.Text = "Phone 1"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(240, 147)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl10.TabIndex = 9
        Me.LabelControl10.Text = "Postcode"
        '
        'lblCountry
        '
        Me.lblCountry.Location = New System.Drawing.Point(27, 121)
        Me.lblCountry.Name = "lblCountry"
        Me.lblCountry.Size = New System.Drawing.Size(39, 13)
        Me.lblCountry.TabIndex = 8
        Me.lblCountry.Text = "Country"
        '
        'lblState
        '
        Me.lblState.Location = New System.Drawing.Point(40, 95)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(26, 13)
        Me.lblState.TabIndex = 7
        Me.lblState.Text = "State"
        '
        'lblSuburb
        '
        Me.lblSuburb.Location = New System.Drawing.Point(32, 69)
        Me.lblSuburb.Name = "lblSuburb"
        Me.lblSuburb.Size = New System.Drawing.Size(34, 13)
        Me.lblSuburb.TabIndex = 6
        Me.lblSuburb.Text = "Suburb"
        '
        'lblAddr1
        '
        Me.lblAddr1.Location = New System.Drawing.Point(27, 43)
        Me.lblAddr1.Name = "lblAddr1"
        Me.lblAddr1.Size = New System.Drawing.Size(39, 13)
        Me.lblAddr1.TabIndex = 5
        Me.lblAddr1.Text = "Address"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(30, 17)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Practice"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(1325, 21)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(116, 21)
        Me.TextBox1.TabIndex = 1
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(438, 399)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(65, 25)
        Me.btnCancel.TabIndex = 29
        Me.btnCancel.Text = "Cancel"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(367, 399)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(65, 25)
        Me.btnSave.TabIndex = 28
        Me.btnSave.Text = "Save"
        '
        'frmXVetDetail
        '
        Me.AcceptButton = Me.btnSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(513, 435)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmXVetDetail"
        Me.Text = "Vet Details"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.txtNotes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWeb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhone2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhone1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPostcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCounty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddr2b.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddr2a.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddr2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddr1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPractice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtNotes As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lbAddress As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents btnWeb As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEmail As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClipboard As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPostcode As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtWeb As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPhone2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPhone1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPostcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCounty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtAddr2b As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtAddr2a As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtAddr2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtAddr1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPractice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCountry As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblState As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSuburb As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAddr1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
