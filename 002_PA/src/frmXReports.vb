' Declares part of a DevExpress report-management form that the designer builds. It includes
' template menu buttons, grid columns for triggers edited through popup container editors, a
' checked list of booking types, a printer combo column and a legacy check box. Integer constants
' name tab positions and automatic booking, status and payment events. Two ArrayList fields round
' out the state.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Printing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraScheduler.Reporting
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors

Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmXReports
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents mnuTemplateModify As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuTemplateDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popupTriggers As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents listTriggers As DevExpress.XtraEditors.CheckedListBoxControl
    ''' <summary>
    ''' RepositoryItemPopupContainerEdit drops down a PopupContainerControl inside the grid cell.
    ''' Four such editors, one per trigger column, let each column pick its own triggers.
    ''' </summary>
    Friend WithEvents editTrigger As DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit
    Friend WithEvents templatetriggers As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents customtriggers As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editTriggerCustom As DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit
    Friend WithEvents rtftriggers As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editTriggerRTF As DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit
    Friend WithEvents petadmintriggers As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editTriggerPetAdmin As DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents listBkTypes As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pa_printer As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A combo box editor in the pa_printer column cell. Its items are not set in these
    ''' declarations.
    ''' </summary>
    Friend WithEvents editPAPrinter As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    ''' <summary>
    ''' A standard WinForms CheckBox, unlike the DevExpress editors declared around it.
    ''' </summary>
    Friend WithEvents chkLegacy As CheckBox

    ''' <summary>
    ''' Six distinct consecutive values from 0 to 5. Any index compared against them picks at most
    ''' one tab case.
    ''' </summary>
    Private Const TAB_BUILTIN As Integer = 0
    Private Const TAB_RTF As Integer = 1
    Private Const TAB_MSWORD As Integer = 2
    Private Const TAB_CUSTOM As Integer = 3
    Private Const TAB_TEMPLATE As Integer = 4
    Private Const TAB_TRANSLATIONS As Integer = 5

    ''' <summary>
    ''' Nine distinct values from 0 to 8. Booking add and modify each have a provisional variant
    ''' next to them.
    ''' </summary>
    Private Const AUTO_BOOKING_ADDED As Integer = 0
    Private Const AUTO_BOOKING_ADDED_PROVISIONAL As Integer = 1
    Private Const AUTO_BOOKING_MODIFIED As Integer = 2
    Private Const AUTO_BOOKING_MODIFIED_PROVISIONAL As Integer = 3
    Private Const AUTO_STATUS_CONFIRMED As Integer = 4
    Private Const AUTO_STATUS_CANCELLED As Integer = 5
    Private Const AUTO_PAYMENT_ADDED As Integer = 6
    Private Const AUTO_PAYMENT_MODIFIED As Integer = 7
    Private Const AUTO_PAID_IN_FULL As Integer = 8

    ''' <summary>
    ''' Untyped ArrayList fields hold Object items, so values read from them need a cast.
    ''' </summary>
    Private aRepNo As System.Collections.ArrayList
    Private aRepName As System.Collections.ArrayList
End Class
End Namespace
