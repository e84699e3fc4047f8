' Records the requested action before showing the form modally, and on closing persists the
' custom-field panel state, form layout and pet grid layout through inifile.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraScheduler
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors.Drawing
Imports DevExpress.XtraLayout.Customization
Imports DevExpress.XtraLayout

Namespace PA
Partial Public Class frmXPet
    Inherits DevExpress.XtraEditors.XtraForm

    Public Function ShowDialog(ByVal ipAction As String) As System.Windows.Forms.DialogResult
        pAction = ipAction
        Return MyBase.ShowDialog()
    End Function

    Private Sub frmXPet_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Stores Y when the split panel is expanded and an empty value when it is collapsed.
        Call inifile.pr_ini_write(Me.Name, "ShowCustomFields", IIf(Me.splitPanel.IsPanelCollapsed, "", "Y"))
        Call inifile.pr_save_form(Me)
        ' The grid layout is saved under a key taken from the first character of the booking type.
        Call inifile.pr_save_grid(Me, Me.viewPets, Mid(gBk.sBookingType, 1, 1))
        Me.Dispose()
    End Sub
End Class
End Namespace
