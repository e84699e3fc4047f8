' Two PCs on one database file, each seeing what the other writes while both run.
Public Class SharedDatabaseTests

    ' This copy leaves a reader open, as the program does in many places; the other PC's Shutdown, written
    ' through its own connection, is seen by this copy's next heartbeat, which removes its row.
    <Fact>
    Public Sub AnotherPcsWriteIsSeenWhileAReaderStaysOpen()
        TestDb.pr_connect_fresh()
        Dim sRow As String = "select sys_value from tblsystem where sys_description='" & common.gPAName & "'"
        Dim rsOpen = common.fn_select(sRow)
        Assert.True(rsOpen.Read())
        Using cnOther As Data.Common.DbConnection = Activator.CreateInstance(common.gConn.GetType(), common.gConn.ConnectionString)
            cnOther.Open()
            Dim cmd = cnOther.CreateCommand()
            cmd.CommandText = "update tblsystem set sys_value='Closing PetAdmin ...' where sys_description='" & common.gPAName & "'"
            cmd.ExecuteNonQuery()
        End Using
        common.pr_update_connection()
        Assert.Null(TestDb.fn_scalar(sRow))
        rsOpen.Close()
    End Sub

End Class
