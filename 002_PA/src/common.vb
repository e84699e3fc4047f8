' Holds the shared state and startup steps for a desktop program that keeps its data in an Access
' (Jet) or SQL Server database through OLE DB. Startup runs main_pre, which ties the install to a
' serial derived from the machine and decides whether restricted mode applies. It then runs
' main_post, which loads preferences, enforces the restricted-mode pet limit, upgrades the
' database and reads system values. pr_connect builds the connection string on first use and
' registers this process as a row in tblsystem, which pr_update_connection and
' pr_remove_connection later refresh or delete. Queries go through fn_select and
' fn_stored_procedure, which share gConn, the module-level transaction and the optional SQL trace
' file.
Imports System.IO
Imports DevExpress.XtraGrid.Design
Imports System.Windows.Forms
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports System.Web
Imports System.Security.AccessControl
Imports System.Security.Authentication
Imports System.Net

Namespace PA
Partial Module common

    ''' <summary>
    ''' Raw flag values are used in place of the named TLS 1.1 and 1.2 members, so these constants
    ''' compile without referencing those enum members.
    ''' </summary>
    Public Const _Tls11 As SslProtocols = &H300 'SecurityProtocolType.Tls11 'Orcas, VS2008, .NET 3.0, 3.5 or greater
    Public Const _Tls12 As SslProtocols = &HC00 'SecurityProtocolType.Tls12 'Orcas, VS2008, .NET 3.0, 3.5 or greater

    'GLOBALS
    Public gConn As New OleDb.OleDbConnection
    ''' <summary>
    ''' gInsideTrans tells fn_select and fn_stored_procedure to enlist their commands in the private
    ''' oleDBTrans instead of running outside any transaction.
    ''' </summary>
    Public gRS As New OleDb.OleDbDataAdapter, gComm As New OleDb.OleDbCommand, gCommNested As New OleDb.OleDbCommand, gCommNestedNested As New OleDb.OleDbCommand, gCommThread As New OleDb.OleDbCommand, gCommWrite As New OleDb.OleDbCommand, gCommConnection As New OleDb.OleDbCommand, gInsideTrans As Boolean = False
    Public gScheme As XAppearances
    Public gText As String, gRTFFilename As String, gRTFText As String, gSlot As Date
    Public gRateAnimal As Boolean, gRateCategory As Boolean, gRateWeight As Boolean, gRateBreed As Boolean, gRateRunsize As Boolean
    Public gRate1 As String = "Peak", gRate2 As String = "Low", gGridStyle As String = "(Default)", gAutoEmail As Boolean = False
    ''' <summary>
    ''' gRestricted is set True at the start of main_pre_new and cleared only when an unlock code is
    ''' accepted. gRegSerial holds the 16-character machine serial produced by fn_create_id.
    ''' </summary>
    Public gParamKey As Integer, gScreen, gScreenSection, gAvailDateFormat As String, gUser, gUserName As String, gRestricted As Boolean, gRegSerial As String, gDBName, gDBPassword As String, gExtra As tExtra, gUnlock As String
    Public gServer As Boolean, gSQLServer, gSQLUser, gSQLPassword, gSQLUDL, gLocalDB, gDBDir, gLastBackup As String, gBackupHours As Integer, gTimeThreshold As String, gBkType As String, gTradingName As String
    Public gTimeout As Integer, gLastUser As String, gLastCustNo, gLastCustNo1, gLastCustNo2, gLastCustNo3 As Integer, gInNoShowsB, gOutNoShowsB, gInNoShowsG, gOutNoShowsG, gInNoShowsH, gOutNoShowsH, gInNoShowsT, gOutNoShowsT As Integer, gInNoShowsD, gOutNoShowsD, gInNoShowsC, gOutNoShowsC, gInNoShowsE, gOutNoShowsE, gInNoShowsQ, gOutNoShowsQ, gInNoShowsP, gOutNoShowsP, gInNoShowsW, gOutNoShowsW As Integer, gRunAllocOption As String, gUseLegacyDLL As Boolean
    Public gPCName As String = "", gPID As Integer = -1, gPAName As String, gWebcamImagePath As String
    Public Const C_UNALLOCATED_RUN_KEY = -1

    ''' <summary>
    ''' Both cultures start as copies of the thread culture at load time. main_post installs
    ''' myCulture on the thread and edits its time patterns, while defaultCulture keeps the
    ''' untouched settings.
    ''' </summary>
    Public defaultCulture As New System.Globalization.CultureInfo(Threading.Thread.CurrentThread.CurrentCulture.Name) ' used to preserve the current culture
    Public myCulture As New System.Globalization.CultureInfo(Threading.Thread.CurrentThread.CurrentCulture.Name) 'My culture;

    Public Const C_NULL_DATE As Date = #1/1/1970#
    Public Const C_DISGUISE_TEXT = "<<< W >>>"

    Public Const C_TIMEEDIT_DELAY = 2000

    Public gAuditWritten As Boolean
    Public iSecsFromStart As Integer = 0

    'tab constants
    Public Const C_TAB_BOARDING = 0
    Public Const C_TAB_GROOMING = 1
    Public Const C_TAB_HYDROTHERAPY = 2
    Public Const C_TAB_DAYCAMP = 3
    Public Const C_TAB_TRAINING = 4
    Public Const C_TAB_CLUBS = 5
    Public Const C_TAB_EVENTS = 6
    Public Const C_TAB_WALKING = 7

    Public Const C_MAX_COLLAR_LINES = 6
    Private oleDBTrans As OleDb.OleDbTransaction
    ''' <summary>
    ''' Multiplier used only in the unlock-code check in main_pre_new.
    ''' </summary>
    Private Const C_UNLOCK = 378603

    Private REG_DWORD As Integer = 0
    Private REG_SZ As Integer = 1
    Private HKEY_LOCAL_MACHINE As Integer = &H80000002
    Private KEY_QUERY_VALUE As Integer = &H1
    Private KEY_WOW64_64KEY As Integer = &H100
    Private KEY_WOW64_32KEY As Integer = &H200

    Public bDumpSQL As Boolean = True

    ''' <summary>
    ''' Opens HKLM in the registry view that matches the OS bitness, so a 32-bit process on 64-bit
    ''' Windows reads the native Cryptography key rather than the redirected one. A missing key or
    ''' value surfaces as an exception to the caller.
    ''' </summary>
    Public Function fn_get_mguid() As String
        Dim rv As String
        Dim openkey As Microsoft.Win32.RegistryKey

        If Environment.Is64BitOperatingSystem Then
            openkey = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, Microsoft.Win32.RegistryView.Registry64)
        Else
            openkey = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, Microsoft.Win32.RegistryView.Registry32)
        End If

        openkey = openkey.OpenSubKey("SOFTWARE\Microsoft\Cryptography")
        rv = openkey.GetValue("MachineGuid").ToString
        openkey.Close()
        Return rv
    End Function

    ''' <summary>
    ''' Builds the machine serial from the registry GUID by taking 14 single characters at fixed
    ''' positions that skip the GUID's own hyphens. Hyphens are inserted after the 6th and 8th
    ''' picks, so the result is 16 characters long with hyphens at positions 7 and 10. main_pre_new
    ''' relies on that length and on those positions.
    ''' </summary>
    Private Function fn_create_id()
        Dim sProcessID As String

        sProcessID = fn_get_mguid()

        ' For a GUID beginning 12345678-9abc-def0-1234-56789abcdef0, the picks are 2,4,6,8,a,c
        ' then e,0 then 2,4,6,8,a,c. That gives 2468ac-e0-2468ac, which is then uppercased.
        fn_create_id = Mid(sProcessID, 2, 1) & Mid(sProcessID, 4, 1) & Mid(sProcessID, 6, 1) & Mid(sProcessID, 8, 1) & Mid(sProcessID, 11, 1) & Mid(sProcessID, 13, 1) & "-" & Mid(sProcessID, 16, 1) & Mid(sProcessID, 18, 1) & "-" & Mid(sProcessID, 21, 1) & Mid(sProcessID, 23, 1) & Mid(sProcessID, 26, 1) & Mid(sProcessID, 28, 1) & Mid(sProcessID, 30, 1) & Mid(sProcessID, 32, 1)
        fn_create_id = UCase(fn_create_id)
    End Function

    Private Sub pr_write_mguid(sCode As String)
        Dim sFilename As String

        ' Overwrites id.txt in the system folder; the False argument means replace, not append.
        sFilename = fn_folder("system") & "\id.txt"
        My.Computer.FileSystem.WriteAllText(sFilename, fn_create_id(sCode), False)
    End Sub

    ''' <summary>
    ''' Returns False when id.txt is absent; otherwise compares the file's full text with the
    ''' computed value.
    ''' </summary>
    Private Function fn_mguid_ok(sCode As String) As Boolean
        Dim sID As String, sFilename As String

        sFilename = fn_folder("system") & "\id.txt"
        If Not My.Computer.FileSystem.FileExists(sFilename) Then
            Return False
        End If

        sID = My.Computer.FileSystem.ReadAllText(sFilename)

        fn_mguid_ok = sID = fn_create_id(sCode)
    End Function

    ''' <summary>
    ''' Decides licensing mode before the main form exists. It warns about another running copy,
    ''' then makes sure id.txt holds this machine's serial. It then tries a stored unlock code or
    ''' prompts for one, and leaves gRestricted True unless a code matches the serial.
    ''' </summary>
    Public Sub main_pre_new()
        Dim oPrevInstance As Process, sSerial, sHostSerial, sUnlockFilename, sUnlock6, sSerialFilename, sUnlockInput, sUnlockInput6 As String

        'Check for previous instance
        oPrevInstance = checkInstance()
        ' Application.Exit does not return from this method, so the serial and unlock steps below
        ' still run even after the user chooses to stop.
        If Not oPrevInstance Is Nothing Then
            If MsgBox("LanreLix is already running, continue anyway?", vbCritical + vbYesNo + vbDefaultButton2 + vbQuestion) = vbNo Then
                Application.Exit()
            End If
        End If

        gRestricted = True
        sSerialFilename = fn_folder("system") & "\id.txt"
        gRegSerial = ""
        If My.Computer.FileSystem.FileExists(sSerialFilename) Then
            gRegSerial = My.Computer.FileSystem.ReadAllText(sSerialFilename)
        End If

        ' First run, or an empty file: derive the serial and store it so later starts read the
        ' same value.
        If gRegSerial = "" Then
            gRegSerial = fn_create_id()
            My.Computer.FileSystem.WriteAllText(sSerialFilename, gRegSerial, False)
        End If

        'Check code is genuine 
        sHostSerial = fn_create_id()
        ' A stored serial that differs from this machine's, such as an id.txt copied from another
        ' PC, or that is not exactly 16 characters, is replaced with the serial for this host.
        If gRegSerial <> sHostSerial OrElse Len(gRegSerial) <> 16 Then
            System.IO.File.Delete(sSerialFilename)
            ' If the file survives the delete, startup is stopped with a message rather than
            ' continuing with a foreign serial.
            If System.IO.File.Exists(sSerialFilename) Then
                MsgBox("LanreLix failed to reset your serial number " & gRegSerial & ", please contact us.", MsgBoxStyle.Critical)
                Application.Exit()
            End If
            gRegSerial = sHostSerial
            My.Computer.FileSystem.WriteAllText(sSerialFilename, gRegSerial, False)
        End If

        ' sSerialFilename now points at serial.txt, not id.txt. Only serial.txt and unlock.txt are
        ' removed after unlocking, so id.txt stays in place.
        sSerialFilename = fn_folder("system") & "\serial.txt"
        sUnlockFilename = fn_folder("system") & "\unlock.txt"
        sUnlock6 = fn_folder("system") & "\unlock6.txt"

        sUnlockInput = ""
        sUnlockInput6 = ""
        ' unlock6.txt holds a previously accepted code, which is tried without prompting.
        ' sUnlockInput6 remembers it so that the confirmation message and file rewrite happen only
        ' for a newly typed code.
        If My.Computer.FileSystem.FileExists(sUnlock6) Then
            sUnlockInput = My.Computer.FileSystem.ReadAllText(sUnlock6)
            sUnlockInput6 = sUnlockInput
        End If

        ' The loop ends when the prompt is left empty (restricted mode) or when a code matches. A
        ' wrong code clears the input, so the prompt appears again on the next pass.
        Do
            If sUnlockInput = "" Then
                sUnlockInput = InputBox("Your serial number is " & gRegSerial & "." & vbCrLf & vbCrLf & _
                                                     "This is the full version and has no time limits" & vbCrLf & _
                                                     "but it is limited to 25 customers and 50 pets." & vbCrLf & vbCrLf & _
                                                     "If you have an unlock code then please enter it below and click OK." & vbCrLf & vbCrLf & _
                                                     "Otherwise press OK (or Cancel) to start LanreLix with this restriction.", "Welcome to LanreLix Plus - V" & fn_version, "")
                If sUnlockInput = "" Then Exit Do
            End If

            ' The expected code is computed from the character codes of the 14 non-hyphen serial
            ' characters and C_UNLOCK. With uppercase hex characters (at most 70 each), the total
            ' stays below 14*70*378603 = 371,030,940, inside Integer range.
            Dim I, iUnlockCode As Integer
            iUnlockCode = 0
            For I = 1 To 16
                If I <> 7 And I <> 10 Then
                    iUnlockCode += Asc(Mid(gRegSerial, I, 1)) * C_UNLOCK
                End If
            Next I
            ' gUnlock keeps the raw input, which is what gets saved to unlock6.txt and compared
            ' with sUnlockInput6.
            gUnlock = sUnlockInput

            ' Input longer than 10 characters is read as a grouped form: three 3-character slices
            ' starting at positions 3, 8 and 13 are joined into nine characters. Shorter input is
            ' compared exactly as typed.
            If Len(gUnlock) > 10 Then
                sUnlockInput = Mid(gUnlock, 3, 3) & Mid(gUnlock, 8, 3) & Mid(gUnlock, 13, 3)
            Else
                sUnlockInput = gUnlock
            End If
            ' This is a text comparison with the decimal form of the number, so extra spaces or
            ' leading zeros make a correct value fail.
            If sUnlockInput <> CStr(iUnlockCode) Then
                MsgBox("The unlock code is incorrect.", vbInformation)
                sUnlockInput = ""
            Else
                If sUnlockInput6 <> gUnlock Then
                    MsgBox("LanreLix is now Full Version.", vbInformation)
                    My.Computer.FileSystem.WriteAllText(sUnlock6, gUnlock, False)
                End If
                gRestricted = False
                Exit Do
            End If
        Loop


        If Not gRestricted Then
            If My.Computer.FileSystem.FileExists(sSerialFilename) Then
                System.IO.File.Delete(sSerialFilename)
            End If
            If My.Computer.FileSystem.FileExists(sUnlockFilename) Then
                System.IO.File.Delete(sUnlockFilename)
            End If
        End If
    End Sub

    Public Sub main_pre()
        main_pre_new()
    End Sub

    ''' <summary>
    ''' Runs after a connection exists. Defaults are loaded before the pet count check, stored
    ''' preferences are loaded after it, and then the culture, database upgrade and system values
    ''' follow in that order.
    ''' </summary>
    Public Sub main_post()
        Dim bError As Boolean
        Dim rs As OleDb.OleDbDataReader

        'check db is correct version
        pr_default_prefs()
        If gRestricted Then
            rs = fn_select("select count(pet_no) as countpet from tblpet")
            rs.Read()
            ' A restricted copy refuses any database holding 55 or more pets; 54 pets passes and
            ' 55 exits.
            If CInt(rs("countpet")) >= 55 Then
                MsgBox("You are running a restricted version using an unrestricted database. Exiting.", vbCritical)
                Application.Exit()
            End If
            rs.Close()
        End If


        pr_read_prefs()


        ' The thread's culture is replaced by the myCulture instance before its patterns are
        ' edited, so the custom time format from preference 15 applies to both short and long time
        ' on this thread.
        If gPrefs(15) <> "Default" Then
            Threading.Thread.CurrentThread.CurrentCulture = myCulture
            myCulture.DateTimeFormat.ShortTimePattern = gPrefs(15)
            myCulture.DateTimeFormat.LongTimePattern = gPrefs(15)
        End If

        ' The Return stops main_post from reading system values from a database whose upgrade
        ' failed.
        If Not fn_dbupgrade(False) Then
            Application.Exit()
            Return
        End If

        gTradingName = LCase(fn_GetSystemValue("TRADING_NAME"))
        gTimeThreshold = fn_GetSystemValue("TIME_THRESHOLD")
        gBackupHours = fn_GetSystemValue("BACKUP_HOURS")
        gLastBackup = fn_find_last_backup()

    End Sub

    ''' <summary>
    ''' Connects to master, enables ad hoc distributed queries, and creates an empty database only
    ''' to learn the server's default data and log file paths. It then drops that database and
    ''' restores blank.bak, moving its logical files 'blank' and 'blank_log' to those paths. Any
    ''' failure is reported and the connection is closed.
    ''' </summary>
    Public Sub pr_create_database()
        Dim rs As OleDb.OleDbDataReader
        Dim sMDFfile, sLDFfile As String, sSQL As String
        Try
            If gConn.State = ConnectionState.Open Then gConn.Close()
            gConn.ConnectionString = "Provider=SQLOLEDB;Server=" & gSQLServer & ";Database=master;User ID=" & gSQLUser & ";Password=" & gSQLPassword & ";"
            gConn.Open()

            fn_sql_write("exec sp_configure 'show advanced options',1")
            fn_sql_write("reconfigure")
            fn_sql_write("exec sp_configure 'Ad Hoc Distributed Queries',1")
            fn_sql_write("reconfigure")
            ' Doubling ] keeps any name inside the bracketed identifier; doubling ' does the same
            ' inside string literals below.
            fn_sql_write("create database [" & Replace(gDBName, "]", "]]") & "]")

            rs = fn_select("select * from sys.master_files where name='" & Replace(gDBName, "'", "''") & "'")
            rs.Read()
            sMDFfile = rs("physical_name")
            rs.Close()

            ' Relies on SQL Server naming the log file <database>_log when CREATE DATABASE is
            ' given no file specification.
            rs = fn_select("select * from sys.master_files where name='" & Replace(gDBName, "'", "''") & "_log'")
            rs.Read()
            sLDFfile = rs("physical_name")
            rs.Close()

            fn_sql_write("drop database [" & Replace(gDBName, "]", "]]") & "]")
            sSQL = fn_folder("system") & "\blank.bak"
            fn_sql_write("restore database [" & Replace(gDBName, "]", "]]") & "] from disk='" & Replace(sSQL, "'", "''") & "' with replace," & "move 'blank' to '" & Replace(sMDFfile, "'", "''") & "'," & "move 'blank_log' to '" & Replace(sLDFfile, "'", "''") & "'")
            gConn.Close()
            MsgBox("Database " & gDBName & " successfully created.", vbInformation)
        Catch ex As Exception
            MsgBox("Error creating database: " & ex.Message, vbExclamation)
            gConn.Close()
        End Try
    End Sub


    ''' <summary>
    ''' The connection string is built only when it is empty, so clearing it forces a rebuild, as
    ''' fn_select does after a lost connection. With neither server nor UDL set, Jet is used; a UDL
    ''' file takes precedence over server settings. bExlclusive affects only the Jet string.
    ''' </summary>
    Public Sub pr_connect(Optional ByVal dbConn As OleDb.OleDbConnection = Nothing, Optional bExlclusive As Boolean = False)
        Dim sDBPassword As String, sConn As String
        If dbConn Is Nothing Then dbConn = gConn
        If dbConn.ConnectionString = "" Then
            If gSQLServer = "" And gSQLUDL = "" Then
                'access
                sDBPassword = IIf(gDBPassword = "", "null", "[" & gDBPassword & "]")
                sConn = "Provider=Microsoft.Jet.OLEDB.4.0; " & "Data Source=" & gDBName & "; " & "Jet OLEDB:Database Password=" & gDBPassword
                If bExlclusive Then sConn = sConn & "; Mode=Share Exclusive"
                dbConn.ConnectionString = sConn
            Else
                If gSQLUDL <> "" Then
                    dbConn.ConnectionString = "FILE NAME=" & gSQLUDL
                Else
                    dbConn.ConnectionString = "Provider=SQLOLEDB;" & "Server=" & gSQLServer & ";" & "Database=" & gDBName & ";" & "User ID=" & gSQLUser & ";" & "Password=" & gSQLPassword & ";"
                End If
            End If
        End If
        ' Registration in tblsystem happens each time a closed connection is opened here, not on
        ' every call.
        If dbConn.State <> ConnectionState.Open Then
            dbConn.Open()
            pr_log_connection()
        End If
    End Sub

    ''' <summary>
    ''' Records this process as the row PC_&lt;computer name&gt;_____&lt;process id&gt;, for example
    ''' PC_RECEPTION_____4120. Before inserting, it removes rows for this computer whose id is this
    ''' process or no longer a running copy.
    ''' </summary>
    Public Sub pr_log_connection()
        gPCName = My.Computer.Name
        gPID = System.Diagnostics.Process.GetCurrentProcess.Id
        gPAName = "PC_" & gPCName & "_____" & gPID
        ' Rows for exactly this computer name are cleared before inserting the current one, unless
        ' they belong to another copy of this program that is still running here.
        Dim rsConn As OleDb.OleDbDataReader, sPrefix As String, sDesc As String, iOldPID As Integer
        Dim lStale As New System.Collections.Generic.List(Of String)
        sPrefix = "PC_" & gPCName & "_____"
        ' In LIKE, _ matches any single character, so this query can also return rows for other
        ' computers. The ordinal StartsWith check below keeps only the exact prefix.
        rsConn = fn_command("select sys_description from tblsystem where sys_description like ?", sPrefix & "%").ExecuteReader
        While rsConn.Read
            sDesc = CStr(rsConn("sys_description"))
            ' TryParse drops rows whose suffix is not a plain integer, so rows from a different
            ' computer whose name merely extends this prefix are left alone.
            If sDesc.StartsWith(sPrefix, StringComparison.Ordinal) AndAlso Integer.TryParse(sDesc.Substring(sPrefix.Length), iOldPID) AndAlso (iOldPID = gPID OrElse Not fn_pa_running(iOldPID)) Then
                lStale.Add(sDesc)
            End If
        End While
        rsConn.Close()
        ' Deletes run only after the reader is closed, because the open reader holds the
        ' connection.
        For Each sDesc In lStale
            fn_command("delete from tblsystem where sys_description = ?", sDesc).ExecuteNonQuery()
        Next
        ' sys_id is limited to 20 characters. sys_value holds the time of registration, which
        ' pr_update_connection refreshes.
        fn_sql_write("insert into tblsystem (sys_id, sys_type, sys_description, sys_value) values ('" & Replace(Left(gPAName, 20), "'", "''") & "','S','" & Replace(gPAName, "'", "''") & "', '" & Now.ToString & "' )")
    End Sub

    ''' <summary>
    ''' Comparing process names keeps a recycled process id belonging to an unrelated program from
    ''' counting as a live copy. GetProcessById throws when no such process exists, which is
    ''' reported as False.
    ''' </summary>
    Private Function fn_pa_running(iPID As Integer) As Boolean
        Try
            Return System.Diagnostics.Process.GetProcessById(iPID).ProcessName = System.Diagnostics.Process.GetCurrentProcess.ProcessName
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Sub pr_remove_connection()
        Try
            fn_sql_write("delete from tblsystem where sys_description = '" & Replace(gPAName, "'", "''") & "'")
        Catch ex As Exception
            'ignore error
        End Try
    End Sub

    ''' <summary>
    ''' Periodic heartbeat. If another copy has set this row's value to the closing marker text, the
    ''' row is deleted and the application exits; otherwise the timestamp is refreshed.
    ''' </summary>
    Public Sub pr_update_connection()
        Dim rs As OleDb.OleDbDataReader, sCode As String
        Try
            rs = fn_select("select sys_value from tblsystem where sys_description='" & Replace(gPAName, "'", "''") & "' ")
            sCode = ""
            If rs.Read Then
                sCode = rs("sys_value")
            End If
            rs.Close()
            If sCode = "Closing PetAdmin ..." Then
                fn_sql_write_connection("delete from tblsystem where sys_description = '" & Replace(gPAName, "'", "''") & "'")
                Application.Exit()
            Else
                fn_sql_write_connection("update tblsystem set sys_value='" & Now.ToString & "' where sys_description='" & Replace(gPAName, "'", "''") & "'")
            End If
        Catch ex As Exception
            'ignore error, probably the connection record has been deleted
        End Try
    End Sub

    Public Sub pr_debug(s As String)
        Dim sDebugFile As String
        Try
            ' One file per day named debug_yyyyMMdd.txt, with each entry appended after a blank
            ' line and a timestamp.
            sDebugFile = fn_folder("temp") & "\debug_" & String.Format("{0:yyyyMMdd}", Today) & ".txt"
            My.Computer.FileSystem.WriteAllText(sDebugFile, vbCrLf & Now.ToString & vbCrLf & s, True)
        Catch ex As Exception
            'ignore error
        End Try
    End Sub

    ''' <summary>
    ''' Keeps a static writer open across calls and reopens it when the day's file name changes,
    ''' writing a database header line at each switch. Nothing is logged before a database name is
    ''' known, and write errors are ignored.
    ''' </summary>
    Public Sub pr_dump_screen(sType As String, sName As String, Optional sParam1 As String = "", Optional sValue1 As String = "")
        Dim sDebugFile As String

        Static sLastDebugFile As String = ""
        Static m_stream As StreamWriter
        If gDBName = "" Then Return

        ' Logging is on when preference 136 is "Y" or the LANRELIXSYS environment variable equals
        ' "LANRELIXSYS".
        If preferences.gPrefs(136) <> "Y" And Environment.GetEnvironmentVariable("LANRELIXSYS") <> "LANRELIXSYS" Then Return
        Try

            ' The file has no extension; one file per day, for example screen_yyyy_MM_dd.
            sDebugFile = fn_folder("debug") & "\screen_" & String.Format("{0:yyyy_MM_dd}", Today)

            If sDebugFile <> sLastDebugFile Then
                sLastDebugFile = sDebugFile
                If m_stream Is Nothing Then
                    m_stream = File.AppendText(sDebugFile)
                Else
                    m_stream.Flush()
                    m_stream.Close()
                    m_stream = File.AppendText(sDebugFile)
                End If

                m_stream.WriteLine(Now.ToString & " DATABASE: " & gDBName & vbCrLf)
            End If

            m_stream.WriteLine(Now.ToString & " : " & sType & " Screen : " & sName & " : " & sParam1 & " : " & sValue1 & vbCrLf)
            m_stream.Flush()
        Catch ex As Exception
            'ignore error
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same per-day writer scheme as pr_dump_screen, but also records which caller issued
    ''' the SQL. It skips the first two "at PA.common." stack frames (this method and its wrapper),
    ''' then takes the next "at PA." frame up to the "(".
    ''' </summary>
    Private Sub pr_dump_sql(sSQL As String)
        Dim sDebugFile As String, I As Integer, sTrace As String

        Static sLastDebugFile As String = ""
        Static m_stream As StreamWriter
        If preferences.gPrefs(136) <> "Y" And Environment.GetEnvironmentVariable("LANRELIXSYS") <> "LANRELIXSYS" Then Return
        Try

            sDebugFile = fn_folder("debug") & "\sql_" & String.Format("{0:yyyy_MM_dd}", Today)

            If sDebugFile <> sLastDebugFile Then
                sLastDebugFile = sDebugFile
                If m_stream Is Nothing Then
                    m_stream = File.AppendText(sDebugFile)
                Else
                    m_stream.Flush()
                    m_stream.Close()
                    m_stream = File.AppendText(sDebugFile)
                End If

                m_stream.WriteLine(Now.ToString & " DATABASE: " & gDBName & vbCrLf)
            End If
            I = 0
            ' Example: frames pr_dump_sql, fn_select, then PA.frmX.Load(...) produce the caller
            ' text PA.frmX.Load. If a step finds nothing, the resulting error is swallowed and
            ' that statement is not logged.
            sTrace = Environment.StackTrace
            I = InStr(sTrace, "at PA.common.")
            sTrace = Mid(sTrace, I + 1)
            I = InStr(sTrace, "at PA.common.")
            sTrace = Mid(sTrace, I + 1)
            I = InStr(sTrace, "at PA.")
            sTrace = Mid(sTrace, I + 3)
            I = InStr(sTrace, "(")
            sTrace = Mid(sTrace, 1, I - 1)
            m_stream.WriteLine(Now.ToString & " : " & sTrace & vbCrLf & sSQL & vbCrLf)
            m_stream.Flush()
        Catch ex As Exception
            'ignore error
        End Try
    End Sub

    ''' <summary>
    ''' Opens gConn directly rather than through pr_connect, so the connection string must already
    ''' be set. Returns the row count reported by ExecuteNonQuery, and errors propagate to the
    ''' caller.
    ''' </summary>
    Public Function fn_stored_procedure(sProc As String) As Integer
        Dim oCmd As OleDb.OleDbCommand

        pr_dump_sql("Calling stored procedure " & sProc)

        If gConn.State <> ConnectionState.Open Then gConn.Open()
        oCmd = New OleDb.OleDbCommand
        oCmd.Connection = gConn
        oCmd.CommandType = CommandType.StoredProcedure

        oCmd.CommandText = sProc
        If gInsideTrans Then
            oCmd.Transaction = oleDBTrans
        Else
            oCmd.Transaction = Nothing
        End If
        fn_stored_procedure = oCmd.ExecuteNonQuery
    End Function

    ''' <summary>
    ''' Passes two named string parameters and returns 0 on success. On failure it shows the error
    ''' text and returns 1 instead of throwing.
    ''' </summary>
    Public Function fn_stored_procedure(sProc As String, sParam1 As String, sParamValue1 As String, sParam2 As String, sParamValue2 As String) As Integer
        Dim oCmd As OleDb.OleDbCommand

        pr_dump_sql("Calling stored procedure " & sProc & " with parameters " & sParamValue1 & ", " & sParamValue2)


        If gConn.State <> ConnectionState.Open Then gConn.Open()
        oCmd = New OleDb.OleDbCommand
        ' A CommandTimeout of 0 lets the procedure run with no time limit.
        oCmd.CommandTimeout = 0
        oCmd.Connection = gConn
        oCmd.CommandType = CommandType.StoredProcedure

        oCmd.CommandText = sProc
        oCmd.Parameters.Clear()
        oCmd.Parameters.AddWithValue(sParam1, sParamValue1)
        oCmd.Parameters.AddWithValue(sParam2, sParamValue2)

        If gInsideTrans Then
            oCmd.Transaction = oleDBTrans
        Else
            oCmd.Transaction = Nothing
        End If

        Try
            oCmd.ExecuteNonQuery()
            fn_stored_procedure = 0

        Catch ex As Exception
            MsgBox("ERROR: Please provide the following error text to your LanreLix technical support person." & vbCrLf & vbCrLf & ex.Message)
            fn_stored_procedure = 1
        End Try

    End Function


    ''' <summary>
    ''' Every call reuses the shared gComm. Inside a transaction an error propagates at once.
    ''' Outside one, a lost connection gets one reconnect and retry, while any other error is
    ''' rethrown.
    ''' </summary>
    Public Function fn_select(ByVal sSQL As String) As OleDb.OleDbDataReader
        pr_dump_sql(sSQL)
        If gConn.State <> ConnectionState.Open Then gConn.Open()
        gComm.Connection = gConn
        gComm.CommandType = CommandType.Text
        gComm.CommandText = sSQL

        If gInsideTrans Then
            gComm.Transaction = oleDBTrans
            fn_select = gComm.ExecuteReader
        Else
            Try
                gComm.Transaction = Nothing 'added for exlcusive mode (otherwise get a transaction has completed error)
                fn_select = gComm.ExecuteReader
            Catch ex As Exception
                ' The text "isk or network error" leaves off the first letter so it matches both
                ' "Disk" and "disk".
                If InStr(ex.Message, "isk or network error") > 0 Or InStr(ex.Message, "database engine cannot find the input table or query") > 0 Then
                    frmXMainMDI.AlertMsg.Show(frmXMainMDI, "LanreLix", "DATABASE CONNECTION LOST ... trying to reconnect ...")
                    gConn.Close()
                    ' Clearing the connection string makes pr_connect rebuild it from the current
                    ' settings instead of reusing the old one.
                    gConn.ConnectionString = "" 'force a recalculation
                    pr_connect()
                    gComm.Connection = gConn
                    ' A failure on this retry is not caught here and goes to the caller.
                    fn_select = gComm.ExecuteReader
                Else
                    Throw ex
                End If
            End Try
        End If
    End Function

    ''' <summary>
    ''' A value type held in gExtra. Assigning it copies the scalar fields, but the Bookmarks array
    ''' is shared by reference between copies.
    ''' </summary>
    Public Structure tExtra
        Dim iPetsPerKennel As Integer, sPayCode As String, sLastSave As String, sLastSort As String, Bookmarks() As String, iBookmarkPointer As Integer, CTrade As Double, sBookmarkText As String
    End Structure

End Module

End Namespace
