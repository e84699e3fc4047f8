Namespace PA
Partial Class frmXMainCheckIn
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXMainCheckIn))
        Me.chkShow = New DevExpress.XtraEditors.CheckEdit
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barCheckIn = New DevExpress.XtraBars.Bar
        Me.mnuCheckIn = New DevExpress.XtraBars.BarButtonItem
        Me.mnuReport = New DevExpress.XtraBars.BarSubItem
        Me.mnuPreviewCheckIn = New DevExpress.XtraBars.BarButtonItem
        Me.mnuPreviewSoc = New DevExpress.XtraBars.BarButtonItem
        Me.mnuPreviewFacebook = New DevExpress.XtraBars.BarButtonItem
        Me.mnuPreviewAllPets = New DevExpress.XtraBars.BarSubItem
        Me.mnuPreviewRunCardAll = New DevExpress.XtraBars.BarButtonItem
        Me.mnuPreviewFeedChartAll = New DevExpress.XtraBars.BarButtonItem
        Me.mnuPreviewFeedChartExtAll = New DevExpress.XtraBars.BarButtonItem
        Me.mnuPreviewMedicChartAll = New DevExpress.XtraBars.BarButtonItem
        Me.mnuPreviewRTFAllPets = New DevExpress.XtraBars.BarListItem
        Me.mnuPreviewAllBookings = New DevExpress.XtraBars.BarSubItem
        Me.mnuPreviewContractAll = New DevExpress.XtraBars.BarButtonItem
        Me.mnuPreviewInvoiceAll = New DevExpress.XtraBars.BarButtonItem
        Me.mnuPreviewRTFAllBookings = New DevExpress.XtraBars.BarListItem
        Me.mnuPreviewRunCardThis = New DevExpress.XtraBars.BarButtonItem
        Me.mnuPreviewContractThis = New DevExpress.XtraBars.BarButtonItem
        Me.mnuPreviewInvoiceThis = New DevExpress.XtraBars.BarButtonItem
        Me.mnuPreviewFeedChartThis = New DevExpress.XtraBars.BarButtonItem
        Me.mnuPreviewFeedChartExtThis = New DevExpress.XtraBars.BarButtonItem
        Me.mnuPreviewMedicChartThis = New DevExpress.XtraBars.BarButtonItem
        Me.mnuPreviewDailyNotesThis = New DevExpress.XtraBars.BarButtonItem
        Me.BarSubItem8 = New DevExpress.XtraBars.BarSubItem
        Me.mnuAddBooking = New DevExpress.XtraBars.BarButtonItem
        Me.mnuAddProvisional = New DevExpress.XtraBars.BarButtonItem
        Me.mnuAddStandBy = New DevExpress.XtraBars.BarButtonItem
        Me.mnuShowBooking = New DevExpress.XtraBars.BarButtonItem
        Me.mnuShowCustomer = New DevExpress.XtraBars.BarButtonItem
        Me.mnuShowPet = New DevExpress.XtraBars.BarButtonItem
        Me.mnuShowInvoice = New DevExpress.XtraBars.BarButtonItem
        Me.mnuRuns = New DevExpress.XtraBars.BarButtonItem
        Me.mnuBookingProperties = New DevExpress.XtraBars.BarButtonItem
        Me.mnuBookingRecur = New DevExpress.XtraBars.BarButtonItem
        Me.mnuShowLog = New DevExpress.XtraBars.BarButtonItem
        Me.mnuGoToCheckOut = New DevExpress.XtraBars.BarButtonItem
        Me.mnuSMS = New DevExpress.XtraBars.BarButtonItem
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl
        Me.barStatus = New DevExpress.XtraBars.Bar
        Me.ssRows = New DevExpress.XtraBars.BarButtonItem
        Me.ssOverdue = New DevExpress.XtraBars.BarButtonItem
        Me.ssContact = New DevExpress.XtraBars.BarButtonItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem
        Me.BarCheckItem1 = New DevExpress.XtraBars.BarCheckItem
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem
        Me.BarCheckItem2 = New DevExpress.XtraBars.BarCheckItem
        Me.popPreview = New DevExpress.XtraBars.BarCheckItem
        Me.popEmail = New DevExpress.XtraBars.BarCheckItem
        Me.popPrint = New DevExpress.XtraBars.BarCheckItem
        Me.popPrint2 = New DevExpress.XtraBars.BarCheckItem
        Me.dtpCheckIn = New DevExpress.XtraEditors.DateEdit
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.btnSearchOptions = New DevExpress.XtraEditors.SimpleButton
        Me.cmbSearch = New DevExpress.XtraEditors.ComboBoxEdit
        Me.mnuSearch = New DevExpress.XtraEditors.TextEdit
        Me.gcCheckIn = New DevExpress.XtraGrid.GridControl
        Me.viewCheckIn = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.editStatusImage = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.editTime = New DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.chkMedic = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.editNotes = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn48 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn67 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn68 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn69 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn49 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn50 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn51 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn52 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn53 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn54 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn55 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn56 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn57 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn58 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn59 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn60 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn61 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn62 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn63 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn64 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn65 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn66 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn70 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GridColumn71 = New DevExpress.XtraGrid.Columns.GridColumn
        Me.editStatus = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
        Me.tabCheckIn = New DevExpress.XtraTab.XtraTabControl
        Me.boarding = New DevExpress.XtraTab.XtraTabPage
        Me.btnCheckInRefresh = New DevExpress.XtraEditors.SimpleButton
        Me.lblSearch = New DevExpress.XtraEditors.LabelControl
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit
        Me.grooming = New DevExpress.XtraTab.XtraTabPage
        Me.hydrotherapy = New DevExpress.XtraTab.XtraTabPage
        Me.daycamp = New DevExpress.XtraTab.XtraTabPage
        Me.training = New DevExpress.XtraTab.XtraTabPage
        Me.clubs = New DevExpress.XtraTab.XtraTabPage
        Me._events = New DevExpress.XtraTab.XtraTabPage
        Me.walking = New DevExpress.XtraTab.XtraTabPage
        Me.lblBlankScreen = New DevExpress.XtraEditors.LabelControl
        Me.PopupPrint = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.chkShow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCheckIn.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCheckIn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.cmbSearch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mnuSearch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcCheckIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewCheckIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editStatusImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMedic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabCheckIn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCheckIn.SuspendLayout()
        Me.boarding.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkShow
        '
        Me.chkShow.Location = New System.Drawing.Point(172, 15)
        Me.chkShow.MenuManager = Me.BarManager1
        Me.chkShow.Name = "chkShow"
        Me.chkShow.Properties.Caption = "Show Checked In"
        Me.chkShow.Size = New System.Drawing.Size(123, 19)
        Me.chkShow.TabIndex = 83
        '
        'BarManager1
        '
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.barCheckIn, Me.barStatus})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BarManager1.Form = Me
        Me.BarManager1.Images = Me.ImageCollection1
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.ssRows, Me.ssOverdue, Me.ssContact, Me.mnuCheckIn, Me.mnuReport, Me.BarSubItem3, Me.mnuPreviewCheckIn, Me.mnuPreviewRunCardThis, Me.mnuPreviewRunCardAll, Me.mnuPreviewContractThis, Me.mnuPreviewContractAll, Me.mnuPreviewInvoiceThis, Me.mnuPreviewInvoiceAll, Me.mnuGoToCheckOut, Me.mnuBookingRecur, Me.mnuBookingProperties, Me.BarSubItem8, Me.mnuShowCustomer, Me.mnuShowPet, Me.mnuShowInvoice, Me.mnuPreviewFeedChartAll, Me.mnuPreviewFeedChartThis, Me.mnuPreviewFeedChartExtThis, Me.mnuPreviewFeedChartExtAll, Me.mnuPreviewMedicChartThis, Me.mnuPreviewMedicChartAll, Me.mnuShowLog, Me.mnuPreviewAllPets, Me.mnuShowBooking, Me.mnuPreviewRTFAllPets, Me.mnuPreviewAllBookings, Me.mnuPreviewRTFAllBookings, Me.mnuRuns, Me.mnuSMS, Me.BarCheckItem1, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarCheckItem2, Me.popPreview, Me.popEmail, Me.popPrint, Me.mnuAddBooking, Me.popPrint2, Me.mnuAddProvisional, Me.mnuAddStandBy, Me.mnuPreviewDailyNotesThis, Me.mnuPreviewSoc, Me.mnuPreviewFacebook})
        Me.BarManager1.MaxItemId = 109
        '
        'barCheckIn
        '
        Me.barCheckIn.BarItemHorzIndent = 15
        Me.barCheckIn.BarName = "barCheckIn"
        Me.barCheckIn.DockCol = 0
        Me.barCheckIn.DockRow = 0
        Me.barCheckIn.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barCheckIn.FloatLocation = New System.Drawing.Point(249, 224)
        Me.barCheckIn.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCheckIn), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuReport), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem8)})
        Me.barCheckIn.OptionsBar.AllowQuickCustomization = False
        Me.barCheckIn.OptionsBar.DisableClose = True
        Me.barCheckIn.OptionsBar.DisableCustomization = True
        Me.barCheckIn.OptionsBar.DrawDragBorder = False
        Me.barCheckIn.OptionsBar.UseWholeRow = True
        Me.barCheckIn.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.barCheckIn.Text = "barCheckIn"
        '
        'mnuCheckIn
        '
        Me.mnuCheckIn.Caption = "Check In"
        Me.mnuCheckIn.Id = 3
        Me.mnuCheckIn.Name = "mnuCheckIn"
        '
        'mnuReport
        '
        Me.mnuReport.Caption = "Report"
        Me.mnuReport.Id = 5
        Me.mnuReport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewCheckIn), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewSoc), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewFacebook), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewAllPets), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewAllBookings), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewRunCardThis), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewContractThis), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewInvoiceThis), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewFeedChartThis), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewFeedChartExtThis), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewMedicChartThis), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewDailyNotesThis)})
        Me.mnuReport.Name = "mnuReport"
        '
        'mnuPreviewCheckIn
        '
        Me.mnuPreviewCheckIn.Caption = "Check In List"
        Me.mnuPreviewCheckIn.Id = 9
        Me.mnuPreviewCheckIn.Name = "mnuPreviewCheckIn"
        '
        'mnuPreviewSoc
        '
        Me.mnuPreviewSoc.Caption = "Socialisation"
        Me.mnuPreviewSoc.Id = 107
        Me.mnuPreviewSoc.Name = "mnuPreviewSoc"
        Me.mnuPreviewSoc.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuPreviewFacebook
        '
        Me.mnuPreviewFacebook.Caption = "Facebook"
        Me.mnuPreviewFacebook.Id = 108
        Me.mnuPreviewFacebook.Name = "mnuPreviewFacebook"
        Me.mnuPreviewFacebook.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'mnuPreviewAllPets
        '
        Me.mnuPreviewAllPets.Caption = "All Pets"
        Me.mnuPreviewAllPets.Id = 51
        Me.mnuPreviewAllPets.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewRunCardAll), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewFeedChartAll), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewFeedChartExtAll), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewMedicChartAll), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewRTFAllPets)})
        Me.mnuPreviewAllPets.Name = "mnuPreviewAllPets"
        '
        'mnuPreviewRunCardAll
        '
        Me.mnuPreviewRunCardAll.Caption = "Run Card"
        Me.mnuPreviewRunCardAll.Id = 14
        Me.mnuPreviewRunCardAll.Name = "mnuPreviewRunCardAll"
        '
        'mnuPreviewFeedChartAll
        '
        Me.mnuPreviewFeedChartAll.Caption = "Feed Chart"
        Me.mnuPreviewFeedChartAll.Id = 39
        Me.mnuPreviewFeedChartAll.Name = "mnuPreviewFeedChartAll"
        '
        'mnuPreviewFeedChartExtAll
        '
        Me.mnuPreviewFeedChartExtAll.Caption = "Feed Chart Ext."
        Me.mnuPreviewFeedChartExtAll.Id = 43
        Me.mnuPreviewFeedChartExtAll.Name = "mnuPreviewFeedChartExtAll"
        '
        'mnuPreviewMedicChartAll
        '
        Me.mnuPreviewMedicChartAll.Caption = "Medication Chart"
        Me.mnuPreviewMedicChartAll.Id = 46
        Me.mnuPreviewMedicChartAll.Name = "mnuPreviewMedicChartAll"
        '
        'mnuPreviewRTFAllPets
        '
        Me.mnuPreviewRTFAllPets.Caption = "RTFAll"
        Me.mnuPreviewRTFAllPets.Id = 53
        Me.mnuPreviewRTFAllPets.Name = "mnuPreviewRTFAllPets"
        '
        'mnuPreviewAllBookings
        '
        Me.mnuPreviewAllBookings.Caption = "All Bookings"
        Me.mnuPreviewAllBookings.Id = 54
        Me.mnuPreviewAllBookings.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewContractAll), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewInvoiceAll), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPreviewRTFAllBookings)})
        Me.mnuPreviewAllBookings.Name = "mnuPreviewAllBookings"
        '
        'mnuPreviewContractAll
        '
        Me.mnuPreviewContractAll.Caption = "Contract"
        Me.mnuPreviewContractAll.Id = 16
        Me.mnuPreviewContractAll.Name = "mnuPreviewContractAll"
        '
        'mnuPreviewInvoiceAll
        '
        Me.mnuPreviewInvoiceAll.Caption = "Invoice"
        Me.mnuPreviewInvoiceAll.Id = 18
        Me.mnuPreviewInvoiceAll.Name = "mnuPreviewInvoiceAll"
        '
        'mnuPreviewRTFAllBookings
        '
        Me.mnuPreviewRTFAllBookings.Caption = "RTFAll"
        Me.mnuPreviewRTFAllBookings.Id = 55
        Me.mnuPreviewRTFAllBookings.Name = "mnuPreviewRTFAllBookings"
        '
        'mnuPreviewRunCardThis
        '
        Me.mnuPreviewRunCardThis.Caption = "Run Card"
        Me.mnuPreviewRunCardThis.Id = 13
        Me.mnuPreviewRunCardThis.Name = "mnuPreviewRunCardThis"
        '
        'mnuPreviewContractThis
        '
        Me.mnuPreviewContractThis.Caption = "Contract"
        Me.mnuPreviewContractThis.Id = 15
        Me.mnuPreviewContractThis.Name = "mnuPreviewContractThis"
        '
        'mnuPreviewInvoiceThis
        '
        Me.mnuPreviewInvoiceThis.Caption = "Invoice"
        Me.mnuPreviewInvoiceThis.Id = 17
        Me.mnuPreviewInvoiceThis.Name = "mnuPreviewInvoiceThis"
        '
        'mnuPreviewFeedChartThis
        '
        Me.mnuPreviewFeedChartThis.Caption = "Feed Chart"
        Me.mnuPreviewFeedChartThis.Id = 40
        Me.mnuPreviewFeedChartThis.Name = "mnuPreviewFeedChartThis"
        '
        'mnuPreviewFeedChartExtThis
        '
        Me.mnuPreviewFeedChartExtThis.Caption = "Feed Chart Ext."
        Me.mnuPreviewFeedChartExtThis.Id = 42
        Me.mnuPreviewFeedChartExtThis.Name = "mnuPreviewFeedChartExtThis"
        '
        'mnuPreviewMedicChartThis
        '
        Me.mnuPreviewMedicChartThis.Caption = "Medication Chart"
        Me.mnuPreviewMedicChartThis.Id = 45
        Me.mnuPreviewMedicChartThis.Name = "mnuPreviewMedicChartThis"
        '
        'mnuPreviewDailyNotesThis
        '
        Me.mnuPreviewDailyNotesThis.Caption = "Daily Notes"
        Me.mnuPreviewDailyNotesThis.Id = 106
        Me.mnuPreviewDailyNotesThis.Name = "mnuPreviewDailyNotesThis"
        '
        'BarSubItem8
        '
        Me.BarSubItem8.Caption = "Screen"
        Me.BarSubItem8.Id = 31
        Me.BarSubItem8.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAddBooking), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAddProvisional), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAddStandBy), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuShowBooking, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuShowCustomer), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuShowPet), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuShowInvoice), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRuns), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBookingProperties), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBookingRecur), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuShowLog), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuGoToCheckOut, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSMS, True)})
        Me.BarSubItem8.Name = "BarSubItem8"
        '
        'mnuAddBooking
        '
        Me.mnuAddBooking.Caption = "Add Booking"
        Me.mnuAddBooking.Id = 99
        Me.mnuAddBooking.ImageOptions.ImageIndex = 0
        Me.mnuAddBooking.Name = "mnuAddBooking"
        '
        'mnuAddProvisional
        '
        Me.mnuAddProvisional.Caption = "Add Provisional"
        Me.mnuAddProvisional.Id = 104
        Me.mnuAddProvisional.ImageOptions.ImageIndex = 4
        Me.mnuAddProvisional.Name = "mnuAddProvisional"
        '
        'mnuAddStandBy
        '
        Me.mnuAddStandBy.Caption = "Add Stand By"
        Me.mnuAddStandBy.Id = 105
        Me.mnuAddStandBy.ImageOptions.ImageIndex = 5
        Me.mnuAddStandBy.Name = "mnuAddStandBy"
        '
        'mnuShowBooking
        '
        Me.mnuShowBooking.Caption = "Booking ..."
        Me.mnuShowBooking.Id = 52
        Me.mnuShowBooking.Name = "mnuShowBooking"
        '
        'mnuShowCustomer
        '
        Me.mnuShowCustomer.Caption = "Customer ..."
        Me.mnuShowCustomer.Id = 32
        Me.mnuShowCustomer.Name = "mnuShowCustomer"
        '
        'mnuShowPet
        '
        Me.mnuShowPet.Caption = "Pet ..."
        Me.mnuShowPet.Id = 33
        Me.mnuShowPet.Name = "mnuShowPet"
        '
        'mnuShowInvoice
        '
        Me.mnuShowInvoice.Caption = "Invoice ..."
        Me.mnuShowInvoice.Id = 34
        Me.mnuShowInvoice.Name = "mnuShowInvoice"
        '
        'mnuRuns
        '
        Me.mnuRuns.Caption = "Runs ..."
        Me.mnuRuns.Id = 56
        Me.mnuRuns.Name = "mnuRuns"
        '
        'mnuBookingProperties
        '
        Me.mnuBookingProperties.Caption = "Properties"
        Me.mnuBookingProperties.Id = 26
        Me.mnuBookingProperties.Name = "mnuBookingProperties"
        '
        'mnuBookingRecur
        '
        Me.mnuBookingRecur.Caption = "Recur ..."
        Me.mnuBookingRecur.Id = 24
        Me.mnuBookingRecur.Name = "mnuBookingRecur"
        '
        'mnuShowLog
        '
        Me.mnuShowLog.Caption = "Logs"
        Me.mnuShowLog.Id = 50
        Me.mnuShowLog.Name = "mnuShowLog"
        '
        'mnuGoToCheckOut
        '
        Me.mnuGoToCheckOut.Caption = "Check Out"
        Me.mnuGoToCheckOut.Id = 20
        Me.mnuGoToCheckOut.Name = "mnuGoToCheckOut"
        '
        'mnuSMS
        '
        Me.mnuSMS.Caption = "SMS ..."
        Me.mnuSMS.Id = 57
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
        Me.barStatus.FloatLocation = New System.Drawing.Point(227, 569)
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
        Me.ssRows.Border = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.ssRows.Caption = "Rows"
        Me.ssRows.Id = 0
        Me.ssRows.Name = "ssRows"
        '
        'ssOverdue
        '
        Me.ssOverdue.Border = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.ssOverdue.Caption = "Overdue"
        Me.ssOverdue.Id = 1
        Me.ssOverdue.Name = "ssOverdue"
        '
        'ssContact
        '
        Me.ssContact.Border = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.ssContact.Caption = "Contact"
        Me.ssContact.Id = 2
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
        Me.ImageCollection1.Images.SetKeyName(6, "led_yellow16.png")
        Me.ImageCollection1.Images.SetKeyName(7, "led_blue16.png")
        '
        'BarSubItem3
        '
        Me.BarSubItem3.Caption = "Status"
        Me.BarSubItem3.Id = 7
        Me.BarSubItem3.Name = "BarSubItem3"
        '
        'BarCheckItem1
        '
        Me.BarCheckItem1.Caption = "x"
        Me.BarCheckItem1.Id = 86
        Me.BarCheckItem1.Name = "BarCheckItem1"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.BarButtonItem1.Caption = "Preview"
        Me.BarButtonItem1.Id = 87
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.BarButtonItem2.Caption = "Email"
        Me.BarButtonItem2.Id = 88
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.BarButtonItem3.Caption = "Print"
        Me.BarButtonItem3.Id = 89
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarCheckItem2
        '
        Me.BarCheckItem2.Caption = "x"
        Me.BarCheckItem2.Id = 90
        Me.BarCheckItem2.Name = "BarCheckItem2"
        '
        'popPreview
        '
        Me.popPreview.Caption = "Preview"
        Me.popPreview.Id = 94
        Me.popPreview.Name = "popPreview"
        '
        'popEmail
        '
        Me.popEmail.Caption = "Email"
        Me.popEmail.Id = 95
        Me.popEmail.Name = "popEmail"
        '
        'popPrint
        '
        Me.popPrint.Caption = "Print"
        Me.popPrint.Id = 96
        Me.popPrint.Name = "popPrint"
        '
        'popPrint2
        '
        Me.popPrint2.Caption = "Print x 2"
        Me.popPrint2.Id = 103
        Me.popPrint2.Name = "popPrint2"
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
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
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
        Me.btnSearchOptions.TabIndex = 91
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
        Me.cmbSearch.TabIndex = 86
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
        Me.gcCheckIn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.gcCheckIn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcCheckIn.Location = New System.Drawing.Point(2, 32)
        Me.gcCheckIn.MainView = Me.viewCheckIn
        Me.gcCheckIn.Name = "gcCheckIn"
        Me.gcCheckIn.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.editTime, Me.editNotes, Me.chkMedic, Me.editStatusImage, Me.editStatus})
        Me.gcCheckIn.Size = New System.Drawing.Size(668, 338)
        Me.gcCheckIn.TabIndex = 69
        Me.gcCheckIn.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewCheckIn})
        '
        'viewCheckIn
        '
        Me.viewCheckIn.Appearance.Empty.BackColor = System.Drawing.Color.Transparent
        Me.viewCheckIn.Appearance.Empty.Options.UseBackColor = True
        Me.viewCheckIn.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn24, Me.GridColumn1, Me.GridColumn38, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn30, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn26, Me.GridColumn25, Me.GridColumn29, Me.GridColumn32, Me.GridColumn31, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn27, Me.GridColumn28, Me.GridColumn37, Me.GridColumn39, Me.GridColumn47, Me.GridColumn40, Me.GridColumn48, Me.GridColumn67, Me.GridColumn68, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn33, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn69, Me.GridColumn23, Me.GridColumn34, Me.GridColumn35, Me.GridColumn36, Me.GridColumn41, Me.GridColumn42, Me.GridColumn43, Me.GridColumn44, Me.GridColumn45, Me.GridColumn46, Me.GridColumn49, Me.GridColumn50, Me.GridColumn51, Me.GridColumn52, Me.GridColumn53, Me.GridColumn54, Me.GridColumn55, Me.GridColumn56, Me.GridColumn57, Me.GridColumn58, Me.GridColumn59, Me.GridColumn60, Me.GridColumn61, Me.GridColumn62, Me.GridColumn63, Me.GridColumn64, Me.GridColumn65, Me.GridColumn66, Me.GridColumn70, Me.GridColumn71})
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
        Me.GridColumn24.MinWidth = 100
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.OptionsColumn.AllowMove = False
        Me.GridColumn24.OptionsColumn.AllowShowHide = False
        Me.GridColumn24.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn24.OptionsColumn.FixedWidth = True
        Me.GridColumn24.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn24.OptionsFilter.AllowFilter = False
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 0
        '
        'editStatusImage
        '
        Me.editStatusImage.AutoHeight = False
        Me.editStatusImage.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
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
        'GridColumn38
        '
        Me.GridColumn38.Caption = "Forename"
        Me.GridColumn38.FieldName = "cust_forename"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.OptionsColumn.AllowEdit = False
        Me.GridColumn38.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn38.Visible = True
        Me.GridColumn38.VisibleIndex = 2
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
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Age"
        Me.GridColumn30.FieldName = "pet_age"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.OptionsColumn.AllowEdit = False
        Me.GridColumn30.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 6
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Run"
        Me.GridColumn5.FieldName = "run_code"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 7
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Inoculation"
        Me.GridColumn6.FieldName = "inoculation"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 8
        '
        'GridColumn7
        '
        Me.GridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn7.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn7.Caption = "Est. Time"
        Me.GridColumn7.ColumnEdit = Me.editTime
        Me.GridColumn7.DisplayFormat.FormatString = "t"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn7.FieldName = "bi_est_checkin_time"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.OptionsColumn.AllowEdit = False
        Me.GridColumn7.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 9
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
        Me.GridColumn8.FieldName = "bi_checkin_time"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 10
        '
        'GridColumn9
        '
        Me.GridColumn9.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn9.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn9.Caption = "Out Date"
        Me.GridColumn9.DisplayFormat.FormatString = "d"
        Me.GridColumn9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn9.FieldName = "bi_checkout_date"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowEdit = False
        Me.GridColumn9.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn9.OptionsFilter.FilterPopupMode = DevExpress.XtraGrid.Columns.FilterPopupMode.DateAlt
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 11
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Out Day"
        Me.GridColumn26.DisplayFormat.FormatString = "ddd"
        Me.GridColumn26.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn26.FieldName = "bi_checkout_date"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.OptionsColumn.AllowEdit = False
        Me.GridColumn26.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 12
        '
        'GridColumn25
        '
        Me.GridColumn25.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn25.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GridColumn25.Caption = "Out Time"
        Me.GridColumn25.ColumnEdit = Me.editTime
        Me.GridColumn25.DisplayFormat.FormatString = "t"
        Me.GridColumn25.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn25.FieldName = "bi_est_checkout_time"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.OptionsColumn.AllowEdit = False
        Me.GridColumn25.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 13
        '
        'GridColumn29
        '
        Me.GridColumn29.Caption = "Days"
        Me.GridColumn29.FieldName = "bi_days"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.OptionsColumn.AllowEdit = False
        Me.GridColumn29.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 14
        '
        'GridColumn32
        '
        Me.GridColumn32.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn32.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn32.Caption = "Inv. Amount"
        Me.GridColumn32.DisplayFormat.FormatString = "c"
        Me.GridColumn32.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn32.FieldName = "bk_gross_amt"
        Me.GridColumn32.Name = "GridColumn32"
        Me.GridColumn32.OptionsColumn.AllowEdit = False
        Me.GridColumn32.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn32.Visible = True
        Me.GridColumn32.VisibleIndex = 15
        '
        'GridColumn31
        '
        Me.GridColumn31.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn31.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn31.Caption = "Unpaid"
        Me.GridColumn31.DisplayFormat.FormatString = "c"
        Me.GridColumn31.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn31.FieldName = "bk_amt_outstanding"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.OptionsColumn.AllowEdit = False
        Me.GridColumn31.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 16
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Pickup"
        Me.GridColumn10.FieldName = "pickup"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 17
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Medication"
        Me.GridColumn11.ColumnEdit = Me.chkMedic
        Me.GridColumn11.FieldName = "bi_medication"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 18
        '
        'chkMedic
        '
        Me.chkMedic.AutoHeight = False
        Me.chkMedic.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Style14
        Me.chkMedic.ImageOptions.ImageChecked = CType(resources.GetObject("chkMedic.ImageOptions.ImageChecked"), System.Drawing.Image)
        Me.chkMedic.Name = "chkMedic"
        Me.chkMedic.ValueChecked = "Yes"
        Me.chkMedic.ValueUnchecked = ""
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Medic. Notes"
        Me.GridColumn12.ColumnEdit = Me.editNotes
        Me.GridColumn12.FieldName = "pet_medic_notes"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.OptionsColumn.AllowEdit = False
        Me.GridColumn12.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 19
        '
        'editNotes
        '
        Me.editNotes.Name = "editNotes"
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "Book. Notes"
        Me.GridColumn27.ColumnEdit = Me.editNotes
        Me.GridColumn27.FieldName = "bk_memo"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.OptionsColumn.AllowEdit = False
        Me.GridColumn27.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 20
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "Isolate"
        Me.GridColumn28.FieldName = "pet_isolate"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.OptionsColumn.AllowEdit = False
        Me.GridColumn28.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 21
        '
        'GridColumn37
        '
        Me.GridColumn37.AppearanceCell.Options.UseTextOptions = True
        Me.GridColumn37.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.GridColumn37.Caption = "Balance"
        Me.GridColumn37.DisplayFormat.FormatString = "c"
        Me.GridColumn37.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn37.FieldName = "balance"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.OptionsColumn.AllowEdit = False
        Me.GridColumn37.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 22
        '
        'GridColumn39
        '
        Me.GridColumn39.Caption = "Email"
        Me.GridColumn39.FieldName = "cust_email"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.OptionsColumn.AllowEdit = False
        Me.GridColumn39.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 23
        '
        'GridColumn47
        '
        Me.GridColumn47.Caption = "Email 2"
        Me.GridColumn47.FieldName = "cust_email2"
        Me.GridColumn47.Name = "GridColumn47"
        Me.GridColumn47.OptionsColumn.AllowEdit = False
        Me.GridColumn47.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn47.Visible = True
        Me.GridColumn47.VisibleIndex = 24
        '
        'GridColumn40
        '
        Me.GridColumn40.Caption = "Microchip"
        Me.GridColumn40.FieldName = "pet_microchip"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.OptionsColumn.AllowEdit = False
        Me.GridColumn40.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn40.Visible = True
        Me.GridColumn40.VisibleIndex = 25
        '
        'GridColumn48
        '
        Me.GridColumn48.Caption = "Neut/Spay"
        Me.GridColumn48.FieldName = "pet_neutered"
        Me.GridColumn48.Name = "GridColumn48"
        Me.GridColumn48.OptionsColumn.AllowEdit = False
        Me.GridColumn48.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn48.Visible = True
        Me.GridColumn48.VisibleIndex = 26
        '
        'GridColumn67
        '
        Me.GridColumn67.Caption = "Pet Notes"
        Me.GridColumn67.ColumnEdit = Me.editNotes
        Me.GridColumn67.FieldName = "pet_notes"
        Me.GridColumn67.Name = "GridColumn67"
        Me.GridColumn67.OptionsColumn.AllowEdit = False
        Me.GridColumn67.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn67.Visible = True
        Me.GridColumn67.VisibleIndex = 27
        '
        'GridColumn68
        '
        Me.GridColumn68.Caption = "Vet Practice"
        Me.GridColumn68.FieldName = "vet_practice_name"
        Me.GridColumn68.Name = "GridColumn68"
        Me.GridColumn68.OptionsColumn.AllowEdit = False
        Me.GridColumn68.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn68.Visible = True
        Me.GridColumn68.VisibleIndex = 28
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
        'GridColumn33
        '
        Me.GridColumn33.Caption = "Mobile Phone 2"
        Me.GridColumn33.FieldName = "cust_telno_mobile2"
        Me.GridColumn33.Name = "GridColumn33"
        Me.GridColumn33.OptionsColumn.AllowEdit = False
        Me.GridColumn33.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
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
        'GridColumn69
        '
        Me.GridColumn69.Caption = "Inventory"
        Me.GridColumn69.ColumnEdit = Me.editNotes
        Me.GridColumn69.FieldName = "pet_inventory"
        Me.GridColumn69.Name = "GridColumn69"
        Me.GridColumn69.OptionsColumn.AllowEdit = False
        Me.GridColumn69.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn69.Visible = True
        Me.GridColumn69.VisibleIndex = 29
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "bk_new"
        Me.GridColumn23.FieldName = "bk_new"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.AllowEdit = False
        Me.GridColumn23.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        Me.GridColumn23.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "Custom1"
        Me.GridColumn34.FieldName = "cust_custom1"
        Me.GridColumn34.Name = "GridColumn34"
        Me.GridColumn34.OptionsColumn.AllowEdit = False
        Me.GridColumn34.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "Custom2"
        Me.GridColumn35.FieldName = "cust_custom2"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.OptionsColumn.AllowEdit = False
        Me.GridColumn35.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn36
        '
        Me.GridColumn36.Caption = "Custom3"
        Me.GridColumn36.FieldName = "cust_custom3"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.OptionsColumn.AllowEdit = False
        Me.GridColumn36.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn41
        '
        Me.GridColumn41.Caption = "Custom4"
        Me.GridColumn41.FieldName = "cust_custom4"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.OptionsColumn.AllowEdit = False
        Me.GridColumn41.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn42
        '
        Me.GridColumn42.Caption = "Custom5"
        Me.GridColumn42.FieldName = "cust_custom5"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.OptionsColumn.AllowEdit = False
        Me.GridColumn42.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn43
        '
        Me.GridColumn43.Caption = "Custom6"
        Me.GridColumn43.FieldName = "cust_custom6"
        Me.GridColumn43.Name = "GridColumn43"
        Me.GridColumn43.OptionsColumn.AllowEdit = False
        Me.GridColumn43.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn44
        '
        Me.GridColumn44.Caption = "Custom7"
        Me.GridColumn44.FieldName = "cust_custom7"
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.OptionsColumn.AllowEdit = False
        Me.GridColumn44.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn45
        '
        Me.GridColumn45.Caption = "Custom8"
        Me.GridColumn45.FieldName = "cust_custom8"
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.OptionsColumn.AllowEdit = False
        Me.GridColumn45.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn46
        '
        Me.GridColumn46.Caption = "Custom9"
        Me.GridColumn46.FieldName = "cust_custom9"
        Me.GridColumn46.Name = "GridColumn46"
        Me.GridColumn46.OptionsColumn.AllowEdit = False
        Me.GridColumn46.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn49
        '
        Me.GridColumn49.Caption = "Petcustom1"
        Me.GridColumn49.FieldName = "pet_custom1"
        Me.GridColumn49.Name = "GridColumn49"
        Me.GridColumn49.OptionsColumn.AllowEdit = False
        Me.GridColumn49.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn50
        '
        Me.GridColumn50.Caption = "Petcustom2"
        Me.GridColumn50.FieldName = "pet_custom2"
        Me.GridColumn50.Name = "GridColumn50"
        Me.GridColumn50.OptionsColumn.AllowEdit = False
        Me.GridColumn50.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn51
        '
        Me.GridColumn51.Caption = "Petcustom3"
        Me.GridColumn51.FieldName = "pet_custom3"
        Me.GridColumn51.Name = "GridColumn51"
        Me.GridColumn51.OptionsColumn.AllowEdit = False
        Me.GridColumn51.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn52
        '
        Me.GridColumn52.Caption = "Petcustom4"
        Me.GridColumn52.FieldName = "pet_custom4"
        Me.GridColumn52.Name = "GridColumn52"
        Me.GridColumn52.OptionsColumn.AllowEdit = False
        Me.GridColumn52.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn53
        '
        Me.GridColumn53.Caption = "Petcustom5"
        Me.GridColumn53.FieldName = "pet_custom5"
        Me.GridColumn53.Name = "GridColumn53"
        Me.GridColumn53.OptionsColumn.AllowEdit = False
        Me.GridColumn53.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn54
        '
        Me.GridColumn54.Caption = "Petcustom6"
        Me.GridColumn54.FieldName = "pet_custom6"
        Me.GridColumn54.Name = "GridColumn54"
        Me.GridColumn54.OptionsColumn.AllowEdit = False
        Me.GridColumn54.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn55
        '
        Me.GridColumn55.Caption = "Petcustom7"
        Me.GridColumn55.FieldName = "pet_custom7"
        Me.GridColumn55.Name = "GridColumn55"
        Me.GridColumn55.OptionsColumn.AllowEdit = False
        Me.GridColumn55.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn56
        '
        Me.GridColumn56.Caption = "Petcustom8"
        Me.GridColumn56.FieldName = "pet_custom8"
        Me.GridColumn56.Name = "GridColumn56"
        Me.GridColumn56.OptionsColumn.AllowEdit = False
        Me.GridColumn56.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn57
        '
        Me.GridColumn57.Caption = "Petcustom9"
        Me.GridColumn57.FieldName = "pet_custom9"
        Me.GridColumn57.Name = "GridColumn57"
        Me.GridColumn57.OptionsColumn.AllowEdit = False
        Me.GridColumn57.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn58
        '
        Me.GridColumn58.Caption = "Bkcustom1"
        Me.GridColumn58.FieldName = "bk_custom1"
        Me.GridColumn58.Name = "GridColumn58"
        Me.GridColumn58.OptionsColumn.AllowEdit = False
        Me.GridColumn58.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn59
        '
        Me.GridColumn59.Caption = "Bkcustom2"
        Me.GridColumn59.FieldName = "bk_custom2"
        Me.GridColumn59.Name = "GridColumn59"
        Me.GridColumn59.OptionsColumn.AllowEdit = False
        Me.GridColumn59.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn60
        '
        Me.GridColumn60.Caption = "Bkcustom3"
        Me.GridColumn60.FieldName = "bk_custom3"
        Me.GridColumn60.Name = "GridColumn60"
        Me.GridColumn60.OptionsColumn.AllowEdit = False
        Me.GridColumn60.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn61
        '
        Me.GridColumn61.Caption = "Bkcustom4"
        Me.GridColumn61.FieldName = "bk_custom4"
        Me.GridColumn61.Name = "GridColumn61"
        Me.GridColumn61.OptionsColumn.AllowEdit = False
        Me.GridColumn61.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn62
        '
        Me.GridColumn62.Caption = "Bkcustom5"
        Me.GridColumn62.FieldName = "bk_custom5"
        Me.GridColumn62.Name = "GridColumn62"
        Me.GridColumn62.OptionsColumn.AllowEdit = False
        Me.GridColumn62.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn63
        '
        Me.GridColumn63.Caption = "Bkcustom6"
        Me.GridColumn63.FieldName = "bk_custom6"
        Me.GridColumn63.Name = "GridColumn63"
        Me.GridColumn63.OptionsColumn.AllowEdit = False
        Me.GridColumn63.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn64
        '
        Me.GridColumn64.Caption = "Bkcustom7"
        Me.GridColumn64.FieldName = "bk_custom7"
        Me.GridColumn64.Name = "GridColumn64"
        Me.GridColumn64.OptionsColumn.AllowEdit = False
        Me.GridColumn64.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn65
        '
        Me.GridColumn65.Caption = "Bkcustom8"
        Me.GridColumn65.FieldName = "bk_custom8"
        Me.GridColumn65.Name = "GridColumn65"
        Me.GridColumn65.OptionsColumn.AllowEdit = False
        Me.GridColumn65.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn66
        '
        Me.GridColumn66.Caption = "Bkcustom9"
        Me.GridColumn66.FieldName = "bk_custom9"
        Me.GridColumn66.Name = "GridColumn66"
        Me.GridColumn66.OptionsColumn.AllowEdit = False
        Me.GridColumn66.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn70
        '
        Me.GridColumn70.Caption = "Socialisation"
        Me.GridColumn70.FieldName = "bk_socialisation"
        Me.GridColumn70.Name = "GridColumn70"
        Me.GridColumn70.OptionsColumn.AllowEdit = False
        Me.GridColumn70.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
        '
        'GridColumn71
        '
        Me.GridColumn71.Caption = "Facebook"
        Me.GridColumn71.FieldName = "bk_facebook"
        Me.GridColumn71.Name = "GridColumn71"
        Me.GridColumn71.OptionsColumn.AllowEdit = False
        Me.GridColumn71.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[True]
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
        'tabCheckIn
        '
        Me.tabCheckIn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabCheckIn.Location = New System.Drawing.Point(12, 12)
        Me.tabCheckIn.Name = "tabCheckIn"
        Me.tabCheckIn.SelectedTabPage = Me.boarding
        Me.tabCheckIn.Size = New System.Drawing.Size(685, 454)
        Me.tabCheckIn.TabIndex = 6
        Me.tabCheckIn.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.boarding, Me.grooming, Me.hydrotherapy, Me.daycamp, Me.training, Me.clubs, Me._events, Me.walking})
        '
        'boarding
        '
        Me.boarding.Controls.Add(Me.btnCheckInRefresh)
        Me.boarding.Controls.Add(Me.lblSearch)
        Me.boarding.Controls.Add(Me.PictureEdit1)
        Me.boarding.Controls.Add(Me.PanelControl1)
        Me.boarding.Controls.Add(Me.dtpCheckIn)
        Me.boarding.Controls.Add(Me.chkShow)
        Me.boarding.Name = "boarding"
        Me.boarding.Size = New System.Drawing.Size(679, 426)
        Me.boarding.Text = "Boarding"
        '
        'btnCheckInRefresh
        '
        Me.btnCheckInRefresh.AllowFocus = False
        Me.btnCheckInRefresh.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCheckInRefresh.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btnCheckInRefresh.Appearance.Options.UseFont = True
        Me.btnCheckInRefresh.Appearance.Options.UseForeColor = True
        Me.btnCheckInRefresh.Location = New System.Drawing.Point(306, 15)
        Me.btnCheckInRefresh.Name = "btnCheckInRefresh"
        Me.btnCheckInRefresh.Size = New System.Drawing.Size(233, 19)
        Me.btnCheckInRefresh.TabIndex = 92
        Me.btnCheckInRefresh.Text = "Online updates  ... click to refresh"
        Me.btnCheckInRefresh.Visible = False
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
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(630, 4)
        Me.PictureEdit1.MenuManager = Me.BarManager1
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Size = New System.Drawing.Size(45, 45)
        Me.PictureEdit1.TabIndex = 85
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
        Me.lblBlankScreen.Size = New System.Drawing.Size(397, 13)
        Me.lblBlankScreen.TabIndex = 11
        Me.lblBlankScreen.Text = "Check In display is switched off - see menu->Setup->Preferences->Booking Types"
        '
        'PopupPrint
        '
        Me.PopupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.popPreview), New DevExpress.XtraBars.LinkPersistInfo(Me.popEmail), New DevExpress.XtraBars.LinkPersistInfo(Me.popPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.popPrint2)})
        Me.PopupPrint.Manager = Me.BarManager1
        Me.PopupPrint.Name = "PopupPrint"
        '
        'frmXMainCheckIn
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
        Me.Name = "frmXMainCheckIn"
        Me.Text = "frmXMainCheckIn"
        CType(Me.chkShow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCheckIn.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCheckIn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.cmbSearch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mnuSearch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcCheckIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewCheckIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editStatusImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMedic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabCheckIn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCheckIn.ResumeLayout(False)
        Me.boarding.ResumeLayout(False)
        Me.boarding.PerformLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupPrint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
