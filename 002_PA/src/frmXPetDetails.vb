' Declares fields for a partial DevExpress XtraForm class marked as designer-generated: numbered
' sets of custom date, check, label and text editors, plus private integer, array, string, double
' and Boolean state. No field is initialised here, so each starts at its type's default value
' until the class's other members assign it.
Namespace PA
''' <summary>
''' Pet details form - contains all details 'per pet'
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmXPetDetails
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Designer-style component container, left as Nothing by this declaration.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Because these fields are WithEvents, assigning a different control to one moves any
    ''' Handles-clause event handlers from the old control to the new one. The date editors shown
    ''' are 1 and 3 to 9, while the check, label and text editors run 1 to 9.
    ''' </summary>
    Friend WithEvents dtpCustom3 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpCustom4 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpCustom5 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpCustom6 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpCustom7 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtpCustom8 As DevExpress.XtraEditors.DateEdit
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
    Friend WithEvents LabelControl38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCustom3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCustom3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCustom2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCustom2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCustom1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCustom1 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' These Integer fields hold 0 until assigned, so a zero value may mean the field was never
    ''' set.
    ''' </summary>
    Private iPetNo As Integer
    Private iCustNo As Integer
    Private iSpecNo As Integer
    Private iBreedNo As Integer
    Private iVetNo As Integer
    Private iPinsNo As Integer
    Private iOnlinePet As Integer
    Private iNewOwnerCustNo As Integer
    ''' <summary>
    ''' Both arrays are Nothing until allocated, so indexing them or reading their Length before
    ''' assignment throws a NullReferenceException.
    ''' </summary>
    Private aScoreValueKeys() As Integer
    Private aScoreValues() As Integer
    ''' <summary>
    ''' String fields start as Nothing, so calling instance methods on them before assignment throws
    ''' a NullReferenceException.
    ''' </summary>
    Private sOrigPetName As String
    ''' <summary>
    ''' This Double starts at 0.0.
    ''' </summary>
    Private lOrigWeight As Double
    Private sOrigDeceased As String
    Private sOrigIsolate As String
    Private sInocFlag As String
    ''' <summary>
    ''' These Boolean flags start as False.
    ''' </summary>
    Private bLoaded As Boolean
    Private pAction As String
    Private bDOBIgnore As Boolean
End Class
End Namespace
