' Builds the DevExpress setup form's controls when it is created and releases its designer
' component container when it is disposed.
Imports DevExpress.XtraEditors
Namespace PA
Partial Public Class frmXSystemSetup
    Inherits XtraForm

    'Required by the Windows Form Designer

    Dim arRuns As ArrayList = New ArrayList()
    Private bLoaded As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose, never on the finalizer
        ' path.
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

End Class
End Namespace
