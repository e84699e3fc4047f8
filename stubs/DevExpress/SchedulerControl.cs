// Stand-in for the DevExpress scheduler views, options, menus, event arguments, headers and caption service (see README.md).
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.Utils.Menu;
using DevExpress.XtraScheduler.Drawing;

namespace DevExpress.XtraScheduler {
    public enum SchedulerViewType { Day, Week, Month, Timeline, WorkWeek, FullWeek, Gantt, Agenda, Year }
    public enum SchedulerGroupType { None, Date, Resource }
    /// <summary>Custom: the Allow* event of the control decides.</summary>
    public enum UsedAppointmentType { None = 0, Recurring = 1, NonRecurring = 2, All = 3, Custom = 5 }
    public enum ToolTipVisibility { Standard = 0, Always = 1, Never = 2 }
    public enum AppointmentStatusDisplayType { Never, Time, Bounds }
    public enum SchedulerMenuItemId {
        Custom = 0, OpenAppointment = 1, PrintAppointment = 2, EditSeries = 3, RestoreOccurrence = 4, DeleteAppointment = 5,
        DeleteOccurrence = 6, DeleteSeries = 7, NewAppointment = 8, NewAllDayEvent = 9, NewRecurringAppointment = 10, NewRecurringEvent = 11,
        GotoThisDay = 12, GotoToday = 13, GotoDate = 14, OtherSettings = 15, CustomizeCurrentView = 16, SwitchToDayView = 17,
        SwitchToWorkWeekView = 18, RulerMenu = 19, DefaultMenu = 20, AppointmentMenu = 21, SwitchToWeekView = 22, SwitchToMonthView = 23,
        SwitchToTimelineView = 24, SwitchViewMenu = 25, LabelSubMenu = 26, StatusSubMenu = 27, AppointmentDragMenu = 28, SwitchToFullWeekView = 29
    }

    public partial class SchedulerMenuItem : DXMenuItem {
        public SchedulerMenuItem() { }
        public SchedulerMenuItem(string caption) : base(caption) { }
        public SchedulerMenuItem(string caption, EventHandler click) : base(caption, click) { }
        public SchedulerMenuItem(string caption, SchedulerMenuItemId id) : base(caption) { Id = id; }
        public SchedulerMenuItemId Id { get; set; }
    }

    public partial class SchedulerPopupMenu : DXPopupMenu {
        public SchedulerPopupMenu() { }
        public SchedulerPopupMenu(SchedulerMenuItemId id) { Id = id; }
        public SchedulerMenuItemId Id { get; set; }
        public DXMenuItem GetMenuItemById(SchedulerMenuItemId id) => Find(this, id);
        static DXMenuItem Find(DXSubMenuItem menu, SchedulerMenuItemId id) {
            foreach (DXMenuItem i in menu.Items) {
                if (i is SchedulerMenuItem m && m.Id == id || i is SchedulerPopupMenu p && p.Id == id) return i;
                if (i is DXSubMenuItem s && Find(s, id) is DXMenuItem f) return f;
            }
            return null;
        }
        public void RemoveMenuItem(SchedulerMenuItemId id) => Remove(this, id);
        static void Remove(DXSubMenuItem menu, SchedulerMenuItemId id) {
            foreach (var i in menu.Items.Cast<DXMenuItem>().ToList())
                if (i is SchedulerMenuItem m && m.Id == id || i is SchedulerPopupMenu p && p.Id == id) menu.Items.Remove(i);
                else if (i is DXSubMenuItem s) Remove(s, id);
        }
    }

