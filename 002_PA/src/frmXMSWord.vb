Imports WinWordControl
Imports System.Runtime.InteropServices
Imports DevExpress.XtraEditors, DevExpress
Imports System.IO

Namespace PA
Public Class frmXMSWord

    ' embed MSWord on to a resizeable form

    'a quick way would be to use the winwordcontrol
    'the second more laborious way was to find the winword.exe process running (open a word document) and embed this.

    Const wdMasterView As Integer = 5
    Const wdNormalView As Integer = 1
    Const wdOutlineView As Integer = 2
    Const wdPrintPreview As Integer = 4
    Const wdPrintView As Integer = 3
    Const wdReadingView As Integer = 7
    Const wdWebView As Integer = 6

    Dim sWordDoc As String
    Dim objWord As Object

    Dim winid As IntPtr
    Dim winparentid As IntPtr

    ''' <summary>
    ''' The path is stored before the dialog opens, because the document is read on the timer tick,
    ''' not in Load.
    ''' </summary>
    Public Overloads Function ShowDialog(ByVal pWordDoc As String) As Object
        sWordDoc = pWordDoc
        Return Me.ShowDialog()
    End Function

    Private Sub frmXMSWord_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WinWordControl2.CloseControl()

        If objWord IsNot Nothing Then
            ' A failed quit is ignored so the form can still close.
            On Error Resume Next
            objWord.quit()
            objWord = Nothing
        End If
        If Not e.Cancel Then
            Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(AddressOf Me.Dispose))
        End If
    End Sub

    Private Sub frmXMSWord_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True 'wait, as loading is slow
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Turn the timer off first so the document loads only once, one 500 ms tick after the form
        ' opens.
        Timer1.Enabled = False
        pr_load_data1()
    End Sub

    Private Sub pr_load_data1()
        'load the document into the embedded word control
        WinWordControl2.LoadDocument(sWordDoc)

    End Sub

    Private Sub pr_load_data()

        'Get and store already running word documents from the word.applications
        Dim miarList As New ArrayList

        For Each p As Process In Process.GetProcesses()
            If InStr(p.ProcessName, "WINWORD") <> 0 Then
                miarList.Add(p.MainWindowHandle)
            End If
        Next

        'open new word document
        objWord = CreateObject("word.application")
        objWord.Documents.Open(sWordDoc)
        objWord.Visible = True

        'compare stored handles with new handles and ignore ones already open...
        Dim bFound As Boolean
        For Each p As Process In Process.GetProcesses()
            If InStr(p.ProcessName, "WINWORD") <> 0 Then

                bFound = False

                For x As Integer = 0 To miarList.Count - 1
                    ' After this pass the list holds only the handles seen in one scan but not the
                    ' other; each match removes one entry, so duplicate handles cancel one at a
                    ' time.
                    If p.MainWindowHandle = CType(miarList(x), IntPtr) Then
                        ' Exit For must follow RemoveAt, because the removal shifts the later
                        ' indexes and shortens the list mid-loop.
                        miarList.RemoveAt(x)
                        bFound = True
                        Exit For
                    End If
                Next

                If Not bFound Then
                    miarList.Add(p.MainWindowHandle)
                End If
            End If
        Next

        'see if anything has been added and thus is the right winword.exe
        If miarList.Count = 0 Then
            MsgBox("Cannot load the MS Word document as cannot find the process.", vbExclamation)
            Me.Close()
        Else

            ' When more than one handle differs, the first one is used anyway.
            If miarList.Count > 1 Then
                MsgBox("Sorry - there may be a problem loading the correct MS Word document." + vbCrLf + "Press OK and then check the right one has been loaded.")

            End If

            'find the process running
            winid = miarList(0)

            'get the parent window ID of the current process we are embedding
            winparentid = GetParent(winid)

            'make some adjustments - size the word document process to be the same size as the parent and place ontop of everything else (rather than insert after)
            SetWindowPos(winid, HWND_TOPMOST, 0, 0, objWord.application.pixelstopoints(sf.Width), objWord.application.pixelstopoints(sf.Height), SWP_SHOWWINDOW)

            'set the parent of this control to be the same as my winword.exe process
            SetParent(winid, Me.Handle)

        End If

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub



    Private Sub frmXMSWord_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd

    End Sub


    Private Sub mnuEmail_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuEmail.ItemClick
        '' the user wants to email the document

        'copy the file to a new filename with incremental number
        Dim sPath As String
        Dim sFilename As String
        Dim sFile As String


        sPath = fn_folder("email")

        sFilename = fn_get_email_file(gReport) & ".rtf"
        sFile = sPath & "\" & sFilename

        ' File.Copy is called without overwrite, so it throws if sFile already exists; the
        ' generated name must be new each time.
        System.IO.File.Copy(sWordDoc, sFile)


        ' Only "D" sends directly; any other value goes through the mail client.
        If preferences.gPrefs(661) = "D" Then
            'direct email
            frmXEmail.ShowDialog(sFile)

        Else

            'use MAPI!

            Dim cm As New email.MAPI2

            Dim sSubject As String = ""
            Dim sBody As String = ""

            ' Blank addresses are skipped rather than added as empty recipients.
            If gToEmail <> "" Then
                cm.AddRecipientTo(gToEmail)
            End If


            If gToEmail2 <> "" Then
                cm.AddRecipientCC(gToEmail2)
            End If


            cm.AddAttachment(sFile)

            ' With no template number, the subject and body stay empty.
            If gEmailNo > 0 Then
                'get the email subject from template
                Dim oData As OleDb.OleDbDataReader
                oData = common.fn_select("select * from tblemail where email_no=" & gEmailNo)
                Try
                    If oData.Read() Then
                        If Not IsDBNull(oData("email_subject")) Then sSubject = oData("email_subject")
                        If Not IsDBNull(oData("email_body")) Then sBody = oData("email_body")
                    End If
                Finally
                    oData.Close()
                End Try

                sSubject = msword.fn_scan_email(sSubject)
                sBody = msword.fn_scan_email(sBody)

            End If

            cm.SendMailPopup(sSubject, sBody)

            ' Only the mail-client path writes history here.
            common.pr_history("Email Client", gReport, gToEmail, sSubject, sBody, sFile)
        End If

    End Sub

    Private Sub mnuPrint_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPrint.ItemClick
        Try

            WinWordControl2.PrintDocument()
            ' History is written only if PrintDocument did not throw.
            pr_history("Print", gReport, "", "", "", "")
        Catch ex As Exception
            MsgBox("There was an error trying to print this document - please check you have a printer installed.")
        End Try
    End Sub
End Class
End Namespace
