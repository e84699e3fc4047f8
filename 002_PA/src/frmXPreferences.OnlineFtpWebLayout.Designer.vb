Imports DevExpress.XtraScheduler.Reporting
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraTab

Namespace PA
Partial Class frmXPreferences
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        CType(Me.colFgEmpty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colBgEmpty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colBgThisBooking.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colFgOccupied.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colFgThisBooking.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colBgOccupied.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colFgFull.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colFgThisPet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colBgFull.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colBgIsolated.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colFgIsolated.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dailyview.SuspendLayout()
        CType(Me.colBgClosed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colFgClosed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colBgUnknown.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colFgUnknown.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.colEvenRow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colGridLines.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colOddRow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colBgFemaleInSeason.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colFgMale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colBgMale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colBgIsolate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colFgMaleNeut.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colFgIsolate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colBgMaleNeut.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colFgFemale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colFgFemaleInSeason.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colBgFemale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colBgFemaleSpey.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colFgFemaleSpey.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.diary.SuspendLayout()
        CType(Me.colFgWalking.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colBgWalking.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colFgGroom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colBgGroom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colFgHydro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colBgHydro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colFgDaycamp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colBgDaycamp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tasks.SuspendLayout()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colTaskDropoff.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colTaskPickup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTask8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTask8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTask7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTask7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTask6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTask6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTask5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTask5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTask4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTask4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTask3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTask3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTask2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTask2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTask1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTask1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colTask8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colTask7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colTask6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colTask5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colTask4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colTask3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colTask2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colTask1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colTaskDone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbSkins.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfBookingType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfBookingType.SuspendLayout()
        CType(Me.chkW2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkW3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkW4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkW1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkB3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkB4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkD2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkD3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkD4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkD1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkE4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkE3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkE2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkE1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkC4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkC3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkC2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkC1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkT4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkT3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkT1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkT2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkH4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkH3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkH2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkH1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkG4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkG3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkG2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkG1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkB2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkB1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfFolders, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfFolders.SuspendLayout()
        CType(Me.txtRunMapFolder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogosFolder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhotosFolder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDocsFolder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReportsFolder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmailFolder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBackupsFolder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDebugFolder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTempFolder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSystemFolder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDataFolder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtArchiveFolder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfSMS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfSMS.SuspendLayout()
        CType(Me.chkSMSAutoSend.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSMSAutoSendPC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSMSCountry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSMSSenderID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HyperLinkEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSMSAPIID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfCustom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfCustom.SuspendLayout()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.customer.SuspendLayout()
        CType(Me.cmbCustom2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCustom3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCustom4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCustom5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCustom6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCustom7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCustom8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCustom9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCustom1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustom9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustom8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustom7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustom6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustom5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtcustom4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustom3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustom2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustom1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustom3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.booking.SuspendLayout()
        CType(Me.cmbCustomBk2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCustomBk3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCustomBk4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCustomBk5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCustomBk6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCustomBk7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCustomBk8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCustomBk9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCustomBk1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustomBk9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustomBk8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustomBk7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustomBk8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustomBk7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustomBk9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustomBk6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustomBk5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustomBk4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustomBk5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustomBk4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustomBk6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustomBk3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustomBk2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustomBk1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustomBk2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustomBk1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustomBk3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pet.SuspendLayout()
        CType(Me.cmbCustomPet2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCustomPet3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCustomPet4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCustomPet5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCustomPet6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCustomPet7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCustomPet8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCustomPet9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCustomPet1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustomPet9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustomPet8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustomPet7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustomPet8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustomPet7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustomPet9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustomPet6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustomPet5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustomPet4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustomPet5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustomPet4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustomPet6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustomPet3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustomPet2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustomPet1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustomPet2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustomPet1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCustomPet3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfPassword, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfPassword.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.txtDBPassword1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDBPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDBPasswordOld.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfMenu.SuspendLayout()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPassword1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfEmailSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfEmailSettings.SuspendLayout()
        CType(Me.chkTLS12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTLS11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTemplate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTestEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSSL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSMTPUser.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSMTPPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSenderName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSenderEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMessageTimeout.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSMTPPort.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSMTPServer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfTasks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfTasks.SuspendLayout()
        CType(Me.cmbConfirmedTask.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seConfirmedDays.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkProvTask.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seDays.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkConfirmedTask.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbOnlineTask.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbProvTask.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seOnlineDays.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOnlineTask.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBookingsTask.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seBookingDays.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkBookingsTask.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPickupText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPickup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPickupTask.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfInvoice.SuspendLayout()
        CType(Me.chkDisplayPayments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbInvoice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbInvDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfPayment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfPayment.SuspendLayout()
        CType(Me.cmbPayType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDefaultDeposit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinimumDeposit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfIcons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfIcons.SuspendLayout()
        CType(Me.cmbStandByIcon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageCollection1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbProvisionalIcon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBookingIcon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfPostcode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfPostcode.SuspendLayout()
        CType(Me.chkPostcodeCounty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HyperLinkEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HyperLinkEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPostcodeAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfVAT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfVAT.SuspendLayout()
        CType(Me.chkVat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbNetGross.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTax2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVatNoName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVatNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTax1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfLogo.SuspendLayout()
        CType(Me.imgLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAlignment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLogoPath.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfFormats, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfFormats.SuspendLayout()
        CType(Me.cmbTimeFormat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTimeSample.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfKeys, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfKeys.SuspendLayout()
        CType(Me.gcFunction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewFunctions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstSetup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sfRates, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sfRates.SuspendLayout()
        CType(Me.txtRate2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRate1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'editFunction
        '
        Me.editFunction.AutoHeight = False
        Me.editFunction.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.editFunction.Name = "editFunction"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.sfRates)
        Me.PanelControl1.Controls.Add(Me.sfFolders)
        Me.PanelControl1.Controls.Add(Me.sfOnline)
        Me.PanelControl1.Controls.Add(Me.sfHiding)
        Me.PanelControl1.Controls.Add(Me.sfGeneralValues)
        Me.PanelControl1.Controls.Add(Me.sfGeneralFlags)
        Me.PanelControl1.Controls.Add(Me.sfDiary)
        Me.PanelControl1.Controls.Add(Me.sfColours)
        Me.PanelControl1.Controls.Add(Me.sfBookingType)
        Me.PanelControl1.Controls.Add(Me.sfSMS)
        Me.PanelControl1.Controls.Add(Me.sfCustom)
        Me.PanelControl1.Controls.Add(Me.sfPassword)
        Me.PanelControl1.Controls.Add(Me.sfEmailSettings)
        Me.PanelControl1.Controls.Add(Me.sfTasks)
        Me.PanelControl1.Controls.Add(Me.sfInvoice)
        Me.PanelControl1.Controls.Add(Me.sfPayment)
        Me.PanelControl1.Controls.Add(Me.sfIcons)
        Me.PanelControl1.Controls.Add(Me.sfPostcode)
        Me.PanelControl1.Controls.Add(Me.sfVAT)
        Me.PanelControl1.Controls.Add(Me.sfLogo)
        Me.PanelControl1.Controls.Add(Me.sfFormats)
        Me.PanelControl1.Controls.Add(Me.sfKeys)
        Me.PanelControl1.Controls.Add(Me.lstSetup)
        Me.PanelControl1.Location = New System.Drawing.Point(12, 12)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(777, 398)
        Me.PanelControl1.TabIndex = 0
        '
        'sfOnline
        '
        Me.sfOnline.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.sfOnline.AppearanceCaption.Options.UseFont = True
        Me.sfOnline.Controls.Add(Me.tabOnline)
        Me.sfOnline.Controls.Add(Me.hyperOnlineLanreLix)
        Me.sfOnline.Controls.Add(Me.LabelControl86)
        Me.sfOnline.Controls.Add(Me.LabelControl118)
        Me.sfOnline.Location = New System.Drawing.Point(144, 5)
        Me.sfOnline.Name = "sfOnline"
        Me.sfOnline.Size = New System.Drawing.Size(628, 388)
        Me.sfOnline.TabIndex = 97
        Me.sfOnline.Text = "Online Bookings"
        '
        'tabOnline
        '
        Me.tabOnline.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabOnline.Location = New System.Drawing.Point(15, 38)
        Me.tabOnline.Name = "tabOnline"
        Me.tabOnline.SelectedTabPage = Me.tabFTP
        Me.tabOnline.Size = New System.Drawing.Size(600, 261)
        Me.tabOnline.TabIndex = 105
        Me.tabOnline.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabFTP, Me.tabWebPages, Me.tabPayments, Me.tabServices, Me.tabHTML})
        '
        'tabFTP
        '
        Me.tabFTP.Controls.Add(Me.LabelControl212)
        Me.tabFTP.Controls.Add(Me.chkPassive)
        Me.tabFTP.Controls.Add(Me.LabelControl211)
        Me.tabFTP.Controls.Add(Me.chkOnlineCheckIn)
        Me.tabFTP.Controls.Add(Me.txtFTPSite)
        Me.tabFTP.Controls.Add(Me.LabelControl137)
        Me.tabFTP.Controls.Add(Me.LabelControl124)
        Me.tabFTP.Controls.Add(Me.chkFTP)
        Me.tabFTP.Controls.Add(Me.LabelControl121)
        Me.tabFTP.Controls.Add(Me.txtFTPPC)
        Me.tabFTP.Controls.Add(Me.LabelControl120)
        Me.tabFTP.Controls.Add(Me.LabelControl119)
        Me.tabFTP.Controls.Add(Me.LabelControl122)
        Me.tabFTP.Controls.Add(Me.LabelControl116)
        Me.tabFTP.Controls.Add(Me.txtUploadFreq)
        Me.tabFTP.Controls.Add(Me.LabelControl115)
        Me.tabFTP.Controls.Add(Me.txtDownloadFreq)
        Me.tabFTP.Controls.Add(Me.txtFTPUsername)
        Me.tabFTP.Controls.Add(Me.txtFTPPassword)
        Me.tabFTP.Name = "tabFTP"
        Me.tabFTP.Size = New System.Drawing.Size(594, 233)
        Me.tabFTP.Text = "FTP"
        '
        'LabelControl212
        '
        Me.LabelControl212.Location = New System.Drawing.Point(433, 28)
        Me.LabelControl212.Name = "LabelControl212"
        Me.LabelControl212.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl212.TabIndex = 108
        Me.LabelControl212.Text = "Passive Mode"
        '
        'chkPassive
        '
        Me.chkPassive.Location = New System.Drawing.Point(502, 25)
        Me.chkPassive.Name = "chkPassive"
        Me.chkPassive.Properties.Caption = ""
        Me.chkPassive.Size = New System.Drawing.Size(31, 19)
        Me.chkPassive.TabIndex = 107
        Me.chkPassive.ToolTip = "Tick this box for this PC to act as the server that syncs the database with the w" & _
    "eb server."
        '
        'LabelControl211
        '
        Me.LabelControl211.Location = New System.Drawing.Point(29, 192)
        Me.LabelControl211.Name = "LabelControl211"
        Me.LabelControl211.Size = New System.Drawing.Size(75, 13)
        Me.LabelControl211.TabIndex = 106
        Me.LabelControl211.Text = "Online Check In"
        '
        'chkOnlineCheckIn
        '
        Me.chkOnlineCheckIn.Location = New System.Drawing.Point(110, 189)
        Me.chkOnlineCheckIn.Name = "chkOnlineCheckIn"
        Me.chkOnlineCheckIn.Properties.Caption = ""
        Me.chkOnlineCheckIn.Size = New System.Drawing.Size(31, 19)
        Me.chkOnlineCheckIn.TabIndex = 105
        Me.chkOnlineCheckIn.ToolTip = "Tick this box for this PC to act as the server that syncs the database with the w" & _
    "eb server."
        '
        'txtFTPSite
        '
        Me.txtFTPSite.Location = New System.Drawing.Point(110, 25)
        Me.txtFTPSite.Name = "txtFTPSite"
        Me.txtFTPSite.Size = New System.Drawing.Size(302, 20)
        Me.txtFTPSite.TabIndex = 1
        Me.txtFTPSite.ToolTip = "Please contact LanreLix to obtain this info."
        '
        'LabelControl137
        '
        Me.LabelControl137.Location = New System.Drawing.Point(37, 168)
        Me.LabelControl137.Name = "LabelControl137"
        Me.LabelControl137.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl137.TabIndex = 104
        Me.LabelControl137.Text = "Controlling PC"
        '
        'LabelControl124
        '
        Me.LabelControl124.Location = New System.Drawing.Point(168, 104)
        Me.LabelControl124.Name = "LabelControl124"
        Me.LabelControl124.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl124.TabIndex = 13
        Me.LabelControl124.Text = "minutes"
        '
        'chkFTP
        '
        Me.chkFTP.Location = New System.Drawing.Point(110, 165)
        Me.chkFTP.Name = "chkFTP"
        Me.chkFTP.Properties.Caption = ""
        Me.chkFTP.Size = New System.Drawing.Size(31, 19)
        Me.chkFTP.TabIndex = 101
        Me.chkFTP.ToolTip = "Tick this box for this PC to act as the server that syncs the database with the w" & _
    "eb server."
        '
        'LabelControl121
        '
        Me.LabelControl121.Location = New System.Drawing.Point(35, 53)
        Me.LabelControl121.Name = "LabelControl121"
        Me.LabelControl121.Size = New System.Drawing.Size(69, 13)
        Me.LabelControl121.TabIndex = 19
        Me.LabelControl121.Text = "FTP Username"
        '
        'txtFTPPC
        '
        Me.txtFTPPC.Location = New System.Drawing.Point(151, 166)
        Me.txtFTPPC.Name = "txtFTPPC"
        Me.txtFTPPC.Properties.ReadOnly = True
        Me.txtFTPPC.Size = New System.Drawing.Size(102, 20)
        Me.txtFTPPC.TabIndex = 102
        '
        'LabelControl120
        '
        Me.LabelControl120.Location = New System.Drawing.Point(26, 128)
        Me.LabelControl120.Name = "LabelControl120"
        Me.LabelControl120.Size = New System.Drawing.Size(78, 13)
        Me.LabelControl120.TabIndex = 20
        Me.LabelControl120.Text = "Download every"
        '
        'LabelControl119
        '
        Me.LabelControl119.Location = New System.Drawing.Point(40, 28)
        Me.LabelControl119.Name = "LabelControl119"
        Me.LabelControl119.Size = New System.Drawing.Size(64, 13)
        Me.LabelControl119.TabIndex = 22
        Me.LabelControl119.Text = "FTP Host Site"
        '
        'LabelControl122
        '
        Me.LabelControl122.Location = New System.Drawing.Point(168, 128)
        Me.LabelControl122.Name = "LabelControl122"
        Me.LabelControl122.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl122.TabIndex = 99
        Me.LabelControl122.Text = "minutes"
        '
        'LabelControl116
        '
        Me.LabelControl116.Location = New System.Drawing.Point(37, 78)
        Me.LabelControl116.Name = "LabelControl116"
        Me.LabelControl116.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl116.TabIndex = 28
        Me.LabelControl116.Text = "FTP Password"
        '
        'txtUploadFreq
        '
        Me.txtUploadFreq.Location = New System.Drawing.Point(110, 100)
        Me.txtUploadFreq.Name = "txtUploadFreq"
        Me.txtUploadFreq.Properties.Mask.EditMask = "n0"
        Me.txtUploadFreq.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtUploadFreq.Size = New System.Drawing.Size(52, 20)
        Me.txtUploadFreq.TabIndex = 98
        Me.txtUploadFreq.ToolTip = "This is the time interval after which LanreLix synchronises database info with th" & _
    "e web server."
        '
        'LabelControl115
        '
        Me.LabelControl115.Location = New System.Drawing.Point(40, 103)
        Me.LabelControl115.Name = "LabelControl115"
        Me.LabelControl115.Size = New System.Drawing.Size(64, 13)
        Me.LabelControl115.TabIndex = 93
        Me.LabelControl115.Text = "Upload every"
        '
        'txtDownloadFreq
        '
        Me.txtDownloadFreq.Location = New System.Drawing.Point(110, 125)
        Me.txtDownloadFreq.Name = "txtDownloadFreq"
        Me.txtDownloadFreq.Properties.Mask.EditMask = "n0"
        Me.txtDownloadFreq.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtDownloadFreq.Size = New System.Drawing.Size(52, 20)
        Me.txtDownloadFreq.TabIndex = 97
        Me.txtDownloadFreq.ToolTip = "This is the time interval after which LanreLix downloads online bookings from the" & _
    " web server."
        '
        'txtFTPUsername
        '
        Me.txtFTPUsername.Location = New System.Drawing.Point(110, 50)
        Me.txtFTPUsername.Name = "txtFTPUsername"
        Me.txtFTPUsername.Size = New System.Drawing.Size(141, 20)
        Me.txtFTPUsername.TabIndex = 95
        Me.txtFTPUsername.ToolTip = "Please contact LanreLix to obtain this info."
        '
        'txtFTPPassword
        '
        Me.txtFTPPassword.Location = New System.Drawing.Point(110, 75)
        Me.txtFTPPassword.Name = "txtFTPPassword"
        Me.txtFTPPassword.Size = New System.Drawing.Size(141, 20)
        Me.txtFTPPassword.TabIndex = 96
        Me.txtFTPPassword.ToolTip = "Please contact LanreLix to obtain this info."
        '
        'tabWebPages
        '
        Me.tabWebPages.Controls.Add(Me.LabelControl188)
        Me.tabWebPages.Controls.Add(Me.cmbAvailCheck)
        Me.tabWebPages.Controls.Add(Me.LabelControl185)
        Me.tabWebPages.Controls.Add(Me.cmbRunType)
        Me.tabWebPages.Controls.Add(Me.LabelControl156)
        Me.tabWebPages.Controls.Add(Me.spMaxOcc)
        Me.tabWebPages.Controls.Add(Me.LabelControl155)
        Me.tabWebPages.Controls.Add(Me.txtWebFromEmail)
        Me.tabWebPages.Controls.Add(Me.LabelControl154)
        Me.tabWebPages.Controls.Add(Me.cmbOnlineBookings)
        Me.tabWebPages.Controls.Add(Me.LabelControl149)
        Me.tabWebPages.Controls.Add(Me.LabelControl148)
        Me.tabWebPages.Controls.Add(Me.txtWebTitle)
        Me.tabWebPages.Controls.Add(Me.LabelControl147)
        Me.tabWebPages.Controls.Add(Me.txtWebCancel)
        Me.tabWebPages.Controls.Add(Me.LabelControl144)
        Me.tabWebPages.Controls.Add(Me.txtWebSuccess)
        Me.tabWebPages.Controls.Add(Me.LabelControl142)
        Me.tabWebPages.Controls.Add(Me.txtWebCSS)
        Me.tabWebPages.Controls.Add(Me.LabelControl138)
        Me.tabWebPages.Controls.Add(Me.LabelControl140)
        Me.tabWebPages.Name = "tabWebPages"
        Me.tabWebPages.Size = New System.Drawing.Size(594, 233)
        Me.tabWebPages.Text = "Web Pages"
        '
        'LabelControl188
        '
        Me.LabelControl188.Location = New System.Drawing.Point(245, 205)
        Me.LabelControl188.Name = "LabelControl188"
        Me.LabelControl188.Size = New System.Drawing.Size(112, 13)
        Me.LabelControl188.TabIndex = 137
        Me.LabelControl188.Text = "Availability Check Using"
        '
        'cmbAvailCheck
        '
        Me.cmbAvailCheck.Location = New System.Drawing.Point(364, 201)
        Me.cmbAvailCheck.Name = "cmbAvailCheck"
        Me.cmbAvailCheck.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAvailCheck.Properties.Items.AddRange(New Object() {"All Runs", "Run Type"})
        Me.cmbAvailCheck.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbAvailCheck.Size = New System.Drawing.Size(139, 20)
        Me.cmbAvailCheck.TabIndex = 136
        Me.cmbAvailCheck.ToolTip = "Availability can be checked against all runs or against the customer selected run" & _
    " type"
        '
        'LabelControl185
        '
        Me.LabelControl185.Location = New System.Drawing.Point(54, 205)
        Me.LabelControl185.Name = "LabelControl185"
        Me.LabelControl185.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl185.TabIndex = 135
        Me.LabelControl185.Text = "Run Type"
        '
        'cmbRunType
        '
        Me.cmbRunType.Location = New System.Drawing.Point(109, 202)
        Me.cmbRunType.Name = "cmbRunType"
        Me.cmbRunType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbRunType.Properties.Items.AddRange(New Object() {"Not displayed", "Displayed"})
        Me.cmbRunType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbRunType.Size = New System.Drawing.Size(117, 20)
        Me.cmbRunType.TabIndex = 134
        Me.cmbRunType.ToolTip = "Allow the user to choose a run type"
        '
        'LabelControl156
        '
        Me.LabelControl156.Location = New System.Drawing.Point(177, 178)
        Me.LabelControl156.Name = "LabelControl156"
        Me.LabelControl156.Size = New System.Drawing.Size(110, 13)
        Me.LabelControl156.TabIndex = 133
        Me.LabelControl156.Text = "(0 means no maximum)"
        '
        'spMaxOcc
        '
        Me.spMaxOcc.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spMaxOcc.Location = New System.Drawing.Point(110, 175)
        Me.spMaxOcc.Name = "spMaxOcc"
        Me.spMaxOcc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spMaxOcc.Properties.IsFloatValue = False
        Me.spMaxOcc.Properties.Mask.EditMask = "N00"
        Me.spMaxOcc.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.spMaxOcc.Size = New System.Drawing.Size(59, 20)
        Me.spMaxOcc.TabIndex = 132
        '
        'LabelControl155
        '
        Me.LabelControl155.Location = New System.Drawing.Point(10, 178)
        Me.LabelControl155.Name = "LabelControl155"
        Me.LabelControl155.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl155.TabIndex = 131
        Me.LabelControl155.Text = "Max % Occupancy"
        '
        'txtWebFromEmail
        '
        Me.txtWebFromEmail.Location = New System.Drawing.Point(110, 125)
        Me.txtWebFromEmail.Name = "txtWebFromEmail"
        Me.txtWebFromEmail.Size = New System.Drawing.Size(243, 20)
        Me.txtWebFromEmail.TabIndex = 129
        Me.txtWebFromEmail.ToolTip = "This replaces the ""donotreply"" From email address for online booking confirmatio" & _
    "ns."
        '
        'LabelControl154
        '
        Me.LabelControl154.Location = New System.Drawing.Point(50, 128)
        Me.LabelControl154.Name = "LabelControl154"
        Me.LabelControl154.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl154.TabIndex = 130
        Me.LabelControl154.Text = "From Email"
        '
        'cmbOnlineBookings
        '
        Me.cmbOnlineBookings.Location = New System.Drawing.Point(110, 150)
        Me.cmbOnlineBookings.Name = "cmbOnlineBookings"
        Me.cmbOnlineBookings.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbOnlineBookings.Properties.Items.AddRange(New Object() {"Enabled", "Disabled"})
        Me.cmbOnlineBookings.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbOnlineBookings.Size = New System.Drawing.Size(116, 20)
        Me.cmbOnlineBookings.TabIndex = 128
        Me.cmbOnlineBookings.ToolTip = "This switches online bookings on or off."
        '
        'LabelControl149
        '
        Me.LabelControl149.Location = New System.Drawing.Point(509, 103)
        Me.LabelControl149.Name = "LabelControl149"
        Me.LabelControl149.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl149.TabIndex = 127
        Me.LabelControl149.Text = "(PayPal only)"
        '
        'LabelControl148
        '
        Me.LabelControl148.Location = New System.Drawing.Point(509, 80)
        Me.LabelControl148.Name = "LabelControl148"
        Me.LabelControl148.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl148.TabIndex = 126
        Me.LabelControl148.Text = "(PayPal only)"
        '
        'txtWebTitle
        '
        Me.txtWebTitle.Location = New System.Drawing.Point(110, 25)
        Me.txtWebTitle.Name = "txtWebTitle"
        Me.txtWebTitle.Size = New System.Drawing.Size(393, 20)
        Me.txtWebTitle.TabIndex = 124
        Me.txtWebTitle.ToolTip = "This text will appear as the header/title on the online booking pages."
        '
        'LabelControl147
        '
        Me.LabelControl147.Location = New System.Drawing.Point(81, 28)
        Me.LabelControl147.Name = "LabelControl147"
        Me.LabelControl147.Size = New System.Drawing.Size(20, 13)
        Me.LabelControl147.TabIndex = 125
        Me.LabelControl147.Text = "Title"
        '
        'txtWebCancel
        '
        Me.txtWebCancel.Location = New System.Drawing.Point(110, 100)
        Me.txtWebCancel.Name = "txtWebCancel"
        Me.txtWebCancel.Size = New System.Drawing.Size(393, 20)
        Me.txtWebCancel.TabIndex = 122
        Me.txtWebCancel.ToolTip = "For PayPal you can provide your own return web page where payment is unsuccessful" & _
    " or cancelled."
        '
        'LabelControl144
        '
        Me.LabelControl144.Location = New System.Drawing.Point(42, 103)
        Me.LabelControl144.Name = "LabelControl144"
        Me.LabelControl144.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl144.TabIndex = 123
        Me.LabelControl144.Text = "Cancel Page"
        '
        'txtWebSuccess
        '
        Me.txtWebSuccess.Location = New System.Drawing.Point(110, 75)
        Me.txtWebSuccess.Name = "txtWebSuccess"
        Me.txtWebSuccess.Size = New System.Drawing.Size(393, 20)
        Me.txtWebSuccess.TabIndex = 120
        Me.txtWebSuccess.ToolTip = "For PayPal you can provide your own return payment web page for successful paymen" & _
    "ts."
        '
        'LabelControl142
        '
        Me.LabelControl142.Location = New System.Drawing.Point(36, 78)
        Me.LabelControl142.Name = "LabelControl142"
        Me.LabelControl142.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl142.TabIndex = 121
        Me.LabelControl142.Text = "Success Page"
        '
        'txtWebCSS
        '
        Me.txtWebCSS.Location = New System.Drawing.Point(110, 50)
        Me.txtWebCSS.Name = "txtWebCSS"
        Me.txtWebCSS.Size = New System.Drawing.Size(393, 20)
        Me.txtWebCSS.TabIndex = 105
        Me.txtWebCSS.ToolTip = "You can change the look and feel of the online booking pages with your own CSS fi" & _
    "le."
        '
        'LabelControl138
        '
        Me.LabelControl138.Location = New System.Drawing.Point(26, 153)
        Me.LabelControl138.Name = "LabelControl138"
        Me.LabelControl138.Size = New System.Drawing.Size(75, 13)
        Me.LabelControl138.TabIndex = 107
        Me.LabelControl138.Text = "Online Bookings"
        '
        'LabelControl140
        '
        Me.LabelControl140.Location = New System.Drawing.Point(63, 53)
        Me.LabelControl140.Name = "LabelControl140"
        Me.LabelControl140.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl140.TabIndex = 109
        Me.LabelControl140.Text = "CSS File"
        '
        'tabPayments
        '
        Me.tabPayments.Controls.Add(Me.LabelControl190)
        Me.tabPayments.Controls.Add(Me.txtEmailCopy)
        Me.tabPayments.Controls.Add(Me.LabelControl189)
        Me.tabPayments.Controls.Add(Me.cmbCustEmail)
        Me.tabPayments.Controls.Add(Me.lblPSPassword)
        Me.tabPayments.Controls.Add(Me.lblPSPreShare)
        Me.tabPayments.Controls.Add(Me.txtOnlinePSPassword)
        Me.tabPayments.Controls.Add(Me.txtOnlinePSKey)
        Me.tabPayments.Controls.Add(Me.txtOnlineMax)
        Me.tabPayments.Controls.Add(Me.LabelControl153)
        Me.tabPayments.Controls.Add(Me.txtOnlineSymbol)
        Me.tabPayments.Controls.Add(Me.LabelControl152)
        Me.tabPayments.Controls.Add(Me.txtOnlineCountry)
        Me.tabPayments.Controls.Add(Me.LabelControl151)
        Me.tabPayments.Controls.Add(Me.LabelControl150)
        Me.tabPayments.Controls.Add(Me.txtOnlineCurrency)
        Me.tabPayments.Controls.Add(Me.txtOnlineMin)
        Me.tabPayments.Controls.Add(Me.LabelControl145)
        Me.tabPayments.Controls.Add(Me.txtOnlineID)
        Me.tabPayments.Controls.Add(Me.LabelControl143)
        Me.tabPayments.Controls.Add(Me.cmbOnlineMode)
        Me.tabPayments.Controls.Add(Me.LabelControl141)
        Me.tabPayments.Controls.Add(Me.txtOnlineAmount)
        Me.tabPayments.Controls.Add(Me.LabelControl139)
        Me.tabPayments.Controls.Add(Me.LabelControl123)
        Me.tabPayments.Controls.Add(Me.cmbOnlineCalc)
        Me.tabPayments.Controls.Add(Me.cmbOnlinePayment)
        Me.tabPayments.Controls.Add(Me.LabelControl117)
    End Sub

End Class
End Namespace
