' Lists the other workstations recorded in tblsystem in a grid and re-polls them on a countdown
' timer. These are rows whose sys_id starts with PC_, excluding the row whose description equals
' gPAName. pr_load_data keeps aRows in step with the table. It matches each database row to a
' Record by its formatted name, compares the new sys_value with the previous one to judge whether
' that workstation is still active, and drops entries no longer returned. Timer1_Tick counts down
' and calls pr_load_data whenever the count reaches zero. The two menu handlers write to tblsystem
' for the focused row and mark that row locally until the next reload picks up the change.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient


Namespace PA
Public Class frmXConnections

    ''' <summary>
    ''' Holds the Record items bound to gcConn; the menu handlers index it directly with the grid's
    ''' focused row handle.
    ''' </summary>
    Private aRows As New ArrayList

    ''' <summary>
    ''' Ticks left before the next reload, counting from C_REFRESH down to 0.
    ''' </summary>
    Private iRefresh As Integer

    ''' <summary>
    ''' Also the amount added to a Record's timeout for each unchanged poll.
    ''' </summary>
    Private Const C_REFRESH As Integer = 5

    Private Sub frmXConnections_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        inifile.pr_save_form(Me)
        inifile.pr_save_grid(Me, viewConn, "")
    End Sub

    Private Sub frmXConnections_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        inifile.pr_load_form(Me)
        inifile.pr_load_grid(Me, viewConn, "")
        lblRefresh.Text = ""
        ' The first load also enables Timer1, which starts the refresh cycle.
        pr_load_data()
    End Sub

    Private Sub pr_load_data()

        Dim strDescr As String
        Dim i As Integer
        Dim bNew As Boolean
        Dim rd As OleDb.OleDbDataReader

        ' Every row is marked; rows still marked after the read loop were not returned by the
        ' query and are removed below.
        For i = 0 To aRows.Count - 1
            aRows.Item(i).remove = True
        Next

        ' Quotes in gPAName are doubled so the SQL literal stays valid.
        rd = fn_select("select * from tblsystem where sys_id like 'PC_%' and sys_description <> '" & Replace(gPAName, "'", "''") & "' ")

        While rd.Read

            ' The description holds two parts separated by five underscores, and its first three
            ' characters are dropped. For example, "abcNAME_____OTHER" gives i = 7, Mid(...,4,4) =
            ' "NAME", Mid(...,13) = "OTHER", and strDescr = "NAME (OTHER)". Without the separator,
            ' i is -1 and Mid raises an error.
            i = rd.Item("sys_description").ToString.IndexOf("_____")
            strDescr = Mid(rd.Item("sys_description"), 4, i - 4 + 1) & " (" & Mid(rd.Item("sys_description"), i + 5 + 1) & ")"

            bNew = False

            ' i is reused here; bNew becomes True when a matching Record is found.
            For i = 0 To aRows.Count - 1
                If strDescr = aRows(i).pc_name Then

                    bNew = True
                    aRows.Item(i).remove = False

                    ' The previous value moves into poll2 so the two latest reads can be compared.
                    aRows.Item(i).poll2 = aRows.Item(i).poll1
                    aRows.Item(i).poll1 = rd.Item("sys_value")

                    ' An unchanged value adds C_REFRESH to timeout. A changed value resets it and
                    ' marks the row connected, unless the new value is the shutdown request
                    ' written by editShutdown_Click.
                    If aRows.Item(i).poll1 = aRows.Item(i).poll2 Then
                        aRows.Item(i).timeout = aRows.Item(i).timeout + C_REFRESH
                    Else
                        If Not (aRows.Item(i).poll1 = "Closing PetAdmin ...") Then
                            aRows.Item(i).timeout = 0
                            aRows.Item(i).pc_status = "CONNECTED ..."
                        End If
                    End If

                    ' At 5 per unchanged poll, the status flips after 19 consecutive unchanged
                    ' polls (95 > 90); 18 polls give exactly 90 and do not flip it.
                    If aRows.Item(i).timeout > 90 Then
                        aRows.Item(i).pc_status = "Not connected ..."
                    End If

                    Exit For

                End If

            Next

            If bNew = False Then
                ' New rows start with both poll values equal, so an unchanged next read already
                ' counts toward the timeout.
                aRows.Add(New Record(rd.Item("sys_description"), strDescr, "Polling ...", rd.Item("sys_value"), rd.Item("sys_value")))
            End If

        End While

        rd.Close()

        i = 0
        ' The index advances only when nothing is removed, because RemoveAt shifts later items
        ' down.
        While i < aRows.Count

            If aRows.Item(i).remove = True Then
                aRows.RemoveAt(i)
            Else
                i = i + 1
            End If

        End While

        ' Clearing DataSource first forces the grid to rebind to the ArrayList, which does not
        ' report its own changes.
        gcConn.DataSource = Nothing
        gcConn.DataSource = aRows

        iRefresh = C_REFRESH
        Timer1.Enabled = True

    End Sub

    Private Sub btnClose_Click(sender As Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As System.EventArgs) Handles Timer1.Tick

        ' Each countdown resets the label, and each tick then appends the count, giving
        ' "Refreshing in 5 ... 4 ... 3 ... 2 ... 1 ... 0 ... " before a reload.
        If iRefresh = C_REFRESH Then
            lblRefresh.Text = "Refreshing in "
        End If

        lblRefresh.Text = lblRefresh.Text & iRefresh & " ... "

        ' The reload runs on the tick where the count is 0, so one cycle spans C_REFRESH + 1
        ' ticks.
        If iRefresh = 0 Then

            iRefresh = C_REFRESH
            Try
                pr_load_data()
            Catch ex As Exception
                ' Any failure in pr_load_data, including an unparsable description, stops the
                ' timer and closes the form.
                MsgBox("Error accessing the database - this screen will now close.", MsgBoxStyle.Critical)
                Timer1.Enabled = False
                Me.Close()
            End Try

        Else
            iRefresh = iRefresh - 1
        End If

    End Sub

    ''' <summary>
    ''' pc_id keeps the raw sys_description used in SQL, while pc_name holds the formatted text used
    ''' for matching. The property names double as grid field names, which SetRowCellValue relies
    ''' on.
    ''' </summary>
    Private Class Record
        Private _pc_id As String
        Private _pc_name As String
        Private _pc_status As String
        Private _poll1 As String
        Private _poll2 As String
        Private _timeout As Integer
        Private _remove As Boolean

        Sub New(ByVal pc_id As String, ByVal pc_name As String, ByVal pc_status As String, ByVal poll1 As String, ByVal poll2 As String)
            _pc_id = pc_id
            _pc_name = pc_name
            _pc_status = pc_status
            _poll1 = poll1
            _poll2 = poll2
            _timeout = 0
            _remove = False
        End Sub
        Public Property pc_id() As Object
            Get
                Return _pc_id
            End Get
            Set(ByVal Value As Object)
                _pc_id = Value
            End Set
        End Property
        Public Property pc_name() As Object
            Get
                Return _pc_name
            End Get
            Set(ByVal Value As Object)
                _pc_name = Value
            End Set
        End Property
        Public Property pc_status() As Object
            Get
                Return _pc_status
            End Get
            Set(ByVal Value As Object)
                _pc_status = Value
            End Set
        End Property
        Public Property poll1() As Object
            Get
                Return _poll1
            End Get
            Set(ByVal Value As Object)
                _poll1 = Value
            End Set
        End Property
        Public Property poll2() As Object
            Get
                Return _poll2
            End Get
            Set(ByVal Value As Object)
                _poll2 = Value
            End Set
        End Property
        Public Property timeout() As Object
            Get
                Return _timeout
            End Get
            Set(ByVal Value As Object)
                _timeout = Value
            End Set
        End Property
        Public Property remove() As Object
            Get
                Return _remove
            End Get
            Set(ByVal Value As Object)
                _remove = Value
            End Set
        End Property

    End Class

    Private Sub editShutdown_Click(sender As Object, e As System.EventArgs) Handles editShutdown.Click

        Dim strPCId As String
        Dim strPC As String
        Dim iRow As Integer

        iRow = viewConn.FocusedRowHandle

        strPCId = aRows(viewConn.FocusedRowHandle).pc_id
        strPC = aRows(viewConn.FocusedRowHandle).pc_name

        If MsgBox("Please click 'OK' to confirm shutdown of PetAdmin on " & strPC, MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        ' While sys_value stays at this request, pr_load_data never resets the row to CONNECTED,
        ' so it times out to Not connected.
        Call fn_sql_write("update tblsystem set sys_value='Closing PetAdmin ...' where sys_description='" & Replace(strPCId, "'", "''") & "'")

        ' Updating both the Record and the grid cell shows the request immediately, before the
        ' next reload.
        aRows(iRow).poll1 = "Closing PetAdmin ..."
        viewConn.SetRowCellValue(iRow, "poll1", "Closing PetAdmin ...")

    End Sub

    Private Sub editRemoveEntry_Click(sender As Object, e As System.EventArgs) Handles editRemoveEntry.Click

        Dim strPCId As String
        Dim strPC As String
        Dim iRow As Integer

        iRow = viewConn.FocusedRowHandle

        strPCId = aRows(viewConn.FocusedRowHandle).pc_id
        strPC = aRows(viewConn.FocusedRowHandle).pc_name

        If MsgBox("Please click 'OK' to remove " & strPC & " from list of connections", MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        ' Once the table row is gone, the next pr_load_data leaves this Record marked and drops it
        ' from the grid.
        Call fn_sql_write("delete from tblsystem where sys_description='" & Replace(strPCId, "'", "''") & "'")

        aRows(iRow).poll1 = "Removing ..."
        viewConn.SetRowCellValue(iRow, "poll1", "Removing ...")

    End Sub

End Class
End Namespace
