Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraCustomGarnevoRC
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(XtraCustomGarnevoRC))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.cellPetName = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanel2 = New DevExpress.XtraReports.UI.XRPanel()
        Me.cellWarning = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellBreedDesc = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellPetColour = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellSex = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellInSeason = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellNeutered = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellMicrochip = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel40 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellPetInventory = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellNotes = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.cellCustSurname = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellCustTelnoMobile = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellCustContactName = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellCustContactTelno = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellFeedtype = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellAM = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellNoon = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellPM = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellNight = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellPetMedicNotes = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.cellPetFeedNotes = New DevExpress.XtraReports.UI.XRLabel()
        Me.start_date = New DevExpress.XtraReports.Parameters.Parameter()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1, Me.cellWarning, Me.XrPanel2, Me.cellPetName})
        Me.Detail.HeightF = 436.875!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 39.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 31.0833!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'cellPetName
        '
        Me.cellPetName.BackColor = System.Drawing.Color.Silver
        Me.cellPetName.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellPetName.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPetName.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.00001!)
        Me.cellPetName.Name = "cellPetName"
        Me.cellPetName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPetName.SizeF = New System.Drawing.SizeF(762.0!, 30.0!)
        Me.cellPetName.StylePriority.UseBackColor = False
        Me.cellPetName.StylePriority.UseBorders = False
        Me.cellPetName.StylePriority.UseFont = False
        Me.cellPetName.StylePriority.UseTextAlignment = False
        Me.cellPetName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrPanel2
        '
        Me.XrPanel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrPanel2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel13, Me.cellNotes, Me.XrLabel40, Me.cellPetInventory, Me.XrLabel1, Me.cellMicrochip, Me.XrLabel11, Me.cellNeutered, Me.XrLabel8, Me.cellSex, Me.cellInSeason, Me.XrLabel6, Me.cellPetColour, Me.XrLabel16, Me.cellBreedDesc})
        Me.XrPanel2.LocationFloat = New DevExpress.Utils.PointFloat(10.0001!, 96.875!)
        Me.XrPanel2.Name = "XrPanel2"
        Me.XrPanel2.SizeF = New System.Drawing.SizeF(372.2916!, 330.0001!)
        Me.XrPanel2.StylePriority.UseBorders = False
        '
        'cellWarning
        '
        Me.cellWarning.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellWarning.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 52.08333!)
        Me.cellWarning.Name = "cellWarning"
        Me.cellWarning.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellWarning.Scripts.OnBeforePrint = "cellWarning_BeforePrint"
        Me.cellWarning.SizeF = New System.Drawing.SizeF(762.0!, 23.0!)
        Me.cellWarning.StylePriority.UseFont = False
        Me.cellWarning.StylePriority.UseTextAlignment = False
        Me.cellWarning.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLabel16
        '
        Me.XrLabel16.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(1.041666!, 0.0!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(103.125!, 19.79167!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.Text = "Breed"
        '
        'cellBreedDesc
        '
        Me.cellBreedDesc.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBreedDesc.LocationFloat = New DevExpress.Utils.PointFloat(104.1667!, 0.0!)
        Me.cellBreedDesc.Name = "cellBreedDesc"
        Me.cellBreedDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBreedDesc.SizeF = New System.Drawing.SizeF(260.4167!, 23.00003!)
        Me.cellBreedDesc.StylePriority.UseFont = False
        '
        'XrLabel6
        '
        Me.XrLabel6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(1.041666!, 35.0!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(103.125!, 19.79166!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "Colour"
        '
        'cellPetColour
        '
        Me.cellPetColour.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPetColour.LocationFloat = New DevExpress.Utils.PointFloat(104.1667!, 35.0!)
        Me.cellPetColour.Name = "cellPetColour"
        Me.cellPetColour.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPetColour.SizeF = New System.Drawing.SizeF(260.4167!, 23.00002!)
        Me.cellPetColour.StylePriority.UseFont = False
        '
        'XrLabel8
        '
        Me.XrLabel8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(1.041666!, 70.0!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(103.125!, 19.79166!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.Text = "Sex"
        '
        'cellSex
        '
        Me.cellSex.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSex.LocationFloat = New DevExpress.Utils.PointFloat(104.1667!, 70.0!)
        Me.cellSex.Name = "cellSex"
        Me.cellSex.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSex.Scripts.OnBeforePrint = "cellSex_BeforePrint"
        Me.cellSex.SizeF = New System.Drawing.SizeF(88.54166!, 22.99994!)
        Me.cellSex.StylePriority.UseFont = False
        '
        'cellInSeason
        '
        Me.cellInSeason.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellInSeason.LocationFloat = New DevExpress.Utils.PointFloat(228.1251!, 70.0!)
        Me.cellInSeason.Name = "cellInSeason"
        Me.cellInSeason.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellInSeason.Scripts.OnBeforePrint = "cellInSeason_BeforePrint"
        Me.cellInSeason.SizeF = New System.Drawing.SizeF(136.4583!, 22.99995!)
        Me.cellInSeason.StylePriority.UseFont = False
        '
        'XrLabel11
        '
        Me.XrLabel11.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(1.041412!, 105.0!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(103.125!, 19.79166!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.Text = "Spay/Neut"
        '
        'cellNeutered
        '
        Me.cellNeutered.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellNeutered.LocationFloat = New DevExpress.Utils.PointFloat(104.1664!, 105.0!)
        Me.cellNeutered.Name = "cellNeutered"
        Me.cellNeutered.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellNeutered.Scripts.OnBeforePrint = "cellNeutered_BeforePrint"
        Me.cellNeutered.SizeF = New System.Drawing.SizeF(260.4169!, 23.0!)
        Me.cellNeutered.StylePriority.UseFont = False
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(1.041666!, 140.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(103.1247!, 19.79167!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "Microchip"
        '
        'cellMicrochip
        '
        Me.cellMicrochip.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellMicrochip.LocationFloat = New DevExpress.Utils.PointFloat(104.1667!, 140.0!)
        Me.cellMicrochip.Name = "cellMicrochip"
        Me.cellMicrochip.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellMicrochip.SizeF = New System.Drawing.SizeF(260.4167!, 23.0!)
        Me.cellMicrochip.StylePriority.UseFont = False
        '
        'XrLabel40
        '
        Me.XrLabel40.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel40.LocationFloat = New DevExpress.Utils.PointFloat(1.041666!, 175.0!)
        Me.XrLabel40.Name = "XrLabel40"
        Me.XrLabel40.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel40.SizeF = New System.Drawing.SizeF(103.1247!, 19.79166!)
        Me.XrLabel40.StylePriority.UseFont = False
        Me.XrLabel40.Text = "Inventory"
        '
        'cellPetInventory
        '
        Me.cellPetInventory.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPetInventory.LocationFloat = New DevExpress.Utils.PointFloat(104.1667!, 175.0!)
        Me.cellPetInventory.Name = "cellPetInventory"
        Me.cellPetInventory.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPetInventory.SizeF = New System.Drawing.SizeF(260.4167!, 23.0!)
        Me.cellPetInventory.StylePriority.UseFont = False
        '
        'XrLabel13
        '
        Me.XrLabel13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel13.LocationFloat = New DevExpress.Utils.PointFloat(1.041672!, 210.0!)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.SizeF = New System.Drawing.SizeF(103.125!, 19.79169!)
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.Text = "Pet Notes"
        '
        'cellNotes
        '
        Me.cellNotes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellNotes.LocationFloat = New DevExpress.Utils.PointFloat(104.1667!, 210.0!)
        Me.cellNotes.Multiline = True
        Me.cellNotes.Name = "cellNotes"
        Me.cellNotes.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellNotes.SizeF = New System.Drawing.SizeF(260.4167!, 23.0!)
        Me.cellNotes.StylePriority.UseFont = False
        '
        'XrPanel1
        '
        Me.XrPanel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel7, Me.cellPetFeedNotes, Me.XrLabel39, Me.cellPetMedicNotes, Me.XrLabel12, Me.cellAM, Me.cellNoon, Me.cellPM, Me.cellNight, Me.XrLabel10, Me.cellFeedtype, Me.XrLabel18, Me.cellCustContactTelno, Me.XrLabel2, Me.cellCustContactName, Me.XrLabel33, Me.cellCustTelnoMobile, Me.cellCustSurname, Me.XrLabel15})
        Me.XrPanel1.LocationFloat = New DevExpress.Utils.PointFloat(390.1667!, 96.875!)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.SizeF = New System.Drawing.SizeF(371.8333!, 330.0001!)
        Me.XrPanel1.StylePriority.UseBorders = False
        '
        'cellCustSurname
        '
        Me.cellCustSurname.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCustSurname.LocationFloat = New DevExpress.Utils.PointFloat(116.6667!, 0.0!)
        Me.cellCustSurname.Name = "cellCustSurname"
        Me.cellCustSurname.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCustSurname.SizeF = New System.Drawing.SizeF(245.1665!, 23.0!)
        Me.cellCustSurname.StylePriority.UseFont = False
        '
        'XrLabel15
        '
        Me.XrLabel15.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(116.6667!, 19.79166!)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.Text = "Customer"
        '
        'XrLabel33
        '
        Me.XrLabel33.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel33.LocationFloat = New DevExpress.Utils.PointFloat(1.041687!, 35.0!)
        Me.XrLabel33.Name = "XrLabel33"
        Me.XrLabel33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel33.SizeF = New System.Drawing.SizeF(115.625!, 19.79166!)
        Me.XrLabel33.StylePriority.UseFont = False
        Me.XrLabel33.Text = "Mobile Phone"
        '
        'cellCustTelnoMobile
        '
        Me.cellCustTelnoMobile.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCustTelnoMobile.LocationFloat = New DevExpress.Utils.PointFloat(116.6667!, 35.0!)
        Me.cellCustTelnoMobile.Name = "cellCustTelnoMobile"
        Me.cellCustTelnoMobile.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCustTelnoMobile.SizeF = New System.Drawing.SizeF(245.1665!, 23.00002!)
        Me.cellCustTelnoMobile.StylePriority.UseFont = False
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 70.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(116.6667!, 19.79166!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "Contact Name"
        '
        'cellCustContactName
        '
        Me.cellCustContactName.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCustContactName.LocationFloat = New DevExpress.Utils.PointFloat(118.75!, 70.0!)
        Me.cellCustContactName.Name = "cellCustContactName"
        Me.cellCustContactName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCustContactName.SizeF = New System.Drawing.SizeF(243.0832!, 22.99998!)
        Me.cellCustContactName.StylePriority.UseFont = False
        '
        'XrLabel18
        '
        Me.XrLabel18.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel18.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 105.0!)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.SizeF = New System.Drawing.SizeF(116.6667!, 19.79166!)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.Text = "Contact Phone"
        '
        'cellCustContactTelno
        '
        Me.cellCustContactTelno.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCustContactTelno.LocationFloat = New DevExpress.Utils.PointFloat(118.75!, 105.0!)
        Me.cellCustContactTelno.Name = "cellCustContactTelno"
        Me.cellCustContactTelno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCustContactTelno.SizeF = New System.Drawing.SizeF(243.0832!, 22.99995!)
        Me.cellCustContactTelno.StylePriority.UseFont = False
        '
        'XrLabel10
        '
        Me.XrLabel10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 140.0!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(116.6667!, 19.79166!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.Text = "Feed"
        '
        'cellFeedtype
        '
        Me.cellFeedtype.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellFeedtype.LocationFloat = New DevExpress.Utils.PointFloat(118.75!, 140.0!)
        Me.cellFeedtype.Name = "cellFeedtype"
        Me.cellFeedtype.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellFeedtype.SizeF = New System.Drawing.SizeF(243.0832!, 23.0!)
        Me.cellFeedtype.StylePriority.UseFont = False
        '
        'XrLabel12
        '
        Me.XrLabel12.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 175.0!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(116.6667!, 19.79166!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.Text = "Feed Times"
        '
        'cellAM
        '
        Me.cellAM.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellAM.LocationFloat = New DevExpress.Utils.PointFloat(118.75!, 175.0!)
        Me.cellAM.Name = "cellAM"
        Me.cellAM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAM.Scripts.OnBeforePrint = "cellAM_BeforePrint"
        Me.cellAM.SizeF = New System.Drawing.SizeF(60.0!, 22.99997!)
        Me.cellAM.StylePriority.UseFont = False
        '
        'cellNoon
        '
        Me.cellNoon.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellNoon.LocationFloat = New DevExpress.Utils.PointFloat(178.7501!, 175.0!)
        Me.cellNoon.Name = "cellNoon"
        Me.cellNoon.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellNoon.Scripts.OnBeforePrint = "cellNoon_BeforePrint"
        Me.cellNoon.SizeF = New System.Drawing.SizeF(60.0!, 22.99997!)
        Me.cellNoon.StylePriority.UseFont = False
        '
        'cellPM
        '
        Me.cellPM.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPM.LocationFloat = New DevExpress.Utils.PointFloat(238.75!, 175.0!)
        Me.cellPM.Name = "cellPM"
        Me.cellPM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPM.Scripts.OnBeforePrint = "cellPM_BeforePrint"
        Me.cellPM.SizeF = New System.Drawing.SizeF(60.0!, 22.99997!)
        Me.cellPM.StylePriority.UseFont = False
        '
        'cellNight
        '
        Me.cellNight.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellNight.LocationFloat = New DevExpress.Utils.PointFloat(298.75!, 175.0!)
        Me.cellNight.Name = "cellNight"
        Me.cellNight.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellNight.Scripts.OnBeforePrint = "cellNight_BeforePrint"
        Me.cellNight.SizeF = New System.Drawing.SizeF(60.0!, 22.99997!)
        Me.cellNight.StylePriority.UseFont = False
        '
        'XrLabel39
        '
        Me.XrLabel39.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel39.LocationFloat = New DevExpress.Utils.PointFloat(1.041687!, 245.0!)
        Me.XrLabel39.Name = "XrLabel39"
        Me.XrLabel39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel39.SizeF = New System.Drawing.SizeF(115.625!, 19.79166!)
        Me.XrLabel39.StylePriority.UseFont = False
        Me.XrLabel39.Text = "Medic. Notes"
        '
        'cellPetMedicNotes
        '
        Me.cellPetMedicNotes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPetMedicNotes.LocationFloat = New DevExpress.Utils.PointFloat(118.75!, 245.0!)
        Me.cellPetMedicNotes.Multiline = True
        Me.cellPetMedicNotes.Name = "cellPetMedicNotes"
        Me.cellPetMedicNotes.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPetMedicNotes.SizeF = New System.Drawing.SizeF(243.0832!, 23.0!)
        Me.cellPetMedicNotes.StylePriority.UseFont = False
        '
        'XrLabel7
        '
        Me.XrLabel7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(1.041687!, 210.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(115.625!, 19.79166!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.Text = "Feed Notes"
        '
        'cellPetFeedNotes
        '
        Me.cellPetFeedNotes.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPetFeedNotes.LocationFloat = New DevExpress.Utils.PointFloat(118.75!, 210.0!)
        Me.cellPetFeedNotes.Multiline = True
        Me.cellPetFeedNotes.Name = "cellPetFeedNotes"
        Me.cellPetFeedNotes.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPetFeedNotes.SizeF = New System.Drawing.SizeF(243.0832!, 23.0!)
        Me.cellPetFeedNotes.StylePriority.UseFont = False
        '
        'start_date
        '
        Me.start_date.Description = "Date"
        Me.start_date.Name = "start_date"
        Me.start_date.Type = GetType(Date)
        '
        'XtraCustomGarnevoRC
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.Margins = New System.Drawing.Printing.Margins(39, 25, 39, 31)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.start_date})
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Scripts.OnAfterPrint = "XtraCustomGarnevoRC_AfterPrint"
        Me.Scripts.OnBeforePrint = "XtraCustomGarnevoRC_BeforePrint"
        Me.Scripts.OnParametersRequestBeforeShow = "XtraCustomGarnevoRC_ParametersRequestBeforeShow"
        Me.Scripts.OnParametersRequestSubmit = "XtraCustomGarnevoRC_ParametersRequestSubmit"
        Me.ScriptsSource = resources.GetString("$this.ScriptsSource")
        Me.Version = "18.1"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents cellPetName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanel2 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents cellWarning As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellBreedDesc As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellPetColour As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellSex As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellInSeason As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellNeutered As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellMicrochip As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel40 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellPetInventory As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellNotes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellCustSurname As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellCustTelnoMobile As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellCustContactName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellCustContactTelno As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellFeedtype As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellAM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellNoon As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellPM As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellNight As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel39 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellPetMedicNotes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellPetFeedNotes As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents start_date As DevExpress.XtraReports.Parameters.Parameter
End Class
End Namespace
