Public Class StartupTests
    <Fact>
    Public Sub ConnectUpgradesTheStarterDatabaseOnce()
        TestDb.pr_connect_fresh(False)
        Assert.Equal("100", common.fn_GetSystemValue("DB_VERSION"))
        Assert.True(dbupgrade.fn_dbupgrade(True))
        Assert.Equal("110800", common.fn_GetSystemValue("DB_VERSION"))
        ' The next connect finds the latest version and runs no step.
        Assert.True(dbupgrade.fn_dbupgrade(True))
        ' Connecting records this workstation in tblsystem.
        Dim rs = common.fn_select("select count(*) from tblsystem where sys_description = '" & common.gPAName & "'")
        rs.Read()
        Assert.Equal(1, CInt(rs(0)))
        rs.Close()
    End Sub
End Class
