' Supplies the hover text for appointments in the to-do form's scheduler and custom date captions
' for its headers. tt_BeforeShow builds tooltip text from the hovered appointment, preferring its
' description and otherwise describing its reminder lead time. Record is a private holder for
' booking, pet, contact and transport values. CustomHeaderCaptionService wraps the scheduler's
' existing caption service. It formats day and week captions itself and passes the other caption
' kinds to the wrapped service. Its day column caption reads the active view type of the form's
' schTasks scheduler through the class name.
Namespace PA
Partial Public Class frmXMainToDo
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The signature matches a ToolTipController BeforeShow handler. If the active object is not an
    ''' AppointmentViewInfo, DirectCast throws and the empty Catch swallows it, so the tooltip keeps
    ''' whatever text it already had.
    ''' </summary>
    Private Sub tt_BeforeShow(ByVal sender As Object, ByVal e As DevExpress.Utils.ToolTipControllerShowEventArgs)
        Try
            Dim controller As DevExpress.Utils.ToolTipController = DirectCast(sender, DevExpress.Utils.ToolTipController)
            Dim aptViewInfo As DevExpress.XtraScheduler.Drawing.AppointmentViewInfo = DirectCast(controller.ActiveObject, DevExpress.XtraScheduler.Drawing.AppointmentViewInfo)
            ' ActiveObject is Nothing when nothing is under the pointer, so returning early leaves
            ' e unchanged.
            If aptViewInfo Is Nothing Then
                Return
            End If
            e.IconType = DevExpress.Utils.ToolTipIconType.Information

            ' A non-empty description wins over reminder text. In VB a Nothing string compares
            ' equal to "", so a missing description also falls through to the reminder branch.
            If aptViewInfo.Appointment.Description = "" Then
                If aptViewInfo.Appointment.Reminder Is Nothing Then
                    e.ToolTip = "No reminder"
                Else
                    ' Only components above zero are appended, each with a plural unit and a
                    ' trailing space. For example, a lead time of 1 day, 2 hours and 30 seconds
                    ' gives "Reminder: 1 days 2 hours 30 seconds ". A zero lead time gives just
                    ' "Reminder: ".
                    With aptViewInfo.Appointment.Reminder
                        Dim [rem] As String = ""
                        If .TimeBeforeStart.Days > 0 Then
                            [rem] &= .TimeBeforeStart.Days & " days "
                        End If

                        If .TimeBeforeStart.Hours > 0 Then
                            [rem] &= .TimeBeforeStart.Hours & " hours "
                        End If

                        If .TimeBeforeStart.Minutes > 0 Then
                            [rem] &= .TimeBeforeStart.Minutes & " minutes "
                        End If

                        If .TimeBeforeStart.Seconds > 0 Then
                            [rem] &= .TimeBeforeStart.Seconds & " seconds "
                        End If
                        e.ToolTip = "Reminder: " & [rem]
                    End With
                End If
            Else
                e.ToolTip = aptViewInfo.Appointment.Description
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Each property is declared without As, so it is typed Object. A set converts the value to the
    ''' backing field's type (Integer, String or Date) at run time, and a value that cannot convert,
    ''' such as a non-numeric string for bk_no, raises InvalidCastException.
    ''' </summary>
    Private Class Record
        Private _bk_no As Integer
        Public Property bk_no()
            Get
                Return _bk_no
            End Get
            Set(ByVal value)
                _bk_no = value
            End Set
        End Property

        Private _cust_no As Integer
        Public Property cust_no()
            Get
                Return _cust_no
            End Get
            Set(ByVal value)
                _cust_no = value
            End Set
        End Property

        Private _pet_no As Integer
        Public Property pet_no()
            Get
                Return _pet_no
            End Get
            Set(ByVal value)
                _pet_no = value
            End Set
        End Property

        Private _pet_name As String
        Public Property pet_name()
            Get
                Return _pet_name
            End Get
            Set(ByVal value)
                _pet_name = value
            End Set
        End Property

        Private _breed_desc As String
        Public Property breed_desc()
            Get
                Return _breed_desc
            End Get
            Set(ByVal value)
                _breed_desc = value
            End Set
        End Property

        Private _spec_desc As String
        Public Property spec_desc()
            Get
                Return _spec_desc
            End Get
            Set(ByVal value)
                _spec_desc = value
            End Set
        End Property

        Private _address As String
        Public Property address()
            Get
                Return _address
            End Get
            Set(ByVal value)
                _address = value
            End Set
        End Property

        Private _phone As String
        Public Property phone()
            Get
                Return _phone
            End Get
            Set(ByVal value)
                _phone = value
            End Set
        End Property

        Private _contact As String
        Public Property contact()
            Get
                Return _contact
            End Get
            Set(ByVal value)
                _contact = value
            End Set
        End Property

        ''' <summary>
        ''' Date and time are kept apart here: the date as a Date and the time as free text in
        ''' transport_time.
        ''' </summary>
        Private _transport_date As Date
        Public Property transport_date()
            Get
                Return _transport_date
            End Get
            Set(ByVal value)
                _transport_date = value
            End Set
        End Property

        Private _transport_time As String
        Public Property transport_time()
            Get
                Return _transport_time
            End Get
            Set(ByVal value)
                _transport_time = value
            End Set
        End Property

        Private _transport_notes As String
        Public Property transport_notes()
            Get
                Return _transport_notes
            End Get
            Set(ByVal value)
                _transport_notes = value
            End Set
        End Property

        Private _transport_status As String
        Public Property transport_status()
            Get
                Return _transport_status
            End Get
            Set(ByVal value)
                _transport_status = value
            End Set
        End Property
    End Class

