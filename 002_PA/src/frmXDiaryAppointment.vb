' A modal editor for one scheduler appointment. The ShowDialog overload stores the appointment and
' its storage, then opens the form. Load fills the resource list and copies the appointment's
' values into the editors. Save checks the times and writes the date, times, description and
' resource back into that same appointment object before returning OK.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraEditors.Repository

Namespace PA
Public Class frmXDiaryAppointment

    Private pAppointment As Appointment
    Private pResources As ResourceStorage
    Private pBkType As String
    Private pStorage As SchedulerStorage

    ''' <summary>
    ''' The fields must be set before MyBase.ShowDialog, because the Load handler reads them as the
    ''' form opens.
    ''' </summary>
    Overloads Function ShowDialog(ByVal ipAppointment As Appointment, ByVal ipStorage As SchedulerStorage, ByVal ipBkType As String) As DialogResult

        pAppointment = ipAppointment
        pStorage = ipStorage
        pResources = ipStorage.Resources
        pBkType = ipBkType

        Return MyBase.ShowDialog()
    End Function

    Private Sub frmXDiaryAppointment_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'this suppose to save current gui layout
        inifile.pr_save_form(Me)

        Me.Dispose()
    End Sub

    Private Sub frmXDiaryAppointment_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        'this suppose to load current gui layout
        inifile.pr_load_form(Me)

        ' EditValueChanged fires only after the time editors have been idle for 2000 ms.
        dteStart.Properties.EditValueChangedDelay = 2000
        dteEnd.Properties.EditValueChangedDelay = 2000

        ' Active resources are listed. The appointment's own resource is always listed and
        ' selected, so an existing booking keeps its resource even if that resource is inactive.
        For i As Integer = 0 To pResources.Count - 1
            If pAppointment.ResourceId = pResources.Items(i).Id Then
                'this is for the case of resource has been unchecked from resources table
                'but appointment exists, so we still need to add the resource to the combobox
                cmbResource.Properties.Items.Add(New common.comboPair(pResources.Items(i).Id, pResources.Items(i).Caption))
                cmbResource.SelectedIndex = cmbResource.Properties.Items.Count - 1
            ElseIf pResources.Items(i).GetValue(pStorage, "res_inactive") = "" Then
                cmbResource.Properties.Items.Add(New common.comboPair(pResources.Items(i).Id, pResources.Items(i).Caption))
            End If
        Next

        ' This runs after the loop, so an appointment with ResourceId 0 defaults to the first
        ' listed resource.
        If pAppointment.ResourceId = 0 Then
            cmbResource.SelectedIndex = 0
        End If

        txtSubject.Text = pAppointment.Subject
        dtpStart.DateTime = pAppointment.Start
        dteStart.Time = pAppointment.Start
        dteEnd.Time = pAppointment.End

        txtDescription.Text = pAppointment.Description
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Only hours and then minutes are compared. For example, 9:30 to 9:15 is rejected, while
        ' 9:30 to 9:30 passes.
        If dteStart.Time.Hour > dteEnd.Time.Hour Then
            MsgBox("Please make sure the start time is before the end time.")
            Exit Sub
        ElseIf (dteStart.Time.Hour = dteEnd.Time.Hour) And (dteStart.Time.Minute > dteEnd.Time.Minute) Then
            MsgBox("Please make sure the start time is before the end time.")
            Exit Sub
        End If

        ' Both ends use the dtpStart date. A date of the 5th with a start of 14:05 becomes the 5th
        ' at midnight plus 14 hours plus 5 minutes.
        pAppointment.Start = dtpStart.DateTime.Date.AddHours(dteStart.Time.Hour).AddMinutes(dteStart.Time.Minute)
        pAppointment.End = dtpStart.DateTime.Date.AddHours(dteEnd.Time.Hour).AddMinutes(dteEnd.Time.Minute)

        pAppointment.Description = txtDescription.Text

        If cmbResource.SelectedIndex >= 0 Then
            pAppointment.ResourceId = DirectCast(cmbResource.SelectedItem, common.comboPair).Value
        End If

        ' Setting DialogResult closes the modal form, which runs FormClosing, and returns OK to
        ' the caller.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel

    End Sub

    Private Sub cmbResource_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbResource.SelectedIndexChanged

    End Sub

End Class
End Namespace
