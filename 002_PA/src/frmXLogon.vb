Namespace PA
''' <summary>
''' Logon window that sets the globals gUser, gUserName and gTimeout, then hides itself and shows
''' frmXMainMDI; the same instance is reused when it is shown again, and bLoaded tells the first
''' logon from later ones.
''' </summary>
Public Class frmXLogon
    Const C_SUN As String = "sun"
    Const C_MON As String = "mon"
    Const C_TUE As String = "tue"
    Const C_WED As String = "wed"
    Const C_THU As String = "thu"
    Const C_FRI As String = "fri"
    Const C_SAT As String = "sat"

    ''' <summary>
    ''' Decoded password of the user picked in cmbInitials; cmbInitials_SelectedIndexChanged sets it
    ''' and btnLogon_Click compares against it.
    ''' </summary>
    Dim sPassword As String
    ''' <summary>
    ''' Set to True after the first logon; it picks the status captions, restores the selection on
    ''' reactivation and makes Exit also close the main window.
    ''' </summary>
    Dim bLoaded As Boolean = False
    Dim bComboFocus As Boolean
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        common.pr_remove_connection()

        ' Save Form Details
        inifile.pr_save_form(Me)

        If bLoaded Then
            frmXMainMDI.mnuExit_ItemClick(sender, Nothing)
        End If

        Application.Exit()
    End Sub
    Private Sub frmXLogon_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        common.pr_remove_connection()

        ' Save Form Details
        inifile.pr_save_form(Me)

        ' Only a close by the user ends the application; closes for any other reason just do the
        ' cleanup above.
        If e.CloseReason = CloseReason.UserClosing Then
            Application.Exit()
        End If

    End Sub

    Private Sub btnLogon_Click(sender As System.Object, e As System.EventArgs) Handles btnLogon.Click
        Dim sPass As String = ""
        ' With vbSunday as the first day, Weekday gives 1 for Sunday through 7 for Saturday; on a
        ' Wednesday it returns 4, so the day value is C_WED written three times.
        Select Case Weekday(Today, vbSunday)
            Case 1 : sPass = C_SUN & C_SUN & C_SUN
            Case 2 : sPass = C_MON & C_MON & C_MON
            Case 3 : sPass = C_TUE & C_TUE & C_TUE
            Case 4 : sPass = C_WED & C_WED & C_WED
            Case 5 : sPass = C_THU & C_THU & C_THU
            Case 6 : sPass = C_FRI & C_FRI & C_FRI
            Case 7 : sPass = C_SAT & C_SAT & C_SAT
        End Select

        ' Matching the day value logs on as SYS with no timeout, and no initials are needed.
        If sPass = txtPassword.Text Then
            gUser = "SYS"
            gUserName = "System Admin"
            gTimeout = 0
        Else
            If cmbInitials.SelectedItem Is Nothing Then
                MsgBox("Please enter valid user initials.", MsgBoxStyle.Exclamation)
                cmbInitials.Focus()
                Exit Sub
            End If

            ' The logon is refused only when both comparisons differ; sPassword is empty when the
            ' selected initials have no tbluser row with an empty u_state.
            If sPassword <> txtPassword.Text And sPassword <> sPass Then
                MsgBox("Invalid password, access denied.", MsgBoxStyle.Exclamation)
                txtPassword.Focus()
                Exit Sub
            End If

            ' The comboPair Description is the same initials text used to look up tbluser.
            gUser = CType(cmbInitials.SelectedItem, comboPair).Description
            gUserName = txtName.Text
        End If

        If Not bLoaded Then
            ssStatus.Caption = "PetAdmin starting ..."
        End If
        ssStatus.Refresh()

        ' New User => close all opened windows
        Dim sUser As String = inifile.fn_ini_read(Me.Name, "User")

        ' The previous user is read just above, before this overwrite, so the test below compares
        ' against the last logon.
        inifile.pr_ini_write(Me.Name, "User", gUser)

        ' When the user changes, the remembered startup screen and section in the Global section
        ' are cleared.
        If sUser <> gUser Then
            inifile.pr_ini_write("Global", "Screen", "")
            inifile.pr_ini_write("Global", "ScreenSection", "")
        End If

        ' Save Form Details
        inifile.pr_save_form(Me)

        Me.Hide()
        frmXMainMDI.Show()

        ' Startup screens open only when the main window is not showing its loading label.
        If Not frmXMainMDI.lblLoading.Visible Then
            frmXMainMDI.pr_screen_startup()
        End If

        bLoaded = True
    End Sub

    ''' <summary>
    ''' Sets SYS without a password; unlike btnLogon_Click, it writes no User entry to the ini file
    ''' and does not call pr_screen_startup.
    ''' </summary>
    Private Sub btnSYS_Click(sender As System.Object, e As System.EventArgs) Handles btnSYS.Click
        gUser = "SYS"
        gUserName = "System Admin"
        gTimeout = 0

        If Not bLoaded Then
            ssStatus.Caption = "PetAdmin starting ..."
        End If
        ssStatus.Refresh()

        ' Save Form Details
        inifile.pr_save_form(Me)

        Me.Hide()
        frmXMainMDI.Show()

        bLoaded = True
    End Sub

    Private Sub frmXLogon_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' Load Form Detail
        inifile.pr_load_form(Me)

        Dim ret As String = Environment.GetEnvironmentVariable("PETADMINSYS")

        If ret = "PETADMINSYS" Then
            btnSYS.Visible = True
        Else
            btnSYS.Visible = False
        End If
    End Sub

    Private Sub frmXLogon_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        ' The old index is kept so it can be restored after the combo is repopulated.
        Dim iIndex As Integer = cmbInitials.SelectedIndex

        common.pr_PopulateXCombo(cmbInitials, "tbluser", "")

        If bLoaded Then
            ssStatus.Caption = "PetAdmin is running."

            If iIndex >= 0 Then
                cmbInitials.SelectedIndex = iIndex
            Else
                ' Selects the entry whose initials equal gUser; if several entries match, the last
                ' one wins.
                For ii As Integer = 0 To cmbInitials.Properties.Items.Count - 1
                    If gUser = CType(cmbInitials.Properties.Items(ii), comboPair).Description Then
                        cmbInitials.SelectedIndex = ii
                    End If
                Next
            End If

            txtPassword.Text = ""

        Else
            ssStatus.Caption = ""
        End If
    End Sub

    Private Sub frmXLogon_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        ' Reruns the Shown logic each time the window is activated, so the list refreshes and the
        ' password box is cleared.
        frmXLogon_Shown(sender, e)
    End Sub
    Private Sub cmbInitials_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbInitials.SelectedIndexChanged
        Dim rdr As OleDb.OleDbDataReader
        ' Finds only rows with an empty u_state; the initials pass through fn_Quotes before they
        ' go into the SQL text.
        rdr = common.fn_select("select * from tbluser " & _
                  "where u_init='" & common.fn_Quotes(CType(cmbInitials.SelectedItem, comboPair).Description) & "' and u_state=''")

        If rdr.Read Then
            txtName.Text = rdr("u_name")
            sPassword = preferences.fn_decode_password(Trim(rdr("u_password")))
            gTimeout = rdr("u_timeout")
        Else
            sPassword = ""
            txtName.Text = ""
            gTimeout = 0
        End If
        rdr.Close()
    End Sub
End Class
End Namespace
