' Partial designer half of a DevExpress XtraForm. It declares the menu-bar items for setting,
' clearing and annotating pickups and dropoffs, along with the form's working state fields. The
' constructor builds the controls through InitializeComponent. The Dispose override releases the
' designer's component container before the base form cleans up.
Imports System.Drawing.SystemIcons

Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraScheduler

Imports PA
Imports DevExpress.XtraNavBar

Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmXService
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)

        ' The components are released only on an explicit Dispose, not from the finalizer, and
        ' only if a container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on every path, so the base form always frees its own resources.
        MyBase.Dispose(disposing)
    End Sub

    'REQUIRED BY THE WINDOWS FORM DESIGNER
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods marked with Handles on these fields receive the items' events.
    ''' </summary>
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuDropoffSetLast As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDropoffSetAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem3 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuDropoffClearLast As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuDropoffClearAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPickupMain As DevExpress.XtraBars.BarSubItem
    Friend WithEvents cmbPickup As DevExpress.XtraBars.BarEditItem
    Friend WithEvents pickup As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents BarSubItem5 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuPickupSetFirst As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPickupSetAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem6 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuPickupClearFirst As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPickupClearAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents mnuPickupNotes As DevExpress.XtraBars.BarEditItem
    Friend WithEvents mnuDropoffNotes As DevExpress.XtraBars.BarEditItem
    Friend WithEvents pickupNotes As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents dropoffNotes As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit

    ''' <summary>
    ''' Both flags start False for each new form instance.
    ''' </summary>
    Dim bServiceSortChanged As Boolean = False
    Dim bLoaded As Boolean = False
    ''' <summary>
    ''' The list is created empty with the form, so it is not Nothing before first use.
    ''' </summary>
    Dim aServ As New ArrayList

    ''' <summary>
    ''' Starts at -1, which lies outside the range of zero-based indexes.
    ''' </summary>
    Dim iLastPet As Integer = -1

    Dim bSilent As Boolean
    Dim sNotesService As String
    ''' <summary>
    ''' These arrays stay Nothing until they are assigned.
    ''' </summary>
    Dim avarDates() As Date
    Dim avarPeak() As String
    Dim aPets() As common.tPet
    Dim aTraining As New ArrayList
    Dim pAction As String

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
End Namespace
