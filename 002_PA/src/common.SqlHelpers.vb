Imports Microsoft.VisualBasic
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports System.IO
Imports DevExpress.XtraGrid.Views.Grid
Imports System.ComponentModel
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.IO.Compression
Imports System.Drawing.Printing
Imports System.Reflection
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraScheduler.Drawing
Imports DevExpress.XtraScheduler.Reporting
Imports System.Net.Mail
Imports System.Globalization


Namespace PA
Partial Public Module common


    'globals



    'Insert any query and return nested datareader
    Public Function fn_select_nested(ByVal sSQL As String) As OleDb.OleDbDataReader
        Dim comDS As OleDb.OleDbDataReader

        pr_dump_sql(sSQL)

        If gConn.State <> ConnectionState.Open Then
            gConn.Open()
        End If
        gCommNested.Connection = gConn
        gCommNested.CommandType = CommandType.Text
        gCommNested.CommandText = sSQL
        If gInsideTrans = True Then
            gCommNested.Transaction = oleDBTrans
        Else
            gCommNested.Transaction = Nothing
        End If
        comDS = gCommNested.ExecuteReader()
        Return comDS


    End Function

    Public Function fn_select_nested_nested(ByVal sSQL As String) As OleDb.OleDbDataReader
        Dim comDS As OleDb.OleDbDataReader
        pr_dump_sql(sSQL)

        If gConn.State <> ConnectionState.Open Then
            gConn.Open()
        End If
        gCommNestedNested.Connection = gConn
        gCommNestedNested.CommandType = CommandType.Text
        gCommNestedNested.CommandText = sSQL
        If gInsideTrans = True Then
            gCommNestedNested.Transaction = oleDBTrans
        Else
            gCommNestedNested.Transaction = Nothing
        End If
        comDS = gCommNestedNested.ExecuteReader()
        Return comDS
    End Function

    Public Function fn_select_thread(ByVal dbConn As OleDb.OleDbConnection, ByVal dbComm As OleDb.OleDbCommand, ByVal DBTrans As OleDb.OleDbTransaction, ByVal sSQL As String) As OleDb.OleDbDataReader
        Dim comDS As OleDb.OleDbDataReader

        pr_dump_sql(sSQL)

        If dbConn.State <> ConnectionState.Open Then
            dbConn.Open()
        End If
        dbComm.Connection = dbConn
        dbComm.CommandType = CommandType.Text
        dbComm.CommandText = sSQL
        dbComm.Transaction = DBTrans
        comDS = dbComm.ExecuteReader()
        Return comDS


    End Function

    Public Function fn_select_da(ByVal sSQL As String) As DataTable
        Dim da As OleDb.OleDbDataAdapter
        Dim dt As DataTable

        pr_dump_sql(sSQL)

        If gConn.State <> ConnectionState.Open Then
            gConn.Open()
        End If
        gComm.Connection = gConn
        gComm.CommandType = CommandType.Text
        gComm.CommandText = sSQL
        da = New OleDb.OleDbDataAdapter(gComm)
        dt = New DataTable
        da.Fill(dt)
        Return dt

    End Function

    Public Function fn_sql_write(ByVal sSQL As String) As Integer
        Dim iResult As Integer                           'returned values

        pr_dump_sql(sSQL)

        If gConn.State <> ConnectionState.Open Then
            gConn.Open()
        End If
        gCommWrite.Connection = gConn
        gCommWrite.CommandType = CommandType.Text
        gCommWrite.CommandText = sSQL

        gCommWrite.Transaction = oleDBTrans
        If gInsideTrans = True Then
            gCommWrite.Transaction = oleDBTrans
        Else
            gCommWrite.Transaction = Nothing
        End If
        iResult = gCommWrite.ExecuteNonQuery()
        Return iResult

    End Function

    Public Function fn_sql_write_thread(ByVal dbConn As OleDb.OleDbConnection, ByVal dbComm As OleDb.OleDbCommand, ByVal DBTrans As OleDb.OleDbTransaction, ByVal sSQL As String) As Integer
        Dim iResult As Integer                           'returned values

        pr_dump_sql(sSQL)

        If dbConn.State <> ConnectionState.Open Then
            dbConn.Open()
        End If
        dbComm.Connection = dbConn
        dbComm.CommandType = CommandType.Text
        dbComm.CommandText = sSQL
        dbComm.Transaction = DBTrans
        iResult = dbComm.ExecuteNonQuery()
        Return iResult

    End Function

    Public Function fn_sql_write_connection(ByVal sSQL As String) As Integer
        Dim iResult As Integer
        pr_dump_sql(sSQL)

        If gConn.State <> ConnectionState.Open Then
            gConn.Open()
        End If
        gCommConnection.Connection = gConn
        gCommConnection.CommandType = CommandType.Text
        gCommConnection.CommandText = sSQL

        gCommConnection.Transaction = oleDBTrans
        If gInsideTrans = True Then
            gCommConnection.Transaction = oleDBTrans
        Else
            gCommConnection.Transaction = Nothing
        End If
        iResult = gCommConnection.ExecuteNonQuery()
        Return iResult


    End Function

    Public Function fn_GetIdentity() As Integer
        Dim dbComm As OleDb.OleDbCommand
        Dim iResult As Integer                           'returned values
        dbComm = New OleDb.OleDbCommand("select @@identity", gConn)
        If gInsideTrans = True Then
            dbComm.Transaction = oleDBTrans
        Else
            dbComm.Transaction = Nothing
        End If
        iResult = CInt(dbComm.ExecuteScalar)
        dbComm.Dispose()
        dbComm = Nothing
        Return iResult
    End Function

    Public Function fn_GetCount(ByVal ipSQL As String) As Integer
        Dim dbComm As OleDb.OleDbCommand
        Dim iResult As Integer                           'returned values

        pr_dump_sql(ipSQL)

        dbComm = New OleDb.OleDbCommand(ipSQL, gConn)
        If gInsideTrans = True Then
            dbComm.Transaction = oleDBTrans
        Else
            dbComm.Transaction = Nothing
        End If
        iResult = CInt(dbComm.ExecuteScalar)
        dbComm.Dispose()
        dbComm = Nothing
        Return iResult

    End Function

    Public Function fn_SQLlowercase(ByVal s As String) As String
        If gSQLServer = "" Then
            Return " lcase(" & s & ") "
        Else
            Return " lower(" & s & ") "
        End If
    End Function

    Public Function fn_SQLuppercase(ByVal s As String) As String
        If gSQLServer = "" Then
            Return " ucase(" & s & ") "
        Else
            Return " upper(" & s & ") "
        End If
    End Function

    Public Function fn_SQLmemo(sMemo As String) As String
        If gSQLServer = "" Then
            Return sMemo
        Else
            Return "cast(" & sMemo & " as nvarchar(max))"
        End If
    End Function

    Public Function fn_SQLdate(sDate As Date) As String
        If gSQLServer = "" Then
            Return String.Format("#{0:yyyy-MM-dd}#", sDate)
        Else
            Return String.Format("convert(datetime,'{0:yyyy-MM-dd}')", sDate)
        End If
    End Function

    Public Function fn_SQLdateTime(sDate As Date) As String
        If gSQLServer = "" Then
            Return String.Format("#{0:yyyy-MM-dd HH:mm:ss}#", sDate)
        Else
            Return String.Format("convert(datetime,'{0:yyyy-MM-dd HH:mm:ss}')", sDate)
        End If
    End Function


    Public Function fn_GetParentFolderName(sPath As String) As String
        Dim iPos As Integer
        iPos = sPath.LastIndexOfAny(New Char() {"\"c, "/"c})
        Return sPath.Substring(0, iPos)
    End Function

    Public Sub pr_begin_transaction()

        If gInsideTrans = True Then
            MsgBox("Warning: your last save may not have been written to the database." & vbNewLine & "The transaction was left open and will be closed to prevent errors.")
            pr_rollback_transaction()
        End If
        oleDBTrans = gConn.BeginTransaction()
        gInsideTrans = True

    End Sub

    Public Sub pr_commit_transaction()

        oleDBTrans.Commit()
        gInsideTrans = False

    End Sub

    Public Sub pr_rollback_transaction()

        oleDBTrans.Rollback()
        gInsideTrans = False

    End Sub

    Public Function fn_GetSystemValue(ByVal strSysId As String) As String
        Return fn_GetSystemValue(strSysId, "")
    End Function

    Public Function fn_GetSystemValue(ByVal strSysId As String, sValue As String) As String
        Dim bSystem As Boolean


        fn_GetSystemValue = sValue
        bSystem = False

        Dim iDS = fn_select("select sys_type, sys_value from tblsystem where sys_id = '" & fn_Quotes(Trim(strSysId)) & "'")
        While iDS.Read
            fn_GetSystemValue = CStr(iDS.Item("sys_value"))
            bSystem = True
        End While
        iDS.Close()
        If Not bSystem Then
            fn_sql_write("insert into tblsystem (sys_id, sys_type, sys_description, sys_value) values ('" & fn_Quotes(strSysId) & "', 'S', '" & fn_Quotes(strSysId) & "', '" & fn_Quotes(sValue) & "')")
        End If

    End Function
    Function fn_mysql_newline(ByVal strInput As String) As String
        Dim iPos As Integer
        Dim strProcess As String
        Dim strOneChar As String
        strProcess = ""
        strOneChar = ""

        For iPos = 1 To Len(strInput)
            strOneChar = Mid(strInput, iPos, 1)
            If strOneChar = vbCr Then
                strProcess = strProcess & "|"
            ElseIf strOneChar = vbLf Then
                strProcess = strProcess & "|"
            Else
                strProcess = strProcess & strOneChar
            End If

        Next
        Return strProcess
    End Function

    Public Function fn_Quotes(ByVal strInput As String) As String
        Dim iPos As Integer
        Dim strProcess As String
        Dim strOneChar As String
        strProcess = ""
        strOneChar = ""

        For iPos = 1 To Len(strInput)
            strOneChar = Mid(strInput, iPos, 1)
            strProcess = strProcess & strOneChar
            If strOneChar = "'" Then
                strProcess = strProcess & "'"
            End If
        Next
        Return strProcess
    End Function

    Public Function fn_StripAmpersand(ByVal strInput As String) As String
        Dim iPos As Integer
        Dim strProcess As String
        Dim strOneChar As String
        strProcess = ""
        strOneChar = ""

        For iPos = 1 To Len(strInput)
            strOneChar = Mid(strInput, iPos, 1)

            If strOneChar <> "&" Then
                strProcess = strProcess & strOneChar
            End If

        Next
        Return strProcess
    End Function
    Public Function fn_SetSystemValue(ByVal strSysId As String, ByVal strSysValue As Object) As Boolean
        fn_sql_write("update tblsystem set sys_value = '" & fn_Quotes(CStr(strSysValue)) & "' where sys_id = '" & fn_Quotes(Trim(strSysId)) & "'")
        Return True
    End Function

    Public Function fn_decode_backupname(sFile As String) As String
        Return Mid(sFile, 5, 4) & "-" & Mid(sFile, 9, 2) & "-" & Mid(sFile, 11, 2) & " " & Mid(sFile, 14, 2) & ":" & Mid(sFile, 16, 2) & ":" & Mid(sFile, 18, 2)
    End Function
    Public Function fn_encode_backupname(sDate As Date, bAuto As Boolean) As String
        If gSQLServer = "" Then
            If bAuto = True Then
                Return String.Format("bup_{0:yyyyMMdd_HHmmss}_auto.mdb", sDate)
            Else
                Return String.Format("bup_{0:yyyyMMdd_HHmmss}.mdb", sDate)
            End If
        Else
            If bAuto = True Then
                Return String.Format("sql_{0:yyyyMMdd_HHmmss}_auto.bak", sDate)
            Else
                Return String.Format("sql_{0:yyyyMMdd_HHmmss}.bak", sDate)
            End If
        End If
    End Function

    Public Sub pr_ErrMsg(ByVal ipDesc As String)

        Dim strErrMsg = "Error while " & ipDesc & vbNewLine & "Error: " & Err.Number & vbNewLine & "Description: " & Err.Description()
        MsgBox(strErrMsg, MsgBoxStyle.Critical)


    End Sub

    Public Function fn_find_last_backup() As String
        Return fn_GetSystemValue("LAST_BACKUP")
    End Function

    Public Function fn_find_file(sDir As String, sFile As String) As String
        Dim sPath As String = ""
        If System.IO.File.Exists(sDir & "\" & sFile) Then
            sPath = sDir & "\" & sFile
        Else
            For Each d In Directory.GetDirectories(sDir)
                Dim sFound As String = fn_find_file(d, sFile)
                If sFound <> "" Then
                    sPath = sFound
                    Exit For
                End If
            Next
        End If
        Return sPath
    End Function

    Public Function fn_iif(sTest As String, sTrue As String, sFalse As String) As String
        If gSQLServer = "" Then
            Return "iif(" & sTest & "," & sTrue & "," & sFalse & ") "
        Else
            Return "case when " & sTest & " then " & sTrue & " else " & sFalse & " end "
        End If
    End Function
    Public Function fn_country_code() As String

        Dim sCulture As String = CultureInfo.CurrentCulture.ToString()
        Select Case sCulture
            Case "en-AU"
                Return "AUS"
        End Select
        Return System.Globalization.CultureInfo.CurrentCulture.ToString()
    End Function

    Public Function fnCheckUnique(ipTable As String, ipCol As String, ipValue As String, ipKeyName As String, ipKeyValue As Integer) As Boolean
        Dim bOK As Boolean = False
        Dim sSQL As String

        sSQL = "select count(*) from " & ipTable & " where " & ipCol & " = '" & fn_Quotes(LCase(Trim(ipValue))) & "'"
        'when changing an existing record, leave that record out of the check
        If ipKeyValue <> 0 Then
            sSQL = sSQL & " and " & ipKeyName & " <> " & ipKeyValue
        End If

        Dim cnt As Integer = fn_GetCount(sSQL)
        If cnt > 0 Then
            bOK = False
            MsgBox("The record you are trying to insert or modify already exists.", MsgBoxStyle.Critical)
        Else
            bOK = True
        End If
        Return bOK
    End Function


End Module
End Namespace
