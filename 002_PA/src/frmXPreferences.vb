Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports DevExpress.XtraReports.UI
Imports System.Net.Mail

Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmXPreferences
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Holds non-visual components so they can be disposed along with the form. It stays Nothing
    ''' until it is created, so check it before calling Dispose on it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents, so VB wraps the field in a property. Assigning a control attaches each
    ''' method of this class whose Handles clause names the field. Assigning another control or
    ''' Nothing first detaches those handlers from the old one. The same holds for every WithEvents
    ''' field below, and Friend access lets any code in the same assembly read or replace these
    ''' controls.
    ''' </summary>
    Friend WithEvents chkTask8 As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' Task controls come in numbered pairs, txtTaskN beside chkTaskN, here for numbers 2 to 7. No
    ''' array links a box to its check, so code that handles the set must name each pair and keep
    ''' the numbers matched when one is added or renamed.
    ''' </summary>
    Friend WithEvents txtTask7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkTask7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtTask6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkTask6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtTask5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkTask5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtTask4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkTask4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtTask3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkTask3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtTask2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkTask2 As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' TextEdit9, TextEdit2 and TextEdit1 carry generic numbered names, and their numbers imply no
    ''' relation to the task numbers or to any other numbered field.
    ''' </summary>
    Friend WithEvents TextEdit9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTaskDropoff As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A ColorEdit keeps its value as a System.Drawing.Color in its Color property. Storing the
    ''' choice anywhere else needs a conversion, for example to an integer with ToArgb and back with
    ''' Color.FromArgb.
    ''' </summary>
    Friend WithEvents colTaskDropoff As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTaskPickup As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colTaskPickup As DevExpress.XtraEditors.ColorEdit
    ''' <summary>
    ''' A GroupControl is a captioned container. Its child controls follow it when it is hidden or
    ''' disabled, so setting its Enabled to False greys out everything placed inside it.
    ''' </summary>
    Friend WithEvents sfCustom As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkDebug As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl133 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl132 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkPostcodeCounty As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' Unless text editing is turned off in its properties, a ComboBoxEdit lets the user type text
    ''' that matches no item. Its Text can then hold a value no item has, and SelectedIndex is -1
    ''' both in that case and when nothing is chosen.
    ''' </summary>
    Friend WithEvents cmbAdjustCancelled As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chkThresholdCharge As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkThresholdAlloc As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkAdjust As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblClosed As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl134 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colBgClosed As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents colFgClosed As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents sfIcons As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl125 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl131 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Each ImageComboBoxEdit item carries a description, a value and an ImageIndex. The editor's
    ''' EditValue is the selected item's value, which need not equal its ImageIndex, so code must
    ''' read back whichever of the two it stored.
    ''' </summary>
    Friend WithEvents cmbBookingIcon As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents LabelControl135 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Images in an ImageCollection are addressed by position. Removing or inserting an image
    ''' shifts the index of every image after it, which changes the icon shown by any combo item
    ''' that stores an index.
    ''' </summary>
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    ''' <summary>
    ''' cmbStandByIcon and cmbProvisionalIcon are the same editor type as cmbBookingIcon, so the
    ''' difference between an item's value and its image index applies to all three.
    ''' </summary>
    Friend WithEvents cmbStandByIcon As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents cmbProvisionalIcon As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents chkAllocRuns As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cmbRollover As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl126 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl137 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkFTP As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtFTPPC As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' Pages of an XtraTabControl are indexed from 0 in the order of its TabPages collection, which
    ''' declaration order here does not set. tabFTP, tabWebPages and tabPayments are reached by
    ''' field name whatever their position.
    ''' </summary>
    Friend WithEvents tabOnline As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabFTP As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabWebPages As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabPayments As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtWebCancel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl144 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtWebSuccess As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl142 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtWebCSS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl138 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl140 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl117 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' The amount is held as text in a TextEdit. Any numeric reading of it has to cope with an
    ''' empty box or text that is not a number.
    ''' </summary>
    Friend WithEvents txtOnlineAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl139 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl123 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbOnlineCalc As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbOnlinePayment As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl143 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbOnlineMode As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl141 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colBgHCEFree As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents LabelControl186 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl187 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colBgHCEOccStart As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents cmbRunType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbAvailCheck As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl185 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl188 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl189 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbCustEmail As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl190 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Its text is free-form. If it is handed to System.Net.Mail.MailAddress, an empty value raises
    ''' ArgumentException there and a malformed one raises FormatException.
    ''' </summary>
    Friend WithEvents txtEmailCopy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCancelPercent2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCancelPercent2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCancelFee2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCancelPercent1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCancelPercent1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCancelFee1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl51 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkTLS12 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkTLS11 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' Each weekday has its own arriving and leaving TimeEdit, seven pairs in all. Code that walks
    ''' the week has to name each pair, because no collection ties them together.
    ''' </summary>
    Friend WithEvents txtArrivingMon As DevExpress.XtraEditors.TimeEdit
    ''' <summary>
    ''' A TimeEdit holds a time of day inside a DateTime whose date part carries no meaning.
    ''' Comparing two of these by TimeOfDay keeps a stray date from skewing the result, so 09:00 and
    ''' 17:30 differ by 8 hours 30 minutes.
    ''' </summary>
    Friend WithEvents txtLeavingMon As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl53 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl65 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl201 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Sunday to Tuesday are declared after Monday in reverse order, but declaration order has no
    ''' effect. A date's DayOfWeek runs from Sunday = 0 to Saturday = 6, so mapping a date to its
    ''' pair puts Monday's fields at 1 and Sunday's at 0.
    ''' </summary>
    Friend WithEvents txtArrivingSun As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl202 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLeavingSun As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl199 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtArrivingSat As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl200 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLeavingSat As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl197 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtArrivingFri As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl198 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLeavingFri As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl195 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtArrivingThu As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl196 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLeavingThu As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl193 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtArrivingWed As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl194 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLeavingWed As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl191 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtArrivingTue As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl192 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLeavingTue As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents chkAddExtra As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' cmbAdjustNoshow and chkAdjustNoshow are two independent controls. The combo follows the
    ''' free-text and SelectedIndex rule noted at cmbAdjustCancelled.
    ''' </summary>
    Friend WithEvents cmbAdjustNoshow As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chkAdjustNoshow As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' The tab pages customer, pet and booking have lower-case field names. Because VB is
    ''' case-insensitive, Customer or PET resolves to them, and a local variable named customer
    ''' inside a method of this class hides the field within that method.
    ''' </summary>
    Friend WithEvents XtraTabControl2 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents customer As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents pet As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' Custom slots are numbered 1 to 9 in three sets: plain, Pet and Bk. Each slot has a cmb, txt
    ''' and chk control with the same number, which makes 27 slots and 81 controls. No collection
    ''' groups them, so a change to one slot's behaviour has to be repeated for each number in each
    ''' set.
    ''' </summary>
    Friend WithEvents cmbCustom2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCustom3 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCustom4 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCustom5 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCustom6 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCustom7 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCustom8 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCustom9 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCustom1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtCustom9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCustom8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCustom7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkCustom8 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustom7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustom9 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtCustom6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCustom5 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' VB identifiers ignore case, so a reference to txtCustom4 resolves to this field. A second
    ''' field differing only in case could not be declared.
    ''' </summary>
    Friend WithEvents txtcustom4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkCustom5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustom4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustom6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl130 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl127 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl80 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCustom3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCustom2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCustom1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkCustom2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustom1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustom3 As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' Fields with Pet in the name make up the second set of nine. Changing the handling of one set
    ''' leaves the other two sets as they were unless each is edited the same way.
    ''' </summary>
    Friend WithEvents cmbCustomPet2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCustomPet3 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCustomPet4 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCustomPet5 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCustomPet6 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCustomPet7 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCustomPet8 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCustomPet9 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCustomPet1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtCustomPet9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCustomPet8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCustomPet7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkCustomPet8 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustomPet7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustomPet9 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtCustomPet6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCustomPet5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCustomPet4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkCustomPet5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustomPet4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustomPet6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl39 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl50 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl171 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCustomPet3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCustomPet2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCustomPet1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkCustomPet2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustomPet1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustomPet3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents booking As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' Bk is the third set, built the same way, with cmbCustomBk, txtCustomBk and chkCustomBk for
    ''' each number from 1 to 9.
    ''' </summary>
    Friend WithEvents cmbCustomBk2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCustomBk3 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCustomBk4 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCustomBk5 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCustomBk6 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCustomBk7 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCustomBk8 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCustomBk9 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbCustomBk1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtCustomBk9 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCustomBk8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCustomBk7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkCustomBk8 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustomBk7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustomBk9 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtCustomBk6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCustomBk5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCustomBk4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkCustomBk5 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustomBk4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustomBk6 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl203 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl204 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl205 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCustomBk3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCustomBk2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCustomBk1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkCustomBk2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustomBk1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkCustomBk3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl206 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkSMSAutoSend As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtSMSAutoSendPC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkShowBalance As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkReportIcons As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' chkW1 to chkW4 are four independent CheckEdits declared out of numeric order. Declaration
    ''' order affects neither behaviour nor keyboard order, which comes from each control's
    ''' TabIndex.
    ''' </summary>
    Friend WithEvents chkW2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkW3 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkW4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkW1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblWalking As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' dteWalkStart and dteWalkEnd are two separate editors, and neither limits the other, so an
    ''' end earlier than the start can be entered. For 18:00 to 07:00, plain subtraction gives minus
    ''' 11 hours, while treating the range as wrapping past midnight gives 13 hours.
    ''' </summary>
    Friend WithEvents dteWalkStart As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents dteWalkEnd As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl207 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblWalk As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl209 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colFgWalking As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents colBgWalking As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents chkReportTimes As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl208 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDropoffTime As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents txtPickupTime As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents LabelControl210 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkReverse As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl211 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkOnlineCheckIn As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl212 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkPassive As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents sfRates As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl213 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRate2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl216 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Rates are typed as text. Decimal.TryParse returns False for an empty box and leaves 0 in its
    ''' output, and it reads the decimal separator by the current culture, so the same text can
    ''' parse differently on machines with different regional settings.
    ''' </summary>
    Friend WithEvents txtRate1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblRate1 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Both lists start as Nothing and must be created before the first Add. ArrayList stores
    ''' Object, so every item read back needs a cast or conversion to its real type.
    ''' </summary>
    Private arReports As ArrayList
    ''' <summary>
    ''' Unlike arReports, this list is created with New when the form instance is constructed, so
    ''' Add can be called on it at once. It stays empty until items are added.
    ''' </summary>
    Private arFuncKeys As New ArrayList

    ''' <summary>
    ''' Unassigned strings start as Nothing. VB's = operator treats Nothing and "" as equal, but
    ''' String.Equals does not, so the choice of comparison decides whether a field that was never
    ''' set counts as changed.
    ''' </summary>
    Private sOrigOnlinePC As String
    ''' <summary>
    ''' These stored originals are Private, unlike the Friend controls above, so only code in
    ''' frmXPreferences can read or set them.
    ''' </summary>
    Private sOrigSMSAutoSendPC As String

    ''' <summary>
    ''' These strings also start as Nothing until they are assigned. The same Nothing versus "" rule
    ''' applies when comparing them with the current text of a password box.
    ''' </summary>
    Private sOrigPassword As String
    Private sOrigDBPassword As String

    ''' <summary>
    ''' This starts at 0, the first tab, until it is assigned. The two strings below it stay Nothing
    ''' until assigned, so a lookup by skin or style name needs a guard for Nothing.
    ''' </summary>
    Private iDefaultTab As Integer
    ''' <summary>
    ''' VB's = compares strings according to Option Compare, which is Binary unless set otherwise.
    ''' Under Binary, a skin or style name that differs only in letter case does not match, even
    ''' though identifiers ignore case.
    ''' </summary>
    Private sDefaultSkin As String
    Private sDefaultStyle As String

    ''' <summary>
    ''' Same Nothing versus "" rule as the other stored originals above. A combo box with no
    ''' selection gives Nothing or an empty value rather than a string.
    ''' </summary>
    Private sOrigThresholdAlloc As String
    Private sOrigCancAdjust As String
    Private sOrigNoshowAdjust As String
    ''' <summary>
    ''' This starts False. Any event that fires while control values are being filled in sees False
    ''' until code sets it to True.
    ''' </summary>
    Private bLoaded As Boolean

End Class
End Namespace