    public partial class AppointmentEventArgs : EventArgs {
        public AppointmentEventArgs(Appointment apt) { Appointment = apt; }
        public Appointment Appointment { get; }
    }
    public delegate void AppointmentEventHandler(object sender, AppointmentEventArgs e);
    public partial class AppointmentOperationEventArgs : AppointmentEventArgs {
        public AppointmentOperationEventArgs(Appointment apt) : base(apt) { }
        public bool Allow { get; set; } = true;
    }
    public delegate void AppointmentOperationEventHandler(object sender, AppointmentOperationEventArgs e);
    public partial class AppointmentFormEventArgs : AppointmentEventArgs {
        public AppointmentFormEventArgs(Appointment apt) : base(apt) { }
        public bool Handled { get; set; }
        public bool OpenRecurrenceForm { get; set; }
        public bool ReadOnly { get; set; }
        public DialogResult DialogResult { get; set; }
    }
    public delegate void AppointmentFormEventHandler(object sender, AppointmentFormEventArgs e);
    public partial class EditRecurrentAppointmentFormEventArgs : AppointmentFormEventArgs {
        public EditRecurrentAppointmentFormEventArgs(Appointment apt) : base(apt) { }
        /// <summary>True to edit the whole series, false for the one occurrence.</summary>
        public bool EditSeries { get; set; } = true;
    }
    public delegate void EditRecurrentAppointmentFormEventHandler(object sender, EditRecurrentAppointmentFormEventArgs e);
    public partial class AppointmentDisplayTextEventArgs : AppointmentEventArgs {
        public AppointmentDisplayTextEventArgs(AppointmentViewInfo vi) : base(vi.Appointment) { ViewInfo = vi; Text = vi.DisplayText; Description = vi.Appointment.Description; }
        public AppointmentViewInfo ViewInfo { get; }
        public string Text { get; set; }
        public string Description { get; set; }
    }
    public delegate void AppointmentDisplayTextEventHandler(object sender, AppointmentDisplayTextEventArgs e);
    public partial class AppointmentViewInfoCustomizingEventArgs : EventArgs {
        public AppointmentViewInfoCustomizingEventArgs(AppointmentViewInfo vi) { ViewInfo = vi; }
        public AppointmentViewInfo ViewInfo { get; }
    }
    public delegate void AppointmentViewInfoCustomizingEventHandler(object sender, AppointmentViewInfoCustomizingEventArgs e);
    public partial class AppointmentDragEventArgs : EventArgs {
        public AppointmentDragEventArgs(Appointment source, Appointment edited, TimeInterval hitInterval, Resource hitResource) {
            SourceAppointment = source; EditedAppointment = edited; HitInterval = hitInterval; HitResource = hitResource;
        }
        public Appointment SourceAppointment { get; }
        public Appointment EditedAppointment { get; }
        public TimeInterval HitInterval { get; }
        public Resource HitResource { get; }
        public bool Allow { get; set; } = true;
        public bool Handled { get; set; }
    }
    public delegate void AppointmentDragEventHandler(object sender, AppointmentDragEventArgs e);
    public enum ResizedSide { AtStartTime, AtEndTime }
    public partial class AppointmentResizeEventArgs : EventArgs {
        public AppointmentResizeEventArgs(Appointment source, Appointment edited, ResizedSide side) { SourceAppointment = source; EditedAppointment = edited; ResizedSide = side; }
        public Appointment SourceAppointment { get; }
        public Appointment EditedAppointment { get; }
        public ResizedSide ResizedSide { get; }
        public bool Allow { get; set; } = true;
        public bool Handled { get; set; }
    }
    public delegate void AppointmentResizeEventHandler(object sender, AppointmentResizeEventArgs e);
    public partial class PopupMenuShowingEventArgs : EventArgs {
        public PopupMenuShowingEventArgs(SchedulerPopupMenu menu) { Menu = menu; }
        public SchedulerPopupMenu Menu { get; }
    }
    public delegate void PopupMenuShowingEventHandler(object sender, PopupMenuShowingEventArgs e);
    public partial class PreparePopupMenuEventArgs : PopupMenuShowingEventArgs {
        public PreparePopupMenuEventArgs(SchedulerPopupMenu menu) : base(menu) { }
    }
    public delegate void PreparePopupMenuEventHandler(object sender, PreparePopupMenuEventArgs e);

    public partial class TimeRuler {
        public string Caption { get; set; }
        public bool Visible { get; set; } = true;
        public bool AlwaysShowTimeDesignator { get; set; }
        public bool ShowMinutes { get; set; }
    }
    public partial class TimeRulerCollection : List<TimeRuler> { }

