Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmXBooking
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each Friend WithEvents field can be used by any code in the same assembly, and a method in
    ''' this partial class can handle its events through a Handles clause that names the field; if
    ''' the field is given a new object, WithEvents moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A CheckedListBoxControl lets several items be checked at once, while each ComboBoxEdit field
    ''' below holds one current value.
    ''' </summary>
    Friend WithEvents lstClub As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents cmbClubs As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' The Text of a TextEdit is always a String, so code that wants a number or a date from these
    ''' three edits has to convert it and must handle an empty string.
    ''' </summary>
    Friend WithEvents txtEventAvailable As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEventDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEventPlaces As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbEvents As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A PanelControl is a container, so any controls placed on it are hidden or disabled along
    ''' with the panel.
    ''' </summary>
    Friend WithEvents sfPickup As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' The checked state of a CheckEdit is kept separately from each combo box, so code that reads
    ''' the combos has to check these boxes on its own.
    ''' </summary>
    Friend WithEvents chkDropoff As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPickup As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmbPickup As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbDropoff As DevExpress.XtraEditors.ComboBoxEdit
    ''' <summary>
    ''' The FileName of an OpenFileDialog has a value only after ShowDialog returns DialogResult.OK;
    ''' if the user cancels, it should not be read.
    ''' </summary>
    Friend WithEvents dlgFind As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' Repository items are shared editor settings that grid columns point to, so changing one
    ''' changes every column that uses it.
    ''' </summary>
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    ''' <summary>
    ''' The number in a GridColumn's name does not say which data it shows; that is set by the
    ''' column's FieldName and position, so look there before changing a column.
    ''' </summary>
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    ''' <summary>
    ''' The two RepositoryItemTextEdit fields are separate objects, so a setting changed on one
    ''' affects only the columns that point to that one.
    ''' </summary>
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents cmbRecent As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblSearch As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbSearch As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The EditValue of a RadioGroup is the value of the item that is selected, and its
    ''' SelectedIndex is -1 when no item is selected.
    ''' </summary>
    Friend WithEvents rfDayAndNight As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' These SimpleButtons do nothing on their own; what they do comes only from Click handlers
    ''' wired to these fields.
    ''' </summary>
    Friend WithEvents btnEndSlot As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnStartSlot As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSearchOptions As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tabwalking As DevExpress.XtraTab.XtraTabPage

    ''' <summary>
    ''' Integer fields start at 0, so a 0 here cannot be told apart from a value that was never set.
    ''' </summary>
    Dim lPickupNo As Integer
    ''' <summary>
    ''' This String is Nothing until assigned; VB's = "" and Len treat Nothing as empty, but .NET
    ''' methods called on it raise NullReferenceException.
    ''' </summary>
    Dim sWarning As String
    ''' <summary>
    ''' A Dim at class level makes a Private field, so only this class can see iDays; it starts at 0
    ''' like lPickupNo.
    ''' </summary>
    Dim iDays As Integer
    ''' <summary>
    ''' iSavedTabIndex also starts at 0, which is also the index of the first item in any zero-based
    ''' list.
    ''' </summary>
    Dim iSavedTabIndex As Integer

    ''' <summary>
    ''' Same rule as above: Nothing until assigned, which compares equal to "" with VB's = operator.
    ''' </summary>
    Dim pAction As String
    ''' <summary>
    ''' sSearch, sFieldName and sSearchOption follow the same Nothing-until-assigned rule as
    ''' sWarning.
    ''' </summary>
    Dim sSearch As String
    Dim sFieldName As String
    Dim sSearchOption As String

End Class
End Namespace
