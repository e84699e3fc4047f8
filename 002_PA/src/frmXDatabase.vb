Imports System.Reflection
Imports System.IO
Imports System.Net
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting.Native
Imports System.Data.OleDb
Imports DevExpress.XtraEditors.Controls
Imports System.Threading

Namespace PA
''' <summary>
''' Form that picks and opens the database: an Access file by path or SQL Server by host or UDL
''' file. It keeps a ten-entry recent list in the ini file, can count down and connect
''' automatically, and after a successful connect hides itself while the logon or main window takes
''' over.
''' </summary>
Public Class frmXDatabase

    Private Const C_SECONDS = 2
    Dim sTradingName As String
    ''' <summary>
    ''' Ten recent Access paths. Slot 0 is the current one, and each slot is stored under the ini
    ''' keys lastDB0 to lastDB9 of this form.
    ''' </summary>
    Dim slastDB(9) As String
    ''' <summary>
    ''' Encoded passwords kept in step with slastDB, so the same index belongs to the same database.
    ''' </summary>
    Dim slastPW(9) As String


    ''' <summary>
    ''' Renders lblDemo and lblVersion in bold black onto a full-size copy of the picture, writes it
    ''' as JPEG to the temp folder and shows the file instead of the original image.
    ''' </summary>
    Private Sub TextOnImage()

        Dim objSize As Size
        Dim objImage As Image
        Dim objBrush As New SolidBrush(Color.Black)

        objImage = PictureEdit1.Image
        objSize.Height = objImage.Height
        objSize.Width = objImage.Width

        Dim objBitmap As New Bitmap(objImage, objSize)
        Dim objGraphic As Graphics

        objGraphic = Graphics.FromImage(objBitmap)

        Dim pt As New Point(250, 90)
        Dim pt1 As New Point(250, 120)
        objGraphic.DrawString(lblDemo.Text, New System.Drawing.Font(lblDemo.Font, FontStyle.Bold), objBrush, pt)

        objGraphic.DrawString(lblVersion.Text, New System.Drawing.Font(lblVersion.Font, FontStyle.Bold), objBrush, pt1)

        ' A failed save is ignored, so the reload below picks up whatever file was left at that
        ' path earlier.
        Try
            objBitmap.Save((common.fn_folder("temp") & "\paversion").Replace("\", "/"), System.Drawing.Imaging.ImageFormat.Jpeg)
        Catch ex As Exception
        End Try
        ' The displayed image comes from the saved file, so objBitmap can be disposed right after.
        PictureEdit1.Image = System.Drawing.Image.FromFile((common.fn_folder("temp") & "\paversion").Replace("\", "/"))
        objGraphic.Dispose()
        objBitmap.Dispose()

    End Sub


    Private Sub lblWebUK_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles lblWebUK.OpenLink
        Process.Start("http://www.vendor.example")
    End Sub

    Private Sub lblEmailUk_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles lblEmailUk.OpenLink
        Process.Start("mailto:info@vendor.example")
    End Sub

    Private Sub hypHelpFile_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles hypHelpFile.OpenLink
        Help.ShowHelp(Me, "lanrelixplusmanual.chm", HelpNavigator.TableOfContents)
    End Sub

    Private Sub hypSQLfile_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles hypSQLfile.OpenLink
        ' Opened through the shell, so the system's default handler for .txt files shows it.
        Process.Start(common.fn_folder("system") & "\SQLSERVER_README.txt")
    End Sub

    Private Sub btnBrowse_Click(sender As System.Object, e As System.EventArgs) Handles btnBrowse.Click
        ' Only an OK result copies the chosen file into the path box; cancelling leaves the old
        ' path.
        dlgDatabase.InitialDirectory = common.fn_folder("data")
        If dlgDatabase.ShowDialog = DialogResult.OK Then
            txtDatabase.Text = dlgDatabase.FileName
        End If
    End Sub

    Private Sub btnExit_Click(sender As System.Object, e As System.EventArgs) Handles btnExit.Click
        ' The recent list and connection settings are saved before the whole application exits,
        ' not just this form.
        pr_save_database_list()
        Windows.Forms.Application.Exit()
    End Sub

    Private Sub frmDatabase_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The force-upgrade button is shown only when the environment variable holds its own name
        ' as its value.
        If Environment.GetEnvironmentVariable("LANRELIXSYS") = "LANRELIXSYS" Then
            btnForceUpgrade.Visible = True
        Else
            btnForceUpgrade.Visible = False
        End If
        Dim sSkin As String = inifile.fn_ini_read("Global", "skin")
        ' Both extra skin assemblies are registered before SetSkinStyle, so a saved skin name from
        ' either of them can be applied; an empty setting falls back to VS2010.
        DevExpress.Skins.SkinManager.Default.RegisterAssembly(GetType(DevExpress.UserSkins.BonusSkins).Assembly)
        DevExpress.Skins.SkinManager.Default.RegisterAssembly(GetType(DevExpress.UserSkins.OfficeSkins).Assembly)
        If sSkin = "" Then
            sSkin = "VS2010"
        End If

        DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle(sSkin)
        Dim sFile As String = common.fn_folder("system") & "\DevExpress.XtraGrid.Appearances.xml"
        ' Grid appearance schemes are loaded from the system folder into shared state used by
        ' grids elsewhere, with Pastel#1 as the default style.
        common.gScheme = New DevExpress.XtraGrid.Design.XAppearances(sFile)

        Dim sGridStyle As String = inifile.fn_ini_read("Global", "GridStyle")
        If sGridStyle = "" Then
            sGridStyle = "Pastel#1"
        End If
        common.gGridStyle = sGridStyle

        ' The password box stays locked until the password label is double-clicked.
        txtPassword.Enabled = False

        inifile.pr_load_form(Me)
        common.main_pre()

        lblVersion.Text = "Version " & inifile.fn_version()
        lstDatabase.BackColor = Me.BackColor
        ' Both labels are set before TextOnImage, because it paints their current text into the
        ' picture.
        If gRestricted Then
            lblDemo.Text = "Restricted Version"
        Else
            lblDemo.Text = "Full Version"
        End If
        TextOnImage()

        txtSQLServer.Text = inifile.fn_ini_read(Name, "SQLServer")
        txtSQLDatabase.Text = inifile.fn_ini_read(Name, "SQLDatabase")
        txtSQLUser.Text = inifile.fn_ini_read(Name, "SQLUser")
        txtSQLPassword.Text = inifile.fn_ini_read(Name, "SQLPassword")
        txtUDL.Text = inifile.fn_ini_read(Name, "UDLpath")
        Dim sSQLUDL As String = inifile.fn_ini_read(Name, "SQLUDL")
        ' Only the value UDL changes the combo, so any other saved value leaves the designer's
        ' choice in place.
        If sSQLUDL = "UDL" Then
            cmbSQL.SelectedItem = "UDL"
        End If
        Dim sPage As String = inifile.fn_ini_read(Name, "tabConnectPage")
        ' The saved tab is restored by matching page names; if none matches, the default page
        ' stays selected.
        For Each gPage As DevExpress.XtraTab.XtraTabPage In tabConnect.TabPages
            If gPage.Name = sPage Then
                tabConnect.SelectedTabPage = gPage
            End If
        Next

        slastDB(0) = inifile.fn_ini_read(Name, "lastDB0")
        slastDB(1) = inifile.fn_ini_read(Name, "lastDB1")
        slastDB(2) = inifile.fn_ini_read(Name, "lastDB2")
        slastDB(3) = inifile.fn_ini_read(Name, "lastDB3")
        slastDB(4) = inifile.fn_ini_read(Name, "lastDB4")
        slastDB(5) = inifile.fn_ini_read(Name, "lastDB5")
        slastDB(6) = inifile.fn_ini_read(Name, "lastDB6")
        slastDB(7) = inifile.fn_ini_read(Name, "lastDB7")
        slastDB(8) = inifile.fn_ini_read(Name, "lastDB8")
        slastDB(9) = inifile.fn_ini_read(Name, "lastDB9")


        slastPW(0) = inifile.fn_ini_read(Name, "lastPW0")
        slastPW(1) = inifile.fn_ini_read(Name, "lastPW1")
        slastPW(2) = inifile.fn_ini_read(Name, "lastPW2")
        slastPW(3) = inifile.fn_ini_read(Name, "lastPW3")
        slastPW(4) = inifile.fn_ini_read(Name, "lastPW4")
        slastPW(5) = inifile.fn_ini_read(Name, "lastPW5")
        slastPW(6) = inifile.fn_ini_read(Name, "lastPW6")
        slastPW(7) = inifile.fn_ini_read(Name, "lastPW7")
        slastPW(8) = inifile.fn_ini_read(Name, "lastPW8")
        slastPW(9) = inifile.fn_ini_read(Name, "lastPW9")

        ' The first recent entry prefills the form, with its stored password decoded; with no
        ' history, the default database file in the data folder is offered.
        If slastDB(0) <> "" Then
            txtDatabase.Text = slastDB(0)
            If slastPW(0) <> "" Then
                txtPassword.Text = preferences.fn_decode_password(slastPW(0))
            End If
        Else
            txtDatabase.Text = common.fn_folder("data") & "\lanrelixdb.mdb"
        End If


        ' Empty slots are skipped, so a list position can differ from its slot number when there
        ' are gaps.
        If slastDB(0) <> "" Then
            lstDatabase.Items.Add(slastDB(0))
        End If
        If slastDB(1) <> "" Then
            lstDatabase.Items.Add(slastDB(1))
        End If
        If slastDB(2) <> "" Then
            lstDatabase.Items.Add(slastDB(2))
        End If
        If slastDB(3) <> "" Then
            lstDatabase.Items.Add(slastDB(3))
        End If
        If slastDB(4) <> "" Then
            lstDatabase.Items.Add(slastDB(4))
        End If
        If slastDB(5) <> "" Then
            lstDatabase.Items.Add(slastDB(5))
        End If
        If slastDB(6) <> "" Then
            lstDatabase.Items.Add(slastDB(6))
        End If
        If slastDB(7) <> "" Then
            lstDatabase.Items.Add(slastDB(7))
        End If
        If slastDB(8) <> "" Then
            lstDatabase.Items.Add(slastDB(8))
        End If
        If slastDB(9) <> "" Then
            lstDatabase.Items.Add(slastDB(9))
        End If


        ' Passwords are added under the same test as paths, so lstPassword stays index-aligned
        ' with lstDatabase; its items stay in encoded form.
        If slastDB(0) <> "" Then
            lstPassword.Items.Add(slastPW(0))
        End If
        If slastDB(1) <> "" Then
            lstPassword.Items.Add(slastPW(1))
        End If
        If slastDB(2) <> "" Then
            lstPassword.Items.Add(slastPW(2))
        End If
        If slastDB(3) <> "" Then
            lstPassword.Items.Add(slastPW(3))
        End If
        If slastDB(4) <> "" Then
            lstPassword.Items.Add(slastPW(4))
        End If
        If slastDB(5) <> "" Then
            lstPassword.Items.Add(slastPW(5))
        End If
        If slastDB(6) <> "" Then
            lstPassword.Items.Add(slastPW(6))
        End If
        If slastDB(7) <> "" Then
            lstPassword.Items.Add(slastPW(7))
        End If
        If slastDB(8) <> "" Then
            lstPassword.Items.Add(slastPW(8))
        End If
        If slastDB(9) <> "" Then
            lstPassword.Items.Add(slastPW(9))
        End If

        ' sSkin is reused as a scratch string here; non-numeric or empty values leave the three
        ' customer numbers unchanged.
        sSkin = inifile.fn_ini_read("Global", "gLastCustNo1")
        If IsNumeric(sSkin) Then
            gLastCustNo1 = CInt(sSkin)
        End If

        sSkin = inifile.fn_ini_read("Global", "gLastCustNo2")
        If IsNumeric(sSkin) Then
            gLastCustNo2 = CInt(sSkin)
        End If
        sSkin = inifile.fn_ini_read("Global", "gLastCustNo3")
        If IsNumeric(sSkin) Then
            gLastCustNo3 = CInt(sSkin)
        End If

        Dim iDPI As Integer = common.fn_get_applied_DPI()
        ' At any scaling other than the 96 DPI baseline the picture is stretched to fit its
        ' control.
        If iDPI <> 96 Then
            PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        End If

        ' Exceptions on the UI thread go to Application_ThreadException, and unhandled ones in the
        ' domain go to MyHandler.
        AddHandler Windows.Forms.Application.ThreadException, AddressOf Application_ThreadException

        Dim currentDomain As AppDomain = AppDomain.CurrentDomain

        AddHandler currentDomain.UnhandledException, New UnhandledExceptionEventHandler(AddressOf MyHandler)

        Dim bAutoStart As Boolean = False

        Dim commands() As String = Environment.GetCommandLineArgs
        ' Element 0 is the program itself, so an upper bound above 0 means at least one argument;
        ' only the first is used.
        If commands.GetUpperBound(0) > 0 Then
            If Not File.Exists(commands(1)) Then
                MsgBox("Command line parameter error - file not found: " & commands(1))
            Else
                ' The extension is compared in lower case. A .mdb argument selects the Access tab
                ' and a .udl argument selects the SQL tab in UDL mode; either one triggers the
                ' countdown even without the autoConnect setting.
                If LCase(Path.GetExtension(commands(1))) = ".mdb" Then
                    txtDatabase.Text = commands(1)
                    tabConnect.SelectedTabPage = tabaccess
                    bAutoStart = True
                ElseIf LCase(Path.GetExtension(commands(1))) = ".udl" Then
                    txtUDL.Text = commands(1)

                    tabConnect.SelectedTabPage = tabsqlserver
                    cmbSQL.SelectedItem = "UDL"
                    bAutoStart = True
                Else
                    MsgBox("Command line parameter not recognised: " & commands(1))
                End If

            End If
        End If
        Dim sAutoConnect As String = inifile.fn_ini_read(Name, "autoConnect")
        ' Auto-connect runs when the ini holds Y or a valid file was passed. With a 100 ms
        ' interval the maximum is 2000 / 100 = 20 ticks, about two seconds, before Timer2_Tick
        ' connects.
        If sAutoConnect = "Y" Or bAutoStart Then
            sfAuto.BringToFront()
            If sAutoConnect = "Y" Then
                chkAuto.Checked = True
            End If
            Timer2.Interval = 100
            Timer2.Enabled = True
            ProgressBarControl1.Position = 0
            ProgressBarControl1.Properties.Maximum = CInt(2000 / Timer2.Interval)
            ' The message matches the connect path Timer2_Tick will take for the selected tab.
            If tabConnect.SelectedTabPage.Equals(tabaccess) Then
                lblConnectingTo.Text = "Connecting to ... " & txtDatabase.Text
            Else
                If cmbSQL.SelectedItem = "UDL" Then
                    lblConnectingTo.Text = "Connecting using UDL file: " & txtUDL.Text
                Else
                    lblConnectingTo.Text = "Connecting to ... " & txtSQLDatabase.Text & " on " & txtSQLServer.Text
                End If
            End If
        Else
            ' Without auto-connect the countdown panel is hidden and the checkbox cleared, so the
            ' next save stores an empty autoConnect.
            chkAuto.Checked = False
            sfAuto.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Any exception whose text contains ":line" shows the exception dialog. Only when there is no
    ''' line info and the text matches a null reference inside the grid row painter is a brief alert
    ''' raised on the main window instead, and the dialog is skipped.
    ''' </summary>
    Private Shared Sub Application_ThreadException(ByVal sender As Object, ByVal e As System.Threading.ThreadExceptionEventArgs)
        Dim sError As String = e.Exception.ToString()

        If InStr(sError, ":line") > 0 Then
            frmXException.ShowDialog(e.Exception)
        ElseIf InStr(sError, "Object reference not set to an instance of an object") > 0 And InStr(sError, "DevExpress.XtraGrid.Views.Grid.Drawing.GridPainter.DrawRow") > 0 Then
            frmXMainMDI.AlertOverdue.Show(frmXMainMDI, "LanreLix Alert", "Oops - painting error - ignored")
        Else
            frmXException.ShowDialog(e.Exception)
        End If

    End Sub

    ''' <summary>
    ''' Only logs the message and whether the runtime is terminating to the console; it does not
    ''' stop termination.
    ''' </summary>
    Public Sub MyHandler(ByVal sender As Object, ByVal args As UnhandledExceptionEventArgs)
        Dim e As Exception = CType(args.ExceptionObject, Exception)
        Console.WriteLine("MyHandler caught : " + e.Message)
        Console.WriteLine("Runtime terminating: {0}", args.IsTerminating)
    End Sub

    ''' <summary>
    ''' Shared tail of both connect buttons. The caller has already filled the connection globals;
    ''' on failure this shows the error and returns, leaving the form open.
    ''' </summary>
    Private Sub pr_click_connect(sender As System.Object, e As System.EventArgs)

        Try

            ' The connection string is cleared first, so pr_connect builds it from the current
            ' globals rather than reusing a previous one.
            gConn.ConnectionString = ""
            common.pr_connect(Nothing, False)

        Catch ex As Exception
            MsgBox("Error connecting to database: " & ex.Message)
            Exit Sub
        End Try

        ' gSQLServer is empty only on the Access path, so this statement is sent to SQL Server
        ' connections only.
        If gSQLServer <> "" Then
            fn_sql_write("ALTER DATABASE SCOPED CONFIGURATION SET IDENTITY_CACHE = OFF")
        End If


        ' The thread is created every time but started only when the last check is over a day old
        ' or the saved value is missing or not a date. For example, with a last connect at 10:00
        ' yesterday and the time now 11:00, 10:00 today is earlier than now, so the thread starts.
        Dim tCheckSerial As New Thread(AddressOf pr_check_serial_numbers)
        tCheckSerial.IsBackground = True

        Dim sLastConnect As String
        ' Read before the thread can start, because pr_check_serial_numbers sends this field.
        sTradingName = common.fn_GetSystemValue("TRADING_NAME")

        sLastConnect = inifile.fn_ini_read("Global", "LastConnect")

        If IsDate(sLastConnect) Then
            If DateAdd(DateInterval.Day, 1, CDate(sLastConnect)) < Now Then
                ' we haven't checked the serial numbers in the last 24 hours
                tCheckSerial.Start()
            End If
        Else
            tCheckSerial.Start()
        End If
        ' The recent list and the autoConnect choice are written only after a successful connect.
        pr_save_database_list()
        inifile.pr_ini_write(Me.Name, "autoConnect", IIf(chkAuto.Checked, "Y", ""))
        common.main_post()
        ' The form is hidden, not closed, so its timers keep ticking while other windows run.
        Me.Hide()
        Dim da As OleDbDataReader = common.fn_select("select u_no from tbluser where u_state<>'I'")
        Dim bActiveUser As Boolean = da.Read()
        da.Close()
        If bActiveUser Then 'If at least one active user exists show Logon window
            frmXLogon.Show()
        Else
            frmXMainMDI.Show()
        End If
        ' Timer1 checks every second but refreshes the connection only once a minute.
        Timer1.Interval = 1000
        Timer1.Enabled = True
    End Sub

    Private Sub btnConnect_Click(sender As System.Object, e As System.EventArgs) Handles btnConnect.Click

        ' The checks run in order and the first one that fails shows its message and stops the
        ' connect. The bup prefix test ignores case, but the two backup file names must match
        ' exactly.
        If txtDatabase.Text = "" Then
            MsgBox("Please enter the path for the LanreLix database.", vbExclamation)
        ElseIf Not My.Computer.FileSystem.FileExists(txtDatabase.Text) Then
            MsgBox("Cannot find database: " & txtDatabase.Text, vbExclamation)
        ElseIf My.Computer.FileSystem.GetFileInfo(txtDatabase.Text).IsReadOnly Then
            MsgBox("The database file is set to 'Read Only'" & vbCrLf & "Please change its properties and try again: " & txtDatabase.Text, vbExclamation)
        ElseIf LCase(Mid(My.Computer.FileSystem.GetName(txtDatabase.Text), 1, 3)) = "bup" Then
            MsgBox("This looks like a backup file." & vbCrLf & vbCrLf & "To use this database: copy the file, rename the copy and then connect to it.", vbExclamation)
        ElseIf My.Computer.FileSystem.GetName(txtDatabase.Text) = "pa_orig.mdb" Then
            MsgBox("This database is used for the backup process." & vbCrLf & vbCrLf & "To use this database: copy the file, rename the copy and then connect to it.", vbExclamation)
        ElseIf My.Computer.FileSystem.GetName(txtDatabase.Text) = "pa_backup.mdb" Then
            MsgBox("This database is used for the backup process." & vbCrLf & vbCrLf & "To use this database: copy the file, rename the copy and then connect to it.", vbExclamation)
        ElseIf Environment.Is64BitProcess AndAlso Type.GetType("Mono.Runtime") Is Nothing Then
            ' Jet is 32-bit only; under Mono the OleDb stand-in (README.md) serves Access databases in 64-bit too.
            MsgBox("Cannot connect to Access database with 64-bit LanreLix.", vbExclamation)
        Else
            ' pr_click_connect takes no connection details, so these globals are the only input
            ' the form hands over.
            gDBName = txtDatabase.Text
            gDBDir = common.fn_GetParentFolderName(gDBName)
            gDBPassword = Trim(txtPassword.Text)
            ' Clearing gSQLServer marks the Access path for pr_click_connect.
            gSQLServer = ""
            pr_click_connect(sender, e)
        End If

    End Sub

    Private Sub btnConnectSQL_Click(sender As System.Object, e As System.EventArgs) Handles btnConnectSQL.Click
        If cmbSQL.SelectedItem = "Server" Then
            If txtSQLServer.Text = "" Then
                MsgBox("Please enter a valid SQL Server host.", vbExclamation)
            ElseIf txtSQLDatabase.Text = "" Then
                MsgBox("Please enter a SQL Server database name.", vbExclamation)
            Else
                common.gSQLServer = txtSQLServer.Text
                common.gDBName = txtSQLDatabase.Text
                common.gSQLUser = txtSQLUser.Text
                common.gSQLPassword = txtSQLPassword.Text
                common.gSQLUDL = ""
                ' gServer is set from the host text before connecting.
                pr_set_server()
                pr_click_connect(sender, e)
            End If
        Else
            If txtUDL.Text = "" Then
                MsgBox("Please enter a valid UDL file.", vbExclamation)
            ElseIf Not File.Exists(txtUDL.Text) Then
                MsgBox("The UDL file: " & txtUDL.Text & " does not exist.", vbExclamation)
            Else
                ' The UDL path also goes into gSQLServer so that it is non-empty during the
                ' connect. After a successful connect it is replaced by the server name the
                ' database reports.
                gSQLUDL = txtUDL.Text
                gSQLServer = txtUDL.Text

                pr_click_connect(sender, e)
                ' pr_click_connect returns quietly after its own error message, so the open state
                ' is the only sign of success here.
                If gConn.State <> ConnectionState.Open Then Exit Sub
                Dim da As OleDbDataReader
                ' The server, database and login come back as columns 0, 1 and 2, and the password
                ' global is cleared.
                da = common.fn_select("select @@servername, db_name(), system_user")
                da.Read()
                gSQLServer = CStr(da(0))
                gDBName = CStr(da(1))
                gSQLUser = CStr(da(2))
                gSQLPassword = ""
                da.Close()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Runs on a background thread. It downloads a serial list, edits or deletes the local unlock
    ''' file when a line contains this installation's serial, then reports installation details with
    ''' a second request; every exception is swallowed.
    ''' </summary>
    Private Sub pr_check_serial_numbers()

        ' Stamped before any network call, so even a failed check waits another day before it runs
        ' again.
        inifile.pr_ini_write("Global", "LastConnect", Now.ToString)
        Try
            Dim sSource As String
            Dim sRequest As String
            Dim wrResponse As System.Net.WebResponse
            Dim swReadStream As StreamReader
            sSource = inifile.fn_service_url("VendorURL", "http://www.vendor.example") & "/serial.asp?Source=LanreLix2"

            Dim wrReq As WebRequest = WebRequest.Create(sSource)
            ' Each request gives up after five seconds, and the timeout exception ends up in the
            ' empty Catch.
            wrReq.Timeout = 5000
            wrResponse = wrReq.GetResponse()

            swReadStream = New System.IO.StreamReader(wrResponse.GetResponseStream())

            Dim sRepeat As String
            Dim sFilePath As String

            sRepeat = swReadStream.ReadLine
            ' In Visual Basic a string compared with Nothing is treated as empty, so the loop
            ' stops at end of stream or at the first blank line.
            Do While sRepeat <> Nothing
                If InStr(sRepeat, common.gRegSerial) > 0 Then
                    sFilePath = fn_folder("system") & "\unlock6.txt"
                    ' A line starting with D deletes the unlock file. A line starting with I, when
                    ' gUnlock is longer than 10 characters, rewrites it with three 3-character
                    ' slices starting at positions 3, 8 and 13, giving nine characters.
                    If Mid(sRepeat, 1, 1) = "D" Then
                        My.Computer.FileSystem.DeleteFile(sFilePath)
                        Exit Do
                    ElseIf Mid(sRepeat, 1, 1) = "I" Then
                        If Len(gUnlock) > 10 Then
                            gUnlock = Mid(gUnlock, 3, 3) & Mid(gUnlock, 8, 3) & Mid(gUnlock, 13, 3)
                            My.Computer.FileSystem.WriteAllText(sFilePath, gUnlock, False)
                            Exit Do
                        End If
                    End If
                End If
                Console.WriteLine(sRepeat)
                sRepeat = swReadStream.ReadLine
            Loop
            swReadStream.Close()

            ' NOBIOS is returned when the BIOS key lacks the release date value.
            Dim sBIOS As String = CStr(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\HARDWARE\DESCRIPTION\System\BIOS", "BIOSReleaseDate", "NOBIOS"))
            Dim sBase64 As String = sTradingName
            ' Spaces and ampersands become underscores and line breaks become bars, so the trading
            ' name fits into one query parameter.
            sBase64 = Replace(sBase64, " ", "_")
            sBase64 = Replace(sBase64, "&", "_")
            sBase64 = Replace(sBase64, vbCrLf, "|")

            sRequest = String.Format(inifile.fn_service_url("VendorURL", "http://www.vendor.example") & "/customers6.asp?serial={0}&unlock={1}&data={2}&vers={3}&mguid={4}&bios={5}&pcname={6}",
                                     gRegSerial, gUnlock, sBase64, inifile.fn_version(), common.fn_get_mguid(), sBIOS, Environment.MachineName)

            ' The response is fetched but never read; the request only sends the query values.
            Dim wrReq1 As WebRequest = WebRequest.Create(sRequest)
            wrReq1.Timeout = 5000
            Dim wrResponse1 As WebResponse = wrReq1.GetResponse()


        Catch ex As Exception


        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the recent list with the current database first, then writes it and the connection
    ''' settings to the ini file.
    ''' </summary>
    Private Sub pr_save_database_list()
        Dim sDatabase As String
        Dim iItem As Integer
        Dim iSave As Integer

        slastDB(0) = txtDatabase.Text
        ' Only the current password is encoded here, because lstPassword items are already in
        ' encoded form.
        slastPW(0) = preferences.fn_encode_password(txtPassword.Text)
        iSave = 1
        For iItem = 0 To lstDatabase.Items.Count - 1
            sDatabase = CStr(lstDatabase.Items.Item(iItem))
            ' Entries that match the current path, ignoring case, are dropped, so the current
            ' database appears once at the top. For example, with list A, B, C and current b, the
            ' slots become b, A, C.
            If LCase(txtDatabase.Text) <> LCase(sDatabase) Then
                ' At most nine older entries follow slot 0; anything beyond is discarded.
                If iSave < 10 Then
                    slastDB(iSave) = sDatabase
                    slastPW(iSave) = CStr(lstPassword.Items(iItem))
                    iSave = iSave + 1
                End If
            End If

        Next

        ' Leftover slots are cleared so that stale ini keys are overwritten with empty values.
        While iSave < 10
            slastDB(iSave) = ""
            slastPW(iSave) = ""
            iSave = iSave + 1
        End While

        Dim sSQLUDL As String
        inifile.pr_ini_write(Me.Name, "lastDB0", slastDB(0))
        inifile.pr_ini_write(Me.Name, "lastDB1", slastDB(1))
        inifile.pr_ini_write(Me.Name, "lastDB2", slastDB(2))
        inifile.pr_ini_write(Me.Name, "lastDB3", slastDB(3))
        inifile.pr_ini_write(Me.Name, "lastDB4", slastDB(4))
        inifile.pr_ini_write(Me.Name, "lastDB5", slastDB(5))
        inifile.pr_ini_write(Me.Name, "lastDB6", slastDB(6))
        inifile.pr_ini_write(Me.Name, "lastDB7", slastDB(7))
        inifile.pr_ini_write(Me.Name, "lastDB8", slastDB(8))
        inifile.pr_ini_write(Me.Name, "lastDB9", slastDB(9))

        inifile.pr_ini_write(Me.Name, "lastPW0", slastPW(0))
        inifile.pr_ini_write(Me.Name, "lastPW1", slastPW(1))
        inifile.pr_ini_write(Me.Name, "lastPW2", slastPW(2))
        inifile.pr_ini_write(Me.Name, "lastPW3", slastPW(3))
        inifile.pr_ini_write(Me.Name, "lastPW4", slastPW(4))
        inifile.pr_ini_write(Me.Name, "lastPW5", slastPW(5))
        inifile.pr_ini_write(Me.Name, "lastPW6", slastPW(6))
        inifile.pr_ini_write(Me.Name, "lastPW7", slastPW(7))
        inifile.pr_ini_write(Me.Name, "lastPW8", slastPW(8))
        inifile.pr_ini_write(Me.Name, "lastPW9", slastPW(9))

        sSQLUDL = CStr(cmbSQL.SelectedItem)
        inifile.pr_ini_write(Me.Name, "SQLUDL", sSQLUDL)

        ' Only the active SQL mode's fields are written; the other mode's stored values stay as
        ' they were.
        If cmbSQL.SelectedItem = "Server" Then
            inifile.pr_ini_write(Me.Name, "SQLServer", txtSQLServer.Text)
            inifile.pr_ini_write(Me.Name, "SQLDatabase", txtSQLDatabase.Text)
            inifile.pr_ini_write(Me.Name, "SQLUser", txtSQLUser.Text)
            inifile.pr_ini_write(Me.Name, "SQLPassword", txtSQLPassword.Text)
        Else
            inifile.pr_ini_write(Me.Name, "UDLpath", txtUDL.Text)
        End If
        inifile.pr_ini_write(Me.Name, "tabConnectPage", tabConnect.SelectedTabPage.Name)
        inifile.pr_save_form(Me)
    End Sub
    Private Sub lstDatabase_DoubleClick(sender As System.Object, e As System.EventArgs) Handles lstDatabase.DoubleClick
        If lstDatabase.Items.Count > 0 Then

            txtDatabase.Text = CStr(lstDatabase.SelectedItem)
            ' The password comes from the same index in the parallel list and is decoded before it
            ' is shown.
            txtPassword.Text = preferences.fn_decode_password(CStr(lstPassword.Items(lstDatabase.SelectedIndex)))
            Me.PopupContainerControl1.OwnerEdit.ClosePopup()

        End If
    End Sub

    Private Sub lstDatabase_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles lstDatabase.KeyDown
        If lstDatabase.Items.Count = 0 Then Exit Sub

        If e.KeyCode = Keys.Delete Then

            Dim aResult As MsgBoxResult = MsgBox("Do you want to remove this item from the list?" & vbCrLf & "Don't worry, this will not delete the database.", vbQuestion + vbYesNo)
            If aResult = MsgBoxResult.No Then
                Exit Sub
            End If

            ' The password list's selection is moved to the same index before both selected items
            ' are removed.
            lstPassword.SelectedIndex = lstDatabase.SelectedIndex
            lstDatabase.Items.Remove(lstDatabase.SelectedItem)
            lstPassword.Items.Remove(lstPassword.SelectedItem)

        End If
    End Sub

    Private Sub txtDatabase_Validated(sender As Object, e As System.EventArgs) Handles txtDatabase.Validated

        ' Only warns; focus still leaves the box and the path is kept.
        If Not My.Computer.FileSystem.FileExists(txtDatabase.Text) Then
            MsgBox("Please enter a valid path or click the 'Browse' buttone.", vbExclamation)
        Else

        End If


    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' The static is initialised on the first tick to one minute later; each time it is passed,
        ' the connection is refreshed and the deadline moves one minute on.
        Static dExpectedTime As DateTime = DateAdd(DateInterval.Minute, 1, Now)
        If dExpectedTime < Now Then
            common.pr_update_connection()
            dExpectedTime = DateAdd(DateInterval.Minute, 1, Now)
        End If

    End Sub

    Private Sub btnRemoteSupport_Click(sender As System.Object, e As System.EventArgs) Handles btnRemoteSupport.Click
        common.pr_remote_support()
    End Sub

    Private Sub btnNewSQL_Click(sender As System.Object, e As System.EventArgs) Handles btnNewSQL.Click

        ' Creating a database needs a host, a database name and a host that pr_set_server treats
        ' as local; the user must then confirm with OK.
        If txtSQLServer.Text = "" Then
            MsgBox("Please enter a valid SQL Server host.", vbExclamation)
            Exit Sub
        End If

        If txtSQLDatabase.Text = "" Then
            MsgBox("Please enter a name for the new SQL Server database.", vbExclamation)
            Exit Sub
        End If

        pr_set_server()
        If Not common.gServer Then
            ' For example, (local)\sqlexpress passes, while a host given by IP address does not.
            MsgBox("You can only create a database if you are connected to a local instance of SQL Server/Express." & vbCrLf & "For example 'Server' can be (local)\sqlexpress or even " & My.Computer.Name & "\sqlexpress.", vbInformation)
            txtSQLServer.Focus()
            txtSQLServer.SelectAll()
            Exit Sub
        End If

        Dim aResult As MsgBoxResult = MsgBox("Press OK to create a new database called " & txtSQLDatabase.Text & " on server " & txtSQLServer.Text, vbOKCancel + vbQuestion)
        If aResult = vbCancel Then
            Exit Sub
        End If


        common.gSQLServer = txtSQLServer.Text

        common.gDBName = txtSQLDatabase.Text
        common.gSQLUser = txtSQLUser.Text
        common.gSQLPassword = txtSQLPassword.Text
        common.gSQLUDL = ""
        common.pr_create_database()

    End Sub
    ''' <summary>
    ''' Sets gServer when any of three patterns matches: a leading .\, (local)\ anywhere in any
    ''' case, or this computer's name followed by a backslash. For example, on a computer named
    ''' MYPC, the host mypc\sqlexpress counts as local.
    ''' </summary>
    Private Sub pr_set_server()
        ' connecting to the local instance should not use tcp; connecting manually (and knowing what you are doing) is okay
        gServer = False
        If Mid(txtSQLServer.Text, 1, 2) = ".\" Then gServer = True
        If InStr(LCase(txtSQLServer.Text), "(local)\") > 0 Then gServer = True
        If InStr(LCase(txtSQLServer.Text), LCase(My.Computer.Name) & "\") > 0 Then gServer = True

    End Sub


    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        ProgressBarControl1.Position = ProgressBarControl1.Position + 1
        ' The test needs an exact match, so Position must start below Maximum; Load resets it to 0
        ' before enabling the timer.
        If ProgressBarControl1.Position = ProgressBarControl1.Properties.Maximum Then
            Timer2.Enabled = False
            If tabConnect.SelectedTabPage.Equals(tabaccess) Then
                ' Runs the same handler as the button for the selected tab, so the countdown goes
                ' through the same checks as a manual click.
                btnConnect_Click(sender, e)
            Else
                btnConnectSQL_Click(sender, e)
            End If

        End If
    End Sub

    Private Sub btnManual_Click(sender As System.Object, e As System.EventArgs) Handles btnManual.Click
        ' Stops the countdown before it reaches the maximum and hides the panel, leaving the
        ' connect to the user.
        Timer2.Enabled = False
        sfAuto.Visible = False
    End Sub

    ''' <summary>
    ''' The server and UDL boxes share a spot and the selected one is brought to the front; fields
    ''' that the UDL path never reads are disabled.
    ''' </summary>
    Private Sub cmbSQL_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbSQL.SelectedIndexChanged
        If cmbSQL.SelectedItem = "Server" Then
            txtSQLServer.BringToFront()
            txtSQLDatabase.Enabled = True
            txtSQLUser.Enabled = True
            txtSQLPassword.Enabled = True
            btnNewSQL.Enabled = True
        Else
            txtUDL.BringToFront()
            txtSQLDatabase.Enabled = False
            txtSQLUser.Enabled = False
            txtSQLPassword.Enabled = False
            btnNewSQL.Enabled = False
        End If
    End Sub

    Private Sub btnForceUpgrade_Click(sender As System.Object, e As System.EventArgs) Handles btnForceUpgrade.Click
        ' Only sets the flag; the upgrade code reads it on a later connect.
        dbupgrade.gForceUpgrade = True
    End Sub

    Private Sub lblDBPassword_DoubleClick(sender As System.Object, e As System.EventArgs) Handles lblDBPassword.DoubleClick
        ' Unlocks the password box that Load disables.
        txtPassword.Enabled = True
        txtPassword.Focus()
    End Sub
End Class
End Namespace
