' Declares a DevExpress form with a create button, a spin editor and several private fields; it
' builds its controls through InitializeComponent and frees its designer components on disposal.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient

Namespace PA
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmXRecurring
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnCreate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtYearlyDay As DevExpress.XtraEditors.SpinEdit

    Dim iBkNo As Integer
    Dim iCustNo As Integer
    Dim sBkType As String
    Dim bIgnore As Boolean
    Dim sBkAlloc As String
    ''' <summary>
    ''' The list is created along with the form, so it starts empty rather than Nothing.
    ''' </summary>
    Dim lstRecurDates As ArrayList = New ArrayList

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose, not during finalization, and only
        ' if a container exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
End Namespace
