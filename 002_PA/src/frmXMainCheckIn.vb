Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Imports System.Data.OleDb
Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmXMainCheckIn
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents ties any Handles clause in this class to whatever object the field currently
    ''' holds. Assigning a new control moves those handlers to it, and assigning Nothing leaves them
    ''' with nothing to fire on. Friend lets other code in the same assembly reach these fields.
    ''' </summary>
    Friend WithEvents mnuAddBooking As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarCheckItem keeps a checked state that flips on each click, unlike the BarButtonItem
    ''' fields around it.
    ''' </summary>
    Friend WithEvents popPrint2 As DevExpress.XtraBars.BarCheckItem
    ''' <summary>
    ''' The number in a GridColumn field name says nothing about its data. Each column's FieldName
    ''' decides which data it binds to, so renaming a field only means updating the code that refers
    ''' to it.
    ''' </summary>
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item is an editor template that the grid shares across cells. One instance can
    ''' serve every cell of each column it is assigned to, so changing its properties changes all of
    ''' those cells at once.
    ''' </summary>
    Friend WithEvents chkMedic As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    ''' <summary>
    ''' An image combo box item pairs a value with an image index. The index is looked up in
    ''' whatever image list the repository item is given.
    ''' </summary>
    Friend WithEvents editStatusImage As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    ''' <summary>
    ''' ImageCollection stores images by zero-based position. Inserting or reordering images shifts
    ''' which picture every index-based reference shows.
    ''' </summary>
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents editStatus As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents mnuAddProvisional As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAddStandBy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPreviewDailyNotesThis As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' With its default text style, ComboBoxEdit accepts typed text. Its Text can therefore hold a
    ''' value that is not among its items, so code reading it cannot rely on a list match.
    ''' </summary>
    Friend WithEvents cmbSearch As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblSearch As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn46 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn47 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn48 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn49 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn50 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn51 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn52 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn53 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn54 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn55 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn56 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn57 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn58 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn59 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn60 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn61 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn62 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn63 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn64 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn65 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn66 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSearchOptions As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' The tab shows the page's Text property, not this field name.
    ''' </summary>
    Friend WithEvents walking As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridColumn67 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn68 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnCheckInRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents mnuPreviewSoc As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPreviewFacebook As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridColumn69 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn70 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn71 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' This starts as Color.Empty, for which IsEmpty is True. Test IsEmpty rather than comparing
    ''' against a named color to see whether it has been set.
    ''' </summary>
    Dim colBgCheck As Color
    ''' <summary>
    ''' This holds Nothing until a link is assigned. Check it before reading any of its members.
    ''' </summary>
    Dim mnuPressed As DevExpress.XtraBars.BarItemLink
    ''' <summary>
    ''' These String fields start as Nothing, not as "". VB's = operator treats Nothing and "" as
    ''' equal, but calling a member such as Length or Trim on Nothing throws.
    ''' </summary>
    Dim sMenuAction As String
    ''' <summary>
    ''' A class-level Dim makes a field Private. sSearch, sFieldName and sSearchOption can therefore
    ''' be read only by code in this class, though that includes all of its partial declarations.
    ''' </summary>
    Dim sSearch As String
    Dim sFieldName As String
    ''' <summary>
    ''' These are instance fields, so each open instance of this form keeps its own search values,
    ''' and two open forms never see each other's.
    ''' </summary>
    Dim sSearchOption As String

End Class
End Namespace
