<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' A fresh copy of the starter database (002_PA/data/lanrelixdb.mdb, made by the build from schema.sql),
' connected as frmXDatabase's Connect does it.
Module TestDb
    ' Mono finalizes every object still alive when the runner ends, after it has written the results; there libgdiplus
    ' can free a font twice, and the runner then hangs in Mono's crash report. It ends with its own exit code first.
    Sub New()
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub()
                                                            Console.Out.Flush()
                                                            pr_exit(Environment.ExitCode)
                                                        End Sub
    End Sub
    <Runtime.InteropServices.DllImport("libc", EntryPoint:="_exit")>
    Private Sub pr_exit(ByVal iCode As Integer)
    End Sub

    Public ReadOnly StarterDb As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "002_PA", "data", "lanrelixdb.mdb"))

    Function fn_fresh_copy() As String
        Dim sFile As String = IO.Path.Combine(IO.Path.GetTempPath(), "pa_test_" & Guid.NewGuid.ToString("N") & ".mdb")
        IO.File.Copy(StarterDb, sFile)
        Return sFile
    End Function

    ' Closes any open connection, then connects to a fresh copy; with bUpgrade, brings it to the latest version.
    Sub pr_connect_fresh(Optional ByVal bUpgrade As Boolean = True)
        If common.gConn.State = ConnectionState.Open Then common.gConn.Close()
        common.gConn.ConnectionString = ""
        common.gDBName = fn_fresh_copy()
        common.gDBPassword = ""
        common.gSQLServer = ""
        common.gSQLUDL = ""
        ' A fresh database has no users, so nobody is logged on.
        common.gUser = ""
        common.gUserName = ""
        common.pr_connect(Nothing, False)
        If bUpgrade Then Assert.True(dbupgrade.fn_dbupgrade(True))
    End Sub

    ' Runs a step that opens forms on its own STA thread, as the program's UI thread would, and hands on its error.
    Sub pr_run_sta(ByVal oBody As Action)
        Dim oError As Exception = Nothing
        Dim t As New System.Threading.Thread(Sub()
                                                 Try
                                                     oBody()
                                                 Catch ex As Exception
                                                     oError = ex
                                                 End Try
                                             End Sub)
        t.SetApartmentState(System.Threading.ApartmentState.STA)
        t.Start()
        If Not t.Join(TimeSpan.FromMinutes(4)) Then
            t.Abort()
            Throw New TimeoutException("the forms did not close")
        End If
        If oError IsNot Nothing Then Throw New Exception(oError.ToString(), oError)
    End Sub

    ' Starts the services stand-in (stubs/services) on three free ports (http, ftp, smtp) under a fresh folder and
    ' waits until its web side answers; gives the process, the folder and the ports.
    Function fn_start_services(ByRef sRoot As String, ByRef aPorts As Integer()) As Process
        sRoot = IO.Path.Combine(IO.Path.GetTempPath(), "pa_svc_" & Guid.NewGuid.ToString("N"))
        aPorts = New Integer(2) {}
        For i As Integer = 0 To 2
            Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
            l.Start()
            aPorts(i) = CType(l.LocalEndpoint, Net.IPEndPoint).Port
            l.Stop()
        Next
        Dim sScript As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "stubs", "services", "services.py"))
        Dim p As Process = Process.Start(New ProcessStartInfo("/usr/bin/python3", String.Format("""{0}"" --root ""{1}"" --http-port {2} --ftp-port {3} --smtp-port {4}", sScript, sRoot, aPorts(0), aPorts(1), aPorts(2))) With {.UseShellExecute = False})
        Dim wc As New Net.WebClient
        For i As Integer = 1 To 50
            Try
                wc.DownloadString("http://127.0.0.1:" & aPorts(0) & "/online/export.php")
                Exit For
            Catch ex As Exception
                Threading.Thread.Sleep(200)
            End Try
        Next
        Return p
    End Function

    ' The first column of the first row, or Nothing when there is no row.
    Function fn_scalar(ByVal sSQL As String) As Object
        Dim rs = common.fn_select(sSQL)
        Dim o As Object = Nothing
        If rs.Read() Then o = rs(0)
        rs.Close()
        Return o
    End Function
End Module
