Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraRunCard
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Report Designer
    ' It can be modified using the Report Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblRunCaption = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellRun = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblPetCaption = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellPet = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblAnimalCaption = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellAnimal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblBreedCaption = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellBreed = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblColourCaption = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellColour = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblSexCaption = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellSex = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblOwnerCaption = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellOwner = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblTelephoneCaption = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTelephone = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblArrivingCaption = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellArriving = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblLeavingCaption = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellLeaving = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblVetCaption = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellVet = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblFeedingCaption = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellFeeding = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblMedicationCaption = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellMedication = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblWarningCaption = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellWarning = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblNotesCaption = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellNotes = New DevExpress.XtraReports.UI.XRTableCell()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.logo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.lblTimestamp = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.param_bk_no = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_pet_no = New DevExpress.XtraReports.Parameters.Parameter()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.Detail.HeightF = 334.0!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable1
        '
        Me.XrTable1.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2, Me.XrTableRow3, Me.XrTableRow4, Me.XrTableRow5, Me.XrTableRow6, Me.XrTableRow7, Me.XrTableRow8, Me.XrTableRow9, Me.XrTableRow10, Me.XrTableRow11, Me.XrTableRow12, Me.XrTableRow13, Me.XrTableRow14, Me.XrTableRow15})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(650.0!, 330.0!)
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UsePadding = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblRunCaption, Me.cellRun})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'lblRunCaption
        '
        Me.lblRunCaption.Multiline = True
        Me.lblRunCaption.Name = "lblRunCaption"
        Me.lblRunCaption.Text = "Run"
        Me.lblRunCaption.Weight = 0.6R
        '
        'cellRun
        '
        Me.cellRun.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "run_code")})
        Me.cellRun.Multiline = True
        Me.cellRun.Name = "cellRun"
        Me.cellRun.Text = ""
        Me.cellRun.Weight = 2.4R
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblPetCaption, Me.cellPet})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'lblPetCaption
        '
        Me.lblPetCaption.Multiline = True
        Me.lblPetCaption.Name = "lblPetCaption"
        Me.lblPetCaption.Text = "Pet"
        Me.lblPetCaption.Weight = 0.6R
        '
        'cellPet
        '
        Me.cellPet.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "pet_name")})
        Me.cellPet.Multiline = True
        Me.cellPet.Name = "cellPet"
        Me.cellPet.Text = ""
        Me.cellPet.Weight = 2.4R
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblAnimalCaption, Me.cellAnimal})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'lblAnimalCaption
        '
        Me.lblAnimalCaption.Multiline = True
        Me.lblAnimalCaption.Name = "lblAnimalCaption"
        Me.lblAnimalCaption.Text = "Animal"
        Me.lblAnimalCaption.Weight = 0.6R
        '
        'cellAnimal
        '
        Me.cellAnimal.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "spec_desc")})
        Me.cellAnimal.Multiline = True
        Me.cellAnimal.Name = "cellAnimal"
        Me.cellAnimal.Text = ""
        Me.cellAnimal.Weight = 2.4R
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblBreedCaption, Me.cellBreed})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'lblBreedCaption
        '
        Me.lblBreedCaption.Multiline = True
        Me.lblBreedCaption.Name = "lblBreedCaption"
        Me.lblBreedCaption.Text = "Breed"
        Me.lblBreedCaption.Weight = 0.6R
        '
        'cellBreed
        '
        Me.cellBreed.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "breed_desc")})
        Me.cellBreed.Multiline = True
        Me.cellBreed.Name = "cellBreed"
        Me.cellBreed.Text = ""
        Me.cellBreed.Weight = 2.4R
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblColourCaption, Me.cellColour})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 1.0R
        '
        'lblColourCaption
        '
        Me.lblColourCaption.Multiline = True
        Me.lblColourCaption.Name = "lblColourCaption"
        Me.lblColourCaption.Text = "Colour"
        Me.lblColourCaption.Weight = 0.6R
        '
        'cellColour
        '
        Me.cellColour.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "pet_petcolour")})
        Me.cellColour.Multiline = True
        Me.cellColour.Name = "cellColour"
        Me.cellColour.Text = ""
        Me.cellColour.Weight = 2.4R
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblSexCaption, Me.cellSex})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 1.0R
        '
        'lblSexCaption
        '
        Me.lblSexCaption.Multiline = True
        Me.lblSexCaption.Name = "lblSexCaption"
        Me.lblSexCaption.Text = "Sex"
        Me.lblSexCaption.Weight = 0.6R
        '
        'cellSex
        '
        Me.cellSex.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "pet_sex")})
        Me.cellSex.Multiline = True
        Me.cellSex.Name = "cellSex"
        Me.cellSex.Text = ""
        Me.cellSex.Weight = 2.4R
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblOwnerCaption, Me.cellOwner})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Weight = 1.0R
        '
        'lblOwnerCaption
        '
        Me.lblOwnerCaption.Multiline = True
        Me.lblOwnerCaption.Name = "lblOwnerCaption"
        Me.lblOwnerCaption.Text = "Owner"
        Me.lblOwnerCaption.Weight = 0.6R
        '
        'cellOwner
        '
        Me.cellOwner.Multiline = True
        Me.cellOwner.Name = "cellOwner"
        Me.cellOwner.Text = ""
        Me.cellOwner.Weight = 2.4R
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblTelephoneCaption, Me.cellTelephone})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Weight = 1.0R
        '
        'lblTelephoneCaption
        '
        Me.lblTelephoneCaption.Multiline = True
        Me.lblTelephoneCaption.Name = "lblTelephoneCaption"
        Me.lblTelephoneCaption.Text = "Telephone"
        Me.lblTelephoneCaption.Weight = 0.6R
        '
        'cellTelephone
        '
        Me.cellTelephone.Multiline = True
        Me.cellTelephone.Name = "cellTelephone"
        Me.cellTelephone.Text = ""
        Me.cellTelephone.Weight = 2.4R
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblArrivingCaption, Me.cellArriving})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Weight = 1.0R
        '
        'lblArrivingCaption
        '
        Me.lblArrivingCaption.Multiline = True
        Me.lblArrivingCaption.Name = "lblArrivingCaption"
        Me.lblArrivingCaption.Text = "Arriving"
        Me.lblArrivingCaption.Weight = 0.6R
        '
        'cellArriving
        '
        Me.cellArriving.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bk_start_date", "{0:d}")})
        Me.cellArriving.Multiline = True
        Me.cellArriving.Name = "cellArriving"
        Me.cellArriving.Text = ""
        Me.cellArriving.Weight = 2.4R
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblLeavingCaption, Me.cellLeaving})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Weight = 1.0R
        '
        'lblLeavingCaption
        '
        Me.lblLeavingCaption.Multiline = True
        Me.lblLeavingCaption.Name = "lblLeavingCaption"
        Me.lblLeavingCaption.Text = "Leaving"
        Me.lblLeavingCaption.Weight = 0.6R
        '
        'cellLeaving
        '
        Me.cellLeaving.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bk_end_date", "{0:d}")})
        Me.cellLeaving.Multiline = True
        Me.cellLeaving.Name = "cellLeaving"
        Me.cellLeaving.Text = ""
        Me.cellLeaving.Weight = 2.4R
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblVetCaption, Me.cellVet})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Weight = 1.0R
        '
        'lblVetCaption
        '
        Me.lblVetCaption.Multiline = True
        Me.lblVetCaption.Name = "lblVetCaption"
        Me.lblVetCaption.Text = "Vet"
        Me.lblVetCaption.Weight = 0.6R
        '
        'cellVet
        '
        Me.cellVet.Multiline = True
        Me.cellVet.Name = "cellVet"
        Me.cellVet.Text = ""
        Me.cellVet.Weight = 2.4R
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblFeedingCaption, Me.cellFeeding})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Weight = 1.0R
        '
        'lblFeedingCaption
        '
        Me.lblFeedingCaption.Multiline = True
        Me.lblFeedingCaption.Name = "lblFeedingCaption"
        Me.lblFeedingCaption.Text = "Feeding"
        Me.lblFeedingCaption.Weight = 0.6R
        '
        'cellFeeding
        '
        Me.cellFeeding.Multiline = True
        Me.cellFeeding.Name = "cellFeeding"
        Me.cellFeeding.Text = ""
        Me.cellFeeding.Weight = 2.4R
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblMedicationCaption, Me.cellMedication})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Weight = 1.0R
        '
        'lblMedicationCaption
        '
        Me.lblMedicationCaption.Multiline = True
        Me.lblMedicationCaption.Name = "lblMedicationCaption"
        Me.lblMedicationCaption.Text = "Medication"
        Me.lblMedicationCaption.Weight = 0.6R
        '
        'cellMedication
        '
        Me.cellMedication.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "pet_medic_notes")})
        Me.cellMedication.Multiline = True
        Me.cellMedication.Name = "cellMedication"
        Me.cellMedication.Text = ""
        Me.cellMedication.Weight = 2.4R
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblWarningCaption, Me.cellWarning})
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Weight = 1.0R
        '
        'lblWarningCaption
        '
        Me.lblWarningCaption.Multiline = True
        Me.lblWarningCaption.Name = "lblWarningCaption"
        Me.lblWarningCaption.Text = "Warning"
        Me.lblWarningCaption.Weight = 0.6R
        '
        'cellWarning
        '
        Me.cellWarning.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "pet_warning")})
        Me.cellWarning.Multiline = True
        Me.cellWarning.Name = "cellWarning"
        Me.cellWarning.Text = ""
        Me.cellWarning.Weight = 2.4R
        '
        'XrTableRow15
        '
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblNotesCaption, Me.cellNotes})
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Weight = 1.0R
        '
        'lblNotesCaption
        '
        Me.lblNotesCaption.Multiline = True
        Me.lblNotesCaption.Name = "lblNotesCaption"
        Me.lblNotesCaption.Text = "Notes"
        Me.lblNotesCaption.Weight = 0.6R
        '
        'cellNotes
        '
        Me.cellNotes.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "bk_memo")})
        Me.cellNotes.Multiline = True
        Me.cellNotes.Name = "cellNotes"
        Me.cellNotes.Text = ""
        Me.cellNotes.Weight = 2.4R
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 50.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 50.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.logo, Me.lblTitle})
        Me.PageHeader.HeightF = 62.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'logo
        '
        Me.logo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.logo.Name = "logo"
        Me.logo.SizeF = New System.Drawing.SizeF(650.0!, 7.2917!)
        Me.logo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.AutoSize
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Silver
        Me.lblTitle.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 25.0!)
        Me.lblTitle.Multiline = True
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(650.0!, 30.0!)
        Me.lblTitle.StylePriority.UseBackColor = False
        Me.lblTitle.StylePriority.UseBorders = False
        Me.lblTitle.StylePriority.UseFont = False
        Me.lblTitle.StylePriority.UseTextAlignment = False
        Me.lblTitle.Text = "Run Card"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTimestamp})
        Me.PageFooter.HeightF = 30.8333!
        Me.PageFooter.Name = "PageFooter"
        '
        'lblTimestamp
        '
        Me.lblTimestamp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimestamp.Format = "{0:dd MMMM yyyy HH:mm}"
        Me.lblTimestamp.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.0!)
        Me.lblTimestamp.Name = "lblTimestamp"
        Me.lblTimestamp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTimestamp.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.lblTimestamp.SizeF = New System.Drawing.SizeF(178.125!, 20.8333!)
        Me.lblTimestamp.StylePriority.UseFont = False
        Me.lblTimestamp.StylePriority.UseTextAlignment = False
        Me.lblTimestamp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'param_bk_no
        '
        Me.param_bk_no.Description = "Booking"
        Me.param_bk_no.Name = "param_bk_no"
        Me.param_bk_no.Type = GetType(Integer)
        Me.param_bk_no.ValueInfo = "0"
        '
        'param_pet_no
        '
        Me.param_pet_no.Description = "Pet"
        Me.param_pet_no.Name = "param_pet_no"
        Me.param_pet_no.Type = GetType(Integer)
        Me.param_pet_no.ValueInfo = "0"
        '
        'XtraRunCard
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageHeader, Me.PageFooter})
        Me.Margins = New System.Drawing.Printing.Margins(75, 75, 50, 50)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.param_bk_no, Me.param_pet_no})
        Me.Version = "12.2"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblRunCaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellRun As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblPetCaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPet As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblAnimalCaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellAnimal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblBreedCaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBreed As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblColourCaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellColour As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblSexCaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellSex As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblOwnerCaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellOwner As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblTelephoneCaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTelephone As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblArrivingCaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellArriving As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblLeavingCaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellLeaving As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblVetCaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellVet As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow12 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblFeedingCaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellFeeding As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow13 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblMedicationCaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMedication As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow14 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblWarningCaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellWarning As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow15 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblNotesCaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellNotes As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents logo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents lblTimestamp As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents param_bk_no As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents param_pet_no As DevExpress.XtraReports.Parameters.Parameter
End Class
End Namespace
