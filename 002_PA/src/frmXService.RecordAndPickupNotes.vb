' Keeps the booking's pickup and dropoff details in step with the service form's menu editors.
' Edits to the dropoff combo and the two notes editors each raise their own handler. The dropoff
' combo updates its menu caption, and each notes handler writes its text into the shared gBk.aPets
' note entries. Which pets a notes edit reaches depends on chkAllPets and the current lstPet
' selection when the edit fires. Record bundles the fields of one service line for use elsewhere
' in the form.
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls

Namespace PA
Partial Public Class frmXService
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Holds one service line's values. The constructor sets them all, and the properties can
    ''' reassign each one later.
    ''' </summary>
    Private Class Record
        Private _srv_code As String
        Private _units As Integer
        Private _srv_date As Date
        Private _srv_day As String
        Private _rate_band As String
        Private _services As String
        Private _pickup As String
        Private _dropoff As String
        Public Sub New(ByVal pSrvCode As String, ByVal pUnits As Integer, ByVal pSrvDate As Date, ByVal pSrvDay As String, ByVal pRateBand As String, ByVal pServices As String, ByVal pPickup As String, ByVal pDropoff As String)
            _srv_code = pSrvCode
            _units = pUnits
            _srv_date = pSrvDate
            _srv_day = pSrvDay
            _rate_band = pRateBand
            _services = pServices
            _pickup = pPickup
            _dropoff = pDropoff
        End Sub
        Public Property srv_code
            Get
                Return _srv_code
            End Get
            Set(value)
                _srv_code = value
            End Set
        End Property
        Public Property units
            Get
                Return _units
            End Get
            Set(value)
                _units = value
            End Set
        End Property
        Public Property srv_date
            Get
                Return _srv_date
            End Get
            Set(value)
                _srv_date = value
            End Set
        End Property
        Public Property srv_day
            Get
                Return _srv_day
            End Get
            Set(value)
                _srv_day = value
            End Set
        End Property
        Public Property rate_band
            Get
                Return _rate_band
            End Get
            Set(value)
                _rate_band = value
            End Set
        End Property
        Public Property services
            Get
                Return _services
            End Get
            Set(value)
                _services = value
            End Set
        End Property
        Public Property pickup
            Get
                Return _pickup
            End Get
            Set(value)
                _pickup = value
            End Set
        End Property
        Public Property dropoff
            Get
                Return _dropoff
            End Get
            Set(value)
                _dropoff = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Mirrors the chosen dropoff option into the menu caption. A description of "Lobby" gives
    ''' "Dropoff (Lobby)", while a null edit value or an empty description resets it to plain
    ''' "Dropoff".
    ''' </summary>
    Private Sub cmbDropoff_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbDropoff.EditValueChanged

        Dim sDescription As String = ""
        ' The CType cast expects EditValue, when set, to be a comboPair, and any other type throws
        ' here.
        If IsNothing(cmbDropoff.EditValue) = False Then sDescription = CType(cmbDropoff.EditValue, comboPair).Description

        If sDescription <> "" Then

            mnuDropoffMain.Caption = "Dropoff (" & sDescription & ")"

        Else

            mnuDropoffMain.Caption = "Dropoff"

        End If

    End Sub

    ''' <summary>
    ''' Copies the pickup notes text into every note whose service code is "PICKUP". It does this
    ''' for all pets when chkAllPets is checked, otherwise only for the pet at lstPet.SelectedIndex.
    ''' Pets with no PICKUP note are left untouched.
    ''' </summary>
    Private Sub pickupNotes_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPickupNotes.EditValueChanged

        For i As Integer = 0 To UBound(gBk.aPets) - 1

            ' Or evaluates both sides. With the box unchecked and SelectedIndex at -1, no pet
            ' matches and nothing is written.
            If chkAllPets.Checked Or i = lstPet.SelectedIndex Then

                For n As Integer = 0 To UBound(gBk.aPets(i).aNotes) - 1

                    If gBk.aPets(i).aNotes(n).sSrvCode = "PICKUP" Then

                        ' Each edit replaces the whole stored text, so the last value typed is the
                        ' one kept on every matching note.
                        gBk.aPets(i).aNotes(n).sNotes = CStr(mnuPickupNotes.EditValue)

                    End If

                Next

            End If

        Next

    End Sub

    ''' <summary>
    ''' Works like the pickup handler, but targets notes with service code "DROPOFF" and takes the
    ''' text from the dropoff notes editor.
    ''' </summary>
    Private Sub dropoffNotes_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuDropoffNotes.EditValueChanged

        For i As Integer = 0 To UBound(gBk.aPets) - 1

            If chkAllPets.Checked Or i = lstPet.SelectedIndex Then

                For n As Integer = 0 To UBound(gBk.aPets(i).aNotes) - 1

                    If gBk.aPets(i).aNotes(n).sSrvCode = "DROPOFF" Then

                        gBk.aPets(i).aNotes(n).sNotes = CStr(mnuDropoffNotes.EditValue)

                    End If

                Next

            End If

        Next

    End Sub

End Class
End Namespace
