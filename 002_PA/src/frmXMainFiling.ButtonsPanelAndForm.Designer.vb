Namespace PA
Partial Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXMainFiling))
        Me.btnBookings.TabIndex = 88
        Me.btnBookings.Text = "Bookings"
        Me.btnBookings.ToolTip = "Click this button to display (or hide) standard bookings."
        '
        'PrintDialog1
        '
        Me.PrintDialog1.AllowCurrentPage = false
        Me.PrintDialog1.AllowPrintToFile = true
        Me.PrintDialog1.AllowSelection = false
        Me.PrintDialog1.AllowSomePages = false
        Me.PrintDialog1.Document = Nothing
        Me.PrintDialog1.PrinterSettings = CType(resources.GetObject("PrintDialog1.PrinterSettings"),System.Drawing.Printing.PrinterSettings)
        Me.PrintDialog1.PrintToFile = false
        Me.PrintDialog1.ShowHelp = false
        Me.PrintDialog1.ShowNetwork = true
        Me.PrintDialog1.UseEXDialog = false
        '
        'PopupPrint
        '
        Me.PopupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.popPreview), New DevExpress.XtraBars.LinkPersistInfo(Me.popEmail), New DevExpress.XtraBars.LinkPersistInfo(Me.popPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.popPrint2)})
        Me.PopupPrint.Manager = Me.BarManager1
        Me.PopupPrint.Name = "PopupPrint"
        '
        'subButtons
        '
        Me.subButtons.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.subButtons.Controls.Add(Me.btnOnline)
        Me.subButtons.Controls.Add(Me.btnStandBy)
        Me.subButtons.Controls.Add(Me.btnBookings)
        Me.subButtons.Controls.Add(Me.btnNoShow)
        Me.subButtons.Controls.Add(Me.btnConfirmed)
        Me.subButtons.Controls.Add(Me.btnProvisional)
        Me.subButtons.Controls.Add(Me.btnCancelled)
        Me.subButtons.Location = New System.Drawing.Point(12, 427)
        Me.subButtons.Name = "subButtons"
        Me.subButtons.Size = New System.Drawing.Size(783, 36)
        Me.subButtons.TabIndex = 5
        '
        'btnOnline
        '
        Me.btnOnline.ImageOptions.ImageIndex = 6
        Me.btnOnline.ImageOptions.ImageList = Me.ImageCollection1
        Me.btnOnline.Location = New System.Drawing.Point(672, 6)
        Me.btnOnline.Name = "btnOnline"
        Me.btnOnline.Size = New System.Drawing.Size(105, 24)
        Me.btnOnline.TabIndex = 93
        Me.btnOnline.Text = "Online"
        Me.btnOnline.ToolTip = "Click this button to display (or hide) online bookings."
        '
        'frmXMainFiling
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!,13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(807,498)
        Me.Controls.Add(Me.subButtons)
        Me.Controls.Add(Me.tabFiling)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmXMainFiling"
        Me.Text = "frmXMainFiling"
        CType(Me.tabFiling,System.ComponentModel.ISupportInitialize).EndInit
        Me.tabFiling.ResumeLayout(false)
        Me.tabbookings.ResumeLayout(false)
        Me.tabbookings.PerformLayout
        CType(Me.chkBookingsNight.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.BarManager1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ImageCollection1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.chkBookingsDay.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureEdit1.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cmbBookingsType.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cmbBookingsShow.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PanelControl1,System.ComponentModel.ISupportInitialize).EndInit
        Me.PanelControl1.ResumeLayout(false)
        CType(Me.cmbBookingsSearch.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.mnuBookingsSearch.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.gcBookings,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.viewBookings,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.editStatusImage,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.editTime,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemMemoEdit1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.editStatus,System.ComponentModel.ISupportInitialize).EndInit
        Me.tabcustomers.ResumeLayout(false)
        Me.tabcustomers.PerformLayout
        CType(Me.PictureEdit2.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PanelControl2,System.ComponentModel.ISupportInitialize).EndInit
        Me.PanelControl2.ResumeLayout(false)
        CType(Me.cmbCustomersSearch.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.mnuCustomersSearch.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.gcCustomers,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.viewCustomers,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemMemoEdit2,System.ComponentModel.ISupportInitialize).EndInit
        Me.tabpets.ResumeLayout(false)
        Me.tabpets.PerformLayout
        CType(Me.PictureEdit3.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PanelControl3,System.ComponentModel.ISupportInitialize).EndInit
        Me.PanelControl3.ResumeLayout(false)
        CType(Me.cmbPetsSearch.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.mnuPetsSearch.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.gcPets,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.viewPets,System.ComponentModel.ISupportInitialize).EndInit
        Me.tabinvoices.ResumeLayout(false)
        Me.tabinvoices.PerformLayout
        CType(Me.chkInvoicesNight.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.chkInvoicesDay.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureEdit4.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cmbInvoicesType.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cmbInvoicesShow.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PanelControl4,System.ComponentModel.ISupportInitialize).EndInit
        Me.PanelControl4.ResumeLayout(false)
        CType(Me.cmbInvoicesSearch.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.mnuInvoicesSearch.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.gcInvoices,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.viewInvoices,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.editStatusInvImage,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.editStatusInv,System.ComponentModel.ISupportInitialize).EndInit
        Me.tabadhocs.ResumeLayout(false)
        Me.tabadhocs.PerformLayout
        CType(Me.PictureEdit5.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PanelControl5,System.ComponentModel.ISupportInitialize).EndInit
        Me.PanelControl5.ResumeLayout(false)
        CType(Me.cmbAdhocsSearch.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.mnuAdhocsSearch.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.gcAdhocs,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.viewAdhocs,System.ComponentModel.ISupportInitialize).EndInit
        Me.tabpayments.ResumeLayout(false)
        Me.tabpayments.PerformLayout
        CType(Me.PictureEdit6.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.dtpPmt2.Properties.CalendarTimeProperties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.dtpPmt2.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.dtpPmt1.Properties.CalendarTimeProperties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.dtpPmt1.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PanelControl6,System.ComponentModel.ISupportInitialize).EndInit
        Me.PanelControl6.ResumeLayout(false)
        CType(Me.cmbPmtsSearch.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.mnuPmtsSearch.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.gcPayments,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.viewPayments,System.ComponentModel.ISupportInitialize).EndInit
        Me.tabrunview.ResumeLayout(false)
        Me.tabrunview.PerformLayout
        CType(Me.cmbDailySpan.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.radRunView.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureEdit7.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtDays.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.dtpDailyView.Properties.CalendarTimeProperties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.dtpDailyView.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cmbDailyViewAnimal.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PanelControl8,System.ComponentModel.ISupportInitialize).EndInit
        Me.PanelControl8.ResumeLayout(false)
        CType(Me.txtCell.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.gcDaily,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.viewDaily,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.RepositoryItemMemoEdit3,System.ComponentModel.ISupportInitialize).EndInit
        Me.tabvets.ResumeLayout(false)
        Me.tabvets.PerformLayout
        CType(Me.PictureEdit8.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PanelControl7,System.ComponentModel.ISupportInitialize).EndInit
        Me.PanelControl7.ResumeLayout(false)
        CType(Me.cmbVetsSearch.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.mnuVetsSearch.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.gcVets,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.viewVets,System.ComponentModel.ISupportInitialize).EndInit
        Me.tabaddressbook.ResumeLayout(false)
        Me.tabaddressbook.PerformLayout
        CType(Me.PictureEdit9.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PanelControl9,System.ComponentModel.ISupportInitialize).EndInit
        Me.PanelControl9.ResumeLayout(false)
        CType(Me.cmbAddrSearch.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.mnuAddrSearch.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.gcAddress,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.viewAddress,System.ComponentModel.ISupportInitialize).EndInit
        Me.tabinsurers.ResumeLayout(false)
        Me.tabinsurers.PerformLayout
        CType(Me.PictureEdit10.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PanelControl10,System.ComponentModel.ISupportInitialize).EndInit
        Me.PanelControl10.ResumeLayout(false)
        CType(Me.cmbInsurerSearch.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.mnuInsurerSearch.Properties,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.gcInsurer,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.viewInsurers,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PopupPrint,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.subButtons,System.ComponentModel.ISupportInitialize).EndInit
        Me.subButtons.ResumeLayout(false)
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub

End Class
End Namespace
