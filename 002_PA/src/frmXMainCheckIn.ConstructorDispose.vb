Imports DevExpress.XtraEditors

Namespace PA
Partial Public Class frmXMainCheckIn
    Inherits DevExpress.XtraEditors.XtraForm
    Dim arCheckIn As New ArrayList
    Dim arSearch As New ArrayList
    Dim bLoaded As Boolean = False
    Dim arFields As New ArrayList
    Dim iHeight As Integer = 0
    Dim iWidth As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit dispose, and components may be
        ' Nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form's cleanup runs in every case, including finalization.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer

End Class
End Namespace