End Class

''' <summary>
''' The wrapped service passed to the base constructor answers every caption request that is not
''' overridden below.
''' </summary>
Public Class CustomHeaderCaptionService
    Inherits DevExpress.XtraScheduler.Services.HeaderCaptionServiceWrapper

    Public Sub New(ByVal service As DevExpress.XtraScheduler.Services.IHeaderCaptionService)
        MyBase.New(service)
    End Sub
    Public Overrides Function GetDayColumnHeaderCaption(ByVal header As DevExpress.XtraScheduler.Drawing.DayHeader) As String

        ' Taking .Date drops the time of day, so only the calendar day of the interval's start
        ' appears in the caption.
        Dim date_ As Date = header.Interval.Start.Date

        ' In Day view, a column for 5 March falling on a Monday reads "Monday, March 05". In other
        ' views the same day reads "Mon, 05 Mar". Day and month names follow the current culture.
        If frmXMainToDo.schTasks.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.Day Then
            Return String.Format("{0:dddd, MMMM dd}", date_)
        Else
            Return String.Format("{0:ddd, dd MMM}", date_)
        End If

    End Function

    ''' <summary>
    ''' Abbreviated day-of-week headers always use the short "ddd, dd MMM" form, whatever the active
    ''' view.
    ''' </summary>
    Public Overrides Function GetDayOfWeekAbbreviatedHeaderCaption(ByVal header As DevExpress.XtraScheduler.Drawing.DayOfWeekHeader) As String
        Dim date_ As Date = header.Interval.Start.Date

        Return String.Format("{0:ddd, dd MMM}", date_)

    End Function
    ''' <summary>
    ''' The caption comes straight from the wrapped service, so these headers keep their default
    ''' text.
    ''' </summary>
    Public Overrides Function GetDayOfWeekHeaderCaption(ByVal header As DevExpress.XtraScheduler.Drawing.DayOfWeekHeader) As String
        Dim date_ As Date = header.Interval.Start.Date

        Return MyBase.GetDayOfWeekHeaderCaption(header)
    End Function
    ''' <summary>
    ''' Horizontal week cell captions likewise come unchanged from the wrapped service.
    ''' </summary>
    Public Overrides Function GetHorizontalWeekCellHeaderCaption(ByVal header As DevExpress.XtraScheduler.Drawing.SchedulerHeader) As String

        Dim date_ As Date = header.Interval.Start.Date
        Return MyBase.GetHorizontalWeekCellHeaderCaption(header)
    End Function
    ''' <summary>
    ''' Time scale captions are returned exactly as the wrapped service produces them.
    ''' </summary>
    Public Overrides Function GetTimeScaleHeaderCaption(ByVal header As DevExpress.XtraScheduler.Drawing.TimeScaleHeader) As String
        Dim date_ As Date = header.Interval.Start.Date

        Return MyBase.GetTimeScaleHeaderCaption(header)
    End Function

    ''' <summary>
    ''' Vertical week cells always get the long form, for example "Monday, March 05", regardless of
    ''' the active view.
    ''' </summary>
    Public Overrides Function GetVerticalWeekCellHeaderCaption(ByVal header As DevExpress.XtraScheduler.Drawing.SchedulerHeader) As String
        Dim date_ As Date = header.Interval.Start.Date

        Return String.Format("{0:dddd, MMMM dd}", date_)

    End Function
End Class

End Namespace
