' Declares the designer-managed part of a DevExpress XtraForm: a banded grid view with one band of
' columns for transport date and time, address, phone, contact, pet, species, breed and notes,
' beside the record numbers, plus the form's private state. WithEvents fields let handlers attach
' to these controls with Handles clauses.
Imports System.Data.OleDb
Imports DevExpress.XtraExport.Helpers
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraScheduler
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports System.Security.Cryptography

Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmXMainToDo
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents viewPickup As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents transport_date As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents transport_time As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents address As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents phone As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents contact As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents pet_name As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents spec_desc As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents breed_desc As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents bk_no As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents transport_notes As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents pet_no As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents cust_no As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents pickup As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents popPrint2 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents chkShow As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents tt As DevExpress.Utils.ToolTipController
    Friend WithEvents PictureEdit3 As DevExpress.XtraEditors.PictureEdit
    ''' <summary>
    ''' A RepositoryItemMemoExEdit edits multi-line text in a drop-down memo instead of inline,
    ''' which suits long notes in a grid cell.
    ''' </summary>
    Friend WithEvents editNotes As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents keepThisForRowSizing As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit

#Region "Initialization and Loading of Form"

    ''' <summary>
    ''' A Boolean field starts as False, so code that checks it sees the form as not loaded until it
    ''' is set.
    ''' </summary>
    Private bLoaded As Boolean

    ''' <summary>
    ''' ArrayList stores untyped Object items, so each element must be cast when read.
    ''' </summary>
    Private arPickup As ArrayList
    Private arServiceColours As ArrayList
    Private mnuPressed As BarItemLink
    Private sMenuAction As String

    ''' <summary>
    ''' Both start at 0 until they are assigned.
    ''' </summary>
    Private iPickupSrvNo As Integer
    Private iDropoffSrvNo As Integer

#End Region

#Region "Me Dimensions"

    ''' <summary>
    ''' Eight consecutive values from 0 to 7, one per service field, usable as zero-based positions;
    ''' a new field would take 8 without reusing a value.
    ''' </summary>
    Private Const C_SERVICES_SERVICE As Integer = 0
    Private Const C_SERVICES_PET As Integer = 1
    Private Const C_SERVICES_CUSTOMER As Integer = 2
    Private Const C_SERVICES_RUN As Integer = 3
    Private Const C_SERVICES_NOTES As Integer = 4
    Private Const C_SERVICES_bk_no As Integer = 5
    Private Const C_SERVICES_srv_no As Integer = 6
    Private Const C_SERVICES_pet_no As Integer = 7

#End Region

#Region "Class Variables"

    ''' <summary>
    ''' With OleDb, the adapter's Fill loads query rows into the DataSet and its Update writes
    ''' changed rows back.
    ''' </summary>
    Private dataSetTask As DataSet
    Private adapterTask As OleDbDataAdapter
    Private bIgnoreServices As Boolean

#End Region

End Class
End Namespace
