' Declares one part of a partial main form class that derives from the DevExpress XtraForm. It
' holds designer-created bar, navigation, image and progress controls plus a few private state
' fields, and its attribute marks it as designer-generated.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports System.Web.HttpUtility
Imports System.Net.Mail

Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.UserDesigner

Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmXMainMDI
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in any part of this partial class attach to these controls' events
    ''' through Handles clauses, and Friend makes the controls reachable from the whole assembly.
    ''' </summary>
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents mnuLoadReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuOnlineBookings As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents progReport As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuLogsPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuLogsEmail As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuLogsSMS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAutoSMS As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents walking As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents mnuAddExtras As DevExpress.XtraBars.BarButtonItem

#Region "Variables"
    ''' <summary>
    ''' These fields are visible to every part of the partial class and start at their defaults
    ''' until assigned: zero, DialogResult.None, Nothing and Nothing.
    ''' </summary>
    Private iSecs As Integer
    Private exitResult As DialogResult
    Private ea As System.EventArgs
    Private sFirstTime As String

    '// Dragging reports
    Private form As XRDesignForm

    '// Array stuff for pet sitting
    '// Array for online bookings auto-sms
#End Region

End Class

End Namespace
