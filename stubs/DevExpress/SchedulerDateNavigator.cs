// Stand-in for the DevExpress DateNavigator (see README.md): a month calendar whose selected dates move its scheduler; special dates are shown bold.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors.Calendar;

namespace DevExpress.XtraScheduler {
    public partial class TimeIntervalCollection : List<TimeInterval> {
        internal Action Cleared;
        public new void Clear() { base.Clear(); Cleared?.Invoke(); }
    }

    public partial class DateNavigator : MonthCalendar, ISupportInitialize {
        SchedulerControl scheduler; bool adjusting; DateTime current = System.DateTime.Today;
        public DateNavigator() {
            MaxSelectionCount = 366;
            Font = new Font(Font.FontFamily, 8f);   // Mono's month calendar lays its day grid out only at this size
            SelectedRanges.Cleared = () => SetDate(SelectionStart);
        }
        /// <summary>The scheduler that shows the selected dates.</summary>
        public SchedulerControl SchedulerControl {
            get => scheduler;
            set {
                if (scheduler != null) scheduler.VisibleIntervalChanged -= Scheduler_VisibleIntervalChanged;
                scheduler = value;
                if (scheduler != null) { scheduler.VisibleIntervalChanged += Scheduler_VisibleIntervalChanged; Scheduler_VisibleIntervalChanged(this, EventArgs.Empty); }
            }
        }
        /// <summary>Shows the scheduler's visible days as the selection.</summary>
        void Scheduler_VisibleIntervalChanged(object sender, EventArgs e) {
            if (adjusting) return;
            var v = scheduler.VisibleInterval;
            adjusting = true;
            SetSelectionRange(v.Start, v.End > v.Start ? v.End.AddDays(-1) : v.Start);
            adjusting = false;
        }
        /// <summary>The current date: the one set here or picked last.</summary>
        public DateTime DateTime {
            get => current;
            set { current = value; adjusting = true; SetDate(value); adjusting = false; scheduler?.GoToDate(value); EditValueChanged?.Invoke(this, EventArgs.Empty); }
        }
        public object EditValue { get => DateTime; set { if (value is DateTime d) DateTime = d; } }
        public new DateTime SelectionStart { get => base.SelectionStart; set => base.SelectionStart = value; }
        /// <summary>The day after the last selected day.</summary>
        public new DateTime SelectionEnd { get => base.SelectionEnd.Date.AddDays(1); set => base.SelectionEnd = value.Date.AddDays(-1); }
        public TimeIntervalCollection SelectedRanges { get; } = new TimeIntervalCollection();
        public new DayOfWeek FirstDayOfWeek {
            get => base.FirstDayOfWeek == Day.Default ? System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.FirstDayOfWeek : (DayOfWeek)(((int)base.FirstDayOfWeek + 1) % 7);
            set => base.FirstDayOfWeek = (Day)(((int)value + 6) % 7);
        }
        public DateTime? HotDate { get; set; }
        public bool AutoScroll { get; set; }
        public bool HighlightSelection { get; set; } = true;
        public bool HighlightTodayCellWhenSelected { get; set; } = true;
        public bool ShowTodayButton { get => ShowToday; set => ShowToday = value; }
        public bool UpdateDateTimeWhenNavigating { get; set; } = true;
        public DefaultBoolean CalendarTimeEditing { get; set; }
        public DevExpress.XtraEditors.Repository.CalendarView CalendarView { get; set; }
        public DevExpress.XtraEditors.Controls.CalendarSelectionBehavior SelectionBehavior { get; set; }
        public DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit CalendarTimeProperties { get; } = new DevExpress.XtraEditors.Repository.RepositoryItemTimeEdit();
        public CalendarAppearances CalendarAppearance { get; } = new CalendarAppearances();
        public partial class CalendarAppearances {
            public AppearanceObject DayCell { get; } = new AppearanceObject();
            public AppearanceObject DayCellSpecial { get; } = new AppearanceObject();
            public AppearanceObject DayCellSelected { get; } = new AppearanceObject();
            public AppearanceObject DayCellToday { get; } = new AppearanceObject();
            public AppearanceObject Header { get; } = new AppearanceObject();
        }

        public event SpecialCalendarDateEventHandler SpecialCalendarDate;
        public event EventHandler EditValueChanged;

        public void BeginInit() { }
        public void EndInit() { }
        protected virtual DateTime AdjustSelectionStart(DateTime start, DateTime end) => start;
        protected virtual DateTime AdjustSelectionEnd(DateTime start, DateTime end) => end;

        /// <summary>A picked date or range goes through the Adjust* overrides and on to the scheduler.</summary>
        protected override void OnDateSelected(DateRangeEventArgs e) {
            if (!adjusting) {
                adjusting = true;
                var s = AdjustSelectionStart(e.Start, e.End); var en = AdjustSelectionEnd(e.Start, e.End);
                SetSelectionRange(s, en < s ? s : en);
                adjusting = false;
                current = s;
                if (scheduler != null) {
                    int days = (int)(en.Date - s.Date).TotalDays + 1;
                    if (scheduler.ActiveViewType == SchedulerViewType.Day) scheduler.DayView.DayCount = Math.Max(1, days);
                    scheduler.GoToDate(s);
                }
                EditValueChanged?.Invoke(this, EventArgs.Empty);
            }
            base.OnDateSelected(e);
        }
        protected override void OnDateChanged(DateRangeEventArgs e) { base.OnDateChanged(e); MarkSpecial(); }
        protected override void OnHandleCreated(EventArgs e) { base.OnHandleCreated(e); MarkSpecial(); }
        public override void Refresh() { MarkSpecial(); base.Refresh(); }

        /// <summary>Asks SpecialCalendarDate about each shown date; special ones are drawn bold.</summary>
        void MarkSpecial() {
            if (SpecialCalendarDate == null) return;
            var range = GetDisplayRange(false);
            var bold = new List<DateTime>();
            for (var d = range.Start.Date; d <= range.End.Date; d = d.AddDays(1)) {
                var e = new SpecialCalendarDateEventArgs(d);
                SpecialCalendarDate(this, e);
                if (e.IsSpecial) bold.Add(d);
            }
            BoldedDates = bold.ToArray();
        }

        // the month calendar raises no MouseClick or MouseDoubleClick; the suite's navigator does, after its selection
        int lastUp; Point lastPt;
        protected override void OnMouseUp(MouseEventArgs e) {
            base.OnMouseUp(e);
            int now = Environment.TickCount;
            bool dbl = lastUp != 0 && now - lastUp <= SystemInformation.DoubleClickTime
                && Math.Abs(e.X - lastPt.X) <= SystemInformation.DoubleClickSize.Width && Math.Abs(e.Y - lastPt.Y) <= SystemInformation.DoubleClickSize.Height;
            lastUp = dbl ? 0 : now; lastPt = e.Location;
            if (dbl) OnMouseDoubleClick(new MouseEventArgs(e.Button, 2, e.X, e.Y, e.Delta)); else OnMouseClick(new MouseEventArgs(e.Button, 1, e.X, e.Y, e.Delta));
        }

        public CalendarHitInfo GetHitInfo(Point pt) {
            var h = HitTest(pt);
            return new CalendarHitInfo(pt, h.HitArea == HitArea.Date, h.Time);
        }
    }
}
