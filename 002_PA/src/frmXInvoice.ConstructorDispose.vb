' Holds the form's state fields, builds its designer controls in the constructor, and frees the
' designer's component container on dispose.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Repository

Namespace PA
Partial Public Class frmXInvoice
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Dim arInv As New ArrayList
    Dim arDeletedExtras As New ArrayList
    Dim bLoaded As Boolean = False
    Dim bChanged As Boolean = False
    Dim bSaved As Boolean = False
    Dim TextToPrint As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing if the designer created no container, so the check avoids a
        ' null call; managed parts are freed only when disposing is True.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base cleanup runs either way.
        MyBase.Dispose(disposing)
    End Sub

End Class
End Namespace
