<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' A fresh copy of the starter database (002_PA/data/lanrelixdb.mdb, made by the build from schema.sql),
' connected as frmXDatabase's Connect does it.
Module TestDb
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

    ' The first column of the first row, or Nothing when there is no row.
    Function fn_scalar(ByVal sSQL As String) As Object
        Dim rs = common.fn_select(sSQL)
        Dim o As Object = Nothing
        If rs.Read() Then o = rs(0)
        rs.Close()
        Return o
    End Function
End Module
