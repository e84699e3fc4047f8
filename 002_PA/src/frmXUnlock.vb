Imports DevExpress.XtraEditors
Imports System.IO
Imports System.Net

Namespace PA
''' <summary>
''' Shows the registration serial held in gRegSerial. On Activate, it asks the activation service
''' whether this machine may activate, builds an unlock code locally into gUnlock, reports the code
''' back to the service, and closes. Any exception along the way, including a request timeout, ends
''' in one connection-failure message and leaves the form open.
''' </summary>
Public Class frmXUnlock
    Private Sub frmXUnlock_Load(sender As Object, e As EventArgs) Handles Me.Load
        txtSerial.Text = gRegSerial
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Activation goes ahead only when the first reply line is numeric and not "0"; otherwise a
    ''' message is shown and the form stays open.
    ''' </summary>
    Private Sub btnActivate_Click(sender As Object, e As EventArgs) Handles btnActivate.Click
        '// Allows user to activate online, assumes internet access
        Try
            Dim rawresp As WebResponse
            Dim rawreq As WebRequest
            Dim rawstring As String

            rawstring = inifile.fn_service_url("ActivationURL", "http://activation.example") & "/validserial6.asp?Source=LanreLix6"
            rawstring = rawstring & "&mguid=" & fn_get_mguid()
            rawreq = WebRequest.Create(rawstring)
            ' Timeout is in milliseconds, so each request waits up to 12 seconds.
            rawreq.Timeout = 12000
            rawresp = rawreq.GetResponse
            Dim objReader As New StreamReader(rawresp.GetResponseStream)
            rawstring = objReader.ReadLine
            objReader.Close()

            If IsNumeric(rawstring) = False Then
                MsgBox("An error has occurred with online activation. Please contact LanreLix for your unlock code.")
            Else
                ' check result
                If rawstring = "0" Then
                    MsgBox("Sorry - online activation failed. Please contact LanreLix for your unlock code.")
                Else
                    ' continue here with activation
                    Dim n1, n2, n3, t1, a, b, c, serial As Integer

                    ' generate random numbers
                    Randomize()
                    ' Each digit falls in 1 to 9, because Rnd lies in [0,1) and Int truncates
                    ' 9*Rnd+1.
                    n1 = Int((9 * Rnd()) + 1)
                    n2 = Int((9 * Rnd()) + 1)
                    n3 = Int((9 * Rnd()) + 1)
                    t1 = Int((9 * Rnd()) + 1)

                    'generate serial number
                    a = 0
                    ' Positions 7 and 10 are skipped. A serial shorter than 16 characters makes
                    ' Asc fail, which ends in the generic connection message.
                    For serial = 1 To 16
                        If serial <> 7 And serial <> 10 Then
                            a = a + (Asc(Mid(gRegSerial, serial, 1)) * 260299)
                        End If
                    Next
                    ' b and c are single digits; for example, n1=2, n2=3, n3=4, t1=5 gives b=15
                    ' Mod 10=5 and c=41 Mod 10=1.
                    b = (n1 * n2 + n3 + t1) Mod 10
                    c = ((t1 + 1) * (n3 + 2) + n2 + n1) Mod 10
                    ' The code interleaves n1, c, a's first three decimal digits, n2, n3, the next
                    ' three, b, t1 and the remaining digits.
                    gUnlock = n1 & c & Mid(a, 1, 3) & n2 & n3 & Mid(a, 4, 3) & b & t1 & Mid(a, 7)

                    ' tell the server of the new activation
                    Dim rawresp2 As WebResponse

                    rawstring = String.Format(inifile.fn_service_url("ActivationURL", "http://activation.example") & "/activate6.asp?serial={0}&unlock={1}&vers={2}&mguid={3}&pcname={4}",
                                   gRegSerial,
                                   gUnlock,
                                   inifile.fn_version(),
                                   fn_get_mguid(),
                                   System.Environment.MachineName)

                    rawreq = WebRequest.Create(rawstring)
                    rawreq.Timeout = 12000
                    ' The reply is not read. If this request fails, gUnlock is already set, yet
                    ' the form stays open.
                    rawresp2 = rawreq.GetResponse
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            MsgBox("Failed to contact website - please check your internet connection.")
        End Try
    End Sub
End Class
End Namespace
