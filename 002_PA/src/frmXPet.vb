' Declares the controls and per-instance state of a DevExpress XtraForm named frmXPet. Its
' controls are a pets grid with typed in-place editors, a bar manager carrying a menu bar and a
' status bar, back, next and cancel buttons, two popup containers that grid editors can open, and
' nine numbered label, text, check and date sets. Each control field is Friend and WithEvents, so
' methods of the class can bind to its events with Handles clauses. The private fields at the end
' start at their type defaults: False for the Booleans and Nothing for the strings and the array.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Reporting
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Repository

Namespace PA
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmXPet
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents grpBkType As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' BarManager1 owns the bars and their items. The four barDockControl fields are the form edges
    ''' it can dock bars to, and the standalone dock controls let a bar sit inside a container
    ''' instead of at an edge.
    ''' </summary>
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents StandaloneBarDockControl1 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents StandaloneBarDockControl2 As DevExpress.XtraBars.StandaloneBarDockControl
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNext As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBack As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' barMenu and barStatus are two separate bars, each of which can carry its own items.
    ''' </summary>
    Friend WithEvents barMenu As DevExpress.XtraBars.Bar
    ''' <summary>
    ''' A BarButtonItem raises ItemClick when pressed, so the mnu items are the clickable commands.
    ''' </summary>
    Friend WithEvents mnuAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuModify As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuRemove As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barStatus As DevExpress.XtraBars.Bar
    ''' <summary>
    ''' gcPets is the grid control, and viewPets is the GridView that lays out its rows. The number
    ''' in a GridColumn's name gives no display order, because a column's position comes from its
    ''' VisibleIndex.
    ''' </summary>
    Friend WithEvents gcPets As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewPets As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Repository items are editor templates. A column whose ColumnEdit is set to one of them draws
    ''' and edits its cells with that editor, and one item can serve several columns.
    ''' </summary>
    Friend WithEvents editCheckBookIn As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editDate As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editTime As DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents editCheckYes As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A BarStaticItem only shows text and raises no edit, so ssRows, ssExpire and ssWillExpire are
    ''' display-only.
    ''' </summary>
    Friend WithEvents ssRows As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents ssExpire As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents ssWillExpire As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents lblWarning As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mnuNotes As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A RepositoryItemPopupContainerEdit shows the PopupContainerControl set in its PopupControl
    ''' property as its dropdown. That is how a single grid cell can open a panel holding several
    ''' controls, such as a memo and a check box.
    ''' </summary>
    Friend WithEvents popupMedic As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents editMedic As DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit
    Friend WithEvents txtMedicNotes As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents chkMedic As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents editCheckMedic As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    ''' <summary>
    ''' The custom controls come in nine sets that share a numeric suffix. Any code that pairs, for
    ''' example, chkCustom4 with txtCustom4 and dtpCustom4 depends on those suffixes staying
    ''' matched. Declaration order, as with dtpCustom1 coming after dtpCustom9, has no effect on
    ''' layout or tab order, which come from each control's own properties.
    ''' </summary>
    Friend WithEvents panelCustom As DevExpress.XtraEditors.PanelControl
    Friend WithEvents dtpCustom2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpCustom3 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpCustom4 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpCustom5 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpCustom6 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpCustom7 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpCustom8 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpCustom9 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpCustom1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents chkCustom9 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustom8 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustom7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustom6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustom5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustom4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustom3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustom2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustom1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblCustom9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCustom9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCustom8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCustom8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCustom7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCustom7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCustom6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCustom6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCustom5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCustom5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCustom4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCustom4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCustom3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCustom3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCustom2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCustom2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCustom1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCustom1 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' A SplitContainerControl divides its area into two panels separated by a movable splitter.
    ''' </summary>
    Friend WithEvents splitPanel As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents mnuCustom As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' popupTime is a second popup container, and editSlot is a second popup container edit that
    ''' can show such a panel as its dropdown.
    ''' </summary>
    Friend WithEvents popupTime As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents dteTime As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents btnSlot As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents editSlot As DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit

    ''' <summary>
    ''' Dim at class scope makes these fields Private, so only frmXPet's own members can read or set
    ''' them. None has an initializer, so bIgnoreChange, bLoaded and bModified all start as False.
    ''' </summary>
    Dim bIgnoreChange As Boolean
    ''' <summary>
    ''' aPets starts as Nothing, not as an empty array, so taking its Length or UBound before it is
    ''' assigned throws. Test it with IsNot Nothing first.
    ''' </summary>
    Dim aPets() As common.tPet
    ''' <summary>
    ''' One Private modifier covers all five strings, and each one stays Nothing until it is
    ''' assigned.
    ''' </summary>
    Private sTrainingTime, sTrainingDay, sTrainingCourse, sTrainingStartDate, sWarning As String
    Dim bLoaded As Boolean
    ''' <summary>
    ''' pAction is a String, so it accepts any text. A comparison against it succeeds only when it
    ''' uses exactly the text that was stored.
    ''' </summary>
    Dim pAction As String
    Dim bModified As Boolean

End Class
End Namespace
