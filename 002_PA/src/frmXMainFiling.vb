' Declares part of a DevExpress XtraForm class, marked as designer-owned, and holds only fields.
' The Friend WithEvents fields are the form's controls: bar menu items, grid columns, search
' combos with their labels and option buttons, day and night check boxes, and navigation labels
' and buttons. WithEvents lets methods in other parts of the same partial class bind to their
' events through Handles clauses. The private fields keep state those parts share: a load flag,
' record lists, row colours, the pressed menu link, and search state for nine grids. A last group
' tracks a drag-and-drop gesture over a grid.
Imports PA.PetAdmin.Common
Imports DevExpress.XtraBars
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Native
Imports PA.iCal

Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmXMainFiling
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each BarButtonItem raises ItemClick when chosen; because the field is WithEvents, a handler
    ''' with a Handles clause naming it is attached automatically when the control is assigned to
    ''' the field.
    ''' </summary>
    Friend WithEvents mnuDailyPreviewFeedChart As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDailyPreviewFeedChartExt As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDailyPreviewMedicChart As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn91 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn92 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A BarSubItem is a submenu that holds links to other items, while a BarListItem shows the
    ''' entries of its Strings collection as menu lines and reports which index was picked.
    ''' </summary>
    Friend WithEvents mnuCustomersPreviewAddress As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuCustomersPreviewAddressLabels As DevExpress.XtraBars.BarListItem
    ''' <summary>
    ''' Fully qualified, so the name is bound to the DevExpress print dialog whatever other
    ''' namespaces are imported.
    ''' </summary>
    Friend WithEvents PrintDialog1 As DevExpress.XtraPrinting.Native.PrintDialog
    Friend WithEvents mnuCustomersAddBooking As DevExpress.XtraBars.BarButtonItem

    Friend WithEvents mnuPetsAddBooking As DevExpress.XtraBars.BarButtonItem

    Friend WithEvents mnuRunMap As DevExpress.XtraBars.BarButtonItem

    Friend WithEvents GridColumn93 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn94 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn95 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn96 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mnuBookingsPreviewInv As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuBookingsPreviewAck As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuBookingsPreviewConf As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuBookingsPreviewMSWord As DevExpress.XtraBars.BarListItem
    Friend WithEvents mnuBookingsPreviewRTF As DevExpress.XtraBars.BarListItem
    Friend WithEvents mnuBookingsPreviewCustom As DevExpress.XtraBars.BarListItem
    ''' <summary>
    ''' A BarCheckItem flips its Checked state on every click, so these items hold on or off choices
    ''' rather than running an action; popPrint2 further down is another item of the same kind.
    ''' </summary>
    Friend WithEvents popPreview As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents popEmail As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents popPrint As DevExpress.XtraBars.BarCheckItem
    ''' <summary>
    ''' A PopupMenu is a context menu that shows its item links only when opened at a screen point,
    ''' for example through ShowPopup.
    ''' </summary>
    Friend WithEvents PopupPrint As DevExpress.XtraBars.PopupMenu
    Friend WithEvents GridColumn97 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn98 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn99 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn100 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mnuDailyShowPetList As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuDailyPetList As DevExpress.XtraBars.BarListItem
    Friend WithEvents ssUnknown As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn101 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn102 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn103 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn104 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents popPrint2 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents GridColumn105 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn106 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn107 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn108 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn109 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn110 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn111 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A RepositoryItemMemoEdit is an in-place editor that a grid column can use through its
    ''' ColumnEdit property to show and edit multi-line text.
    ''' </summary>
    Friend WithEvents RepositoryItemMemoEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn112 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mnuCustomersMerge As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblSecurity As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A CheckButton stays pushed or released and exposes Checked; buttons sharing a non-zero
    ''' GroupIndex act as a set where only one is pushed.
    ''' </summary>
    Friend WithEvents btnBookings As DevExpress.XtraEditors.CheckButton
    ''' <summary>
    ''' ImageCollection stores images by index, which buttons and menu items can point to through
    ''' their ImageIndex.
    ''' </summary>
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents btnNoShow As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnCancelled As DevExpress.XtraEditors.CheckButton

    Friend WithEvents btnRightM As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblLeftWeek As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRightDay As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRightWeek As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRightMonth As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblLeftDay As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbDailySpan As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents i28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents i29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents i30 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The nine search combos, the nine labels after them and the nine option buttons further down
    ''' follow one grid order: bookings, customers, pets, invoices, adhocs, payments, vets, address,
    ''' insurers, the same order as the private search fields.
    ''' </summary>
    Friend WithEvents cmbBookingsSearch As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCustomersSearch As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbPetsSearch As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbInvoicesSearch As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbAdhocsSearch As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbPmtsSearch As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbVetsSearch As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbAddrSearch As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbInsurerSearch As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblBookingsSearch As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCustomersSearch As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPetsSearch As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInvoicesSearch As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAdhocsSearch As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPmtsSearch As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblVetsSearch As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAddrSearch As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInsurerSearch As DevExpress.XtraEditors.LabelControl
    Friend WithEvents mnuBookingsPreviewContract As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuInvoicesPreviewContract As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCustomersAnonymous As DevExpress.XtraBars.BarButtonItem

    Friend WithEvents GridColumn118 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn119 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn120 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn121 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn122 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn123 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn124 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn125 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn126 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn127 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn128 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn129 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn130 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn131 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn132 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn133 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn134 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn135 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn136 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn137 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn138 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn139 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn140 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn141 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn142 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn143 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn144 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn145 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn146 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn147 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn148 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn149 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn150 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn151 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn152 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn153 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn154 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn155 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn156 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn157 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn158 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn159 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn160 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn161 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn162 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn163 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn164 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn165 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn166 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn167 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn168 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn169 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn170 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' These button names spell grids in full (Payments, Address, Insurers), whereas the matching
    ''' combos, labels and fields use Pmts, Addr and Insurer, so search for both spellings when
    ''' tracing one grid.
    ''' </summary>
    Friend WithEvents btnSearchBookingsOptions As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSearchCustomersOptions As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSearchPetsOptions As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSearchInvoicesOptions As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSearchAdhocsOptions As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSearchPaymentsOptions As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSearchVetsOptions As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSearchAddressOptions As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSearchInsurersOptions As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' Each is a separate CheckEdit rather than an option group, so the two boxes of a pair can
    ''' both be ticked or both be clear at the same time.
    ''' </summary>
    Friend WithEvents chkBookingsNight As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkBookingsDay As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkInvoicesNight As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkInvoicesDay As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridColumn171 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn172 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Starts as False, as every Boolean field does, until code in the class sets it.
    ''' </summary>
    Private bLoaded As Boolean

    ''' <summary>
    ''' None of these ArrayList fields is created with New, so each is Nothing until assigned, and
    ''' calling Add or Count on one before then throws NullReferenceException; entries come back as
    ''' Object and need a cast to their real type.
    ''' </summary>
    Private arDailyViewRecs As ArrayList
    Private arRecords As ArrayList
    Private arSearch As ArrayList
    Private arDailyClosed As ArrayList
    Private arEmpty As ArrayList

    ''' <summary>
    ''' Declared as String, so using it as a height needs a conversion such as CInt, which throws on
    ''' text that is not a number.
    ''' </summary>
    Private sRunViewRowHeight As String
    ''' <summary>
    ''' The array has no bounds here, so it is Nothing and has no Length until it is assigned or
    ''' sized with ReDim.
    ''' </summary>
    Private pet_keys() As String
    Private addr_labels As ArrayList

    ''' <summary>
    ''' Color is a structure, so these fields start as Color.Empty, whose alpha, red, green and blue
    ''' are all zero, which paints as fully transparent until a real colour is stored.
    ''' </summary>
    Private colFgClosed As Color
    Private colBgClosed As Color
    Private colEvenRow As Color
    Private colOddRow As Color
    Private colGridLines As Color

    'Report/print addition
    Private mnuPressed As BarItemLink
    Private sMenuAction As String

    'bookings grid, store field for current search and option
    Private sBookingsSearch As String
    ''' <summary>
    ''' The bookings fields are declared one per line, while the other grids declare field name and
    ''' search option together on one line; both forms yield plain String fields.
    ''' </summary>
    Private sBookingsFieldName As String
    Private sBookingsSearchOption As String
    Private arBookingsFields As ArrayList
    'customers grid, store field for current search and option
    Private sCustomersSearch As String
    ''' <summary>
    ''' In Visual Basic a single As clause after a comma-separated list applies to every name in it,
    ''' so sCustomersFieldName is a String as well, not an Object; the same holds for each paired
    ''' declaration below.
    ''' </summary>
    Private sCustomersFieldName, sCustomersSearchOption As String
    Private arCustomersFields As ArrayList
    'pets grid, store field for current search and option
    Private sPetsSearch As String
    Private sPetsFieldName, sPetsSearchOption As String
    Private arPetsFields As ArrayList
    'invoices grid, store field for current search and option
    Private sInvoicesSearch As String
    Private sInvoicesFieldName, sInvoicesSearchOption As String
    Private arInvoicesFields As ArrayList
    'adhocs grid, store field for current search and option
    Private sAdhocsSearch As String
    Private sAdhocsFieldName, sAdhocsSearchOption As String
    Private arAdhocsFields As ArrayList
    'payments grid, store field for current search and option
    Private sPmtsSearch As String
    Private sPmtsFieldName, sPmtsSearchOption As String
    Private arPmtsFields As ArrayList
    'vets grid, store field for current search and option
    Private sVetsSearch As String
    Private sVetsFieldName, sVetsSearchOption As String
    Private arVetsFields As ArrayList
    'address grid, store field for current search and option
    Private sAddrSearch As String
    Private sAddrFieldName, sAddrSearchOption As String
    Private arAddrFields As ArrayList
    'insurers grid, store field for current search and option
    Private sInsurerSearch As String
    Private sInsurerFieldName, sInsurerSearchOption As String
    Private arInsurerFields As ArrayList

    Private _Helper As MyCellMergeHelper
    ''' <summary>
    ''' The only Public field here, so code outside the assembly can read it, replace the list, or
    ''' set it to Nothing at any time; anything that reads it must allow for either.
    ''' </summary>
    Public aFilingData As ArrayList


#Region "DRAG DROP"
    Private DragDropKeys As DailyView._keys

    ''' <summary>
    ''' A GridHitInfo, as returned by a grid view's CalcHitInfo, tells which row, column or area
    ''' lies under a point; keeping one from the mouse press lets later mouse moves be compared
    ''' against where the gesture began.
    ''' </summary>
    Private DragDropHitInfo As ViewInfo.GridHitInfo
    ''' <summary>
    ''' One As clause covers both names, so iDeltaX and iDeltaY are both Integer and start at 0.
    ''' </summary>
    Private iDeltaX As Integer, iDeltaY As Integer
    ''' <summary>
    ''' Starts as False until code in the class sets it.
    ''' </summary>
    Private bMouseDown As Boolean
    ''' <summary>
    ''' Point is a structure, so these start at (0, 0); an unset point cannot be told apart from a
    ''' real one at the top-left corner of the control.
    ''' </summary>
    Private dragPoint As Point
    Private pPoint As Point
    Private dropPoint As Point
#End Region

End Class
End Namespace
