Imports DevExpress.XtraScheduler.Reporting
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraScheduler.Reporting.UI
Imports DevExpress.XtraEditors

Namespace PA
''' <summary>
''' Day-view task report whose visible hours and all-day display come from parameters saved per
''' report name in the settings file.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class XtraSchedulerTasks
    Inherits XtraSchedulerReport

#Region " Component Designer generated code "

    ''' <summary>
    ''' Releases the designer's component container only on an explicit dispose, then lets the base
    ''' report release its bands and views.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim TimeOfDayInterval1 As DevExpress.XtraScheduler.TimeOfDayInterval = New DevExpress.XtraScheduler.TimeOfDayInterval
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TimeIntervalInfo1 = New DevExpress.XtraScheduler.Reporting.TimeIntervalInfo()
        Me.DayViewTimeCells1 = New DevExpress.XtraScheduler.Reporting.DayViewTimeCells()
        Me.ReportDayView1 = New DevExpress.XtraScheduler.Reporting.ReportDayView()
        Me.DayViewTimeRuler1 = New DevExpress.XtraScheduler.Reporting.DayViewTimeRuler()
        Me.HorizontalDateHeaders1 = New DevExpress.XtraScheduler.Reporting.HorizontalDateHeaders()
        Me.param_start_time = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_end_time = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_start_date = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_end_date = New DevExpress.XtraReports.Parameters.Parameter()
        Me.param_all_day = New DevExpress.XtraReports.Parameters.Parameter()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.lblTimestamp = New DevExpress.XtraReports.UI.XRPageInfo()
        CType(Me.ReportDayView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.TimeIntervalInfo1, Me.DayViewTimeRuler1, Me.HorizontalDateHeaders1, Me.DayViewTimeCells1})
        Me.Detail.HeightF = 444.1667!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TimeIntervalInfo1
        '
        Me.TimeIntervalInfo1.LocationFloat = New DevExpress.Utils.PointFloat(9.999974!, 0.0!)
        Me.TimeIntervalInfo1.Name = "TimeIntervalInfo1"
        Me.TimeIntervalInfo1.SizeF = New System.Drawing.SizeF(258.3333!, 49.99999!)
        Me.TimeIntervalInfo1.TimeCells = Me.DayViewTimeCells1
        '
        'DayViewTimeCells1
        '
        Me.DayViewTimeCells1.AppointmentDisplayOptions.AllDayAppointmentsStatusDisplayType = DevExpress.XtraScheduler.AppointmentStatusDisplayType.Bounds
        Me.DayViewTimeCells1.AppointmentDisplayOptions.AppointmentAutoHeight = True
        Me.DayViewTimeCells1.LocationFloat = New DevExpress.Utils.PointFloat(50.0!, 85.875!)
        Me.DayViewTimeCells1.Name = "DayViewTimeCells1"
        Me.DayViewTimeCells1.SizeF = New System.Drawing.SizeF(698.0!, 272.9167!)
        Me.DayViewTimeCells1.View = Me.ReportDayView1
        TimeOfDayInterval1.End = System.TimeSpan.Parse("21:00:00")
        TimeOfDayInterval1.Start = System.TimeSpan.Parse("06:00:00")
        Me.DayViewTimeCells1.VisibleTime = TimeOfDayInterval1
        Me.DayViewTimeCells1.VisibleTimeSnapMode = False
        '
        'DayViewTimeRuler1
        '
        Me.DayViewTimeRuler1.Corners.Top = 25
        Me.DayViewTimeRuler1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 59.87501!)
        Me.DayViewTimeRuler1.Name = "DayViewTimeRuler1"
        Me.DayViewTimeRuler1.SizeF = New System.Drawing.SizeF(50.0!, 298.9166!)
        Me.DayViewTimeRuler1.TimeCells = Me.DayViewTimeCells1
        Me.DayViewTimeRuler1.View = Me.ReportDayView1
        '
        'HorizontalDateHeaders1
        '
        Me.HorizontalDateHeaders1.LocationFloat = New DevExpress.Utils.PointFloat(50.0!, 59.87501!)
        Me.HorizontalDateHeaders1.Name = "HorizontalDateHeaders1"
        Me.HorizontalDateHeaders1.SizeF = New System.Drawing.SizeF(697.9999!, 26.0!)
        Me.HorizontalDateHeaders1.View = Me.ReportDayView1
        '
        'param_start_time
        '
        Me.param_start_time.Description = "Start Time"
        Me.param_start_time.Name = "param_start_time"
        Me.param_start_time.Type = GetType(Date)
        Me.param_start_time.ValueInfo = "09/03/2011 15:53:25"
        '
        'param_end_time
        '
        Me.param_end_time.Description = "End Time"
        Me.param_end_time.Name = "param_end_time"
        Me.param_end_time.Type = GetType(Date)
        Me.param_end_time.ValueInfo = "09/03/2011 20:10:31"
        '
        'param_start_date
        '
        Me.param_start_date.Description = "Start Date"
        Me.param_start_date.Name = "param_start_date"
        Me.param_start_date.Type = GetType(Date)
        Me.param_start_date.ValueInfo = "09/05/2011 10:42:38"
        '
        'param_end_date
        '
        Me.param_end_date.Description = "End Date"
        Me.param_end_date.Name = "param_end_date"
        Me.param_end_date.Type = GetType(Date)
        Me.param_end_date.ValueInfo = "09/05/2011 10:42:38"
        '
        'param_all_day
        '
        Me.param_all_day.Description = "All Day tasks"
        Me.param_all_day.Name = "param_all_day"
        Me.param_all_day.Type = GetType(Boolean)
        Me.param_all_day.ValueInfo = "False"
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTimestamp})
        Me.PageFooter.HeightF = 30.83331!
        Me.PageFooter.Name = "PageFooter"
        '
        'lblTimestamp
        '
        Me.lblTimestamp.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimestamp.Format = "{0:dd MMMM yyyy HH:mm}"
        Me.lblTimestamp.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 9.999974!)
        Me.lblTimestamp.Name = "lblTimestamp"
        Me.lblTimestamp.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTimestamp.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.lblTimestamp.SizeF = New System.Drawing.SizeF(178.125!, 20.83333!)
        Me.lblTimestamp.StylePriority.UseFont = False
        Me.lblTimestamp.StylePriority.UseTextAlignment = False
        Me.lblTimestamp.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XtraSchedulerTasks
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageFooter})
        Me.Margins = New System.Drawing.Printing.Margins(51, 51, 100, 100)
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.param_start_time, Me.param_end_time, Me.param_start_date, Me.param_end_date, Me.param_all_day})
        Me.Version = "12.2"
        Me.Views.AddRange(New DevExpress.XtraScheduler.Reporting.ReportViewBase() {Me.ReportDayView1})
        CType(Me.ReportDayView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents DayViewTimeCells1 As DevExpress.XtraScheduler.Reporting.DayViewTimeCells
    ''' <summary>
    ''' The single day view that the time cells, ruler and date headers are all bound to, so they
    ''' share one set of days and resources.
    ''' </summary>
    Friend WithEvents ReportDayView1 As DevExpress.XtraScheduler.Reporting.ReportDayView
    Friend WithEvents HorizontalDateHeaders1 As DevExpress.XtraScheduler.Reporting.HorizontalDateHeaders
    Friend WithEvents DayViewTimeRuler1 As DevExpress.XtraScheduler.Reporting.DayViewTimeRuler
    ''' <summary>
    ''' Prints the time interval of the cells it is linked to, so it changes with the dates set on
    ''' submit.
    ''' </summary>
    Friend WithEvents TimeIntervalInfo1 As DevExpress.XtraScheduler.Reporting.TimeIntervalInfo

#End Region
    Friend WithEvents param_start_time As Parameter
    Friend WithEvents param_end_time As Parameter
    Friend WithEvents param_start_date As Parameter
    ''' <summary>
    ''' The end date is treated as inclusive: the submit handler adds one day to it, so equal start
    ''' and end dates print exactly one day.
    ''' </summary>
    Friend WithEvents param_end_date As Parameter
    Friend WithEvents param_all_day As Parameter
    Friend WithEvents PageFooter As PageFooterBand
    ''' <summary>
    ''' Prints the moment of printing rather than a data field, in day, full month name, year and
    ''' 24-hour time.
    ''' </summary>
    Friend WithEvents lblTimestamp As XRPageInfo

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Set before any handler runs, because MyClass.Name forms the settings section
        ' "Reports_XtraSchedulerTasks" and is passed to the defaults lookup after printing.
        Me.Name = "XtraSchedulerTasks"
        ' Margin changes made in the preview go to the shared handler in the reports module, which
        ' receives the printing system as sender.
        AddHandler Me.PrintingSystem.AfterMarginsChange, AddressOf reports.pr_margin_change

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub XtraSchedulerTasks_AfterPrint(sender As Object, e As EventArgs) Handles Me.AfterPrint
        ' Passes the report itself along with its name so the shared routine can act on this
        ' instance.
        reports.pr_get_report_defaults("PetAdmin", MyClass.Name, Me)
        ' Shows the Parameters command again after printing.
        Me.PrintingSystem.SetCommandVisibility(PrintingSystemCommand.Parameters, CommandVisibility.All)
    End Sub

    Private Sub XtraSchedulerTasks_BeforePrint(sender As Object, e As PrintEventArgs) Handles Me.BeforePrint
        ' Stretches the time cells from their top offset down to the page footer so the day
        ' fills the page.
        DayViewTimeCells1.HeightF = Me.PageHeight - Me.Margins.Top - Me.Margins.Bottom - PageFooter.HeightF - DayViewTimeCells1.TopF
        ' With an 850-wide page and the 51-unit side margins, this gives 850 - 51 - 51 - 50 = 698,
        ' the width set in the designer.
        HorizontalDateHeaders1.WidthF = Me.PageWidth - Me.Margins.Left - Me.Margins.Right - HorizontalDateHeaders1.LeftF
        ' Keeps the cells as wide as the date headers so the columns line up.
        DayViewTimeCells1.WidthF = HorizontalDateHeaders1.WidthF
    End Sub
    ''' <summary>
    ''' Runs before the parameter dialog opens, loading the last submitted choices from the settings
    ''' file so the dialog starts from them.
    ''' </summary>
    Private Sub XtraSchedulerTasks_ParametersRequestBeforeShow(ByVal sender As Object, ByVal e As ParametersRequestEventArgs) Handles Me.ParametersRequestBeforeShow
        Dim tmpStr As String
        tmpStr = inifile.fn_ini_read("Reports_" & MyClass.Name, "param_start_time")
        ' An empty result is taken as no saved value, and the designer default is kept.
        If tmpStr <> "" Then
            param_start_time.Value = tmpStr
        End If
        tmpStr = inifile.fn_ini_read("Reports_" & MyClass.Name, "param_end_time")
        If tmpStr <> "" Then
            param_end_time.Value = tmpStr
        End If
        ' A missing or empty value leaves the designer default of False.
        tmpStr = inifile.fn_ini_read("Reports_" & MyClass.Name, "param_all_day")
        If tmpStr <> "" Then
            param_all_day.Value = True
        End If
        ' Editors are swapped only for the three parameters below; the date parameters keep their
        ' default editors.
        Dim info As ParameterInfo
        ' Time parameters get a TimeEdit so only a time of day is picked, not a date.
        For Each info In e.ParametersInformation
            If info.Parameter.Name = "param_start_time" Then
                info.Editor = New DevExpress.XtraEditors.TimeEdit
                ' The value is copied into the dialog's parameter so the editor opens on the
                ' setting loaded above.
                info.Parameter.Value = param_start_time.Value
            ElseIf info.Parameter.Name = "param_end_time" Then
                info.Editor = New DevExpress.XtraEditors.TimeEdit
                info.Parameter.Value = param_end_time.Value
            ElseIf info.Parameter.Name = "param_all_day" Then
                ' The caption labels the box, so ticking it reads as expanding all-day tasks into
                ' the time cells.
                info.Editor = New DevExpress.XtraEditors.CheckEdit With {.Text = "expanded"}
                info.Parameter.Value = param_all_day.Value
            End If
        Next info
    End Sub
    ''' <summary>
    ''' Runs after the dialog is accepted; the visible hours, the all-day flag and the interval are
    ''' all applied here, before the report is built.
    ''' </summary>
    Private Sub XtraSchedulerTasks_ParametersRequestSubmit(ByVal sender As Object, ByVal e As ParametersRequestEventArgs) Handles Me.ParametersRequestSubmit
        ' Only the hour survives, so a start time of 09:45 shows from 09:00.
        DayViewTimeCells1.VisibleTime.Start = TimeSpan.FromHours(DatePart(DateInterval.Hour, CDate(param_start_time.Value)))
        ' The end hour drops its minutes the same way, so 17:50 shows up to 17:00.
        DayViewTimeCells1.VisibleTime.End = TimeSpan.FromHours(DatePart(DateInterval.Hour, CDate(param_end_time.Value)))
        ' When true, all-day appointments are drawn inside the time cells.
        DayViewTimeCells1.ShowAllAppointmentsAtTimeCells = CBool(param_all_day.Value)
        ' Runs the Parameters command with False after the values are applied; AfterPrint makes
        ' the command visible again.
        Me.PrintingSystem.ExecCommand(PrintingSystemCommand.Parameters, New Object() {False})
        ' Saved in short time format, which is read back and assigned to the Date parameter before
        ' the dialog opens.
        inifile.pr_ini_write("Reports_" & MyClass.Name, "param_start_time", String.Format("{0:t}", param_start_time.Value))
        ' Written under the same section and format as the start time, so both load back
        ' symmetrically.
        inifile.pr_ini_write("Reports_" & MyClass.Name, "param_end_time", String.Format("{0:t}", param_end_time.Value))
        ' A ticked box is saved as "Y" and an unticked one as empty, because the read side treats
        ' any non-empty value as True.
        inifile.pr_ini_write("Reports_" & MyClass.Name, "param_all_day", IIf(param_all_day.Value = True, "Y", ""))
        ' The printed days come from the date parameters, which this dialog leaves unchanged.
        SchedulerAdapter.TimeInterval = New DevExpress.XtraScheduler.TimeInterval(CDate(param_start_date.Value).Date, CDate(param_end_date.Value).Date.AddDays(1))
    End Sub

End Class
End Namespace
