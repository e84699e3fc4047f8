Namespace PA
Partial Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'mnuBookingsAddBooking
        '
        Me.mnuBookingsAddBooking.ImageOptions.ImageIndex = 0
        Me.mnuBookingsAddBooking.Name = "mnuBookingsAddBooking"
        '
        'mnuBookingsAddProvisional
        '
        Me.mnuBookingsAddProvisional.Caption = "Provisional"
        Me.mnuBookingsAddProvisional.Id = 278
        Me.mnuBookingsAddProvisional.ImageOptions.ImageIndex = 4
        Me.mnuBookingsAddProvisional.Name = "mnuBookingsAddProvisional"
        '
        'mnuBookingsAddStandBy
        '
        Me.mnuBookingsAddStandBy.Caption = "Stand By"
        Me.mnuBookingsAddStandBy.Id = 279
        Me.mnuBookingsAddStandBy.ImageOptions.ImageIndex = 5
        Me.mnuBookingsAddStandBy.Name = "mnuBookingsAddStandBy"
        '
        'mnuBookingsModify
        '
        Me.mnuBookingsModify.Caption = "Modify"
        Me.mnuBookingsModify.Id = 1
        Me.mnuBookingsModify.Name = "mnuBookingsModify"
        '
        'mnuBookingsRemove
        '
        Me.mnuBookingsRemove.Caption = "Delete"
        Me.mnuBookingsRemove.Id = 2
        Me.mnuBookingsRemove.Name = "mnuBookingsRemove"
        '
        'mnuBookingsReport
        '
        Me.mnuBookingsReport.Caption = "Report"
        Me.mnuBookingsReport.Id = 4
        Me.mnuBookingsReport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBookingsPreviewInv), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBookingsPreviewAck), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBookingsPreviewConf), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBookingsPreviewContract), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBookingsPreviewMSWord), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBookingsPreviewRTF), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBookingsPreviewCustom)})
        Me.mnuBookingsReport.Name = "mnuBookingsReport"
        '
        'mnuBookingsPreviewInv
        '
        Me.mnuBookingsPreviewInv.Caption = "Invoice"
        Me.mnuBookingsPreviewInv.Id = 178
        Me.mnuBookingsPreviewInv.Name = "mnuBookingsPreviewInv"
        '
        'mnuBookingsPreviewAck
        '
        Me.mnuBookingsPreviewAck.Caption = "Acknowledgement"
        Me.mnuBookingsPreviewAck.Id = 179
        Me.mnuBookingsPreviewAck.Name = "mnuBookingsPreviewAck"
        '
        'mnuBookingsPreviewConf
        '
        Me.mnuBookingsPreviewConf.Caption = "Confirmation"
        Me.mnuBookingsPreviewConf.Id = 180
        Me.mnuBookingsPreviewConf.Name = "mnuBookingsPreviewConf"
        '
        'mnuBookingsPreviewContract
        '
        Me.mnuBookingsPreviewContract.Caption = "Contract"
        Me.mnuBookingsPreviewContract.Id = 298
        Me.mnuBookingsPreviewContract.Name = "mnuBookingsPreviewContract"
        '
        'mnuBookingsPreviewMSWord
        '
        Me.mnuBookingsPreviewMSWord.Caption = "MSWord"
        Me.mnuBookingsPreviewMSWord.Id = 181
        Me.mnuBookingsPreviewMSWord.Name = "mnuBookingsPreviewMSWord"
        '
        'mnuBookingsPreviewRTF
        '
        Me.mnuBookingsPreviewRTF.Caption = "RTF"
        Me.mnuBookingsPreviewRTF.Id = 182
        Me.mnuBookingsPreviewRTF.Name = "mnuBookingsPreviewRTF"
        '
        'mnuBookingsPreviewCustom
        '
        Me.mnuBookingsPreviewCustom.Caption = "Custom"
        Me.mnuBookingsPreviewCustom.Id = 183
        Me.mnuBookingsPreviewCustom.Name = "mnuBookingsPreviewCustom"
        '
        'mnuBookingsShow
        '
        Me.mnuBookingsShow.Caption = "Screen"
        Me.mnuBookingsShow.Id = 3
        Me.mnuBookingsShow.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBookingsShowBooking), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBookingsShowCustomer), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBookingsShowInvoice), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBookingsProperties), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBookingsRecur), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBookingsShowLog), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBookingsGoToCheckIn, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBookingsGoToCheckOut), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBookingsLabel, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBookingsCollar), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBookingsSMS)})
        Me.mnuBookingsShow.Name = "mnuBookingsShow"
        '
        'mnuBookingsShowBooking
        '
        Me.mnuBookingsShowBooking.Caption = "Booking ..."
        Me.mnuBookingsShowBooking.Id = 151
        Me.mnuBookingsShowBooking.Name = "mnuBookingsShowBooking"
        '
        'mnuBookingsShowCustomer
        '
        Me.mnuBookingsShowCustomer.Caption = "Customer ..."
        Me.mnuBookingsShowCustomer.Id = 10
        Me.mnuBookingsShowCustomer.Name = "mnuBookingsShowCustomer"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "Pet ..."
        Me.BarSubItem1.Id = 115
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBookingsShowPets)})
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'mnuBookingsShowPets
        '
        Me.mnuBookingsShowPets.Caption = "pets"
        Me.mnuBookingsShowPets.Id = 116
        Me.mnuBookingsShowPets.Name = "mnuBookingsShowPets"
        '
        'mnuBookingsShowInvoice
        '
        Me.mnuBookingsShowInvoice.Caption = "Invoice ..."
        Me.mnuBookingsShowInvoice.Id = 12
        Me.mnuBookingsShowInvoice.Name = "mnuBookingsShowInvoice"
        '
        'mnuBookingsProperties
        '
        Me.mnuBookingsProperties.Caption = "Properties"
        Me.mnuBookingsProperties.Id = 17
        Me.mnuBookingsProperties.Name = "mnuBookingsProperties"
        '
        'mnuBookingsRecur
        '
        Me.mnuBookingsRecur.Caption = "Recur ..."
        Me.mnuBookingsRecur.Id = 15
        Me.mnuBookingsRecur.Name = "mnuBookingsRecur"
        '
        'mnuBookingsShowLog
        '
        Me.mnuBookingsShowLog.Caption = "Logs"
        Me.mnuBookingsShowLog.CategoryGuid = New System.Guid("588c2e29-d0d3-463f-95d8-92a6db63fef7")
        Me.mnuBookingsShowLog.Id = 136
        Me.mnuBookingsShowLog.Name = "mnuBookingsShowLog"
        '
        'mnuBookingsGoToCheckIn
        '
        Me.mnuBookingsGoToCheckIn.Caption = "Check In"
        Me.mnuBookingsGoToCheckIn.Id = 13
        Me.mnuBookingsGoToCheckIn.Name = "mnuBookingsGoToCheckIn"
        '
        'mnuBookingsGoToCheckOut
        '
        Me.mnuBookingsGoToCheckOut.Caption = "Check Out"
        Me.mnuBookingsGoToCheckOut.Id = 14
        Me.mnuBookingsGoToCheckOut.Name = "mnuBookingsGoToCheckOut"
        '
        'mnuBookingsLabel
        '
        Me.mnuBookingsLabel.Caption = "Label ..."
        Me.mnuBookingsLabel.Id = 101
        Me.mnuBookingsLabel.Name = "mnuBookingsLabel"
        '
        'mnuBookingsCollar
        '
        Me.mnuBookingsCollar.Caption = "Collar ..."
        Me.mnuBookingsCollar.Id = 103
        Me.mnuBookingsCollar.Name = "mnuBookingsCollar"
        '
        'mnuBookingsSMS
        '
        Me.mnuBookingsSMS.Caption = "SMS ..."
        Me.mnuBookingsSMS.Id = 104
        Me.mnuBookingsSMS.Name = "mnuBookingsSMS"
        '
        'StandaloneBarDockControl1
        '
        Me.StandaloneBarDockControl1.CausesValidation = False
        Me.StandaloneBarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl1.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl1.Manager = Me.BarManager1
        Me.StandaloneBarDockControl1.Name = "StandaloneBarDockControl1"
        Me.StandaloneBarDockControl1.Size = New System.Drawing.Size(766, 30)
        Me.StandaloneBarDockControl1.Text = "StandaloneBarDockControl1"
        '
        'barStatus
        '
        Me.barStatus.BarItemHorzIndent = 10
        Me.barStatus.BarName = "barStatus"
        Me.barStatus.DockCol = 0
        Me.barStatus.DockRow = 0
        Me.barStatus.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.barStatus.FloatSize = New System.Drawing.Size(467, 26)
        Me.barStatus.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ssRows)})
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
        Me.ssRows.Id = 22
        Me.ssRows.Name = "ssRows"
        '
        'barCustomers
        '
        Me.barCustomers.BarItemHorzIndent = 15
        Me.barCustomers.BarName = "barCustomers"
        Me.barCustomers.DockCol = 0
        Me.barCustomers.DockRow = 0
        Me.barCustomers.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barCustomers.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCustomersAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCustomersModify), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCustomersRemove), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCustomersReport), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem21)})
        Me.barCustomers.OptionsBar.AllowQuickCustomization = False
        Me.barCustomers.OptionsBar.DisableClose = True
        Me.barCustomers.OptionsBar.DisableCustomization = True
        Me.barCustomers.OptionsBar.DrawDragBorder = False
        Me.barCustomers.OptionsBar.UseWholeRow = True
        Me.barCustomers.StandaloneBarDockControl = Me.StandaloneBarDockControl2
        Me.barCustomers.Text = "barCustomers"
        '
        'mnuCustomersAdd
        '
        Me.mnuCustomersAdd.Caption = "Add"
        Me.mnuCustomersAdd.Id = 29
        Me.mnuCustomersAdd.Name = "mnuCustomersAdd"
        '
        'mnuCustomersModify
        '
        Me.mnuCustomersModify.Caption = "Modify"
        Me.mnuCustomersModify.Id = 30
        Me.mnuCustomersModify.Name = "mnuCustomersModify"
        '
        'mnuCustomersRemove
        '
        Me.mnuCustomersRemove.Caption = "Delete"
        Me.mnuCustomersRemove.Id = 31
        Me.mnuCustomersRemove.Name = "mnuCustomersRemove"
        '
        'mnuCustomersReport
        '
        Me.mnuCustomersReport.Caption = "Report"
        Me.mnuCustomersReport.Id = 32
        Me.mnuCustomersReport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCustomersPreviewStatement), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCustomersPreviewAddress), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCustomersPreviewMSWord), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCustomersPreviewRTF), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCustomersPreviewCustom)})
        Me.mnuCustomersReport.Name = "mnuCustomersReport"
        '
        'mnuCustomersPreviewStatement
        '
        Me.mnuCustomersPreviewStatement.Caption = "Statement"
        Me.mnuCustomersPreviewStatement.Id = 33
        Me.mnuCustomersPreviewStatement.Name = "mnuCustomersPreviewStatement"
        '
        'mnuCustomersPreviewAddress
        '
        Me.mnuCustomersPreviewAddress.Caption = "Address Labels"
        Me.mnuCustomersPreviewAddress.Id = 170
        Me.mnuCustomersPreviewAddress.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCustomersPreviewAddressLabels)})
        Me.mnuCustomersPreviewAddress.Name = "mnuCustomersPreviewAddress"
        '
        'mnuCustomersPreviewAddressLabels
        '
        Me.mnuCustomersPreviewAddressLabels.Caption = "labels"
        Me.mnuCustomersPreviewAddressLabels.Id = 171
        Me.mnuCustomersPreviewAddressLabels.Name = "mnuCustomersPreviewAddressLabels"
        '
        'mnuCustomersPreviewMSWord
        '
        Me.mnuCustomersPreviewMSWord.Caption = "MS Word"
        Me.mnuCustomersPreviewMSWord.Id = 106
        Me.mnuCustomersPreviewMSWord.Name = "mnuCustomersPreviewMSWord"
        '
        'mnuCustomersPreviewRTF
        '
        Me.mnuCustomersPreviewRTF.Caption = "RTF"
        Me.mnuCustomersPreviewRTF.Id = 118
        Me.mnuCustomersPreviewRTF.Name = "mnuCustomersPreviewRTF"
        '
        'mnuCustomersPreviewCustom
        '
        Me.mnuCustomersPreviewCustom.Caption = "Custom"
        Me.mnuCustomersPreviewCustom.Id = 123
        Me.mnuCustomersPreviewCustom.Name = "mnuCustomersPreviewCustom"
        '
        'BarSubItem21
        '
        Me.BarSubItem21.Caption = "Screen"
        Me.BarSubItem21.Id = 137
        Me.BarSubItem21.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCustomersAddBooking), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCustomersAddProvisional), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCustomersAddStandBy), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCustomersAnonymous, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCustomersMerge), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCustomersShowLog, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCustomersSMS, True)})
        Me.BarSubItem21.Name = "BarSubItem21"
        '
        'mnuCustomersAddBooking
        '
        Me.mnuCustomersAddBooking.Caption = "Add Booking"
        Me.mnuCustomersAddBooking.Id = 172
        Me.mnuCustomersAddBooking.ImageOptions.ImageIndex = 0
        Me.mnuCustomersAddBooking.Name = "mnuCustomersAddBooking"
        '
        'mnuCustomersAddProvisional
        '
        Me.mnuCustomersAddProvisional.Caption = "Add Provisional"
        Me.mnuCustomersAddProvisional.Id = 290
        Me.mnuCustomersAddProvisional.ImageOptions.ImageIndex = 4
        Me.mnuCustomersAddProvisional.Name = "mnuCustomersAddProvisional"
        '
        'mnuCustomersAddStandBy
        '
        Me.mnuCustomersAddStandBy.Caption = "Add Stand By"
        Me.mnuCustomersAddStandBy.Id = 291
        Me.mnuCustomersAddStandBy.ImageOptions.ImageIndex = 5
        Me.mnuCustomersAddStandBy.Name = "mnuCustomersAddStandBy"
        '
        'mnuCustomersAnonymous
        '
        Me.mnuCustomersAnonymous.Caption = "Anonymous ..."
        Me.mnuCustomersAnonymous.Id = 300
        Me.mnuCustomersAnonymous.Name = "mnuCustomersAnonymous"
        '
        'mnuCustomersMerge
        '
        Me.mnuCustomersMerge.Caption = "Merge ..."
        Me.mnuCustomersMerge.Id = 275
        Me.mnuCustomersMerge.Name = "mnuCustomersMerge"
        '
        'mnuCustomersShowLog
        '
        Me.mnuCustomersShowLog.Caption = "Logs"
        Me.mnuCustomersShowLog.Id = 138
        Me.mnuCustomersShowLog.Name = "mnuCustomersShowLog"
        '
        'mnuCustomersSMS
        '
        Me.mnuCustomersSMS.Caption = "SMS ..."
        Me.mnuCustomersSMS.Id = 156
        Me.mnuCustomersSMS.Name = "mnuCustomersSMS"
        '
        'StandaloneBarDockControl2
        '
        Me.StandaloneBarDockControl2.CausesValidation = False
        Me.StandaloneBarDockControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl2.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl2.Manager = Me.BarManager1
        Me.StandaloneBarDockControl2.Name = "StandaloneBarDockControl2"
        Me.StandaloneBarDockControl2.Size = New System.Drawing.Size(766, 30)
        Me.StandaloneBarDockControl2.Text = "StandaloneBarDockControl2"
        '
        'barPets
        '
        Me.barPets.BarItemHorzIndent = 15
        Me.barPets.BarName = "barPets"
        Me.barPets.DockCol = 0
        Me.barPets.DockRow = 0
        Me.barPets.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barPets.FloatLocation = New System.Drawing.Point(203, 181)
        Me.barPets.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPetsAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPetsModify), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPetsRemove), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPetsReport), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem22)})
        Me.barPets.OptionsBar.AllowQuickCustomization = False
        Me.barPets.OptionsBar.DisableClose = True
        Me.barPets.OptionsBar.DisableCustomization = True
        Me.barPets.OptionsBar.DrawDragBorder = False
        Me.barPets.OptionsBar.UseWholeRow = True
        Me.barPets.StandaloneBarDockControl = Me.StandaloneBarDockControl3
        Me.barPets.Text = "barPets"
        '
        'mnuPetsAdd
        '
        Me.mnuPetsAdd.Caption = "Add"
        Me.mnuPetsAdd.Id = 34
        Me.mnuPetsAdd.Name = "mnuPetsAdd"
        '
        'mnuPetsModify
        '
        Me.mnuPetsModify.Caption = "Modify"
        Me.mnuPetsModify.Id = 35
        Me.mnuPetsModify.Name = "mnuPetsModify"
        '
        'mnuPetsRemove
        '
        Me.mnuPetsRemove.Caption = "Delete"
        Me.mnuPetsRemove.Id = 36
        Me.mnuPetsRemove.Name = "mnuPetsRemove"
        '
        'mnuPetsReport
        '
        Me.mnuPetsReport.Caption = "Report"
        Me.mnuPetsReport.Id = 37
        Me.mnuPetsReport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPetsPreviewMSWord), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPetsPreviewRTF), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPetsPreviewCustom)})
        Me.mnuPetsReport.Name = "mnuPetsReport"
        '
        'mnuPetsPreviewMSWord
        '
        Me.mnuPetsPreviewMSWord.Caption = "MS Word"
        Me.mnuPetsPreviewMSWord.Id = 107
        Me.mnuPetsPreviewMSWord.Name = "mnuPetsPreviewMSWord"
        '
        'mnuPetsPreviewRTF
        '
        Me.mnuPetsPreviewRTF.Caption = "RTF"
        Me.mnuPetsPreviewRTF.Id = 119
        Me.mnuPetsPreviewRTF.Name = "mnuPetsPreviewRTF"
        '
        'mnuPetsPreviewCustom
        '
        Me.mnuPetsPreviewCustom.Caption = "Custom"
        Me.mnuPetsPreviewCustom.Id = 124
        Me.mnuPetsPreviewCustom.Name = "mnuPetsPreviewCustom"
        '
        'BarSubItem22
        '
        Me.BarSubItem22.Caption = "Screen"
        Me.BarSubItem22.Id = 139
        Me.BarSubItem22.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPetsAddBooking), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPetsAddProvisional), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPetsAddStandBy), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPetsCustomer, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPetsShowLog), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPetsSMS, True)})
        Me.BarSubItem22.Name = "BarSubItem22"
        '
        'mnuPetsAddBooking
        '
        Me.mnuPetsAddBooking.Caption = "Add Booking"
        Me.mnuPetsAddBooking.Id = 173
        Me.mnuPetsAddBooking.ImageOptions.ImageIndex = 0
        Me.mnuPetsAddBooking.Name = "mnuPetsAddBooking"
        '
        'mnuPetsAddProvisional
        '
        Me.mnuPetsAddProvisional.Caption = "Add Provisional"
        Me.mnuPetsAddProvisional.Id = 292
        Me.mnuPetsAddProvisional.ImageOptions.ImageIndex = 4
        Me.mnuPetsAddProvisional.Name = "mnuPetsAddProvisional"
        '
        'mnuPetsAddStandBy
        '
        Me.mnuPetsAddStandBy.Caption = "Add Stand By"
        Me.mnuPetsAddStandBy.Id = 293
        Me.mnuPetsAddStandBy.ImageOptions.ImageIndex = 5
        Me.mnuPetsAddStandBy.Name = "mnuPetsAddStandBy"
        '
        'mnuPetsCustomer
        '
        Me.mnuPetsCustomer.Caption = "Customer ..."
        Me.mnuPetsCustomer.Id = 154
        Me.mnuPetsCustomer.Name = "mnuPetsCustomer"
        '
        'mnuPetsShowLog
        '
        Me.mnuPetsShowLog.Caption = "Logs"
        Me.mnuPetsShowLog.Id = 140
        Me.mnuPetsShowLog.Name = "mnuPetsShowLog"
        '
        'mnuPetsSMS
        '
        Me.mnuPetsSMS.Caption = "SMS ..."
        Me.mnuPetsSMS.Id = 157
        Me.mnuPetsSMS.Name = "mnuPetsSMS"
        '
        'StandaloneBarDockControl3
        '
        Me.StandaloneBarDockControl3.CausesValidation = False
        Me.StandaloneBarDockControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl3.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl3.Manager = Me.BarManager1
        Me.StandaloneBarDockControl3.Name = "StandaloneBarDockControl3"
        Me.StandaloneBarDockControl3.Size = New System.Drawing.Size(766, 30)
        Me.StandaloneBarDockControl3.Text = "StandaloneBarDockControl3"
        '
        'barInvoices
        '
        Me.barInvoices.BarItemHorzIndent = 15
        Me.barInvoices.BarName = "barInvoices"
        Me.barInvoices.DockCol = 0
        Me.barInvoices.DockRow = 0
        Me.barInvoices.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barInvoices.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuInvoicesAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuInvoicesModify), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuInvoicesRemove), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuInvoicesReport), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem9)})
        Me.barInvoices.OptionsBar.AllowQuickCustomization = False
        Me.barInvoices.OptionsBar.DisableClose = True
        Me.barInvoices.OptionsBar.DisableCustomization = True
        Me.barInvoices.OptionsBar.DrawDragBorder = False
        Me.barInvoices.OptionsBar.UseWholeRow = True
        Me.barInvoices.StandaloneBarDockControl = Me.StandaloneBarDockControl4
        Me.barInvoices.Text = "barInvoices"
        '
        'mnuInvoicesAdd
        '
        Me.mnuInvoicesAdd.Caption = "Add"
        Me.mnuInvoicesAdd.Enabled = False
        Me.mnuInvoicesAdd.Id = 39
        Me.mnuInvoicesAdd.Name = "mnuInvoicesAdd"
        '
        'mnuInvoicesModify
        '
        Me.mnuInvoicesModify.Caption = "Modify"
        Me.mnuInvoicesModify.Id = 40
        Me.mnuInvoicesModify.Name = "mnuInvoicesModify"
        '
        'mnuInvoicesRemove
        '
        Me.mnuInvoicesRemove.Caption = "Delete"
        Me.mnuInvoicesRemove.Enabled = False
        Me.mnuInvoicesRemove.Id = 41
        Me.mnuInvoicesRemove.Name = "mnuInvoicesRemove"
        '
        'mnuInvoicesReport
        '
        Me.mnuInvoicesReport.Caption = "Report"
        Me.mnuInvoicesReport.Id = 42
        Me.mnuInvoicesReport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuInvoicesPreviewInv), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuInvoicesPreviewAck), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuInvoicesPreviewConf), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuInvoicesPreviewContract), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuInvoicesPreviewMSWord), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuInvoicesPreviewRTF), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuInvoicesPreviewCustom)})
        Me.mnuInvoicesReport.Name = "mnuInvoicesReport"
        '
        'mnuInvoicesPreviewInv
        '
        Me.mnuInvoicesPreviewInv.Caption = "Invoice"
        Me.mnuInvoicesPreviewInv.Id = 48
        Me.mnuInvoicesPreviewInv.Name = "mnuInvoicesPreviewInv"
        '
        'mnuInvoicesPreviewAck
        '
        Me.mnuInvoicesPreviewAck.Caption = "Acknowledgement"
        Me.mnuInvoicesPreviewAck.Id = 49
        Me.mnuInvoicesPreviewAck.Name = "mnuInvoicesPreviewAck"
        '
        'mnuInvoicesPreviewConf
        '
        Me.mnuInvoicesPreviewConf.Caption = "Confirmation"
        Me.mnuInvoicesPreviewConf.Id = 50
        Me.mnuInvoicesPreviewConf.Name = "mnuInvoicesPreviewConf"
        '
        'mnuInvoicesPreviewContract
        '
        Me.mnuInvoicesPreviewContract.Caption = "Contract"
        Me.mnuInvoicesPreviewContract.Id = 299
        Me.mnuInvoicesPreviewContract.Name = "mnuInvoicesPreviewContract"
        '
        'mnuInvoicesPreviewMSWord
        '
        Me.mnuInvoicesPreviewMSWord.Caption = "MS Word"
        Me.mnuInvoicesPreviewMSWord.Id = 108
        Me.mnuInvoicesPreviewMSWord.Name = "mnuInvoicesPreviewMSWord"
        '
        'mnuInvoicesPreviewRTF
        '
        Me.mnuInvoicesPreviewRTF.Caption = "RTF"
        Me.mnuInvoicesPreviewRTF.Id = 120
        Me.mnuInvoicesPreviewRTF.Name = "mnuInvoicesPreviewRTF"
        '
        'mnuInvoicesPreviewCustom
        '
        Me.mnuInvoicesPreviewCustom.Caption = "Custom"
        Me.mnuInvoicesPreviewCustom.Id = 125
        Me.mnuInvoicesPreviewCustom.Name = "mnuInvoicesPreviewCustom"
        '
        'BarSubItem9
        '
        Me.BarSubItem9.Caption = "Screen"
        Me.BarSubItem9.Id = 43
        Me.BarSubItem9.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuInvoicesShowBooking), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuInvoicesShowCustomer), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuInvoicesPet), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuInvoicesShowInvoice), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuInvoicesProperties), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuInvoicesRecur), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuInvoicesShowLog), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuInvoicesSMS, True)})
        Me.BarSubItem9.Name = "BarSubItem9"
        '
        'mnuInvoicesShowBooking
        '
        Me.mnuInvoicesShowBooking.Caption = "Booking ..."
        Me.mnuInvoicesShowBooking.Id = 152
        Me.mnuInvoicesShowBooking.Name = "mnuInvoicesShowBooking"
        '
        'mnuInvoicesShowCustomer
        '
        Me.mnuInvoicesShowCustomer.Caption = "Customer ..."
        Me.mnuInvoicesShowCustomer.Id = 45
        Me.mnuInvoicesShowCustomer.Name = "mnuInvoicesShowCustomer"
        '
        'mnuInvoicesPet
        '
        Me.mnuInvoicesPet.Caption = "Pet ..."
        Me.mnuInvoicesPet.Enabled = False
        Me.mnuInvoicesPet.Id = 46
        Me.mnuInvoicesPet.Name = "mnuInvoicesPet"
        '
        'mnuInvoicesShowInvoice
        '
        Me.mnuInvoicesShowInvoice.Caption = "Invoice ..."
        Me.mnuInvoicesShowInvoice.Id = 47
        Me.mnuInvoicesShowInvoice.Name = "mnuInvoicesShowInvoice"
        '
        'mnuInvoicesProperties
        '
        Me.mnuInvoicesProperties.Caption = "Properties"
        Me.mnuInvoicesProperties.Id = 53
        Me.mnuInvoicesProperties.Name = "mnuInvoicesProperties"
        '
        'mnuInvoicesRecur
        '
        Me.mnuInvoicesRecur.Caption = "Recur ..."
        Me.mnuInvoicesRecur.Id = 51
        Me.mnuInvoicesRecur.Name = "mnuInvoicesRecur"
        '
        'mnuInvoicesShowLog
        '
        Me.mnuInvoicesShowLog.Caption = "Logs"
        Me.mnuInvoicesShowLog.Id = 141
        Me.mnuInvoicesShowLog.Name = "mnuInvoicesShowLog"
        '
        'mnuInvoicesSMS
        '
        Me.mnuInvoicesSMS.Caption = "SMS ..."
        Me.mnuInvoicesSMS.Id = 158
        Me.mnuInvoicesSMS.Name = "mnuInvoicesSMS"
        '
        'StandaloneBarDockControl4
        '
        Me.StandaloneBarDockControl4.CausesValidation = False
        Me.StandaloneBarDockControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl4.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl4.Manager = Me.BarManager1
        Me.StandaloneBarDockControl4.Name = "StandaloneBarDockControl4"
        Me.StandaloneBarDockControl4.Size = New System.Drawing.Size(766, 30)
        Me.StandaloneBarDockControl4.Text = "StandaloneBarDockControl4"
        '
        'barAdhocs
        '
        Me.barAdhocs.BarItemHorzIndent = 15
        Me.barAdhocs.BarName = "barAdhocs"
        Me.barAdhocs.DockCol = 0
        Me.barAdhocs.DockRow = 0
        Me.barAdhocs.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barAdhocs.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAdhocsAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAdhocsModify), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAdhocsRemove), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAdhocsReport), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem23)})
        Me.barAdhocs.OptionsBar.AllowQuickCustomization = False
        Me.barAdhocs.OptionsBar.DisableClose = True
        Me.barAdhocs.OptionsBar.DisableCustomization = True
        Me.barAdhocs.OptionsBar.DrawDragBorder = False
        Me.barAdhocs.OptionsBar.UseWholeRow = True
        Me.barAdhocs.StandaloneBarDockControl = Me.StandaloneBarDockControl5
        Me.barAdhocs.Text = "barAdhocs"
        '
        'mnuAdhocsAdd
        '
        Me.mnuAdhocsAdd.Caption = "Add"
        Me.mnuAdhocsAdd.Id = 58
        Me.mnuAdhocsAdd.Name = "mnuAdhocsAdd"
        '
        'mnuAdhocsModify
        '
        Me.mnuAdhocsModify.Caption = "Modify"
        Me.mnuAdhocsModify.Id = 59
        Me.mnuAdhocsModify.Name = "mnuAdhocsModify"
        '
        'mnuAdhocsRemove
        '
        Me.mnuAdhocsRemove.Caption = "Delete"
        Me.mnuAdhocsRemove.Id = 60
        Me.mnuAdhocsRemove.Name = "mnuAdhocsRemove"
        '
        'mnuAdhocsReport
        '
        Me.mnuAdhocsReport.Caption = "Report"
        Me.mnuAdhocsReport.Id = 110
        Me.mnuAdhocsReport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAdhocsPreviewInv), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAdhocsPreviewMSWord), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAdhocsPreviewRTF), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAdhocsPreviewCustom)})
        Me.mnuAdhocsReport.Name = "mnuAdhocsReport"
        '
        'mnuAdhocsPreviewInv
        '
        Me.mnuAdhocsPreviewInv.Caption = "Invoice"
        Me.mnuAdhocsPreviewInv.Id = 111
        Me.mnuAdhocsPreviewInv.Name = "mnuAdhocsPreviewInv"
        '
        'mnuAdhocsPreviewMSWord
        '
        Me.mnuAdhocsPreviewMSWord.Caption = "MS Word"
        Me.mnuAdhocsPreviewMSWord.Id = 112
        Me.mnuAdhocsPreviewMSWord.Name = "mnuAdhocsPreviewMSWord"
        '
        'mnuAdhocsPreviewRTF
        '
        Me.mnuAdhocsPreviewRTF.Caption = "RTF"
        Me.mnuAdhocsPreviewRTF.Id = 121
        Me.mnuAdhocsPreviewRTF.Name = "mnuAdhocsPreviewRTF"
        '
        'mnuAdhocsPreviewCustom
        '
        Me.mnuAdhocsPreviewCustom.Caption = "Custom"
        Me.mnuAdhocsPreviewCustom.Id = 126
        Me.mnuAdhocsPreviewCustom.Name = "mnuAdhocsPreviewCustom"
        '
        'BarSubItem23
        '
        Me.BarSubItem23.Caption = "Screen"
        Me.BarSubItem23.Id = 142
        Me.BarSubItem23.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAdhocsShowLog), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAdhocsSMS, True)})
        Me.BarSubItem23.Name = "BarSubItem23"
        '
        'mnuAdhocsShowLog
        '
        Me.mnuAdhocsShowLog.Caption = "Logs"
        Me.mnuAdhocsShowLog.Id = 143
        Me.mnuAdhocsShowLog.Name = "mnuAdhocsShowLog"
        '
        'mnuAdhocsSMS
        '
        Me.mnuAdhocsSMS.Caption = "SMS ..."
        Me.mnuAdhocsSMS.Id = 159
        Me.mnuAdhocsSMS.Name = "mnuAdhocsSMS"
        '
        'StandaloneBarDockControl5
        '
        Me.StandaloneBarDockControl5.CausesValidation = False
        Me.StandaloneBarDockControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl5.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl5.Manager = Me.BarManager1
        Me.StandaloneBarDockControl5.Name = "StandaloneBarDockControl5"
        Me.StandaloneBarDockControl5.Size = New System.Drawing.Size(766, 30)
        Me.StandaloneBarDockControl5.Text = "StandaloneBarDockControl5"
        '
        'barPayments
        '
        Me.barPayments.BarItemHorzIndent = 15
        Me.barPayments.BarName = "barPayments"
        Me.barPayments.DockCol = 0
        Me.barPayments.DockRow = 0
        Me.barPayments.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barPayments.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPmtsAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPmtsModify), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPmtsRemove), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPmtsReport), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem24)})
        Me.barPayments.OptionsBar.AllowQuickCustomization = False
        Me.barPayments.OptionsBar.DisableClose = True
        Me.barPayments.OptionsBar.DisableCustomization = True
        Me.barPayments.OptionsBar.DrawDragBorder = False
        Me.barPayments.OptionsBar.UseWholeRow = True
        Me.barPayments.StandaloneBarDockControl = Me.StandaloneBarDockControl6
        Me.barPayments.Text = "barPayments"
        '
        'mnuPmtsAdd
        '
        Me.mnuPmtsAdd.Caption = "Add"
        Me.mnuPmtsAdd.Enabled = False
        Me.mnuPmtsAdd.Id = 63
        Me.mnuPmtsAdd.Name = "mnuPmtsAdd"
        '
        'mnuPmtsModify
        '
        Me.mnuPmtsModify.Caption = "Modify"
        Me.mnuPmtsModify.Id = 64
        Me.mnuPmtsModify.Name = "mnuPmtsModify"
        '
        'mnuPmtsRemove
        '
        Me.mnuPmtsRemove.Caption = "Delete"
        Me.mnuPmtsRemove.Id = 65
        Me.mnuPmtsRemove.Name = "mnuPmtsRemove"
        '
        'mnuPmtsReport
        '
        Me.mnuPmtsReport.Caption = "Report"
        Me.mnuPmtsReport.Id = 66
        Me.mnuPmtsReport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPmtsPreviewDetails), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPmtsPreviewSummary), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPmtsPreviewMSWord), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPmtsPreviewRTF), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPmtsPreviewCustom)})
        Me.mnuPmtsReport.Name = "mnuPmtsReport"
        '
        'mnuPmtsPreviewDetails
        '
        Me.mnuPmtsPreviewDetails.Caption = "Payment Details"
        Me.mnuPmtsPreviewDetails.Id = 67
        Me.mnuPmtsPreviewDetails.Name = "mnuPmtsPreviewDetails"
        '
        'mnuPmtsPreviewSummary
        '
        Me.mnuPmtsPreviewSummary.Caption = "Payment Summary"
        Me.mnuPmtsPreviewSummary.Id = 117
        Me.mnuPmtsPreviewSummary.Name = "mnuPmtsPreviewSummary"
        '
        'mnuPmtsPreviewMSWord
        '
        Me.mnuPmtsPreviewMSWord.Caption = "MSWord"
        Me.mnuPmtsPreviewMSWord.Id = 133
        Me.mnuPmtsPreviewMSWord.Name = "mnuPmtsPreviewMSWord"
        '
        'mnuPmtsPreviewRTF
        '
        Me.mnuPmtsPreviewRTF.Caption = "RTF"
        Me.mnuPmtsPreviewRTF.Id = 132
        Me.mnuPmtsPreviewRTF.Name = "mnuPmtsPreviewRTF"
        '
        'mnuPmtsPreviewCustom
        '
        Me.mnuPmtsPreviewCustom.Caption = "Custom"
        Me.mnuPmtsPreviewCustom.Id = 127
        Me.mnuPmtsPreviewCustom.Name = "mnuPmtsPreviewCustom"
        '
        'BarSubItem24
        '
        Me.BarSubItem24.Caption = "Screen"
        Me.BarSubItem24.Id = 144
        Me.BarSubItem24.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPmtsShowLog), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPmtsSMS, True)})
        Me.BarSubItem24.Name = "BarSubItem24"
        '
        'mnuPmtsShowLog
        '
        Me.mnuPmtsShowLog.Caption = "Logs"
        Me.mnuPmtsShowLog.Id = 145
        Me.mnuPmtsShowLog.Name = "mnuPmtsShowLog"
        '
        'mnuPmtsSMS
        '
        Me.mnuPmtsSMS.Caption = "SMS ..."
        Me.mnuPmtsSMS.Id = 160
        Me.mnuPmtsSMS.Name = "mnuPmtsSMS"
        '
        'StandaloneBarDockControl6
        '
        Me.StandaloneBarDockControl6.CausesValidation = False
        Me.StandaloneBarDockControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl6.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl6.Manager = Me.BarManager1
        Me.StandaloneBarDockControl6.Name = "StandaloneBarDockControl6"
        Me.StandaloneBarDockControl6.Size = New System.Drawing.Size(766, 30)
        Me.StandaloneBarDockControl6.Text = "StandaloneBarDockControl6"
        '
        'barVets
        '
        Me.barVets.BarItemHorzIndent = 15
        Me.barVets.BarName = "barVets"
        Me.barVets.DockCol = 0
        Me.barVets.DockRow = 0
        Me.barVets.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barVets.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuVetsAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuVetsModify), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuVetsRemove), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuVetsReport)})
        Me.barVets.OptionsBar.AllowQuickCustomization = False
        Me.barVets.OptionsBar.DisableClose = True
        Me.barVets.OptionsBar.DisableCustomization = True
        Me.barVets.OptionsBar.DrawDragBorder = False
        Me.barVets.OptionsBar.UseWholeRow = True
        Me.barVets.StandaloneBarDockControl = Me.StandaloneBarDockControl7
        Me.barVets.Text = "barVets"
        '
        'mnuVetsAdd
        '
        Me.mnuVetsAdd.Caption = "Add"
        Me.mnuVetsAdd.Id = 68
        Me.mnuVetsAdd.Name = "mnuVetsAdd"
        '
        'mnuVetsModify
        '
        Me.mnuVetsModify.Caption = "Modify"
        Me.mnuVetsModify.Id = 69
        Me.mnuVetsModify.Name = "mnuVetsModify"
        '
        'mnuVetsRemove
        '
        Me.mnuVetsRemove.Caption = "Delete"
        Me.mnuVetsRemove.Id = 70
        Me.mnuVetsRemove.Name = "mnuVetsRemove"
        '
        'mnuVetsReport
        '
        Me.mnuVetsReport.Caption = "Report"
        Me.mnuVetsReport.Id = 71
        Me.mnuVetsReport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuVetsPreviewList), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuVetsPreviewCustom)})
        Me.mnuVetsReport.Name = "mnuVetsReport"
        '
        'mnuVetsPreviewList
        '
        Me.mnuVetsPreviewList.Caption = "Vet List"
        Me.mnuVetsPreviewList.Id = 72
        Me.mnuVetsPreviewList.Name = "mnuVetsPreviewList"
        '
        'mnuVetsPreviewCustom
        '
        Me.mnuVetsPreviewCustom.Caption = "Custom"
        Me.mnuVetsPreviewCustom.Id = 128
        Me.mnuVetsPreviewCustom.Name = "mnuVetsPreviewCustom"
        '
        'StandaloneBarDockControl7
        '
        Me.StandaloneBarDockControl7.CausesValidation = False
        Me.StandaloneBarDockControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.StandaloneBarDockControl7.Location = New System.Drawing.Point(2, 2)
        Me.StandaloneBarDockControl7.Manager = Me.BarManager1
        Me.StandaloneBarDockControl7.Name = "StandaloneBarDockControl7"
        Me.StandaloneBarDockControl7.Size = New System.Drawing.Size(766, 30)
        Me.StandaloneBarDockControl7.Text = "StandaloneBarDockControl7"
        '
        'barDaily
        '
        Me.barDaily.BarItemHorzIndent = 15
        Me.barDaily.BarName = "barDaily"
        Me.barDaily.DockCol = 0
        Me.barDaily.DockRow = 0
        Me.barDaily.DockStyle = DevExpress.XtraBars.BarDockStyle.Standalone
        Me.barDaily.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyAdd), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyModify), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyRemove), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyReport), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyShow), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyView), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRunMap), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem3)})
        Me.barDaily.OptionsBar.AllowQuickCustomization = False
        Me.barDaily.OptionsBar.DisableClose = True
        Me.barDaily.OptionsBar.DisableCustomization = True
        Me.barDaily.OptionsBar.DrawDragBorder = False
        Me.barDaily.OptionsBar.UseWholeRow = True
        Me.barDaily.StandaloneBarDockControl = Me.StandaloneBarDockControl8
        Me.barDaily.Text = "barDaily"
        '
        'mnuDailyAdd
        '
        Me.mnuDailyAdd.Caption = "Add"
        Me.mnuDailyAdd.Enabled = False
        Me.mnuDailyAdd.Id = 73
        Me.mnuDailyAdd.Name = "mnuDailyAdd"
        '
        'mnuDailyModify
        '
        Me.mnuDailyModify.Caption = "Modify"
        Me.mnuDailyModify.Enabled = False
        Me.mnuDailyModify.Id = 74
        Me.mnuDailyModify.Name = "mnuDailyModify"
        '
        'mnuDailyRemove
        '
        Me.mnuDailyRemove.Caption = "Delete"
        Me.mnuDailyRemove.Enabled = False
        Me.mnuDailyRemove.Id = 75
        Me.mnuDailyRemove.Name = "mnuDailyRemove"
        '
        'mnuDailyReport
        '
        Me.mnuDailyReport.Caption = "Report"
        Me.mnuDailyReport.Id = 77
        Me.mnuDailyReport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyPreviewRunCard, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyPreviewContract), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyPreviewInvoice), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyPreviewFeedChart), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyPreviewFeedChartExt), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyPreviewMedicChart), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyPreviewDetail), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyPreviewSummary), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyPreviewDailyNotes)})
        Me.mnuDailyReport.Name = "mnuDailyReport"
        '
        'mnuDailyPreviewRunCard
        '
        Me.mnuDailyPreviewRunCard.Caption = "Run Card"
        Me.mnuDailyPreviewRunCard.Id = 162
        Me.mnuDailyPreviewRunCard.Name = "mnuDailyPreviewRunCard"
        '
        'mnuDailyPreviewContract
        '
        Me.mnuDailyPreviewContract.Caption = "Contract"
        Me.mnuDailyPreviewContract.Id = 163
        Me.mnuDailyPreviewContract.Name = "mnuDailyPreviewContract"
        '
        'mnuDailyPreviewInvoice
        '
        Me.mnuDailyPreviewInvoice.Caption = "Invoice"
        Me.mnuDailyPreviewInvoice.Id = 164
        Me.mnuDailyPreviewInvoice.Name = "mnuDailyPreviewInvoice"
        '
        'mnuDailyPreviewFeedChart
        '
        Me.mnuDailyPreviewFeedChart.Caption = "Feed Chart"
        Me.mnuDailyPreviewFeedChart.Id = 167
        Me.mnuDailyPreviewFeedChart.Name = "mnuDailyPreviewFeedChart"
        '
        'mnuDailyPreviewFeedChartExt
        '
        Me.mnuDailyPreviewFeedChartExt.Caption = "Feed Chart Ext."
        Me.mnuDailyPreviewFeedChartExt.Id = 168
        Me.mnuDailyPreviewFeedChartExt.Name = "mnuDailyPreviewFeedChartExt"
        '
        'mnuDailyPreviewMedicChart
        '
        Me.mnuDailyPreviewMedicChart.Caption = "Medication Chart"
        Me.mnuDailyPreviewMedicChart.Id = 169
        Me.mnuDailyPreviewMedicChart.Name = "mnuDailyPreviewMedicChart"
        '
        'mnuDailyPreviewDetail
        '
        Me.mnuDailyPreviewDetail.Caption = "Run View Detail"
        Me.mnuDailyPreviewDetail.Id = 295
        Me.mnuDailyPreviewDetail.Name = "mnuDailyPreviewDetail"
        '
        'mnuDailyPreviewSummary
        '
        Me.mnuDailyPreviewSummary.Caption = "Run View Summary"
        Me.mnuDailyPreviewSummary.Id = 90
        Me.mnuDailyPreviewSummary.Name = "mnuDailyPreviewSummary"
        '
        'mnuDailyPreviewDailyNotes
        '
        Me.mnuDailyPreviewDailyNotes.Caption = "Daily Notes"
        Me.mnuDailyPreviewDailyNotes.Id = 294
        Me.mnuDailyPreviewDailyNotes.Name = "mnuDailyPreviewDailyNotes"
        '
        'mnuDailyShow
        '
        Me.mnuDailyShow.Caption = "Screen"
        Me.mnuDailyShow.Id = 76
        Me.mnuDailyShow.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyShowBooking), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyShowCustomer), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyShowPet), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyShowPetList), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyShowInvoice), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyRuns), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyProperties), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyRecur), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyShowLog), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyGoToCheckIn, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyGoToCheckOut), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailySMS, True)})
        Me.mnuDailyShow.Name = "mnuDailyShow"
        '
        'mnuDailyShowBooking
        '
        Me.mnuDailyShowBooking.Caption = "Booking ..."
        Me.mnuDailyShowBooking.Id = 153
        Me.mnuDailyShowBooking.Name = "mnuDailyShowBooking"
        '
        'mnuDailyShowCustomer
        '
        Me.mnuDailyShowCustomer.Caption = "Customer ..."
        Me.mnuDailyShowCustomer.Id = 87
        Me.mnuDailyShowCustomer.Name = "mnuDailyShowCustomer"
        '
        'mnuDailyShowPet
        '
        Me.mnuDailyShowPet.Caption = "Pet ..."
        Me.mnuDailyShowPet.Id = 88
        Me.mnuDailyShowPet.Name = "mnuDailyShowPet"
        '
        'mnuDailyShowPetList
        '
        Me.mnuDailyShowPetList.Caption = "Pet"
        Me.mnuDailyShowPetList.Id = 268
        Me.mnuDailyShowPetList.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyPetList)})
        Me.mnuDailyShowPetList.Name = "mnuDailyShowPetList"
        '
        'mnuDailyPetList
        '
        Me.mnuDailyPetList.Caption = "pets"
        Me.mnuDailyPetList.Id = 269
        Me.mnuDailyPetList.Name = "mnuDailyPetList"
        '
        'mnuDailyShowInvoice
        '
        Me.mnuDailyShowInvoice.Caption = "Invoice ..."
        Me.mnuDailyShowInvoice.Id = 89
        Me.mnuDailyShowInvoice.Name = "mnuDailyShowInvoice"
        '
        'mnuDailyRuns
        '
        Me.mnuDailyRuns.Caption = "Runs ..."
        Me.mnuDailyRuns.Id = 155
        Me.mnuDailyRuns.Name = "mnuDailyRuns"
        '
        'mnuDailyProperties
        '
        Me.mnuDailyProperties.Caption = "Properties"
        Me.mnuDailyProperties.Id = 96
        Me.mnuDailyProperties.Name = "mnuDailyProperties"
        '
        'mnuDailyRecur
        '
        Me.mnuDailyRecur.Caption = "Recur ..."
        Me.mnuDailyRecur.Id = 94
        Me.mnuDailyRecur.Name = "mnuDailyRecur"
        '
        'mnuDailyShowLog
        '
        Me.mnuDailyShowLog.Caption = "Logs"
        Me.mnuDailyShowLog.Id = 146
        Me.mnuDailyShowLog.Name = "mnuDailyShowLog"
        '
        'mnuDailyGoToCheckIn
        '
        Me.mnuDailyGoToCheckIn.Caption = "Check In"
        Me.mnuDailyGoToCheckIn.Id = 92
        Me.mnuDailyGoToCheckIn.Name = "mnuDailyGoToCheckIn"
        '
        'mnuDailyGoToCheckOut
        '
        Me.mnuDailyGoToCheckOut.Caption = "Check Out"
        Me.mnuDailyGoToCheckOut.Id = 93
        Me.mnuDailyGoToCheckOut.Name = "mnuDailyGoToCheckOut"
        '
        'mnuDailySMS
        '
        Me.mnuDailySMS.Caption = "SMS ..."
        Me.mnuDailySMS.Id = 161
        Me.mnuDailySMS.Name = "mnuDailySMS"
        '
        'mnuDailyView
        '
        Me.mnuDailyView.Caption = "View"
        Me.mnuDailyView.Id = 79
        Me.mnuDailyView.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyViewAllocations), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyViewCounts)})
        Me.mnuDailyView.Name = "mnuDailyView"
        '
        'mnuDailyViewAllocations
        '
        Me.mnuDailyViewAllocations.Caption = "Allocations"
        Me.mnuDailyViewAllocations.Id = 296
        Me.mnuDailyViewAllocations.Name = "mnuDailyViewAllocations"
        '
        'mnuDailyViewCounts
        '
        Me.mnuDailyViewCounts.Caption = "Counts"
        Me.mnuDailyViewCounts.Id = 297
        Me.mnuDailyViewCounts.Name = "mnuDailyViewCounts"
        '
        'mnuRunMap
        '
        Me.mnuRunMap.Caption = "Run Map"
        Me.mnuRunMap.Id = 174
        Me.mnuRunMap.Name = "mnuRunMap"
        '
        'BarSubItem3
        '
        Me.BarSubItem3.Caption = "Options"
        Me.BarSubItem3.Id = 283
        Me.BarSubItem3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyOptionsShowCheckedOut), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyOptionsInOutTimes), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyOptionsCustomerNameFirst), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDailyOptionsMergeCells)})
        Me.BarSubItem3.Name = "BarSubItem3"
        '
        'mnuDailyOptionsShowCheckedOut
        '
        Me.mnuDailyOptionsShowCheckedOut.Caption = "Show Checked Out"
        Me.mnuDailyOptionsShowCheckedOut.Id = 284
        Me.mnuDailyOptionsShowCheckedOut.Name = "mnuDailyOptionsShowCheckedOut"
    End Sub

End Class
End Namespace
