Namespace PA
Partial Public Class frmXMainCheckOut
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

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
        ' Only explicit disposal releases components, since on the finalizer path they may already
        ' be collected.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base cleanup runs on both paths.
        MyBase.Dispose(disposing)
    End Sub

End Class
End Namespace
