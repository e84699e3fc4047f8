' Declares, as one partial part of a DevExpress XtraForm, the designer-generated grid columns,
' search-options button and tab page, plus private form-level state holding a color, a pressed
' menu link and search-related strings.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Localization
Imports DevExpress.XtraScheduler.Native
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.LookAndFeel
Imports System.math
Imports System.io

Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmXMainCheckOut
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets handlers in this assembly bind to each column through a Handles
    ''' clause; assigning a new instance to a field detaches those handlers from the old one.
    ''' </summary>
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
    Friend WithEvents btnSearchOptions As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents walking As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridColumn63 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Class-level Dim fields are Private; the Color starts as Color.Empty and each String starts
    ''' as Nothing until assigned, so any reader must allow for those defaults.
    ''' </summary>
    Dim colBgCheck As Color
    ''' <summary>
    ''' A BarItemLink identifies one placement of a bar item, so two links to the same item stay
    ''' distinguishable here.
    ''' </summary>
    Dim mnuPressed As BarItemLink
    Dim sMenuAction As String
    Dim sSearch As String
    Dim sFieldName As String
    Dim sSearchOption As String

End Class
End Namespace
