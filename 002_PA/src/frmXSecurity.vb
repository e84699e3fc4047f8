' Edits one user's access permissions in a dialog with three checklists: menus, functions and
' reports, each item carrying a numeric permission code. Every item starts checked, and each code
' stored in tblsecurity for the user unchecks its matching item, so a stored row means "denied"
' and a checked box means "allowed". On OK the user's rows are deleted and one row is inserted for
' each unchecked item. Callers must open the form through ShowDialog(ipKey), because Load and OK
' both read and write by pKey.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors

Namespace PA
Public Class frmXSecurity

    ''' <summary>
    ''' Pairs a checklist caption with its permission code; ToString supplies the caption the
    ''' checklist displays, and ID supplies the code that is written to and matched against
    ''' tblsecurity.sec_code.
    ''' </summary>
    Class MyList
        Public MyId As Integer
        Public MyStr As String
        Public Sub New(ByVal s As String, ByVal i As Integer)
            MyStr = s
            MyId = i
        End Sub
        Public Function ID() As Integer
            Return MyId
        End Function
        Public Overrides Function ToString() As String
            Return MyStr
        End Function
    End Class
    ''' <summary>
    ''' User number (tbluser.u_no / tblsecurity.sec_u_no) whose permissions are edited; only the
    ''' ShowDialog overload below assigns it, so it stays 0 if the inherited parameterless
    ''' ShowDialog is used.
    ''' </summary>
    Dim pKey As Integer

    ''' <summary>
    ''' Stores the key before calling MyBase.ShowDialog, which raises Load, so frmSecurity_Load
    ''' already sees the right user when it queries.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal ipKey As Integer) As System.Windows.Forms.DialogResult
        pKey = ipKey
        Return MyBase.ShowDialog()
    End Function

    ''' <summary>
    ''' Menu codes are 100 to 113 plus 216 to 220; the load routine depends on that split when it
    ''' sends 216 to 220 here rather than to functions. Clearing first keeps repeated calls from
    ''' duplicating items.
    ''' </summary>
    Private Sub pr_load_menus()
        Dim C As Integer = 0
        lstMenus.Items.Clear()

        lstMenus.Items.Add(New MyList("System Setup", 100)) : C += 1
        lstMenus.Items.Add(New MyList("Preferences", 102)) : C += 1
        lstMenus.Items.Add(New MyList("Reports", 109)) : C += 1
        lstMenus.Items.Add(New MyList("Training", 106)) : C += 1
        lstMenus.Items.Add(New MyList("Events", 107)) : C += 1
        lstMenus.Items.Add(New MyList("Outlook", 108)) : C += 1
        lstMenus.Items.Add(New MyList("Backup/Restore", 101)) : C += 1
        lstMenus.Items.Add(New MyList("Audit Trail", 103)) : C += 1
        lstMenus.Items.Add(New MyList("Query", 217)) : C += 1
        lstMenus.Items.Add(New MyList("Outlook", 112)) : C += 1
        lstMenus.Items.Add(New MyList("Online", 113)) : C += 1
        lstMenus.Items.Add(New MyList("Quick Quote", 111)) : C += 1
        lstMenus.Items.Add(New MyList("Standby", 105)) : C += 1
        lstMenus.Items.Add(New MyList("Daily Notes", 220)) : C += 1
        lstMenus.Items.Add(New MyList("SMS", 216)) : C += 1
        lstMenus.Items.Add(New MyList("Collar Print", 218)) : C += 1
        lstMenus.Items.Add(New MyList("Label Print", 219)) : C += 1

        ' Everything starts allowed; frmSecurity_Load then unchecks only the codes stored for the
        ' user.
        For i = 0 To lstMenus.Items.Count - 1
            lstMenus.SetItemChecked(i, True)
        Next
    End Sub

    ''' <summary>
    ''' Function codes span 200 to 228 but skip 216 to 220, which belong to menus, so each code in
    ''' that range lands in exactly one list.
    ''' </summary>
    Private Sub pr_load_functions()
        Dim C As Integer = 0
        lstFunctions.Items.Clear()
        lstFunctions.Items.Add(New MyList("Bookings (add/modify)", 200)) : C += 1
        lstFunctions.Items.Add(New MyList("Bookings (delete)", 201)) : C += 1
        lstFunctions.Items.Add(New MyList("Bookings (status)", 202)) : C += 1
        lstFunctions.Items.Add(New MyList("Bookings (view)", 222)) : C += 1
        lstFunctions.Items.Add(New MyList("Customers (add/modify)", 203)) : C += 1
        lstFunctions.Items.Add(New MyList("Customers (delete)", 204)) : C += 1
        lstFunctions.Items.Add(New MyList("Customers (view)", 223)) : C += 1
        lstFunctions.Items.Add(New MyList("Pets (add/modify)", 205)) : C += 1
        lstFunctions.Items.Add(New MyList("Pets (delete)", 206)) : C += 1
        lstFunctions.Items.Add(New MyList("Pets (view)", 224)) : C += 1
        lstFunctions.Items.Add(New MyList("Invoices (view)", 225)) : C += 1
        lstFunctions.Items.Add(New MyList("Adhoc invoices (add/modify)", 207)) : C += 1
        lstFunctions.Items.Add(New MyList("Adhoc invoices (delete)", 208)) : C += 1
        lstFunctions.Items.Add(New MyList("Adhoc invoices (view)", 226)) : C += 1
        lstFunctions.Items.Add(New MyList("Payments (add/modify)", 209)) : C += 1
        lstFunctions.Items.Add(New MyList("Payments (delete)", 210)) : C += 1
        lstFunctions.Items.Add(New MyList("Payments (view)", 227)) : C += 1
        lstFunctions.Items.Add(New MyList("Check In", 211)) : C += 1
        lstFunctions.Items.Add(New MyList("Check Out", 212)) : C += 1
        lstFunctions.Items.Add(New MyList("Run Allocation (modify)", 213)) : C += 1
        lstFunctions.Items.Add(New MyList("Report Designer", 221)) : C += 1
        lstFunctions.Items.Add(New MyList("Display Totals", 228)) : C += 1

        For i = 0 To lstFunctions.Items.Count - 1
            lstFunctions.SetItemChecked(i, True)
        Next
    End Sub

    ''' <summary>
    ''' Report codes are all 300 or higher, which is the branch frmSecurity_Load uses for this list.
    ''' </summary>
    Private Sub pr_load_reports()
        Dim C As Integer = 0
        lstReports.Items.Clear()

        lstReports.Items.Add(New MyList("Address Book", 300)) : C += 1
        lstReports.Items.Add(New MyList("Bookings (Invalid)", 316)) : C += 1
        lstReports.Items.Add(New MyList("Bookings (Unconfirmed)", 342)) : C += 1
        lstReports.Items.Add(New MyList("Acknowledgement", 350)) : C += 1
        lstReports.Items.Add(New MyList("Confirmation", 302)) : C += 1
        lstReports.Items.Add(New MyList("Check In", 303)) : C += 1
        lstReports.Items.Add(New MyList("Check Out", 304)) : C += 1
        lstReports.Items.Add(New MyList("Contracts", 305)) : C += 1
        lstReports.Items.Add(New MyList("Customers", 306)) : C += 1
        lstReports.Items.Add(New MyList("Customer Spend", 340)) : C += 1
        lstReports.Items.Add(New MyList("Clubs", 346)) : C += 1
        lstReports.Items.Add(New MyList("Daily Notes", 353)) : C += 1
        lstReports.Items.Add(New MyList("Debtors", 307)) : C += 1
        lstReports.Items.Add(New MyList("Events", 347)) : C += 1
        lstReports.Items.Add(New MyList("Feeding List", 308)) : C += 1
        lstReports.Items.Add(New MyList("Feeding Chart", 309)) : C += 1
        lstReports.Items.Add(New MyList("Feeding Chart (Extended)", 337)) : C += 1
        lstReports.Items.Add(New MyList("Diary Schedule", 310)) : C += 1
        lstReports.Items.Add(New MyList("Diary Detail", 311)) : C += 1
        lstReports.Items.Add(New MyList("Invoices", 312)) : C += 1
        lstReports.Items.Add(New MyList("Inoculation Expiry", 354)) : C += 1
        lstReports.Items.Add(New MyList("Medication List", 313)) : C += 1
        lstReports.Items.Add(New MyList("Medication Chart", 314)) : C += 1
        lstReports.Items.Add(New MyList("Movements", 315)) : C += 1
        lstReports.Items.Add(New MyList("New Customers", 341)) : C += 1
        lstReports.Items.Add(New MyList("Payment Details", 317)) : C += 1
        lstReports.Items.Add(New MyList("Payment Summary", 318)) : C += 1
        lstReports.Items.Add(New MyList("Pets Here", 355)) : C += 1
        lstReports.Items.Add(New MyList("Pickup/Dropoff", 351)) : C += 1
        lstReports.Items.Add(New MyList("Quick Quote", 320)) : C += 1
        lstReports.Items.Add(New MyList("Run Cards", 321)) : C += 1
        lstReports.Items.Add(New MyList("Run Overload", 335)) : C += 1
        lstReports.Items.Add(New MyList("Run View Summary", 322)) : C += 1
        lstReports.Items.Add(New MyList("Run View Detail", 323)) : C += 1
        lstReports.Items.Add(New MyList("Sales Forecast", 324)) : C += 1
        lstReports.Items.Add(New MyList("Sales Totals", 352)) : C += 1
        lstReports.Items.Add(New MyList("Services", 326)) : C += 1
        lstReports.Items.Add(New MyList("Service Summary", 325)) : C += 1
        lstReports.Items.Add(New MyList("Stand By", 343)) : C += 1
        lstReports.Items.Add(New MyList("Statement of Account", 344)) : C += 1
        lstReports.Items.Add(New MyList("Tasks", 327)) : C += 1
        lstReports.Items.Add(New MyList("Training Course Register", 345)) : C += 1
        lstReports.Items.Add(New MyList("Vets", 328)) : C += 1


        For i = 0 To lstReports.Items.Count - 1
            lstReports.SetItemChecked(i, True)
        Next
    End Sub
    ''' <summary>
    ''' Setting DialogResult closes the modal dialog without touching tblsecurity.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The delete and all inserts run between pr_begin_transaction and pr_commit_transaction as
        ' one unit.
        common.pr_begin_transaction()
        ' Replaces the user's rows rather than merging them, so previously denied codes that are
        ' now checked disappear. Example: if only "Reports" (109) and "Vets" (328) are unchecked,
        ' the user ends with exactly two rows, codes 109 and 328.
        common.fn_sql_write("delete from tblsecurity where sec_u_no=" & pKey)
        Dim i As Integer
        For i = 0 To lstMenus.Items.Count - 1
            If Not lstMenus.GetItemChecked(i) Then
                ' Only unchecked items are stored; the item's Value is the MyList object added at
                ' load time, so the cast recovers its code.
                common.fn_sql_write("insert into tblsecurity (sec_u_no, sec_code) values (" & pKey & "," & CType(lstMenus.Items(i).Value, MyList).ID & ")")
            End If
        Next
        For i = 0 To lstFunctions.Items.Count - 1
            If Not lstFunctions.GetItemChecked(i) Then
                common.fn_sql_write("insert into tblsecurity (sec_u_no, sec_code) values (" & pKey & "," & CType(lstFunctions.Items(i).Value, MyList).ID & ")")
            End If
        Next
        For i = 0 To lstReports.Items.Count - 1
            If Not lstReports.GetItemChecked(i) Then
                common.fn_sql_write("insert into tblsecurity (sec_u_no, sec_code) values (" & pKey & "," & CType(lstReports.Items(i).Value, MyList).ID & ")")
            End If
        Next
        common.pr_commit_transaction()
        ' Setting DialogResult closes the dialog, which raises FormClosing below.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Saves the form layout, then disposes the form, so each use needs a new instance.
    ''' </summary>
    Private Sub frmXSecurity_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        inifile.pr_save_form(Me)
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Order matters: the layout is restored and the three lists are filled before the stored codes
    ''' are applied, because unchecking works by finding matching items already in the lists.
    ''' </summary>
    Private Sub frmSecurity_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        inifile.pr_load_form(Me)
        pr_load_menus()
        pr_load_functions()
        pr_load_reports()

        ' Reads the user's initials and name for the caption shown in sf.
        Dim rsn As OleDbDataReader = common.fn_select("select * from tbluser where u_no=" & pKey)
        rsn.Read()
        sf.Text = "Access permissions for " & rsn("u_init") & " (" & rsn("u_name") & ")"
        rsn.Close()

        ' Each row returned is one denied code for this user.
        Dim rs As OleDbDataReader = common.fn_select("select * from tblsecurity where sec_u_no=" & pKey)
        Dim i As Integer
        Do While rs.Read
            ' Codes are routed by range: below 200 and 216 to 220 go to menus, the rest of 200 to
            ' 299 goes to functions, and 300 and above goes to reports. A code is compared only
            ' against the list its range selects.
            If rs("sec_code") < 200 OrElse (rs("sec_code") >= 216 AndAlso rs("sec_code") <= 220) Then
                For i = 0 To lstMenus.Items.Count - 1
                    ' Every item is scanned without stopping at the first match, so a code that
                    ' appears on more than one item unchecks each of them.
                    If rs("sec_code") = CType(lstMenus.Items(i).Value, MyList).ID Then
                        lstMenus.SetItemChecked(i, False)
                    End If
                Next
                ' Skips the function and report tests, which would otherwise also catch menu codes
                ' from 216 to 220.
                Continue Do
            End If
            ' Worked routing: 222 is not below 200 and not in 216 to 220, and it is below 300, so
            ' it unchecks "Bookings (view)" here; 218 was already sent to menus ("Collar Print");
            ' 345 falls to the Else branch and unchecks "Training Course Register".
            If rs("sec_code") < 300 Then
                For i = 0 To lstFunctions.Items.Count - 1
                    If rs("sec_code") = CType(lstFunctions.Items(i).Value, MyList).ID Then
                        lstFunctions.SetItemChecked(i, False)
                    End If
                Next
            Else
                ' A stored code with no matching item in the selected list is read but changes
                ' nothing.
                For i = 0 To lstReports.Items.Count - 1
                    If rs("sec_code") = CType(lstReports.Items(i).Value, MyList).ID Then
                        lstReports.SetItemChecked(i, False)
                    End If
                Next
            End If
        Loop
        ' Closes the reader once every stored code has been applied.
        rs.Close()
    End Sub
End Class
End Namespace
