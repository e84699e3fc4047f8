' Declares the editors, buttons, bar menu items, print document and image collection of a
' DevExpress invoice form, plus private form-level fields that keep their values between event
' handlers for each form instance. Because the controls are declared WithEvents, handler methods
' can attach to their events through Handles clauses.
Imports System.IO.File
Imports System.Drawing.Printing
Imports DevExpress.XtraLayout
Imports DevExpress.XtraPrinting
Imports System.ComponentModel
Imports DevExpress.XtraBars
Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmXInvoice
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets any code in the same assembly reach these editors directly, not only this form.
    ''' </summary>
    Friend WithEvents txtInvNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalDue As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPaid As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtVAT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDiscountTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSubTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBkNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnNextInvNo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dtpInvDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents ssSaveBooking As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit

    ''' <summary>
    ''' These bar items are DevExpress bar components, so they do not appear in the form's Controls
    ''' collection.
    ''' </summary>
    Friend WithEvents mnuPreviewCustom As DevExpress.XtraBars.BarListItem
    Friend WithEvents mnuPreviewMSWord As DevExpress.XtraBars.BarListItem
    Friend WithEvents mnuPreviewRTF As DevExpress.XtraBars.BarListItem
    Friend WithEvents mnuPaidInFull As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuPaymentsPaidInFull As DevExpress.XtraBars.BarListItem
    Friend WithEvents BarListItem1 As DevExpress.XtraBars.BarListItem
    Friend WithEvents mnuPaymentsAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPaidInFullQuick As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ssSurcharges As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents popPreview As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents popEmail As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents popPrint As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents PopupPrint As DevExpress.XtraBars.PopupMenu
    Friend WithEvents mnuNotes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popPrint2 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents cmbBkStatusNew As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents mnuPreviewContract As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' Being a constant, this text is fixed at compile time and cannot be reassigned.
    ''' </summary>
    Private Const C_NEW_BOOKING As String = "<New>"
    Dim mnuPressed As BarItemLink
    Dim sMenuAction As String
    ''' <summary>
    ''' In Visual Basic .NET one As clause types every name in the list, so both fields are Integer
    ''' and start at zero.
    ''' </summary>
    Dim iBkNo, iCustNo As Integer
    Dim sOrigInvNo, sStatus As String
    Dim dOrigTotal As Double
    ''' <summary>
    ''' Date is a value type, so these fields hold Date.MinValue until assigned and are never
    ''' Nothing.
    ''' </summary>
    Dim sOrigStartDate, sOrigEndDate As Date
    Dim dAuditTotal As Double
    Dim sAuditStartDate, sAuditEndDate As Date
    ''' <summary>
    ''' Each Double here starts at zero, so any sum that reads one before it is assigned adds
    ''' nothing.
    ''' </summary>
    Dim dServiceVat, dServiceVat2 As Double
    Dim dExtrasVat, dExtrasVat2 As Double
    Dim dDiscVat, dDiscVat2 As Double
    ''' <summary>
    ''' Like every String field here, this starts as Nothing until assigned.
    ''' </summary>
    Dim pAction As String
End Class
End Namespace
