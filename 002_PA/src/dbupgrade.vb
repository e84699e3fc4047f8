' Brings the database schema up to the version this build expects. fn_dbupgrade reads the stored
' DB_VERSION and compares it with C_LATEST_VERSION. Unless running quietly, it asks for
' confirmation, then calls fn_upgrade, which runs the version steps in ascending order starting
' from the stored version and stops at the first one that fails. DB_VERSION is rewritten only
' after every step succeeds. For SQL Server installs, pr_upgrade_sp separately reloads three
' stored procedures whenever the recorded SP_VERSION differs from fn_version(). The steps shown
' here branch on gSQLServer, using Access SQL when it is empty and SQL Server SQL otherwise, and
' they swallow errors from DDL that may already have been applied.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.IO

Namespace PA
Partial Module dbupgrade

	''' <summary>
	''' Shared reader that the step functions fill from fn_select to check that a newly created
	''' table can be queried; it is closed straight after that check.
	''' </summary>
	Private RS As System.Data.OleDb.OleDbDataReader

	''' <summary>
	''' When set, the stored version is overridden with 110200, so fn_upgrade reruns every step from
	''' v110204 onward (v110204, v110600, v110601, v110700, v110800) even on a current database,
	''' relying on those steps ignoring DDL that was already applied.
	''' </summary>
	Public gForceUpgrade As Boolean = False

	''' <summary>
	''' Recent versions use major, two-digit minor, two-digit patch, so 11.8.0 is 110800 and 11.6.1
	''' is 110601, compared as plain integers. The last step in fn_upgrade is gated on this
	''' constant, so before raising it for a new step, change that gate to the literal 110800;
	''' otherwise databases already at 110800 would run v110800 again.
	''' </summary>
	Private Const C_LATEST_VERSION As Integer = 110800  '+++ Version 11.8.0

	''' <summary>
	''' Returns True only when the database ends at C_LATEST_VERSION. It returns False when the user
	''' declines, a step fails, the version write fails, or the database is newer than the software.
	''' bQuiet auto-confirms and hides the success and failure boxes, but not the newer-database
	''' warning.
	''' </summary>
	Public Function fn_dbupgrade(ByVal bQuiet As Boolean) As Boolean
		Dim intReply As DialogResult
		Dim bUpgradeOK As Boolean
		Dim lVersion As Integer
		Dim strVersion As String

		strVersion = fn_GetSystemValue("DB_VERSION")
		If gForceUpgrade Then strVersion = CStr(110200)
		' When no stored version is detected, lVersion becomes 100, below the first step threshold
		' of 120, so every step in fn_upgrade runs.
		If IsDbNull(strVersion) Then
			lVersion = 100
		Else
			' CInt raises on non-numeric text, and nothing here catches it.
			lVersion = CInt(strVersion)
		End If

    'BEGIN Rev.2013-08-21_0002
    If gSQLServer <> "" And gServer = True Then
      ' Called before the version comparison, so procedures are reloaded even when the schema is
      ' current or newer than the software.
      pr_upgrade_sp()
    End If
    'END Rev.2013-08-21_0002

    'Upgrade from Access, SQL Server Express or MySQL database
    If lVersion < C_LATEST_VERSION Then
      ' Quiet mode behaves as if the user answered Yes.
      If bQuiet Then
        intReply = vbYes
      Else
        ' DefaultButton2 makes No the default, so pressing Enter declines the upgrade.
        intReply = MsgBox("Your database needs to be upgraded to match this version of PetAdmin." & vbNewLine & _
                        "Please make sure you have a safe backup (or copy) of your database before you upgrade." & vbNewLine & vbNewLine & _
                        "OK to upgrade now?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2)
      End If

      If intReply = vbNo Then
        bUpgradeOK = False
      Else
        ' If fn_upgrade returns False, bUpgradeOK keeps its default False and DB_VERSION is not
        ' rewritten, so the next start retries from the same stored version. The failing step has
        ' already shown its own message.
        If fn_upgrade(lVersion) Then
          ' Records the constant, not the last step that ran, so the stored value always equals
          ' C_LATEST_VERSION after a successful upgrade.
          bUpgradeOK = fn_SetSystemValue("DB_VERSION", CStr(C_LATEST_VERSION))
          If bUpgradeOK Then
            If Not bQuiet Then
              MsgBox("Upgrade successful.", MsgBoxStyle.Information)
            End If
          Else
            If Not bQuiet Then
              MsgBox("Upgrade failed. Your database may be corrupt and you may need to manually copy a backup of the database over your PetAdmin database." & _
                   " If this problem persists please contact us with details of the problem.", MsgBoxStyle.Critical)
            End If
          End If
        End If
      End If

    ElseIf lVersion > C_LATEST_VERSION Then
      'Database more recent than Software
      MsgBox("Your database version is newer than the version of PetAdmin." & vbNewLine & _
              "Perhaps you have re-installed an earlier version of the software by mistake." & vbNewLine & vbNewLine & _
              "Make sure you have a safe backup (or copy) of your database and then upgrade PetAdmin to the latest patch." & vbNewLine & _
              "This can be obtained from us or via our website.", MsgBoxStyle.Critical)
      ' Shown regardless of bQuiet. No upgrade is attempted and False is returned.
      bUpgradeOK = False
    Else
      bUpgradeOK = True
    End If

    Return bUpgradeOK

  End Function

  ''' <summary>
  ''' Reloads the pa_backup, pa_deferred and pa_populate procedures from .sql files in the system
  ''' folder, but only when the stored SP_VERSION differs from fn_version().
  ''' </summary>
  Sub pr_upgrade_sp()
    'BEGIN Rev.2013-08-21_0002
    Dim strFile As String = ""
    Dim intSuccess As Integer = 0
    Dim strSQL As String = ""
    Dim strSPVersion As Object = fn_GetSystemValue("SP_VERSION")

    ' Late-bound comparison: an SP_VERSION row absent or holding a different version triggers the
    ' reload.
    If strSPVersion <> fn_version() Then
      MsgBox("Reloading stored procedures ...", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
      'drop procedures and recreate them
      Try
        ' Each script sits in its own Try, so an error loading one still lets the next be
        ' attempted. A missing file is skipped without any message.
        strFile = fn_folder("system") & "\pa_backup.sql"
        If File.Exists(strFile) Then
          Dim objReader As New StreamReader(strFile)
          strSQL = objReader.ReadToEnd

          ' Drops any existing pa_backup, either plain or CLR procedure (types P and PC), then
          ' executes the whole file text as one command through fn_sql_write.
          fn_sql_write("IF EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[pa_backup]') AND type in (N'P', N'PC')) DROP PROCEDURE [dbo].[pa_backup]")
          intSuccess = fn_sql_write(strSQL)

          objReader.Close()
        End If
      Catch ex As Exception
        MsgBox("Error loading script: " & strFile)
      End Try

      Try
        strFile = fn_folder("system") & "\pa_deferred.sql"
        If File.Exists(strFile) Then
          Dim objReader As New StreamReader(strFile)

          ' Same drop-then-execute pattern for pa_deferred; the file text is passed directly
          ' without being kept in strSQL.
          fn_sql_write("IF EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[pa_deferred]') AND type in (N'P', N'PC')) DROP PROCEDURE [dbo].[pa_deferred]")
          intSuccess = fn_sql_write(objReader.ReadToEnd)

          objReader.Close()
        End If
      Catch ex As Exception
        MsgBox("Error loading script: " & strFile)
      End Try

      Try
        strFile = fn_folder("system") & "\pa_populate.sql"
        If File.Exists(strFile) Then
          Dim objReader As New StreamReader(strFile)

          ' Same drop-then-execute pattern for pa_populate.
          fn_sql_write("IF EXISTS (SELECT * FROM sys.objects WHERE object_id = OBJECT_ID(N'[dbo].[pa_populate]') AND type in (N'P', N'PC')) DROP PROCEDURE [dbo].[pa_populate]")
          intSuccess = fn_sql_write(objReader.ReadToEnd)

          objReader.Close()
        End If
      Catch ex As Exception
        MsgBox("Error loading script: " & strFile)
      End Try

      ' Delete followed by insert leaves exactly one SP_VERSION row whether or not one existed. It
      ' runs however the scripts went, so the reload is not repeated until fn_version() changes.
      fn_sql_write("delete from tblsystem where sys_description = 'SP_VERSION'")
      fn_sql_write("insert into tblsystem (sys_id, sys_type, sys_description, sys_value) values ('SP_VERSION','S','SP_VERSION', '" & fn_version() & "' )")
    End If
    'END Rev.2013-08-21_0002
  End Sub

	''' <summary>
	''' Each line runs one step when the stored version is below that step's threshold and every
	''' earlier step returned True. Thresholds rise line by line, so line order is application
	''' order. Example: lVersion 110601 fails every test down to 110700, so only v110700 and v110800
	''' run. The first False leaves bOK False and skips all later steps.
	''' </summary>
	Private Function fn_upgrade(ByVal lVersion As Integer) As Boolean
		Dim bOK As Boolean = True

    If lVersion < 120 And bOK Then bOK = fn_upgrade_v120()

    If lVersion < 150 And bOK Then bOK = fn_upgrade_v150()

    If lVersion < 160 And bOK Then bOK = fn_upgrade_v160()

    If lVersion < 170 And bOK Then bOK = fn_upgrade_v170()
    ' Both thresholds are checked independently, so a database at 170 still runs v171 and v174.
    If lVersion < 171 And bOK Then bOK = fn_upgrade_v171() '.171 replaces .170
    If lVersion < 174 And bOK Then bOK = fn_upgrade_v174() '.174 replaces .171

    If lVersion < 180 And bOK Then bOK = fn_upgrade_v180()

    If lVersion < 190 And bOK Then bOK = fn_upgrade_v190()

    '1.10.0
    If lVersion < 1100 And bOK Then bOK = fn_upgrade_v1100() '1.9.0 to 1.10.0

    '1.10.7
    If lVersion < 1107 And bOK Then bOK = fn_upgrade_v1107()    '1.10.7

    '1.11.0
    If lVersion < 1110 And bOK Then bOK = fn_upgrade_v1110()

    '1.11.1
    If lVersion < 1111 And bOK Then bOK = fn_upgrade_v1111() '1.11.1

    '1.11.2
    If lVersion < 1112 And bOK Then bOK = fn_upgrade_v1112()    '1.11.2

    '1.11.6
    If lVersion < 1116 And bOK Then bOK = fn_upgrade_v1116()    '1.11.6 

    '1.12.5
    If lVersion < 1125 And bOK Then bOK = fn_upgrade_v1125()    '1.12.5

    '1.12.6
    If lVersion < 1126 And bOK Then bOK = fn_upgrade_v1126()    '1.12.6

    '1.13.0
    If lVersion < 1130 And bOK Then bOK = fn_upgrade_v1130()    '1.13.0

    '1.11.31
    If lVersion < 1131 And bOK Then bOK = fn_upgrade_v1131()    '1.11.3 to 1.11.31

    '1.14.0
    If lVersion < 1140 And bOK Then bOK = fn_upgrade_v1140()

    '1.14.4
    If lVersion < 1144 And bOK Then bOK = fn_upgrade_v1144()    '1.14.4

    '1.14.5
    If lVersion < 1145 And bOK Then bOK = fn_upgrade_v1145()    '1.14.5

    '1.14.6
    If lVersion < 1146 And bOK Then bOK = fn_upgrade_v1146()    '1.14.6

    '1.14.8
    If lVersion < 1148 And bOK Then bOK = fn_upgrade_v1148()    '1.14.8

    '1.14.13
    If lVersion < 11413 And bOK Then bOK = fn_upgrade_v11413()    '1.14.13

    '1.15.1
    If lVersion < 11501 And bOK Then bOK = fn_upgrade_v11501()    '1.15.1

    '1.15.2
    If lVersion < 11502 And bOK Then bOK = fn_upgrade_v11502()    '1.15.2

    '1.15.3
    If lVersion < 11503 And bOK Then bOK = fn_upgrade_v11503()    '1.15.3

    '1.16.0
    If lVersion < 11600 And bOK Then bOK = fn_upgrade_v11600()    '1.16.0

    '1.16.2
    If lVersion < 11602 And bOK Then bOK = fn_upgrade_v11602()

    '2.0.0
    If lVersion < 20000 And bOK Then bOK = fn_upgrade_v20000()  '2.0.0

    '2.0.3
    If lVersion < 20003 And bOK Then bOK = fn_upgrade_v20003()  '2.0.3

    '2.0.4
    If lVersion < 20004 And bOK Then bOK = fn_upgrade_v20004()

    '2.0.8
    If lVersion < 20008 And bOK Then bOK = fn_upgrade_v20008()

    '2.1.1
    If lVersion < 20101 And bOK Then bOK = fn_upgrade_v20101()  '2.1.1

    '2.4.0
    If lVersion < 20400 And bOK Then bOK = fn_upgrade_v20400()  '2.4.0

    '2.5.0
    If lVersion < 30000 And bOK Then bOK = fn_upgrade_v30000()  '2.5.0
    If lVersion < 30006 And bOK Then bOK = fn_upgrade_v30006()  '2.5.06
    If lVersion < 30009 And bOK Then bOK = fn_upgrade_v30009()  '2.5.09
    If lVersion < 30010 And bOK Then bOK = fn_upgrade_v30010()  '2.5.10

    '3.0.0
    If lVersion < 30200 And bOK Then bOK = fn_upgrade_v30200()
    If lVersion < 30201 And bOK Then bOK = fn_upgrade_v30201()
    If lVersion < 30202 And bOK Then bOK = fn_upgrade_v30202()

    '4.0.01
    If lVersion < 40001 And bOK Then bOK = fn_upgrade_v40001()  '4.0.01
    If lVersion < 40401 And bOK Then bOK = fn_upgrade_v40401()  '4.4.1 - 29/4/2013
    If lVersion < 40502 And bOK Then bOK = fn_upgrade_v40502()  '4.5.2 - 19/8/2013

    '5.0.0
    If lVersion < 50000 And bOK Then bOK = fn_upgrade_v50000()  '5.0.0
    If lVersion < 50003 And bOK Then bOK = fn_upgrade_v50003()  '5.0.3
    If lVersion < 50101 And bOK Then bOK = fn_upgrade_v50101()  '5.1.1

    '6.0.0
    If lVersion < 60000 And bOK Then bOK = fn_upgrade_v60000()  '6.0.0
    If lVersion < 60100 And bOK Then bOK = fn_upgrade_v60100()  '6.1.0
    If lVersion < 60200 And bOK Then bOK = fn_upgrade_v60200()  '6.2.0

    '7.0.0.16
    If lVersion < 70000 And bOK Then bOK = fn_upgrade_v70000()  '7.0.0.0
    If lVersion < 70003 And bOK Then bOK = fn_upgrade_v70003()  '7.0.0.03

    '8.0.01
    If lVersion < 80100 And bOK Then bOK = fn_upgrade_v80100()  '8.0.0.1

    '9.0.0
    If lVersion < 90000 And bOK Then bOK = fn_upgrade_v90000()

    '9.2.0
    If lVersion < 90200 And bOK Then bOK = fn_upgrade_v90200()

    '10.0.0
    If lVersion < 100000 And bOK Then bOK = fn_upgrade_v100000()

    '10.0.6
    If lVersion < 100006 And bOK Then bOK = fn_upgrade_v100006()

    '11.0.0
    If lVersion < 110000 And bOK Then bOK = fn_upgrade_v110000()

    '11.0.10
    If lVersion < 110010 And bOK Then bOK = fn_upgrade_v110010()

    '11.2.0
    If lVersion < 110200 And bOK Then bOK = fn_upgrade_v110200()

    '11.2.4
    If lVersion < 110204 And bOK Then bOK = fn_upgrade_v110204()

    '11.6.0
    If lVersion < 110600 And bOK Then bOK = fn_upgrade_v110600()

    '11.6.1
    If lVersion < 110601 And bOK Then bOK = fn_upgrade_v110601()

    '11.7.0
    If lVersion < 110700 And bOK Then bOK = fn_upgrade_v110700()

    '11.8.0
    If lVersion < C_LATEST_VERSION And bOK Then bOK = fn_upgrade_v110800()

    ' Access only. Runs even when a step returned False, because it is outside the bOK chain.
    If gSQLServer = "" Then
      fix_zero_length()
    End If

    Return bOK

  End Function

	''' <summary>
	''' Thin wrapper; the step functions ignore the returned count and rely on raised errors to
	''' detect failure.
	''' </summary>
	Function fn_upgradeSQL(ByVal strSQL As String) As Integer
		Return fn_sql_write(strSQL)
	End Function

	''' <summary>
	''' Marks every text column in every user table as allowing zero-length strings, so '' can be
	''' stored where the steps set '' defaults.
	''' </summary>
	Private Sub fix_zero_length()
		' ADOX needs an ADODB connection, so a separate one is opened from gConn's connection
		' string rather than reusing gConn.
		Dim cnn As New ADODB.Connection
		Dim cat As New ADOX.Catalog
		Dim tbl As ADOX.Table
		Dim col As ADOX.Column
		Dim prop As ADOX.Property

		' Any failure, such as a column lacking the property or a locked table, skips that
		' statement and the loops carry on. No error reaches fn_upgrade.
		On Error Resume Next

		cnn.Open(gConn.ConnectionString)

		cat.ActiveConnection = cnn
		For Each tbl In cat.Tables
			' The ADOX type "TABLE" excludes system tables, views and linked tables, so only
			' ordinary user tables are touched.
			If tbl.Type = "TABLE" Then
				For Each col In tbl.Columns
					Select Case col.Type
						' Fixed, variable and long character types in both ANSI and Unicode forms.
						' Numeric, date and binary columns are left alone.
						Case ADOX.DataTypeEnum.adChar, ADOX.DataTypeEnum.adWChar, ADOX.DataTypeEnum.adLongVarWChar, ADOX.DataTypeEnum.adVarWChar, ADOX.DataTypeEnum.adVarChar, ADOX.DataTypeEnum.adLongVarChar
							col.Properties.Item("Jet OLEDB:Allow Zero Length").Value = True
					End Select
				Next
			End If
		Next

		cnn.Close()

		' Drops the COM references once the connection is closed.
		prop = Nothing
		col = Nothing
		tbl = Nothing
		cat = Nothing

	End Sub


  '11.8.0
  Private Function fn_upgrade_v110800() As Boolean
    ' Adds sms_bk_type to tblsms for both engines. Column creation errors are ignored; only the
    ' null backfill can fail the step.
    Dim strCommand As String

    If gSQLServer = "" Then

      ' vbIgnore resumes at the next statement, so adding a column that already exists on a rerun
      ' or forced upgrade does not fail the step.
      On Error GoTo vbIgnore
      fn_upgradeSQL("alter table tblsms add column sms_bk_type varchar(1) default ''")
      On Error GoTo vbError

      strCommand = "Failed to add sms_bk_type to tblsms"
      ' Runs under vbError and sets '' wherever the new column is null. An error jumps to vbError,
      ' and the function then returns False because it is never set to True.
      fn_upgradeSQL("update tblsms set sms_bk_type='' where sms_bk_type is null")
    Else
      'SQL Server

      On Error GoTo vbIgnore
      ' On SQL Server a NOT NULL column added with a default is filled with '' for existing rows,
      ' so the following update normally finds nothing to change.
      fn_upgradeSQL("alter table tblsms add  sms_bk_type nvarchar(1) not null default ''")
      On Error GoTo vbError

      strCommand = "Failed to add sms_bk_type to tblsms"
      fn_upgradeSQL("update tblsms set sms_bk_type='' where sms_bk_type is null")
    End If

    fn_upgrade_v110800 = True
    Exit Function

vbIgnore:
    Resume Next

vbError:

    ' Rolls back only if a transaction is open; otherwise statements already executed stay
    ' applied.
    If gInsideTrans Then
      pr_rollback_transaction()
    End If

    ' strCommand shows which guarded statement failed. After the box, the function ends with its
    ' default False, which halts the chain in fn_upgrade.
    MsgBox("There has been a problem upgrading your database." & vbNewLine & vbNewLine & "*** " & strCommand & " ***", MsgBoxStyle.Critical)

  End Function

  '11.7.0
  Private Function fn_upgrade_v110700() As Boolean
    ' Creates tblnewinfoconfirm and widens the nine custom text fields on customer, pet and
    ' booking tables to 100 characters.
    Dim strCommand As String

    If gSQLServer = "" Then
      On Error GoTo vbIgnore
      fn_upgradeSQL("create table tblnewinfoconfirm (nic_key integer default 0, nic_cust_no integer default 0, nic_pet_no integer default 0, nic_send varchar(1) default '') ")
      On Error GoTo vbError

      strCommand = "Failed to create table tblnewinfoconfirm"
      ' Acts as the creation check: if the create was ignored and the table still does not exist,
      ' this select raises under vbError and the step returns False.
      RS = fn_select("select count(nic_key) from tblnewinfoconfirm")
      RS.Close()

      ' From here to the end, errors are ignored again, so a column that cannot be altered is
      ' skipped and the step still returns True.
      On Error GoTo vbIgnore
      strCommand = "Failed to alter custom fields to 100"
      ' The Access form restates the '' default with the new length; the SQL Server form below
      ' changes only type and length.
      fn_upgradeSQL("alter table tblcustomer alter column cust_custom1 varchar(100) default ''")
      fn_upgradeSQL("alter table tblcustomer alter column cust_custom2 varchar(100) default ''")
      fn_upgradeSQL("alter table tblcustomer alter column cust_custom3 varchar(100) default ''")
      fn_upgradeSQL("alter table tblcustomer alter column cust_custom4 varchar(100) default ''")
      fn_upgradeSQL("alter table tblcustomer alter column cust_custom5 varchar(100) default ''")
      fn_upgradeSQL("alter table tblcustomer alter column cust_custom6 varchar(100) default ''")
      fn_upgradeSQL("alter table tblcustomer alter column cust_custom7 varchar(100) default ''")
      fn_upgradeSQL("alter table tblcustomer alter column cust_custom8 varchar(100) default ''")
      fn_upgradeSQL("alter table tblcustomer alter column cust_custom9 varchar(100) default ''")

      fn_upgradeSQL("alter table tblpet alter column pet_custom1 varchar(100) default ''")
      fn_upgradeSQL("alter table tblpet alter column pet_custom2 varchar(100) default ''")
      fn_upgradeSQL("alter table tblpet alter column pet_custom3 varchar(100) default ''")
      fn_upgradeSQL("alter table tblpet alter column pet_custom4 varchar(100) default ''")
      fn_upgradeSQL("alter table tblpet alter column pet_custom5 varchar(100) default ''")
      fn_upgradeSQL("alter table tblpet alter column pet_custom6 varchar(100) default ''")
      fn_upgradeSQL("alter table tblpet alter column pet_custom7 varchar(100) default ''")
      fn_upgradeSQL("alter table tblpet alter column pet_custom8 varchar(100) default ''")
      fn_upgradeSQL("alter table tblpet alter column pet_custom9 varchar(100) default ''")

      fn_upgradeSQL("alter table tblbooking alter column bk_custom1 varchar(100) default ''")
      fn_upgradeSQL("alter table tblbooking alter column bk_custom2 varchar(100) default ''")
      fn_upgradeSQL("alter table tblbooking alter column bk_custom3 varchar(100) default ''")
      fn_upgradeSQL("alter table tblbooking alter column bk_custom4 varchar(100) default ''")
      fn_upgradeSQL("alter table tblbooking alter column bk_custom5 varchar(100) default ''")
      fn_upgradeSQL("alter table tblbooking alter column bk_custom6 varchar(100) default ''")
      fn_upgradeSQL("alter table tblbooking alter column bk_custom7 varchar(100) default ''")
      fn_upgradeSQL("alter table tblbooking alter column bk_custom8 varchar(100) default ''")
      fn_upgradeSQL("alter table tblbooking alter column bk_custom9 varchar(100) default ''")

    Else

      On Error GoTo vbIgnore
      ' SQL Server columns are NOT NULL with 0 or '' defaults, matching the Access defaults.
      fn_upgradeSQL("create table tblnewinfoconfirm (nic_key int not null default 0, nic_cust_no int not null default 0, nic_pet_no int not null default 0, nic_send nvarchar(1) not null default '')")
      On Error GoTo vbError

      strCommand = "Failed to create table tblnewinfoconfirm"
      ' Same existence check as the Access branch.
      RS = fn_select("select count(nic_key) from tblnewinfoconfirm")
      RS.Close()

      On Error GoTo vbIgnore
      strCommand = "Failed to alter custom fields to 100"
      fn_upgradeSQL("alter table tblcustomer alter column cust_custom1 nvarchar(100)")
      fn_upgradeSQL("alter table tblcustomer alter column cust_custom2 nvarchar(100)")
      fn_upgradeSQL("alter table tblcustomer alter column cust_custom3 nvarchar(100)")
      fn_upgradeSQL("alter table tblcustomer alter column cust_custom4 nvarchar(100)")
      fn_upgradeSQL("alter table tblcustomer alter column cust_custom5 nvarchar(100)")
      fn_upgradeSQL("alter table tblcustomer alter column cust_custom6 nvarchar(100)")
      fn_upgradeSQL("alter table tblcustomer alter column cust_custom7 nvarchar(100)")
      fn_upgradeSQL("alter table tblcustomer alter column cust_custom8 nvarchar(100)")
      fn_upgradeSQL("alter table tblcustomer alter column cust_custom9 nvarchar(100)")

      fn_upgradeSQL("alter table tblpet alter column pet_custom1 nvarchar(100)")
      fn_upgradeSQL("alter table tblpet alter column pet_custom2 nvarchar(100)")
      fn_upgradeSQL("alter table tblpet alter column pet_custom3 nvarchar(100)")
      fn_upgradeSQL("alter table tblpet alter column pet_custom4 nvarchar(100)")
      fn_upgradeSQL("alter table tblpet alter column pet_custom5 nvarchar(100)")
      fn_upgradeSQL("alter table tblpet alter column pet_custom6 nvarchar(100)")
      fn_upgradeSQL("alter table tblpet alter column pet_custom7 nvarchar(100)")
      fn_upgradeSQL("alter table tblpet alter column pet_custom8 nvarchar(100)")
      fn_upgradeSQL("alter table tblpet alter column pet_custom9 nvarchar(100)")

      fn_upgradeSQL("alter table tblbooking alter column bk_custom1 nvarchar(100)")
      fn_upgradeSQL("alter table tblbooking alter column bk_custom2 nvarchar(100)")
      fn_upgradeSQL("alter table tblbooking alter column bk_custom3 nvarchar(100)")
      fn_upgradeSQL("alter table tblbooking alter column bk_custom4 nvarchar(100)")
      fn_upgradeSQL("alter table tblbooking alter column bk_custom5 nvarchar(100)")
      fn_upgradeSQL("alter table tblbooking alter column bk_custom6 nvarchar(100)")
      fn_upgradeSQL("alter table tblbooking alter column bk_custom7 nvarchar(100)")
      fn_upgradeSQL("alter table tblbooking alter column bk_custom8 nvarchar(100)")
      fn_upgradeSQL("alter table tblbooking alter column bk_custom9 nvarchar(100)")

    End If

    fn_upgrade_v110700 = True
    Exit Function

vbIgnore:
    Resume Next

vbError:

    If gInsideTrans Then
      pr_rollback_transaction()
    End If

    MsgBox("There has been a problem upgrading your database." & vbNewLine & vbNewLine & "*** " & strCommand & " ***", MsgBoxStyle.Critical)

  End Function


  '11.6.1
  Private Function fn_upgrade_v110601() As Boolean
    ' Adds an index on br_bk_no in tblbkrun. Both engines use identical SQL.
    Dim strCommand As String

    ' Starts at False, but every error resumes through vbIgnore, so execution always reaches the
    ' True assignment below.
    fn_upgrade_v110601 = False

    If gSQLServer = "" Then

      On Error GoTo vbIgnore
      strCommand = "Failed to add index to tblbkrun"
      ' If the index already exists, the create error is swallowed, making reruns harmless.
      fn_upgradeSQL("create index ix_tblbkrun_bk_no on tblbkrun (br_bk_no)")

    Else
      On Error GoTo vbIgnore
      strCommand = "Failed to add index to tblbkrun"
      fn_upgradeSQL("create index ix_tblbkrun_bk_no on tblbkrun (br_bk_no)")

    End If

    fn_upgrade_v110601 = True
    Exit Function

vbIgnore:
    Resume Next

  End Function
  '11.6.0
  Private Function fn_upgrade_v110600() As Boolean

    ' Widens pet_inventory and sig_items: longtext with a '' default on Access, nvarchar(2000) NOT
    ' NULL on SQL Server.
    fn_upgrade_v110600 = False

    If gSQLServer = "" Then

      ' Both alters run under vbIgnore, so a failing alter leaves that column as it was and the
      ' step still returns True.
      On Error GoTo vbIgnore
      fn_upgradeSQL("alter table tblpet alter column pet_inventory longtext default ''")
      fn_upgradeSQL("alter table tblsignature alter column sig_items longtext default ''")

    Else
      On Error GoTo vbIgnore
      fn_upgradeSQL("alter table tblpet alter column pet_inventory nvarchar(2000) not null")
      fn_upgradeSQL("alter table tblsignature alter column sig_items nvarchar(2000) not null")

    End If

    fn_upgrade_v110600 = True
    Exit Function

vbIgnore:
    Resume Next

  End Function



End Module
End Namespace
