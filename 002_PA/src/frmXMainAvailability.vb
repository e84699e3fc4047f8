' Declares, as one part of a partial form class deriving from XtraForm, the controls the form
' holds and a set of private state fields. The controls are Friend WithEvents fields, so any
' Handles clause in the class binds to their events, and that binding follows whichever instance
' is assigned to the field. The state fields have no initializers, so each starts at its type's
' default: Nothing for references and arrays, False for Booleans, zero for Integers and
' Color.Empty for Colors. No instance is created here; every field stays at its default until
' something assigns it.
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Services
Imports DevExpress.XtraScheduler.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraScheduler.UI
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls

Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmXMainAvailability
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets code anywhere in the same assembly reach these controls, not only this form.
    ''' </summary>
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbFor As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents colPetsHere As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLeaving As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFreeRunsDay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRunsUsedDay As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnallocPets As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRunsUsedNight As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFreeRunsNight As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPetsHereNight As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents popupAddBooking As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popupAddProvisional As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popupAddStandBy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents sfNavBoard As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnAddBookingBoard As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents dateNavBoard As DevExpress.XtraScheduler.DateNavigator
    Friend WithEvents sfOthers As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' This is a repository item, an editor definition that grid columns or bar items can share,
    ''' rather than a control placed on the form.
    ''' </summary>
    Friend WithEvents editOthers As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnAddBooking As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents cmbGroup As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents DateNavigator1 As DevExpress.XtraScheduler.DateNavigator
    Friend WithEvents lblShowHide As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnAllocations As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkPets As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents popupAvailabilityEdit As DevExpress.XtraEditors.PopupContainerEdit
    Friend WithEvents pucBoarding As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents clbRunSize As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents clbRunType As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents clbAnimal As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents SimpleLabelItem1 As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents SimpleLabelItem2 As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents SimpleLabelItem3 As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblRunType As System.Windows.Forms.Label
    Friend WithEvents walking As DevExpress.XtraTab.XtraTabPage

#Region ":: Global Variables"

    ''' <summary>
    ''' A class-level Dim is Private, so boardNav is visible only inside this class, and it is
    ''' Nothing until an instance is assigned.
    ''' </summary>
    Dim boardNav As MyDateNavigator
    ''' <summary>
    ''' Starts False, because Boolean fields default to False.
    ''' </summary>
    Dim bLoaded As Boolean

    'Initial Header variables

    Dim sAnimalList As String
    ''' <summary>
    ''' These strings start as Nothing, not as an empty string; the &amp; operator treats Nothing as
    ''' empty, but calling a member such as Length on it throws.
    ''' </summary>
    Dim sRunTypeList As String
    Dim sRunSizeList As String
    Dim arAvail As ArrayList
    ''' <summary>
    ''' One Dim declares both lists; each has its own As ArrayList clause, and both start as
    ''' Nothing.
    ''' </summary>
    Dim arOthers As ArrayList, arDayCamp As ArrayList
    'period availability arraylists
    Dim arAvail1w As ArrayList
    ''' <summary>
    ''' Each of these is a separate, untyped ArrayList, so items come back as Object and need a cast
    ''' when read.
    ''' </summary>
    Dim arAvail2w As ArrayList
    Dim arAvail3w As ArrayList
    Dim arAvail4w As ArrayList
    Dim arAvail1m As ArrayList
    Dim arAvail2m As ArrayList
    Dim arAvail3m As ArrayList
    Dim arAvail4m As ArrayList
    Dim arAvail5m As ArrayList
    Dim arAvail6m As ArrayList
    Dim arAvail7m As ArrayList
    Dim arAvail8m As ArrayList
    Dim arAvail9m As ArrayList
    Dim arAvail10m As ArrayList
    Dim arAvail11m As ArrayList
    Dim arAvail1y As ArrayList
    ''' <summary>
    ''' Color is a structure, so these default to Color.Empty rather than Nothing; IsEmpty tells an
    ''' unset colour apart from one that has been assigned.
    ''' </summary>
    Dim colBgHCEFree As Color
    Dim colBgHCEOccStart As Color
    Dim colBgHCEOccEnd As Color

    ''' <summary>
    ''' Both start at zero until assigned.
    ''' </summary>
    Dim iHeight As Integer
    Dim iWidth As Integer
    ''' <summary>
    ''' Declared without a size, the array is Nothing and must be created before any element is
    ''' used; for example, ReDim arProgress(3) gives four slots, indexes 0 to 3, each Nothing.
    ''' </summary>
    Private arProgress() As RepositoryItemProgressBar

    ''' <summary>
    ''' Starts False, like the other Boolean field.
    ''' </summary>
    Private bAddAppointment As Boolean

#End Region

End Class
End Namespace
