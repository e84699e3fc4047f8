' Declares the controls and private state of a DevExpress XtraForm used for system setup. A grid
' with its view sits under a bar manager whose menu bar carries add, modify and remove buttons and
' breed submenus. Grid cell editors handle rate, time and notes values, and tab pages each pair a
' label with a memo editor for report text. A date editor, label and checkbox cover future rates,
' string constants label each setup category, and three fields hold future-rate and threshold-time
' state.
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraExport.Helpers


Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmXSystemSetup
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents on these fields lets Handles clauses in this class bind to the controls' events,
    ''' so renaming a field means renaming every Handles clause that refers to it.
    ''' </summary>
    Friend WithEvents gcWeight As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewWeight As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' In DevExpress, the bar manager owns both bars, and the four dock controls below are the form
    ''' edges where those bars can dock.
    ''' </summary>
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barMenu As DevExpress.XtraBars.Bar
    Friend WithEvents mnuAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuModify As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuRemove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barStatus As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents ssUpdate As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' These bar sub-items and list items hold the breed-related menu entries, so that group can
    ''' open as a submenu instead of adding buttons straight to the bar.
    ''' </summary>
    Friend WithEvents mnuRemoveBreed As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuRemoveBreedSingle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuBreedsFor As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuRemoveBreedAll As DevExpress.XtraBars.BarListItem
    ''' <summary>
    ''' Repository items are in-place editors that grid columns use for editing cells: a text editor
    ''' for rates, a time editor for times and a multi-line memo for notes.
    ''' </summary>
    Friend WithEvents editRate As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents editTime As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
    Friend WithEvents editNotes As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    ''' <summary>
    ''' Each report tab page holds one label and one memo editor, so the report text for that tab is
    ''' edited as free multi-line text.
    ''' </summary>
    Friend WithEvents tabprovinvoice As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtReportProvInv As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tabprovack As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtReportProvAck As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents tabprovconf As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtReportProvConf As DevExpress.XtraEditors.MemoEdit
    ''' <summary>
    ''' The date editor, its label and the checkbox together cover future rates, matching the state
    ''' held in bFutureRates and dFutureDate.
    ''' </summary>
    Friend WithEvents dtpFuture As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblFutureRates As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkFuture As System.Windows.Forms.CheckBox
    Friend WithEvents tabmedication As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtReportMedication As DevExpress.XtraEditors.MemoEdit


    ''' <summary>
    ''' Each constant is the fixed display text for one setup category; changing a value changes
    ''' that label everywhere the constant is used.
    ''' </summary>
    Private Const C_SETUP_ANIMALS As String = "Animals"
    Private Const C_SETUP_BREEDS As String = "Breeds"
    Private Const C_SETUP_CATEGORIES As String = "Categories"
    Private Const C_SETUP_COLLARS As String = "Collars"
    Private Const C_SETUP_COLOURS As String = "Colours"
    Private Const C_SETUP_DAY_CAMP As String = "Day Camp"
    Private Const C_SETUP_EXTRAS As String = "Extras"
    Private Const C_SETUP_FEEDS As String = "Feeds"
    Private Const C_SETUP_GROOMERS As String = "Groomers"
    Private Const C_SETUP_INOCULATIONS As String = "Inoculations"
    Private Const C_SETUP_LABELS As String = "Labels (Single)"
    Private Const C_SETUP_LABELS_SHEET As String = "Labels (Sheet)"
    Private Const C_SETUP_PAYMENT_REFS As String = "Payment Refs."
    ''' <summary>
    ''' Current and future rates are separate categories with distinct labels.
    ''' </summary>
    Private Const C_SETUP_RATES As String = "Rates (Current)"
    Private Const C_SETUP_RATES_FUTURE As String = "Rates (Future)"
    Private Const C_SETUP_RUN_MAP As String = "Run Maps"
    Private Const C_SETUP_RUN_TYPE As String = "Run Type"
    Private Const C_SETUP_RUNS As String = "Runs"
    Private Const C_SETUP_RUN_CLOSED_DATES As String = "Run Closed Dates"

    Private Const C_SETUP_USERS As String = "Users"
    Private Const C_SETUP_SERVICES As String = "Services"
    Private Const C_SETUP_SALES_TAX As String = "Sales Tax"
    Private Const C_SETUP_SOURCE As String = "Source"
    Private Const C_SETUP_TEXT_REPORTS As String = "Text - Letters"
    Private Const C_SETUP_TITLES As String = "Titles"
    Private Const C_SETUP_WEIGHTS As String = "Weights"
    Private Const C_SETUP_RUN_SIZE As String = "Run Size"
    Private Const C_SETUP_PICKUP As String = "Transport Charges"
    Private Const C_SETUP_PICKUP_STATUS As String = "Transport Status"

    Private Const C_SETUP_TRAINING As String = "Training"
    Private Const C_SETUP_EVENT_LOCATIONS As String = "Event Locations"
    Private Const C_SETUP_CLUBS As String = "Clubs"

    Private Const C_SETUP_HYDRO As String = "Hydrotherapy"
    Private Const C_SETUP_WALKING As String = "Walkers"


    Private Const C_SETUP_SMS As String = "SMS Messages"

    Private Const C_SETUP_DAILYNOTES As String = "Daily Notes"
    Private Const C_SETUP_SURCHARGES As String = "Payment Surcharges"

    Private Const C_SETUP_PAYMENT_TYPES As String = "Payment Types"

    Private Const C_SETUP_PET_SCORE_TYPES As String = "Pet Score Types"
    Private Const C_SETUP_PET_SCORE_VALUES As String = "Pet Score Values"
    Private Const C_SETUP_PET_SCORE_RESULTS As String = "Pet Score Results"

    ''' <summary>
    ''' Until assigned, bFutureRates is False and dFutureDate holds the Visual Basic default Date, 1
    ''' January 0001.
    ''' </summary>
    Private bFutureRates As Boolean
    Private dFutureDate As Date

    ''' <summary>
    ''' The threshold time is kept as text, and it is Nothing until assigned.
    ''' </summary>
    Private sOrigThresholdTime As String

End Class
End Namespace
