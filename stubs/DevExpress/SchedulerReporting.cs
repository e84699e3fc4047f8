// Stand-in for the DevExpress scheduler reports (see README.md): a report whose day-view controls print the appointments of its adapter's interval as text.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using DevExpress.XtraReports.UI;

namespace DevExpress.XtraScheduler.Reporting {
    /// <summary>Where a scheduler report takes its appointments and days from.</summary>
    public partial class SchedulerPrintAdapter : Component {
        public SchedulerStorage SchedulerStorage { get; set; }
        public TimeInterval TimeInterval { get; set; } = new TimeInterval(DateTime.Today, DateTime.Today.AddDays(1));
        internal AppointmentBaseCollection Appointments() => SchedulerStorage?.GetAppointments(TimeInterval) ?? new AppointmentBaseCollection();
    }
    public partial class SchedulerStoragePrintAdapter : SchedulerPrintAdapter {
        public SchedulerStoragePrintAdapter() { }
        public SchedulerStoragePrintAdapter(SchedulerStorage storage) { SchedulerStorage = storage; }
    }
    public partial class SchedulerControlPrintAdapter : SchedulerPrintAdapter {
        public SchedulerControlPrintAdapter() { }
        public SchedulerControlPrintAdapter(SchedulerControl control) { SchedulerControl = control; }
        SchedulerControl control;
        public SchedulerControl SchedulerControl {
            get => control;
            set { control = value; if (value != null) { SchedulerStorage = value.Storage; TimeInterval = value.VisibleInterval; } }
        }
    }

    public partial class ReportViewBase : Component, ISupportInitialize {
        public void BeginInit() { }
        public void EndInit() { }
    }
    public partial class ReportDayView : ReportViewBase {
        public int VisibleDayCount { get; set; } = 1;
    }
    public partial class ReportViewCollection : List<ReportViewBase> {
        public void AddRange(ReportViewBase[] views) => base.AddRange(views);
    }

    public partial class XtraSchedulerReport : XtraReport {
        public ReportViewCollection Views { get; } = new ReportViewCollection();
        public SchedulerPrintAdapter SchedulerAdapter { get; set; } = new SchedulerStoragePrintAdapter();
    }

    public partial class AppointmentDisplayOptions {
        public AppointmentStatusDisplayType AllDayAppointmentsStatusDisplayType { get; set; }
        public AppointmentStatusDisplayType StatusDisplayType { get; set; }
        public bool AppointmentAutoHeight { get; set; }
    }
    public partial class ControlCornersOptions { public int Top { get; set; } public int Bottom { get; set; } }

    /// <summary>A day-view part of a scheduler report; finds the adapter through its report.</summary>
    public partial class ReportRelatedControlBase : XRControl {
        public ReportViewBase View { get; set; }
        internal SchedulerPrintAdapter Adapter => (RootReport as XtraSchedulerReport)?.SchedulerAdapter;
        internal IEnumerable<DateTime> Days() {
            var i = Adapter?.TimeInterval; if (i == null) yield break;
            for (var d = i.Start.Date; d < i.End || d == i.Start.Date; d = d.AddDays(1)) yield return d;
        }
    }
    /// <summary>Prints each day of the interval with its appointments inside the visible time (and all-day ones).</summary>
    public partial class DayViewTimeCells : ReportRelatedControlBase {
        public DayViewTimeCells() { Multiline = true; }
        public TimeOfDayInterval VisibleTime { get; set; } = new TimeOfDayInterval();
        public bool VisibleTimeSnapMode { get; set; }
        public bool ShowAllAppointmentsAtTimeCells { get; set; }
        public bool ShowWorkTimeOnly { get; set; }
        public AppointmentDisplayOptions AppointmentDisplayOptions { get; } = new AppointmentDisplayOptions();
        internal override string PrintText(ReportRun run) {
            var apts = Adapter?.Appointments() ?? new AppointmentBaseCollection();
            var lines = new List<string>();
            foreach (var d in Days()) {
                lines.Add(d.ToString("dddd, d MMMM yyyy"));
                var from = d + VisibleTime.Start; var to = d + VisibleTime.End;
                foreach (var a in apts.Where(a => a.Start.Date <= d && (a.End > d || a.Start.Date == d)))
                    if (a.AllDay) lines.Add("    All day   " + a.Subject);
                    else if (a.Start < to && a.End > from) lines.Add("    " + a.Start.ToString("t") + " - " + a.End.ToString("t") + "   " + a.Subject);
            }
            return string.Join(Environment.NewLine, lines);
        }
    }
    public partial class DayViewTimeRuler : ReportRelatedControlBase {
        public DayViewTimeRuler() { Multiline = true; }
        public DayViewTimeCells TimeCells { get; set; }
        public ControlCornersOptions Corners { get; } = new ControlCornersOptions();
        /// <summary>The hours of the visible time.</summary>
        internal override string PrintText(ReportRun run) {
            var vt = TimeCells?.VisibleTime ?? new TimeOfDayInterval();
            var hours = new List<string>();
            for (var t = vt.Start; t < vt.End; t = t.Add(TimeSpan.FromHours(1))) hours.Add(DateTime.Today.Add(t).ToString("t"));
            return string.Join(Environment.NewLine, hours);
        }
    }
    public partial class HorizontalDateHeaders : ReportRelatedControlBase {
        internal override string PrintText(ReportRun run) => string.Join("    ", Days().Select(d => d.ToString("ddd d MMM")));
    }
    public partial class TimeIntervalInfo : ReportRelatedControlBase {
        public DayViewTimeCells TimeCells { get; set; }
        internal override string PrintText(ReportRun run) {
            var i = Adapter?.TimeInterval; if (i == null) return "";
            var last = i.End > i.Start ? i.End.AddTicks(-1) : i.Start;
            return last.Date == i.Start.Date ? i.Start.ToString("D") : i.Start.ToString("D") + " - " + last.ToString("D");
        }
    }
}
