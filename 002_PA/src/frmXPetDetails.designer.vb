Namespace PA
Partial Class frmXPetDetails
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXPetDetails))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnSearchVet = New DevExpress.XtraEditors.SimpleButton()
        Me.chkDoB = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl()
        Me.btnChangeOwner = New DevExpress.XtraEditors.SimpleButton()
        Me.txtMonths = New DevExpress.XtraEditors.SpinEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barWeight = New DevExpress.XtraBars.Bar()
        Me.mnuWeightAdd = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuWeightRemove = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barBookings = New DevExpress.XtraBars.Bar()
        Me.mnuInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuProperties = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl3 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barStatus = New DevExpress.XtraBars.Bar()
        Me.ssFeedWarning = New DevExpress.XtraBars.BarStaticItem()
        Me.barDocs = New DevExpress.XtraBars.Bar()
        Me.mnuDocsAdd = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuDocsRemove = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl4 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barMedic = New DevExpress.XtraBars.Bar()
        Me.mnuMedicAdd = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuMedicRemove = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.txtAge = New DevExpress.XtraEditors.SpinEdit()
        Me.dtpDOB = New DevExpress.XtraEditors.DateEdit()
        Me.tab = New DevExpress.XtraTab.XtraTabControl()
        Me.tabdetails = New DevExpress.XtraTab.XtraTabPage()
        Me.btnImageBrowse = New DevExpress.XtraEditors.SimpleButton()
        Me.btnImageRemove = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.memoInventory = New DevExpress.XtraEditors.MemoExEdit()
        Me.btnWebcam = New DevExpress.XtraEditors.SimpleButton()
        Me.pbPhoto = New DevExpress.XtraEditors.PictureEdit()
        Me.btnImage = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbCollarSize = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtImage = New DevExpress.XtraEditors.TextEdit()
        Me.cmbPins = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.chkDeceased = New DevExpress.XtraEditors.CheckEdit()
        Me.txtMicrochip = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.tabinoc = New DevExpress.XtraTab.XtraTabPage()
        Me.gcInoc = New DevExpress.XtraGrid.GridControl()
        Me.viewInoc = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lstInoc = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.tabfeed = New DevExpress.XtraTab.XtraTabPage()
        Me.cmbFeedType2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.chkFeedAM = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFeedNoon = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFeedNight = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFeedPM = New DevExpress.XtraEditors.CheckEdit()
        Me.txtFeedNotes = New DevExpress.XtraEditors.MemoEdit()
        Me.cmbFeedType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.tabmedic = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.gcMedic = New DevExpress.XtraGrid.GridControl()
        Me.viewMedic = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editMedicNotes = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editCheck = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editFrequency = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editDate = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tabdocuments = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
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
        Me.tabweight = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.gcWeight = New DevExpress.XtraGrid.GridControl()
        Me.viewWeight = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editWeight = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tabgroom = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbGroomer = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.txtGroomNotes = New DevExpress.XtraEditors.MemoEdit()
        Me.tabnotes = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNotes = New DevExpress.XtraEditors.MemoEdit()
        Me.tabbookings = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.gcHistory = New DevExpress.XtraGrid.GridControl()
        Me.viewHistory = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editStatusImage = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tabscores = New DevExpress.XtraTab.XtraTabPage()
        Me.txtScoreText = New DevExpress.XtraEditors.MemoEdit()
        Me.txtScores = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalScore = New DevExpress.XtraEditors.TextEdit()
        Me.lstScores = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.cmbScoreType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbBreed = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbColour = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbVet = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbSex = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbSpeyed = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbIsolate = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbAnimal = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtName = New DevExpress.XtraEditors.TextEdit()
        Me.lblPetNo = New DevExpress.XtraEditors.TextEdit()
        Me.txtWarning = New DevExpress.XtraEditors.TextEdit()
        Me.txtWeight = New DevExpress.XtraEditors.TextEdit()
        Me.txtCustomer = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.dlgFind = New System.Windows.Forms.OpenFileDialog()
        Me.txtOLBreed = New DevExpress.XtraEditors.TextEdit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.chkDoB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMonths.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDOB.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDOB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab.SuspendLayout()
        Me.tabdetails.SuspendLayout()
        CType(Me.memoInventory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbPhoto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCollarSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPins.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDeceased.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMicrochip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabinoc.SuspendLayout()
        CType(Me.gcInoc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewInoc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstInoc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabfeed.SuspendLayout()
        CType(Me.cmbFeedType2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.chkFeedAM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFeedNoon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFeedNight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFeedPM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeedNotes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFeedType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabmedic.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.gcMedic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewMedic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editMedicNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editFrequency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editDate.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabdocuments.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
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
        Me.tabweight.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.gcWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editWeight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabgroom.SuspendLayout()
        CType(Me.cmbGroomer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroomNotes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabnotes.SuspendLayout()
        CType(Me.txtNotes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabbookings.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.gcHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editStatusImage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabscores.SuspendLayout()
        CType(Me.txtScoreText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtScores.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalScore.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstScores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbScoreType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBreed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbColour.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbVet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSex.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSpeyed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbIsolate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAnimal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPetNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWarning.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustomer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOLBreed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.btnSearchVet)
        Me.PanelControl1.Controls.Add(Me.chkDoB)
        Me.PanelControl1.Controls.Add(Me.LabelControl39)
        Me.PanelControl1.Controls.Add(Me.btnChangeOwner)
        Me.PanelControl1.Controls.Add(Me.txtMonths)
        Me.PanelControl1.Controls.Add(Me.txtAge)
        Me.PanelControl1.Controls.Add(Me.dtpDOB)
        Me.PanelControl1.Controls.Add(Me.tab)
        Me.PanelControl1.Controls.Add(Me.cmbBreed)
        Me.PanelControl1.Controls.Add(Me.cmbColour)
        Me.PanelControl1.Controls.Add(Me.cmbVet)
        Me.PanelControl1.Controls.Add(Me.cmbSex)
        Me.PanelControl1.Controls.Add(Me.cmbSpeyed)
        Me.PanelControl1.Controls.Add(Me.cmbIsolate)
        Me.PanelControl1.Controls.Add(Me.cmbAnimal)
        Me.PanelControl1.Controls.Add(Me.txtName)
        Me.PanelControl1.Controls.Add(Me.lblPetNo)
        Me.PanelControl1.Controls.Add(Me.txtWarning)
        Me.PanelControl1.Controls.Add(Me.txtWeight)
        Me.PanelControl1.Controls.Add(Me.txtCustomer)
        Me.PanelControl1.Controls.Add(Me.LabelControl18)
        Me.PanelControl1.Controls.Add(Me.LabelControl17)
        Me.PanelControl1.Controls.Add(Me.LabelControl16)
        Me.PanelControl1.Controls.Add(Me.LabelControl15)
        Me.PanelControl1.Controls.Add(Me.LabelControl14)
        Me.PanelControl1.Controls.Add(Me.LabelControl13)
        Me.PanelControl1.Controls.Add(Me.LabelControl12)
        Me.PanelControl1.Controls.Add(Me.LabelControl11)
        Me.PanelControl1.Controls.Add(Me.LabelControl10)
        Me.PanelControl1.Controls.Add(Me.LabelControl9)
        Me.PanelControl1.Controls.Add(Me.LabelControl8)
        Me.PanelControl1.Controls.Add(Me.LabelControl7)
        Me.PanelControl1.Controls.Add(Me.LabelControl6)
        Me.PanelControl1.Controls.Add(Me.LabelControl5)
        Me.PanelControl1.Controls.Add(Me.LabelControl4)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(712, 426)
        Me.PanelControl1.TabIndex = 0
        '
        'btnSearchVet
        '
        Me.btnSearchVet.Location = New System.Drawing.Point(317, 139)
        Me.btnSearchVet.Name = "btnSearchVet"
        Me.btnSearchVet.Size = New System.Drawing.Size(20, 25)
        Me.btnSearchVet.TabIndex = 5
        Me.btnSearchVet.Text = "..."
        Me.btnSearchVet.ToolTip = "Click here to find a vet"
        '
        'chkDoB
        '
        Me.chkDoB.Location = New System.Drawing.Point(543, 14)
        Me.chkDoB.Name = "chkDoB"
        Me.chkDoB.Properties.Caption = ""
        Me.chkDoB.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkDoB.Size = New System.Drawing.Size(47, 19)
        Me.chkDoB.TabIndex = 12
        '
        'LabelControl39
        '
        Me.LabelControl39.Location = New System.Drawing.Point(598, 17)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl39.TabIndex = 23
        Me.LabelControl39.Text = "Age/D.o.B"
        '
        'btnChangeOwner
        '
        Me.btnChangeOwner.Location = New System.Drawing.Point(237, 13)
        Me.btnChangeOwner.Name = "btnChangeOwner"
        Me.btnChangeOwner.Size = New System.Drawing.Size(104, 21)
        Me.btnChangeOwner.TabIndex = 22
        Me.btnChangeOwner.Text = "Change Owner ..."
        '
        'txtMonths
        '
        Me.txtMonths.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMonths.Enabled = False
        Me.txtMonths.Location = New System.Drawing.Point(636, 40)
        Me.txtMonths.MenuManager = Me.BarManager1
        Me.txtMonths.Name = "txtMonths"
        Me.txtMonths.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtMonths.Properties.Mask.EditMask = "n0"
        Me.txtMonths.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtMonths.Properties.MaxValue = New Decimal(New Integer() {11, 0, 0, 0})
        Me.txtMonths.Size = New System.Drawing.Size(43, 20)
        Me.txtMonths.TabIndex = 14
        '
        'BarManager1
        '
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.barWeight, Me.barBookings, Me.barStatus, Me.barDocs, Me.barMedic})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl1)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl2)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl3)
        Me.BarManager1.DockControls.Add(Me.StandaloneBarDockControl4)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.mnuWeightAdd, Me.mnuWeightRemove, Me.mnuInvoice, Me.mnuProperties, Me.ssFeedWarning, Me.mnuDocsAdd, Me.mnuDocsRemove, Me.mnuMedicAdd, Me.mnuMedicRemove})
        Me.BarManager1.MaxItemId = 11
        '
        'barWeight
        '
        Me.barWeight.BarItemHorzIndent = 15
        Me.barWeight.BarName = "barWeight"
        Me.barWeight.DockCol = 0
        Me.barWeight.DockRow = 0
        Me.barWeight.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barWeight.FloatLocation = New System.Drawing.Point(1371, 376)
        Me.barWeight.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuWeightAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuWeightRemove)})
        Me.barWeight.OptionsBar.AllowQuickCustomization = False
        Me.barWeight.OptionsBar.DisableClose = True
        Me.barWeight.OptionsBar.DisableCustomization = True
        Me.barWeight.OptionsBar.DrawDragBorder = False
        Me.barWeight.OptionsBar.UseWholeRow = True
        Me.barWeight.StandaloneBarDockControl = Me.StandaloneBarDockControl2
        Me.barWeight.Text = "barWeight"
        '
        'mnuWeightAdd
        '
        Me.mnuWeightAdd.Caption = "Add"
        Me.mnuWeightAdd.Id = 2
        Me.mnuWeightAdd.Name = "mnuWeightAdd"
        '
        'mnuWeightRemove
        '
        Me.mnuWeightRemove.Caption = "Remove"
        Me.mnuWeightRemove.Id = 3
        Me.mnuWeightRemove.Name = "mnuWeightRemove"
        '
        'StandaloneBarDockControl2
        '
        Me.StandaloneBarDockControl2.CausesValidation = False
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl2.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl2.Manager = Me.BarManager1
        Me.StandaloneBarDockControl2.Name = "StandaloneBarDockControl2"
        Me.StandaloneBarDockControl2.Size = New System.Drawing.Size(686, 30)
        Me.StandaloneBarDockControl2.Text = "StandaloneBarDockControl2"
        '
        'barBookings
        '
        Me.barBookings.BarItemHorzIndent = 15
        Me.barBookings.BarName = "barBookings"
        Me.barBookings.DockCol = 0
        Me.barBookings.DockRow = 0
        Me.barBookings.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barBookings.FloatLocation = New System.Drawing.Point(1388, 382)
        Me.barBookings.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuInvoice), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuProperties)})
        Me.barBookings.OptionsBar.AllowQuickCustomization = False
        Me.barBookings.OptionsBar.DisableClose = True
        Me.barBookings.OptionsBar.DisableCustomization = True
        Me.barBookings.OptionsBar.DrawDragBorder = False
        Me.barBookings.OptionsBar.UseWholeRow = True
        Me.barBookings.StandaloneBarDockControl = Me.StandaloneBarDockControl3
        Me.barBookings.Text = "barBookings"
        '
        'mnuInvoice
        '
        Me.mnuInvoice.Caption = "Invoice"
        Me.mnuInvoice.Id = 4
        Me.mnuInvoice.Name = "mnuInvoice"
        '
        'mnuProperties
        '
        Me.mnuProperties.Caption = "Properties"
        Me.mnuProperties.Id = 5
        Me.mnuProperties.Name = "mnuProperties"
        '
        'StandaloneBarDockControl3
        '
        Me.StandaloneBarDockControl3.CausesValidation = False
        Me.StandaloneBarDockControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl3.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl3.Manager = Me.BarManager1
        Me.StandaloneBarDockControl3.Name = "StandaloneBarDockControl3"
        Me.StandaloneBarDockControl3.Size = New System.Drawing.Size(685, 30)
        Me.StandaloneBarDockControl3.Text = "StandaloneBarDockControl3"
        '
        'barStatus
        '
        Me.barStatus.BarItemHorzIndent = 10
        Me.barStatus.BarName = "barStatus"
        Me.barStatus.DockCol = 0
        Me.barStatus.DockRow = 0
        Me.barStatus.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.barStatus.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ssFeedWarning)})
        Me.barStatus.OptionsBar.AllowQuickCustomization = False
        Me.barStatus.OptionsBar.DisableClose = True
        Me.barStatus.OptionsBar.DisableCustomization = True
        Me.barStatus.OptionsBar.DrawDragBorder = False
        Me.barStatus.OptionsBar.UseWholeRow = True
        Me.barStatus.Text = "barStatus"
        Me.barStatus.Visible = False
        '
        'ssFeedWarning
        '
        Me.ssFeedWarning.Caption = "Feed"
        Me.ssFeedWarning.Id = 6
        Me.ssFeedWarning.Name = "ssFeedWarning"
        '
        'barDocs
        '
        Me.barDocs.BarItemHorzIndent = 15
        Me.barDocs.BarName = "barDocs"
        Me.barDocs.DockCol = 0
        Me.barDocs.DockRow = 0
        Me.barDocs.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barDocs.FloatLocation = New System.Drawing.Point(1709, 413)
        Me.barDocs.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDocsAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDocsRemove)})
        Me.barDocs.OptionsBar.AllowQuickCustomization = False
        Me.barDocs.OptionsBar.DisableClose = True
        Me.barDocs.OptionsBar.DisableCustomization = True
        Me.barDocs.OptionsBar.DrawDragBorder = False
        Me.barDocs.OptionsBar.MultiLine = True
        Me.barDocs.OptionsBar.UseWholeRow = True
        Me.barDocs.StandaloneBarDockControl = Me.StandaloneBarDockControl4
        Me.barDocs.Text = "barDocs"
        '
        'mnuDocsAdd
        '
        Me.mnuDocsAdd.Caption = "Add"
        Me.mnuDocsAdd.Id = 7
        Me.mnuDocsAdd.Name = "mnuDocsAdd"
        '
        'mnuDocsRemove
        '
        Me.mnuDocsRemove.Caption = "Remove"
        Me.mnuDocsRemove.Id = 8
        Me.mnuDocsRemove.Name = "mnuDocsRemove"
        '
        'StandaloneBarDockControl4
        '
        Me.StandaloneBarDockControl4.CausesValidation = False
        Me.StandaloneBarDockControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl4.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl4.Manager = Me.BarManager1
        Me.StandaloneBarDockControl4.Name = "StandaloneBarDockControl4"
        Me.StandaloneBarDockControl4.Size = New System.Drawing.Size(686, 30)
        Me.StandaloneBarDockControl4.Text = "StandaloneBarDockControl4"
        '
        'barMedic
        '
        Me.barMedic.BarItemHorzIndent = 15
        Me.barMedic.BarName = "barMedic"
        Me.barMedic.DockCol = 0
        Me.barMedic.DockRow = 0
        Me.barMedic.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barMedic.FloatLocation = New System.Drawing.Point(1682, 424)
        Me.barMedic.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuMedicAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuMedicRemove)})
        Me.barMedic.OptionsBar.AllowQuickCustomization = False
        Me.barMedic.OptionsBar.DisableClose = True
        Me.barMedic.OptionsBar.DisableCustomization = True
        Me.barMedic.OptionsBar.DrawDragBorder = False
        Me.barMedic.OptionsBar.MultiLine = True
        Me.barMedic.OptionsBar.UseWholeRow = True
        Me.barMedic.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.barMedic.Text = "barMedic"
        '
        'mnuMedicAdd
        '
        Me.mnuMedicAdd.Caption = "Add"
        Me.mnuMedicAdd.CausesValidation = True
        Me.mnuMedicAdd.Id = 9
        Me.mnuMedicAdd.Name = "mnuMedicAdd"
        '
        'mnuMedicRemove
        '
        Me.mnuMedicRemove.Caption = "Remove"
        Me.mnuMedicRemove.CausesValidation = True
        Me.mnuMedicRemove.Id = 10
        Me.mnuMedicRemove.Name = "mnuMedicRemove"
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(686, 30)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(736, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 480)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(736, 29)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 480)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(736, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 480)
        '
        'txtAge
        '
        Me.txtAge.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAge.Enabled = False
        Me.txtAge.Location = New System.Drawing.Point(574, 40)
        Me.txtAge.MenuManager = Me.BarManager1
        Me.txtAge.Name = "txtAge"
        Me.txtAge.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtAge.Properties.Mask.EditMask = "n0"
        Me.txtAge.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtAge.Properties.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtAge.Size = New System.Drawing.Size(43, 20)
        Me.txtAge.TabIndex = 13
        '
        'dtpDOB
        '
        Me.dtpDOB.EditValue = New Date(CType(0, Long))
        Me.dtpDOB.Enabled = False
        Me.dtpDOB.Location = New System.Drawing.Point(575, 66)
        Me.dtpDOB.Name = "dtpDOB"
        Me.dtpDOB.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpDOB.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpDOB.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpDOB.Properties.EditValueChangedDelay = 1500
        Me.dtpDOB.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.dtpDOB.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.dtpDOB.Size = New System.Drawing.Size(105, 20)
        Me.dtpDOB.TabIndex = 15
        '
        'tab
        '
        Me.tab.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tab.Location = New System.Drawing.Point(5, 182)
        Me.tab.Name = "tab"
        Me.tab.SelectedTabPage = Me.tabdetails
        Me.tab.Size = New System.Drawing.Size(702, 239)
        Me.tab.TabIndex = 16
        Me.tab.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabdetails, Me.tabinoc, Me.tabfeed, Me.tabmedic, Me.tabdocuments, Me.tabcustom, Me.tabweight, Me.tabgroom, Me.tabnotes, Me.tabbookings, Me.tabscores})
        '
        'tabdetails
        '
        Me.tabdetails.Controls.Add(Me.btnImageBrowse)
        Me.tabdetails.Controls.Add(Me.btnImageRemove)
        Me.tabdetails.Controls.Add(Me.LabelControl33)
        Me.tabdetails.Controls.Add(Me.memoInventory)
        Me.tabdetails.Controls.Add(Me.btnWebcam)
        Me.tabdetails.Controls.Add(Me.pbPhoto)
        Me.tabdetails.Controls.Add(Me.btnImage)
        Me.tabdetails.Controls.Add(Me.LabelControl22)
        Me.tabdetails.Controls.Add(Me.cmbCollarSize)
        Me.tabdetails.Controls.Add(Me.txtImage)
        Me.tabdetails.Controls.Add(Me.cmbPins)
        Me.tabdetails.Controls.Add(Me.LabelControl21)
        Me.tabdetails.Controls.Add(Me.chkDeceased)
        Me.tabdetails.Controls.Add(Me.txtMicrochip)
        Me.tabdetails.Controls.Add(Me.LabelControl20)
        Me.tabdetails.Controls.Add(Me.LabelControl19)
        Me.tabdetails.Controls.Add(Me.LabelControl3)
        Me.tabdetails.Name = "tabdetails"
        Me.tabdetails.Size = New System.Drawing.Size(696, 211)
        Me.tabdetails.Text = "Details"
        '
        'btnImageBrowse
        '
        Me.btnImageBrowse.Location = New System.Drawing.Point(248, 121)
        Me.btnImageBrowse.Name = "btnImageBrowse"
        Me.btnImageBrowse.Size = New System.Drawing.Size(51, 18)
        Me.btnImageBrowse.TabIndex = 38
        Me.btnImageBrowse.Text = "Find..."
        '
        'btnImageRemove
        '
        Me.btnImageRemove.Location = New System.Drawing.Point(174, 121)
        Me.btnImageRemove.Name = "btnImageRemove"
        Me.btnImageRemove.Size = New System.Drawing.Size(51, 18)
        Me.btnImageRemove.TabIndex = 37
        Me.btnImageRemove.Text = "Clear"
        '
        'LabelControl33
        '
        Me.LabelControl33.Location = New System.Drawing.Point(61, 103)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl33.TabIndex = 36
        Me.LabelControl33.Text = "Photo"
        '
        'memoInventory
        '
        Me.memoInventory.Location = New System.Drawing.Point(95, 48)
        Me.memoInventory.MenuManager = Me.BarManager1
        Me.memoInventory.Name = "memoInventory"
        Me.memoInventory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.memoInventory.Properties.MaxLength = 255
        Me.memoInventory.Properties.ShowIcon = False
        Me.memoInventory.Size = New System.Drawing.Size(204, 20)
        Me.memoInventory.TabIndex = 1
        '
        'btnWebcam
        '
        Me.btnWebcam.ImageOptions.Image = CType(resources.GetObject("btnWebcam.ImageOptions.Image"), System.Drawing.Image)
        Me.btnWebcam.Location = New System.Drawing.Point(321, 99)
        Me.btnWebcam.Name = "btnWebcam"
        Me.btnWebcam.Size = New System.Drawing.Size(31, 25)
        Me.btnWebcam.TabIndex = 6
        '
        'pbPhoto
        '
        Me.pbPhoto.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbPhoto.Location = New System.Drawing.Point(374, 3)
        Me.pbPhoto.MenuManager = Me.BarManager1
        Me.pbPhoto.Name = "pbPhoto"
        Me.pbPhoto.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.pbPhoto.Size = New System.Drawing.Size(318, 205)
        Me.pbPhoto.TabIndex = 7
        '
        'btnImage
        '
        Me.btnImage.Location = New System.Drawing.Point(95, 121)
        Me.btnImage.Name = "btnImage"
        Me.btnImage.Size = New System.Drawing.Size(51, 18)
        Me.btnImage.TabIndex = 3
        Me.btnImage.Text = "View"
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(40, 156)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl22.TabIndex = 35
        Me.LabelControl22.Text = "Collar Size"
        '
        'cmbCollarSize
        '
        Me.cmbCollarSize.Location = New System.Drawing.Point(95, 153)
        Me.cmbCollarSize.Name = "cmbCollarSize"
        Me.cmbCollarSize.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbCollarSize.Properties.Items.AddRange(New Object() {"0", "6", "12", "18", "24", "30", "36", "42", "48", "54", "60", "66", "72"})
        Me.cmbCollarSize.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbCollarSize.Size = New System.Drawing.Size(100, 20)
        Me.cmbCollarSize.TabIndex = 7
        '
        'txtImage
        '
        Me.txtImage.Location = New System.Drawing.Point(95, 100)
        Me.txtImage.Name = "txtImage"
        Me.txtImage.Properties.MaxLength = 100
        Me.txtImage.Size = New System.Drawing.Size(204, 20)
        Me.txtImage.TabIndex = 4
        '
        'cmbPins
        '
        Me.cmbPins.Location = New System.Drawing.Point(95, 74)
        Me.cmbPins.Name = "cmbPins"
        Me.cmbPins.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPins.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPins.Size = New System.Drawing.Size(204, 20)
        Me.cmbPins.TabIndex = 2
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(54, 77)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl21.TabIndex = 30
        Me.LabelControl21.Text = "Insurer"
        '
        'chkDeceased
        '
        Me.chkDeceased.Location = New System.Drawing.Point(218, 154)
        Me.chkDeceased.Name = "chkDeceased"
        Me.chkDeceased.Properties.Caption = "Hide"
        Me.chkDeceased.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkDeceased.Size = New System.Drawing.Size(47, 19)
        Me.chkDeceased.TabIndex = 8
        '
        'txtMicrochip
        '
        Me.txtMicrochip.Location = New System.Drawing.Point(95, 22)
        Me.txtMicrochip.Name = "txtMicrochip"
        Me.txtMicrochip.Properties.MaxLength = 50
        Me.txtMicrochip.Size = New System.Drawing.Size(204, 20)
        Me.txtMicrochip.TabIndex = 0
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(45, 25)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl20.TabIndex = 27
        Me.LabelControl20.Text = "Microchip"
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(41, 51)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl19.TabIndex = 25
        Me.LabelControl19.Text = "Inventory"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(272, 157)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "(eg. deceased)"
        '
        'tabinoc
        '
        Me.tabinoc.Controls.Add(Me.gcInoc)
        Me.tabinoc.Controls.Add(Me.lstInoc)
        Me.tabinoc.Name = "tabinoc"
        Me.tabinoc.Size = New System.Drawing.Size(696, 211)
        Me.tabinoc.Text = "Inoculations"
        '
        'gcInoc
        '
        Me.gcInoc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gcInoc.Location = New System.Drawing.Point(169, 12)
        Me.gcInoc.MainView = Me.viewInoc
        Me.gcInoc.Name = "gcInoc"
        Me.gcInoc.Size = New System.Drawing.Size(524, 196)
        Me.gcInoc.TabIndex = 1
        Me.gcInoc.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewInoc})
        '
        'viewInoc
        '
        Me.viewInoc.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn17, Me.GridColumn22, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn23})
        Me.viewInoc.GridControl = Me.gcInoc
        Me.viewInoc.Name = "viewInoc"
        Me.viewInoc.OptionsCustomization.AllowFilter = False
        Me.viewInoc.OptionsCustomization.AllowQuickHideColumns = False
        Me.viewInoc.OptionsCustomization.AllowSort = False
        Me.viewInoc.OptionsMenu.EnableColumnMenu = False
        Me.viewInoc.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewInoc.OptionsView.ColumnAutoWidth = False
        Me.viewInoc.OptionsView.ShowGroupPanel = False
        Me.viewInoc.OptionsView.ShowIndicator = False
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Inoculation"
        Me.GridColumn17.FieldName = "inn_desc"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.OptionsColumn.AllowEdit = False
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 0
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Mandatory"
        Me.GridColumn22.FieldName = "inn_mandatory"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.OptionsColumn.AllowEdit = False
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 1
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Duration (months)"
        Me.GridColumn18.FieldName = "inn_duration_months"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 2
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Batch/Certificate"
        Me.GridColumn19.FieldName = "pi_cert_ref"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 3
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Date"
        Me.GridColumn20.FieldName = "pi_innoculation_date"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 4
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Expires"
        Me.GridColumn21.FieldName = "expires"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.UnboundType = DevExpress.Data.UnboundColumnType.DateTime
        Me.GridColumn21.Visible = True
        Me.GridColumn21.VisibleIndex = 5
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "pi_inn_no"
        Me.GridColumn23.FieldName = "pi_inn_no"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.OptionsColumn.ShowInCustomizationForm = False
        '
        'lstInoc
        '
        Me.lstInoc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lstInoc.CheckOnClick = True
        Me.lstInoc.Location = New System.Drawing.Point(3, 12)
        Me.lstInoc.Name = "lstInoc"
        Me.lstInoc.Size = New System.Drawing.Size(160, 196)
        Me.lstInoc.TabIndex = 0
        '
        'tabfeed
        '
        Me.tabfeed.Controls.Add(Me.cmbFeedType2)
        Me.tabfeed.Controls.Add(Me.LabelControl40)
        Me.tabfeed.Controls.Add(Me.GroupControl1)
        Me.tabfeed.Controls.Add(Me.txtFeedNotes)
        Me.tabfeed.Controls.Add(Me.cmbFeedType)
        Me.tabfeed.Controls.Add(Me.LabelControl24)
        Me.tabfeed.Controls.Add(Me.LabelControl23)
        Me.tabfeed.Name = "tabfeed"
        Me.tabfeed.Size = New System.Drawing.Size(696, 211)
        Me.tabfeed.Text = "Feed"
        '
        'cmbFeedType2
        '
        Me.cmbFeedType2.Location = New System.Drawing.Point(95, 47)
        Me.cmbFeedType2.MenuManager = Me.BarManager1
        Me.cmbFeedType2.Name = "cmbFeedType2"
        Me.cmbFeedType2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFeedType2.Properties.MaxLength = 50
        Me.cmbFeedType2.Size = New System.Drawing.Size(295, 20)
        Me.cmbFeedType2.TabIndex = 1
        '
        'LabelControl40
        '
        Me.LabelControl40.Location = New System.Drawing.Point(56, 50)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl40.TabIndex = 3
        Me.LabelControl40.Text = "Feed 2"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.chkFeedAM)
        Me.GroupControl1.Controls.Add(Me.chkFeedNoon)
        Me.GroupControl1.Controls.Add(Me.chkFeedNight)
        Me.GroupControl1.Controls.Add(Me.chkFeedPM)
        Me.GroupControl1.Location = New System.Drawing.Point(396, 22)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(90, 139)
        Me.GroupControl1.TabIndex = 3
        Me.GroupControl1.Text = "Feed Times"
        '
        'chkFeedAM
        '
        Me.chkFeedAM.Location = New System.Drawing.Point(18, 25)
        Me.chkFeedAM.MenuManager = Me.BarManager1
        Me.chkFeedAM.Name = "chkFeedAM"
        Me.chkFeedAM.Properties.Caption = "AM"
        Me.chkFeedAM.Size = New System.Drawing.Size(63, 19)
        Me.chkFeedAM.TabIndex = 3
        '
        'chkFeedNoon
        '
        Me.chkFeedNoon.Location = New System.Drawing.Point(18, 50)
        Me.chkFeedNoon.MenuManager = Me.BarManager1
        Me.chkFeedNoon.Name = "chkFeedNoon"
        Me.chkFeedNoon.Properties.Caption = "Noon"
        Me.chkFeedNoon.Size = New System.Drawing.Size(63, 19)
        Me.chkFeedNoon.TabIndex = 4
        '
        'chkFeedNight
        '
        Me.chkFeedNight.Location = New System.Drawing.Point(18, 100)
        Me.chkFeedNight.MenuManager = Me.BarManager1
        Me.chkFeedNight.Name = "chkFeedNight"
        Me.chkFeedNight.Properties.Caption = "Night"
        Me.chkFeedNight.Size = New System.Drawing.Size(63, 19)
        Me.chkFeedNight.TabIndex = 6
        '
        'chkFeedPM
        '
        Me.chkFeedPM.Location = New System.Drawing.Point(18, 75)
        Me.chkFeedPM.MenuManager = Me.BarManager1
        Me.chkFeedPM.Name = "chkFeedPM"
        Me.chkFeedPM.Properties.Caption = "PM"
        Me.chkFeedPM.Size = New System.Drawing.Size(63, 19)
        Me.chkFeedPM.TabIndex = 5
        '
        'txtFeedNotes
        '
        Me.txtFeedNotes.Location = New System.Drawing.Point(94, 73)
        Me.txtFeedNotes.MenuManager = Me.BarManager1
        Me.txtFeedNotes.Name = "txtFeedNotes"
        Me.txtFeedNotes.Size = New System.Drawing.Size(295, 88)
        Me.txtFeedNotes.TabIndex = 2
        '
        'cmbFeedType
        '
        Me.cmbFeedType.Location = New System.Drawing.Point(94, 22)
        Me.cmbFeedType.MenuManager = Me.BarManager1
        Me.cmbFeedType.Name = "cmbFeedType"
        Me.cmbFeedType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFeedType.Properties.MaxLength = 50
        Me.cmbFeedType.Size = New System.Drawing.Size(295, 20)
        Me.cmbFeedType.TabIndex = 0
        '
        'LabelControl24
        '
        Me.LabelControl24.Location = New System.Drawing.Point(34, 75)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(55, 13)
        Me.LabelControl24.TabIndex = 1
        Me.LabelControl24.Text = "Feed Notes"
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(55, 25)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl23.TabIndex = 0
        Me.LabelControl23.Text = "Feed 1"
        '
        'tabmedic
        '
        Me.tabmedic.Controls.Add(Me.PanelControl2)
        Me.tabmedic.Name = "tabmedic"
        Me.tabmedic.Size = New System.Drawing.Size(696, 211)
        Me.tabmedic.Text = "Medication"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.gcMedic)
        Me.PanelControl2.Controls.Add(Me.StandaloneBarDockControl1)
        Me.PanelControl2.Location = New System.Drawing.Point(3, 16)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(690, 192)
        Me.PanelControl2.TabIndex = 0
        '
        'gcMedic
        '
        Me.gcMedic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcMedic.Location = New System.Drawing.Point(2, 32)
        Me.gcMedic.MainView = Me.viewMedic
        Me.gcMedic.Name = "gcMedic"
        Me.gcMedic.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.editCheck, Me.editMedicNotes, Me.editDate, Me.editFrequency})
        Me.gcMedic.Size = New System.Drawing.Size(686, 158)
        Me.gcMedic.TabIndex = 0
        Me.gcMedic.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewMedic})
        '
        'viewMedic
        '
        Me.viewMedic.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn28, Me.GridColumn30, Me.GridColumn26, Me.GridColumn27})
        Me.viewMedic.GridControl = Me.gcMedic
        Me.viewMedic.Name = "viewMedic"
        Me.viewMedic.OptionsCustomization.AllowFilter = False
        Me.viewMedic.OptionsCustomization.AllowQuickHideColumns = False
        Me.viewMedic.OptionsDetail.AllowExpandEmptyDetails = True
        Me.viewMedic.OptionsDetail.AllowOnlyOneMasterRowExpanded = True
        Me.viewMedic.OptionsMenu.EnableColumnMenu = False
        Me.viewMedic.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewMedic.OptionsView.ColumnAutoWidth = False
        Me.viewMedic.OptionsView.ShowGroupPanel = False
        Me.viewMedic.OptionsView.ShowIndicator = False
        Me.viewMedic.OptionsView.ShowPreview = True
        Me.viewMedic.PreviewFieldName = "pm_medic_notes"
        Me.viewMedic.PreviewLineCount = 2
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Medication Notes"
        Me.GridColumn11.ColumnEdit = Me.editMedicNotes
        Me.GridColumn11.FieldName = "pm_medic_notes"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 0
        '
        'editMedicNotes
        '
        Me.editMedicNotes.AutoHeight = False
        Me.editMedicNotes.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.editMedicNotes.Name = "editMedicNotes"
        Me.editMedicNotes.ShowIcon = False
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "AM"
        Me.GridColumn12.ColumnEdit = Me.editCheck
        Me.GridColumn12.FieldName = "pm_medic_am"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 1
        '
        'editCheck
        '
        Me.editCheck.AutoHeight = False
        Me.editCheck.DisplayValueChecked = "Y"
        Me.editCheck.DisplayValueUnchecked = "N"
        Me.editCheck.Name = "editCheck"
        Me.editCheck.ValueChecked = "Y"
        Me.editCheck.ValueUnchecked = "N"
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Noon"
        Me.GridColumn13.ColumnEdit = Me.editCheck
        Me.GridColumn13.FieldName = "pm_medic_noon"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 2
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "PM"
        Me.GridColumn14.ColumnEdit = Me.editCheck
        Me.GridColumn14.FieldName = "pm_medic_pm"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 3
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Night"
        Me.GridColumn15.ColumnEdit = Me.editCheck
        Me.GridColumn15.FieldName = "pm_medic_night"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 4
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Long Term"
        Me.GridColumn16.ColumnEdit = Me.editCheck
        Me.GridColumn16.FieldName = "pm_medic_longterm"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 5
        '
        'GridColumn28
        '
        Me.GridColumn28.Caption = "Frequency"
        Me.GridColumn28.ColumnEdit = Me.editFrequency
        Me.GridColumn28.FieldName = "pm_frequency"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 8
        '
        'editFrequency
        '
        Me.editFrequency.AutoHeight = False
        Me.editFrequency.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.editFrequency.DropDownRows = 15
        Me.editFrequency.Items.AddRange(New Object() {"Every Day", "Every 2nd Day(1)", "Every 2nd Day(2)", "Every 3rd Day(1)", "Every 3rd Day(2)", "Every 3rd Day(3)", "Every 4th Day(1)", "Every 4th Day(2)", "Every 4th Day(3)", "Every 4th Day(4)", "1st Day", "Last Day", "Mondays", "Tuesdays", "Wednesdays", "Thursdays", "Fridays", "Saturdays", "Sundays"})
        Me.editFrequency.Name = "editFrequency"
        Me.editFrequency.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Set Dates"
        Me.GridColumn30.ColumnEdit = Me.editCheck
        Me.GridColumn30.FieldName = "pm_dates"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 9
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Start"
        Me.GridColumn26.ColumnEdit = Me.editDate
        Me.GridColumn26.FieldName = "pm_start_date"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = True
        Me.GridColumn26.VisibleIndex = 6
        '
        'editDate
        '
        Me.editDate.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.editDate.AutoHeight = False
        Me.editDate.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.editDate.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.editDate.Mask.UseMaskAsDisplayFormat = True
        Me.editDate.MinValue = New Date(1970, 1, 1, 0, 0, 0, 0)
        Me.editDate.Name = "editDate"
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "End"
        Me.GridColumn27.ColumnEdit = Me.editDate
        Me.GridColumn27.FieldName = "pm_end_date"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 7
        '
        'tabdocuments
        '
        Me.tabdocuments.Controls.Add(Me.PanelControl5)
        Me.tabdocuments.Name = "tabdocuments"
        Me.tabdocuments.Size = New System.Drawing.Size(696, 211)
        Me.tabdocuments.Text = "Documents"
        '
        'PanelControl5
        '
        Me.PanelControl5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl5.Controls.Add(Me.gcDocs)
        Me.PanelControl5.Controls.Add(Me.StandaloneBarDockControl4)
        Me.PanelControl5.Location = New System.Drawing.Point(3, 16)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(690, 192)
        Me.PanelControl5.TabIndex = 1
        '
        'gcDocs
        '
        Me.gcDocs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcDocs.Location = New System.Drawing.Point(2, 32)
        Me.gcDocs.MainView = Me.viewDocs
        Me.gcDocs.Name = "gcDocs"
        Me.gcDocs.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemMemoExEdit1, Me.editBrowseDocs, Me.editViewDoc})
        Me.gcDocs.Size = New System.Drawing.Size(686, 158)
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
        Me.GridColumn25.FieldName = "pd_desc"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = True
        Me.GridColumn25.VisibleIndex = 0
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "File Name"
        Me.GridColumn24.ColumnEdit = Me.editBrowseDocs
        Me.GridColumn24.FieldName = "pd_path"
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
        Me.editBrowseDocs.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Browse...", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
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
        Me.editViewDoc.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "View...", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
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
        Me.tabcustom.Size = New System.Drawing.Size(696, 211)
        Me.tabcustom.Text = "Custom"
        '
        'dtpCustom2
        '
        Me.dtpCustom2.EditValue = New Date(CType(0, Long))
        Me.dtpCustom2.Enabled = False
        Me.dtpCustom2.Location = New System.Drawing.Point(395, 26)
        Me.dtpCustom2.Name = "dtpCustom2"
        Me.dtpCustom2.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCustom2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCustom2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCustom2.Size = New System.Drawing.Size(115, 20)
        Me.dtpCustom2.TabIndex = 136
        '
        'dtpCustom3
        '
        Me.dtpCustom3.EditValue = New Date(CType(0, Long))
        Me.dtpCustom3.Enabled = False
        Me.dtpCustom3.Location = New System.Drawing.Point(395, 46)
        Me.dtpCustom3.Name = "dtpCustom3"
        Me.dtpCustom3.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCustom3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCustom3.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCustom3.Size = New System.Drawing.Size(115, 20)
        Me.dtpCustom3.TabIndex = 135
        '
        'dtpCustom4
        '
        Me.dtpCustom4.EditValue = New Date(CType(0, Long))
        Me.dtpCustom4.Enabled = False
        Me.dtpCustom4.Location = New System.Drawing.Point(395, 66)
        Me.dtpCustom4.Name = "dtpCustom4"
        Me.dtpCustom4.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCustom4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCustom4.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCustom4.Size = New System.Drawing.Size(115, 20)
        Me.dtpCustom4.TabIndex = 134
        '
        'dtpCustom5
        '
        Me.dtpCustom5.EditValue = New Date(CType(0, Long))
        Me.dtpCustom5.Enabled = False
        Me.dtpCustom5.Location = New System.Drawing.Point(395, 86)
        Me.dtpCustom5.Name = "dtpCustom5"
        Me.dtpCustom5.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCustom5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCustom5.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCustom5.Size = New System.Drawing.Size(115, 20)
        Me.dtpCustom5.TabIndex = 133
        '
        'dtpCustom6
        '
        Me.dtpCustom6.EditValue = New Date(CType(0, Long))
        Me.dtpCustom6.Enabled = False
        Me.dtpCustom6.Location = New System.Drawing.Point(395, 106)
        Me.dtpCustom6.Name = "dtpCustom6"
        Me.dtpCustom6.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCustom6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCustom6.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCustom6.Size = New System.Drawing.Size(115, 20)
        Me.dtpCustom6.TabIndex = 132
        '
        'dtpCustom7
        '
        Me.dtpCustom7.EditValue = New Date(CType(0, Long))
        Me.dtpCustom7.Enabled = False
        Me.dtpCustom7.Location = New System.Drawing.Point(395, 126)
        Me.dtpCustom7.Name = "dtpCustom7"
        Me.dtpCustom7.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCustom7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCustom7.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCustom7.Size = New System.Drawing.Size(115, 20)
        Me.dtpCustom7.TabIndex = 131
        '
        'dtpCustom8
        '
        Me.dtpCustom8.EditValue = New Date(CType(0, Long))
        Me.dtpCustom8.Enabled = False
        Me.dtpCustom8.Location = New System.Drawing.Point(395, 146)
        Me.dtpCustom8.Name = "dtpCustom8"
        Me.dtpCustom8.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCustom8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCustom8.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCustom8.Size = New System.Drawing.Size(115, 20)
        Me.dtpCustom8.TabIndex = 130
        '
        'dtpCustom9
        '
        Me.dtpCustom9.EditValue = New Date(CType(0, Long))
        Me.dtpCustom9.Enabled = False
        Me.dtpCustom9.Location = New System.Drawing.Point(395, 166)
        Me.dtpCustom9.Name = "dtpCustom9"
        Me.dtpCustom9.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCustom9.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCustom9.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCustom9.Size = New System.Drawing.Size(115, 20)
        Me.dtpCustom9.TabIndex = 129
        '
        'dtpCustom1
        '
        Me.dtpCustom1.EditValue = New Date(CType(0, Long))
        Me.dtpCustom1.Enabled = False
        Me.dtpCustom1.Location = New System.Drawing.Point(395, 6)
        Me.dtpCustom1.Name = "dtpCustom1"
        Me.dtpCustom1.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpCustom1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpCustom1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtpCustom1.Size = New System.Drawing.Size(115, 20)
        Me.dtpCustom1.TabIndex = 128
        '
        'chkCustom9
        '
        Me.chkCustom9.Enabled = False
        Me.chkCustom9.Location = New System.Drawing.Point(365, 167)
        Me.chkCustom9.MenuManager = Me.BarManager1
        Me.chkCustom9.Name = "chkCustom9"
        Me.chkCustom9.Properties.Caption = ""
        Me.chkCustom9.Size = New System.Drawing.Size(24, 19)
        Me.chkCustom9.TabIndex = 127
        '
        'chkCustom8
        '
        Me.chkCustom8.Enabled = False
        Me.chkCustom8.Location = New System.Drawing.Point(365, 147)
        Me.chkCustom8.MenuManager = Me.BarManager1
        Me.chkCustom8.Name = "chkCustom8"
        Me.chkCustom8.Properties.Caption = ""
        Me.chkCustom8.Size = New System.Drawing.Size(24, 19)
        Me.chkCustom8.TabIndex = 126
        '
        'chkCustom7
        '
        Me.chkCustom7.Enabled = False
        Me.chkCustom7.Location = New System.Drawing.Point(365, 127)
        Me.chkCustom7.MenuManager = Me.BarManager1
        Me.chkCustom7.Name = "chkCustom7"
        Me.chkCustom7.Properties.Caption = ""
        Me.chkCustom7.Size = New System.Drawing.Size(24, 19)
        Me.chkCustom7.TabIndex = 125
        '
        'chkCustom6
        '
        Me.chkCustom6.Enabled = False
        Me.chkCustom6.Location = New System.Drawing.Point(365, 107)
        Me.chkCustom6.MenuManager = Me.BarManager1
        Me.chkCustom6.Name = "chkCustom6"
        Me.chkCustom6.Properties.Caption = ""
        Me.chkCustom6.Size = New System.Drawing.Size(24, 19)
        Me.chkCustom6.TabIndex = 124
        '
        'chkCustom5
        '
        Me.chkCustom5.Enabled = False
        Me.chkCustom5.Location = New System.Drawing.Point(365, 87)
        Me.chkCustom5.MenuManager = Me.BarManager1
        Me.chkCustom5.Name = "chkCustom5"
        Me.chkCustom5.Properties.Caption = ""
        Me.chkCustom5.Size = New System.Drawing.Size(24, 19)
        Me.chkCustom5.TabIndex = 123
        '
        'chkCustom4
        '
        Me.chkCustom4.Enabled = False
        Me.chkCustom4.Location = New System.Drawing.Point(365, 67)
        Me.chkCustom4.MenuManager = Me.BarManager1
        Me.chkCustom4.Name = "chkCustom4"
        Me.chkCustom4.Properties.Caption = ""
        Me.chkCustom4.Size = New System.Drawing.Size(24, 19)
        Me.chkCustom4.TabIndex = 122
        '
        'chkCustom3
        '
        Me.chkCustom3.Enabled = False
        Me.chkCustom3.Location = New System.Drawing.Point(365, 47)
        Me.chkCustom3.MenuManager = Me.BarManager1
        Me.chkCustom3.Name = "chkCustom3"
        Me.chkCustom3.Properties.Caption = ""
        Me.chkCustom3.Size = New System.Drawing.Size(24, 19)
        Me.chkCustom3.TabIndex = 121
        '
        'chkCustom2
        '
        Me.chkCustom2.Enabled = False
        Me.chkCustom2.Location = New System.Drawing.Point(365, 27)
        Me.chkCustom2.MenuManager = Me.BarManager1
        Me.chkCustom2.Name = "chkCustom2"
        Me.chkCustom2.Properties.Caption = ""
        Me.chkCustom2.Size = New System.Drawing.Size(24, 19)
        Me.chkCustom2.TabIndex = 120
        '
        'chkCustom1
        '
        Me.chkCustom1.Enabled = False
        Me.chkCustom1.Location = New System.Drawing.Point(365, 7)
        Me.chkCustom1.MenuManager = Me.BarManager1
        Me.chkCustom1.Name = "chkCustom1"
        Me.chkCustom1.Properties.Caption = ""
        Me.chkCustom1.Size = New System.Drawing.Size(24, 19)
        Me.chkCustom1.TabIndex = 119
        '
        'lblCustom9
        '
        Me.lblCustom9.Appearance.Options.UseTextOptions = True
        Me.lblCustom9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCustom9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCustom9.Enabled = False
        Me.lblCustom9.Location = New System.Drawing.Point(3, 169)
        Me.lblCustom9.Name = "lblCustom9"
        Me.lblCustom9.Size = New System.Drawing.Size(156, 13)
        Me.lblCustom9.TabIndex = 118
        Me.lblCustom9.Text = "Custom Field 9"
        '
        'txtCustom9
        '
        Me.txtCustom9.Enabled = False
        Me.txtCustom9.Location = New System.Drawing.Point(165, 166)
        Me.txtCustom9.MenuManager = Me.BarManager1
        Me.txtCustom9.Name = "txtCustom9"
        Me.txtCustom9.Properties.MaxLength = 100
        Me.txtCustom9.Size = New System.Drawing.Size(182, 20)
        Me.txtCustom9.TabIndex = 117
        '
        'lblCustom8
        '
        Me.lblCustom8.Appearance.Options.UseTextOptions = True
        Me.lblCustom8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCustom8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCustom8.Enabled = False
        Me.lblCustom8.Location = New System.Drawing.Point(3, 149)
        Me.lblCustom8.Name = "lblCustom8"
        Me.lblCustom8.Size = New System.Drawing.Size(156, 13)
        Me.lblCustom8.TabIndex = 116
        Me.lblCustom8.Text = "Custom Field 8"
        '
        'txtCustom8
        '
        Me.txtCustom8.Enabled = False
        Me.txtCustom8.Location = New System.Drawing.Point(165, 146)
        Me.txtCustom8.MenuManager = Me.BarManager1
        Me.txtCustom8.Name = "txtCustom8"
        Me.txtCustom8.Properties.MaxLength = 100
        Me.txtCustom8.Size = New System.Drawing.Size(182, 20)
        Me.txtCustom8.TabIndex = 115
        '
        'lblCustom7
        '
        Me.lblCustom7.Appearance.Options.UseTextOptions = True
        Me.lblCustom7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCustom7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCustom7.Enabled = False
        Me.lblCustom7.Location = New System.Drawing.Point(3, 129)
        Me.lblCustom7.Name = "lblCustom7"
        Me.lblCustom7.Size = New System.Drawing.Size(156, 13)
        Me.lblCustom7.TabIndex = 114
        Me.lblCustom7.Text = "Custom Field 7"
        '
        'txtCustom7
        '
        Me.txtCustom7.Enabled = False
        Me.txtCustom7.Location = New System.Drawing.Point(165, 126)
        Me.txtCustom7.MenuManager = Me.BarManager1
        Me.txtCustom7.Name = "txtCustom7"
        Me.txtCustom7.Properties.MaxLength = 100
        Me.txtCustom7.Size = New System.Drawing.Size(182, 20)
        Me.txtCustom7.TabIndex = 113
        '
        'lblCustom6
        '
        Me.lblCustom6.Appearance.Options.UseTextOptions = True
        Me.lblCustom6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCustom6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCustom6.Enabled = False
        Me.lblCustom6.Location = New System.Drawing.Point(3, 109)
        Me.lblCustom6.Name = "lblCustom6"
        Me.lblCustom6.Size = New System.Drawing.Size(156, 13)
        Me.lblCustom6.TabIndex = 112
        Me.lblCustom6.Text = "Custom Field 6"
        '
        'txtCustom6
        '
        Me.txtCustom6.Enabled = False
        Me.txtCustom6.Location = New System.Drawing.Point(165, 106)
        Me.txtCustom6.MenuManager = Me.BarManager1
        Me.txtCustom6.Name = "txtCustom6"
        Me.txtCustom6.Properties.MaxLength = 100
        Me.txtCustom6.Size = New System.Drawing.Size(182, 20)
        Me.txtCustom6.TabIndex = 111
        '
        'lblCustom5
        '
        Me.lblCustom5.Appearance.Options.UseTextOptions = True
        Me.lblCustom5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCustom5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCustom5.Enabled = False
        Me.lblCustom5.Location = New System.Drawing.Point(3, 89)
        Me.lblCustom5.Name = "lblCustom5"
        Me.lblCustom5.Size = New System.Drawing.Size(156, 13)
        Me.lblCustom5.TabIndex = 110
        Me.lblCustom5.Text = "Custom Field 5"
        '
        'txtCustom5
        '
        Me.txtCustom5.Enabled = False
        Me.txtCustom5.Location = New System.Drawing.Point(165, 86)
        Me.txtCustom5.MenuManager = Me.BarManager1
        Me.txtCustom5.Name = "txtCustom5"
        Me.txtCustom5.Properties.MaxLength = 100
        Me.txtCustom5.Size = New System.Drawing.Size(182, 20)
        Me.txtCustom5.TabIndex = 109
        '
        'lblCustom4
        '
        Me.lblCustom4.Appearance.Options.UseTextOptions = True
        Me.lblCustom4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCustom4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCustom4.Enabled = False
        Me.lblCustom4.Location = New System.Drawing.Point(3, 69)
        Me.lblCustom4.Name = "lblCustom4"
        Me.lblCustom4.Size = New System.Drawing.Size(156, 13)
        Me.lblCustom4.TabIndex = 108
        Me.lblCustom4.Text = "Custom Field 4"
        '
        'txtCustom4
        '
        Me.txtCustom4.Enabled = False
        Me.txtCustom4.Location = New System.Drawing.Point(165, 66)
        Me.txtCustom4.MenuManager = Me.BarManager1
        Me.txtCustom4.Name = "txtCustom4"
        Me.txtCustom4.Properties.MaxLength = 100
        Me.txtCustom4.Size = New System.Drawing.Size(182, 20)
        Me.txtCustom4.TabIndex = 107
        '
        'LabelControl38
        '
        Me.LabelControl38.Location = New System.Drawing.Point(163, 192)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(184, 13)
        Me.LabelControl38.TabIndex = 106
        Me.LabelControl38.Text = "Configure custom fields in Preferences"
        '
        'lblCustom3
        '
        Me.lblCustom3.Appearance.Options.UseTextOptions = True
        Me.lblCustom3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCustom3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCustom3.Enabled = False
        Me.lblCustom3.Location = New System.Drawing.Point(3, 49)
        Me.lblCustom3.Name = "lblCustom3"
        Me.lblCustom3.Size = New System.Drawing.Size(156, 13)
        Me.lblCustom3.TabIndex = 105
        Me.lblCustom3.Text = "Custom Field 3"
        '
        'txtCustom3
        '
        Me.txtCustom3.Enabled = False
        Me.txtCustom3.Location = New System.Drawing.Point(165, 46)
        Me.txtCustom3.MenuManager = Me.BarManager1
        Me.txtCustom3.Name = "txtCustom3"
        Me.txtCustom3.Properties.MaxLength = 100
        Me.txtCustom3.Size = New System.Drawing.Size(182, 20)
        Me.txtCustom3.TabIndex = 104
        '
        'lblCustom2
        '
        Me.lblCustom2.Appearance.Options.UseTextOptions = True
        Me.lblCustom2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCustom2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCustom2.Enabled = False
        Me.lblCustom2.Location = New System.Drawing.Point(3, 29)
        Me.lblCustom2.Name = "lblCustom2"
        Me.lblCustom2.Size = New System.Drawing.Size(156, 13)
        Me.lblCustom2.TabIndex = 103
        Me.lblCustom2.Text = "Custom Field 2"
        '
        'txtCustom2
        '
        Me.txtCustom2.Enabled = False
        Me.txtCustom2.Location = New System.Drawing.Point(165, 26)
        Me.txtCustom2.MenuManager = Me.BarManager1
        Me.txtCustom2.Name = "txtCustom2"
        Me.txtCustom2.Properties.MaxLength = 100
        Me.txtCustom2.Size = New System.Drawing.Size(182, 20)
        Me.txtCustom2.TabIndex = 102
        '
        'lblCustom1
        '
        Me.lblCustom1.Appearance.Options.UseTextOptions = True
        Me.lblCustom1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCustom1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCustom1.Enabled = False
        Me.lblCustom1.Location = New System.Drawing.Point(3, 9)
        Me.lblCustom1.Name = "lblCustom1"
        Me.lblCustom1.Size = New System.Drawing.Size(156, 13)
        Me.lblCustom1.TabIndex = 101
        Me.lblCustom1.Text = "Custom Field 1"
        '
        'txtCustom1
        '
        Me.txtCustom1.Enabled = False
        Me.txtCustom1.Location = New System.Drawing.Point(165, 6)
        Me.txtCustom1.MenuManager = Me.BarManager1
        Me.txtCustom1.Name = "txtCustom1"
        Me.txtCustom1.Properties.MaxLength = 100
        Me.txtCustom1.Size = New System.Drawing.Size(182, 20)
        Me.txtCustom1.TabIndex = 100
        '
        'tabweight
        '
        Me.tabweight.Controls.Add(Me.PanelControl3)
        Me.tabweight.Name = "tabweight"
        Me.tabweight.Size = New System.Drawing.Size(696, 211)
        Me.tabweight.Text = "Weight"
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.gcWeight)
        Me.PanelControl3.Controls.Add(Me.StandaloneBarDockControl2)
        Me.PanelControl3.Location = New System.Drawing.Point(3, 16)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(690, 192)
        Me.PanelControl3.TabIndex = 0
        '
        'gcWeight
        '
        Me.gcWeight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcWeight.Location = New System.Drawing.Point(2, 32)
        Me.gcWeight.MainView = Me.viewWeight
        Me.gcWeight.Name = "gcWeight"
        Me.gcWeight.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.editWeight})
        Me.gcWeight.Size = New System.Drawing.Size(686, 158)
        Me.gcWeight.TabIndex = 0
        Me.gcWeight.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewWeight})
        '
        'viewWeight
        '
        Me.viewWeight.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn8, Me.GridColumn9, Me.GridColumn10})
        Me.viewWeight.GridControl = Me.gcWeight
        Me.viewWeight.Name = "viewWeight"
        Me.viewWeight.OptionsCustomization.AllowFilter = False
        Me.viewWeight.OptionsCustomization.AllowQuickHideColumns = False
        Me.viewWeight.OptionsMenu.EnableColumnMenu = False
        Me.viewWeight.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewWeight.OptionsView.ColumnAutoWidth = False
        Me.viewWeight.OptionsView.ShowGroupPanel = False
        Me.viewWeight.OptionsView.ShowIndicator = False
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Date"
        Me.GridColumn8.FieldName = "pw_date"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 0
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Weight (kg)"
        Me.GridColumn9.ColumnEdit = Me.editWeight
        Me.GridColumn9.DisplayFormat.FormatString = "0.000"
        Me.GridColumn9.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn9.FieldName = "pw_weight"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 1
        '
        'editWeight
        '
        Me.editWeight.AutoHeight = False
        Me.editWeight.Mask.EditMask = "f3"
        Me.editWeight.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.editWeight.Mask.UseMaskAsDisplayFormat = True
        Me.editWeight.Name = "editWeight"
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Notes"
        Me.GridColumn10.FieldName = "pw_notes"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 2
        '
        'tabgroom
        '
        Me.tabgroom.Controls.Add(Me.LabelControl32)
        Me.tabgroom.Controls.Add(Me.LabelControl31)
        Me.tabgroom.Controls.Add(Me.cmbGroomer)
        Me.tabgroom.Controls.Add(Me.LabelControl30)
        Me.tabgroom.Controls.Add(Me.txtGroomNotes)
        Me.tabgroom.Name = "tabgroom"
        Me.tabgroom.Size = New System.Drawing.Size(696, 211)
        Me.tabgroom.Text = "Grooming"
        '
        'LabelControl32
        '
        Me.LabelControl32.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl32.Location = New System.Drawing.Point(114, 186)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(173, 13)
        Me.LabelControl32.TabIndex = 11
        Me.LabelControl32.Text = "(Notes are copied into new booking)"
        '
        'LabelControl31
        '
        Me.LabelControl31.Location = New System.Drawing.Point(80, 40)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl31.TabIndex = 10
        Me.LabelControl31.Text = "Notes"
        '
        'cmbGroomer
        '
        Me.cmbGroomer.Location = New System.Drawing.Point(114, 11)
        Me.cmbGroomer.Name = "cmbGroomer"
        Me.cmbGroomer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGroomer.Properties.Items.AddRange(New Object() {"Male", "Female"})
        Me.cmbGroomer.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbGroomer.Size = New System.Drawing.Size(162, 20)
        Me.cmbGroomer.TabIndex = 9
        '
        'LabelControl30
        '
        Me.LabelControl30.Location = New System.Drawing.Point(29, 14)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(79, 13)
        Me.LabelControl30.TabIndex = 8
        Me.LabelControl30.Text = "Default Groomer"
        '
        'txtGroomNotes
        '
        Me.txtGroomNotes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtGroomNotes.Location = New System.Drawing.Point(114, 37)
        Me.txtGroomNotes.MenuManager = Me.BarManager1
        Me.txtGroomNotes.Name = "txtGroomNotes"
        Me.txtGroomNotes.Size = New System.Drawing.Size(559, 143)
        Me.txtGroomNotes.TabIndex = 0
        '
        'tabnotes
        '
        Me.tabnotes.Controls.Add(Me.LabelControl29)
        Me.tabnotes.Controls.Add(Me.txtNotes)
        Me.tabnotes.Name = "tabnotes"
        Me.tabnotes.Size = New System.Drawing.Size(696, 211)
        Me.tabnotes.Text = "Notes"
        '
        'LabelControl29
        '
        Me.LabelControl29.Location = New System.Drawing.Point(11, 7)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(214, 13)
        Me.LabelControl29.TabIndex = 92
        Me.LabelControl29.Text = "These notes are also printed on the run card"
        '
        'txtNotes
        '
        Me.txtNotes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNotes.Location = New System.Drawing.Point(11, 26)
        Me.txtNotes.MenuManager = Me.BarManager1
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(676, 172)
        Me.txtNotes.TabIndex = 0
        '
        'tabbookings
        '
        Me.tabbookings.Controls.Add(Me.PanelControl4)
        Me.tabbookings.Name = "tabbookings"
        Me.tabbookings.Size = New System.Drawing.Size(696, 211)
        Me.tabbookings.Text = "Bookings"
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Controls.Add(Me.gcHistory)
        Me.PanelControl4.Controls.Add(Me.StandaloneBarDockControl3)
        Me.PanelControl4.Location = New System.Drawing.Point(3, 16)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(689, 192)
        Me.PanelControl4.TabIndex = 0
        '
        'gcHistory
        '
        Me.gcHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcHistory.Location = New System.Drawing.Point(2, 32)
        Me.gcHistory.MainView = Me.viewHistory
        Me.gcHistory.Name = "gcHistory"
        Me.gcHistory.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.editStatusImage})
        Me.gcHistory.Size = New System.Drawing.Size(685, 158)
        Me.gcHistory.TabIndex = 0
        Me.gcHistory.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewHistory})
        '
        'viewHistory
        '
        Me.viewHistory.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn31, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7})
        Me.viewHistory.GridControl = Me.gcHistory
        Me.viewHistory.Name = "viewHistory"
        Me.viewHistory.OptionsBehavior.Editable = False
        Me.viewHistory.OptionsCustomization.AllowFilter = False
        Me.viewHistory.OptionsCustomization.AllowQuickHideColumns = False
        Me.viewHistory.OptionsMenu.EnableColumnMenu = False
        Me.viewHistory.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewHistory.OptionsView.ColumnAutoWidth = False
        Me.viewHistory.OptionsView.ShowGroupPanel = False
        Me.viewHistory.OptionsView.ShowIndicator = False
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "Status"
        Me.GridColumn31.ColumnEdit = Me.editStatusImage
        Me.GridColumn31.FieldName = "bk_status"
        Me.GridColumn31.Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.OptionsColumn.AllowMove = False
        Me.GridColumn31.OptionsColumn.AllowShowHide = False
        Me.GridColumn31.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.GridColumn31.OptionsFilter.AllowFilter = False
        Me.GridColumn31.Visible = True
        Me.GridColumn31.VisibleIndex = 0
        '
        'editStatusImage
        '
        Me.editStatusImage.AutoHeight = False
        Me.editStatusImage.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.editStatusImage.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.editStatusImage.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "", 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "V", 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "C", 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "N", 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "P", 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "S", 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", "O", 6)})
        Me.editStatusImage.Name = "editStatusImage"
        Me.editStatusImage.SmallImages = Me.ImageCollection1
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
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Bk ID"
        Me.GridColumn1.FieldName = "bi_bk_no"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 1
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "In Date"
        Me.GridColumn2.FieldName = "bi_checkin_date"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 2
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "In Time"
        Me.GridColumn3.FieldName = "bi_est_checkin_time"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 3
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Out Date"
        Me.GridColumn4.FieldName = "bi_checkout_date"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 4
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Out Time"
        Me.GridColumn5.FieldName = "bi_est_checkout_time"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 5
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Total"
        Me.GridColumn6.DisplayFormat.FormatString = "c"
        Me.GridColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn6.FieldName = "bk_gross_amt"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 6
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Unpaid"
        Me.GridColumn7.DisplayFormat.FormatString = "c"
        Me.GridColumn7.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn7.FieldName = "bk_amt_outstanding"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 7
        '
        'tabscores
        '
        Me.tabscores.Controls.Add(Me.txtScoreText)
        Me.tabscores.Controls.Add(Me.txtScores)
        Me.tabscores.Controls.Add(Me.txtTotalScore)
        Me.tabscores.Controls.Add(Me.lstScores)
        Me.tabscores.Controls.Add(Me.cmbScoreType)
        Me.tabscores.Controls.Add(Me.LabelControl28)
        Me.tabscores.Controls.Add(Me.LabelControl27)
        Me.tabscores.Controls.Add(Me.LabelControl26)
        Me.tabscores.Controls.Add(Me.LabelControl25)
        Me.tabscores.Name = "tabscores"
        Me.tabscores.Size = New System.Drawing.Size(696, 211)
        Me.tabscores.Text = "Scores"
        '
        'txtScoreText
        '
        Me.txtScoreText.Location = New System.Drawing.Point(497, 68)
        Me.txtScoreText.MenuManager = Me.BarManager1
        Me.txtScoreText.Name = "txtScoreText"
        Me.txtScoreText.Size = New System.Drawing.Size(137, 96)
        Me.txtScoreText.TabIndex = 4
        '
        'txtScores
        '
        Me.txtScores.Location = New System.Drawing.Point(497, 16)
        Me.txtScores.Name = "txtScores"
        Me.txtScores.Properties.ReadOnly = True
        Me.txtScores.Size = New System.Drawing.Size(137, 20)
        Me.txtScores.TabIndex = 2
        '
        'txtTotalScore
        '
        Me.txtTotalScore.Location = New System.Drawing.Point(497, 42)
        Me.txtTotalScore.Name = "txtTotalScore"
        Me.txtTotalScore.Properties.ReadOnly = True
        Me.txtTotalScore.Size = New System.Drawing.Size(137, 20)
        Me.txtTotalScore.TabIndex = 3
        '
        'lstScores
        '
        Me.lstScores.Location = New System.Drawing.Point(106, 42)
        Me.lstScores.Name = "lstScores"
        Me.lstScores.Size = New System.Drawing.Size(248, 122)
        Me.lstScores.TabIndex = 1
        '
        'cmbScoreType
        '
        Me.cmbScoreType.Location = New System.Drawing.Point(106, 16)
        Me.cmbScoreType.Name = "cmbScoreType"
        Me.cmbScoreType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbScoreType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbScoreType.Size = New System.Drawing.Size(248, 20)
        Me.cmbScoreType.TabIndex = 0
        '
        'LabelControl28
        '
        Me.LabelControl28.Location = New System.Drawing.Point(69, 45)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl28.TabIndex = 3
        Me.LabelControl28.Text = "Values"
        '
        'LabelControl27
        '
        Me.LabelControl27.Location = New System.Drawing.Point(402, 19)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(89, 13)
        Me.LabelControl27.TabIndex = 2
        Me.LabelControl27.Text = "Preferences set to"
        '
        'LabelControl26
        '
        Me.LabelControl26.Location = New System.Drawing.Point(437, 45)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(54, 13)
        Me.LabelControl26.TabIndex = 1
        Me.LabelControl26.Text = "Total Score"
        '
        'LabelControl25
        '
        Me.LabelControl25.Location = New System.Drawing.Point(76, 19)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl25.TabIndex = 0
        Me.LabelControl25.Text = "Type"
        '
        'cmbBreed
        '
        Me.cmbBreed.Location = New System.Drawing.Point(76, 90)
        Me.cmbBreed.Name = "cmbBreed"
        Me.cmbBreed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBreed.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbBreed.Size = New System.Drawing.Size(155, 20)
        Me.cmbBreed.TabIndex = 2
        '
        'cmbColour
        '
        Me.cmbColour.Location = New System.Drawing.Point(76, 116)
        Me.cmbColour.Name = "cmbColour"
        Me.cmbColour.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbColour.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbColour.Size = New System.Drawing.Size(155, 20)
        Me.cmbColour.TabIndex = 3
        '
        'cmbVet
        '
        Me.cmbVet.Location = New System.Drawing.Point(76, 142)
        Me.cmbVet.Name = "cmbVet"
        Me.cmbVet.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbVet.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbVet.Size = New System.Drawing.Size(235, 20)
        Me.cmbVet.TabIndex = 4
        '
        'cmbSex
        '
        Me.cmbSex.Location = New System.Drawing.Point(414, 40)
        Me.cmbSex.Name = "cmbSex"
        Me.cmbSex.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSex.Properties.Items.AddRange(New Object() {"", "Male", "Female"})
        Me.cmbSex.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbSex.Size = New System.Drawing.Size(82, 20)
        Me.cmbSex.TabIndex = 7
        '
        'cmbSpeyed
        '
        Me.cmbSpeyed.Location = New System.Drawing.Point(414, 66)
        Me.cmbSpeyed.Name = "cmbSpeyed"
        Me.cmbSpeyed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSpeyed.Properties.Items.AddRange(New Object() {"", "Yes", "No"})
        Me.cmbSpeyed.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbSpeyed.Size = New System.Drawing.Size(82, 20)
        Me.cmbSpeyed.TabIndex = 8
        '
        'cmbIsolate
        '
        Me.cmbIsolate.Location = New System.Drawing.Point(414, 90)
        Me.cmbIsolate.Name = "cmbIsolate"
        Me.cmbIsolate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbIsolate.Properties.Items.AddRange(New Object() {"Yes", "No"})
        Me.cmbIsolate.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbIsolate.Size = New System.Drawing.Size(82, 20)
        Me.cmbIsolate.TabIndex = 9
        '
        'cmbAnimal
        '
        Me.cmbAnimal.Location = New System.Drawing.Point(76, 66)
        Me.cmbAnimal.Name = "cmbAnimal"
        Me.cmbAnimal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAnimal.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbAnimal.Size = New System.Drawing.Size(155, 20)
        Me.cmbAnimal.TabIndex = 1
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(76, 40)
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.MaxLength = 20
        Me.txtName.Size = New System.Drawing.Size(155, 20)
        Me.txtName.TabIndex = 0
        '
        'lblPetNo
        '
        Me.lblPetNo.Location = New System.Drawing.Point(414, 14)
        Me.lblPetNo.Name = "lblPetNo"
        Me.lblPetNo.Properties.Appearance.Options.UseTextOptions = True
        Me.lblPetNo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblPetNo.Properties.ReadOnly = True
        Me.lblPetNo.Size = New System.Drawing.Size(82, 20)
        Me.lblPetNo.TabIndex = 6
        Me.lblPetNo.TabStop = False
        '
        'txtWarning
        '
        Me.txtWarning.Location = New System.Drawing.Point(414, 142)
        Me.txtWarning.Name = "txtWarning"
        Me.txtWarning.Properties.MaxLength = 255
        Me.txtWarning.Size = New System.Drawing.Size(266, 20)
        Me.txtWarning.TabIndex = 11
        '
        'txtWeight
        '
        Me.txtWeight.Location = New System.Drawing.Point(414, 116)
        Me.txtWeight.Name = "txtWeight"
        Me.txtWeight.Properties.Mask.EditMask = "f3"
        Me.txtWeight.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtWeight.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtWeight.Size = New System.Drawing.Size(82, 20)
        Me.txtWeight.TabIndex = 10
        '
        'txtCustomer
        '
        Me.txtCustomer.Location = New System.Drawing.Point(76, 14)
        Me.txtCustomer.Name = "txtCustomer"
        Me.txtCustomer.Properties.ReadOnly = True
        Me.txtCustomer.Size = New System.Drawing.Size(155, 20)
        Me.txtCustomer.TabIndex = 0
        Me.txtCustomer.TabStop = False
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(54, 43)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(16, 13)
        Me.LabelControl18.TabIndex = 17
        Me.LabelControl18.Text = "Pet"
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(39, 69)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl17.TabIndex = 16
        Me.LabelControl17.Text = "Animal"
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(39, 119)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl16.TabIndex = 15
        Me.LabelControl16.Text = "Colour"
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(54, 145)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(16, 13)
        Me.LabelControl15.TabIndex = 14
        Me.LabelControl15.Text = "Vet"
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(378, 17)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl14.TabIndex = 13
        Me.LabelControl14.Text = "Pet ID"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(349, 69)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl13.TabIndex = 12
        Me.LabelControl13.Text = "Spay./Neut."
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(363, 145)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl12.TabIndex = 11
        Me.LabelControl12.Text = "Warnings"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(550, 43)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl11.TabIndex = 10
        Me.LabelControl11.Text = "Age"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(538, 69)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl10.TabIndex = 9
        Me.LabelControl10.Text = "D.o.B."
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(42, 93)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl9.TabIndex = 8
        Me.LabelControl9.Text = "Breed"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(685, 43)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(8, 13)
        Me.LabelControl8.TabIndex = 7
        Me.LabelControl8.Text = "m"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(623, 43)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl7.TabIndex = 6
        Me.LabelControl7.Text = "y"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(390, 43)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(18, 13)
        Me.LabelControl6.TabIndex = 5
        Me.LabelControl6.Text = "Sex"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(375, 93)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "Isolate"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(375, 119)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Weight"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(502, 119)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "(kg)"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(24, 17)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Customer"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.CausesValidation = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(659, 444)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(65, 25)
        Me.btnCancel.TabIndex = 111
        Me.btnCancel.Text = "Cancel"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.Location = New System.Drawing.Point(588, 444)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(65, 25)
        Me.btnSave.TabIndex = 100
        Me.btnSave.Text = "Save"
        '
        'txtOLBreed
        '
        Me.txtOLBreed.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOLBreed.Location = New System.Drawing.Point(4, 5)
        Me.txtOLBreed.MenuManager = Me.BarManager1
        Me.txtOLBreed.Name = "txtOLBreed"
        Me.txtOLBreed.Size = New System.Drawing.Size(76, 20)
        Me.txtOLBreed.TabIndex = 0
        '
        'frmXPetDetails
        '
        Me.AcceptButton = Me.btnSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(736, 509)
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
        Me.MinimumSize = New System.Drawing.Size(752, 547)
        Me.Name = "frmXPetDetails"
        Me.Text = "frmXPetDetails"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.chkDoB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonths.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDOB.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDOB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab.ResumeLayout(False)
        Me.tabdetails.ResumeLayout(False)
        Me.tabdetails.PerformLayout()
        CType(Me.memoInventory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbPhoto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCollarSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPins.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDeceased.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMicrochip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabinoc.ResumeLayout(False)
        CType(Me.gcInoc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewInoc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstInoc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabfeed.ResumeLayout(False)
        Me.tabfeed.PerformLayout()
        CType(Me.cmbFeedType2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.chkFeedAM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFeedNoon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFeedNight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFeedPM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeedNotes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFeedType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabmedic.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.gcMedic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewMedic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editMedicNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editCheck, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editFrequency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editDate.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabdocuments.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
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
        Me.tabweight.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.gcWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewWeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editWeight, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabgroom.ResumeLayout(False)
        Me.tabgroom.PerformLayout()
        CType(Me.cmbGroomer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroomNotes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabnotes.ResumeLayout(False)
        Me.tabnotes.PerformLayout()
        CType(Me.txtNotes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabbookings.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.gcHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editStatusImage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabscores.ResumeLayout(False)
        Me.tabscores.PerformLayout()
        CType(Me.txtScoreText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScores.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalScore.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstScores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbScoreType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBreed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbColour.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbVet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSex.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbSpeyed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbIsolate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAnimal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPetNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWarning.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustomer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOLBreed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
