' Builds the main MDI form through the designer's InitializeComponent and releases its component
' container on disposal. It also declares the counters, flags and ArrayList fields that the rest
' of the class shares.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraRichEdit.Model
Imports System.ComponentModel

Namespace PA
Partial Public Class frmXMainMDI
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Dim iAutoSMSSecs As Int32 = 30
    ''' <summary>
    ''' iOnlineSecs starts at 50 and iOnlineMins at 0.
    ''' </summary>
    Dim iOnlineSecs As Int32 = 50
    Dim iOnlineMins As Int32 = 0

    Dim bLoading As Boolean = True

    Dim bOldStandBy As Boolean = False


    ''' <summary>
    ''' Each ArrayList is created along with the form, so every list starts empty rather than
    ''' Nothing.
    ''' </summary>
    Dim arCode As New ArrayList
    Dim arMsg As New ArrayList
    Dim arDays As New ArrayList
    Dim arWhen As New ArrayList
    Dim arBkTypeSMS As New ArrayList

    Dim arBkNo As New ArrayList
    Dim arCustNo As New ArrayList
    Dim arMob As New ArrayList
    Dim arStart As New ArrayList
    Dim arEnd As New ArrayList
    Dim arBkType As New ArrayList
    Dim arCreate As New ArrayList

    Dim arHistBkNo As New ArrayList
    Dim arHistCode As New ArrayList

    Dim arSendCode As New ArrayList
    Dim arSendBkNo As New ArrayList
    Dim arSendCustNo As New ArrayList
    Dim arSendPhone As New ArrayList
    Dim arSendMsg As New ArrayList

    ''' <summary>
    ''' InitializeComponent runs first so the designer-built controls exist before the form is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit dispose and only when it was created. The
        ' base Dispose still runs in every case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
End Namespace
