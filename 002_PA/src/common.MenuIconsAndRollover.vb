' Provides shared helpers for the main menu and the open screens. One sets a bar button's glyph to
' a coloured LED image chosen by a preference string, falling back to a default colour. The other
' moves the date controls of whichever main forms are open to today's date.
Imports System.Net.WebRequestMethods
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraScheduler
Imports File = System.IO.File
Imports RegAPIs = Microsoft.Win32

Namespace PA
Public Module common

#Region "Icons"
    ''' <summary>
    ''' An unknown pref is retried once with defaultIcon. With pref "purple" and default "green",
    ''' the second call sets led_green24. If defaultIcon is itself unknown, the glyph is left
    ''' unchanged.
    ''' </summary>
    Public Sub pr_set_icon_menubar(ByVal pref As String, ByVal bar As DevExpress.XtraBars.BarButtonItem, ByVal defaultIcon As String)
        Select Case pref
            Case "blue"
                bar.Glyph = My.Resources.led_blue24
            Case "green"
                bar.Glyph = My.Resources.led_green24
            Case "red"
                bar.Glyph = My.Resources.led_red24
            Case "white"
                bar.Glyph = My.Resources.led_white24
            Case "yellow"
                bar.Glyph = My.Resources.led_yellow24
            Case Else
                ' This empty branch ends the recursion when the default colour is also
                ' unrecognised, so the call cannot loop.
                If pref = defaultIcon Then
                Else
                    pr_set_icon_menubar(defaultIcon, bar, defaultIcon)
                End If
        End Select
    End Sub
#End Region

#Region "Fix Today all screens"
    ''' <summary>
    ''' Open forms are matched by Name, and their controls are then set through the forms' default
    ''' instances.
    ''' </summary>
    Public Sub pr_rollover()
        Dim formIndex As Integer
        For formIndex = 0 To Application.OpenForms.Count - 1
            Select Case Application.OpenForms(formIndex).Name
                Case "frmXMainAvailability"
                    frmXMainAvailability.dtpDate.DateTime = Today
                    frmXMainAvailability.dtpDateOthers.DateTime = Today
                Case "frmXMainCheckIn"
                    frmXMainCheckIn.dtpCheckIn.DateTime = Today
                Case "frmXMainCheckOut"
                    frmXMainCheckOut.dtpCheckIn.DateTime = Today
                Case "frmXMainFiling"
                    frmXMainFiling.dtpDailyView.DateTime = Today
                    frmXMainFiling.dtpPmt1.DateTime = Today
                    frmXMainFiling.dtpPmt2.DateTime = Today
                ' This form is matched but none of its values are changed.
                Case "frmXMainReports"
                Case "frmXMainToDo"
                    frmXMainToDo.DateNavigator1.DateTime = Today
                    frmXMainToDo.dtpPickup.DateTime = Today
                    frmXMainToDo.dtpPickup2.DateTime = Today
                    frmXMainToDo.dtpServices.DateTime = Today
                    frmXMainToDo.dtpServices2.DateTime = Today
                    frmXMainToDo.dtpMovements.DateTime = Today
                    frmXMainToDo.dtpMovements2.DateTime = Today
            End Select
        Next
    End Sub
#End Region

End Module
End Namespace