    public partial class SchedulerViewBase {
        internal SchedulerControl Control;
        internal SchedulerViewBase(SchedulerViewType type) { Type = type; }
        public SchedulerViewType Type { get; }
        public SchedulerControl Scheduler => Control;
        public bool Enabled { get; set; } = true;
        public string MenuCaption { get; set; }
        public string DisplayName { get; set; }
        public TimeInterval SelectedInterval => Control.SelectedInterval;
        public Resource SelectedResource => Control.SelectedResource;
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        /// <summary>The days this view shows for the given start date.</summary>
        internal virtual TimeInterval Visible(DateTime start) => new TimeInterval(start.Date, start.Date.AddDays(1));
        internal static DateTime WeekStart(DateTime d) => d.Date.AddDays(-(((int)d.DayOfWeek + 6) % 7));
        public void SetSelection(TimeInterval interval, Resource resource) => Control.SetSelection(interval, resource);
    }
    public partial class DayView : SchedulerViewBase {
        public DayView() : this(SchedulerViewType.Day) { }
        internal DayView(SchedulerViewType type) : base(type) { }
        public TimeOfDayInterval VisibleTime { get; set; } = new TimeOfDayInterval();
        public TimeOfDayInterval WorkTime { get; set; } = new TimeOfDayInterval(TimeSpan.FromHours(9), TimeSpan.FromHours(18));
        public TimeRulerCollection TimeRulers { get; } = new TimeRulerCollection();
        public int DayCount { get; set; } = 1;
        public bool ShowWorkTimeOnly { get; set; }
        public bool ShowAllDayArea { get; set; } = true;
        public TimeSpan TimeScale { get; set; } = TimeSpan.FromMinutes(30);
        internal override TimeInterval Visible(DateTime start) => new TimeInterval(start.Date, start.Date.AddDays(Math.Max(1, DayCount)));
    }
    public partial class WorkWeekView : DayView {
        public WorkWeekView() : base(SchedulerViewType.WorkWeek) { }
        internal override TimeInterval Visible(DateTime start) => new TimeInterval(WeekStart(start), WeekStart(start).AddDays(5));
    }
    public partial class FullWeekView : DayView {
        public FullWeekView() : base(SchedulerViewType.FullWeek) { }
        internal override TimeInterval Visible(DateTime start) => new TimeInterval(WeekStart(start), WeekStart(start).AddDays(7));
    }
    public partial class WeekView : SchedulerViewBase {
        public WeekView() : base(SchedulerViewType.Week) { }
        internal override TimeInterval Visible(DateTime start) => new TimeInterval(WeekStart(start), WeekStart(start).AddDays(7));
    }
    public partial class MonthView : SchedulerViewBase {
        public MonthView() : base(SchedulerViewType.Month) { }
        public int WeekCount { get; set; } = 5;
        public bool CompressWeekend { get; set; } = true;
        internal override TimeInterval Visible(DateTime start) => new TimeInterval(WeekStart(start), WeekStart(start).AddDays(7 * Math.Max(1, WeekCount)));
    }
    public partial class TimelineView : SchedulerViewBase {
        public TimelineView() : base(SchedulerViewType.Timeline) { }
        public int IntervalCount { get; set; } = 10;
        internal override TimeInterval Visible(DateTime start) => new TimeInterval(start.Date, start.Date.AddDays(Math.Max(1, IntervalCount)));
    }

    public partial class SchedulerViewRepository {
        public DayView DayView { get; } = new DayView();
        public WorkWeekView WorkWeekView { get; } = new WorkWeekView();
        public FullWeekView FullWeekView { get; } = new FullWeekView();
        public WeekView WeekView { get; } = new WeekView();
        public MonthView MonthView { get; } = new MonthView();
        public TimelineView TimelineView { get; } = new TimelineView();
        internal IEnumerable<SchedulerViewBase> All => new SchedulerViewBase[] { DayView, WorkWeekView, FullWeekView, WeekView, MonthView, TimelineView };
        public SchedulerViewBase this[SchedulerViewType type] => All.FirstOrDefault(v => v.Type == type) ?? DayView;
    }

    public partial class SchedulerOptionsCustomization {
        public UsedAppointmentType AllowAppointmentDrag { get; set; } = UsedAppointmentType.All;
        public UsedAppointmentType AllowAppointmentDragBetweenResources { get; set; } = UsedAppointmentType.All;
        public UsedAppointmentType AllowAppointmentDelete { get; set; } = UsedAppointmentType.All;
        public UsedAppointmentType AllowAppointmentEdit { get; set; } = UsedAppointmentType.All;
        public UsedAppointmentType AllowAppointmentResize { get; set; } = UsedAppointmentType.All;
        public UsedAppointmentType AllowAppointmentCopy { get; set; } = UsedAppointmentType.All;
        public UsedAppointmentType AllowAppointmentCreate { get; set; } = UsedAppointmentType.All;
        public UsedAppointmentType AllowInplaceEditor { get; set; } = UsedAppointmentType.All;
        public bool AllowAppointmentMultiSelect { get; set; } = true;
    }
    public partial class SchedulerOptionsView {
        public ToolTipVisibility ToolTipVisibility { get; set; }
        public bool ShowOnlyResourceAppointments { get; set; }
    }
}

