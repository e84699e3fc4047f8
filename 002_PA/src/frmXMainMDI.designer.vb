Namespace PA
Partial Class frmXMainMDI
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXMainMDI))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.mnuSetup = New DevExpress.XtraBars.BarSubItem()
        Me.mnuSystemSetup = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuPreferences = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuReports = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuTraining = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuEvents = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuDateRanges = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuDatabase = New DevExpress.XtraBars.BarSubItem()
        Me.mnuBackup = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuAudit = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuQuery = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuConnections = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuOutlook = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuImportFromAccess = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuBookings = New DevExpress.XtraBars.BarSubItem()
        Me.mnuBookingsAdd = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuProvisional = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuStandBy = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuAddExtras = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuQuickQuote = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuAdhoc = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem2 = New DevExpress.XtraBars.BarSubItem()
        Me.mnuLogsPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuLogsEmail = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuLogsSMS = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuDailyNotes = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuHelp = New DevExpress.XtraBars.BarSubItem()
        Me.mnuHelpTopics = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuHelpRemoteSupport = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuHelpAbout = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuExit = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuSaveReport = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuLoadReport = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuAutoSMS = New DevExpress.XtraBars.BarStaticItem()
        Me.mnuOnlineBookings = New DevExpress.XtraBars.BarStaticItem()
        Me.mnuOnlineStatus = New DevExpress.XtraBars.BarStaticItem()
        Me.mnuBackupFlash = New DevExpress.XtraBars.BarStaticItem()
        Me.mnuDateTime = New DevExpress.XtraBars.BarStaticItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.mnuExport = New DevExpress.XtraBars.BarSubItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.availability = New DevExpress.XtraNavBar.NavBarGroup()
        Me.boarding = New DevExpress.XtraNavBar.NavBarItem()
        Me.grooming = New DevExpress.XtraNavBar.NavBarItem()
        Me.hydrotherapy = New DevExpress.XtraNavBar.NavBarItem()
        Me.daycamp = New DevExpress.XtraNavBar.NavBarItem()
        Me.training = New DevExpress.XtraNavBar.NavBarItem()
        Me.clubs = New DevExpress.XtraNavBar.NavBarItem()
        Me._events = New DevExpress.XtraNavBar.NavBarItem()
        Me.walking = New DevExpress.XtraNavBar.NavBarItem()
        Me.checkin = New DevExpress.XtraNavBar.NavBarGroup()
        Me.checkinpets = New DevExpress.XtraNavBar.NavBarItem()
        Me.checkout = New DevExpress.XtraNavBar.NavBarGroup()
        Me.checkoutpets = New DevExpress.XtraNavBar.NavBarItem()
        Me.filing = New DevExpress.XtraNavBar.NavBarGroup()
        Me.bookings = New DevExpress.XtraNavBar.NavBarItem()
        Me.customers = New DevExpress.XtraNavBar.NavBarItem()
        Me.pets = New DevExpress.XtraNavBar.NavBarItem()
        Me.invoices = New DevExpress.XtraNavBar.NavBarItem()
        Me.adhocs = New DevExpress.XtraNavBar.NavBarItem()
        Me.payments = New DevExpress.XtraNavBar.NavBarItem()
        Me.runview = New DevExpress.XtraNavBar.NavBarItem()
        Me.vets = New DevExpress.XtraNavBar.NavBarItem()
        Me.addressbook = New DevExpress.XtraNavBar.NavBarItem()
        Me.insurers = New DevExpress.XtraNavBar.NavBarItem()
        Me.todo = New DevExpress.XtraNavBar.NavBarGroup()
        Me.tasks = New DevExpress.XtraNavBar.NavBarItem()
        Me.transport = New DevExpress.XtraNavBar.NavBarItem()
        Me.services = New DevExpress.XtraNavBar.NavBarItem()
        Me.movements = New DevExpress.XtraNavBar.NavBarItem()
        Me.reports = New DevExpress.XtraNavBar.NavBarGroup()
        Me.petadminreports = New DevExpress.XtraNavBar.NavBarItem()
        Me.customreports = New DevExpress.XtraNavBar.NavBarItem()
        Me.designer = New DevExpress.XtraNavBar.NavBarItem()
        Me.logoff = New DevExpress.XtraNavBar.NavBarGroup()
        Me.logoffuser = New DevExpress.XtraNavBar.NavBarItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.panelReports = New DevExpress.XtraEditors.PanelControl()
        Me.tabReports = New DevExpress.XtraTab.XtraTabControl()
        Me.rep_petadmin = New DevExpress.XtraTab.XtraTabPage()
        Me.progReport = New DevExpress.XtraEditors.ProgressBarControl()
        Me.lstReports = New DevExpress.XtraEditors.ListBoxControl()
        Me.rep_custom = New DevExpress.XtraTab.XtraTabPage()
        Me.lstCustom = New DevExpress.XtraEditors.ListBoxControl()
        Me.picPrint = New System.Windows.Forms.PictureBox()
        Me.picPrintEmail = New System.Windows.Forms.PictureBox()
        Me.picEmail = New System.Windows.Forms.PictureBox()
        Me.lblLoading = New DevExpress.XtraEditors.LabelControl()
        Me.dlgFind = New System.Windows.Forms.OpenFileDialog()
        Me.AlertOverdue = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.AlertMsg = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.memoCaller = New DevExpress.XtraEditors.MemoEdit()
        Me.lblIncoming = New DevExpress.XtraEditors.LabelControl()
        Me.splitPanel = New DevExpress.XtraEditors.SplitContainerControl()
        Me.AlertUrgent = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.panelReports, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelReports.SuspendLayout()
        CType(Me.tabReports, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabReports.SuspendLayout()
        Me.rep_petadmin.SuspendLayout()
        CType(Me.progReport.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstReports, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.rep_custom.SuspendLayout()
        CType(Me.lstCustom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPrintEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.memoCaller.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.splitPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.splitPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Images = Me.ImageCollection1
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.mnuSetup, Me.mnuExport, Me.mnuSystemSetup, Me.mnuPreferences, Me.mnuTraining, Me.mnuEvents, Me.mnuReports, Me.mnuOutlook, Me.mnuDatabase, Me.mnuBackup, Me.mnuAudit, Me.mnuQuery, Me.mnuExit, Me.mnuBookings, Me.mnuBookingsAdd, Me.mnuQuickQuote, Me.mnuStandBy, Me.mnuDailyNotes, Me.BarStaticItem1, Me.mnuHelp, Me.mnuHelpAbout, Me.mnuDateTime, Me.mnuDateRanges, Me.mnuBackupFlash, Me.mnuConnections, Me.mnuHelpTopics, Me.mnuHelpRemoteSupport, Me.mnuSaveReport, Me.mnuImportFromAccess, Me.mnuProvisional, Me.mnuAdhoc, Me.mnuOnlineStatus, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.mnuLoadReport, Me.mnuOnlineBookings, Me.BarSubItem2, Me.mnuLogsPrint, Me.mnuLogsEmail, Me.mnuLogsSMS, Me.mnuAutoSMS, Me.mnuAddExtras})
        Me.BarManager1.MainMenu = Me.Bar2
        Me.BarManager1.MaxItemId = 60
        Me.BarManager1.MdiMenuMergeStyle = DevExpress.XtraBars.BarMdiMenuMergeStyle.Never
        '
        'Bar2
        '
        Me.Bar2.BarName = "Main menu"
        Me.Bar2.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Top
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.FloatLocation = New System.Drawing.Point(1368, 149)
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSetup), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDatabase), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBookings), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyNotes), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuHelp), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuExit), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSaveReport), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuLoadReport), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAutoSMS), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuOnlineBookings), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuOnlineStatus), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBackupFlash), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDateTime)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DisableClose = True
        Me.Bar2.OptionsBar.DisableCustomization = True
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Main menu"
        '
        'mnuSetup
        '
        Me.mnuSetup.Caption = "&Setup"
        Me.mnuSetup.Id = 1
        Me.mnuSetup.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSystemSetup), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreferences), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuReports), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuTraining), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuEvents), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDateRanges)})
        Me.mnuSetup.Name = "mnuSetup"
        '
        'mnuSystemSetup
        '
        Me.mnuSystemSetup.Caption = "&System Setup"
        Me.mnuSystemSetup.Id = 9
        Me.mnuSystemSetup.ImageOptions.Image = CType(resources.GetObject("mnuSystemSetup.ImageOptions.Image"), System.Drawing.Image)
        Me.mnuSystemSetup.Name = "mnuSystemSetup"
        '
        'mnuPreferences
        '
        Me.mnuPreferences.Caption = "&Preferences"
        Me.mnuPreferences.Id = 10
        Me.mnuPreferences.ImageOptions.Image = CType(resources.GetObject("mnuPreferences.ImageOptions.Image"), System.Drawing.Image)
        Me.mnuPreferences.Name = "mnuPreferences"
        '
        'mnuReports
        '
        Me.mnuReports.Caption = "&Reports"
        Me.mnuReports.Id = 13
        Me.mnuReports.ImageOptions.Image = CType(resources.GetObject("mnuReports.ImageOptions.Image"), System.Drawing.Image)
        Me.mnuReports.Name = "mnuReports"
        '
        'mnuTraining
        '
        Me.mnuTraining.Caption = "&Training"
        Me.mnuTraining.Id = 11
        Me.mnuTraining.ImageOptions.Image = CType(resources.GetObject("mnuTraining.ImageOptions.Image"), System.Drawing.Image)
        Me.mnuTraining.Name = "mnuTraining"
        '
        'mnuEvents
        '
        Me.mnuEvents.Caption = "&Events"
        Me.mnuEvents.Id = 12
        Me.mnuEvents.ImageOptions.Image = CType(resources.GetObject("mnuEvents.ImageOptions.Image"), System.Drawing.Image)
        Me.mnuEvents.Name = "mnuEvents"
        '
        'mnuDateRanges
        '
        Me.mnuDateRanges.Caption = "Date Ranges"
        Me.mnuDateRanges.Id = 34
        Me.mnuDateRanges.ImageOptions.Image = CType(resources.GetObject("mnuDateRanges.ImageOptions.Image"), System.Drawing.Image)
        Me.mnuDateRanges.Name = "mnuDateRanges"
        '
        'mnuDatabase
        '
        Me.mnuDatabase.Caption = "&Database"
        Me.mnuDatabase.Id = 16
        Me.mnuDatabase.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBackup), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAudit), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuQuery), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuConnections), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuOutlook), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuImportFromAccess)})
        Me.mnuDatabase.Name = "mnuDatabase"
        '
        'mnuBackup
        '
        Me.mnuBackup.Caption = "&Backup/Restore"
        Me.mnuBackup.Id = 17
        Me.mnuBackup.ImageOptions.Image = CType(resources.GetObject("mnuBackup.ImageOptions.Image"), System.Drawing.Image)
        Me.mnuBackup.Name = "mnuBackup"
        '
        'mnuAudit
        '
        Me.mnuAudit.Caption = "&Audit Trail"
        Me.mnuAudit.Id = 18
        Me.mnuAudit.ImageOptions.Image = CType(resources.GetObject("mnuAudit.ImageOptions.Image"), System.Drawing.Image)
        Me.mnuAudit.Name = "mnuAudit"
        '
        'mnuQuery
        '
        Me.mnuQuery.Caption = "&Query"
        Me.mnuQuery.Id = 19
        Me.mnuQuery.ImageOptions.Image = CType(resources.GetObject("mnuQuery.ImageOptions.Image"), System.Drawing.Image)
        Me.mnuQuery.Name = "mnuQuery"
        '
        'mnuConnections
        '
        Me.mnuConnections.Caption = "Connections"
        Me.mnuConnections.Id = 37
        Me.mnuConnections.ImageOptions.Image = CType(resources.GetObject("mnuConnections.ImageOptions.Image"), System.Drawing.Image)
        Me.mnuConnections.Name = "mnuConnections"
        '
        'mnuOutlook
        '
        Me.mnuOutlook.Caption = "&Outlook Export"
        Me.mnuOutlook.Id = 14
        Me.mnuOutlook.ImageOptions.Image = CType(resources.GetObject("mnuOutlook.ImageOptions.Image"), System.Drawing.Image)
        Me.mnuOutlook.Name = "mnuOutlook"
        '
        'mnuImportFromAccess
        '
        Me.mnuImportFromAccess.Caption = "Import from Access"
        Me.mnuImportFromAccess.Id = 41
        Me.mnuImportFromAccess.ImageOptions.Image = CType(resources.GetObject("mnuImportFromAccess.ImageOptions.Image"), System.Drawing.Image)
        Me.mnuImportFromAccess.Name = "mnuImportFromAccess"
        '
        'mnuBookings
        '
        Me.mnuBookings.Caption = "&Bookings"
        Me.mnuBookings.Id = 22
        Me.mnuBookings.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBookingsAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuProvisional), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuStandBy), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAddExtras, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuQuickQuote, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAdhoc), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem2, True)})
        Me.mnuBookings.Name = "mnuBookings"
        '
        'mnuBookingsAdd
        '
        Me.mnuBookingsAdd.Caption = "&Add Booking"
        Me.mnuBookingsAdd.Id = 23
        Me.mnuBookingsAdd.ImageOptions.ImageIndex = 0
        Me.mnuBookingsAdd.ImageOptions.LargeImageIndex = 0
        Me.mnuBookingsAdd.Name = "mnuBookingsAdd"
        '
        'mnuProvisional
        '
        Me.mnuProvisional.Caption = "Add Provisional"
        Me.mnuProvisional.Id = 42
        Me.mnuProvisional.ImageOptions.ImageIndex = 4
        Me.mnuProvisional.Name = "mnuProvisional"
        '
        'mnuStandBy
        '
        Me.mnuStandBy.Caption = "Add &Stand By"
        Me.mnuStandBy.Id = 25
        Me.mnuStandBy.ImageOptions.ImageIndex = 5
        Me.mnuStandBy.Name = "mnuStandBy"
        '
        'mnuAddExtras
        '
        Me.mnuAddExtras.Caption = "Add Extras"
        Me.mnuAddExtras.Id = 59
        Me.mnuAddExtras.Name = "mnuAddExtras"
        '
        'mnuQuickQuote
        '
        Me.mnuQuickQuote.Caption = "&Quick Quote"
        Me.mnuQuickQuote.Id = 24
        Me.mnuQuickQuote.ImageOptions.Image = CType(resources.GetObject("mnuQuickQuote.ImageOptions.Image"), System.Drawing.Image)
        Me.mnuQuickQuote.Name = "mnuQuickQuote"
        '
        'mnuAdhoc
        '
        Me.mnuAdhoc.Caption = "Adhoc Invoice"
        Me.mnuAdhoc.Id = 43
        Me.mnuAdhoc.ImageOptions.Image = CType(resources.GetObject("mnuAdhoc.ImageOptions.Image"), System.Drawing.Image)
        Me.mnuAdhoc.Name = "mnuAdhoc"
        '
        'BarSubItem2
        '
        Me.BarSubItem2.Caption = "Logs"
        Me.BarSubItem2.Id = 54
        Me.BarSubItem2.ImageOptions.Image = My.Resources.Resources.document_view24
        Me.BarSubItem2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuLogsPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuLogsEmail), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuLogsSMS)})
        Me.BarSubItem2.Name = "BarSubItem2"
        '
        'mnuLogsPrint
        '
        Me.mnuLogsPrint.Caption = "Reports Printed"
        Me.mnuLogsPrint.Id = 55
        Me.mnuLogsPrint.Name = "mnuLogsPrint"
        '
        'mnuLogsEmail
        '
        Me.mnuLogsEmail.Caption = "Emails Sent"
        Me.mnuLogsEmail.Id = 56
        Me.mnuLogsEmail.Name = "mnuLogsEmail"
        '
        'mnuLogsSMS
        '
        Me.mnuLogsSMS.Caption = "SMS Sent"
        Me.mnuLogsSMS.Id = 57
        Me.mnuLogsSMS.Name = "mnuLogsSMS"
        '
        'mnuDailyNotes
        '
        Me.mnuDailyNotes.Caption = "&Daily Notes"
        Me.mnuDailyNotes.Id = 26
        Me.mnuDailyNotes.Name = "mnuDailyNotes"
        '
        'mnuHelp
        '
        Me.mnuHelp.Caption = "&Help"
        Me.mnuHelp.Id = 30
        Me.mnuHelp.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuHelpTopics), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuHelpRemoteSupport, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuHelpAbout, True)})
        Me.mnuHelp.Name = "mnuHelp"
        '
        'mnuHelpTopics
        '
        Me.mnuHelpTopics.Caption = "Help Topics"
        Me.mnuHelpTopics.Id = 38
        Me.mnuHelpTopics.ImageOptions.Image = CType(resources.GetObject("mnuHelpTopics.ImageOptions.Image"), System.Drawing.Image)
        Me.mnuHelpTopics.Name = "mnuHelpTopics"
        '
        'mnuHelpRemoteSupport
        '
        Me.mnuHelpRemoteSupport.Caption = "Remote Support"
        Me.mnuHelpRemoteSupport.Id = 39
        Me.mnuHelpRemoteSupport.ImageOptions.Image = CType(resources.GetObject("mnuHelpRemoteSupport.ImageOptions.Image"), System.Drawing.Image)
        Me.mnuHelpRemoteSupport.Name = "mnuHelpRemoteSupport"
        '
        'mnuHelpAbout
        '
        Me.mnuHelpAbout.Caption = "&About PetAdmin"
        Me.mnuHelpAbout.Id = 31
        Me.mnuHelpAbout.ImageOptions.Image = CType(resources.GetObject("mnuHelpAbout.ImageOptions.Image"), System.Drawing.Image)
        Me.mnuHelpAbout.Name = "mnuHelpAbout"
        '
        'mnuExit
        '
        Me.mnuExit.Caption = "E&xit"
        Me.mnuExit.Id = 21
        Me.mnuExit.Name = "mnuExit"
        '
        'mnuSaveReport
        '
        Me.mnuSaveReport.Caption = "<<Save Report>>"
        Me.mnuSaveReport.Id = 40
        Me.mnuSaveReport.Name = "mnuSaveReport"
        Me.mnuSaveReport.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'mnuLoadReport
        '
        Me.mnuLoadReport.Caption = "<<Load prnx>>"
        Me.mnuLoadReport.Id = 50
        Me.mnuLoadReport.Name = "mnuLoadReport"
        '
        'mnuAutoSMS
        '
        Me.mnuAutoSMS.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.mnuAutoSMS.Caption = "Auto SMS     "
        Me.mnuAutoSMS.Id = 58
        Me.mnuAutoSMS.Name = "mnuAutoSMS"
        ToolTipItem1.Text = "Click here to check/send auto generated SMS texts."
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.mnuAutoSMS.SuperTip = SuperToolTip1
        Me.mnuAutoSMS.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'mnuOnlineBookings
        '
        Me.mnuOnlineBookings.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.mnuOnlineBookings.Id = 53
        Me.mnuOnlineBookings.ImageOptions.Image = My.Resources.Resources.earth16
        Me.mnuOnlineBookings.Name = "mnuOnlineBookings"
        Me.mnuOnlineBookings.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        ToolTipItem2.Text = "There are new online bookings, click here to refresh the screen."
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.mnuOnlineBookings.SuperTip = SuperToolTip2
        Me.mnuOnlineBookings.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'mnuOnlineStatus
        '
        Me.mnuOnlineStatus.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.mnuOnlineStatus.Caption = "Online ..."
        Me.mnuOnlineStatus.Id = 44
        Me.mnuOnlineStatus.LeftIndent = 10
        Me.mnuOnlineStatus.Name = "mnuOnlineStatus"
        Me.mnuOnlineStatus.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        Me.mnuOnlineStatus.RightIndent = 10
        ToolTipItem3.Text = "The text is red when synchronising with the online web database."
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.mnuOnlineStatus.SuperTip = SuperToolTip3
        '
        'mnuBackupFlash
        '
        Me.mnuBackupFlash.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.mnuBackupFlash.Caption = "Backup"
        Me.mnuBackupFlash.Id = 35
        Me.mnuBackupFlash.LeftIndent = 15
        Me.mnuBackupFlash.Name = "mnuBackupFlash"
        Me.mnuBackupFlash.RightIndent = 15
        ToolTipItem4.Text = "Click here to go to back/restore screen."
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.mnuBackupFlash.SuperTip = SuperToolTip4
        '
        'mnuDateTime
        '
        Me.mnuDateTime.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.mnuDateTime.Caption = "datetime"
        Me.mnuDateTime.Id = 32
        Me.mnuDateTime.LeftIndent = 10
        Me.mnuDateTime.Name = "mnuDateTime"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(892, 22)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 566)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(892, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 22)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 544)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(892, 22)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 544)
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        '
        'mnuExport
        '
        Me.mnuExport.Caption = "&Export"
        Me.mnuExport.Id = 7
        Me.mnuExport.Name = "mnuExport"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Caption = "DateTime"
        Me.BarStaticItem1.Id = 27
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.TextAlignment = System.Drawing.StringAlignment.Far
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Booking"
        Me.BarButtonItem2.Id = 47
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Provisional"
        Me.BarButtonItem3.Id = 48
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Stand By"
        Me.BarButtonItem4.Id = 49
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Id = -1
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Id = -1
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.availability
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.ExplorerBarGroupInterval = 0
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.availability, Me.checkin, Me.checkout, Me.filing, Me.todo, Me.reports, Me.logoff})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.boarding, Me.grooming, Me.hydrotherapy, Me.daycamp, Me.training, Me.clubs, Me._events, Me.checkinpets, Me.checkoutpets, Me.bookings, Me.customers, Me.pets, Me.invoices, Me.adhocs, Me.payments, Me.vets, Me.runview, Me.addressbook, Me.insurers, Me.tasks, Me.services, Me.movements, Me.petadminreports, Me.customreports, Me.logoffuser, Me.designer, Me.transport, Me.walking})
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 153
        Me.NavBarControl1.Size = New System.Drawing.Size(153, 375)
        Me.NavBarControl1.StoreDefaultPaintStyleName = True
        Me.NavBarControl1.TabIndex = 5
        Me.NavBarControl1.Text = "NavBarControl1"
        '
        'availability
        '
        Me.availability.Caption = "Availability"
        Me.availability.Expanded = True
        Me.availability.ImageOptions.LargeImage = CType(resources.GetObject("availability.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.availability.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.boarding), New DevExpress.XtraNavBar.NavBarItemLink(Me.grooming), New DevExpress.XtraNavBar.NavBarItemLink(Me.hydrotherapy), New DevExpress.XtraNavBar.NavBarItemLink(Me.daycamp), New DevExpress.XtraNavBar.NavBarItemLink(Me.training), New DevExpress.XtraNavBar.NavBarItemLink(Me.clubs), New DevExpress.XtraNavBar.NavBarItemLink(Me._events), New DevExpress.XtraNavBar.NavBarItemLink(Me.walking)})
        Me.availability.Name = "availability"
        '
        'boarding
        '
        Me.boarding.CanDrag = False
        Me.boarding.Caption = "Boarding"
        Me.boarding.Name = "boarding"
        '
        'grooming
        '
        Me.grooming.CanDrag = False
        Me.grooming.Caption = "Grooming"
        Me.grooming.Name = "grooming"
        '
        'hydrotherapy
        '
        Me.hydrotherapy.CanDrag = False
        Me.hydrotherapy.Caption = "Hydrotherapy"
        Me.hydrotherapy.Name = "hydrotherapy"
        '
        'daycamp
        '
        Me.daycamp.CanDrag = False
        Me.daycamp.Caption = "Day Camp"
        Me.daycamp.Name = "daycamp"
        '
        'training
        '
        Me.training.CanDrag = False
        Me.training.Caption = "Training"
        Me.training.Name = "training"
        '
        'clubs
        '
        Me.clubs.CanDrag = False
        Me.clubs.Caption = "Clubs"
        Me.clubs.Name = "clubs"
        '
        '_events
        '
        Me._events.CanDrag = False
        Me._events.Caption = "Events"
        Me._events.Name = "_events"
        '
        'walking
        '
        Me.walking.CanDrag = False
        Me.walking.Caption = "Walking"
        Me.walking.Name = "walking"
        '
        'checkin
        '
        Me.checkin.Caption = "Check In"
        Me.checkin.Expanded = True
        Me.checkin.ImageOptions.LargeImage = CType(resources.GetObject("checkin.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.checkin.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.checkinpets)})
        Me.checkin.Name = "checkin"
        '
        'checkinpets
        '
        Me.checkinpets.CanDrag = False
        Me.checkinpets.Caption = "Check In Pets"
        Me.checkinpets.Name = "checkinpets"
        Me.checkinpets.Visible = False
        '
        'checkout
        '
        Me.checkout.Caption = "Check Out"
        Me.checkout.Expanded = True
        Me.checkout.ImageOptions.LargeImage = CType(resources.GetObject("checkout.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.checkout.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.checkoutpets)})
        Me.checkout.Name = "checkout"
        '
        'checkoutpets
        '
        Me.checkoutpets.CanDrag = False
        Me.checkoutpets.Caption = "Check Out Pets"
        Me.checkoutpets.Name = "checkoutpets"
        Me.checkoutpets.Visible = False
        '
        'filing
        '
        Me.filing.Caption = "Filing Cabinet"
        Me.filing.Expanded = True
        Me.filing.ImageOptions.LargeImage = CType(resources.GetObject("filing.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.filing.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.bookings), New DevExpress.XtraNavBar.NavBarItemLink(Me.customers), New DevExpress.XtraNavBar.NavBarItemLink(Me.pets), New DevExpress.XtraNavBar.NavBarItemLink(Me.invoices), New DevExpress.XtraNavBar.NavBarItemLink(Me.adhocs), New DevExpress.XtraNavBar.NavBarItemLink(Me.payments), New DevExpress.XtraNavBar.NavBarItemLink(Me.runview), New DevExpress.XtraNavBar.NavBarItemLink(Me.vets), New DevExpress.XtraNavBar.NavBarItemLink(Me.addressbook), New DevExpress.XtraNavBar.NavBarItemLink(Me.insurers)})
        Me.filing.Name = "filing"
        '
        'bookings
        '
        Me.bookings.CanDrag = False
        Me.bookings.Caption = "Bookings"
        Me.bookings.Name = "bookings"
        '
        'customers
        '
        Me.customers.CanDrag = False
        Me.customers.Caption = "Customers"
        Me.customers.Name = "customers"
        '
        'pets
        '
        Me.pets.CanDrag = False
        Me.pets.Caption = "Pets"
        Me.pets.Name = "pets"
        '
        'invoices
        '
        Me.invoices.CanDrag = False
        Me.invoices.Caption = "Invoices"
        Me.invoices.Name = "invoices"
        '
        'adhocs
        '
        Me.adhocs.CanDrag = False
        Me.adhocs.Caption = "Adhocs"
        Me.adhocs.Name = "adhocs"
        '
        'payments
        '
        Me.payments.CanDrag = False
        Me.payments.Caption = "Payments"
        Me.payments.Name = "payments"
        '
        'runview
        '
        Me.runview.CanDrag = False
        Me.runview.Caption = "Run View"
        Me.runview.Name = "runview"
        '
        'vets
        '
        Me.vets.CanDrag = False
        Me.vets.Caption = "Vets"
        Me.vets.Name = "vets"
        '
        'addressbook
        '
        Me.addressbook.CanDrag = False
        Me.addressbook.Caption = "Address Book"
        Me.addressbook.Name = "addressbook"
        '
        'insurers
        '
        Me.insurers.CanDrag = False
        Me.insurers.Caption = "Insurers"
        Me.insurers.Name = "insurers"
        '
        'todo
        '
        Me.todo.Caption = "To Do"
        Me.todo.Expanded = True
        Me.todo.ImageOptions.LargeImage = CType(resources.GetObject("todo.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.todo.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.tasks), New DevExpress.XtraNavBar.NavBarItemLink(Me.transport), New DevExpress.XtraNavBar.NavBarItemLink(Me.services), New DevExpress.XtraNavBar.NavBarItemLink(Me.movements)})
        Me.todo.Name = "todo"
        '
        'tasks
        '
        Me.tasks.CanDrag = False
        Me.tasks.Caption = "Tasks"
        Me.tasks.Name = "tasks"
        '
        'transport
        '
        Me.transport.Caption = "Transport"
        Me.transport.Name = "transport"
        '
        'services
        '
        Me.services.CanDrag = False
        Me.services.Caption = "Services"
        Me.services.Name = "services"
        '
        'movements
        '
        Me.movements.CanDrag = False
        Me.movements.Caption = "Movements"
        Me.movements.Name = "movements"
        '
        'reports
        '
        Me.reports.Caption = "Reports"
        Me.reports.Expanded = True
        Me.reports.ImageOptions.LargeImage = CType(resources.GetObject("reports.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.reports.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.petadminreports), New DevExpress.XtraNavBar.NavBarItemLink(Me.customreports), New DevExpress.XtraNavBar.NavBarItemLink(Me.designer)})
        Me.reports.Name = "reports"
        '
        'petadminreports
        '
        Me.petadminreports.CanDrag = False
        Me.petadminreports.Caption = "PetAdmin Reports"
        Me.petadminreports.Name = "petadminreports"
        '
        'customreports
        '
        Me.customreports.CanDrag = False
        Me.customreports.Caption = "Custom Reports"
        Me.customreports.Name = "customreports"
        '
        'designer
        '
        Me.designer.CanDrag = False
        Me.designer.Caption = "Designer"
        Me.designer.Name = "designer"
        '
        'logoff
        '
        Me.logoff.Caption = "Logoff"
        Me.logoff.Expanded = True
        Me.logoff.ImageOptions.LargeImage = CType(resources.GetObject("logoff.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.logoff.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.logoffuser)})
        Me.logoff.Name = "logoff"
        '
        'logoffuser
        '
        Me.logoffuser.CanDrag = False
        Me.logoffuser.Caption = "Logoff"
        Me.logoffuser.Name = "logoffuser"
        Me.logoffuser.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'panelReports
        '
        Me.panelReports.Controls.Add(Me.tabReports)
        Me.panelReports.Dock = System.Windows.Forms.DockStyle.Left
        Me.panelReports.Location = New System.Drawing.Point(153, 22)
        Me.panelReports.Name = "panelReports"
        Me.panelReports.Size = New System.Drawing.Size(216, 544)
        Me.panelReports.TabIndex = 11
        Me.panelReports.Visible = False
        '
        'tabReports
        '
        Me.tabReports.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabReports.Location = New System.Drawing.Point(2, 2)
        Me.tabReports.Name = "tabReports"
        Me.tabReports.SelectedTabPage = Me.rep_petadmin
        Me.tabReports.Size = New System.Drawing.Size(212, 540)
        Me.tabReports.TabIndex = 0
        Me.tabReports.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.rep_petadmin, Me.rep_custom})
        '
        'rep_petadmin
        '
        Me.rep_petadmin.Controls.Add(Me.progReport)
        Me.rep_petadmin.Controls.Add(Me.lstReports)
        Me.rep_petadmin.Name = "rep_petadmin"
        Me.rep_petadmin.Size = New System.Drawing.Size(206, 512)
        Me.rep_petadmin.Text = "PetAdmin Reports"
        '
        'progReport
        '
        Me.progReport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.progReport.Location = New System.Drawing.Point(12, 479)
        Me.progReport.MenuManager = Me.BarManager1
        Me.progReport.Name = "progReport"
        Me.progReport.Size = New System.Drawing.Size(180, 18)
        Me.progReport.TabIndex = 30
        Me.progReport.Visible = False
        '
        'lstReports
        '
        Me.lstReports.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lstReports.Location = New System.Drawing.Point(12, 12)
        Me.lstReports.Name = "lstReports"
        Me.lstReports.Size = New System.Drawing.Size(180, 485)
        Me.lstReports.TabIndex = 0
        '
        'rep_custom
        '
        Me.rep_custom.Controls.Add(Me.lstCustom)
        Me.rep_custom.Name = "rep_custom"
        Me.rep_custom.Size = New System.Drawing.Size(206, 512)
        Me.rep_custom.Text = "Custom Reports"
        '
        'lstCustom
        '
        Me.lstCustom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lstCustom.Location = New System.Drawing.Point(12, 12)
        Me.lstCustom.Name = "lstCustom"
        Me.lstCustom.Size = New System.Drawing.Size(173, 461)
        Me.lstCustom.TabIndex = 1
        '
        'picPrint
        '
        Me.picPrint.Image = CType(resources.GetObject("picPrint.Image"), System.Drawing.Image)
        Me.picPrint.Location = New System.Drawing.Point(518, 19)
        Me.picPrint.Name = "picPrint"
        Me.picPrint.Size = New System.Drawing.Size(33, 20)
        Me.picPrint.TabIndex = 4
        Me.picPrint.TabStop = False
        Me.picPrint.Visible = False
        '
        'picPrintEmail
        '
        Me.picPrintEmail.Image = CType(resources.GetObject("picPrintEmail.Image"), System.Drawing.Image)
        Me.picPrintEmail.Location = New System.Drawing.Point(557, 19)
        Me.picPrintEmail.Name = "picPrintEmail"
        Me.picPrintEmail.Size = New System.Drawing.Size(40, 22)
        Me.picPrintEmail.TabIndex = 5
        Me.picPrintEmail.TabStop = False
        Me.picPrintEmail.Visible = False
        '
        'picEmail
        '
        Me.picEmail.Image = CType(resources.GetObject("picEmail.Image"), System.Drawing.Image)
        Me.picEmail.Location = New System.Drawing.Point(603, 19)
        Me.picEmail.Name = "picEmail"
        Me.picEmail.Size = New System.Drawing.Size(36, 19)
        Me.picEmail.TabIndex = 6
        Me.picEmail.TabStop = False
        Me.picEmail.Visible = False
        '
        'lblLoading
        '
        Me.lblLoading.Location = New System.Drawing.Point(378, 28)
        Me.lblLoading.Name = "lblLoading"
        Me.lblLoading.Size = New System.Drawing.Size(116, 13)
        Me.lblLoading.TabIndex = 17
        Me.lblLoading.Text = "Loading - please wait ..."
        '
        'dlgFind
        '
        Me.dlgFind.Filter = "Database backup files (BUP_*.MDB)|BUP_*.MDB|All Files (*.*)|*.*"
        Me.dlgFind.Title = "Find PetAdmin Backup"
        '
        'AlertOverdue
        '
        Me.AlertOverdue.AllowHotTrack = False
        Me.AlertOverdue.AutoFormDelay = 30000
        Me.AlertOverdue.AutoHeight = True
        '
        'AlertMsg
        '
        Me.AlertMsg.AllowHotTrack = False
        Me.AlertMsg.AutoFormDelay = 10000
        Me.AlertMsg.AutoHeight = True
        Me.AlertMsg.ShowPinButton = False
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.memoCaller)
        Me.PanelControl2.Controls.Add(Me.lblIncoming)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(153, 164)
        Me.PanelControl2.TabIndex = 1
        '
        'memoCaller
        '
        Me.memoCaller.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.memoCaller.Cursor = System.Windows.Forms.Cursors.Hand
        Me.memoCaller.Location = New System.Drawing.Point(5, 31)
        Me.memoCaller.MenuManager = Me.BarManager1
        Me.memoCaller.Name = "memoCaller"
        Me.memoCaller.Properties.ReadOnly = True
        Me.memoCaller.Size = New System.Drawing.Size(142, 128)
        Me.memoCaller.TabIndex = 25
        '
        'lblIncoming
        '
        Me.lblIncoming.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblIncoming.Appearance.Options.UseFont = True
        Me.lblIncoming.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblIncoming.Location = New System.Drawing.Point(28, 6)
        Me.lblIncoming.Name = "lblIncoming"
        Me.lblIncoming.Size = New System.Drawing.Size(92, 19)
        Me.lblIncoming.TabIndex = 18
        Me.lblIncoming.Text = "Caller ID ..."
        '
        'splitPanel
        '
        Me.splitPanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.splitPanel.Horizontal = False
        Me.splitPanel.Location = New System.Drawing.Point(0, 22)
        Me.splitPanel.Name = "splitPanel"
        Me.splitPanel.Panel1.Controls.Add(Me.PanelControl2)
        Me.splitPanel.Panel1.Text = "Panel1"
        Me.splitPanel.Panel2.Controls.Add(Me.NavBarControl1)
        Me.splitPanel.Panel2.Text = "Panel2"
        Me.splitPanel.Size = New System.Drawing.Size(153, 544)
        Me.splitPanel.SplitterPosition = 164
        Me.splitPanel.TabIndex = 24
        Me.splitPanel.Text = "SplitContainerControl1"
        '
        'AlertUrgent
        '
        Me.AlertUrgent.AllowHotTrack = False
        Me.AlertUrgent.AppearanceCaption.ForeColor = System.Drawing.Color.Red
        Me.AlertUrgent.AppearanceCaption.Options.UseForeColor = True
        Me.AlertUrgent.AutoFormDelay = 600000
        Me.AlertUrgent.AutoHeight = True
        Me.AlertUrgent.ShowPinButton = False
        '
        'frmXMainMDI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 566)
        Me.Controls.Add(Me.lblLoading)
        Me.Controls.Add(Me.picEmail)
        Me.Controls.Add(Me.picPrint)
        Me.Controls.Add(Me.picPrintEmail)
        Me.Controls.Add(Me.panelReports)
        Me.Controls.Add(Me.splitPanel)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MinimumSize = New System.Drawing.Size(900, 600)
        Me.Name = "frmXMainMDI"
        Me.Text = "PetAdmin"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.panelReports, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelReports.ResumeLayout(False)
        CType(Me.tabReports, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabReports.ResumeLayout(False)
        Me.rep_petadmin.ResumeLayout(False)
        CType(Me.progReport.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstReports, System.ComponentModel.ISupportInitialize).EndInit()
        Me.rep_custom.ResumeLayout(False)
        CType(Me.lstCustom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPrintEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.memoCaller.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.splitPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.splitPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
