Namespace PA
Partial Class frmXReports
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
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
        Dim EditorButtonImageOptions4 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject14 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject15 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject16 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions5 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject17 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject18 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject19 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject20 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions6 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject21 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject22 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject23 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject24 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions7 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject25 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject26 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject27 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject28 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions8 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject29 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject30 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject31 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject32 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions9 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject33 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject34 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject35 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject36 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions10 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject37 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject38 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject39 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject40 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions11 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject41 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject42 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject43 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject44 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions12 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject45 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject46 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject47 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject48 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXReports))
        Me.tab = New DevExpress.XtraTab.XtraTabControl()
        Me.builtin = New DevExpress.XtraTab.XtraTabPage()
        Me.popupTriggers = New DevExpress.XtraEditors.PopupContainerControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.listBkTypes = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.listTriggers = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.gcReport = New DevExpress.XtraGrid.GridControl()
        Me.viewReport = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editHeader = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editActive = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editTranslate = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pa_printer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editPAPrinter = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editEmailBuiltIn = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.lanrelixtriggers = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editCopies = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.editTriggerLanreLix = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RTF = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.gcRTF = New DevExpress.XtraGrid.GridControl()
        Me.viewRTF = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.advanced = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editAdvanced = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.printer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editPrinter = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.editor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editRTF = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.email = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editEmailRTF = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.rtftriggers = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editTriggerRTF = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.rtf_no = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.rtf_email_no = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.StandaloneBarDockControl1 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.barRTF = New DevExpress.XtraBars.Bar()
        Me.mnuRTFAdd = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuRTFModify = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuRTFRemove = New DevExpress.XtraBars.BarButtonItem()
        Me.barMSWord = New DevExpress.XtraBars.Bar()
        Me.mnuMSWordAdd = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuMSWordModify = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuMSWordRemove = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl2 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barCustom = New DevExpress.XtraBars.Bar()
        Me.mnuCustomAdd = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuCustomModify = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuCustomRemove = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl3 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.mnuTransAdd = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuTransModify = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuTransRemove = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl4 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barTemplate = New DevExpress.XtraBars.Bar()
        Me.mnuTemplateAdd = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuTemplateModify = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuTemplateDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.StandaloneBarDockControl5 = New DevExpress.XtraBars.StandaloneBarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.msword = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.gcMSWord = New DevExpress.XtraGrid.GridControl()
        Me.viewMSWord = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.msw_name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.msw_desc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.msw_path = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.MSWeditor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editMSW = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.emailMSWord = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editEmailMSWord = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.msw_no = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.msw_email_no = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.custom = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.gcCustom = New DevExpress.XtraGrid.GridControl()
        Me.viewCustom = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.custom_code = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.custom_name = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editCustom = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editEmailCustom = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editReloadCustom = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.customtriggers = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editTriggerCustom = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.custom_no = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.custom_email_no = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.template = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.gcTemplate = New DevExpress.XtraGrid.GridControl()
        Me.viewTemplate = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editEmailText = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.templatetriggers = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.editTrigger = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.translate = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.gcTranslations = New DevExpress.XtraGrid.GridControl()
        Me.viewTranslations = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.RepositoryItemButtonEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.dlgFind = New System.Windows.Forms.OpenFileDialog()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.chkLegacy = New System.Windows.Forms.CheckBox()
        CType(Me.tab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab.SuspendLayout()
        Me.builtin.SuspendLayout()
        CType(Me.popupTriggers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.popupTriggers.SuspendLayout()
        CType(Me.listBkTypes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.listTriggers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.gcReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editActive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editTranslate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editPAPrinter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editEmailBuiltIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editCopies, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editTriggerLanreLix, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RTF.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.gcRTF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewRTF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editAdvanced, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editPrinter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editRTF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editEmailRTF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editTriggerRTF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.msword.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.gcMSWord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewMSWord, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editMSW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editEmailMSWord, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.custom.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.gcCustom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewCustom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editCustom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editEmailCustom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editReloadCustom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editTriggerCustom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.template.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.gcTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editEmailText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.editTrigger, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.translate.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.gcTranslations, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewTranslations, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tab
        '
        Me.tab.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.tab.Location = New System.Drawing.Point(12, 12)
        Me.tab.Name = "tab"
        Me.tab.SelectedTabPage = Me.builtin
        Me.tab.Size = New System.Drawing.Size(568, 520)
        Me.tab.TabIndex = 0
        Me.tab.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.builtin, Me.RTF, Me.msword, Me.custom, Me.template, Me.translate})
        '
        'builtin
        '
        Me.builtin.Controls.Add(Me.popupTriggers)
        Me.builtin.Controls.Add(Me.PanelControl5)
        Me.builtin.Name = "builtin"
        Me.builtin.Size = New System.Drawing.Size(562, 492)
        Me.builtin.Text = "LanreLix"
        '
        'popupTriggers
        '
        Me.popupTriggers.Controls.Add(Me.LabelControl9)
        Me.popupTriggers.Controls.Add(Me.listBkTypes)
        Me.popupTriggers.Controls.Add(Me.LabelControl8)
        Me.popupTriggers.Controls.Add(Me.LabelControl7)
        Me.popupTriggers.Controls.Add(Me.listTriggers)
        Me.popupTriggers.Location = New System.Drawing.Point(139, 3)
        Me.popupTriggers.Name = "popupTriggers"
        Me.popupTriggers.Size = New System.Drawing.Size(319, 445)
        Me.popupTriggers.TabIndex = 110
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(15, 234)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl9.TabIndex = 39
        Me.LabelControl9.Text = "Booking Type"
        '
        'listBkTypes
        '
        Me.listBkTypes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.listBkTypes.CheckOnClick = True
        Me.listBkTypes.Items.AddRange(New DevExpress.XtraEditors.Controls.CheckedListBoxItem() {New DevExpress.XtraEditors.Controls.CheckedListBoxItem("Boarding"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("Grooming"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("Training"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("Clubs"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("Hydrotherapy"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("Quarantine"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("Events"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("Day Camp"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("Walking")})
        Me.listBkTypes.Location = New System.Drawing.Point(15, 253)
        Me.listBkTypes.Name = "listBkTypes"
        Me.listBkTypes.Size = New System.Drawing.Size(290, 172)
        Me.listBkTypes.TabIndex = 38
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(15, 33)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl8.TabIndex = 37
        Me.LabelControl8.Text = "Action"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(15, 12)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(260, 13)
        Me.LabelControl7.TabIndex = 36
        Me.LabelControl7.Text = "Tick to have email created when the action completes."
        '
        'listTriggers
        '
        Me.listTriggers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.listTriggers.CheckOnClick = True
        Me.listTriggers.Items.AddRange(New DevExpress.XtraEditors.Controls.CheckedListBoxItem() {New DevExpress.XtraEditors.Controls.CheckedListBoxItem("Booking Added"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("Booking Added (Provisional)"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("Booking Modified"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("Booking Modified (Provisional)"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("Status Confirmed"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("Status Cancelled"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("Payment Added"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("Payment Modified"), New DevExpress.XtraEditors.Controls.CheckedListBoxItem("Paid in Full")})
        Me.listTriggers.Location = New System.Drawing.Point(15, 52)
        Me.listTriggers.Name = "listTriggers"
        Me.listTriggers.Size = New System.Drawing.Size(290, 173)
        Me.listTriggers.TabIndex = 35
        '
        'PanelControl5
        '
        Me.PanelControl5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl5.Controls.Add(Me.gcReport)
        Me.PanelControl5.Location = New System.Drawing.Point(13, 13)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(536, 461)
        Me.PanelControl5.TabIndex = 48
        '
        'gcReport
        '
        Me.gcReport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.gcReport.Location = New System.Drawing.Point(5, 5)
        Me.gcReport.MainView = Me.viewReport
        Me.gcReport.Name = "gcReport"
        Me.gcReport.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.editCopies, Me.editActive, Me.editHeader, Me.editEmailBuiltIn, Me.editTranslate, Me.editTriggerLanreLix, Me.editPAPrinter})
        Me.gcReport.Size = New System.Drawing.Size(526, 451)
        Me.gcReport.TabIndex = 47
        Me.gcReport.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewReport, Me.GridView2})
        '
        'viewReport
        '
        Me.viewReport.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn4, Me.GridColumn3, Me.GridColumn17, Me.GridColumn12, Me.pa_printer, Me.GridColumn7, Me.lanrelixtriggers, Me.GridColumn9, Me.GridColumn27})
        Me.viewReport.GridControl = Me.gcReport
        Me.viewReport.Name = "viewReport"
        Me.viewReport.OptionsCustomization.AllowColumnMoving = False
        Me.viewReport.OptionsCustomization.AllowFilter = False
        Me.viewReport.OptionsMenu.EnableColumnMenu = False
        Me.viewReport.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewReport.OptionsView.ColumnAutoWidth = False
        Me.viewReport.OptionsView.ShowGroupPanel = False
        Me.viewReport.OptionsView.ShowIndicator = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Report"
        Me.GridColumn1.FieldName = "rep_name"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 160
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Header"
        Me.GridColumn4.ColumnEdit = Me.editHeader
        Me.GridColumn4.FieldName = "rep_header"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.ToolTip = "Choose logo to include the image configured in Preferences. Choose letter-head t" & _
            "o leave a gap at the top of the report for your letter headed paper."
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        Me.GridColumn4.Width = 120
        '
        'editHeader
        '
        Me.editHeader.AutoHeight = False
        Me.editHeader.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.editHeader.Items.AddRange(New Object() {"<none>", "logo", "letter-head"})
        Me.editHeader.Name = "editHeader"
        Me.editHeader.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = " Status"
        Me.GridColumn3.ColumnEdit = Me.editActive
        Me.GridColumn3.FieldName = "rep_active"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.ToolTip = "Setting a report as inactive will remove it from the screen menus."
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        '
        'editActive
        '
        Me.editActive.AutoHeight = False
        Me.editActive.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.editActive.Items.AddRange(New Object() {"Active", "Inactive"})
        Me.editActive.Name = "editActive"
        Me.editActive.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Timestamp"
        Me.GridColumn17.ColumnEdit = Me.editTranslate
        Me.GridColumn17.FieldName = "rep_timestamp"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.ToolTip = "Tick the box to print the timestamp on the report footer."
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 3
        '
        'editTranslate
        '
        Me.editTranslate.AutoHeight = False
        Me.editTranslate.Name = "editTranslate"
        Me.editTranslate.ValueChecked = "Y"
        Me.editTranslate.ValueUnchecked = ""
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Use Translations"
        Me.GridColumn12.ColumnEdit = Me.editTranslate
        Me.GridColumn12.FieldName = "rep_translate"
        Me.GridColumn12.MinWidth = 100
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.ToolTip = "Tick the box to substitute report text for alternative text. These can be set up " & _
            "in the Translations tab."
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 4
        Me.GridColumn12.Width = 100
        '
        'pa_printer
        '
        Me.pa_printer.Caption = "Printer"
        Me.pa_printer.ColumnEdit = Me.editPAPrinter
        Me.pa_printer.FieldName = "pa_printer"
        Me.pa_printer.Name = "pa_printer"
        Me.pa_printer.Visible = True
        Me.pa_printer.VisibleIndex = 5
        '
        'editPAPrinter
        '
        Me.editPAPrinter.AutoHeight = False
        Me.editPAPrinter.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.editPAPrinter.Name = "editPAPrinter"
        Me.editPAPrinter.PopupSizeable = True
        Me.editPAPrinter.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GridColumn7
        '
        Me.GridColumn7.ColumnEdit = Me.editEmailBuiltIn
        Me.GridColumn7.MinWidth = 85
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.ToolTip = "Click the button to set up default email subject and body text for when you email" & _
            " the report."
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 6
        Me.GridColumn7.Width = 85
        '
        'editEmailBuiltIn
        '
        Me.editEmailBuiltIn.AutoHeight = False
        Me.editEmailBuiltIn.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Email Text ...", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.editEmailBuiltIn.Name = "editEmailBuiltIn"
        Me.editEmailBuiltIn.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'lanrelixtriggers
        '
        Me.lanrelixtriggers.MinWidth = 85
        Me.lanrelixtriggers.Name = "lanrelixtriggers"
        Me.lanrelixtriggers.ToolTip = "Tick the actions that will trigger a customer email being sent."
        Me.lanrelixtriggers.Visible = True
        Me.lanrelixtriggers.VisibleIndex = 7
        Me.lanrelixtriggers.Width = 85
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "emailno"
        Me.GridColumn9.FieldName = "rep_email_no"
        Me.GridColumn9.Name = "GridColumn9"
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "triggers"
        Me.GridColumn27.FieldName = "rep_triggers"
        Me.GridColumn27.Name = "GridColumn27"
        '
        'editCopies
        '
        Me.editCopies.AutoHeight = False
        Me.editCopies.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.editCopies.MaxValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.editCopies.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.editCopies.Name = "editCopies"
        Me.editCopies.SpinStyle = DevExpress.XtraEditors.Controls.SpinStyles.Vertical
        '
        'editTriggerLanreLix
        '
        Me.editTriggerLanreLix.AutoHeight = False
        Me.editTriggerLanreLix.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.editTriggerLanreLix.Name = "editTriggerLanreLix"
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.gcReport
        Me.GridView2.Name = "GridView2"
        '
        'RTF
        '
        Me.RTF.Controls.Add(Me.PanelControl1)
        Me.RTF.Name = "RTF"
        Me.RTF.Size = New System.Drawing.Size(562, 492)
        Me.RTF.Text = "RTF"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.chkLegacy)
        Me.PanelControl1.Controls.Add(Me.gcRTF)
        Me.PanelControl1.Controls.Add(Me.StandaloneBarDockControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(13, 13)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(536, 463)
        Me.PanelControl1.TabIndex = 87
        '
        'gcRTF
        '
        Me.gcRTF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcRTF.Location = New System.Drawing.Point(2, 32)
        Me.gcRTF.MainView = Me.viewRTF
        Me.gcRTF.Name = "gcRTF"
        Me.gcRTF.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.editRTF, Me.editEmailRTF, Me.editAdvanced, Me.editPrinter, Me.editTriggerRTF})
        Me.gcRTF.Size = New System.Drawing.Size(532, 429)
        Me.gcRTF.TabIndex = 76
        Me.gcRTF.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewRTF})
        '
        'viewRTF
        '
        Me.viewRTF.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn5, Me.GridColumn6, Me.GridColumn8, Me.advanced, Me.printer, Me.editor, Me.email, Me.rtftriggers, Me.rtf_no, Me.rtf_email_no, Me.GridColumn35})
        Me.viewRTF.GridControl = Me.gcRTF
        Me.viewRTF.Name = "viewRTF"
        Me.viewRTF.OptionsCustomization.AllowColumnMoving = False
        Me.viewRTF.OptionsCustomization.AllowFilter = False
        Me.viewRTF.OptionsMenu.EnableColumnMenu = False
        Me.viewRTF.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewRTF.OptionsView.ColumnAutoWidth = False
        Me.viewRTF.OptionsView.ShowGroupPanel = False
        Me.viewRTF.OptionsView.ShowIndicator = False
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Name"
        Me.GridColumn5.FieldName = "rtf_name"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.OptionsColumn.AllowEdit = False
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Description"
        Me.GridColumn6.FieldName = "rtf_desc"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.OptionsColumn.AllowEdit = False
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 1
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Path"
        Me.GridColumn8.FieldName = "rtf_path"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.OptionsColumn.AllowEdit = False
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 2
        '
        'advanced
        '
        Me.advanced.Caption = "Advanced"
        Me.advanced.ColumnEdit = Me.editAdvanced
        Me.advanced.FieldName = "rtf_advanced"
        Me.advanced.Name = "advanced"
        Me.advanced.ToolTip = "Tick if advanced RTF features will be used. Causes report preview to be generated" & _
            " in the RTF editor."
        Me.advanced.Visible = True
        Me.advanced.VisibleIndex = 3
        '
        'editAdvanced
        '
        Me.editAdvanced.AutoHeight = False
        Me.editAdvanced.Name = "editAdvanced"
        Me.editAdvanced.ValueChecked = "Y"
        Me.editAdvanced.ValueUnchecked = ""
        '
        'printer
        '
        Me.printer.Caption = "Printer"
        Me.printer.ColumnEdit = Me.editPrinter
        Me.printer.FieldName = "rtf_printer"
        Me.printer.Name = "printer"
        Me.printer.Visible = True
        Me.printer.VisibleIndex = 4
        '
        'editPrinter
        '
        Me.editPrinter.AutoHeight = False
        Me.editPrinter.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.editPrinter.Name = "editPrinter"
        Me.editPrinter.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'editor
        '
        Me.editor.ColumnEdit = Me.editRTF
        Me.editor.MinWidth = 85
        Me.editor.Name = "editor"
        Me.editor.Visible = True
        Me.editor.VisibleIndex = 5
        Me.editor.Width = 85
        '
        'editRTF
        '
        Me.editRTF.AutoHeight = False
        Me.editRTF.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Editor ...", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.editRTF.Name = "editRTF"
        Me.editRTF.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'email
        '
        Me.email.ColumnEdit = Me.editEmailRTF
        Me.email.MinWidth = 85
        Me.email.Name = "email"
        Me.email.Visible = True
        Me.email.VisibleIndex = 6
        Me.email.Width = 85
        '
        'editEmailRTF
        '
        Me.editEmailRTF.AutoHeight = False
        Me.editEmailRTF.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Email Text ...", -1, True, True, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.editEmailRTF.Name = "editEmailRTF"
        Me.editEmailRTF.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'rtftriggers
        '
        Me.rtftriggers.ColumnEdit = Me.editTriggerRTF
        Me.rtftriggers.Name = "rtftriggers"
        Me.rtftriggers.Visible = True
        Me.rtftriggers.VisibleIndex = 7
        '
        'editTriggerRTF
        '
        Me.editTriggerRTF.AutoHeight = False
        Me.editTriggerRTF.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.editTriggerRTF.Name = "editTriggerRTF"
        Me.editTriggerRTF.PopupControl = Me.popupTriggers
        '
        'rtf_no
        '
        Me.rtf_no.Caption = "rtf_no"
        Me.rtf_no.FieldName = "rtf_no"
        Me.rtf_no.Name = "rtf_no"
        '
        'rtf_email_no
        '
        Me.rtf_email_no.Caption = "rtf_email_no"
        Me.rtf_email_no.FieldName = "rtf_email_no"
        Me.rtf_email_no.Name = "rtf_email_no"
        '
        'GridColumn35
        '
        Me.GridColumn35.Caption = "rtf_triggers"
        Me.GridColumn35.FieldName = "rtf_triggers"
        Me.GridColumn35.Name = "GridColumn35"
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(532, 30)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'BarManager1
        '
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.barRTF, Me.barMSWord, Me.barCustom, Me.Bar1, Me.barTemplate})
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
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.mnuRTFAdd, Me.mnuRTFModify, Me.mnuRTFRemove, Me.mnuMSWordAdd, Me.mnuMSWordModify, Me.mnuMSWordRemove, Me.mnuCustomAdd, Me.mnuCustomModify, Me.mnuCustomRemove, Me.mnuTransAdd, Me.mnuTransModify, Me.mnuTransRemove, Me.mnuTemplateAdd, Me.mnuTemplateModify, Me.mnuTemplateDelete})
        Me.BarManager1.MaxItemId = 15
        '
        'barRTF
        '
        Me.barRTF.BarItemHorzIndent = 15
        Me.barRTF.BarName = "barRTF"
        Me.barRTF.DockCol = 0
        Me.barRTF.DockRow = 0
        Me.barRTF.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barRTF.FloatLocation = New System.Drawing.Point(144, 192)
        Me.barRTF.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRTFAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRTFModify), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRTFRemove)})
        Me.barRTF.OptionsBar.AllowQuickCustomization = False
        Me.barRTF.OptionsBar.DisableClose = True
        Me.barRTF.OptionsBar.DisableCustomization = True
        Me.barRTF.OptionsBar.DrawDragBorder = False
        Me.barRTF.OptionsBar.RotateWhenVertical = False
        Me.barRTF.OptionsBar.UseWholeRow = True
        Me.barRTF.StandaloneBarDockControl = Me.StandaloneBarDockControl1
        Me.barRTF.Text = "barRTF"
        '
        'mnuRTFAdd
        '
        Me.mnuRTFAdd.Caption = "Add"
        Me.mnuRTFAdd.Id = 0
        Me.mnuRTFAdd.Name = "mnuRTFAdd"
        '
        'mnuRTFModify
        '
        Me.mnuRTFModify.Caption = "Modify"
        Me.mnuRTFModify.Id = 1
        Me.mnuRTFModify.Name = "mnuRTFModify"
        '
        'mnuRTFRemove
        '
        Me.mnuRTFRemove.Caption = "Delete"
        Me.mnuRTFRemove.Id = 2
        Me.mnuRTFRemove.Name = "mnuRTFRemove"
        '
        'barMSWord
        '
        Me.barMSWord.BarItemHorzIndent = 15
        Me.barMSWord.BarName = "barMSWord"
        Me.barMSWord.DockCol = 0
        Me.barMSWord.DockRow = 0
        Me.barMSWord.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barMSWord.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuMSWordAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuMSWordModify), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuMSWordRemove)})
        Me.barMSWord.OptionsBar.AllowQuickCustomization = False
        Me.barMSWord.OptionsBar.DisableClose = True
        Me.barMSWord.OptionsBar.DisableCustomization = True
        Me.barMSWord.OptionsBar.DrawDragBorder = False
        Me.barMSWord.OptionsBar.UseWholeRow = True
        Me.barMSWord.StandaloneBarDockControl = Me.StandaloneBarDockControl2
        Me.barMSWord.Text = "barMSWord"
        '
        'mnuMSWordAdd
        '
        Me.mnuMSWordAdd.Caption = "Add"
        Me.mnuMSWordAdd.Id = 3
        Me.mnuMSWordAdd.Name = "mnuMSWordAdd"
        '
        'mnuMSWordModify
        '
        Me.mnuMSWordModify.Caption = "Modify"
        Me.mnuMSWordModify.Id = 4
        Me.mnuMSWordModify.Name = "mnuMSWordModify"
        '
        'mnuMSWordRemove
        '
        Me.mnuMSWordRemove.Caption = "Delete"
        Me.mnuMSWordRemove.Id = 5
        Me.mnuMSWordRemove.Name = "mnuMSWordRemove"
        '
        'StandaloneBarDockControl2
        '
        Me.StandaloneBarDockControl2.CausesValidation = False
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl2.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl2.Manager = Me.BarManager1
        Me.StandaloneBarDockControl2.Name = "StandaloneBarDockControl2"
        Me.StandaloneBarDockControl2.Size = New System.Drawing.Size(532, 30)
        Me.StandaloneBarDockControl2.Text = "StandaloneBarDockControl2"
        '
        'barCustom
        '
        Me.barCustom.BarItemHorzIndent = 15
        Me.barCustom.BarName = "barCustom"
        Me.barCustom.DockCol = 0
        Me.barCustom.DockRow = 0
        Me.barCustom.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barCustom.FloatLocation = New System.Drawing.Point(341, 203)
        Me.barCustom.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCustomAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCustomModify), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCustomRemove)})
        Me.barCustom.OptionsBar.AllowQuickCustomization = False
        Me.barCustom.OptionsBar.DisableClose = True
        Me.barCustom.OptionsBar.DisableCustomization = True
        Me.barCustom.OptionsBar.DrawDragBorder = False
        Me.barCustom.OptionsBar.UseWholeRow = True
        Me.barCustom.StandaloneBarDockControl = Me.StandaloneBarDockControl3
        Me.barCustom.Text = "barCustom"
        '
        'mnuCustomAdd
        '
        Me.mnuCustomAdd.Caption = "Add"
        Me.mnuCustomAdd.Id = 6
        Me.mnuCustomAdd.Name = "mnuCustomAdd"
        '
        'mnuCustomModify
        '
        Me.mnuCustomModify.Caption = "Modify"
        Me.mnuCustomModify.Id = 7
        Me.mnuCustomModify.Name = "mnuCustomModify"
        '
        'mnuCustomRemove
        '
        Me.mnuCustomRemove.Caption = "Delete"
        Me.mnuCustomRemove.Id = 8
        Me.mnuCustomRemove.Name = "mnuCustomRemove"
        '
        'StandaloneBarDockControl3
        '
        Me.StandaloneBarDockControl3.CausesValidation = False
        Me.StandaloneBarDockControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl3.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl3.Manager = Me.BarManager1
        Me.StandaloneBarDockControl3.Name = "StandaloneBarDockControl3"
        Me.StandaloneBarDockControl3.Size = New System.Drawing.Size(532, 30)
        Me.StandaloneBarDockControl3.Text = "StandaloneBarDockControl3"
        '
        'Bar1
        '
        Me.Bar1.BarItemHorzIndent = 15
        Me.Bar1.BarName = "barTranslations"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuTransAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuTransModify), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuTransRemove)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DisableClose = True
        Me.Bar1.OptionsBar.DisableCustomization = True
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.StandaloneBarDockControl = Me.StandaloneBarDockControl4
        Me.Bar1.Text = "barTranslations"
        '
        'mnuTransAdd
        '
        Me.mnuTransAdd.Caption = "Add"
        Me.mnuTransAdd.Id = 9
        Me.mnuTransAdd.Name = "mnuTransAdd"
        '
        'mnuTransModify
        '
        Me.mnuTransModify.Caption = "Modify"
        Me.mnuTransModify.Id = 10
        Me.mnuTransModify.Name = "mnuTransModify"
        '
        'mnuTransRemove
        '
        Me.mnuTransRemove.Caption = "Delete"
        Me.mnuTransRemove.Id = 11
        Me.mnuTransRemove.Name = "mnuTransRemove"
        '
        'StandaloneBarDockControl4
        '
        Me.StandaloneBarDockControl4.CausesValidation = False
        Me.StandaloneBarDockControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl4.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl4.Manager = Me.BarManager1
        Me.StandaloneBarDockControl4.Name = "StandaloneBarDockControl4"
        Me.StandaloneBarDockControl4.Size = New System.Drawing.Size(532, 30)
        Me.StandaloneBarDockControl4.Text = "StandaloneBarDockControl4"
        '
        'barTemplate
        '
        Me.barTemplate.BarItemHorzIndent = 15
        Me.barTemplate.BarName = "barTemplate"
        Me.barTemplate.DockCol = 0
        Me.barTemplate.DockRow = 0
        Me.barTemplate.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barTemplate.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuTemplateAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuTemplateModify), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuTemplateDelete)})
        Me.barTemplate.OptionsBar.AllowQuickCustomization = False
        Me.barTemplate.OptionsBar.DisableClose = True
        Me.barTemplate.OptionsBar.DisableCustomization = True
        Me.barTemplate.OptionsBar.DrawDragBorder = False
        Me.barTemplate.OptionsBar.UseWholeRow = True
        Me.barTemplate.StandaloneBarDockControl = Me.StandaloneBarDockControl5
        Me.barTemplate.Text = "barTemplate"
        '
        'mnuTemplateAdd
        '
        Me.mnuTemplateAdd.Caption = "Add"
        Me.mnuTemplateAdd.Id = 12
        Me.mnuTemplateAdd.Name = "mnuTemplateAdd"
        '
        'mnuTemplateModify
        '
        Me.mnuTemplateModify.Caption = "Modify"
        Me.mnuTemplateModify.Id = 13
        Me.mnuTemplateModify.Name = "mnuTemplateModify"
        '
        'mnuTemplateDelete
        '
        Me.mnuTemplateDelete.Caption = "Delete"
        Me.mnuTemplateDelete.Id = 14
        Me.mnuTemplateDelete.Name = "mnuTemplateDelete"
        '
        'StandaloneBarDockControl5
        '
        Me.StandaloneBarDockControl5.CausesValidation = False
        Me.StandaloneBarDockControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl5.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl5.Manager = Me.BarManager1
        Me.StandaloneBarDockControl5.Name = "StandaloneBarDockControl5"
        Me.StandaloneBarDockControl5.Size = New System.Drawing.Size(532, 30)
        Me.StandaloneBarDockControl5.Text = "StandaloneBarDockControl5"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(592, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 575)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(592, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 575)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(592, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 575)
        '
        'msword
        '
        Me.msword.Controls.Add(Me.PanelControl2)
        Me.msword.Name = "msword"
        Me.msword.Size = New System.Drawing.Size(562, 492)
        Me.msword.Text = "MS Word"
        '
        'PanelControl2
        '
        Me.PanelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl2.Controls.Add(Me.gcMSWord)
        Me.PanelControl2.Controls.Add(Me.StandaloneBarDockControl2)
        Me.PanelControl2.Location = New System.Drawing.Point(13, 13)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(536, 464)
        Me.PanelControl2.TabIndex = 88
        '
        'gcMSWord
        '
        Me.gcMSWord.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcMSWord.Location = New System.Drawing.Point(2, 32)
        Me.gcMSWord.MainView = Me.viewMSWord
        Me.gcMSWord.Name = "gcMSWord"
        Me.gcMSWord.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.editMSW, Me.editEmailMSWord})
        Me.gcMSWord.Size = New System.Drawing.Size(532, 430)
        Me.gcMSWord.TabIndex = 76
        Me.gcMSWord.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewMSWord})
        '
        'viewMSWord
        '
        Me.viewMSWord.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.msw_name, Me.msw_desc, Me.msw_path, Me.MSWeditor, Me.emailMSWord, Me.msw_no, Me.msw_email_no})
        Me.viewMSWord.GridControl = Me.gcMSWord
        Me.viewMSWord.Name = "viewMSWord"
        Me.viewMSWord.OptionsCustomization.AllowColumnMoving = False
        Me.viewMSWord.OptionsCustomization.AllowFilter = False
        Me.viewMSWord.OptionsMenu.EnableColumnMenu = False
        Me.viewMSWord.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewMSWord.OptionsView.ColumnAutoWidth = False
        Me.viewMSWord.OptionsView.ShowGroupPanel = False
        Me.viewMSWord.OptionsView.ShowIndicator = False
        '
        'msw_name
        '
        Me.msw_name.Caption = "Name"
        Me.msw_name.FieldName = "msw_name"
        Me.msw_name.MinWidth = 85
        Me.msw_name.Name = "msw_name"
        Me.msw_name.OptionsColumn.AllowEdit = False
        Me.msw_name.Visible = True
        Me.msw_name.VisibleIndex = 0
        Me.msw_name.Width = 85
        '
        'msw_desc
        '
        Me.msw_desc.Caption = "Description"
        Me.msw_desc.FieldName = "msw_desc"
        Me.msw_desc.Name = "msw_desc"
        Me.msw_desc.OptionsColumn.AllowEdit = False
        Me.msw_desc.Visible = True
        Me.msw_desc.VisibleIndex = 1
        '
        'msw_path
        '
        Me.msw_path.Caption = "Path"
        Me.msw_path.FieldName = "msw_path"
        Me.msw_path.Name = "msw_path"
        Me.msw_path.OptionsColumn.AllowEdit = False
        Me.msw_path.Visible = True
        Me.msw_path.VisibleIndex = 2
        '
        'MSWeditor
        '
        Me.MSWeditor.ColumnEdit = Me.editMSW
        Me.MSWeditor.MinWidth = 75
        Me.MSWeditor.Name = "MSWeditor"
        Me.MSWeditor.Visible = True
        Me.MSWeditor.VisibleIndex = 3
        '
        'editMSW
        '
        Me.editMSW.AutoHeight = False
        Me.editMSW.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "MS Word ...", -1, True, True, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.editMSW.Name = "editMSW"
        Me.editMSW.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'emailMSWord
        '
        Me.emailMSWord.ColumnEdit = Me.editEmailMSWord
        Me.emailMSWord.MinWidth = 85
        Me.emailMSWord.Name = "emailMSWord"
        Me.emailMSWord.Visible = True
        Me.emailMSWord.VisibleIndex = 4
        Me.emailMSWord.Width = 85
        '
        'editEmailMSWord
        '
        Me.editEmailMSWord.AutoHeight = False
        Me.editEmailMSWord.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Email Text ...", -1, True, True, False, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject17, SerializableAppearanceObject18, SerializableAppearanceObject19, SerializableAppearanceObject20, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.editEmailMSWord.Name = "editEmailMSWord"
        Me.editEmailMSWord.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'msw_no
        '
        Me.msw_no.Caption = "msw_no"
        Me.msw_no.FieldName = "msw_no"
        Me.msw_no.Name = "msw_no"
        '
        'msw_email_no
        '
        Me.msw_email_no.Caption = "msw_email_no"
        Me.msw_email_no.FieldName = "msw_email_no"
        Me.msw_email_no.Name = "msw_email_no"
        '
        'custom
        '
        Me.custom.Controls.Add(Me.PanelControl3)
        Me.custom.Name = "custom"
        Me.custom.Size = New System.Drawing.Size(562, 492)
        Me.custom.Text = "Custom"
        '
        'PanelControl3
        '
        Me.PanelControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl3.Controls.Add(Me.gcCustom)
        Me.PanelControl3.Controls.Add(Me.StandaloneBarDockControl3)
        Me.PanelControl3.Location = New System.Drawing.Point(13, 13)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(536, 464)
        Me.PanelControl3.TabIndex = 89
        '
        'gcCustom
        '
        Me.gcCustom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcCustom.Location = New System.Drawing.Point(2, 32)
        Me.gcCustom.MainView = Me.viewCustom
        Me.gcCustom.Name = "gcCustom"
        Me.gcCustom.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.editCustom, Me.editEmailCustom, Me.editReloadCustom, Me.editTriggerCustom})
        Me.gcCustom.Size = New System.Drawing.Size(532, 430)
        Me.gcCustom.TabIndex = 76
        Me.gcCustom.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewCustom})
        '
        'viewCustom
        '
        Me.viewCustom.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.custom_code, Me.custom_name, Me.GridColumn13, Me.GridColumn2, Me.GridColumn15, Me.customtriggers, Me.custom_no, Me.custom_email_no, Me.GridColumn36})
        Me.viewCustom.GridControl = Me.gcCustom
        Me.viewCustom.Name = "viewCustom"
        Me.viewCustom.OptionsCustomization.AllowColumnMoving = False
        Me.viewCustom.OptionsCustomization.AllowFilter = False
        Me.viewCustom.OptionsMenu.EnableColumnMenu = False
        Me.viewCustom.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewCustom.OptionsView.ColumnAutoWidth = False
        Me.viewCustom.OptionsView.ShowGroupPanel = False
        Me.viewCustom.OptionsView.ShowIndicator = False
        '
        'custom_code
        '
        Me.custom_code.Caption = "Report ID"
        Me.custom_code.FieldName = "custom_code"
        Me.custom_code.Name = "custom_code"
        Me.custom_code.OptionsColumn.AllowEdit = False
        Me.custom_code.Visible = True
        Me.custom_code.VisibleIndex = 0
        Me.custom_code.Width = 85
        '
        'custom_name
        '
        Me.custom_name.Caption = "Name"
        Me.custom_name.FieldName = "custom_name"
        Me.custom_name.Name = "custom_name"
        Me.custom_name.OptionsColumn.AllowEdit = False
        Me.custom_name.Visible = True
        Me.custom_name.VisibleIndex = 1
        '
        'GridColumn13
        '
        Me.GridColumn13.ColumnEdit = Me.editCustom
        Me.GridColumn13.MinWidth = 85
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 2
        Me.GridColumn13.Width = 85
        '
        'editCustom
        '
        Me.editCustom.AutoHeight = False
        Me.editCustom.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Preview ...", -1, True, True, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject21, SerializableAppearanceObject22, SerializableAppearanceObject23, SerializableAppearanceObject24, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.editCustom.Name = "editCustom"
        Me.editCustom.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'GridColumn2
        '
        Me.GridColumn2.ColumnEdit = Me.editEmailCustom
        Me.GridColumn2.MinWidth = 85
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 3
        Me.GridColumn2.Width = 85
        '
        'editEmailCustom
        '
        Me.editEmailCustom.AutoHeight = False
        Me.editEmailCustom.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Email Text ...", -1, True, True, False, EditorButtonImageOptions7, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject25, SerializableAppearanceObject26, SerializableAppearanceObject27, SerializableAppearanceObject28, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.editEmailCustom.Name = "editEmailCustom"
        Me.editEmailCustom.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'GridColumn15
        '
        Me.GridColumn15.ColumnEdit = Me.editReloadCustom
        Me.GridColumn15.MinWidth = 85
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 4
        Me.GridColumn15.Width = 85
        '
        'editReloadCustom
        '
        Me.editReloadCustom.AutoHeight = False
        Me.editReloadCustom.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Reload ...", -1, True, True, False, EditorButtonImageOptions8, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject29, SerializableAppearanceObject30, SerializableAppearanceObject31, SerializableAppearanceObject32, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.editReloadCustom.Name = "editReloadCustom"
        Me.editReloadCustom.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'customtriggers
        '
        Me.customtriggers.ColumnEdit = Me.editTriggerCustom
        Me.customtriggers.Name = "customtriggers"
        Me.customtriggers.Visible = True
        Me.customtriggers.VisibleIndex = 5
        '
        'editTriggerCustom
        '
        Me.editTriggerCustom.AutoHeight = False
        Me.editTriggerCustom.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.editTriggerCustom.Name = "editTriggerCustom"
        '
        'custom_no
        '
        Me.custom_no.Caption = "custom_no"
        Me.custom_no.FieldName = "custom_no"
        Me.custom_no.Name = "custom_no"
        '
        'custom_email_no
        '
        Me.custom_email_no.Caption = "custom_email_no"
        Me.custom_email_no.FieldName = "custom_email_no"
        Me.custom_email_no.Name = "custom_email_no"
        '
        'GridColumn36
        '
        Me.GridColumn36.FieldName = "custom_triggers"
        Me.GridColumn36.Name = "GridColumn36"
        '
        'template
        '
        Me.template.Controls.Add(Me.PanelControl6)
        Me.template.Name = "template"
        Me.template.Size = New System.Drawing.Size(562, 492)
        Me.template.Text = "Email Template"
        '
        'PanelControl6
        '
        Me.PanelControl6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl6.Controls.Add(Me.gcTemplate)
        Me.PanelControl6.Controls.Add(Me.StandaloneBarDockControl5)
        Me.PanelControl6.Location = New System.Drawing.Point(13, 13)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(536, 463)
        Me.PanelControl6.TabIndex = 89
        '
        'gcTemplate
        '
        Me.gcTemplate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTemplate.Location = New System.Drawing.Point(2, 32)
        Me.gcTemplate.MainView = Me.viewTemplate
        Me.gcTemplate.Name = "gcTemplate"
        Me.gcTemplate.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.editEmailText, Me.editTrigger})
        Me.gcTemplate.Size = New System.Drawing.Size(532, 429)
        Me.gcTemplate.TabIndex = 76
        Me.gcTemplate.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewTemplate})
        '
        'viewTemplate
        '
        Me.viewTemplate.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn18, Me.GridColumn19, Me.GridColumn22, Me.templatetriggers, Me.GridColumn23, Me.GridColumn24, Me.GridColumn21})
        Me.viewTemplate.GridControl = Me.gcTemplate
        Me.viewTemplate.Name = "viewTemplate"
        Me.viewTemplate.OptionsCustomization.AllowColumnMoving = False
        Me.viewTemplate.OptionsCustomization.AllowFilter = False
        Me.viewTemplate.OptionsMenu.EnableColumnMenu = False
        Me.viewTemplate.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewTemplate.OptionsView.ColumnAutoWidth = False
        Me.viewTemplate.OptionsView.ShowGroupPanel = False
        Me.viewTemplate.OptionsView.ShowIndicator = False
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Name"
        Me.GridColumn18.FieldName = "et_name"
        Me.GridColumn18.MinWidth = 85
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.OptionsColumn.AllowEdit = False
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 0
        Me.GridColumn18.Width = 85
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Description"
        Me.GridColumn19.FieldName = "et_desc"
        Me.GridColumn19.MinWidth = 85
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.OptionsColumn.AllowEdit = False
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 1
        Me.GridColumn19.Width = 85
        '
        'GridColumn22
        '
        Me.GridColumn22.ColumnEdit = Me.editEmailText
        Me.GridColumn22.MinWidth = 85
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 2
        Me.GridColumn22.Width = 85
        '
        'editEmailText
        '
        Me.editEmailText.AutoHeight = False
        Me.editEmailText.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Email Text ...", -1, True, True, False, EditorButtonImageOptions9, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject33, SerializableAppearanceObject34, SerializableAppearanceObject35, SerializableAppearanceObject36, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.editEmailText.Name = "editEmailText"
        Me.editEmailText.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'templatetriggers
        '
        Me.templatetriggers.ColumnEdit = Me.editTrigger
        Me.templatetriggers.MinWidth = 85
        Me.templatetriggers.Name = "templatetriggers"
        Me.templatetriggers.Visible = True
        Me.templatetriggers.VisibleIndex = 3
        Me.templatetriggers.Width = 85
        '
        'editTrigger
        '
        Me.editTrigger.AutoHeight = False
        Me.editTrigger.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "Triggers ...", -1, True, True, False, EditorButtonImageOptions10, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject37, SerializableAppearanceObject38, SerializableAppearanceObject39, SerializableAppearanceObject40, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.editTrigger.Name = "editTrigger"
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "et_no"
        Me.GridColumn23.FieldName = "et_no"
        Me.GridColumn23.Name = "GridColumn23"
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "et_email_no"
        Me.GridColumn24.FieldName = "et_email_no"
        Me.GridColumn24.Name = "GridColumn24"
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "et_triggers"
        Me.GridColumn21.FieldName = "et_triggers"
        Me.GridColumn21.Name = "GridColumn21"
        '
        'translate
        '
        Me.translate.Controls.Add(Me.PanelControl4)
        Me.translate.Name = "translate"
        Me.translate.Size = New System.Drawing.Size(562, 492)
        Me.translate.Text = "Translations"
        '
        'PanelControl4
        '
        Me.PanelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl4.Controls.Add(Me.gcTranslations)
        Me.PanelControl4.Controls.Add(Me.StandaloneBarDockControl4)
        Me.PanelControl4.Location = New System.Drawing.Point(13, 13)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(536, 463)
        Me.PanelControl4.TabIndex = 88
        '
        'gcTranslations
        '
        Me.gcTranslations.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gcTranslations.Location = New System.Drawing.Point(2, 32)
        Me.gcTranslations.MainView = Me.viewTranslations
        Me.gcTranslations.Name = "gcTranslations"
        Me.gcTranslations.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemButtonEdit1, Me.RepositoryItemButtonEdit2})
        Me.gcTranslations.Size = New System.Drawing.Size(532, 429)
        Me.gcTranslations.TabIndex = 76
        Me.gcTranslations.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewTranslations})
        '
        'viewTranslations
        '
        Me.viewTranslations.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn10, Me.GridColumn11, Me.GridColumn14, Me.GridColumn16})
        Me.viewTranslations.GridControl = Me.gcTranslations
        Me.viewTranslations.Name = "viewTranslations"
        Me.viewTranslations.OptionsCustomization.AllowColumnMoving = False
        Me.viewTranslations.OptionsCustomization.AllowFilter = False
        Me.viewTranslations.OptionsMenu.EnableColumnMenu = False
        Me.viewTranslations.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewTranslations.OptionsView.ColumnAutoWidth = False
        Me.viewTranslations.OptionsView.ShowGroupPanel = False
        Me.viewTranslations.OptionsView.ShowIndicator = False
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Report Text"
        Me.GridColumn10.FieldName = "trans_from"
        Me.GridColumn10.MinWidth = 150
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.OptionsColumn.AllowEdit = False
        Me.GridColumn10.Visible = True
        Me.GridColumn10.VisibleIndex = 0
        Me.GridColumn10.Width = 150
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Translated Text"
        Me.GridColumn11.FieldName = "trans_to"
        Me.GridColumn11.MinWidth = 150
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.OptionsColumn.AllowEdit = False
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 1
        Me.GridColumn11.Width = 150
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Match"
        Me.GridColumn14.FieldName = "trans_match"
        Me.GridColumn14.MinWidth = 100
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 2
        Me.GridColumn14.Width = 100
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "trans_no"
        Me.GridColumn16.FieldName = "trans_no"
        Me.GridColumn16.Name = "GridColumn16"
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Editor ...", -1, True, True, False, EditorButtonImageOptions11, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject41, SerializableAppearanceObject42, SerializableAppearanceObject43, SerializableAppearanceObject44, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        Me.RepositoryItemButtonEdit1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'RepositoryItemButtonEdit2
        '
        Me.RepositoryItemButtonEdit2.AutoHeight = False
        Me.RepositoryItemButtonEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "Email Text ...", -1, True, True, False, EditorButtonImageOptions12, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject45, SerializableAppearanceObject46, SerializableAppearanceObject47, SerializableAppearanceObject48, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.RepositoryItemButtonEdit2.Name = "RepositoryItemButtonEdit2"
        Me.RepositoryItemButtonEdit2.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnOK.Location = New System.Drawing.Point(515, 538)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(65, 25)
        Me.btnOK.TabIndex = 100
        Me.btnOK.Text = "Close"
        '
        'dlgFind
        '
        Me.dlgFind.Filter = "LanreLix Report Files (*.REPX)|*.REPX|All Files (*.*)|*.*"
        Me.dlgFind.Title = "Add Custom Report"
        '
        'Bar2
        '
        Me.Bar2.BarItemHorzIndent = 15
        Me.Bar2.BarName = "barMSWord"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuMSWordAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuMSWordModify), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuMSWordRemove)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DisableClose = True
        Me.Bar2.OptionsBar.DisableCustomization = True
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.StandaloneBarDockControl = Me.StandaloneBarDockControl2
        Me.Bar2.Text = "barMSWord"
        '
        'chkLegacy
        '
        Me.chkLegacy.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkLegacy.AutoSize = True
        Me.chkLegacy.Location = New System.Drawing.Point(422, 6)
        Me.chkLegacy.Name = "chkLegacy"
        Me.chkLegacy.Size = New System.Drawing.Size(98, 17)
        Me.chkLegacy.TabIndex = 78
        Me.chkLegacy.Text = "Use legacy DLL"
        Me.chkLegacy.UseVisualStyleBackColor = True
        '
        'frmXReports
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOK
        Me.ClientSize = New System.Drawing.Size(592, 575)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.tab)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 400)
        Me.Name = "frmXReports"
        Me.Text = "Reports"
        CType(Me.tab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab.ResumeLayout(False)
        Me.builtin.ResumeLayout(False)
        CType(Me.popupTriggers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.popupTriggers.ResumeLayout(False)
        Me.popupTriggers.PerformLayout()
        CType(Me.listBkTypes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.listTriggers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        CType(Me.gcReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editActive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editTranslate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editPAPrinter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editEmailBuiltIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editCopies, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editTriggerLanreLix, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RTF.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.gcRTF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewRTF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editAdvanced, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editPrinter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editRTF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editEmailRTF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editTriggerRTF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.msword.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.gcMSWord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewMSWord, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editMSW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editEmailMSWord, System.ComponentModel.ISupportInitialize).EndInit()
        Me.custom.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.gcCustom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewCustom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editCustom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editEmailCustom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editReloadCustom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editTriggerCustom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.template.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        CType(Me.gcTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editEmailText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.editTrigger, System.ComponentModel.ISupportInitialize).EndInit()
        Me.translate.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.gcTranslations, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewTranslations, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
