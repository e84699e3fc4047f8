Namespace PA
Partial Class frmXSystemEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.sfService = New DevExpress.XtraEditors.GroupControl()
		Me.chkInactive = New DevExpress.XtraEditors.CheckEdit()
		Me.cmbVat2 = New DevExpress.XtraEditors.ComboBoxEdit()
		Me.cmbVat = New DevExpress.XtraEditors.ComboBoxEdit()
		Me.cmbBillingType = New DevExpress.XtraEditors.ComboBoxEdit()
		Me.cmbBookingType = New DevExpress.XtraEditors.ComboBoxEdit()
		Me.txtSrvDesc = New DevExpress.XtraEditors.TextEdit()
		Me.txtSrvCode = New DevExpress.XtraEditors.TextEdit()
		Me.lblSystem = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
		Me.lblVatRate = New DevExpress.XtraEditors.LabelControl()
		Me.lblVat2Rate = New DevExpress.XtraEditors.LabelControl()
		Me.lblTaxName2 = New DevExpress.XtraEditors.LabelControl()
		Me.lblTaxName = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
		Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
		Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
		Me.sfVat = New DevExpress.XtraEditors.GroupControl()
		Me.txtVatPercentage = New DevExpress.XtraEditors.TextEdit()
		Me.txtVatDesc = New DevExpress.XtraEditors.TextEdit()
		Me.txtVatCode = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
		Me.sfMSWord = New DevExpress.XtraEditors.GroupControl()
		Me.lstMSWScreens = New DevExpress.XtraEditors.CheckedListBoxControl()
		Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
		Me.btnBrowse = New DevExpress.XtraEditors.SimpleButton()
		Me.txtMswPath = New DevExpress.XtraEditors.TextEdit()
		Me.txtMswDesc = New DevExpress.XtraEditors.TextEdit()
		Me.txtMswName = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
		Me.dlgBrowse = New System.Windows.Forms.OpenFileDialog()
		Me.sfBreed = New DevExpress.XtraEditors.GroupControl()
		Me.cmbCategory = New DevExpress.XtraEditors.ComboBoxEdit()
		Me.cmbAnimal = New DevExpress.XtraEditors.ComboBoxEdit()
		Me.txtBreed = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
		Me.sfPickup = New DevExpress.XtraEditors.GroupControl()
		Me.chkZoneInactive = New DevExpress.XtraEditors.CheckEdit()
		Me.cmbRateType = New DevExpress.XtraEditors.ComboBoxEdit()
		Me.txtRate = New DevExpress.XtraEditors.TextEdit()
		Me.txtZoneCode = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
		Me.sfExtra = New DevExpress.XtraEditors.GroupControl()
		Me.lblVat = New DevExpress.XtraEditors.LabelControl()
		Me.cmbExVat2 = New DevExpress.XtraEditors.ComboBoxEdit()
		Me.cmbExVat = New DevExpress.XtraEditors.ComboBoxEdit()
		Me.txtExtraNetAmt = New DevExpress.XtraEditors.TextEdit()
		Me.txtExtraDesc = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
		Me.lblExVatRate = New DevExpress.XtraEditors.LabelControl()
		Me.lblExVat2Rate = New DevExpress.XtraEditors.LabelControl()
		Me.lblExTaxName2 = New DevExpress.XtraEditors.LabelControl()
		Me.lblExTaxName = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
		Me.sfPayRef = New DevExpress.XtraEditors.GroupControl()
		Me.txtPayRefText = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
		Me.sfSMS = New DevExpress.XtraEditors.GroupControl()
		Me.cmbAutoSend = New DevExpress.XtraEditors.ComboBoxEdit()
		Me.LabelControl90 = New DevExpress.XtraEditors.LabelControl()
		Me.spinAutoDays = New DevExpress.XtraEditors.SpinEdit()
		Me.chkAutoSMS = New DevExpress.XtraEditors.CheckEdit()
		Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
		Me.txtSMSText = New DevExpress.XtraEditors.MemoEdit()
		Me.txtSMSCode = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
		Me.sfUser = New DevExpress.XtraEditors.GroupControl()
		Me.txtPassword = New DevExpress.XtraEditors.TextEdit()
		Me.udTimeout = New DevExpress.XtraEditors.SpinEdit()
		Me.btnSecurity = New DevExpress.XtraEditors.SimpleButton()
		Me.cmbStatus = New DevExpress.XtraEditors.ComboBoxEdit()
		Me.txtName = New DevExpress.XtraEditors.TextEdit()
		Me.txtInitials = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
		Me.lblTimeout = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
		Me.sfRun = New DevExpress.XtraEditors.GroupControl()
		Me.chkOnline = New DevExpress.XtraEditors.CheckEdit()
		Me.LabelControl79 = New DevExpress.XtraEditors.LabelControl()
		Me.cmbRunGroup = New DevExpress.XtraEditors.ComboBoxEdit()
		Me.lstSpecies = New DevExpress.XtraEditors.CheckedListBoxControl()
		Me.chkRunInactive = New DevExpress.XtraEditors.CheckEdit()
		Me.udRunMaxNo = New DevExpress.XtraEditors.SpinEdit()
		Me.cmbRunType = New DevExpress.XtraEditors.ComboBoxEdit()
		Me.cmbRunSize = New DevExpress.XtraEditors.ComboBoxEdit()
		Me.txtRunCode = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl()
		Me.sfInnoculation = New DevExpress.XtraEditors.GroupControl()
		Me.udInnDuration = New DevExpress.XtraEditors.SpinEdit()
		Me.chkMandatory = New DevExpress.XtraEditors.CheckEdit()
		Me.cmbInocAnimal = New DevExpress.XtraEditors.ComboBoxEdit()
		Me.txtInnDesc = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl()
		Me.sfTraining = New DevExpress.XtraEditors.GroupControl()
		Me.udPlaces = New DevExpress.XtraEditors.SpinEdit()
		Me.udDuration = New DevExpress.XtraEditors.SpinEdit()
		Me.txtCourse = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
		Me.sfAnimal = New DevExpress.XtraEditors.GroupControl()
		Me.lblAlertLow = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl78 = New DevExpress.XtraEditors.LabelControl()
		Me.lblAlertPeak = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl76 = New DevExpress.XtraEditors.LabelControl()
		Me.udALertLow = New DevExpress.XtraEditors.SpinEdit()
		Me.udAlertPeak = New DevExpress.XtraEditors.SpinEdit()
		Me.LabelControl73 = New DevExpress.XtraEditors.LabelControl()
		Me.udAlert = New DevExpress.XtraEditors.SpinEdit()
		Me.LabelControl72 = New DevExpress.XtraEditors.LabelControl()
		Me.udMaxPlaces = New DevExpress.XtraEditors.SpinEdit()
		Me.txtAnimal = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl()
		Me.sfRunType = New DevExpress.XtraEditors.GroupControl()
		Me.txtRunType = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl()
		Me.sfPayment = New DevExpress.XtraEditors.GroupControl()
		Me.cmbBkStatusNew = New DevExpress.XtraEditors.ImageComboBoxEdit()
		Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
		Me.lblBookingStatus = New DevExpress.XtraEditors.LabelControl()
		Me.lblSurcharge = New DevExpress.XtraEditors.LabelControl()
		Me.cmbSurcharge = New DevExpress.XtraEditors.ComboBoxEdit()
		Me.lblPlusSurcharge = New DevExpress.XtraEditors.LabelControl()
		Me.popAddress = New DevExpress.XtraEditors.PopupContainerEdit()
		Me.PopupContainerControl1 = New DevExpress.XtraEditors.PopupContainerControl()
		Me.memoAddress = New DevExpress.XtraEditors.MemoEdit()
		Me.optPayment = New DevExpress.XtraEditors.RadioGroup()
		Me.cmbPayType = New DevExpress.XtraEditors.ComboBoxEdit()
		Me.dtpPmt = New DevExpress.XtraEditors.DateEdit()
		Me.txtPmtAmt = New DevExpress.XtraEditors.TextEdit()
		Me.btnDeposit = New DevExpress.XtraEditors.SimpleButton()
		Me.cmbPayRef = New DevExpress.XtraEditors.ComboBoxEdit()
		Me.LabelControl45 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl46 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl47 = New DevExpress.XtraEditors.LabelControl()
		Me.lblDeposit1 = New DevExpress.XtraEditors.LabelControl()
		Me.lblDeposit2 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl50 = New DevExpress.XtraEditors.LabelControl()
		Me.sfCategory = New DevExpress.XtraEditors.GroupControl()
		Me.txtCategory = New DevExpress.XtraEditors.TextEdit()
		Me.lblCategory2 = New DevExpress.XtraEditors.LabelControl()
		Me.sfLocation = New DevExpress.XtraEditors.GroupControl()
		Me.txtLocName = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl49 = New DevExpress.XtraEditors.LabelControl()
		Me.sfTitle = New DevExpress.XtraEditors.GroupControl()
		Me.txtTitle = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl51 = New DevExpress.XtraEditors.LabelControl()
		Me.sfSource = New DevExpress.XtraEditors.GroupControl()
		Me.txtSrcDesc = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl52 = New DevExpress.XtraEditors.LabelControl()
		Me.sfColour = New DevExpress.XtraEditors.GroupControl()
		Me.txtColour = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl53 = New DevExpress.XtraEditors.LabelControl()
		Me.sfComments = New DevExpress.XtraEditors.GroupControl()
		Me.LabelControl54 = New DevExpress.XtraEditors.LabelControl()
		Me.txtCommentsText = New DevExpress.XtraEditors.MemoEdit()
		Me.txtCommentsCode = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl55 = New DevExpress.XtraEditors.LabelControl()
		Me.sfFeed = New DevExpress.XtraEditors.GroupControl()
		Me.cmbFeedAnimal = New DevExpress.XtraEditors.ComboBoxEdit()
		Me.txtFeedType = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl56 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl60 = New DevExpress.XtraEditors.LabelControl()
		Me.sfClub = New DevExpress.XtraEditors.GroupControl()
		Me.udClubPlaces = New DevExpress.XtraEditors.SpinEdit()
		Me.dtpClubTime = New DevExpress.XtraEditors.TimeEdit()
		Me.cmbClubDay = New DevExpress.XtraEditors.ComboBoxEdit()
		Me.txtClubName = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl58 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl59 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl61 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl66 = New DevExpress.XtraEditors.LabelControl()
		Me.sfResource = New DevExpress.XtraEditors.GroupControl()
		Me.chkResInactive = New DevExpress.XtraEditors.CheckEdit()
		Me.dtpStartTime = New DevExpress.XtraEditors.TimeEdit()
		Me.LabelControl65 = New DevExpress.XtraEditors.LabelControl()
		Me.udResPlaces = New DevExpress.XtraEditors.SpinEdit()
		Me.dtpEndTime = New DevExpress.XtraEditors.TimeEdit()
		Me.cmbResDay = New DevExpress.XtraEditors.ComboBoxEdit()
		Me.txtResourceName = New DevExpress.XtraEditors.TextEdit()
		Me.lblResDay = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl62 = New DevExpress.XtraEditors.LabelControl()
		Me.lblResPlaces = New DevExpress.XtraEditors.LabelControl()
		Me.lblResource = New DevExpress.XtraEditors.LabelControl()
		Me.sfRTF = New DevExpress.XtraEditors.GroupControl()
		Me.lstRTFScreens = New DevExpress.XtraEditors.CheckedListBoxControl()
		Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl()
		Me.btnRTFBrowse = New DevExpress.XtraEditors.SimpleButton()
		Me.txtRTFPath = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl57 = New DevExpress.XtraEditors.LabelControl()
		Me.btnRTFEditor = New DevExpress.XtraEditors.SimpleButton()
		Me.txtRTFDesc = New DevExpress.XtraEditors.TextEdit()
		Me.txtRTFName = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl67 = New DevExpress.XtraEditors.LabelControl()
		Me.sfCustom = New DevExpress.XtraEditors.GroupControl()
		Me.btnReload = New DevExpress.XtraEditors.SimpleButton()
		Me.lstScreens = New DevExpress.XtraEditors.CheckedListBoxControl()
		Me.txtCustomName = New DevExpress.XtraEditors.TextEdit()
		Me.txtCustomCode = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl64 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl68 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl69 = New DevExpress.XtraEditors.LabelControl()
		Me.sfTranslate = New DevExpress.XtraEditors.GroupControl()
		Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
		Me.cmbMatch = New DevExpress.XtraEditors.ComboBoxEdit()
		Me.txtTransTo = New DevExpress.XtraEditors.TextEdit()
		Me.txtTransFrom = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl63 = New DevExpress.XtraEditors.LabelControl()
		Me.sfSurcharge = New DevExpress.XtraEditors.GroupControl()
		Me.LabelControl71 = New DevExpress.XtraEditors.LabelControl()
		Me.txtSurDesc = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl70 = New DevExpress.XtraEditors.LabelControl()
		Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
		Me.txtSurAmount = New DevExpress.XtraEditors.TextEdit()
		Me.txtSurPercent = New DevExpress.XtraEditors.TextEdit()
		Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
		Me.cmbSurPayType = New DevExpress.XtraEditors.ComboBoxEdit()
		Me.LabelControl74 = New DevExpress.XtraEditors.LabelControl()
		Me.sfRunClosed = New DevExpress.XtraEditors.GroupControl()
		Me.cmbRunCode = New DevExpress.XtraEditors.ComboBoxEdit()
		Me.dtpClosedTo = New DevExpress.XtraEditors.DateEdit()
		Me.dtpClosedFrom = New DevExpress.XtraEditors.DateEdit()
		Me.LabelControl85 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl80 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl82 = New DevExpress.XtraEditors.LabelControl()
		Me.sfTemplate = New DevExpress.XtraEditors.GroupControl()
		Me.lstTemplateScreens = New DevExpress.XtraEditors.CheckedListBoxControl()
		Me.txtTemplateDesc = New DevExpress.XtraEditors.TextEdit()
		Me.txtTemplateName = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl81 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl83 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl84 = New DevExpress.XtraEditors.LabelControl()
		Me.sfScoreValue = New DevExpress.XtraEditors.GroupControl()
		Me.udScoreValue = New DevExpress.XtraEditors.SpinEdit()
		Me.cmbScoreType = New DevExpress.XtraEditors.ComboBoxEdit()
		Me.txtScoreValue = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl87 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl88 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl94 = New DevExpress.XtraEditors.LabelControl()
		Me.sfScoreResult = New DevExpress.XtraEditors.GroupControl()
		Me.udMinScoreResult = New DevExpress.XtraEditors.SpinEdit()
		Me.LabelControl91 = New DevExpress.XtraEditors.LabelControl()
		Me.udMaxScoreResult = New DevExpress.XtraEditors.SpinEdit()
		Me.txtScoreResult = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl86 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl89 = New DevExpress.XtraEditors.LabelControl()
		Me.cmbBookingTypeSMS = New DevExpress.XtraEditors.ComboBoxEdit()
		Me.LabelControl75 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl77 = New DevExpress.XtraEditors.LabelControl()
		CType(Me.sfService, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfService.SuspendLayout()
		CType(Me.chkInactive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmbVat2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmbVat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmbBillingType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmbBookingType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtSrvDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtSrvCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfVat, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfVat.SuspendLayout()
		CType(Me.txtVatPercentage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtVatDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtVatCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfMSWord, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfMSWord.SuspendLayout()
		CType(Me.lstMSWScreens, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtMswPath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtMswDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtMswName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfBreed, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfBreed.SuspendLayout()
		CType(Me.cmbCategory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmbAnimal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtBreed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfPickup, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfPickup.SuspendLayout()
		CType(Me.chkZoneInactive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmbRateType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtZoneCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfExtra, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfExtra.SuspendLayout()
		CType(Me.cmbExVat2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmbExVat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtExtraNetAmt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtExtraDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfPayRef, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfPayRef.SuspendLayout()
		CType(Me.txtPayRefText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfSMS, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfSMS.SuspendLayout()
		CType(Me.cmbAutoSend.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.spinAutoDays.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkAutoSMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtSMSText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtSMSCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfUser, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfUser.SuspendLayout()
		CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.udTimeout.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmbStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtInitials.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfRun, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfRun.SuspendLayout()
		CType(Me.chkOnline.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmbRunGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lstSpecies, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkRunInactive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.udRunMaxNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmbRunType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmbRunSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtRunCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfInnoculation, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfInnoculation.SuspendLayout()
		CType(Me.udInnDuration.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkMandatory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmbInocAnimal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtInnDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfTraining, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfTraining.SuspendLayout()
		CType(Me.udPlaces.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.udDuration.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtCourse.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfAnimal, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfAnimal.SuspendLayout()
		CType(Me.udALertLow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.udAlertPeak.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.udAlert.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.udMaxPlaces.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtAnimal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfRunType, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfRunType.SuspendLayout()
		CType(Me.txtRunType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfPayment, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfPayment.SuspendLayout()
		CType(Me.cmbBkStatusNew.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmbSurcharge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.popAddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PopupContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.PopupContainerControl1.SuspendLayout()
		CType(Me.memoAddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.optPayment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmbPayType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.dtpPmt.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.dtpPmt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPmtAmt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmbPayRef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfCategory, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfCategory.SuspendLayout()
		CType(Me.txtCategory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfLocation, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfLocation.SuspendLayout()
		CType(Me.txtLocName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfTitle, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfTitle.SuspendLayout()
		CType(Me.txtTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfSource, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfSource.SuspendLayout()
		CType(Me.txtSrcDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfColour, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfColour.SuspendLayout()
		CType(Me.txtColour.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfComments, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfComments.SuspendLayout()
		CType(Me.txtCommentsText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtCommentsCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfFeed, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfFeed.SuspendLayout()
		CType(Me.cmbFeedAnimal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFeedType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfClub, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfClub.SuspendLayout()
		CType(Me.udClubPlaces.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.dtpClubTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmbClubDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtClubName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfResource, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfResource.SuspendLayout()
		CType(Me.chkResInactive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.dtpStartTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.udResPlaces.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.dtpEndTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmbResDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtResourceName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfRTF, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfRTF.SuspendLayout()
		CType(Me.lstRTFScreens, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtRTFPath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtRTFDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtRTFName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfCustom, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfCustom.SuspendLayout()
		CType(Me.lstScreens, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtCustomName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtCustomCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfTranslate, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfTranslate.SuspendLayout()
		CType(Me.cmbMatch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtTransTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtTransFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfSurcharge, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfSurcharge.SuspendLayout()
		CType(Me.txtSurDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupControl2.SuspendLayout()
		CType(Me.txtSurAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtSurPercent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmbSurPayType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfRunClosed, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfRunClosed.SuspendLayout()
		CType(Me.cmbRunCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.dtpClosedTo.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.dtpClosedTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.dtpClosedFrom.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.dtpClosedFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfTemplate.SuspendLayout()
		CType(Me.lstTemplateScreens, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtTemplateDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtTemplateName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfScoreValue, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfScoreValue.SuspendLayout()
		CType(Me.udScoreValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmbScoreType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtScoreValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.sfScoreResult, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.sfScoreResult.SuspendLayout()
		CType(Me.udMinScoreResult.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.udMaxScoreResult.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtScoreResult.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cmbBookingTypeSMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'sfService
		'
		Me.sfService.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.sfService.AppearanceCaption.Options.UseFont = True
		Me.sfService.Controls.Add(Me.chkInactive)
		Me.sfService.Controls.Add(Me.cmbVat2)
		Me.sfService.Controls.Add(Me.cmbVat)
		Me.sfService.Controls.Add(Me.cmbBillingType)
		Me.sfService.Controls.Add(Me.cmbBookingType)
		Me.sfService.Controls.Add(Me.txtSrvDesc)
		Me.sfService.Controls.Add(Me.txtSrvCode)
		Me.sfService.Controls.Add(Me.lblSystem)
		Me.sfService.Controls.Add(Me.LabelControl8)
		Me.sfService.Controls.Add(Me.LabelControl7)
		Me.sfService.Controls.Add(Me.LabelControl6)
		Me.sfService.Controls.Add(Me.lblVatRate)
		Me.sfService.Controls.Add(Me.lblVat2Rate)
		Me.sfService.Controls.Add(Me.lblTaxName2)
		Me.sfService.Controls.Add(Me.lblTaxName)
		Me.sfService.Controls.Add(Me.LabelControl1)
		Me.sfService.Location = New System.Drawing.Point(12, 12)
		Me.sfService.Name = "sfService"
		Me.sfService.Size = New System.Drawing.Size(420, 250)
		Me.sfService.TabIndex = 0
		Me.sfService.Text = "Service"
		'
		'chkInactive
		'
		Me.chkInactive.Location = New System.Drawing.Point(302, 104)
		Me.chkInactive.Name = "chkInactive"
		Me.chkInactive.Properties.Caption = "Inactive"
		Me.chkInactive.Size = New System.Drawing.Size(69, 19)
		Me.chkInactive.TabIndex = 7
		'
		'cmbVat2
		'
		Me.cmbVat2.Location = New System.Drawing.Point(133, 181)
		Me.cmbVat2.Name = "cmbVat2"
		Me.cmbVat2.Properties.Appearance.Options.UseTextOptions = True
		Me.cmbVat2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.cmbVat2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.cmbVat2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
		Me.cmbVat2.Size = New System.Drawing.Size(75, 20)
		Me.cmbVat2.TabIndex = 5
		Me.cmbVat2.Visible = False
		'
		'cmbVat
		'
		Me.cmbVat.Location = New System.Drawing.Point(133, 155)
		Me.cmbVat.Name = "cmbVat"
		Me.cmbVat.Properties.Appearance.Options.UseTextOptions = True
		Me.cmbVat.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.cmbVat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.cmbVat.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
		Me.cmbVat.Size = New System.Drawing.Size(75, 20)
		Me.cmbVat.TabIndex = 4
		Me.cmbVat.Visible = False
		'
		'cmbBillingType
		'
		Me.cmbBillingType.Location = New System.Drawing.Point(133, 129)
		Me.cmbBillingType.Name = "cmbBillingType"
		Me.cmbBillingType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.cmbBillingType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
		Me.cmbBillingType.Size = New System.Drawing.Size(127, 20)
		Me.cmbBillingType.TabIndex = 3
		'
		'cmbBookingType
		'
		Me.cmbBookingType.Location = New System.Drawing.Point(133, 103)
		Me.cmbBookingType.Name = "cmbBookingType"
		Me.cmbBookingType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.cmbBookingType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
		Me.cmbBookingType.Size = New System.Drawing.Size(127, 20)
		Me.cmbBookingType.TabIndex = 2
		'
		'txtSrvDesc
		'
		Me.txtSrvDesc.Location = New System.Drawing.Point(133, 77)
		Me.txtSrvDesc.Name = "txtSrvDesc"
		Me.txtSrvDesc.Properties.MaxLength = 25
		Me.txtSrvDesc.Size = New System.Drawing.Size(237, 20)
		Me.txtSrvDesc.TabIndex = 1
		'
		'txtSrvCode
		'
		Me.txtSrvCode.Location = New System.Drawing.Point(133, 51)
		Me.txtSrvCode.Name = "txtSrvCode"
		Me.txtSrvCode.Properties.MaxLength = 15
		Me.txtSrvCode.Size = New System.Drawing.Size(157, 20)
		Me.txtSrvCode.TabIndex = 0
		'
		'lblSystem
		'
		Me.lblSystem.Location = New System.Drawing.Point(146, 32)
		Me.lblSystem.Name = "lblSystem"
		Me.lblSystem.Size = New System.Drawing.Size(80, 13)
		Me.lblSystem.TabIndex = 8
		Me.lblSystem.Text = "*** SYSTEM ***"
		Me.lblSystem.Visible = False
		'
		'LabelControl8
		'
		Me.LabelControl8.Location = New System.Drawing.Point(74, 80)
		Me.LabelControl8.Name = "LabelControl8"
		Me.LabelControl8.Size = New System.Drawing.Size(53, 13)
		Me.LabelControl8.TabIndex = 7
		Me.LabelControl8.Text = "Description"
		'
		'LabelControl7
		'
		Me.LabelControl7.Location = New System.Drawing.Point(63, 106)
		Me.LabelControl7.Name = "LabelControl7"
		Me.LabelControl7.Size = New System.Drawing.Size(64, 13)
		Me.LabelControl7.TabIndex = 6
		Me.LabelControl7.Text = "Booking Type"
		'
		'LabelControl6
		'
		Me.LabelControl6.Location = New System.Drawing.Point(74, 132)
		Me.LabelControl6.Name = "LabelControl6"
		Me.LabelControl6.Size = New System.Drawing.Size(53, 13)
		Me.LabelControl6.TabIndex = 5
		Me.LabelControl6.Text = "Billing Type"
		'
		'lblVatRate
		'
		Me.lblVatRate.Location = New System.Drawing.Point(64, 158)
		Me.lblVatRate.Name = "lblVatRate"
		Me.lblVatRate.Size = New System.Drawing.Size(63, 13)
		Me.lblVatRate.TabIndex = 4
		Me.lblVatRate.Text = "Tax rate (%)"
		Me.lblVatRate.Visible = False
		'
		'lblVat2Rate
		'
		Me.lblVat2Rate.Location = New System.Drawing.Point(55, 184)
		Me.lblVat2Rate.Name = "lblVat2Rate"
		Me.lblVat2Rate.Size = New System.Drawing.Size(72, 13)
		Me.lblVat2Rate.TabIndex = 3
		Me.lblVat2Rate.Text = "Tax rate 2 (%)"
		Me.lblVat2Rate.Visible = False
		'
		'lblTaxName2
		'
		Me.lblTaxName2.Location = New System.Drawing.Point(214, 184)
		Me.lblTaxName2.Name = "lblTaxName2"
		Me.lblTaxName2.Size = New System.Drawing.Size(27, 13)
		Me.lblTaxName2.TabIndex = 2
		Me.lblTaxName2.Text = "(VAT)"
		Me.lblTaxName2.Visible = False
		'
		'lblTaxName
		'
		Me.lblTaxName.Location = New System.Drawing.Point(214, 158)
		Me.lblTaxName.Name = "lblTaxName"
		Me.lblTaxName.Size = New System.Drawing.Size(27, 13)
		Me.lblTaxName.TabIndex = 1
		Me.lblTaxName.Text = "(VAT)"
		Me.lblTaxName.Visible = False
		'
		'LabelControl1
		'
		Me.LabelControl1.Location = New System.Drawing.Point(64, 54)
		Me.LabelControl1.Name = "LabelControl1"
		Me.LabelControl1.Size = New System.Drawing.Size(63, 13)
		Me.LabelControl1.TabIndex = 0
		Me.LabelControl1.Text = "Service Code"
		'
		'btnOK
		'
		Me.btnOK.Location = New System.Drawing.Point(296, 268)
		Me.btnOK.Name = "btnOK"
		Me.btnOK.Size = New System.Drawing.Size(65, 25)
		Me.btnOK.TabIndex = 30
		Me.btnOK.Text = "Save"
		'
		'btnCancel
		'
		Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.btnCancel.Location = New System.Drawing.Point(367, 268)
		Me.btnCancel.Name = "btnCancel"
		Me.btnCancel.Size = New System.Drawing.Size(65, 25)
		Me.btnCancel.TabIndex = 31
		Me.btnCancel.Text = "Cancel"
		'
		'sfVat
		'
		Me.sfVat.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.sfVat.AppearanceCaption.Options.UseFont = True
		Me.sfVat.Controls.Add(Me.txtVatPercentage)
		Me.sfVat.Controls.Add(Me.txtVatDesc)
		Me.sfVat.Controls.Add(Me.txtVatCode)
		Me.sfVat.Controls.Add(Me.LabelControl3)
		Me.sfVat.Controls.Add(Me.LabelControl4)
		Me.sfVat.Controls.Add(Me.LabelControl13)
		Me.sfVat.Location = New System.Drawing.Point(827, 9)
		Me.sfVat.Name = "sfVat"
		Me.sfVat.Size = New System.Drawing.Size(420, 250)
		Me.sfVat.TabIndex = 33
		Me.sfVat.Text = "VAT"
		'
		'txtVatPercentage
		'
		Me.txtVatPercentage.Location = New System.Drawing.Point(133, 103)
		Me.txtVatPercentage.Name = "txtVatPercentage"
		Me.txtVatPercentage.Properties.Appearance.Options.UseTextOptions = True
		Me.txtVatPercentage.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.txtVatPercentage.Properties.Mask.EditMask = "n3"
		Me.txtVatPercentage.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
		Me.txtVatPercentage.Properties.Mask.UseMaskAsDisplayFormat = True
		Me.txtVatPercentage.Properties.MaxLength = 8
		Me.txtVatPercentage.Size = New System.Drawing.Size(106, 20)
		Me.txtVatPercentage.TabIndex = 2
		'
		'txtVatDesc
		'
		Me.txtVatDesc.Location = New System.Drawing.Point(133, 77)
		Me.txtVatDesc.Name = "txtVatDesc"
		Me.txtVatDesc.Properties.MaxLength = 25
		Me.txtVatDesc.Size = New System.Drawing.Size(237, 20)
		Me.txtVatDesc.TabIndex = 1
		'
		'txtVatCode
		'
		Me.txtVatCode.Location = New System.Drawing.Point(133, 51)
		Me.txtVatCode.Name = "txtVatCode"
		Me.txtVatCode.Properties.MaxLength = 3
		Me.txtVatCode.Size = New System.Drawing.Size(106, 20)
		Me.txtVatCode.TabIndex = 0
		'
		'LabelControl3
		'
		Me.LabelControl3.Location = New System.Drawing.Point(74, 80)
		Me.LabelControl3.Name = "LabelControl3"
		Me.LabelControl3.Size = New System.Drawing.Size(53, 13)
		Me.LabelControl3.TabIndex = 7
		Me.LabelControl3.Text = "Description"
		'
		'LabelControl4
		'
		Me.LabelControl4.Location = New System.Drawing.Point(64, 106)
		Me.LabelControl4.Name = "LabelControl4"
		Me.LabelControl4.Size = New System.Drawing.Size(63, 13)
		Me.LabelControl4.TabIndex = 6
		Me.LabelControl4.Text = "Tax rate (%)"
		'
		'LabelControl13
		'
		Me.LabelControl13.Location = New System.Drawing.Point(81, 54)
		Me.LabelControl13.Name = "LabelControl13"
		Me.LabelControl13.Size = New System.Drawing.Size(46, 13)
		Me.LabelControl13.TabIndex = 0
		Me.LabelControl13.Text = "Tax Code"
		'
		'sfMSWord
		'
		Me.sfMSWord.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.sfMSWord.AppearanceCaption.Options.UseFont = True
		Me.sfMSWord.Controls.Add(Me.lstMSWScreens)
		Me.sfMSWord.Controls.Add(Me.LabelControl9)
		Me.sfMSWord.Controls.Add(Me.btnBrowse)
		Me.sfMSWord.Controls.Add(Me.txtMswPath)
		Me.sfMSWord.Controls.Add(Me.txtMswDesc)
		Me.sfMSWord.Controls.Add(Me.txtMswName)
		Me.sfMSWord.Controls.Add(Me.LabelControl5)
		Me.sfMSWord.Controls.Add(Me.LabelControl12)
		Me.sfMSWord.Controls.Add(Me.LabelControl16)
		Me.sfMSWord.Location = New System.Drawing.Point(535, 199)
		Me.sfMSWord.Name = "sfMSWord"
		Me.sfMSWord.Size = New System.Drawing.Size(420, 250)
		Me.sfMSWord.TabIndex = 34
		Me.sfMSWord.Text = "Reports - MS Word"
		'
		'lstMSWScreens
		'
		Me.lstMSWScreens.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
		Me.lstMSWScreens.CheckOnClick = True
		Me.lstMSWScreens.Location = New System.Drawing.Point(133, 119)
		Me.lstMSWScreens.Name = "lstMSWScreens"
		Me.lstMSWScreens.Size = New System.Drawing.Size(237, 117)
		Me.lstMSWScreens.TabIndex = 4
		'
		'LabelControl9
		'
		Me.LabelControl9.Location = New System.Drawing.Point(89, 119)
		Me.LabelControl9.Name = "LabelControl9"
		Me.LabelControl9.Size = New System.Drawing.Size(38, 13)
		Me.LabelControl9.TabIndex = 16
		Me.LabelControl9.Text = "Screens"
		'
		'btnBrowse
		'
		Me.btnBrowse.Location = New System.Drawing.Point(373, 93)
		Me.btnBrowse.Name = "btnBrowse"
		Me.btnBrowse.Size = New System.Drawing.Size(26, 20)
		Me.btnBrowse.TabIndex = 3
		Me.btnBrowse.Text = "..."
		'
		'txtMswPath
		'
		Me.txtMswPath.Location = New System.Drawing.Point(133, 93)
		Me.txtMswPath.Name = "txtMswPath"
		Me.txtMswPath.Size = New System.Drawing.Size(237, 20)
		Me.txtMswPath.TabIndex = 2
		'
		'txtMswDesc
		'
		Me.txtMswDesc.Location = New System.Drawing.Point(133, 67)
		Me.txtMswDesc.Name = "txtMswDesc"
		Me.txtMswDesc.Properties.MaxLength = 50
		Me.txtMswDesc.Size = New System.Drawing.Size(237, 20)
		Me.txtMswDesc.TabIndex = 1
		'
		'txtMswName
		'
		Me.txtMswName.Location = New System.Drawing.Point(133, 41)
		Me.txtMswName.Name = "txtMswName"
		Me.txtMswName.Properties.MaxLength = 20
		Me.txtMswName.Size = New System.Drawing.Size(106, 20)
		Me.txtMswName.TabIndex = 0
		'
		'LabelControl5
		'
		Me.LabelControl5.Location = New System.Drawing.Point(74, 70)
		Me.LabelControl5.Name = "LabelControl5"
		Me.LabelControl5.Size = New System.Drawing.Size(53, 13)
		Me.LabelControl5.TabIndex = 7
		Me.LabelControl5.Text = "Description"
		'
		'LabelControl12
		'
		Me.LabelControl12.Location = New System.Drawing.Point(105, 96)
		Me.LabelControl12.Name = "LabelControl12"
		Me.LabelControl12.Size = New System.Drawing.Size(22, 13)
		Me.LabelControl12.TabIndex = 3
		Me.LabelControl12.Text = "Path"
		'
		'LabelControl16
		'
		Me.LabelControl16.Location = New System.Drawing.Point(100, 44)
		Me.LabelControl16.Name = "LabelControl16"
		Me.LabelControl16.Size = New System.Drawing.Size(27, 13)
		Me.LabelControl16.TabIndex = 0
		Me.LabelControl16.Text = "Name"
		'
		'sfBreed
		'
		Me.sfBreed.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.sfBreed.AppearanceCaption.Options.UseFont = True
		Me.sfBreed.Controls.Add(Me.cmbCategory)
		Me.sfBreed.Controls.Add(Me.cmbAnimal)
		Me.sfBreed.Controls.Add(Me.txtBreed)
		Me.sfBreed.Controls.Add(Me.LabelControl15)
		Me.sfBreed.Controls.Add(Me.LabelControl17)
		Me.sfBreed.Controls.Add(Me.LabelControl22)
		Me.sfBreed.Location = New System.Drawing.Point(809, 23)
		Me.sfBreed.Name = "sfBreed"
		Me.sfBreed.Size = New System.Drawing.Size(420, 250)
		Me.sfBreed.TabIndex = 35
		Me.sfBreed.Text = "Breed"
		'
		'cmbCategory
		'
		Me.cmbCategory.Location = New System.Drawing.Point(133, 103)
		Me.cmbCategory.Name = "cmbCategory"
		Me.cmbCategory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.cmbCategory.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
		Me.cmbCategory.Size = New System.Drawing.Size(127, 20)
		Me.cmbCategory.TabIndex = 2
		'
		'cmbAnimal
		'
		Me.cmbAnimal.Location = New System.Drawing.Point(133, 77)
		Me.cmbAnimal.Name = "cmbAnimal"
		Me.cmbAnimal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.cmbAnimal.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
		Me.cmbAnimal.Size = New System.Drawing.Size(127, 20)
		Me.cmbAnimal.TabIndex = 1
		'
		'txtBreed
		'
		Me.txtBreed.Location = New System.Drawing.Point(133, 51)
		Me.txtBreed.Name = "txtBreed"
		Me.txtBreed.Properties.MaxLength = 35
		Me.txtBreed.Size = New System.Drawing.Size(237, 20)
		Me.txtBreed.TabIndex = 0
		'
		'LabelControl15
		'
		Me.LabelControl15.Location = New System.Drawing.Point(96, 80)
		Me.LabelControl15.Name = "LabelControl15"
		Me.LabelControl15.Size = New System.Drawing.Size(31, 13)
		Me.LabelControl15.TabIndex = 6
		Me.LabelControl15.Text = "Animal"
		'
		'LabelControl17
		'
		Me.LabelControl17.Location = New System.Drawing.Point(82, 106)
		Me.LabelControl17.Name = "LabelControl17"
		Me.LabelControl17.Size = New System.Drawing.Size(45, 13)
		Me.LabelControl17.TabIndex = 5
		Me.LabelControl17.Text = "Category"
		'
		'LabelControl22
		'
		Me.LabelControl22.Location = New System.Drawing.Point(99, 54)
		Me.LabelControl22.Name = "LabelControl22"
		Me.LabelControl22.Size = New System.Drawing.Size(28, 13)
		Me.LabelControl22.TabIndex = 0
		Me.LabelControl22.Text = "Breed"
		'
		'sfPickup
		'
		Me.sfPickup.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
		Me.sfPickup.AppearanceCaption.Options.UseFont = True
		Me.sfPickup.Controls.Add(Me.chkZoneInactive)
		Me.sfPickup.Controls.Add(Me.cmbRateType)
		Me.sfPickup.Controls.Add(Me.txtRate)
		Me.sfPickup.Controls.Add(Me.txtZoneCode)
		Me.sfPickup.Controls.Add(Me.LabelControl14)
		Me.sfPickup.Controls.Add(Me.LabelControl19)
		Me.sfPickup.Controls.Add(Me.LabelControl25)
		Me.sfPickup.Location = New System.Drawing.Point(785, 37)
		Me.sfPickup.Name = "sfPickup"
		Me.sfPickup.Size = New System.Drawing.Size(420, 250)
		Me.sfPickup.TabIndex = 36
		Me.sfPickup.Text = "Pickup"
		'
		'chkZoneInactive
		'
		Me.chkZoneInactive.Location = New System.Drawing.Point(301, 104)
		Me.chkZoneInactive.Name = "chkZoneInactive"
		Me.chkZoneInactive.Properties.Caption = "Inactive"
		Me.chkZoneInactive.Size = New System.Drawing.Size(69, 19)
		Me.chkZoneInactive.TabIndex = 16
		'
		'cmbRateType
		'
		Me.cmbRateType.Location = New System.Drawing.Point(133, 103)
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
	End Sub

End Class
End Namespace