namespace DevExpress.XtraScheduler.Drawing {
    public partial class SchedulerHeader {
        public SchedulerHeader() { }
        public SchedulerHeader(TimeInterval interval, Resource resource) { Interval = interval; Resource = resource; }
        public TimeInterval Interval { get; set; } = new TimeInterval();
        public Resource Resource { get; set; }
        public string Caption { get; set; }
    }
    public partial class DayHeader : SchedulerHeader { public DayHeader() { } public DayHeader(TimeInterval i, Resource r) : base(i, r) { } }
    public partial class DayOfWeekHeader : SchedulerHeader { public DayOfWeek DayOfWeek => Interval.Start.DayOfWeek; }
    public partial class TimeScaleHeader : SchedulerHeader { }

    public partial class AppointmentViewInfoOptions {
        public bool ShowStartTime { get; set; } = true;
        public bool ShowEndTime { get; set; } = true;
        public bool ShowRecurrence { get; set; } = true;
        public bool ShowReminder { get; set; } = true;
    }
    /// <summary>How one appointment is shown: its text, colours and which times appear.</summary>
    public partial class AppointmentViewInfo {
        public AppointmentViewInfo(Appointment apt, Resource resource) { Appointment = apt; Resource = resource; DisplayText = apt.Subject; Interval = new TimeInterval(apt.Start, apt.End); }
        public Appointment Appointment { get; }
        public Resource Resource { get; }
        public TimeInterval Interval { get; }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public AppointmentViewInfoOptions Options { get; } = new AppointmentViewInfoOptions();
        public string DisplayText { get; set; }
        public string Description { get; set; }
        public Rectangle Bounds { get; set; }
    }
}

namespace DevExpress.XtraScheduler.Services {
    using DevExpress.XtraScheduler.Drawing;
    public interface IHeaderCaptionService {
        string GetDayColumnHeaderCaption(DayHeader header);
        string GetDayOfWeekAbbreviatedHeaderCaption(DayOfWeekHeader header);
        string GetDayOfWeekHeaderCaption(DayOfWeekHeader header);
        string GetHorizontalWeekCellHeaderCaption(SchedulerHeader header);
        string GetTimeScaleHeaderCaption(TimeScaleHeader header);
        string GetVerticalWeekCellHeaderCaption(SchedulerHeader header);
    }
    /// <summary>Passes every caption request on to the wrapped service.</summary>
    public partial class HeaderCaptionServiceWrapper : IHeaderCaptionService {
        readonly IHeaderCaptionService service;
        public HeaderCaptionServiceWrapper(IHeaderCaptionService service) { this.service = service; }
        public virtual string GetDayColumnHeaderCaption(DayHeader header) => service.GetDayColumnHeaderCaption(header);
        public virtual string GetDayOfWeekAbbreviatedHeaderCaption(DayOfWeekHeader header) => service.GetDayOfWeekAbbreviatedHeaderCaption(header);
        public virtual string GetDayOfWeekHeaderCaption(DayOfWeekHeader header) => service.GetDayOfWeekHeaderCaption(header);
        public virtual string GetHorizontalWeekCellHeaderCaption(SchedulerHeader header) => service.GetHorizontalWeekCellHeaderCaption(header);
        public virtual string GetTimeScaleHeaderCaption(TimeScaleHeader header) => service.GetTimeScaleHeaderCaption(header);
        public virtual string GetVerticalWeekCellHeaderCaption(SchedulerHeader header) => service.GetVerticalWeekCellHeaderCaption(header);
    }
    sealed class HeaderCaptionService : IHeaderCaptionService {
        public string GetDayColumnHeaderCaption(DayHeader h) => h.Interval.Start.ToString("dddd, d MMMM");
        public string GetDayOfWeekAbbreviatedHeaderCaption(DayOfWeekHeader h) => h.Interval.Start.ToString("ddd");
        public string GetDayOfWeekHeaderCaption(DayOfWeekHeader h) => h.Interval.Start.ToString("dddd");
        public string GetHorizontalWeekCellHeaderCaption(SchedulerHeader h) => h.Interval.Start.ToString("d MMMM");
        public string GetTimeScaleHeaderCaption(TimeScaleHeader h) => h.Interval.Start.ToString("t");
        public string GetVerticalWeekCellHeaderCaption(SchedulerHeader h) => h.Interval.Start.ToString("dddd, d MMMM");
    }
}
