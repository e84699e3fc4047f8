Namespace PA
Partial Class frmXCustomer
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim tabbookings As DevExpress.XtraTab.XtraTabPage
        Dim editStatusImage As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXCustomer))
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.gcBookings = New DevExpress.XtraGrid.GridControl()
        Me.viewBookings = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barBookings = New DevExpress.XtraBars.Bar()
        Me.mnuBookingsInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuBookingsProperties = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuBookingsDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.barPets = New DevExpress.XtraBars.Bar()
        Me.mnuAdd = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuModify = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuRemove = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barAdhocs = New DevExpress.XtraBars.Bar()
        Me.mnuAdhocsInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuAdhocsDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl3 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barPayments = New DevExpress.XtraBars.Bar()
        Me.mnuPaymentsInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuPaymentsDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl4 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDocs = New DevExpress.XtraBars.Bar()
        Me.mnuDocsAdd = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuDocsRemove = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl5 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.txtEmail2 = New DevExpress.XtraEditors.TextEdit()
        Me.lblActivity = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.txtMobile2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbPickup = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbSource = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.lblAddedDate = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.lblCustNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.tab = New DevExpress.XtraTab.XtraTabControl()
        Me.tabcontacts = New DevExpress.XtraTab.XtraTabPage()
        Me.lbContact2Address = New DevExpress.XtraEditors.ListBoxControl()
        Me.lbContactAddress = New DevExpress.XtraEditors.ListBoxControl()
        Me.txtContactEmail2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtContact2Email = New DevExpress.XtraEditors.TextEdit()
        Me.txtContact2Email2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtContactEmail = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl()
        Me.btnContact2Postcode = New DevExpress.XtraEditors.SimpleButton()
        Me.txtContact2Addr = New DevExpress.XtraEditors.MemoEdit()
        Me.txtContact2Telno2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtContactTelno2 = New DevExpress.XtraEditors.TextEdit()
        Me.btnContactPostcode = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl()
        Me.txtContactAddr = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.txtContactTelno = New DevExpress.XtraEditors.TextEdit()
        Me.txtContact2Telno = New DevExpress.XtraEditors.TextEdit()
        Me.txtContact2Name = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtContactName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.tabmisc = New DevExpress.XtraTab.XtraTabPage()
        Me.chkAlert = New DevExpress.XtraEditors.CheckEdit()
        Me.cmbCustRef = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.btnRecommend = New DevExpress.XtraEditors.SimpleButton()
        Me.txtRecommend = New DevExpress.XtraEditors.MemoEdit()
        Me.chkHide = New DevExpress.XtraEditors.CheckEdit()
        Me.chkNoPromotion = New DevExpress.XtraEditors.CheckEdit()
        Me.txtCustRef = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDiscPercent = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtWarning = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.tabnotes = New DevExpress.XtraTab.XtraTabPage()
        Me.txtNotes = New DevExpress.XtraEditors.MemoEdit()
        Me.tabpets = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.gcPets = New DevExpress.XtraGrid.GridControl()
        Me.viewPets = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tabdocuments = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.gcDocs = New DevExpress.XtraGrid.GridControl()
        Me.viewDocs = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editBrowseDocs = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editViewDoc = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.tabcustom = New DevExpress.XtraTab.XtraTabPage()
        Me.dtpCustom2 = New DevExpress.XtraEditors.DateEdit()
        Me.dtpCustom3 = New DevExpress.XtraEditors.DateEdit()
        Me.dtpCustom4 = New DevExpress.XtraEditors.DateEdit()
        Me.dtpCustom5 = New DevExpress.XtraEditors.DateEdit()
        Me.dtpCustom6 = New DevExpress.XtraEditors.DateEdit()
        Me.dtpCustom7 = New DevExpress.XtraEditors.DateEdit()
        Me.dtpCustom8 = New DevExpress.XtraEditors.DateEdit()
        Me.dtpCustom9 = New DevExpress.XtraEditors.DateEdit()
        Me.dtpCustom1 = New DevExpress.XtraEditors.DateEdit()
        Me.chkCustom9 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCustom8 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCustom7 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCustom6 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCustom5 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCustom4 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCustom3 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCustom2 = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCustom1 = New DevExpress.XtraEditors.CheckEdit()
        Me.lblCustom9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCustom9 = New DevExpress.XtraEditors.TextEdit()
        Me.lblCustom8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCustom8 = New DevExpress.XtraEditors.TextEdit()
        Me.lblCustom7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCustom7 = New DevExpress.XtraEditors.TextEdit()
        Me.lblCustom6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCustom6 = New DevExpress.XtraEditors.TextEdit()
        Me.lblCustom5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCustom5 = New DevExpress.XtraEditors.TextEdit()
        Me.lblCustom4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCustom4 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.lblCustom3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCustom3 = New DevExpress.XtraEditors.TextEdit()
        Me.lblCustom2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCustom2 = New DevExpress.XtraEditors.TextEdit()
        Me.lblCustom1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCustom1 = New DevExpress.XtraEditors.TextEdit()
        Me.tabadhocs = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.gcAdhocs = New DevExpress.XtraGrid.GridControl()
        Me.viewAdhocs = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tabpayments = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.gcPayments = New DevExpress.XtraGrid.GridControl()
        Me.viewPayments = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tabsummary = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.lblAdhocsCount = New DevExpress.XtraEditors.TextEdit()
        Me.lblTotalCount = New DevExpress.XtraEditors.TextEdit()
        Me.lblNoshowCount = New DevExpress.XtraEditors.TextEdit()
        Me.lblCancelledCount = New DevExpress.XtraEditors.TextEdit()
        Me.lblPastCount = New DevExpress.XtraEditors.TextEdit()
        Me.lblFutureCount = New DevExpress.XtraEditors.TextEdit()
        Me.lblAdhocsAmount = New DevExpress.XtraEditors.TextEdit()
        Me.lblTotalAmount = New DevExpress.XtraEditors.TextEdit()
        Me.lblNoshowAmount = New DevExpress.XtraEditors.TextEdit()
        Me.lblCancelledAmount = New DevExpress.XtraEditors.TextEdit()
        Me.lblPastAmount = New DevExpress.XtraEditors.TextEdit()
        Me.lblFutureAmount = New DevExpress.XtraEditors.TextEdit()
        Me.lblAdhocsUnpaid = New DevExpress.XtraEditors.TextEdit()
        Me.lblTotalUnpaid = New DevExpress.XtraEditors.TextEdit()
        Me.lblNoshowUnpaid = New DevExpress.XtraEditors.TextEdit()
        Me.lblCancelledUnpaid = New DevExpress.XtraEditors.TextEdit()
        Me.lblPastUnpaid = New DevExpress.XtraEditors.TextEdit()
        Me.lblFutureUnpaid = New DevExpress.XtraEditors.TextEdit()
        Me.tabonline = New DevExpress.XtraTab.XtraTabPage()
        Me.cmbAccess = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbDeposit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.lbAddress = New DevExpress.XtraEditors.ListBoxControl()
        Me.btnEmail1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClipboard = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPostcode = New DevExpress.XtraEditors.SimpleButton()
        Me.txtEmail1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPhone2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtMobile = New DevExpress.XtraEditors.TextEdit()
        Me.txtPhone1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtPostcode = New DevExpress.XtraEditors.TextEdit()
        Me.txtCounty = New DevExpress.XtraEditors.TextEdit()
        Me.txtAddr2b = New DevExpress.XtraEditors.TextEdit()
        Me.txtAddr2a = New DevExpress.XtraEditors.TextEdit()
        Me.txtAddr2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtAddr1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtCompany = New DevExpress.XtraEditors.TextEdit()
        Me.txtForename = New DevExpress.XtraEditors.TextEdit()
        Me.txtSurname = New DevExpress.XtraEditors.TextEdit()
        Me.cmbTitle = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.lblCountry = New DevExpress.XtraEditors.LabelControl()
        Me.lblState = New DevExpress.XtraEditors.LabelControl()
        Me.lblSuburb = New DevExpress.XtraEditors.LabelControl()
        Me.lblAddr1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dlgFind = New System.Windows.Forms.OpenFileDialog()
        tabbookings = New DevExpress.XtraTab.XtraTabPage()
        editStatusImage = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        tabbookings.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.gcBookings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewBookings, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(editStatusImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtEmail2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblActivity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMobile2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPickup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSource.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAddedDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCustNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab.SuspendLayout()
        Me.tabcontacts.SuspendLayout()
        CType(Me.lbContact2Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbContactAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContactEmail2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContact2Email.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContact2Email2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContactEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContact2Addr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContact2Telno2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContactTelno2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContactAddr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContactTelno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContact2Telno.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContact2Name.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContactName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabmisc.SuspendLayout()
        CType(Me.chkAlert.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCustRef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRecommend.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkHide.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNoPromotion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustRef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiscPercent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWarning.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabnotes.SuspendLayout()
        CType(Me.txtNotes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpets.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.gcPets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewPets, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabdocuments.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.gcDocs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewDocs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editBrowseDocs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editViewDoc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabcustom.SuspendLayout()
        CType(Me.dtpCustom2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom3.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom4.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom5.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom6.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom7.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom8.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom9.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpCustom1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustom9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustom8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustom7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustom6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustom5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustom4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustom3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustom2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustom1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabadhocs.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.gcAdhocs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewAdhocs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabpayments.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.gcPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabsummary.SuspendLayout()
        CType(Me.lblAdhocsCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNoshowCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCancelledCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPastCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFutureCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAdhocsAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNoshowAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCancelledAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPastAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFutureAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAdhocsUnpaid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTotalUnpaid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNoshowUnpaid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCancelledUnpaid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPastUnpaid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFutureUnpaid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabonline.SuspendLayout()
        CType(Me.cmbAccess.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDeposit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhone2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMobile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhone1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPostcode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCounty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddr2b.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddr2a.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddr2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddr1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCompany.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtForename.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSurname.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabbookings
        '
        tabbookings.Controls.Add(Me.PanelControl3)
        tabbookings.Name = "tabbookings"
        tabbookings.Size = New System.Drawing.Size(705, 209)
        tabbookings.Text = "Bookings"
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.gcBookings)
        Me.PanelControl3.Controls.Add(Me.StandaloneBarDockControl2)
        Me.PanelControl3.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(699, 203)
        Me.PanelControl3.TabIndex = 0
        '
        'gcBookings
        '
        Me.gcBookings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcBookings.Location = New System.Drawing.Point(2, 32)
        Me.gcBookings.MainView = Me.viewBookings
        Me.gcBookings.Name = "gcBookings"
        Me.gcBookings.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {editStatusImage})
        Me.gcBookings.Size = New System.Drawing.Size(695, 169)
        Me.gcBookings.TabIndex = 4
        Me.gcBookings.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewBookings})
        '
        'viewBookings
        '
        Me.viewBookings.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn9, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn10, Me.GridColumn11})
        Me.viewBookings.GridControl = Me.gcBookings
        Me.viewBookings.Name = "viewBookings"
        Me.viewBookings.OptionsBehavior.Editable = False
        Me.viewBookings.OptionsCustomization.AllowFilter = False
        Me.viewBookings.OptionsCustomization.AllowQuickHideColumns = False
        Me.viewBookings.OptionsMenu.EnableColumnMenu = False
        Me.viewBookings.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewBookings.OptionsView.ColumnAutoWidth = False
        Me.viewBookings.OptionsView.ShowGroupPanel = False
        Me.viewBookings.OptionsView.ShowIndicator = False
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Status"
        Me.GridColumn9.ColumnEdit = editStatusImage
        Me.GridColumn9.FieldName = "bk_status"
        Me.GridColumn9.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.OptionsColumn.AllowMove = False
        Me.GridColumn9.OptionsColumn.AllowShowHide = False
        Me.GridColumn9.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn9.OptionsFilter.AllowAutoFilter = False
        Me.GridColumn9.OptionsFilter.AllowFilter = False
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 0
        '
        'editStatusImage
        '
        editStatusImage.AutoHeight = False
        editStatusImage.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        editStatusImage.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        editStatusImage.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "", 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "V", 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "C", 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "N", 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "P", 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "S", 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "O", 6)})
        editStatusImage.Name = "editStatusImage"
        editStatusImage.SmallImages = Me.ImageCollection1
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
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Bk ID"
        Me.GridColumn6.FieldName = "bk_no"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Start Date"
        Me.GridColumn7.FieldName = "bk_start_date"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 2
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "End Date"
        Me.GridColumn8.FieldName = "bk_end_date"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 3
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Total"
        Me.GridColumn10.DisplayFormat.FormatString = "c"
        Me.GridColumn10.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn10.FieldName = "bk_gross_amt"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 4
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Unpaid"
        Me.GridColumn11.DisplayFormat.FormatString = "c"
        Me.GridColumn11.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn11.FieldName = "bk_amt_outstanding"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 5
        '
        'StandaloneBarDockControl2
        '
        Me.StandaloneBarDockControl2.CausesValidation = False
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl2.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl2.Manager = Me.BarManager1
        Me.StandaloneBarDockControl2.Name = "StandaloneBarDockControl2"
        Me.StandaloneBarDockControl2.Size = New System.Drawing.Size(695, 30)
        Me.StandaloneBarDockControl2.Text = "StandaloneBarDockControl2"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.barBookings, Me.barPets, Me.barAdhocs, Me.barPayments, Me.barDocs})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl2)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl3)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl4)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl5)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.mnuAdd, Me.mnuModify, Me.mnuRemove, Me.mnuBookingsInvoice, Me.mnuBookingsProperties, Me.mnuAdhocsInvoice, Me.mnuPaymentsInvoice, Me.mnuDocsAdd, Me.mnuDocsRemove, Me.mnuPaymentsDelete, Me.mnuBookingsDelete, Me.mnuAdhocsDelete})
        Me.BarManager1.MaxItemId = 14
        '
        'barBookings
        '
        Me.barBookings.BarItemHorzIndent = 15
        Me.barBookings.BarName = "barBookings"
        Me.barBookings.DockCol = 0
        Me.barBookings.DockRow = 0
        Me.barBookings.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barBookings.FloatLocation = New System.Drawing.Point(1429, 518)
        Me.barBookings.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBookingsInvoice), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBookingsProperties), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBookingsDelete)})
        Me.barBookings.OptionsBar.AllowQuickCustomization = False
        Me.barBookings.OptionsBar.DisableClose = True
        Me.barBookings.OptionsBar.DisableCustomization = True
        Me.barBookings.OptionsBar.DrawDragBorder = False
        Me.barBookings.OptionsBar.UseWholeRow = True
        Me.barBookings.StandaloneBarDockControl = Me.StandaloneBarDockControl2
        Me.barBookings.Text = "barBookings"
        '
        'mnuBookingsInvoice
        '
        Me.mnuBookingsInvoice.Caption = "Invoice"
        Me.mnuBookingsInvoice.Id = 3
        Me.mnuBookingsInvoice.Name = "mnuBookingsInvoice"
        '
        'mnuBookingsProperties
        '
        Me.mnuBookingsProperties.Caption = "Properties"
        Me.mnuBookingsProperties.Id = 4
        Me.mnuBookingsProperties.Name = "mnuBookingsProperties"
        '
        'mnuBookingsDelete
        '
        Me.mnuBookingsDelete.Caption = "Delete"
        Me.mnuBookingsDelete.Id = 12
        Me.mnuBookingsDelete.Name = "mnuBookingsDelete"
        '
        'barPets
        '
        Me.barPets.BarItemHorzIndent = 15
        Me.barPets.BarName = "barPets"
        Me.barPets.DockCol = 0
        Me.barPets.DockRow = 0
        Me.barPets.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barPets.FloatLocation = New System.Drawing.Point(1454, 561)
        Me.barPets.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuModify), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRemove)})
        Me.barPets.OptionsBar.AllowQuickCustomization = False
        Me.barPets.OptionsBar.DisableClose = True
        Me.barPets.OptionsBar.DisableCustomization = True
        Me.barPets.OptionsBar.DrawDragBorder = False
        Me.barPets.OptionsBar.MultiLine = True
        Me.barPets.OptionsBar.UseWholeRow = True
        Me.barPets.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.barPets.Text = "barPets"
        '
        'mnuAdd
        '
        Me.mnuAdd.Caption = "Add"
        Me.mnuAdd.Id = 0
        Me.mnuAdd.Name = "mnuAdd"
        '
        'mnuModify
        '
        Me.mnuModify.Caption = "Modify"
        Me.mnuModify.Id = 1
        Me.mnuModify.Name = "mnuModify"
        '
        'mnuRemove
        '
        Me.mnuRemove.Caption = "Delete"
        Me.mnuRemove.Id = 2
        Me.mnuRemove.Name = "mnuRemove"
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(695, 30)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'barAdhocs
        '
        Me.barAdhocs.BarItemHorzIndent = 15
        Me.barAdhocs.BarName = "barAdhocs"
        Me.barAdhocs.DockCol = 0
        Me.barAdhocs.DockRow = 0
        Me.barAdhocs.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barAdhocs.FloatLocation = New System.Drawing.Point(1448, 517)
        Me.barAdhocs.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAdhocsInvoice), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAdhocsDelete)})
        Me.barAdhocs.OptionsBar.AllowQuickCustomization = False
        Me.barAdhocs.OptionsBar.DisableClose = True
        Me.barAdhocs.OptionsBar.DisableCustomization = True
        Me.barAdhocs.OptionsBar.DrawDragBorder = False
        Me.barAdhocs.OptionsBar.UseWholeRow = True
        Me.barAdhocs.StandaloneBarDockControl = Me.StandaloneBarDockControl3
        Me.barAdhocs.Text = "barAdhocs"
        '
        'mnuAdhocsInvoice
        '
        Me.mnuAdhocsInvoice.Caption = "Invoice"
        Me.mnuAdhocsInvoice.Id = 5
        Me.mnuAdhocsInvoice.Name = "mnuAdhocsInvoice"
        '
        'mnuAdhocsDelete
        '
        Me.mnuAdhocsDelete.Caption = "Delete"
        Me.mnuAdhocsDelete.Id = 13
        Me.mnuAdhocsDelete.Name = "mnuAdhocsDelete"
        '
        'StandaloneBarDockControl3
        '
        Me.StandaloneBarDockControl3.CausesValidation = False
        Me.StandaloneBarDockControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl3.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl3.Manager = Me.BarManager1
        Me.StandaloneBarDockControl3.Name = "StandaloneBarDockControl3"
        Me.StandaloneBarDockControl3.Size = New System.Drawing.Size(695, 30)
        Me.StandaloneBarDockControl3.Text = "StandaloneBarDockControl3"
        '
        'barPayments
        '
        Me.barPayments.BarItemHorzIndent = 15
        Me.barPayments.BarName = "barPayments"
        Me.barPayments.DockCol = 0
        Me.barPayments.DockRow = 0
        Me.barPayments.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barPayments.FloatLocation = New System.Drawing.Point(1423, 521)
        Me.barPayments.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPaymentsInvoice), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPaymentsDelete)})
        Me.barPayments.OptionsBar.AllowQuickCustomization = False
        Me.barPayments.OptionsBar.DisableClose = True
        Me.barPayments.OptionsBar.DisableCustomization = True
        Me.barPayments.OptionsBar.DrawDragBorder = False
        Me.barPayments.OptionsBar.UseWholeRow = True
        Me.barPayments.StandaloneBarDockControl = Me.StandaloneBarDockControl4
        Me.barPayments.Text = "barPayments"
        '
        'mnuPaymentsInvoice
        '
        Me.mnuPaymentsInvoice.Caption = "Invoice"
        Me.mnuPaymentsInvoice.Id = 7
        Me.mnuPaymentsInvoice.Name = "mnuPaymentsInvoice"
        '
        'mnuPaymentsDelete
        '
        Me.mnuPaymentsDelete.Caption = "Delete"
        Me.mnuPaymentsDelete.Id = 11
        Me.mnuPaymentsDelete.Name = "mnuPaymentsDelete"
        '
        'StandaloneBarDockControl4
        '
        Me.StandaloneBarDockControl4.CausesValidation = False
        Me.StandaloneBarDockControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl4.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl4.Manager = Me.BarManager1
        Me.StandaloneBarDockControl4.Name = "StandaloneBarDockControl4"
        Me.StandaloneBarDockControl4.Size = New System.Drawing.Size(695, 30)
        Me.StandaloneBarDockControl4.Text = "StandaloneBarDockControl4"
        '
        'barDocs
        '
        Me.barDocs.BarItemHorzIndent = 15
        Me.barDocs.BarName = "barDocs"
        Me.barDocs.DockCol = 0
        Me.barDocs.DockRow = 0
        Me.barDocs.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barDocs.FloatLocation = New System.Drawing.Point(1608, 527)
        Me.barDocs.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDocsAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDocsRemove)})
        Me.barDocs.OptionsBar.AllowQuickCustomization = False
        Me.barDocs.OptionsBar.DisableClose = True
        Me.barDocs.OptionsBar.DisableCustomization = True
        Me.barDocs.OptionsBar.DrawDragBorder = False
        Me.barDocs.OptionsBar.UseWholeRow = True
        Me.barDocs.StandaloneBarDockControl = Me.StandaloneBarDockControl5
        Me.barDocs.Text = "barDocs"
        '
        'mnuDocsAdd
        '
        Me.mnuDocsAdd.Caption = "Add"
        Me.mnuDocsAdd.Id = 9
        Me.mnuDocsAdd.Name = "mnuDocsAdd"
        '
        'mnuDocsRemove
        '
        Me.mnuDocsRemove.Caption = "Delete"
        Me.mnuDocsRemove.Id = 10
        Me.mnuDocsRemove.Name = "mnuDocsRemove"
        '
        'StandaloneBarDockControl5
        '
        Me.StandaloneBarDockControl5.CausesValidation = False
        Me.StandaloneBarDockControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl5.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl5.Manager = Me.BarManager1
        Me.StandaloneBarDockControl5.Name = "StandaloneBarDockControl5"
        Me.StandaloneBarDockControl5.Size = New System.Drawing.Size(695, 30)
        Me.StandaloneBarDockControl5.Text = "StandaloneBarDockControl5"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(748, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 623)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(748, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 623)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(748, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 623)
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(603, 586)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(65, 25)
        Me.btnSave.TabIndex = 90
        Me.btnSave.Text = "Save"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.CausesValidation = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(674, 586)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(65, 25)
        Me.btnCancel.TabIndex = 91
        Me.btnCancel.Text = "Cancel"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.LabelControl35)
        Me.PanelControl1.Controls.Add(Me.txtEmail2)
        Me.PanelControl1.Controls.Add(Me.lblActivity)
        Me.PanelControl1.Controls.Add(Me.LabelControl33)
        Me.PanelControl1.Controls.Add(Me.txtMobile2)
        Me.PanelControl1.Controls.Add(Me.LabelControl34)
        Me.PanelControl1.Controls.Add(Me.cmbPickup)
        Me.PanelControl1.Controls.Add(Me.cmbSource)
        Me.PanelControl1.Controls.Add(Me.LabelControl18)
        Me.PanelControl1.Controls.Add(Me.LabelControl17)
        Me.PanelControl1.Controls.Add(Me.lblAddedDate)
        Me.PanelControl1.Controls.Add(Me.LabelControl16)
        Me.PanelControl1.Controls.Add(Me.lblCustNo)
        Me.PanelControl1.Controls.Add(Me.LabelControl15)
        Me.PanelControl1.Controls.Add(Me.tab)
        Me.PanelControl1.Controls.Add(Me.lbAddress)
        Me.PanelControl1.Controls.Add(Me.btnEmail1)
        Me.PanelControl1.Controls.Add(Me.btnClipboard)
        Me.PanelControl1.Controls.Add(Me.btnPostcode)
        Me.PanelControl1.Controls.Add(Me.txtEmail1)
        Me.PanelControl1.Controls.Add(Me.txtPhone2)
        Me.PanelControl1.Controls.Add(Me.txtMobile)
        Me.PanelControl1.Controls.Add(Me.txtPhone1)
        Me.PanelControl1.Controls.Add(Me.txtPostcode)
        Me.PanelControl1.Controls.Add(Me.txtCounty)
        Me.PanelControl1.Controls.Add(Me.txtAddr2b)
        Me.PanelControl1.Controls.Add(Me.txtAddr2a)
        Me.PanelControl1.Controls.Add(Me.txtAddr2)
        Me.PanelControl1.Controls.Add(Me.txtAddr1)
        Me.PanelControl1.Controls.Add(Me.txtCompany)
        Me.PanelControl1.Controls.Add(Me.txtForename)
        Me.PanelControl1.Controls.Add(Me.txtSurname)
        Me.PanelControl1.Controls.Add(Me.cmbTitle)
        Me.PanelControl1.Controls.Add(Me.LabelControl13)
        Me.PanelControl1.Controls.Add(Me.LabelControl12)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.LabelControl10)
        Me.PanelControl1.Controls.Add(Me.lblCountry)
        Me.PanelControl1.Controls.Add(Me.lblState)
        Me.PanelControl1.Controls.Add(Me.lblSuburb)
        Me.PanelControl1.Controls.Add(Me.lblAddr1)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(724, 568)
        Me.PanelControl1.TabIndex = 24
        '
        'LabelControl35
        '
        Me.LabelControl35.Location = New System.Drawing.Point(376, 295)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl35.TabIndex = 107
        Me.LabelControl35.Text = "Email 2"
        '
        'txtEmail2
        '
        Me.txtEmail2.Location = New System.Drawing.Point(421, 292)
        Me.txtEmail2.Name = "txtEmail2"
        Me.txtEmail2.Properties.MaxLength = 255
        Me.txtEmail2.Size = New System.Drawing.Size(220, 20)
        Me.txtEmail2.TabIndex = 19
        '
        'lblActivity
        '
        Me.lblActivity.Location = New System.Drawing.Point(519, 140)
        Me.lblActivity.Name = "lblActivity"
        Me.lblActivity.Properties.Appearance.Options.UseTextOptions = True
        Me.lblActivity.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblActivity.Properties.ReadOnly = True
        Me.lblActivity.Size = New System.Drawing.Size(122, 20)
        Me.lblActivity.TabIndex = 104
        '
        'LabelControl33
        '
        Me.LabelControl33.Location = New System.Drawing.Point(519, 121)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl33.TabIndex = 103
        Me.LabelControl33.Text = "Last Activity"
        '
        'txtMobile2
        '
        Me.txtMobile2.Location = New System.Drawing.Point(289, 256)
        Me.txtMobile2.Name = "txtMobile2"
        Me.txtMobile2.Properties.MaxLength = 20
        Me.txtMobile2.Size = New System.Drawing.Size(142, 20)
        Me.txtMobile2.TabIndex = 16
        '
        'LabelControl34
        '
        Me.LabelControl34.Location = New System.Drawing.Point(244, 259)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl34.TabIndex = 102
        Me.LabelControl34.Text = "Mobile 2"
        '
        'cmbPickup
        '
        Me.cmbPickup.Location = New System.Drawing.Point(519, 256)
        Me.cmbPickup.MenuManager = Me.BarManager1
        Me.cmbPickup.Name = "cmbPickup"
        Me.cmbPickup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPickup.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPickup.Size = New System.Drawing.Size(122, 20)
        Me.cmbPickup.TabIndex = 16
        '
        'cmbSource
        '
        Me.cmbSource.Location = New System.Drawing.Point(519, 192)
        Me.cmbSource.MenuManager = Me.BarManager1
        Me.cmbSource.Name = "cmbSource"
        Me.cmbSource.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSource.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbSource.Size = New System.Drawing.Size(122, 20)
        Me.cmbSource.TabIndex = 12
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(519, 173)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(98, 13)
        Me.LabelControl18.TabIndex = 31
        Me.LabelControl18.Text = "How did they find us"
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(519, 237)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl17.TabIndex = 30
        Me.LabelControl17.Text = "Transport zone"
        '
        'lblAddedDate
        '
        Me.lblAddedDate.Location = New System.Drawing.Point(519, 88)
        Me.lblAddedDate.Name = "lblAddedDate"
        Me.lblAddedDate.Properties.Appearance.Options.UseTextOptions = True
        Me.lblAddedDate.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblAddedDate.Properties.ReadOnly = True
        Me.lblAddedDate.Size = New System.Drawing.Size(122, 20)
        Me.lblAddedDate.TabIndex = 101
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(519, 69)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(57, 13)
        Me.LabelControl16.TabIndex = 28
        Me.LabelControl16.Text = "Added Date"
        '
        'lblCustNo
        '
        Me.lblCustNo.Location = New System.Drawing.Point(519, 36)
        Me.lblCustNo.Name = "lblCustNo"
        Me.lblCustNo.Properties.Appearance.Options.UseTextOptions = True
        Me.lblCustNo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblCustNo.Properties.ReadOnly = True
        Me.lblCustNo.Size = New System.Drawing.Size(122, 20)
        Me.lblCustNo.TabIndex = 100
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(519, 17)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(11, 13)
        Me.LabelControl15.TabIndex = 26
        Me.LabelControl15.Text = "ID"
        '
        'tab
        '
        Me.tab.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tab.Location = New System.Drawing.Point(8, 326)
        Me.tab.Name = "tab"
        Me.tab.SelectedTabPage = Me.tabcontacts
        Me.tab.Size = New System.Drawing.Size(711, 237)
        Me.tab.TabIndex = 25
        Me.tab.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabcontacts, Me.tabmisc, Me.tabnotes, Me.tabpets, Me.tabdocuments, Me.tabcustom, tabbookings, Me.tabadhocs, Me.tabpayments, Me.tabsummary, Me.tabonline})
        '
        'tabcontacts
        '
        Me.tabcontacts.Controls.Add(Me.lbContact2Address)
        Me.tabcontacts.Controls.Add(Me.lbContactAddress)
        Me.tabcontacts.Controls.Add(Me.txtContactEmail2)
        Me.tabcontacts.Controls.Add(Me.txtContact2Email)
        Me.tabcontacts.Controls.Add(Me.txtContact2Email2)
        Me.tabcontacts.Controls.Add(Me.txtContactEmail)
        Me.tabcontacts.Controls.Add(Me.LabelControl40)
        Me.tabcontacts.Controls.Add(Me.btnContact2Postcode)
        Me.tabcontacts.Controls.Add(Me.txtContact2Addr)
        Me.tabcontacts.Controls.Add(Me.txtContact2Telno2)
        Me.tabcontacts.Controls.Add(Me.txtContactTelno2)
        Me.tabcontacts.Controls.Add(Me.btnContactPostcode)
        Me.tabcontacts.Controls.Add(Me.LabelControl39)
        Me.tabcontacts.Controls.Add(Me.txtContactAddr)
        Me.tabcontacts.Controls.Add(Me.LabelControl37)
        Me.tabcontacts.Controls.Add(Me.LabelControl36)
        Me.tabcontacts.Controls.Add(Me.txtContactTelno)
        Me.tabcontacts.Controls.Add(Me.txtContact2Telno)
        Me.tabcontacts.Controls.Add(Me.txtContact2Name)
        Me.tabcontacts.Controls.Add(Me.LabelControl6)
        Me.tabcontacts.Controls.Add(Me.txtContactName)
        Me.tabcontacts.Controls.Add(Me.LabelControl14)
        Me.tabcontacts.Name = "tabcontacts"
        Me.tabcontacts.Size = New System.Drawing.Size(705, 209)
        Me.tabcontacts.Text = "Contacts"
        '
        'lbContact2Address
        '
        Me.lbContact2Address.Location = New System.Drawing.Point(29, 78)
        Me.lbContact2Address.Name = "lbContact2Address"
        Me.lbContact2Address.Size = New System.Drawing.Size(124, 39)
        Me.lbContact2Address.TabIndex = 114
        Me.lbContact2Address.Visible = False
        '
        'lbContactAddress
        '
        Me.lbContactAddress.Location = New System.Drawing.Point(324, 78)
        Me.lbContactAddress.Name = "lbContactAddress"
        Me.lbContactAddress.Size = New System.Drawing.Size(124, 39)
        Me.lbContactAddress.TabIndex = 113
        Me.lbContactAddress.Visible = False
        '
        'txtContactEmail2
        '
        Me.txtContactEmail2.Location = New System.Drawing.Point(193, 181)
        Me.txtContactEmail2.Name = "txtContactEmail2"
        Me.txtContactEmail2.Properties.MaxLength = 50
        Me.txtContactEmail2.Size = New System.Drawing.Size(126, 20)
        Me.txtContactEmail2.TabIndex = 26
        '
        'txtContact2Email
        '
        Me.txtContact2Email.Location = New System.Drawing.Point(350, 181)
        Me.txtContact2Email.Name = "txtContact2Email"
        Me.txtContact2Email.Properties.MaxLength = 50
        Me.txtContact2Email.Size = New System.Drawing.Size(126, 20)
        Me.txtContact2Email.TabIndex = 32
        '
        'txtContact2Email2
        '
        Me.txtContact2Email2.Location = New System.Drawing.Point(482, 181)
        Me.txtContact2Email2.Name = "txtContact2Email2"
        Me.txtContact2Email2.Properties.MaxLength = 50
        Me.txtContact2Email2.Size = New System.Drawing.Size(126, 20)
        Me.txtContact2Email2.TabIndex = 33
        '
        'txtContactEmail
        '
        Me.txtContactEmail.Location = New System.Drawing.Point(61, 181)
        Me.txtContactEmail.Name = "txtContactEmail"
        Me.txtContactEmail.Properties.MaxLength = 50
        Me.txtContactEmail.Size = New System.Drawing.Size(126, 20)
        Me.txtContactEmail.TabIndex = 25
        '
        'LabelControl40
        '
        Me.LabelControl40.Location = New System.Drawing.Point(28, 184)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl40.TabIndex = 108
        Me.LabelControl40.Text = "Email"
        '
        'btnContact2Postcode
        '
        Me.btnContact2Postcode.Location = New System.Drawing.Point(576, 128)
        Me.btnContact2Postcode.Name = "btnContact2Postcode"
        Me.btnContact2Postcode.Size = New System.Drawing.Size(32, 21)
        Me.btnContact2Postcode.TabIndex = 29
        Me.btnContact2Postcode.Text = "..."
        '
        'txtContact2Addr
        '
        Me.txtContact2Addr.Location = New System.Drawing.Point(350, 60)
        Me.txtContact2Addr.MenuManager = Me.BarManager1
        Me.txtContact2Addr.Name = "txtContact2Addr"
        Me.txtContact2Addr.Properties.MaxLength = 250
        Me.txtContact2Addr.Size = New System.Drawing.Size(220, 89)
        Me.txtContact2Addr.TabIndex = 28
        '
        'txtContact2Telno2
        '
        Me.txtContact2Telno2.Location = New System.Drawing.Point(482, 155)
        Me.txtContact2Telno2.Name = "txtContact2Telno2"
        Me.txtContact2Telno2.Properties.MaxLength = 20
        Me.txtContact2Telno2.Size = New System.Drawing.Size(126, 20)
        Me.txtContact2Telno2.TabIndex = 31
        '
        'txtContactTelno2
        '
        Me.txtContactTelno2.Location = New System.Drawing.Point(192, 155)
        Me.txtContactTelno2.Name = "txtContactTelno2"
        Me.txtContactTelno2.Properties.MaxLength = 20
        Me.txtContactTelno2.Size = New System.Drawing.Size(126, 20)
        Me.txtContactTelno2.TabIndex = 24
        '
        'btnContactPostcode
        '
        Me.btnContactPostcode.Location = New System.Drawing.Point(287, 128)
        Me.btnContactPostcode.Name = "btnContactPostcode"
        Me.btnContactPostcode.Size = New System.Drawing.Size(32, 21)
        Me.btnContactPostcode.TabIndex = 22
        Me.btnContactPostcode.Text = "..."
        '
        'LabelControl39
        '
        Me.LabelControl39.Location = New System.Drawing.Point(16, 63)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl39.TabIndex = 37
        Me.LabelControl39.Text = "Address"
        '
        'txtContactAddr
        '
        Me.txtContactAddr.Location = New System.Drawing.Point(61, 60)
        Me.txtContactAddr.MenuManager = Me.BarManager1
        Me.txtContactAddr.Name = "txtContactAddr"
        Me.txtContactAddr.Properties.MaxLength = 250
        Me.txtContactAddr.Size = New System.Drawing.Size(220, 89)
        Me.txtContactAddr.TabIndex = 21
        '
        'LabelControl37
        '
        Me.LabelControl37.Location = New System.Drawing.Point(28, 37)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl37.TabIndex = 35
        Me.LabelControl37.Text = "Name"
        '
        'LabelControl36
        '
        Me.LabelControl36.Location = New System.Drawing.Point(61, 15)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(103, 13)
        Me.LabelControl36.TabIndex = 34
        Me.LabelControl36.Text = "Emergency Contact 1"
        '
        'txtContactTelno
        '
        Me.txtContactTelno.Location = New System.Drawing.Point(61, 155)
        Me.txtContactTelno.Name = "txtContactTelno"
        Me.txtContactTelno.Properties.MaxLength = 20
        Me.txtContactTelno.Size = New System.Drawing.Size(126, 20)
        Me.txtContactTelno.TabIndex = 23
        '
        'txtContact2Telno
        '
        Me.txtContact2Telno.Location = New System.Drawing.Point(350, 155)
        Me.txtContact2Telno.Name = "txtContact2Telno"
        Me.txtContact2Telno.Properties.MaxLength = 20
        Me.txtContact2Telno.Size = New System.Drawing.Size(126, 20)
        Me.txtContact2Telno.TabIndex = 30
        '
        'txtContact2Name
        '
        Me.txtContact2Name.Location = New System.Drawing.Point(350, 34)
        Me.txtContact2Name.Name = "txtContact2Name"
        Me.txtContact2Name.Properties.MaxLength = 50
        Me.txtContact2Name.Size = New System.Drawing.Size(258, 20)
        Me.txtContact2Name.TabIndex = 27
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(5, 158)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl6.TabIndex = 16
        Me.LabelControl6.Text = "Phone No."
        '
        'txtContactName
        '
        Me.txtContactName.Location = New System.Drawing.Point(61, 34)
        Me.txtContactName.Name = "txtContactName"
        Me.txtContactName.Properties.MaxLength = 50
        Me.txtContactName.Size = New System.Drawing.Size(258, 20)
        Me.txtContactName.TabIndex = 20
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(350, 15)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(103, 13)
        Me.LabelControl14.TabIndex = 13
        Me.LabelControl14.Tag = " Det"
        Me.LabelControl14.Text = "Emergency Contact 2"
        '
        'tabmisc
        '
        Me.tabmisc.Controls.Add(Me.chkAlert)
        Me.tabmisc.Controls.Add(Me.cmbCustRef)
        Me.tabmisc.Controls.Add(Me.btnClear)
        Me.tabmisc.Controls.Add(Me.LabelControl31)
        Me.tabmisc.Controls.Add(Me.btnRecommend)
        Me.tabmisc.Controls.Add(Me.txtRecommend)
        Me.tabmisc.Controls.Add(Me.chkHide)
        Me.tabmisc.Controls.Add(Me.chkNoPromotion)
        Me.tabmisc.Controls.Add(Me.txtCustRef)
        Me.tabmisc.Controls.Add(Me.LabelControl9)
        Me.tabmisc.Controls.Add(Me.txtDiscPercent)
        Me.tabmisc.Controls.Add(Me.LabelControl8)
        Me.tabmisc.Controls.Add(Me.txtWarning)
        Me.tabmisc.Controls.Add(Me.LabelControl7)
        Me.tabmisc.Name = "tabmisc"
        Me.tabmisc.Size = New System.Drawing.Size(705, 209)
        Me.tabmisc.Text = "Miscellaneous"
        '
        'chkAlert
        '
        Me.chkAlert.Location = New System.Drawing.Point(582, 19)
        Me.chkAlert.Name = "chkAlert"
        Me.chkAlert.Properties.Caption = "Alert"
        Me.chkAlert.Size = New System.Drawing.Size(59, 19)
        Me.chkAlert.TabIndex = 55
        Me.chkAlert.ToolTip = "When ticked warning message box appears when adding booking."
        '
        'cmbCustRef
        '
        Me.cmbCustRef.Location = New System.Drawing.Point(220, 44)
        Me.cmbCustRef.MenuManager = Me.BarManager1
        Me.cmbCustRef.Name = "cmbCustRef"
        Me.cmbCustRef.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCustRef.Properties.Items.AddRange(New Object() {"Do not show on invoice", "Show on invoice", "Prompt to show"})
        Me.cmbCustRef.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCustRef.Size = New System.Drawing.Size(135, 20)
        Me.cmbCustRef.TabIndex = 54
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(547, 144)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(72, 21)
        Me.btnClear.TabIndex = 49
        Me.btnClear.Text = "Clear"
        '
        'LabelControl31
        '
        Me.LabelControl31.Location = New System.Drawing.Point(448, 44)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(85, 13)
        Me.LabelControl31.TabIndex = 48
        Me.LabelControl31.Text = "Recommended By"
        '
        'btnRecommend
        '
        Me.btnRecommend.Location = New System.Drawing.Point(448, 144)
        Me.btnRecommend.Name = "btnRecommend"
        Me.btnRecommend.Size = New System.Drawing.Size(72, 21)
        Me.btnRecommend.TabIndex = 47
        Me.btnRecommend.Text = "Customer..."
        '
        'txtRecommend
        '
        Me.txtRecommend.Location = New System.Drawing.Point(448, 59)
        Me.txtRecommend.MenuManager = Me.BarManager1
        Me.txtRecommend.Name = "txtRecommend"
        Me.txtRecommend.Properties.ReadOnly = True
        Me.txtRecommend.Properties.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtRecommend.Properties.WordWrap = False
        Me.txtRecommend.Size = New System.Drawing.Size(171, 81)
        Me.txtRecommend.TabIndex = 46
        '
        'chkHide
        '
        Me.chkHide.Location = New System.Drawing.Point(67, 127)
        Me.chkHide.Name = "chkHide"
        Me.chkHide.Properties.Caption = "Hide (do not display in customer list)"
        Me.chkHide.Size = New System.Drawing.Size(225, 19)
        Me.chkHide.TabIndex = 44
        '
        'chkNoPromotion
        '
        Me.chkNoPromotion.Location = New System.Drawing.Point(67, 102)
        Me.chkNoPromotion.Name = "chkNoPromotion"
        Me.chkNoPromotion.Properties.Caption = "No promotional material to be sent"
        Me.chkNoPromotion.Size = New System.Drawing.Size(225, 19)
        Me.chkNoPromotion.TabIndex = 43
        '
        'txtCustRef
        '
        Me.txtCustRef.Location = New System.Drawing.Point(69, 44)
        Me.txtCustRef.Name = "txtCustRef"
        Me.txtCustRef.Properties.MaxLength = 20
        Me.txtCustRef.Size = New System.Drawing.Size(145, 20)
        Me.txtCustRef.TabIndex = 41
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(17, 47)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl9.TabIndex = 18
        Me.LabelControl9.Text = "Your Ref."
        '
        'txtDiscPercent
        '
        Me.txtDiscPercent.Location = New System.Drawing.Point(69, 70)
        Me.txtDiscPercent.Name = "txtDiscPercent"
        Me.txtDiscPercent.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDiscPercent.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtDiscPercent.Properties.Mask.EditMask = "n3"
        Me.txtDiscPercent.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDiscPercent.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtDiscPercent.Size = New System.Drawing.Size(71, 20)
        Me.txtDiscPercent.TabIndex = 42
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(8, 73)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(55, 13)
        Me.LabelControl8.TabIndex = 16
        Me.LabelControl8.Text = "Discount %"
        '
        'txtWarning
        '
        Me.txtWarning.Location = New System.Drawing.Point(69, 18)
        Me.txtWarning.Name = "txtWarning"
        Me.txtWarning.Properties.MaxLength = 255
        Me.txtWarning.Size = New System.Drawing.Size(498, 20)
        Me.txtWarning.TabIndex = 40
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(23, 21)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl7.TabIndex = 14
        Me.LabelControl7.Text = "Warning"
        '
        'tabnotes
        '
        Me.tabnotes.Controls.Add(Me.txtNotes)
        Me.tabnotes.Name = "tabnotes"
        Me.tabnotes.Size = New System.Drawing.Size(705, 209)
        Me.tabnotes.Text = "Notes"
        '
        'txtNotes
        '
        Me.txtNotes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNotes.Location = New System.Drawing.Point(3, 3)
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(699, 203)
        Me.txtNotes.TabIndex = 0
        '
        'tabpets
        '
        Me.tabpets.Controls.Add(Me.PanelControl2)
        Me.tabpets.Name = "tabpets"
        Me.tabpets.Size = New System.Drawing.Size(705, 209)
        Me.tabpets.Text = "Pets"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.gcPets)
        Me.PanelControl2.Controls.Add(Me.StandaloneBarDockControl1)
        Me.PanelControl2.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(699, 203)
        Me.PanelControl2.TabIndex = 0
        '
        'gcPets
        '
        Me.gcPets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcPets.Location = New System.Drawing.Point(2, 32)
        Me.gcPets.MainView = Me.viewPets
        Me.gcPets.Name = "gcPets"
        Me.gcPets.Size = New System.Drawing.Size(695, 169)
        Me.gcPets.TabIndex = 4
        Me.gcPets.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewPets})
        '
        'viewPets
        '
        Me.viewPets.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn23})
        Me.viewPets.GridControl = Me.gcPets
        Me.viewPets.Name = "viewPets"
        Me.viewPets.OptionsBehavior.Editable = False
        Me.viewPets.OptionsCustomization.AllowFilter = False
        Me.viewPets.OptionsCustomization.AllowQuickHideColumns = False
        Me.viewPets.OptionsMenu.EnableColumnMenu = False
        Me.viewPets.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewPets.OptionsView.ColumnAutoWidth = False
        Me.viewPets.OptionsView.ShowGroupPanel = False
        Me.viewPets.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Pet ID"
        Me.GridColumn1.FieldName = "pet_no"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Name"
        Me.GridColumn2.FieldName = "pet_name"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Animal"
        Me.GridColumn3.FieldName = "spec_desc"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Breed"
        Me.GridColumn4.FieldName = "breed_desc"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Warnings"
        Me.GridColumn5.FieldName = "pet_warning"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 4
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "pet_deceased"
        Me.GridColumn23.FieldName = "pet_deceased"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.ShowInCustomizationForm = False
        '
        'tabdocuments
        '
        Me.tabdocuments.Controls.Add(Me.PanelControl6)
        Me.tabdocuments.Name = "tabdocuments"
        Me.tabdocuments.Size = New System.Drawing.Size(705, 209)
        Me.tabdocuments.Text = "Documents"
        '
        'PanelControl6
        '
        Me.PanelControl6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl6.Controls.Add(Me.gcDocs)
        Me.PanelControl6.Controls.Add(Me.StandaloneBarDockControl5)
        Me.PanelControl6.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(699, 203)
        Me.PanelControl6.TabIndex = 2
        '
        'gcDocs
        '
        Me.gcDocs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcDocs.Location = New System.Drawing.Point(2, 32)
        Me.gcDocs.MainView = Me.viewDocs
        Me.gcDocs.Name = "gcDocs"
        Me.gcDocs.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemMemoExEdit1, Me.editBrowseDocs, Me.editViewDoc})
        Me.gcDocs.Size = New System.Drawing.Size(695, 169)
        Me.gcDocs.TabIndex = 0
        Me.gcDocs.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewDocs})
        '
        'viewDocs
        '
        Me.viewDocs.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn25, Me.GridColumn24, Me.GridColumn29})
        Me.viewDocs.GridControl = Me.gcDocs
        Me.viewDocs.Name = "viewDocs"
        Me.viewDocs.OptionsCustomization.AllowFilter = False
        Me.viewDocs.OptionsCustomization.AllowQuickHideColumns = False
        Me.viewDocs.OptionsMenu.EnableColumnMenu = False
        Me.viewDocs.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewDocs.OptionsView.ColumnAutoWidth = False
        Me.viewDocs.OptionsView.ShowGroupPanel = False
        Me.viewDocs.OptionsView.ShowIndicator = False
        Me.viewDocs.PreviewFieldName = "pm_medic_notes"
        Me.viewDocs.PreviewLineCount = 2
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "Description"
        Me.GridColumn25.FieldName = "cd_desc"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 0
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "File Name"
        Me.GridColumn24.ColumnEdit = Me.editBrowseDocs
        Me.GridColumn24.FieldName = "cd_path"
        Me.GridColumn24.MinWidth = 200
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 1
        Me.GridColumn24.Width = 200
        '
        'editBrowseDocs
        '
        Me.editBrowseDocs.AutoHeight = False
        Me.editBrowseDocs.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Browse...", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.editBrowseDocs.Name = "editBrowseDocs"
        '
        'GridColumn29
        '
        Me.GridColumn29.ColumnEdit = Me.editViewDoc
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 2
        '
        'editViewDoc
        '
        Me.editViewDoc.AutoHeight = False
        Me.editViewDoc.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "View...", -1, True, True, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.editViewDoc.Name = "editViewDoc"
        Me.editViewDoc.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.DisplayValueChecked = "Y"
        Me.RepositoryItemCheckEdit1.DisplayValueUnchecked = "N"
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        Me.RepositoryItemCheckEdit1.ValueChecked = "Y"
        Me.RepositoryItemCheckEdit1.ValueUnchecked = "N"
        '
        'RepositoryItemMemoExEdit1
        '
        Me.RepositoryItemMemoExEdit1.AutoHeight = False
        Me.RepositoryItemMemoExEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        '
        'tabcustom
        '
        Me.tabcustom.Controls.Add(Me.dtpCustom2)
        Me.tabcustom.Controls.Add(Me.dtpCustom3)
        Me.tabcustom.Controls.Add(Me.dtpCustom4)
        Me.tabcustom.Controls.Add(Me.dtpCustom5)
        Me.tabcustom.Controls.Add(Me.dtpCustom6)
        Me.tabcustom.Controls.Add(Me.dtpCustom7)
        Me.tabcustom.Controls.Add(Me.dtpCustom8)
        Me.tabcustom.Controls.Add(Me.dtpCustom9)
        Me.tabcustom.Controls.Add(Me.dtpCustom1)
        Me.tabcustom.Controls.Add(Me.chkCustom9)
        Me.tabcustom.Controls.Add(Me.chkCustom8)
        Me.tabcustom.Controls.Add(Me.chkCustom7)
        Me.tabcustom.Controls.Add(Me.chkCustom6)
        Me.tabcustom.Controls.Add(Me.chkCustom5)
        Me.tabcustom.Controls.Add(Me.chkCustom4)
        Me.tabcustom.Controls.Add(Me.chkCustom3)
        Me.tabcustom.Controls.Add(Me.chkCustom2)
        Me.tabcustom.Controls.Add(Me.chkCustom1)
        Me.tabcustom.Controls.Add(Me.lblCustom9)
        Me.tabcustom.Controls.Add(Me.txtCustom9)
        Me.tabcustom.Controls.Add(Me.lblCustom8)
        Me.tabcustom.Controls.Add(Me.txtCustom8)
        Me.tabcustom.Controls.Add(Me.lblCustom7)
        Me.tabcustom.Controls.Add(Me.txtCustom7)
        Me.tabcustom.Controls.Add(Me.lblCustom6)
        Me.tabcustom.Controls.Add(Me.txtCustom6)
        Me.tabcustom.Controls.Add(Me.lblCustom5)
        Me.tabcustom.Controls.Add(Me.txtCustom5)
        Me.tabcustom.Controls.Add(Me.lblCustom4)
        Me.tabcustom.Controls.Add(Me.txtCustom4)
        Me.tabcustom.Controls.Add(Me.LabelControl38)
        Me.tabcustom.Controls.Add(Me.lblCustom3)
        Me.tabcustom.Controls.Add(Me.txtCustom3)
        Me.tabcustom.Controls.Add(Me.lblCustom2)
        Me.tabcustom.Controls.Add(Me.txtCustom2)
        Me.tabcustom.Controls.Add(Me.lblCustom1)
        Me.tabcustom.Controls.Add(Me.txtCustom1)
        Me.tabcustom.Name = "tabcustom"
        Me.tabcustom.Size = New System.Drawing.Size(705, 209)
        Me.tabcustom.Text = "Custom"
        '
        'dtpCustom2
        '
        Me.dtpCustom2.EditValue = New Date(CType(0, Long))
        Me.dtpCustom2.Enabled = False
        Me.dtpCustom2.Location = New System.Drawing.Point(396, 27)
        Me.dtpCustom2.Name = "dtpCustom2"
        Me.dtpCustom2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCustom2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCustom2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCustom2.Size = New System.Drawing.Size(115, 20)
        Me.dtpCustom2.TabIndex = 99
        '
        'dtpCustom3
        '
        Me.dtpCustom3.EditValue = New Date(CType(0, Long))
        Me.dtpCustom3.Enabled = False
        Me.dtpCustom3.Location = New System.Drawing.Point(396, 47)
        Me.dtpCustom3.Name = "dtpCustom3"
        Me.dtpCustom3.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCustom3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCustom3.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCustom3.Size = New System.Drawing.Size(115, 20)
        Me.dtpCustom3.TabIndex = 98
        '
        'dtpCustom4
        '
        Me.dtpCustom4.EditValue = New Date(CType(0, Long))
        Me.dtpCustom4.Enabled = False
        Me.dtpCustom4.Location = New System.Drawing.Point(396, 67)
        Me.dtpCustom4.Name = "dtpCustom4"
        Me.dtpCustom4.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCustom4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCustom4.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCustom4.Size = New System.Drawing.Size(115, 20)
        Me.dtpCustom4.TabIndex = 97
        '
        'dtpCustom5
        '
        Me.dtpCustom5.EditValue = New Date(CType(0, Long))
        Me.dtpCustom5.Enabled = False
        Me.dtpCustom5.Location = New System.Drawing.Point(396, 87)
        Me.dtpCustom5.Name = "dtpCustom5"
        Me.dtpCustom5.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCustom5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCustom5.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCustom5.Size = New System.Drawing.Size(115, 20)
        Me.dtpCustom5.TabIndex = 96
        '
        'dtpCustom6
        '
        Me.dtpCustom6.EditValue = New Date(CType(0, Long))
        Me.dtpCustom6.Enabled = False
        Me.dtpCustom6.Location = New System.Drawing.Point(396, 107)
        Me.dtpCustom6.Name = "dtpCustom6"
        Me.dtpCustom6.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCustom6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCustom6.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCustom6.Size = New System.Drawing.Size(115, 20)
        Me.dtpCustom6.TabIndex = 95
        '
        'dtpCustom7
        '
        Me.dtpCustom7.EditValue = New Date(CType(0, Long))
        Me.dtpCustom7.Enabled = False
        Me.dtpCustom7.Location = New System.Drawing.Point(396, 127)
        Me.dtpCustom7.Name = "dtpCustom7"
        Me.dtpCustom7.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCustom7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCustom7.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCustom7.Size = New System.Drawing.Size(115, 20)
        Me.dtpCustom7.TabIndex = 94
        '
        'dtpCustom8
        '
        Me.dtpCustom8.EditValue = New Date(CType(0, Long))
        Me.dtpCustom8.Enabled = False
        Me.dtpCustom8.Location = New System.Drawing.Point(396, 147)
        Me.dtpCustom8.Name = "dtpCustom8"
        Me.dtpCustom8.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCustom8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCustom8.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCustom8.Size = New System.Drawing.Size(115, 20)
        Me.dtpCustom8.TabIndex = 93
        '
        'dtpCustom9
        '
        Me.dtpCustom9.EditValue = New Date(CType(0, Long))
        Me.dtpCustom9.Enabled = False
        Me.dtpCustom9.Location = New System.Drawing.Point(396, 167)
        Me.dtpCustom9.Name = "dtpCustom9"
        Me.dtpCustom9.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCustom9.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCustom9.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCustom9.Size = New System.Drawing.Size(115, 20)
        Me.dtpCustom9.TabIndex = 92
        '
        'dtpCustom1
        '
        Me.dtpCustom1.EditValue = New Date(CType(0, Long))
        Me.dtpCustom1.Enabled = False
        Me.dtpCustom1.Location = New System.Drawing.Point(396, 7)
        Me.dtpCustom1.Name = "dtpCustom1"
        Me.dtpCustom1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCustom1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCustom1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCustom1.Size = New System.Drawing.Size(115, 20)
        Me.dtpCustom1.TabIndex = 91
        '
        'chkCustom9
        '
        Me.chkCustom9.Enabled = False
        Me.chkCustom9.Location = New System.Drawing.Point(366, 168)
        Me.chkCustom9.MenuManager = Me.BarManager1
        Me.chkCustom9.Name = "chkCustom9"
        Me.chkCustom9.Properties.Caption = ""
        Me.chkCustom9.Size = New System.Drawing.Size(24, 19)
        Me.chkCustom9.TabIndex = 27
        '
        'chkCustom8
        '
        Me.chkCustom8.Enabled = False
        Me.chkCustom8.Location = New System.Drawing.Point(366, 148)
        Me.chkCustom8.MenuManager = Me.BarManager1
        Me.chkCustom8.Name = "chkCustom8"
        Me.chkCustom8.Properties.Caption = ""
        Me.chkCustom8.Size = New System.Drawing.Size(24, 19)
        Me.chkCustom8.TabIndex = 26
        '
        'chkCustom7
        '
        Me.chkCustom7.Enabled = False
        Me.chkCustom7.Location = New System.Drawing.Point(366, 128)
        Me.chkCustom7.MenuManager = Me.BarManager1
        Me.chkCustom7.Name = "chkCustom7"
        Me.chkCustom7.Properties.Caption = ""
        Me.chkCustom7.Size = New System.Drawing.Size(24, 19)
        Me.chkCustom7.TabIndex = 25
        '
        'chkCustom6
        '
        Me.chkCustom6.Enabled = False
        Me.chkCustom6.Location = New System.Drawing.Point(366, 108)
        Me.chkCustom6.MenuManager = Me.BarManager1
        Me.chkCustom6.Name = "chkCustom6"
        Me.chkCustom6.Properties.Caption = ""
        Me.chkCustom6.Size = New System.Drawing.Size(24, 19)
        Me.chkCustom6.TabIndex = 24
        '
        'chkCustom5
        '
        Me.chkCustom5.Enabled = False
        Me.chkCustom5.Location = New System.Drawing.Point(366, 88)
        Me.chkCustom5.MenuManager = Me.BarManager1
        Me.chkCustom5.Name = "chkCustom5"
        Me.chkCustom5.Properties.Caption = ""
        Me.chkCustom5.Size = New System.Drawing.Size(24, 19)
        Me.chkCustom5.TabIndex = 23
        '
        'chkCustom4
        '
        Me.chkCustom4.Enabled = False
        Me.chkCustom4.Location = New System.Drawing.Point(366, 68)
        Me.chkCustom4.MenuManager = Me.BarManager1
        Me.chkCustom4.Name = "chkCustom4"
        Me.chkCustom4.Properties.Caption = ""
        Me.chkCustom4.Size = New System.Drawing.Size(24, 19)
        Me.chkCustom4.TabIndex = 22
        '
        'chkCustom3
        '
        Me.chkCustom3.Enabled = False
        Me.chkCustom3.Location = New System.Drawing.Point(366, 48)
        Me.chkCustom3.MenuManager = Me.BarManager1
        Me.chkCustom3.Name = "chkCustom3"
        Me.chkCustom3.Properties.Caption = ""
        Me.chkCustom3.Size = New System.Drawing.Size(24, 19)
        Me.chkCustom3.TabIndex = 21
        '
        'chkCustom2
        '
        Me.chkCustom2.Enabled = False
        Me.chkCustom2.Location = New System.Drawing.Point(366, 28)
        Me.chkCustom2.MenuManager = Me.BarManager1
        Me.chkCustom2.Name = "chkCustom2"
        Me.chkCustom2.Properties.Caption = ""
        Me.chkCustom2.Size = New System.Drawing.Size(24, 19)
        Me.chkCustom2.TabIndex = 20
        '
        'chkCustom1
        '
        Me.chkCustom1.Enabled = False
        Me.chkCustom1.Location = New System.Drawing.Point(366, 8)
        Me.chkCustom1.MenuManager = Me.BarManager1
        Me.chkCustom1.Name = "chkCustom1"
        Me.chkCustom1.Properties.Caption = ""
        Me.chkCustom1.Size = New System.Drawing.Size(24, 19)
        Me.chkCustom1.TabIndex = 19
        '
        'lblCustom9
        '
        Me.lblCustom9.Appearance.Options.UseTextOptions = True
        Me.lblCustom9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCustom9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCustom9.Enabled = False
        Me.lblCustom9.Location = New System.Drawing.Point(3, 170)
        Me.lblCustom9.Name = "lblCustom9"
        Me.lblCustom9.Size = New System.Drawing.Size(157, 13)
        Me.lblCustom9.TabIndex = 18
        Me.lblCustom9.Text = "Custom Field 9"
        '
        'txtCustom9
        '
        Me.txtCustom9.Enabled = False
        Me.txtCustom9.Location = New System.Drawing.Point(166, 167)
        Me.txtCustom9.MenuManager = Me.BarManager1
        Me.txtCustom9.Name = "txtCustom9"
        Me.txtCustom9.Properties.MaxLength = 100
        Me.txtCustom9.Size = New System.Drawing.Size(182, 20)
        Me.txtCustom9.TabIndex = 17
        '
        'lblCustom8
        '
        Me.lblCustom8.Appearance.Options.UseTextOptions = True
        Me.lblCustom8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCustom8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCustom8.Enabled = False
        Me.lblCustom8.Location = New System.Drawing.Point(3, 150)
        Me.lblCustom8.Name = "lblCustom8"
        Me.lblCustom8.Size = New System.Drawing.Size(157, 13)
        Me.lblCustom8.TabIndex = 16
        Me.lblCustom8.Text = "Custom Field 8"
        '
        'txtCustom8
        '
        Me.txtCustom8.Enabled = False
        Me.txtCustom8.Location = New System.Drawing.Point(166, 147)
        Me.txtCustom8.MenuManager = Me.BarManager1
        Me.txtCustom8.Name = "txtCustom8"
        Me.txtCustom8.Properties.MaxLength = 100
        Me.txtCustom8.Size = New System.Drawing.Size(182, 20)
        Me.txtCustom8.TabIndex = 15
        '
        'lblCustom7
        '
        Me.lblCustom7.Appearance.Options.UseTextOptions = True
        Me.lblCustom7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCustom7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCustom7.Enabled = False
        Me.lblCustom7.Location = New System.Drawing.Point(3, 130)
        Me.lblCustom7.Name = "lblCustom7"
        Me.lblCustom7.Size = New System.Drawing.Size(157, 13)
        Me.lblCustom7.TabIndex = 14
        Me.lblCustom7.Text = "Custom Field 7"
        '
        'txtCustom7
        '
        Me.txtCustom7.Enabled = False
        Me.txtCustom7.Location = New System.Drawing.Point(166, 127)
        Me.txtCustom7.MenuManager = Me.BarManager1
        Me.txtCustom7.Name = "txtCustom7"
        Me.txtCustom7.Properties.MaxLength = 100
        Me.txtCustom7.Size = New System.Drawing.Size(182, 20)
        Me.txtCustom7.TabIndex = 13
        '
        'lblCustom6
        '
        Me.lblCustom6.Appearance.Options.UseTextOptions = True
        Me.lblCustom6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCustom6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCustom6.Enabled = False
        Me.lblCustom6.Location = New System.Drawing.Point(3, 110)
        Me.lblCustom6.Name = "lblCustom6"
        Me.lblCustom6.Size = New System.Drawing.Size(157, 13)
        Me.lblCustom6.TabIndex = 12
        Me.lblCustom6.Text = "Custom Field 6"
        '
        'txtCustom6
        '
        Me.txtCustom6.Enabled = False
        Me.txtCustom6.Location = New System.Drawing.Point(166, 107)
        Me.txtCustom6.MenuManager = Me.BarManager1
        Me.txtCustom6.Name = "txtCustom6"
        Me.txtCustom6.Properties.MaxLength = 100
        Me.txtCustom6.Size = New System.Drawing.Size(182, 20)
        Me.txtCustom6.TabIndex = 11
        '
        'lblCustom5
        '
        Me.lblCustom5.Appearance.Options.UseTextOptions = True
        Me.lblCustom5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCustom5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCustom5.Enabled = False
        Me.lblCustom5.Location = New System.Drawing.Point(3, 90)
        Me.lblCustom5.Name = "lblCustom5"
        Me.lblCustom5.Size = New System.Drawing.Size(157, 13)
        Me.lblCustom5.TabIndex = 10
        Me.lblCustom5.Text = "Custom Field 5"
        '
        'txtCustom5
        '
        Me.txtCustom5.Enabled = False
        Me.txtCustom5.Location = New System.Drawing.Point(166, 87)
        Me.txtCustom5.MenuManager = Me.BarManager1
        Me.txtCustom5.Name = "txtCustom5"
        Me.txtCustom5.Properties.MaxLength = 100
        Me.txtCustom5.Size = New System.Drawing.Size(182, 20)
        Me.txtCustom5.TabIndex = 9
        '
        'lblCustom4
        '
        Me.lblCustom4.Appearance.Options.UseTextOptions = True
        Me.lblCustom4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCustom4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCustom4.Enabled = False
        Me.lblCustom4.Location = New System.Drawing.Point(3, 70)
        Me.lblCustom4.Name = "lblCustom4"
        Me.lblCustom4.Size = New System.Drawing.Size(157, 13)
        Me.lblCustom4.TabIndex = 8
        Me.lblCustom4.Text = "Custom Field 4"
        '
        'txtCustom4
        '
        Me.txtCustom4.Enabled = False
        Me.txtCustom4.Location = New System.Drawing.Point(166, 67)
        Me.txtCustom4.MenuManager = Me.BarManager1
        Me.txtCustom4.Name = "txtCustom4"
        Me.txtCustom4.Properties.MaxLength = 100
        Me.txtCustom4.Size = New System.Drawing.Size(182, 20)
        Me.txtCustom4.TabIndex = 7
        '
        'LabelControl38
        '
        Me.LabelControl38.Location = New System.Drawing.Point(166, 193)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(184, 13)
        Me.LabelControl38.TabIndex = 6
        Me.LabelControl38.Text = "Configure custom fields in Preferences"
        '
        'lblCustom3
        '
        Me.lblCustom3.Appearance.Options.UseTextOptions = True
        Me.lblCustom3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCustom3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCustom3.Enabled = False
        Me.lblCustom3.Location = New System.Drawing.Point(3, 50)
        Me.lblCustom3.Name = "lblCustom3"
        Me.lblCustom3.Size = New System.Drawing.Size(157, 13)
        Me.lblCustom3.TabIndex = 5
        Me.lblCustom3.Text = "Custom Field 3"
        '
        'txtCustom3
        '
        Me.txtCustom3.Enabled = False
        Me.txtCustom3.Location = New System.Drawing.Point(166, 47)
        Me.txtCustom3.MenuManager = Me.BarManager1
        Me.txtCustom3.Name = "txtCustom3"
        Me.txtCustom3.Properties.MaxLength = 100
        Me.txtCustom3.Size = New System.Drawing.Size(182, 20)
        Me.txtCustom3.TabIndex = 4
        '
        'lblCustom2
        '
        Me.lblCustom2.Appearance.Options.UseTextOptions = True
        Me.lblCustom2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCustom2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCustom2.Enabled = False
        Me.lblCustom2.Location = New System.Drawing.Point(3, 30)
        Me.lblCustom2.Name = "lblCustom2"
        Me.lblCustom2.Size = New System.Drawing.Size(157, 13)
        Me.lblCustom2.TabIndex = 3
        Me.lblCustom2.Text = "Custom Field 2"
        '
        'txtCustom2
        '
        Me.txtCustom2.Enabled = False
        Me.txtCustom2.Location = New System.Drawing.Point(166, 27)
        Me.txtCustom2.MenuManager = Me.BarManager1
        Me.txtCustom2.Name = "txtCustom2"
        Me.txtCustom2.Properties.MaxLength = 100
        Me.txtCustom2.Size = New System.Drawing.Size(182, 20)
        Me.txtCustom2.TabIndex = 2
        '
        'lblCustom1
        '
        Me.lblCustom1.Appearance.Options.UseTextOptions = True
        Me.lblCustom1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCustom1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCustom1.Enabled = False
        Me.lblCustom1.Location = New System.Drawing.Point(3, 10)
        Me.lblCustom1.Name = "lblCustom1"
        Me.lblCustom1.Size = New System.Drawing.Size(157, 13)
        Me.lblCustom1.TabIndex = 1
        Me.lblCustom1.Text = "Custom Field 1"
        '
        'txtCustom1
        '
        Me.txtCustom1.Enabled = False
        Me.txtCustom1.Location = New System.Drawing.Point(166, 7)
        Me.txtCustom1.MenuManager = Me.BarManager1
        Me.txtCustom1.Name = "txtCustom1"
        Me.txtCustom1.Properties.MaxLength = 100
        Me.txtCustom1.Size = New System.Drawing.Size(182, 20)
        Me.txtCustom1.TabIndex = 0
        '
        'tabadhocs
        '
        Me.tabadhocs.Controls.Add(Me.PanelControl4)
        Me.tabadhocs.Name = "tabadhocs"
        Me.tabadhocs.Size = New System.Drawing.Size(705, 209)
        Me.tabadhocs.Text = "Adhocs"
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Controls.Add(Me.gcAdhocs)
        Me.PanelControl4.Controls.Add(Me.StandaloneBarDockControl3)
        Me.PanelControl4.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(699, 203)
        Me.PanelControl4.TabIndex = 0
        '
        'gcAdhocs
        '
        Me.gcAdhocs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcAdhocs.Location = New System.Drawing.Point(2, 32)
        Me.gcAdhocs.MainView = Me.viewAdhocs
        Me.gcAdhocs.Name = "gcAdhocs"
        Me.gcAdhocs.Size = New System.Drawing.Size(695, 169)
        Me.gcAdhocs.TabIndex = 4
        Me.gcAdhocs.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewAdhocs})
        '
        'viewAdhocs
        '
        Me.viewAdhocs.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16})
        Me.viewAdhocs.GridControl = Me.gcAdhocs
        Me.viewAdhocs.Name = "viewAdhocs"
        Me.viewAdhocs.OptionsBehavior.Editable = False
        Me.viewAdhocs.OptionsCustomization.AllowFilter = False
        Me.viewAdhocs.OptionsCustomization.AllowQuickHideColumns = False
        Me.viewAdhocs.OptionsMenu.EnableColumnMenu = False
        Me.viewAdhocs.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewAdhocs.OptionsView.ColumnAutoWidth = False
        Me.viewAdhocs.OptionsView.ShowGroupPanel = False
        Me.viewAdhocs.OptionsView.ShowIndicator = False
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Invoice No."
        Me.GridColumn12.FieldName = "bk_inv_no"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 0
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Invoice Date"
        Me.GridColumn13.FieldName = "bk_inv_date"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 1
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Total"
        Me.GridColumn14.DisplayFormat.FormatString = "c"
        Me.GridColumn14.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn14.FieldName = "bk_gross_amt"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 2
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Paid"
        Me.GridColumn15.DisplayFormat.FormatString = "c"
        Me.GridColumn15.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn15.FieldName = "bk_amt_paid"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 3
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Unpaid"
        Me.GridColumn16.DisplayFormat.FormatString = "c"
        Me.GridColumn16.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn16.FieldName = "bk_amt_outstanding"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 4
        '
        'tabpayments
        '
        Me.tabpayments.Controls.Add(Me.PanelControl5)
        Me.tabpayments.Name = "tabpayments"
        Me.tabpayments.Size = New System.Drawing.Size(705, 209)
        Me.tabpayments.Text = "Payments"
        '
        'PanelControl5
        '
        Me.PanelControl5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl5.Controls.Add(Me.gcPayments)
        Me.PanelControl5.Controls.Add(Me.StandaloneBarDockControl4)
        Me.PanelControl5.Location = New System.Drawing.Point(3, 3)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(699, 203)
        Me.PanelControl5.TabIndex = 0
        '
        'gcPayments
        '
        Me.gcPayments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcPayments.Location = New System.Drawing.Point(2, 32)
        Me.gcPayments.MainView = Me.viewPayments
        Me.gcPayments.Name = "gcPayments"
        Me.gcPayments.Size = New System.Drawing.Size(695, 169)
        Me.gcPayments.TabIndex = 4
        Me.gcPayments.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewPayments})
        '
        'viewPayments
        '
        Me.viewPayments.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22})
        Me.viewPayments.GridControl = Me.gcPayments
        Me.viewPayments.Name = "viewPayments"
        Me.viewPayments.OptionsBehavior.Editable = False
        Me.viewPayments.OptionsCustomization.AllowFilter = False
        Me.viewPayments.OptionsCustomization.AllowGroup = False
        Me.viewPayments.OptionsCustomization.AllowQuickHideColumns = False
        Me.viewPayments.OptionsMenu.EnableColumnMenu = False
        Me.viewPayments.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewPayments.OptionsView.ColumnAutoWidth = False
        Me.viewPayments.OptionsView.ShowGroupPanel = False
        Me.viewPayments.OptionsView.ShowIndicator = False
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Pay ID"
        Me.GridColumn17.FieldName = "pay_no"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 0
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Bk ID"
        Me.GridColumn18.FieldName = "pay_bk_no"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 1
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Pay Date"
        Me.GridColumn19.FieldName = "pay_date"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 2
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Pay Type"
        Me.GridColumn20.FieldName = "pay_type"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 3
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Amount"
        Me.GridColumn21.DisplayFormat.FormatString = "c"
        Me.GridColumn21.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn21.FieldName = "pay_amount"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 4
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Reference"
        Me.GridColumn22.FieldName = "pey_ref"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 5
        '
        'tabsummary
        '
        Me.tabsummary.Controls.Add(Me.LabelControl27)
        Me.tabsummary.Controls.Add(Me.LabelControl26)
        Me.tabsummary.Controls.Add(Me.LabelControl25)
        Me.tabsummary.Controls.Add(Me.LabelControl24)
        Me.tabsummary.Controls.Add(Me.LabelControl23)
        Me.tabsummary.Controls.Add(Me.LabelControl22)
        Me.tabsummary.Controls.Add(Me.LabelControl21)
        Me.tabsummary.Controls.Add(Me.LabelControl20)
        Me.tabsummary.Controls.Add(Me.LabelControl19)
        Me.tabsummary.Controls.Add(Me.lblAdhocsCount)
        Me.tabsummary.Controls.Add(Me.lblTotalCount)
        Me.tabsummary.Controls.Add(Me.lblNoshowCount)
        Me.tabsummary.Controls.Add(Me.lblCancelledCount)
        Me.tabsummary.Controls.Add(Me.lblPastCount)
        Me.tabsummary.Controls.Add(Me.lblFutureCount)
        Me.tabsummary.Controls.Add(Me.lblAdhocsAmount)
        Me.tabsummary.Controls.Add(Me.lblTotalAmount)
        Me.tabsummary.Controls.Add(Me.lblNoshowAmount)
        Me.tabsummary.Controls.Add(Me.lblCancelledAmount)
        Me.tabsummary.Controls.Add(Me.lblPastAmount)
        Me.tabsummary.Controls.Add(Me.lblFutureAmount)
        Me.tabsummary.Controls.Add(Me.lblAdhocsUnpaid)
        Me.tabsummary.Controls.Add(Me.lblTotalUnpaid)
        Me.tabsummary.Controls.Add(Me.lblNoshowUnpaid)
        Me.tabsummary.Controls.Add(Me.lblCancelledUnpaid)
        Me.tabsummary.Controls.Add(Me.lblPastUnpaid)
        Me.tabsummary.Controls.Add(Me.lblFutureUnpaid)
        Me.tabsummary.Name = "tabsummary"
        Me.tabsummary.Size = New System.Drawing.Size(705, 209)
        Me.tabsummary.Text = "Summary"
        '
        'LabelControl27
        '
        Me.LabelControl27.Location = New System.Drawing.Point(456, 13)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl27.TabIndex = 40
        Me.LabelControl27.Text = "Unpaid"
        '
        'LabelControl26
        '
        Me.LabelControl26.Location = New System.Drawing.Point(347, 13)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl26.TabIndex = 39
        Me.LabelControl26.Text = "Amount"
        '
        'LabelControl25
        '
        Me.LabelControl25.Location = New System.Drawing.Point(209, 13)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl25.TabIndex = 38
        Me.LabelControl25.Text = "Count"
        '
        'LabelControl24
        '
        Me.LabelControl24.Location = New System.Drawing.Point(91, 35)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl24.TabIndex = 37
        Me.LabelControl24.Text = "Future bookings"
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(108, 54)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl23.TabIndex = 36
        Me.LabelControl23.Text = "Past/current"
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(122, 73)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl22.TabIndex = 35
        Me.LabelControl22.Text = "Cancelled"
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(126, 92)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl21.TabIndex = 34
        Me.LabelControl21.Text = "No-show"
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(136, 111)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(32, 13)
        Me.LabelControl20.TabIndex = 33
        Me.LabelControl20.Text = "TOTAL"
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(133, 130)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl19.TabIndex = 32
        Me.LabelControl19.Text = "Adhocs"
        '
        'lblAdhocsCount
        '
        Me.lblAdhocsCount.Location = New System.Drawing.Point(174, 127)
        Me.lblAdhocsCount.Name = "lblAdhocsCount"
        Me.lblAdhocsCount.Properties.Appearance.Options.UseTextOptions = True
        Me.lblAdhocsCount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblAdhocsCount.Properties.ReadOnly = True
        Me.lblAdhocsCount.Size = New System.Drawing.Size(102, 20)
        Me.lblAdhocsCount.TabIndex = 65
        '
        'lblTotalCount
        '
        Me.lblTotalCount.Location = New System.Drawing.Point(174, 108)
        Me.lblTotalCount.Name = "lblTotalCount"
        Me.lblTotalCount.Properties.Appearance.Options.UseTextOptions = True
        Me.lblTotalCount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTotalCount.Properties.ReadOnly = True
        Me.lblTotalCount.Size = New System.Drawing.Size(102, 20)
        Me.lblTotalCount.TabIndex = 62
        '
        'lblNoshowCount
        '
        Me.lblNoshowCount.Location = New System.Drawing.Point(174, 89)
        Me.lblNoshowCount.Name = "lblNoshowCount"
        Me.lblNoshowCount.Properties.Appearance.Options.UseTextOptions = True
        Me.lblNoshowCount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblNoshowCount.Properties.ReadOnly = True
        Me.lblNoshowCount.Size = New System.Drawing.Size(102, 20)
        Me.lblNoshowCount.TabIndex = 59
        '
        'lblCancelledCount
        '
        Me.lblCancelledCount.Location = New System.Drawing.Point(174, 70)
        Me.lblCancelledCount.Name = "lblCancelledCount"
        Me.lblCancelledCount.Properties.Appearance.Options.UseTextOptions = True
        Me.lblCancelledCount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblCancelledCount.Properties.ReadOnly = True
        Me.lblCancelledCount.Size = New System.Drawing.Size(102, 20)
        Me.lblCancelledCount.TabIndex = 56
        '
        'lblPastCount
        '
        Me.lblPastCount.Location = New System.Drawing.Point(174, 51)
        Me.lblPastCount.Name = "lblPastCount"
        Me.lblPastCount.Properties.Appearance.Options.UseTextOptions = True
        Me.lblPastCount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblPastCount.Properties.ReadOnly = True
        Me.lblPastCount.Size = New System.Drawing.Size(102, 20)
        Me.lblPastCount.TabIndex = 53
        '
        'lblFutureCount
        '
        Me.lblFutureCount.Location = New System.Drawing.Point(174, 32)
        Me.lblFutureCount.Name = "lblFutureCount"
        Me.lblFutureCount.Properties.Appearance.Options.UseTextOptions = True
        Me.lblFutureCount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblFutureCount.Properties.ReadOnly = True
        Me.lblFutureCount.Size = New System.Drawing.Size(102, 20)
        Me.lblFutureCount.TabIndex = 50
        '
        'lblAdhocsAmount
        '
        Me.lblAdhocsAmount.Location = New System.Drawing.Point(282, 127)
        Me.lblAdhocsAmount.Name = "lblAdhocsAmount"
        Me.lblAdhocsAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.lblAdhocsAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblAdhocsAmount.Properties.ReadOnly = True
        Me.lblAdhocsAmount.Size = New System.Drawing.Size(102, 20)
        Me.lblAdhocsAmount.TabIndex = 66
        '
        'lblTotalAmount
        '
        Me.lblTotalAmount.Location = New System.Drawing.Point(282, 108)
        Me.lblTotalAmount.Name = "lblTotalAmount"
        Me.lblTotalAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.lblTotalAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTotalAmount.Properties.ReadOnly = True
        Me.lblTotalAmount.Size = New System.Drawing.Size(102, 20)
        Me.lblTotalAmount.TabIndex = 63
        '
        'lblNoshowAmount
        '
        Me.lblNoshowAmount.Location = New System.Drawing.Point(282, 89)
        Me.lblNoshowAmount.Name = "lblNoshowAmount"
        Me.lblNoshowAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.lblNoshowAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblNoshowAmount.Properties.ReadOnly = True
        Me.lblNoshowAmount.Size = New System.Drawing.Size(102, 20)
        Me.lblNoshowAmount.TabIndex = 60
        '
        'lblCancelledAmount
        '
        Me.lblCancelledAmount.Location = New System.Drawing.Point(282, 70)
        Me.lblCancelledAmount.Name = "lblCancelledAmount"
        Me.lblCancelledAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.lblCancelledAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCancelledAmount.Properties.ReadOnly = True
        Me.lblCancelledAmount.Size = New System.Drawing.Size(102, 20)
        Me.lblCancelledAmount.TabIndex = 57
        '
        'lblPastAmount
        '
        Me.lblPastAmount.Location = New System.Drawing.Point(282, 51)
        Me.lblPastAmount.Name = "lblPastAmount"
        Me.lblPastAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.lblPastAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPastAmount.Properties.ReadOnly = True
        Me.lblPastAmount.Size = New System.Drawing.Size(102, 20)
        Me.lblPastAmount.TabIndex = 54
        '
        'lblFutureAmount
        '
        Me.lblFutureAmount.Location = New System.Drawing.Point(282, 32)
        Me.lblFutureAmount.Name = "lblFutureAmount"
        Me.lblFutureAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.lblFutureAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblFutureAmount.Properties.ReadOnly = True
        Me.lblFutureAmount.Size = New System.Drawing.Size(102, 20)
        Me.lblFutureAmount.TabIndex = 51
        '
        'lblAdhocsUnpaid
        '
        Me.lblAdhocsUnpaid.Location = New System.Drawing.Point(390, 127)
        Me.lblAdhocsUnpaid.Name = "lblAdhocsUnpaid"
        Me.lblAdhocsUnpaid.Properties.Appearance.Options.UseTextOptions = True
        Me.lblAdhocsUnpaid.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblAdhocsUnpaid.Properties.ReadOnly = True
        Me.lblAdhocsUnpaid.Size = New System.Drawing.Size(102, 20)
        Me.lblAdhocsUnpaid.TabIndex = 67
        '
        'lblTotalUnpaid
        '
        Me.lblTotalUnpaid.Location = New System.Drawing.Point(390, 108)
        Me.lblTotalUnpaid.Name = "lblTotalUnpaid"
        Me.lblTotalUnpaid.Properties.Appearance.Options.UseTextOptions = True
        Me.lblTotalUnpaid.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTotalUnpaid.Properties.ReadOnly = True
        Me.lblTotalUnpaid.Size = New System.Drawing.Size(102, 20)
        Me.lblTotalUnpaid.TabIndex = 64
        '
        'lblNoshowUnpaid
        '
        Me.lblNoshowUnpaid.Location = New System.Drawing.Point(390, 89)
        Me.lblNoshowUnpaid.Name = "lblNoshowUnpaid"
        Me.lblNoshowUnpaid.Properties.Appearance.Options.UseTextOptions = True
        Me.lblNoshowUnpaid.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblNoshowUnpaid.Properties.ReadOnly = True
        Me.lblNoshowUnpaid.Size = New System.Drawing.Size(102, 20)
        Me.lblNoshowUnpaid.TabIndex = 61
        '
        'lblCancelledUnpaid
        '
        Me.lblCancelledUnpaid.Location = New System.Drawing.Point(390, 70)
        Me.lblCancelledUnpaid.Name = "lblCancelledUnpaid"
        Me.lblCancelledUnpaid.Properties.Appearance.Options.UseTextOptions = True
        Me.lblCancelledUnpaid.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCancelledUnpaid.Properties.ReadOnly = True
        Me.lblCancelledUnpaid.Size = New System.Drawing.Size(102, 20)
        Me.lblCancelledUnpaid.TabIndex = 58
        '
        'lblPastUnpaid
        '
        Me.lblPastUnpaid.Location = New System.Drawing.Point(390, 51)
        Me.lblPastUnpaid.Name = "lblPastUnpaid"
        Me.lblPastUnpaid.Properties.Appearance.Options.UseTextOptions = True
        Me.lblPastUnpaid.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPastUnpaid.Properties.ReadOnly = True
        Me.lblPastUnpaid.Size = New System.Drawing.Size(102, 20)
        Me.lblPastUnpaid.TabIndex = 55
        '
        'lblFutureUnpaid
        '
        Me.lblFutureUnpaid.Location = New System.Drawing.Point(390, 32)
        Me.lblFutureUnpaid.Name = "lblFutureUnpaid"
        Me.lblFutureUnpaid.Properties.Appearance.Options.UseTextOptions = True
        Me.lblFutureUnpaid.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblFutureUnpaid.Properties.ReadOnly = True
        Me.lblFutureUnpaid.Size = New System.Drawing.Size(102, 20)
        Me.lblFutureUnpaid.TabIndex = 52
        '
        'tabonline
        '
        Me.tabonline.Controls.Add(Me.cmbAccess)
        Me.tabonline.Controls.Add(Me.LabelControl41)
        Me.tabonline.Controls.Add(Me.cmbDeposit)
        Me.tabonline.Controls.Add(Me.LabelControl32)
        Me.tabonline.Name = "tabonline"
        Me.tabonline.Size = New System.Drawing.Size(705, 209)
        Me.tabonline.Text = "Online"
        '
        'cmbAccess
        '
        Me.cmbAccess.Location = New System.Drawing.Point(192, 75)
        Me.cmbAccess.MenuManager = Me.BarManager1
        Me.cmbAccess.Name = "cmbAccess"
        Me.cmbAccess.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAccess.Properties.Items.AddRange(New Object() {"Allowed", "Denied"})
        Me.cmbAccess.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbAccess.Size = New System.Drawing.Size(145, 20)
        Me.cmbAccess.TabIndex = 56
        '
        'LabelControl41
        '
        Me.LabelControl41.Location = New System.Drawing.Point(153, 78)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl41.TabIndex = 55
        Me.LabelControl41.Text = "Access"
        '
        'cmbDeposit
        '
        Me.cmbDeposit.Location = New System.Drawing.Point(192, 38)
        Me.cmbDeposit.MenuManager = Me.BarManager1
        Me.cmbDeposit.Name = "cmbDeposit"
        Me.cmbDeposit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDeposit.Properties.Items.AddRange(New Object() {"Payment required", "No payment required"})
        Me.cmbDeposit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbDeposit.Size = New System.Drawing.Size(145, 20)
        Me.cmbDeposit.TabIndex = 54
        '
        'LabelControl32
        '
        Me.LabelControl32.Location = New System.Drawing.Point(150, 41)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl32.TabIndex = 53
        Me.LabelControl32.Text = "Deposit"
        '
        'lbAddress
        '
        Me.lbAddress.Location = New System.Drawing.Point(333, 114)
        Me.lbAddress.Name = "lbAddress"
        Me.lbAddress.Size = New System.Drawing.Size(124, 39)
        Me.lbAddress.TabIndex = 24
        Me.lbAddress.Visible = False
        '
        'btnEmail1
        '
        Me.btnEmail1.Location = New System.Drawing.Point(5, 291)
        Me.btnEmail1.Name = "btnEmail1"
        Me.btnEmail1.Size = New System.Drawing.Size(59, 21)
        Me.btnEmail1.TabIndex = 17
        Me.btnEmail1.Text = "Email"
        '
        'btnClipboard
        '
        Me.btnClipboard.ImageOptions.Image = CType(resources.GetObject("btnClipboard.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClipboard.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnClipboard.Location = New System.Drawing.Point(437, 35)
        Me.btnClipboard.Name = "btnClipboard"
        Me.btnClipboard.Size = New System.Drawing.Size(32, 21)
        Me.btnClipboard.TabIndex = 3
        Me.btnClipboard.ToolTip = "Copy address to clipboard"
        Me.btnClipboard.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'btnPostcode
        '
        Me.btnPostcode.Location = New System.Drawing.Point(437, 191)
        Me.btnPostcode.Name = "btnPostcode"
        Me.btnPostcode.Size = New System.Drawing.Size(32, 21)
        Me.btnPostcode.TabIndex = 11
        Me.btnPostcode.Text = "..."
        '
        'txtEmail1
        '
        Me.txtEmail1.Location = New System.Drawing.Point(70, 292)
        Me.txtEmail1.Name = "txtEmail1"
        Me.txtEmail1.Properties.MaxLength = 255
        Me.txtEmail1.Size = New System.Drawing.Size(220, 20)
        Me.txtEmail1.TabIndex = 18
        '
        'txtPhone2
        '
        Me.txtPhone2.Location = New System.Drawing.Point(70, 256)
        Me.txtPhone2.Name = "txtPhone2"
        Me.txtPhone2.Properties.MaxLength = 20
        Me.txtPhone2.Size = New System.Drawing.Size(142, 20)
        Me.txtPhone2.TabIndex = 15
        '
        'txtMobile
        '
        Me.txtMobile.Location = New System.Drawing.Point(289, 230)
        Me.txtMobile.Name = "txtMobile"
        Me.txtMobile.Properties.MaxLength = 20
        Me.txtMobile.Size = New System.Drawing.Size(142, 20)
        Me.txtMobile.TabIndex = 14
        '
        'txtPhone1
        '
        Me.txtPhone1.Location = New System.Drawing.Point(70, 230)
        Me.txtPhone1.Name = "txtPhone1"
        Me.txtPhone1.Properties.MaxLength = 20
        Me.txtPhone1.Size = New System.Drawing.Size(142, 20)
        Me.txtPhone1.TabIndex = 13
        '
        'txtPostcode
        '
        Me.txtPostcode.Location = New System.Drawing.Point(289, 192)
        Me.txtPostcode.Name = "txtPostcode"
        Me.txtPostcode.Properties.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPostcode.Properties.MaxLength = 15
        Me.txtPostcode.Size = New System.Drawing.Size(142, 20)
        Me.txtPostcode.TabIndex = 10
        '
        'txtCounty
        '
        Me.txtCounty.Location = New System.Drawing.Point(70, 192)
        Me.txtCounty.Name = "txtCounty"
        Me.txtCounty.Properties.MaxLength = 50
        Me.txtCounty.Size = New System.Drawing.Size(142, 20)
        Me.txtCounty.TabIndex = 9
        '
        'txtAddr2b
        '
        Me.txtAddr2b.Location = New System.Drawing.Point(70, 166)
        Me.txtAddr2b.Name = "txtAddr2b"
        Me.txtAddr2b.Properties.MaxLength = 50
        Me.txtAddr2b.Size = New System.Drawing.Size(361, 20)
        Me.txtAddr2b.TabIndex = 8
        '
        'txtAddr2a
        '
        Me.txtAddr2a.Location = New System.Drawing.Point(70, 140)
        Me.txtAddr2a.Name = "txtAddr2a"
        Me.txtAddr2a.Properties.MaxLength = 50
        Me.txtAddr2a.Size = New System.Drawing.Size(361, 20)
        Me.txtAddr2a.TabIndex = 7
        '
        'txtAddr2
        '
        Me.txtAddr2.Location = New System.Drawing.Point(70, 114)
        Me.txtAddr2.Name = "txtAddr2"
        Me.txtAddr2.Properties.MaxLength = 50
        Me.txtAddr2.Size = New System.Drawing.Size(361, 20)
        Me.txtAddr2.TabIndex = 6
        '
        'txtAddr1
        '
        Me.txtAddr1.Location = New System.Drawing.Point(70, 88)
        Me.txtAddr1.Name = "txtAddr1"
        Me.txtAddr1.Properties.MaxLength = 50
        Me.txtAddr1.Size = New System.Drawing.Size(361, 20)
        Me.txtAddr1.TabIndex = 5
        '
        'txtCompany
        '
        Me.txtCompany.Location = New System.Drawing.Point(70, 62)
        Me.txtCompany.Name = "txtCompany"
        Me.txtCompany.Properties.MaxLength = 50
        Me.txtCompany.Size = New System.Drawing.Size(361, 20)
        Me.txtCompany.TabIndex = 4
        '
        'txtForename
        '
        Me.txtForename.Location = New System.Drawing.Point(309, 36)
        Me.txtForename.Name = "txtForename"
        Me.txtForename.Properties.MaxLength = 30
        Me.txtForename.Size = New System.Drawing.Size(122, 20)
        Me.txtForename.TabIndex = 2
        '
        'txtSurname
        '
        Me.txtSurname.Location = New System.Drawing.Point(181, 36)
        Me.txtSurname.Name = "txtSurname"
        Me.txtSurname.Properties.MaxLength = 30
        Me.txtSurname.Size = New System.Drawing.Size(122, 20)
        Me.txtSurname.TabIndex = 1
        '
        'cmbTitle
        '
        Me.cmbTitle.Location = New System.Drawing.Point(70, 36)
        Me.cmbTitle.Name = "cmbTitle"
        Me.cmbTitle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTitle.Properties.Items.AddRange(New Object() {"checked-in or future", "checked-in", "in the future", "overdue checking in", "overdue checking out", "that left in last 30 days", "that left in last 3 months", "that left in last 6 months", "that left in last 12 months", "with outstanding invoices", "all that have left", "all bookings"})
        Me.cmbTitle.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbTitle.Size = New System.Drawing.Size(105, 20)
        Me.cmbTitle.TabIndex = 0
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(39, 259)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(25, 13)
        Me.LabelControl13.TabIndex = 12
        Me.LabelControl13.Text = "Work"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(244, 233)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl12.TabIndex = 11
        Me.LabelControl12.Text = "Mobile 1"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(37, 233)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl11.TabIndex = 10
        Me.LabelControl11.Text = "Home"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(239, 195)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl10.TabIndex = 9
        Me.LabelControl10.Text = "Postcode"
        '
        'lblCountry
        '
        Me.lblCountry.Location = New System.Drawing.Point(25, 169)
        Me.lblCountry.Name = "lblCountry"
        Me.lblCountry.Size = New System.Drawing.Size(39, 13)
        Me.lblCountry.TabIndex = 8
        Me.lblCountry.Text = "Country"
        '
        'lblState
        '
        Me.lblState.Location = New System.Drawing.Point(38, 143)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(26, 13)
        Me.lblState.TabIndex = 7
        Me.lblState.Text = "State"
        '
        'lblSuburb
        '
        Me.lblSuburb.Location = New System.Drawing.Point(30, 117)
        Me.lblSuburb.Name = "lblSuburb"
        Me.lblSuburb.Size = New System.Drawing.Size(34, 13)
        Me.lblSuburb.TabIndex = 6
        Me.lblSuburb.Text = "Suburb"
        '
        'lblAddr1
        '
        Me.lblAddr1.Location = New System.Drawing.Point(25, 91)
        Me.lblAddr1.Name = "lblAddr1"
        Me.lblAddr1.Size = New System.Drawing.Size(39, 13)
        Me.lblAddr1.TabIndex = 5
        Me.lblAddr1.Text = "Address"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(19, 65)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "Company"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(37, 39)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Name"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(309, 17)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Forename"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(181, 17)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Surname"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(70, 17)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(20, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Title"
        '
        'frmXCustomer
        '
        Me.AcceptButton = Me.btnSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(748, 623)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(693, 661)
        Me.Name = "frmXCustomer"
        Me.ShowInTaskbar = False
        Me.Text = "Customer Details"
        tabbookings.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.gcBookings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewBookings, System.ComponentModel.ISupportInitialize).EndInit()
        CType(editStatusImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.txtEmail2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblActivity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMobile2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPickup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSource.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAddedDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCustNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab.ResumeLayout(False)
        Me.tabcontacts.ResumeLayout(False)
        Me.tabcontacts.PerformLayout()
        CType(Me.lbContact2Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbContactAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContactEmail2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContact2Email.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContact2Email2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContactEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContact2Addr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContact2Telno2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContactTelno2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContactAddr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContactTelno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContact2Telno.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContact2Name.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContactName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabmisc.ResumeLayout(False)
        Me.tabmisc.PerformLayout()
        CType(Me.chkAlert.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCustRef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRecommend.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkHide.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNoPromotion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustRef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiscPercent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWarning.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabnotes.ResumeLayout(False)
        CType(Me.txtNotes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpets.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.gcPets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewPets, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabdocuments.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.gcDocs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewDocs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editBrowseDocs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editViewDoc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabcustom.ResumeLayout(False)
        Me.tabcustom.PerformLayout()
        CType(Me.dtpCustom2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom3.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom4.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom5.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom6.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom7.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom8.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom9.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpCustom1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCustom9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCustom8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCustom7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCustom6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCustom5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCustom4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCustom3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCustom2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCustom1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustom9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustom8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustom7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustom6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustom5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustom4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustom3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustom2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustom1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabadhocs.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.gcAdhocs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewAdhocs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabpayments.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.gcPayments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewPayments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabsummary.ResumeLayout(False)
        Me.tabsummary.PerformLayout()
        CType(Me.lblAdhocsCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNoshowCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCancelledCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPastCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFutureCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAdhocsAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNoshowAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCancelledAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPastAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFutureAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAdhocsUnpaid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalUnpaid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNoshowUnpaid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCancelledUnpaid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPastUnpaid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFutureUnpaid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabonline.ResumeLayout(False)
        Me.tabonline.PerformLayout()
        CType(Me.cmbAccess.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDeposit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhone2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMobile.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhone1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPostcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCounty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddr2b.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddr2a.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddr2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddr1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCompany.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtForename.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSurname.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
