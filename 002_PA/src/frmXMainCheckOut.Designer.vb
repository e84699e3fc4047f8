Namespace PA
Partial Class frmXMainCheckOut
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXMainCheckOut))
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barCheckOut = New DevExpress.XtraBars.Bar()
        Me.mnuCheckOut = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuReport = New DevExpress.XtraBars.BarSubItem()
        Me.mnuPreviewCheckOutList = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuPreviewAllPets = New DevExpress.XtraBars.BarSubItem()
        Me.mnuPreviewRTFAllPets = New DevExpress.XtraBars.BarListItem()
        Me.mnuPreviewAllBookings = New DevExpress.XtraBars.BarSubItem()
        Me.mnuPreviewInvoiceAll = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuPreviewRTFAllBookings = New DevExpress.XtraBars.BarListItem()
        Me.mnuPreviewInvoiceThis = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuPreviewDailyNotesThis = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.mnuAddBooking = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuAddProvisional = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuAddStandBy = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuShowBooking = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuShowCustomer = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuShowPet = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuShowInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuBookingProperties = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuShowLog = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuGoToCheckIn = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuSMS = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barStatus = New DevExpress.XtraBars.Bar()
        Me.ssRows = New DevExpress.XtraBars.BarStaticItem()
        Me.ssOverdue = New DevExpress.XtraBars.BarStaticItem()
        Me.ssContact = New DevExpress.XtraBars.BarStaticItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.mnuPrintMSWordAll = New DevExpress.XtraBars.BarListItem()
        Me.mnuPrintCustomAll = New DevExpress.XtraBars.BarListItem()
        Me.popPreview = New DevExpress.XtraBars.BarCheckItem()
        Me.popEmail = New DevExpress.XtraBars.BarCheckItem()
        Me.popPrint = New DevExpress.XtraBars.BarCheckItem()
        Me.popPrint2 = New DevExpress.XtraBars.BarCheckItem()
        Me.tabCheckIn = New DevExpress.XtraTab.XtraTabControl()
        Me.boarding = New DevExpress.XtraTab.XtraTabPage()
        Me.lblSearch = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.dtpCheckIn = New DevExpress.XtraEditors.DateEdit()
        Me.chkShow = New DevExpress.XtraEditors.CheckEdit()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnSearchOptions = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbSearch = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.mnuSearch = New DevExpress.XtraEditors.TextEdit()
        Me.gcCheckIn = New DevExpress.XtraGrid.GridControl()
        Me.viewCheckIn = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editStatusImage = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editTime = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editNotes = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn63 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn48 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn49 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn50 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn51 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn52 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn53 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn54 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn55 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn56 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn57 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn58 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn59 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn60 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn61 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn62 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editStatus = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.grooming = New DevExpress.XtraTab.XtraTabPage()
        Me.hydrotherapy = New DevExpress.XtraTab.XtraTabPage()
        Me.daycamp = New DevExpress.XtraTab.XtraTabPage()
        Me.training = New DevExpress.XtraTab.XtraTabPage()
        Me.clubs = New DevExpress.XtraTab.XtraTabPage()
        Me._events = New DevExpress.XtraTab.XtraTabPage()
        Me.walking = New DevExpress.XtraTab.XtraTabPage()
        Me.lblBlankScreen = New DevExpress.XtraEditors.LabelControl()
        Me.PopupPrint = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabCheckIn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCheckIn.SuspendLayout()
        Me.boarding.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCheckIn.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCheckIn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkShow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.cmbSearch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mnuSearch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcCheckIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewCheckIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editStatusImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.barCheckOut, Me.barStatus})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BarManager1.Form = Me
        Me.BarManager1.Images = Me.ImageCollection1
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.mnuCheckOut, Me.BarSubItem1, Me.mnuReport, Me.ssRows, Me.ssOverdue, Me.ssContact, Me.mnuShowCustomer, Me.mnuShowPet, Me.mnuShowInvoice, Me.mnuPreviewCheckOutList, Me.mnuPreviewInvoiceThis, Me.mnuPreviewInvoiceAll, Me.mnuGoToCheckIn, Me.mnuBookingProperties, Me.mnuShowLog, Me.mnuPreviewAllPets, Me.mnuShowBooking, Me.mnuPrintMSWordAll, Me.mnuPreviewRTFAllPets, Me.mnuPrintCustomAll, Me.mnuPreviewAllBookings, Me.mnuPreviewRTFAllBookings, Me.mnuSMS, Me.popPreview, Me.popEmail, Me.popPrint, Me.mnuAddBooking, Me.popPrint2, Me.mnuAddProvisional, Me.mnuAddStandBy, Me.mnuPreviewDailyNotesThis})
        Me.BarManager1.MaxItemId = 61
        '
        'barCheckOut
        '
        Me.barCheckOut.BarItemHorzIndent = 15
        Me.barCheckOut.BarName = "barCheckOut"
        Me.barCheckOut.DockCol = 0
        Me.barCheckOut.DockRow = 0
        Me.barCheckOut.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barCheckOut.FloatLocation = New System.Drawing.Point(194, 190)
        Me.barCheckOut.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCheckOut), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuReport), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem1)})
        Me.barCheckOut.OptionsBar.AllowQuickCustomization = False
        Me.barCheckOut.OptionsBar.DisableClose = True
        Me.barCheckOut.OptionsBar.DisableCustomization = True
        Me.barCheckOut.OptionsBar.DrawDragBorder = False
        Me.barCheckOut.OptionsBar.UseWholeRow = True
        Me.barCheckOut.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.barCheckOut.Text = "barCheckOut"
        '
        'mnuCheckOut
        '
        Me.mnuCheckOut.Caption = "Check Out"
        Me.mnuCheckOut.Id = 0
        Me.mnuCheckOut.Name = "mnuCheckOut"
        '
        'mnuReport
        '
        Me.mnuReport.Caption = "Report"
        Me.mnuReport.Id = 2
        Me.mnuReport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewCheckOutList), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewAllPets), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewAllBookings), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewInvoiceThis), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewDailyNotesThis)})
        Me.mnuReport.Name = "mnuReport"
        '
        'mnuPreviewCheckOutList
        '
        Me.mnuPreviewCheckOutList.Caption = "Check Out List"
        Me.mnuPreviewCheckOutList.Id = 11
        Me.mnuPreviewCheckOutList.Name = "mnuPreviewCheckOutList"
        '
        'mnuPreviewAllPets
        '
        Me.mnuPreviewAllPets.Caption = "All Pets"
        Me.mnuPreviewAllPets.Id = 22
        Me.mnuPreviewAllPets.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewRTFAllPets)})
        Me.mnuPreviewAllPets.Name = "mnuPreviewAllPets"
        '
        'mnuPreviewRTFAllPets
        '
        Me.mnuPreviewRTFAllPets.Caption = "RTFAll"
        Me.mnuPreviewRTFAllPets.Id = 25
        Me.mnuPreviewRTFAllPets.Name = "mnuPreviewRTFAllPets"
        '
        'mnuPreviewAllBookings
        '
        Me.mnuPreviewAllBookings.Caption = "All Bookings"
        Me.mnuPreviewAllBookings.Id = 27
        Me.mnuPreviewAllBookings.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewInvoiceAll), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewRTFAllBookings)})
        Me.mnuPreviewAllBookings.Name = "mnuPreviewAllBookings"
        '
        'mnuPreviewInvoiceAll
        '
        Me.mnuPreviewInvoiceAll.Caption = "Invoice"
        Me.mnuPreviewInvoiceAll.Id = 14
        Me.mnuPreviewInvoiceAll.Name = "mnuPreviewInvoiceAll"
        '
        'mnuPreviewRTFAllBookings
        '
        Me.mnuPreviewRTFAllBookings.Caption = "RTFAll"
        Me.mnuPreviewRTFAllBookings.Id = 28
        Me.mnuPreviewRTFAllBookings.Name = "mnuPreviewRTFAllBookings"
        '
        'mnuPreviewInvoiceThis
        '
        Me.mnuPreviewInvoiceThis.Caption = "Invoice"
        Me.mnuPreviewInvoiceThis.Id = 13
        Me.mnuPreviewInvoiceThis.Name = "mnuPreviewInvoiceThis"
        '
        'mnuPreviewDailyNotesThis
        '
        Me.mnuPreviewDailyNotesThis.Caption = "Daily Notes"
        Me.mnuPreviewDailyNotesThis.Id = 60
        Me.mnuPreviewDailyNotesThis.Name = "mnuPreviewDailyNotesThis"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Screen"
        Me.BarSubItem1.Id = 1
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAddBooking), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAddProvisional), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAddStandBy), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuShowBooking, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuShowCustomer), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuShowPet), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuShowInvoice), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBookingProperties), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuShowLog), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuGoToCheckIn, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSMS, True)})
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'mnuAddBooking
        '
        Me.mnuAddBooking.Caption = "Add Booking"
        Me.mnuAddBooking.Id = 54
        Me.mnuAddBooking.ImageOptions.ImageIndex = 0
        Me.mnuAddBooking.Name = "mnuAddBooking"
        '
        'mnuAddProvisional
        '
        Me.mnuAddProvisional.Caption = "Add Provisional"
        Me.mnuAddProvisional.Id = 58
        Me.mnuAddProvisional.ImageOptions.ImageIndex = 4
        Me.mnuAddProvisional.Name = "mnuAddProvisional"
        '
        'mnuAddStandBy
        '
        Me.mnuAddStandBy.Caption = "Add Stand By"
        Me.mnuAddStandBy.Id = 59
        Me.mnuAddStandBy.ImageOptions.ImageIndex = 5
        Me.mnuAddStandBy.Name = "mnuAddStandBy"
        '
        'mnuShowBooking
        '
        Me.mnuShowBooking.Caption = "Booking ..."
        Me.mnuShowBooking.Id = 23
        Me.mnuShowBooking.Name = "mnuShowBooking"
        '
        'mnuShowCustomer
        '
        Me.mnuShowCustomer.Caption = "Customer ..."
        Me.mnuShowCustomer.Id = 8
        Me.mnuShowCustomer.Name = "mnuShowCustomer"
        '
        'mnuShowPet
        '
        Me.mnuShowPet.Caption = "Pet ..."
        Me.mnuShowPet.Id = 9
        Me.mnuShowPet.Name = "mnuShowPet"
        '
        'mnuShowInvoice
        '
        Me.mnuShowInvoice.Caption = "Invoice ..."
        Me.mnuShowInvoice.Id = 10
        Me.mnuShowInvoice.Name = "mnuShowInvoice"
        '
        'mnuBookingProperties
        '
        Me.mnuBookingProperties.Caption = "Properties"
        Me.mnuBookingProperties.Id = 17
        Me.mnuBookingProperties.Name = "mnuBookingProperties"
        '
        'mnuShowLog
        '
        Me.mnuShowLog.Caption = "Logs"
        Me.mnuShowLog.Id = 21
        Me.mnuShowLog.Name = "mnuShowLog"
        '
        'mnuGoToCheckIn
        '
        Me.mnuGoToCheckIn.Caption = "Check In"
        Me.mnuGoToCheckIn.Id = 15
        Me.mnuGoToCheckIn.Name = "mnuGoToCheckIn"
        '
        'mnuSMS
        '
        Me.mnuSMS.Caption = "SMS ..."
        Me.mnuSMS.Id = 29
        Me.mnuSMS.Name = "mnuSMS"
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(668, 30)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'barStatus
        '
        Me.barStatus.BarItemHorzIndent = 10
        Me.barStatus.BarName = "barStatus"
        Me.barStatus.DockCol = 0
        Me.barStatus.DockRow = 0
        Me.barStatus.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.barStatus.FloatLocation = New System.Drawing.Point(191, 576)
        Me.barStatus.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ssRows), New DevExpress.XtraBars.LinkPersistInfo(Me.ssOverdue), New DevExpress.XtraBars.LinkPersistInfo(Me.ssContact)})
        Me.barStatus.OptionsBar.AllowQuickCustomization = False
        Me.barStatus.OptionsBar.DisableClose = True
        Me.barStatus.OptionsBar.DisableCustomization = True
        Me.barStatus.OptionsBar.DrawDragBorder = False
        Me.barStatus.OptionsBar.UseWholeRow = True
        Me.barStatus.Text = "barStatus"
        '
        'ssRows
        '
        Me.ssRows.Caption = "Rows"
        Me.ssRows.Id = 5
        Me.ssRows.Name = "ssRows"
        '
        'ssOverdue
        '
        Me.ssOverdue.Caption = "Overdue"
        Me.ssOverdue.Id = 6
        Me.ssOverdue.Name = "ssOverdue"
        '
        'ssContact
        '
        Me.ssContact.Caption = "Contact"
        Me.ssContact.Id = 7
        Me.ssContact.Name = "ssContact"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(709, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 469)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(709, 29)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 469)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(709, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 469)
        '
        'ImageCollection1
        '
        Me.ImageCollection1.ImageStream = CType(resources.GetObject("ImageCollection1.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        Me.ImageCollection1.Images.SetKeyName(0, "led_white16.png")
        Me.ImageCollection1.Images.SetKeyName(1, "navigate_check16.png")
        Me.ImageCollection1.Images.SetKeyName(2, "sign_warning16.png")
        Me.ImageCollection1.Images.SetKeyName(3, "sign_warning_harmful16.png")
        Me.ImageCollection1.Images.SetKeyName(4, "led_green16.png")
        Me.ImageCollection1.Images.SetKeyName(5, "led_red16.png")
        Me.ImageCollection1.Images.SetKeyName(6, "marker16.png")
        '
        'mnuPrintMSWordAll
        '
        Me.mnuPrintMSWordAll.Caption = "MSWordAll"
        Me.mnuPrintMSWordAll.Id = 24
        Me.mnuPrintMSWordAll.Name = "mnuPrintMSWordAll"
        '
        'mnuPrintCustomAll
        '
        Me.mnuPrintCustomAll.Caption = "CustomAll"
        Me.mnuPrintCustomAll.Id = 26
        Me.mnuPrintCustomAll.Name = "mnuPrintCustomAll"
        '
        'popPreview
        '
        Me.popPreview.Caption = "Preview"
        Me.popPreview.Id = 50
        Me.popPreview.Name = "popPreview"
        '
        'popEmail
        '
        Me.popEmail.Caption = "Email"
        Me.popEmail.Id = 51
        Me.popEmail.Name = "popEmail"
        '
        'popPrint
        '
        Me.popPrint.Caption = "Print"
        Me.popPrint.Id = 52
        Me.popPrint.Name = "popPrint"
        '
        'popPrint2
        '
        Me.popPrint2.Caption = "Print x 2"
        Me.popPrint2.Id = 57
        Me.popPrint2.Name = "popPrint2"
        '
        'tabCheckIn
        '
        Me.tabCheckIn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabCheckIn.Location = New System.Drawing.Point(12, 12)
        Me.tabCheckIn.Name = "tabCheckIn"
        Me.tabCheckIn.SelectedTabPage = Me.boarding
        Me.tabCheckIn.Size = New System.Drawing.Size(685, 454)
        Me.tabCheckIn.TabIndex = 7
        Me.tabCheckIn.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.boarding, Me.grooming, Me.hydrotherapy, Me.daycamp, Me.training, Me.clubs, Me._events, Me.walking})
        '
        'boarding
        '
        Me.boarding.Controls.Add(Me.lblSearch)
        Me.boarding.Controls.Add(Me.PictureEdit1)
        Me.boarding.Controls.Add(Me.dtpCheckIn)
        Me.boarding.Controls.Add(Me.chkShow)
        Me.boarding.Controls.Add(Me.PanelControl1)
        Me.boarding.Name = "boarding"
        Me.boarding.Size = New System.Drawing.Size(679, 426)
        Me.boarding.Text = "Boarding"
        '
        'lblSearch
        '
        Me.lblSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSearch.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.lblSearch.Appearance.Options.UseForeColor = True
        Me.lblSearch.Location = New System.Drawing.Point(543, 38)
        Me.lblSearch.Name = "lblSearch"
        Me.lblSearch.Size = New System.Drawing.Size(78, 13)
        Me.lblSearch.TabIndex = 89
        Me.lblSearch.Text = "Search Surname"
        Me.lblSearch.Visible = False
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit1.EditValue = resources.GetObject("PictureEdit1.EditValue")
        Me.PictureEdit1.Location = New System.Drawing.Point(630, 4)
        Me.PictureEdit1.MenuManager = Me.BarManager1
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Size = New System.Drawing.Size(45, 45)
        Me.PictureEdit1.TabIndex = 84
        '
        'dtpCheckIn
        '
        Me.dtpCheckIn.EditValue = New Date(2010, 6, 4, 9, 41, 14, 125)
        Me.dtpCheckIn.Location = New System.Drawing.Point(5, 15)
        Me.dtpCheckIn.Name = "dtpCheckIn"
        Me.dtpCheckIn.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCheckIn.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCheckIn.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCheckIn.Properties.EditValueChangedDelay = 1500
        Me.dtpCheckIn.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.dtpCheckIn.Size = New System.Drawing.Size(115, 20)
        Me.dtpCheckIn.TabIndex = 82
        '
        'chkShow
        '
        Me.chkShow.Location = New System.Drawing.Point(172, 15)
        Me.chkShow.MenuManager = Me.BarManager1
        Me.chkShow.Name = "chkShow"
        Me.chkShow.Properties.Caption = "Show Checked Out"
        Me.chkShow.Size = New System.Drawing.Size(123, 19)
        Me.chkShow.TabIndex = 83
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.btnSearchOptions)
        Me.PanelControl1.Controls.Add(Me.cmbSearch)
        Me.PanelControl1.Controls.Add(Me.mnuSearch)
        Me.PanelControl1.Controls.Add(Me.gcCheckIn)
        Me.PanelControl1.Controls.Add(Me.StandaloneBarDockControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(3, 52)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(672, 372)
        Me.PanelControl1.TabIndex = 70
        '
        'btnSearchOptions
        '
        Me.btnSearchOptions.AllowFocus = False
        Me.btnSearchOptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearchOptions.Location = New System.Drawing.Point(437, 5)
        Me.btnSearchOptions.Name = "btnSearchOptions"
        Me.btnSearchOptions.Size = New System.Drawing.Size(94, 19)
        Me.btnSearchOptions.TabIndex = 92
        Me.btnSearchOptions.Text = "Search contains"
        '
        'cmbSearch
        '
        Me.cmbSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbSearch.Location = New System.Drawing.Point(649, 6)
        Me.cmbSearch.MenuManager = Me.BarManager1
        Me.cmbSearch.Name = "cmbSearch"
        Me.cmbSearch.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSearch.Properties.DropDownRows = 40
        Me.cmbSearch.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbSearch.Size = New System.Drawing.Size(18, 18)
        Me.cmbSearch.TabIndex = 87
        '
        'mnuSearch
        '
        Me.mnuSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mnuSearch.Location = New System.Drawing.Point(537, 5)
        Me.mnuSearch.MenuManager = Me.BarManager1
        Me.mnuSearch.Name = "mnuSearch"
        Me.mnuSearch.Size = New System.Drawing.Size(130, 20)
        Me.mnuSearch.TabIndex = 84
        '
        'gcCheckIn
        '
        Me.gcCheckIn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcCheckIn.Location = New System.Drawing.Point(2, 32)
        Me.gcCheckIn.MainView = Me.viewCheckIn
        Me.gcCheckIn.Name = "gcCheckIn"
        Me.gcCheckIn.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.editTime, Me.editNotes, Me.editStatus, Me.editStatusImage})
        Me.gcCheckIn.Size = New System.Drawing.Size(668, 338)
        Me.gcCheckIn.TabIndex = 69
        Me.gcCheckIn.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewCheckIn})
        '
        'viewCheckIn
        '
        Me.viewCheckIn.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn24, Me.GridColumn1, Me.GridColumn36, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn35, Me.GridColumn29, Me.GridColumn6, Me.GridColumn25, Me.GridColumn26, Me.GridColumn27, Me.GridColumn10, Me.GridColumn28, Me.GridColumn34, Me.GridColumn37, Me.GridColumn44, Me.GridColumn63, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn30, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn31, Me.GridColumn32, Me.GridColumn33, Me.GridColumn38, Me.GridColumn39, Me.GridColumn40, Me.GridColumn41, Me.GridColumn42, Me.GridColumn43, Me.GridColumn45, Me.GridColumn46, Me.GridColumn47, Me.GridColumn48, Me.GridColumn49, Me.GridColumn50, Me.GridColumn51, Me.GridColumn52, Me.GridColumn53, Me.GridColumn54, Me.GridColumn55, Me.GridColumn56, Me.GridColumn57, Me.GridColumn58, Me.GridColumn59, Me.GridColumn60, Me.GridColumn61, Me.GridColumn62})
        Me.viewCheckIn.GridControl = Me.gcCheckIn
        Me.viewCheckIn.Name = "viewCheckIn"
        Me.viewCheckIn.OptionsMenu.EnableColumnMenu = False
        Me.viewCheckIn.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewCheckIn.OptionsView.ColumnAutoWidth = False
        Me.viewCheckIn.OptionsView.RowAutoHeight = True
        Me.viewCheckIn.OptionsView.ShowGroupPanel = False
        Me.viewCheckIn.OptionsView.ShowIndicator = False
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Status"
        Me.GridColumn24.ColumnEdit = Me.editStatusImage
        Me.GridColumn24.FieldName = "bk_status"
        Me.GridColumn24.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.OptionsColumn.AllowMove = False
        Me.GridColumn24.OptionsColumn.AllowShowHide = False
        Me.GridColumn24.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn24.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn24.OptionsFilter.AllowFilter = False
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 0
        '
        'editStatusImage
        '
        Me.editStatusImage.AutoHeight = False
        Me.editStatusImage.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.editStatusImage.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.editStatusImage.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "", 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "V", 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "C", 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "N", 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "P", 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "S", 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "O", 6)})
        Me.editStatusImage.Name = "editStatusImage"
        Me.editStatusImage.SmallImages = Me.ImageCollection1
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Surname"
        Me.GridColumn1.FieldName = "cust_surname"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "Forename"
        Me.GridColumn36.FieldName = "cust_forename"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.OptionsColumn.AllowEdit = False
        Me.GridColumn36.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 2
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Pet Name"
        Me.GridColumn2.FieldName = "pet_name"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.OptionsColumn.AllowEdit = False
        Me.GridColumn2.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 3
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Animal"
        Me.GridColumn3.FieldName = "spec_desc"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 4
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Breed"
        Me.GridColumn4.FieldName = "breed_desc"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 5
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Run"
        Me.GridColumn5.FieldName = "run_code"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 6
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "Est. Time"
        Me.GridColumn7.ColumnEdit = Me.editTime
        Me.GridColumn7.DisplayFormat.FormatString = "t"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn7.FieldName = "bi_est_checkout_time"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 7
        '
        'editTime
        '
        Me.editTime.AutoHeight = False
        Me.editTime.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.editTime.Mask.EditMask = "t"
        Me.editTime.Mask.UseMaskAsDisplayFormat = True
        Me.editTime.Name = "editTime"
        '
        'GridColumn8
        '
        Me.GridColumn8.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn8.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn8.Caption = "Actual Time"
        Me.GridColumn8.ColumnEdit = Me.editTime
        Me.GridColumn8.DisplayFormat.FormatString = "t"
        Me.GridColumn8.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn8.FieldName = "bi_checkout_time"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 8
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.Caption = "In Date"
        Me.GridColumn9.DisplayFormat.FormatString = "d"
        Me.GridColumn9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn9.FieldName = "bi_checkin_date"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn9.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateAlt
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 9
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "In Time"
        Me.GridColumn35.ColumnEdit = Me.editTime
        Me.GridColumn35.DisplayFormat.FormatString = "t"
        Me.GridColumn35.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn35.FieldName = "bi_est_checkin_time"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.OptionsColumn.AllowEdit = False
        Me.GridColumn35.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 10
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "Days"
        Me.GridColumn29.FieldName = "bi_days"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.OptionsColumn.AllowEdit = False
        Me.GridColumn29.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 11
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Inv. No."
        Me.GridColumn6.FieldName = "bk_inv_no"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 12
        '
        'GridColumn25
        '
        Me.GridColumn25.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn25.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn25.Caption = "Inv. Date"
        Me.GridColumn25.DisplayFormat.FormatString = "d"
        Me.GridColumn25.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn25.FieldName = "bk_inv_date"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.OptionsColumn.AllowEdit = False
        Me.GridColumn25.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn25.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateAlt
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 13
        '
        'GridColumn26
        '
        Me.GridColumn26.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn26.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn26.Caption = "Inv. Amount"
        Me.GridColumn26.DisplayFormat.FormatString = "c"
        Me.GridColumn26.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn26.FieldName = "bk_gross_amt"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsColumn.AllowEdit = False
        Me.GridColumn26.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 14
        '
        'GridColumn27
        '
        Me.GridColumn27.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn27.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn27.Caption = "Unpaid"
        Me.GridColumn27.DisplayFormat.FormatString = "c"
        Me.GridColumn27.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn27.FieldName = "bk_amt_outstanding"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.OptionsColumn.AllowEdit = False
        Me.GridColumn27.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 15
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Dropoff"
        Me.GridColumn10.FieldName = "dropoff"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 16
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "Book. Notes"
        Me.GridColumn28.ColumnEdit = Me.editNotes
        Me.GridColumn28.FieldName = "bk_memo"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.OptionsColumn.AllowEdit = False
        Me.GridColumn28.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 17
        '
        'editNotes
        '
        Me.editNotes.Name = "editNotes"
        '
        'GridColumn34
        '
        Me.GridColumn34.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn34.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn34.Caption = "Balance"
        Me.GridColumn34.DisplayFormat.FormatString = "c"
        Me.GridColumn34.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn34.FieldName = "balance"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.OptionsColumn.AllowEdit = False
        Me.GridColumn34.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn34.Visible = True
        Me.GridColumn34.VisibleIndex = 18
        '
        'GridColumn37
        '
        Me.GridColumn37.Caption = "Email"
        Me.GridColumn37.FieldName = "cust_email"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.OptionsColumn.AllowEdit = False
        Me.GridColumn37.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 19
        '
        'GridColumn44
        '
        Me.GridColumn44.Caption = "Email 2"
        Me.GridColumn44.FieldName = "cust_email2"
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.OptionsColumn.AllowEdit = False
        Me.GridColumn44.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn44.Visible = True
        Me.GridColumn44.VisibleIndex = 20
        '
        'GridColumn63
        '
        Me.GridColumn63.Caption = "Pet Notes"
        Me.GridColumn63.ColumnEdit = Me.editNotes
        Me.GridColumn63.FieldName = "pet_notes"
        Me.GridColumn63.Name = "GridColumn63"
        Me.GridColumn63.OptionsColumn.AllowEdit = False
        Me.GridColumn63.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn63.Visible = True
        Me.GridColumn63.VisibleIndex = 21
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Home Phone"
        Me.GridColumn13.FieldName = "cust_telno_home"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.OptionsColumn.AllowEdit = False
        Me.GridColumn13.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Work Phone"
        Me.GridColumn14.FieldName = "cust_telno_work"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.OptionsColumn.AllowEdit = False
        Me.GridColumn14.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Mobile Phone 1"
        Me.GridColumn15.FieldName = "cust_telno_mobile"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.OptionsColumn.AllowEdit = False
        Me.GridColumn15.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Mobile Phone 2"
        Me.GridColumn30.FieldName = "cust_telno_mobile2"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.OptionsColumn.AllowEdit = False
        Me.GridColumn30.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Contact1"
        Me.GridColumn16.FieldName = "cust_contact_name"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.OptionsColumn.AllowEdit = False
        Me.GridColumn16.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Contact1 Phone"
        Me.GridColumn17.FieldName = "cust_contact_telno"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Contact2"
        Me.GridColumn18.FieldName = "cust_contact2_name"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Contact2 Phone"
        Me.GridColumn19.FieldName = "cust_contact2_telno"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Bk ID"
        Me.GridColumn20.FieldName = "bk_no"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.OptionsColumn.AllowEdit = False
        Me.GridColumn20.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Pet ID"
        Me.GridColumn21.FieldName = "pet_no"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.OptionsColumn.AllowEdit = False
        Me.GridColumn21.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Cust ID"
        Me.GridColumn22.FieldName = "cust_no"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.AllowEdit = False
        Me.GridColumn22.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "bk_new"
        Me.GridColumn23.FieldName = "bk_new"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.AllowEdit = False
        Me.GridColumn23.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "Custom1"
        Me.GridColumn31.FieldName = "cust_custom1"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.OptionsColumn.AllowEdit = False
        Me.GridColumn31.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "Custom2"
        Me.GridColumn32.FieldName = "cust_custom2"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.OptionsColumn.AllowEdit = False
        Me.GridColumn32.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "Custom3"
        Me.GridColumn33.FieldName = "cust_custom3"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.OptionsColumn.AllowEdit = False
        Me.GridColumn33.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn38
        '
        Me.GridColumn38.Caption = "Custom4"
        Me.GridColumn38.FieldName = "cust_custom4"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.OptionsColumn.AllowEdit = False
        Me.GridColumn38.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "Custom5"
        Me.GridColumn39.FieldName = "cust_custom5"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.OptionsColumn.AllowEdit = False
        Me.GridColumn39.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn40
        '
        Me.GridColumn40.Caption = "Custom6"
        Me.GridColumn40.FieldName = "cust_custom6"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.OptionsColumn.AllowEdit = False
        Me.GridColumn40.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn41
        '
        Me.GridColumn41.Caption = "Custom7"
        Me.GridColumn41.FieldName = "cust_custom7"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.OptionsColumn.AllowEdit = False
        Me.GridColumn41.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn42
        '
        Me.GridColumn42.Caption = "Custom8"
        Me.GridColumn42.FieldName = "cust_custom8"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.OptionsColumn.AllowEdit = False
        Me.GridColumn42.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn43
        '
        Me.GridColumn43.Caption = "Custom9"
        Me.GridColumn43.FieldName = "cust_custom9"
        Me.GridColumn43.Name = "GridColumn43"
        Me.GridColumn43.OptionsColumn.AllowEdit = False
        Me.GridColumn43.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn45
        '
        Me.GridColumn45.Caption = "Petcustom1"
        Me.GridColumn45.FieldName = "pet_custom1"
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.OptionsColumn.AllowEdit = False
        Me.GridColumn45.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn46
        '
        Me.GridColumn46.Caption = "Petcustom2"
        Me.GridColumn46.FieldName = "pet_custom2"
        Me.GridColumn46.Name = "GridColumn46"
        Me.GridColumn46.OptionsColumn.AllowEdit = False
        Me.GridColumn46.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn47
        '
        Me.GridColumn47.Caption = "Petcustom3"
        Me.GridColumn47.FieldName = "pet_custom3"
        Me.GridColumn47.Name = "GridColumn47"
        Me.GridColumn47.OptionsColumn.AllowEdit = False
        Me.GridColumn47.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn48
        '
        Me.GridColumn48.Caption = "Petcustom4"
        Me.GridColumn48.FieldName = "pet_custom4"
        Me.GridColumn48.Name = "GridColumn48"
        Me.GridColumn48.OptionsColumn.AllowEdit = False
        Me.GridColumn48.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn49
        '
        Me.GridColumn49.Caption = "Petcustom5"
        Me.GridColumn49.FieldName = "pet_custom5"
        Me.GridColumn49.Name = "GridColumn49"
        Me.GridColumn49.OptionsColumn.AllowEdit = False
        Me.GridColumn49.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn50
        '
        Me.GridColumn50.Caption = "Petcustom6"
        Me.GridColumn50.FieldName = "pet_custom6"
        Me.GridColumn50.Name = "GridColumn50"
        Me.GridColumn50.OptionsColumn.AllowEdit = False
        Me.GridColumn50.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn51
        '
        Me.GridColumn51.Caption = "Petcustom7"
        Me.GridColumn51.FieldName = "pet_custom7"
        Me.GridColumn51.Name = "GridColumn51"
        Me.GridColumn51.OptionsColumn.AllowEdit = False
        Me.GridColumn51.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn52
        '
        Me.GridColumn52.Caption = "Petcustom8"
        Me.GridColumn52.FieldName = "pet_custom8"
        Me.GridColumn52.Name = "GridColumn52"
        Me.GridColumn52.OptionsColumn.AllowEdit = False
        Me.GridColumn52.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn53
        '
        Me.GridColumn53.Caption = "Petcustom9"
        Me.GridColumn53.FieldName = "pet_custom9"
        Me.GridColumn53.Name = "GridColumn53"
        Me.GridColumn53.OptionsColumn.AllowEdit = False
        Me.GridColumn53.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn54
        '
        Me.GridColumn54.Caption = "Bkcustom1"
        Me.GridColumn54.FieldName = "bk_custom1"
        Me.GridColumn54.Name = "GridColumn54"
        Me.GridColumn54.OptionsColumn.AllowEdit = False
        Me.GridColumn54.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn55
        '
        Me.GridColumn55.Caption = "Bkcustom2"
        Me.GridColumn55.FieldName = "bk_custom2"
        Me.GridColumn55.Name = "GridColumn55"
        Me.GridColumn55.OptionsColumn.AllowEdit = False
        Me.GridColumn55.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn56
        '
        Me.GridColumn56.Caption = "Bkcustom3"
        Me.GridColumn56.FieldName = "bk_custom3"
        Me.GridColumn56.Name = "GridColumn56"
        Me.GridColumn56.OptionsColumn.AllowEdit = False
        Me.GridColumn56.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn57
        '
        Me.GridColumn57.Caption = "Bkcustom4"
        Me.GridColumn57.FieldName = "bk_custom4"
        Me.GridColumn57.Name = "GridColumn57"
        Me.GridColumn57.OptionsColumn.AllowEdit = False
        Me.GridColumn57.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn58
        '
        Me.GridColumn58.Caption = "Bkcustom5"
        Me.GridColumn58.FieldName = "bk_custom5"
        Me.GridColumn58.Name = "GridColumn58"
        Me.GridColumn58.OptionsColumn.AllowEdit = False
        Me.GridColumn58.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn59
        '
        Me.GridColumn59.Caption = "Bkcustom6"
        Me.GridColumn59.FieldName = "bk_custom6"
        Me.GridColumn59.Name = "GridColumn59"
        Me.GridColumn59.OptionsColumn.AllowEdit = False
        Me.GridColumn59.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn60
        '
        Me.GridColumn60.Caption = "Bkcustom7"
        Me.GridColumn60.FieldName = "bk_custom7"
        Me.GridColumn60.Name = "GridColumn60"
        Me.GridColumn60.OptionsColumn.AllowEdit = False
        Me.GridColumn60.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn61
        '
        Me.GridColumn61.Caption = "Bkcustom8"
        Me.GridColumn61.FieldName = "bk_custom8"
        Me.GridColumn61.Name = "GridColumn61"
        Me.GridColumn61.OptionsColumn.AllowEdit = False
        Me.GridColumn61.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn62
        '
        Me.GridColumn62.Caption = "Bkcustom9"
        Me.GridColumn62.FieldName = "bk_custom9"
        Me.GridColumn62.Name = "GridColumn62"
        Me.GridColumn62.OptionsColumn.AllowEdit = False
        Me.GridColumn62.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'editStatus
        '
        Me.editStatus.AutoHeight = False
        Me.editStatus.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.editStatus.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.editStatus.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Booking", "", 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Confirmed", "V", 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Cancelled", "C", 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("No Show", "N", 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Provisional", "P", 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Stand By", "S", 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Online", "O", 6)})
        Me.editStatus.Name = "editStatus"
        Me.editStatus.SmallImages = Me.ImageCollection1
        '
        'grooming
        '
        Me.grooming.Name = "grooming"
        Me.grooming.Size = New System.Drawing.Size(679, 426)
        Me.grooming.Text = "Grooming"
        '
        'hydrotherapy
        '
        Me.hydrotherapy.Name = "hydrotherapy"
        Me.hydrotherapy.Size = New System.Drawing.Size(679, 426)
        Me.hydrotherapy.Text = "Hydrotherapy"
        '
        'daycamp
        '
        Me.daycamp.Name = "daycamp"
        Me.daycamp.Size = New System.Drawing.Size(679, 426)
        Me.daycamp.Text = "Day Camp"
        '
        'training
        '
        Me.training.Name = "training"
        Me.training.Size = New System.Drawing.Size(679, 426)
        Me.training.Text = "Training"
        '
        'clubs
        '
        Me.clubs.Name = "clubs"
        Me.clubs.Size = New System.Drawing.Size(679, 426)
        Me.clubs.Text = "Clubs"
        '
        '_events
        '
        Me._events.Name = "_events"
        Me._events.Size = New System.Drawing.Size(679, 426)
        Me._events.Text = "Events"
        '
        'walking
        '
        Me.walking.Name = "walking"
        Me.walking.Size = New System.Drawing.Size(679, 426)
        Me.walking.Text = "Walking"
        '
        'lblBlankScreen
        '
        Me.lblBlankScreen.Location = New System.Drawing.Point(100, 100)
        Me.lblBlankScreen.Name = "lblBlankScreen"
        Me.lblBlankScreen.Size = New System.Drawing.Size(405, 13)
        Me.lblBlankScreen.TabIndex = 12
        Me.lblBlankScreen.Text = "Check Out display is switched off - see menu->Setup->Preferences->Booking Types"
        '
        'PopupPrint
        '
        Me.PopupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.popPreview), New DevExpress.XtraBars.LinkPersistInfo(Me.popEmail), New DevExpress.XtraBars.LinkPersistInfo(Me.popPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.popPrint2)})
        Me.PopupPrint.Manager = Me.BarManager1
        Me.PopupPrint.Name = "PopupPrint"
        '
        'frmXMainCheckOut
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(709, 498)
        Me.Controls.Add(Me.tabCheckIn)
        Me.Controls.Add(Me.lblBlankScreen)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmXMainCheckOut"
        Me.Text = "frmXMainCheckOut"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabCheckIn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCheckIn.ResumeLayout(False)
        Me.boarding.ResumeLayout(False)
        Me.boarding.PerformLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCheckIn.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCheckIn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkShow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.cmbSearch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mnuSearch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcCheckIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewCheckIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editStatusImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
