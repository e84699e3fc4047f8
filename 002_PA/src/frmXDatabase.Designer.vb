Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXDatabase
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXDatabase))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.tabConnect = New DevExpress.XtraTab.XtraTabControl()
        Me.tabaccess = New DevExpress.XtraTab.XtraTabPage()
        Me.lstPassword = New DevExpress.XtraEditors.ListBoxControl()
        Me.txtPassword = New DevExpress.XtraEditors.TextEdit()
        Me.lblDBPassword = New DevExpress.XtraEditors.LabelControl()
        Me.popPrevious = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.PopupContainerControl1 = New DevExpress.XtraEditors.PopupContainerControl()
        Me.lstDatabase = New DevExpress.XtraEditors.ListBoxControl()
        Me.lblDesc = New DevExpress.XtraEditors.LabelControl()
        Me.txtDatabase = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.btnBrowse = New DevExpress.XtraEditors.SimpleButton()
        Me.btnConnect = New DevExpress.XtraEditors.SimpleButton()
        Me.tabsqlserver = New DevExpress.XtraTab.XtraTabPage()
        Me.txtSQLServer = New DevExpress.XtraEditors.TextEdit()
        Me.txtUDL = New DevExpress.XtraEditors.TextEdit()
        Me.cmbSQL = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnNewSQL = New DevExpress.XtraEditors.SimpleButton()
        Me.txtSQLPassword = New DevExpress.XtraEditors.TextEdit()
        Me.lblPassword = New DevExpress.XtraEditors.LabelControl()
        Me.txtSQLUser = New DevExpress.XtraEditors.TextEdit()
        Me.lblUser = New DevExpress.XtraEditors.LabelControl()
        Me.btnConnectSQL = New DevExpress.XtraEditors.SimpleButton()
        Me.txtSQLDatabase = New DevExpress.XtraEditors.TextEdit()
        Me.lblDatabase = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.tabcontact = New DevExpress.XtraTab.XtraTabPage()
        Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit()
        Me.lblWebUK = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.lblEmailUk = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.tabsupport = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.btnRemoteSupport = New DevExpress.XtraEditors.SimpleButton()
        Me.tabhelp = New DevExpress.XtraTab.XtraTabPage()
        Me.hypSQLfile = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.hypHelpFile = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.sfAuto = New DevExpress.XtraEditors.PanelControl()
        Me.btnManual = New DevExpress.XtraEditors.SimpleButton()
        Me.lblConnectingTo = New System.Windows.Forms.Label()
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.btnForceUpgrade = New DevExpress.XtraEditors.SimpleButton()
        Me.lblVersion = New DevExpress.XtraEditors.LabelControl()
        Me.lblDemo = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.btnExit = New DevExpress.XtraEditors.SimpleButton()
        Me.dlgDatabase = New System.Windows.Forms.OpenFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.chkAuto = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.tabConnect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabConnect.SuspendLayout()
        Me.tabaccess.SuspendLayout()
        CType(Me.lstPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.popPrevious.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupContainerControl1.SuspendLayout()
        CType(Me.lstDatabase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDatabase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabsqlserver.SuspendLayout()
        CType(Me.txtSQLServer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUDL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSQL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSQLPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSQLUser.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSQLDatabase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabcontact.SuspendLayout()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWebUK.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEmailUk.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabsupport.SuspendLayout()
        Me.tabhelp.SuspendLayout()
        CType(Me.hypSQLfile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hypHelpFile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfAuto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfAuto.SuspendLayout()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAuto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.tabConnect)
        Me.PanelControl1.Controls.Add(Me.sfAuto)
        Me.PanelControl1.Controls.Add(Me.PanelControl2)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(555, 361)
        Me.PanelControl1.TabIndex = 0
        '
        'tabConnect
        '
        Me.tabConnect.Location = New System.Drawing.Point(5, 204)
        Me.tabConnect.Name = "tabConnect"
        Me.tabConnect.SelectedTabPage = Me.tabaccess
        Me.tabConnect.Size = New System.Drawing.Size(545, 152)
        Me.tabConnect.TabIndex = 70
        Me.tabConnect.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabaccess, Me.tabsqlserver, Me.tabcontact, Me.tabsupport, Me.tabhelp})
        '
        'tabaccess
        '
        Me.tabaccess.Controls.Add(Me.lstPassword)
        Me.tabaccess.Controls.Add(Me.txtPassword)
        Me.tabaccess.Controls.Add(Me.lblDBPassword)
        Me.tabaccess.Controls.Add(Me.popPrevious)
        Me.tabaccess.Controls.Add(Me.txtDatabase)
        Me.tabaccess.Controls.Add(Me.LabelControl3)
        Me.tabaccess.Controls.Add(Me.btnBrowse)
        Me.tabaccess.Controls.Add(Me.btnConnect)
        Me.tabaccess.Name = "tabaccess"
        Me.tabaccess.Size = New System.Drawing.Size(539, 124)
        Me.tabaccess.Text = "Database (MS Access)"
        '
        'lstPassword
        '
        Me.lstPassword.Location = New System.Drawing.Point(381, 81)
        Me.lstPassword.Name = "lstPassword"
        Me.lstPassword.Size = New System.Drawing.Size(149, 24)
        Me.lstPassword.TabIndex = 81
        Me.lstPassword.Visible = False
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(87, 41)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(139, 20)
        Me.txtPassword.TabIndex = 79
        '
        'lblDBPassword
        '
        Me.lblDBPassword.Location = New System.Drawing.Point(35, 44)
        Me.lblDBPassword.Name = "lblDBPassword"
        Me.lblDBPassword.Size = New System.Drawing.Size(46, 13)
        Me.lblDBPassword.TabIndex = 80
        Me.lblDBPassword.Text = "Password"
        '
        'popPrevious
        '
        Me.popPrevious.EditValue = "Previously Connected ..."
        Me.popPrevious.Location = New System.Drawing.Point(244, 41)
        Me.popPrevious.Name = "popPrevious"
        Me.popPrevious.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.popPrevious.Properties.PopupControl = Me.PopupContainerControl1
        Me.popPrevious.Size = New System.Drawing.Size(208, 20)
        Me.popPrevious.TabIndex = 71
        '
        'PopupContainerControl1
        '
        Me.PopupContainerControl1.Controls.Add(Me.lstDatabase)
        Me.PopupContainerControl1.Controls.Add(Me.lblDesc)
        Me.PopupContainerControl1.Location = New System.Drawing.Point(386, 3)
        Me.PopupContainerControl1.Name = "PopupContainerControl1"
        Me.PopupContainerControl1.Size = New System.Drawing.Size(382, 111)
        Me.PopupContainerControl1.TabIndex = 70
        '
        'lstDatabase
        '
        Me.lstDatabase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lstDatabase.Location = New System.Drawing.Point(3, 3)
        Me.lstDatabase.Name = "lstDatabase"
        Me.lstDatabase.Size = New System.Drawing.Size(376, 76)
        Me.lstDatabase.TabIndex = 5
        Me.lstDatabase.TabStop = False
        '
        'lblDesc
        '
        Me.lblDesc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDesc.Appearance.ForeColor = System.Drawing.Color.DarkGray
        Me.lblDesc.Location = New System.Drawing.Point(3, 85)
        Me.lblDesc.Name = "lblDesc"
        Me.lblDesc.Size = New System.Drawing.Size(313, 13)
        Me.lblDesc.TabIndex = 8
        Me.lblDesc.Text = "Double click to use database, click 'Delete' key to remove from list"
        '
        'txtDatabase
        '
        Me.txtDatabase.Location = New System.Drawing.Point(87, 15)
        Me.txtDatabase.Name = "txtDatabase"
        Me.txtDatabase.Size = New System.Drawing.Size(366, 20)
        Me.txtDatabase.TabIndex = 2
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(35, 18)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "Database"
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(459, 10)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(76, 25)
        Me.btnBrowse.TabIndex = 3
        Me.btnBrowse.Text = "Browse ..."
        '
        'btnConnect
        '
        Me.btnConnect.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConnect.Appearance.Options.UseFont = True
        Me.btnConnect.Image = CType(resources.GetObject("btnConnect.Image"), System.Drawing.Image)
        Me.btnConnect.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnConnect.Location = New System.Drawing.Point(87, 81)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(94, 27)
        Me.btnConnect.TabIndex = 0
        Me.btnConnect.Text = "Connect ..."
        '
        'tabsqlserver
        '
        Me.tabsqlserver.Controls.Add(Me.txtSQLServer)
        Me.tabsqlserver.Controls.Add(Me.txtUDL)
        Me.tabsqlserver.Controls.Add(Me.cmbSQL)
        Me.tabsqlserver.Controls.Add(Me.btnNewSQL)
        Me.tabsqlserver.Controls.Add(Me.txtSQLPassword)
        Me.tabsqlserver.Controls.Add(Me.lblPassword)
        Me.tabsqlserver.Controls.Add(Me.txtSQLUser)
        Me.tabsqlserver.Controls.Add(Me.lblUser)
        Me.tabsqlserver.Controls.Add(Me.btnConnectSQL)
        Me.tabsqlserver.Controls.Add(Me.txtSQLDatabase)
        Me.tabsqlserver.Controls.Add(Me.lblDatabase)
        Me.tabsqlserver.Controls.Add(Me.LabelControl1)
        Me.tabsqlserver.Name = "tabsqlserver"
        Me.tabsqlserver.Size = New System.Drawing.Size(539, 124)
        Me.tabsqlserver.Text = "Database (SQL Server)"
        '
        'txtSQLServer
        '
        Me.txtSQLServer.Location = New System.Drawing.Point(87, 15)
        Me.txtSQLServer.Name = "txtSQLServer"
        Me.txtSQLServer.Size = New System.Drawing.Size(171, 20)
        Me.txtSQLServer.TabIndex = 70
        '
        'txtUDL
        '
        Me.txtUDL.Location = New System.Drawing.Point(88, 15)
        Me.txtUDL.Name = "txtUDL"
        Me.txtUDL.Size = New System.Drawing.Size(171, 20)
        Me.txtUDL.TabIndex = 81
        '
        'cmbSQL
        '
        Me.cmbSQL.EditValue = "Server"
        Me.cmbSQL.Location = New System.Drawing.Point(24, 15)
        Me.cmbSQL.Name = "cmbSQL"
        Me.cmbSQL.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSQL.Properties.Items.AddRange(New Object() {"Server", "UDL"})
        Me.cmbSQL.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbSQL.Size = New System.Drawing.Size(58, 20)
        Me.cmbSQL.TabIndex = 80
        '
        'btnNewSQL
        '
        Me.btnNewSQL.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnNewSQL.Location = New System.Drawing.Point(337, 81)
        Me.btnNewSQL.Name = "btnNewSQL"
        Me.btnNewSQL.Size = New System.Drawing.Size(171, 27)
        Me.btnNewSQL.TabIndex = 79
        Me.btnNewSQL.Text = "Create New Database"
        '
        'txtSQLPassword
        '
        Me.txtSQLPassword.Location = New System.Drawing.Point(337, 41)
        Me.txtSQLPassword.Name = "txtSQLPassword"
        Me.txtSQLPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSQLPassword.Size = New System.Drawing.Size(171, 20)
        Me.txtSQLPassword.TabIndex = 77
        '
        'lblPassword
        '
        Me.lblPassword.Location = New System.Drawing.Point(285, 44)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(46, 13)
        Me.lblPassword.TabIndex = 78
        Me.lblPassword.Text = "Password"
        '
        'txtSQLUser
        '
        Me.txtSQLUser.Location = New System.Drawing.Point(337, 15)
        Me.txtSQLUser.Name = "txtSQLUser"
        Me.txtSQLUser.Size = New System.Drawing.Size(171, 20)
        Me.txtSQLUser.TabIndex = 75
        '
        'lblUser
        '
        Me.lblUser.Location = New System.Drawing.Point(309, 18)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(22, 13)
        Me.lblUser.TabIndex = 76
        Me.lblUser.Text = "User"
        '
        'btnConnectSQL
        '
        Me.btnConnectSQL.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConnectSQL.Appearance.Options.UseFont = True
        Me.btnConnectSQL.Image = CType(resources.GetObject("btnConnectSQL.Image"), System.Drawing.Image)
        Me.btnConnectSQL.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnConnectSQL.Location = New System.Drawing.Point(87, 81)
        Me.btnConnectSQL.Name = "btnConnectSQL"
        Me.btnConnectSQL.Size = New System.Drawing.Size(94, 27)
        Me.btnConnectSQL.TabIndex = 74
        Me.btnConnectSQL.Text = "Connect ..."
        '
        'txtSQLDatabase
        '
        Me.txtSQLDatabase.Location = New System.Drawing.Point(87, 41)
        Me.txtSQLDatabase.Name = "txtSQLDatabase"
        Me.txtSQLDatabase.Size = New System.Drawing.Size(171, 20)
        Me.txtSQLDatabase.TabIndex = 72
        '
        'lblDatabase
        '
        Me.lblDatabase.Location = New System.Drawing.Point(35, 44)
        Me.lblDatabase.Name = "lblDatabase"
        Me.lblDatabase.Size = New System.Drawing.Size(46, 13)
        Me.lblDatabase.TabIndex = 73
        Me.lblDatabase.Text = "Database"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(49, 18)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(32, 13)
        Me.LabelControl1.TabIndex = 71
        Me.LabelControl1.Text = "Server"
        '
        'tabcontact
        '
        Me.tabcontact.Controls.Add(Me.TextEdit4)
        Me.tabcontact.Controls.Add(Me.LabelControl5)
        Me.tabcontact.Controls.Add(Me.TextEdit3)
        Me.tabcontact.Controls.Add(Me.lblWebUK)
        Me.tabcontact.Controls.Add(Me.LabelControl6)
        Me.tabcontact.Controls.Add(Me.LabelControl7)
        Me.tabcontact.Controls.Add(Me.LabelControl8)
        Me.tabcontact.Controls.Add(Me.lblEmailUk)
        Me.tabcontact.Name = "tabcontact"
        Me.tabcontact.Size = New System.Drawing.Size(539, 124)
        Me.tabcontact.Text = "Contact"
        '
        'TextEdit4
        '
        Me.TextEdit4.EditValue = "+44 (0)1000 000000"
        Me.TextEdit4.Location = New System.Drawing.Point(179, 80)
        Me.TextEdit4.Name = "TextEdit4"
        Me.TextEdit4.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TextEdit4.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit4.Properties.ReadOnly = True
        Me.TextEdit4.Size = New System.Drawing.Size(183, 18)
        Me.TextEdit4.TabIndex = 18
        Me.TextEdit4.TabStop = False
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(126, 25)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl5.TabIndex = 5
        Me.LabelControl5.Text = "Contact"
        '
        'TextEdit3
        '
        Me.TextEdit3.EditValue = "LanreLix Limited"
        Me.TextEdit3.Location = New System.Drawing.Point(179, 23)
        Me.TextEdit3.Name = "TextEdit3"
        Me.TextEdit3.Properties.AllowFocused = False
        Me.TextEdit3.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TextEdit3.Properties.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.TextEdit3.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit3.Properties.ReadOnly = True
        Me.TextEdit3.Size = New System.Drawing.Size(183, 18)
        Me.TextEdit3.TabIndex = 17
        Me.TextEdit3.TabStop = False
        '
        'lblWebUK
        '
        Me.lblWebUK.EditValue = "www.vendor.example"
        Me.lblWebUK.Location = New System.Drawing.Point(179, 42)
        Me.lblWebUK.Name = "lblWebUK"
        Me.lblWebUK.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.lblWebUK.Properties.Appearance.Options.UseBackColor = True
        Me.lblWebUK.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblWebUK.Size = New System.Drawing.Size(183, 18)
        Me.lblWebUK.TabIndex = 6
        Me.lblWebUK.TabStop = False
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(145, 44)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(25, 13)
        Me.LabelControl6.TabIndex = 7
        Me.LabelControl6.Text = "Web"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Location = New System.Drawing.Point(140, 63)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl7.TabIndex = 8
        Me.LabelControl7.Text = "Email"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Location = New System.Drawing.Point(135, 82)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl8.TabIndex = 9
        Me.LabelControl8.Text = "Phone"
        '
        'lblEmailUk
        '
        Me.lblEmailUk.EditValue = "info@vendor.example"
        Me.lblEmailUk.Location = New System.Drawing.Point(179, 61)
        Me.lblEmailUk.Name = "lblEmailUk"
        Me.lblEmailUk.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.lblEmailUk.Properties.Appearance.Options.UseBackColor = True
        Me.lblEmailUk.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblEmailUk.Size = New System.Drawing.Size(183, 18)
        Me.lblEmailUk.TabIndex = 12
        Me.lblEmailUk.TabStop = False
        '
        'tabsupport
        '
        Me.tabsupport.Controls.Add(Me.LabelControl4)
        Me.tabsupport.Controls.Add(Me.btnRemoteSupport)
        Me.tabsupport.Name = "tabsupport"
        Me.tabsupport.Size = New System.Drawing.Size(539, 124)
        Me.tabsupport.Text = "Remote Support"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(82, 20)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(390, 26)
        Me.LabelControl4.TabIndex = 69
        Me.LabelControl4.Text = "Click the button below to start the remote support window." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please provide " & _
            "the ID that is displayed so that a remote connection can be made."
        '
        'btnRemoteSupport
        '
        Me.btnRemoteSupport.Appearance.Image = CType(resources.GetObject("btnRemoteSupport.Appearance.Image"), System.Drawing.Image)
        Me.btnRemoteSupport.Appearance.Options.UseImage = True
        Me.btnRemoteSupport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnRemoteSupport.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnRemoteSupport.Location = New System.Drawing.Point(159, 61)
        Me.btnRemoteSupport.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnRemoteSupport.Name = "btnRemoteSupport"
        Me.btnRemoteSupport.Size = New System.Drawing.Size(233, 52)
        Me.btnRemoteSupport.TabIndex = 68
        Me.btnRemoteSupport.Text = "          Start Remote Support ..."
        '
        'tabhelp
        '
        Me.tabhelp.Controls.Add(Me.hypSQLfile)
        Me.tabhelp.Controls.Add(Me.hypHelpFile)
        Me.tabhelp.Name = "tabhelp"
        Me.tabhelp.Size = New System.Drawing.Size(539, 124)
        Me.tabhelp.Text = "Help"
        '
        'hypSQLfile
        '
        Me.hypSQLfile.EditValue = "Click here for guidance on installing SQL Server (Express edition)."
        Me.hypSQLfile.Location = New System.Drawing.Point(87, 63)
        Me.hypSQLfile.Name = "hypSQLfile"
        Me.hypSQLfile.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.hypSQLfile.Size = New System.Drawing.Size(337, 18)
        Me.hypSQLfile.TabIndex = 3
        '
        'hypHelpFile
        '
        Me.hypHelpFile.EditValue = "Click here to view the LanreLix help file."
        Me.hypHelpFile.Location = New System.Drawing.Point(87, 29)
        Me.hypHelpFile.Name = "hypHelpFile"
        Me.hypHelpFile.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.hypHelpFile.Size = New System.Drawing.Size(337, 18)
        Me.hypHelpFile.TabIndex = 2
        '
        'sfAuto
        '
        Me.sfAuto.Controls.Add(Me.btnManual)
        Me.sfAuto.Controls.Add(Me.lblConnectingTo)
        Me.sfAuto.Controls.Add(Me.ProgressBarControl1)
        Me.sfAuto.Location = New System.Drawing.Point(5, 201)
        Me.sfAuto.Name = "sfAuto"
        Me.sfAuto.Size = New System.Drawing.Size(545, 155)
        Me.sfAuto.TabIndex = 71
        '
        'btnManual
        '
        Me.btnManual.Location = New System.Drawing.Point(177, 70)
        Me.btnManual.Name = "btnManual"
        Me.btnManual.Size = New System.Drawing.Size(186, 27)
        Me.btnManual.TabIndex = 71
        Me.btnManual.Text = "Click here to change"
        '
        'lblConnectingTo
        '
        Me.lblConnectingTo.Location = New System.Drawing.Point(7, 36)
        Me.lblConnectingTo.Name = "lblConnectingTo"
        Me.lblConnectingTo.Size = New System.Drawing.Size(524, 21)
        Me.lblConnectingTo.TabIndex = 1
        Me.lblConnectingTo.Text = "Connecting to database ..."
        Me.lblConnectingTo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Location = New System.Drawing.Point(7, 126)
        Me.ProgressBarControl1.Name = "ProgressBarControl1"
        Me.ProgressBarControl1.Properties.Maximum = 1200
        Me.ProgressBarControl1.Size = New System.Drawing.Size(524, 21)
        Me.ProgressBarControl1.TabIndex = 0
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.btnForceUpgrade)
        Me.PanelControl2.Controls.Add(Me.lblVersion)
        Me.PanelControl2.Controls.Add(Me.lblDemo)
        Me.PanelControl2.Controls.Add(Me.PictureEdit1)
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(555, 198)
        Me.PanelControl2.TabIndex = 0
        '
        'btnForceUpgrade
        '
        Me.btnForceUpgrade.Location = New System.Drawing.Point(207, 142)
        Me.btnForceUpgrade.Name = "btnForceUpgrade"
        Me.btnForceUpgrade.Size = New System.Drawing.Size(94, 27)
        Me.btnForceUpgrade.TabIndex = 72
        Me.btnForceUpgrade.Text = "Force Upgrade"
        '
        'lblVersion
        '
        Me.lblVersion.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.lblVersion.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.Location = New System.Drawing.Point(327, 147)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(131, 22)
        Me.lblVersion.TabIndex = 4
        Me.lblVersion.Text = "Version 2.xx.x"
        Me.lblVersion.Visible = False
        '
        'lblDemo
        '
        Me.lblDemo.Appearance.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDemo.Location = New System.Drawing.Point(327, 108)
        Me.lblDemo.Name = "lblDemo"
        Me.lblDemo.Size = New System.Drawing.Size(171, 22)
        Me.lblDemo.TabIndex = 3
        Me.lblDemo.Text = "Restricted Version"
        Me.lblDemo.Visible = False
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.PictureEdit1.Size = New System.Drawing.Size(524, 169)
        Me.PictureEdit1.TabIndex = 9
        '
        'btnExit
        '
        Me.btnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnExit.Location = New System.Drawing.Point(490, 379)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(76, 27)
        Me.btnExit.TabIndex = 1
        Me.btnExit.Text = "Exit"
        '
        'dlgDatabase
        '
        Me.dlgDatabase.Filter = """LanreLix Databases (*.mdb)|*.mdb|All files (*.*)|*.*"""
        Me.dlgDatabase.RestoreDirectory = True
        Me.dlgDatabase.Title = "Select the LanreLix database"
        '
        'Timer1
        '
        '
        'Timer2
        '
        '
        'chkAuto
        '
        Me.chkAuto.Location = New System.Drawing.Point(12, 386)
        Me.chkAuto.Name = "chkAuto"
        Me.chkAuto.Properties.Caption = "Auto connect next time"
        Me.chkAuto.Size = New System.Drawing.Size(148, 19)
        Me.chkAuto.TabIndex = 71
        '
        'frmXDatabase
        '
        Me.AcceptButton = Me.btnConnect
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnExit
        Me.ClientSize = New System.Drawing.Size(576, 417)
        Me.Controls.Add(Me.chkAuto)
        Me.Controls.Add(Me.PopupContainerControl1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmXDatabase"
        Me.Text = "Database Connect"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.tabConnect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabConnect.ResumeLayout(False)
        Me.tabaccess.ResumeLayout(False)
        Me.tabaccess.PerformLayout()
        CType(Me.lstPassword, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.popPrevious.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupContainerControl1.ResumeLayout(False)
        Me.PopupContainerControl1.PerformLayout()
        CType(Me.lstDatabase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDatabase.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabsqlserver.ResumeLayout(False)
        Me.tabsqlserver.PerformLayout()
        CType(Me.txtSQLServer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUDL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSQL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSQLPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSQLUser.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSQLDatabase.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabcontact.ResumeLayout(False)
        Me.tabcontact.PerformLayout()
        CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblWebUK.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEmailUk.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabsupport.ResumeLayout(False)
        Me.tabsupport.PerformLayout()
        Me.tabhelp.ResumeLayout(False)
        CType(Me.hypSQLfile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.hypHelpFile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sfAuto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sfAuto.ResumeLayout(False)
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAuto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnConnect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblDemo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblVersion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnBrowse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtDatabase As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lstDatabase As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblWebUK As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEmailUk As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents TextEdit4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents dlgDatabase As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents btnRemoteSupport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tabConnect As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabaccess As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabsqlserver As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabcontact As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtSQLDatabase As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDatabase As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSQLServer As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnConnectSQL As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents popPrevious As DevExpress.XtraEditors.PopupContainerEdit
    Friend WithEvents PopupContainerControl1 As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents tabsupport As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSQLPassword As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPassword As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSQLUser As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblUser As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnNewSQL As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tabhelp As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents hypHelpFile As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents hypSQLfile As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents sfAuto As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents lblConnectingTo As System.Windows.Forms.Label
    Friend WithEvents btnManual As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkAuto As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmbSQL As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtUDL As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnForceUpgrade As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtPassword As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDBPassword As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lstPassword As DevExpress.XtraEditors.ListBoxControl

End Class
End Namespace
