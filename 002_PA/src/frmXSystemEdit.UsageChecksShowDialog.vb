' Provides the usage checks and entry points for an edit form for system tables. The check
' functions count tblcustomer rows that use a title, source or pickup value through fn_GetCount,
' and return whether a change may go ahead. A title in use blocks the change outright, while a
' source or zone in use only asks the user to confirm. The ShowDialog overloads store the action,
' table, key and any extra values in form fields before opening the form modally, and closing it
' saves its layout to the INI file and disposes it.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports ADODB
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports System.Net.Mail
Namespace PA
Partial Public Class frmXSystemEdit
    Inherits DevExpress.XtraEditors.XtraForm

    Private Function fnCheckTitle(ipCurrTitle As String) As Boolean
        Dim lsSQL As String
        Dim lnCount As Integer
        Dim lbOK As Boolean = False
        ' Single quotes in the title are doubled so a title such as O'Neil stays inside the SQL
        ' string literal, and both sides are trimmed so padded titles still match.
        lsSQL = "select count(*) from tblcustomer where trim(cust_title) = '" & Replace(Trim(ipCurrTitle), "'", "''") & "'"
        lnCount = fn_GetCount(lsSQL)
        ' One matching customer is enough to show the error and return False, and only a count of
        ' zero allows the edit.
        If lnCount > 0 Then
            lbOK = False
            MsgBox("Cannot modify title as customers with title (" & ipCurrTitle & ") already exist." & vbCrLf &
                   "If you want to change the title please add a new title record and then modify customers to have this new title.", MsgBoxStyle.Critical)
        Else
            lbOK = True
        End If

        Return lbOK
    End Function

    Private Function fnCheckSource(ipSrcNo As Integer) As Boolean
        Dim lsSQL As String
        Dim lnCount As Integer
        Dim lbOK As Boolean = False
        lsSQL = "select count(*) from tblcustomer where cust_src_no = " & ipSrcNo
        lnCount = fn_GetCount(lsSQL)
        If lnCount > 0 Then
            lbOK = False
            ' OK sets the result to True and Cancel leaves it False; for example, a source used by
            ' 3 customers shows "linked to 3 customer records" and is saved only on OK.
            If vbOK = MsgBox("This source is linked to " & lnCount & " customer records." & vbCrLf &
             "Click OK to save your changes or Cancel to quit", MsgBoxStyle.OkCancel Or MsgBoxStyle.Question) Then
                lbOK = True
            End If
        Else
            lbOK = True
        End If

        Return lbOK
    End Function

    Private Function fnCheckPickup(ipPickupNo As Integer) As Boolean
        Dim lsSQL As String
        Dim lnCount As Integer
        Dim lbOK As Boolean = False
        lsSQL = "select count(*) from tblcustomer where cust_pickup_no = " & ipPickupNo
        lnCount = fn_GetCount(lsSQL)
        If lnCount > 0 Then
            lbOK = False
            If vbOK = MsgBox("This zone is linked to " & lnCount & " customer records." & vbCrLf &
             "Click OK to save your changes or Cancel to quit", MsgBoxStyle.OkCancel Or MsgBoxStyle.Question) Then
                lbOK = True
            End If
        Else
            lbOK = True
        End If

        Return lbOK
    End Function
    ''' <summary>
    ''' Each overload fills the shared fields before MyBase.ShowDialog, so they are already set
    ''' while the modal form runs; this one clears pKey and pString1.
    ''' </summary>
    Public Overloads Function ShowDialog(ipAction As String, ipTable As String) As DialogResult
        pAction = ipAction
        pTable = ipTable
        pKey = 0
        pString1 = ""
        Return MyBase.ShowDialog()
    End Function
    Public Overloads Function ShowDialog(ipAction As String, ipTable As String, ipParam As String) As DialogResult
        pAction = ipAction
        pTable = ipTable
        pKey = 0
        pString1 = ipParam
        Return MyBase.ShowDialog()
    End Function

    ''' <summary>
    ''' Takes a list of booking numbers, a customer number, the amount to pay and a list of amounts,
    ''' with pKey reset to 0.
    ''' </summary>
    Public Overloads Function ShowDialog(ipAction As String, ipTable As String, ipParam1 As ArrayList, ipParam2 As Integer, ipParam3 As Decimal, ipParam4 As ArrayList) As DialogResult
        pAction = ipAction
        pTable = ipTable
        pKey = 0
        pBkNo = ipParam1
        pCustNo = ipParam2
        pAmountToPay = ipParam3
        pAmounts = ipParam4
        Return MyBase.ShowDialog()
    End Function
    ''' <summary>
    ''' The payment number is stored as pKey, along with the customer number.
    ''' </summary>
    Public Overloads Function ShowDialog(ipAction As String, iptable As String, ipPayNo As Integer, ipCustNo As Integer) As DialogResult
        pAction = ipAction
        pTable = iptable
        pKey = ipPayNo
        pCustNo = ipCustNo
        Return MyBase.ShowDialog()
    End Function
    Public Overloads Function ShowDialog(ipAction As String, iptable As String, ipKey As Integer) As DialogResult
        pAction = ipAction
        pTable = iptable
        pKey = ipKey
        pString1 = ""
        Return MyBase.ShowDialog()
    End Function

    ''' <summary>
    ''' Finally, saves the form inidfle to save postion amd size, disposes the form 
    ''' </summary>
    Private Sub frmXSystemEdit_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' save INI
        inifile.pr_save_form(Me)
        ' The layout is saved first, while the form's position and size can still be read.
        Dispose()
    End Sub

End Class
End Namespace
