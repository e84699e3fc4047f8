' Builds the booking form through the designer-generated setup and frees its designer-managed
' components when disposed. Each instance also starts with four empty ArrayList fields.
Imports System.ComponentModel
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraScheduler.Drawing
Imports DevExpress.XtraScheduler.Native
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.Utils
Imports System.Windows.Forms.VisualStyles
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraEditors.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraReports.UI
Namespace PA
Partial Public Class frmXBooking
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Dim custData As New ArrayList
    Dim arSearch As New ArrayList
    Dim aData As New ArrayList
    Dim arFields As New ArrayList

    ''' <summary>
    ''' Controls exist only after InitializeComponent runs, so any setup added here must come after
    ''' that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, the call comes from the finalizer, where other managed objects
        ' must not be touched. The Nothing check covers a form with no designer components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on every path, so the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
End Namespace
