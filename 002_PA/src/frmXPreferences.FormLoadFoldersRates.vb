' Runs the preferences dialog: it opens on a caller-chosen tab, restores saved form and grid
' layout, and fills each preference section on load, saving layout again on close. The folder and
' rate sections map text boxes to fixed slots of the shared gPrefs array, with load routines
' reading those slots and store routines writing the same slots back. pr_read_prefs runs ahead of
' every section loader, and bLoaded is set only after all loaders and the tab selection have
' finished.
Imports DevExpress.XtraEditors
Namespace PA
Partial Public Class frmXPreferences
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The tab index is kept in iDefaultTab before the base dialog runs, because Load fires inside
    ''' MyBase.ShowDialog and selects that tab in lstSetup.
    ''' </summary>
    Public Function ShowDialog(ByVal pTab As Integer) As DialogResult
        iDefaultTab = pTab
        Return MyBase.ShowDialog()
    End Function
    Private Sub frmXPreferences_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        pr_save_form(Me)
        ' Saves the viewFunctions layout under the same empty key that the Load handler uses to
        ' restore it.
        pr_save_grid(Me, viewFunctions, "")
        MyBase.Dispose()
    End Sub
    Private Sub frmPreferences_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        pr_load_form(Me)
        pr_load_grid(Me, viewFunctions, "")
        ' The delays are in milliseconds: EditValueChanged fires only after editing pauses for 1
        ' second on the archive date and 2 seconds on the time and day fields.
        dtpArchive.Properties.EditValueChangedDelay = 1000
        txtWorkStart.Properties.EditValueChangedDelay = 2000
        txtWorkEnd.Properties.EditValueChangedDelay = 2000
        dteGroomStart.Properties.EditValueChangedDelay = 2000
        dteGroomEnd.Properties.EditValueChangedDelay = 2000
        dteHydroStart.Properties.EditValueChangedDelay = 2000
        dteHydroEnd.Properties.EditValueChangedDelay = 2000
        dteWalkStart.Properties.EditValueChangedDelay = 2000
        dteWalkEnd.Properties.EditValueChangedDelay = 2000
        dteDaycampStart.Properties.EditValueChangedDelay = 2000
        dteDaycampEnd.Properties.EditValueChangedDelay = 2000
        txtArrivingMon.Properties.EditValueChangedDelay = 2000
        txtLeavingMon.Properties.EditValueChangedDelay = 2000
        txtArrivingTue.Properties.EditValueChangedDelay = 2000
        txtLeavingTue.Properties.EditValueChangedDelay = 2000
        txtArrivingWed.Properties.EditValueChangedDelay = 2000
        txtLeavingWed.Properties.EditValueChangedDelay = 2000
        txtArrivingThu.Properties.EditValueChangedDelay = 2000
        txtLeavingThu.Properties.EditValueChangedDelay = 2000
        txtArrivingFri.Properties.EditValueChangedDelay = 2000
        txtLeavingFri.Properties.EditValueChangedDelay = 2000
        txtArrivingSat.Properties.EditValueChangedDelay = 2000
        txtLeavingSat.Properties.EditValueChangedDelay = 2000
        txtArrivingSun.Properties.EditValueChangedDelay = 2000
        txtLeavingSun.Properties.EditValueChangedDelay = 2000
        pr_read_prefs()
        pr_load_diary()
        pr_load_colours()
        pr_load_custom()
        pr_load_functions()
        pr_load_general()
        pr_load_logo()
        pr_load_tax(sender, e)
        pr_load_email_settings(sender, e)
        pr_load_password()
        pr_load_postcode()
        pr_load_booking_types()
        pr_load_sms()
        pr_load_hiding()
        pr_load_formats()
        pr_load_online()
        pr_load_icons()
        pr_load_invoice()
        pr_load_payments()
        pr_load_folders()
        pr_load_rates()
        ' The reverse checkbox is shown only when the PETADMINSYS environment variable holds that
        ' same text.
        If Environment.GetEnvironmentVariable("PETADMINSYS") = "PETADMINSYS" Then chkReverse.Visible = True
        lstSetup.SelectedIndex = iDefaultTab
        bLoaded = True

    End Sub

    ''folders =================================================================================================================
    Function fn_default_folder(ByVal sFolder As String, ByVal sRoot As String, ByVal sPref As String) As String
        ' A non-empty stored path always wins; only an empty preference falls back to fn_folder
        ' for the named subfolder.
        If sPref <> "" Then Return sPref

        Return fn_folder(sFolder)
    End Function
    Private Sub pr_load_folders()
        ' This base path with a trailing backslash builds the four fixed folders, which are never
        ' read from or written to gPrefs.
        Dim sFolder As String = fn_GetParentFolderName(Application.StartupPath) & "\"
        txtSystemFolder.Text = sFolder & "System"
        txtDataFolder.Text = sFolder & "Data"
        txtTempFolder.Text = sFolder & "temp"
        txtDebugFolder.Text = sFolder & "debug"
        ' The configurable folders use slot 106 for backups and slots 156 to 162 for the rest, the
        ' same slots pr_store_folders writes.
        txtBackupsFolder.Text = fn_default_folder("backup", sFolder, gPrefs(106))
        txtEmailFolder.Text = fn_default_folder("email", sFolder, gPrefs(156))
        txtReportsFolder.Text = fn_default_folder("reports", sFolder, gPrefs(157))
        txtDocsFolder.Text = fn_default_folder("docs", sFolder, gPrefs(158))
        txtPhotosFolder.Text = fn_default_folder("photos", sFolder, gPrefs(159))
        txtLogosFolder.Text = fn_default_folder("logo", sFolder, gPrefs(160))
        txtRunMapFolder.Text = fn_default_folder("image", sFolder, gPrefs(161))
        txtArchiveFolder.Text = fn_default_folder("archive", sFolder, gPrefs(162))


    End Sub
    Private Sub pr_store_folders()
        ' Box text is stored as typed, so a cleared box saves an empty slot, and the next load
        ' shows the fn_folder default instead.
        gPrefs(106) = txtBackupsFolder.Text
        gPrefs(156) = txtEmailFolder.Text
        gPrefs(157) = txtReportsFolder.Text
        gPrefs(158) = txtDocsFolder.Text
        gPrefs(159) = txtPhotosFolder.Text
        gPrefs(160) = txtLogosFolder.Text
        gPrefs(161) = txtRunMapFolder.Text
        gPrefs(162) = txtArchiveFolder.Text
    End Sub
    ' ''RATES =================================================================================================================
    Private Sub pr_load_rates()
        ' Rate captions come from slots 181 and 182 with no fallback on load.
        txtRate1.Text = gPrefs(181)
        txtRate2.Text = gPrefs(182)
    End Sub
    Private Sub pr_store_rates()
        ' An empty box is replaced by a placeholder name, so a blank txtRate2 stores "Rate2" in
        ' gPrefs(182) and the slot is never left empty.
        gPrefs(181) = IIf(txtRate1.Text = "", "Rate1", txtRate1.Text)
        gPrefs(182) = IIf(txtRate2.Text = "", "Rate2", txtRate2.Text)
    End Sub
End Class
End Namespace
