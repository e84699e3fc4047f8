// Stand-in for the DevExpress SchedulerControl (see README.md): a list of the visible days (per resource when grouped) with their appointments.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.Utils.Menu;
using DevExpress.XtraScheduler.Drawing;
using DevExpress.XtraScheduler.Services;

namespace DevExpress.XtraScheduler {
    public partial class SchedulerControl : Control, ISupportInitialize {
        readonly ListView list = new ListView { View = View.Details, FullRowSelect = true, HideSelection = false, Dock = DockStyle.Fill, AllowDrop = true };
        SchedulerStorage storage; DateTime start = DateTime.Today; SchedulerViewType viewType = SchedulerViewType.Day;
        SchedulerGroupType groupType; int updating; TimeInterval selectedInterval; Resource selectedResource = Resource.Empty;
        readonly Dictionary<Type, object> services = new Dictionary<Type, object> { { typeof(IHeaderCaptionService), new HeaderCaptionService() } };

        /// <summary>One row of the list: an appointment, or the free slot of a day (and resource).</summary>
        sealed class Row { public Appointment Apt; public AppointmentViewInfo Info; public DateTime Day; public Resource Res; }
        List<ListViewItem> keep;

        public SchedulerControl() {
            list.Columns.Add("Time", 110); list.Columns.Add("Appointment", 320); list.Columns.Add("Resource", 120);
            list.ShowGroups = true;
            Controls.Add(list);
            foreach (var v in Views.All) v.Control = this;
            selectedInterval = new TimeInterval(start, TimeSpan.FromMinutes(30));
            list.SelectedIndexChanged += (s, e) => OnSelectionChanged();
            list.DoubleClick += (s, e) => { OnDoubleClick(e); EditSelected(); };
            // a right click on the empty part of the list keeps the selected appointments (the list would drop them) and shows the day menu
            list.MouseDown += (s, e) => list.Focus();  // a click gives the list the keyboard (Delete, Shift+Up/Down), which Mono leaves elsewhere
            list.MouseDown += (s, e) => keep = e.Button == MouseButtons.Right && list.GetItemAt(e.X, e.Y) == null ? list.SelectedItems.Cast<ListViewItem>().ToList() : null;
            list.MouseUp += (s, e) => { if (e.Button == MouseButtons.Right) { keep?.ForEach(i => i.Selected = true); ShowMenu(e.Location); } };
            // Mono hands Shift+Up/Down to the form as navigation unless the list takes them as input
            list.PreviewKeyDown += (s, e) => { if (e.Shift && (e.KeyCode == Keys.Up || e.KeyCode == Keys.Down)) e.IsInputKey = true; };
            list.KeyDown += List_KeyDown;
            list.ItemDrag += List_ItemDrag;
            list.DragOver += (s, e) => e.Effect = e.Data.GetDataPresent(typeof(Row)) ? DragDropEffects.Move : DragDropEffects.None;
            list.DragDrop += List_DragDrop;
            list.ItemMouseHover += List_ItemMouseHover;
            list.MouseClick += (s, e) => OnMouseClick(e);
        }

        public SchedulerStorage Storage {
            get => storage;
            set {
                if (storage != null) storage.Changed -= Storage_Changed;
                storage = value;
                if (storage != null) storage.Changed += Storage_Changed;
                RefreshView();
            }
        }
        public SchedulerStorage DataStorage { get => Storage; set => Storage = value; }
        bool refreshPending;
        /// <summary>Changes of the storage are shown once the current batch of them is done.</summary>
        void Storage_Changed(object sender, EventArgs e) {
            if (!IsHandleCreated) { RefreshView(); return; }
            if (refreshPending) return;
            refreshPending = true;
            BeginInvoke((Action)(() => { refreshPending = false; RefreshView(); }));
        }

        public DateTime Start {
            get => start;
            set { start = value.Date; RefreshView(); VisibleIntervalChanged?.Invoke(this, EventArgs.Empty); }
        }
        public SchedulerViewType ActiveViewType {
            get => viewType;
            set { viewType = value; RefreshView(); ActiveViewChanged?.Invoke(this, EventArgs.Empty); VisibleIntervalChanged?.Invoke(this, EventArgs.Empty); }
        }
        public SchedulerGroupType GroupType { get => groupType; set { groupType = value; RefreshView(); } }
        public SchedulerViewRepository Views { get; } = new SchedulerViewRepository();
        public SchedulerViewBase ActiveView => Views[viewType];
        public DayView DayView => Views.DayView;
        public WorkWeekView WorkWeekView => Views.WorkWeekView;
        public WeekView WeekView => Views.WeekView;
        public MonthView MonthView => Views.MonthView;
        public TimelineView TimelineView => Views.TimelineView;
        public FullWeekView FullWeekView => Views.FullWeekView;
        public SchedulerOptionsCustomization OptionsCustomization { get; } = new SchedulerOptionsCustomization();
        public SchedulerOptionsView OptionsView { get; } = new SchedulerOptionsView();
        public object MenuManager { get; set; }
        public ToolTipController ToolTipController { get; set; }
        public TimeInterval SelectedInterval => selectedInterval;
        public Resource SelectedResource => selectedResource;
        public AppointmentBaseCollection SelectedAppointments =>
            new AppointmentBaseCollection(list.SelectedItems.Cast<ListViewItem>().Select(i => ((Row)i.Tag).Apt).Where(a => a != null));
        /// <summary>The days shown, from Start by the active view.</summary>
        public TimeInterval VisibleInterval => ActiveView.Visible(start);

        public void BeginInit() { updating++; }
        public void EndInit() { updating--; RefreshView(); }
        public void BeginUpdate() { updating++; }
        public void EndUpdate() { updating--; RefreshView(); }
        public void GoToDate(DateTime date) => Start = date;
        public void GoToToday() => Start = DateTime.Today;
        public void RefreshData() => RefreshView();
        public override void Refresh() { RefreshView(); base.Refresh(); }
        public void SetSelection(TimeInterval interval, Resource resource) { selectedInterval = interval; selectedResource = resource ?? Resource.Empty; }

        public new object GetService(Type serviceType) => services.TryGetValue(serviceType, out var s) ? s : base.GetService(serviceType);
        public void AddService(Type serviceType, object service) => services[serviceType] = service;
        public void RemoveService(Type serviceType) => services.Remove(serviceType);

        public event AppointmentOperationEventHandler AllowAppointmentDrag, AllowAppointmentDragBetweenResources, AllowAppointmentDelete,
            AllowAppointmentEdit, AllowAppointmentResize, AllowAppointmentCopy, AllowAppointmentCreate, AllowInplaceEditor;
        public event AppointmentEventHandler InitNewAppointment;
        public event AppointmentFormEventHandler EditAppointmentFormShowing;
        public event EditRecurrentAppointmentFormEventHandler EditRecurrentAppointmentFormShowing;
        public event AppointmentDisplayTextEventHandler InitAppointmentDisplayText;
        public event AppointmentViewInfoCustomizingEventHandler AppointmentViewInfoCustomizing;
        public event AppointmentDragEventHandler AppointmentDrag, AppointmentDrop;
        public event AppointmentResizeEventHandler AppointmentResizing, AppointmentResized;
        public event PopupMenuShowingEventHandler PopupMenuShowing;
        public event PreparePopupMenuEventHandler PreparePopupMenu;
        public event EventHandler VisibleIntervalChanged, ActiveViewChanged, SelectionChanged;

        /// <summary>Whether the option lets the operation happen for this appointment; if so, the Allow* event has the last word.</summary>
        bool Allowed(UsedAppointmentType used, AppointmentOperationEventHandler handler, Appointment apt) {
            bool ok = used == UsedAppointmentType.None ? false : used == UsedAppointmentType.Recurring ? apt.IsRecurring
                : used == UsedAppointmentType.NonRecurring ? !apt.IsRecurring : true;
            if (!ok) return false;
            var e = new AppointmentOperationEventArgs(apt); handler?.Invoke(this, e); return e.Allow;
        }

        string Caption(DateTime day, Resource res) {
            var svc = (IHeaderCaptionService)GetService(typeof(IHeaderCaptionService));
            var text = svc.GetDayColumnHeaderCaption(new DayHeader(new TimeInterval(day, day.AddDays(1)), res));
            if (res == null || res == Resource.Empty) return text;
            return groupType == SchedulerGroupType.Resource ? res.Caption + " - " + text : text + " - " + res.Caption;
        }

        /// <summary>Lists the visible days: per day (and resource when grouped) a free row, then its appointments.</summary>
        void RefreshView() {
            if (updating > 0) return;
            var vis = VisibleInterval;
            var keep = Current;
            list.BeginUpdate();
            list.Items.Clear(); list.Groups.Clear();
            var apts = storage == null ? new AppointmentBaseCollection() : storage.GetAppointments(vis);
            var resources = storage != null && groupType != SchedulerGroupType.None && storage.Resources.Count > 0
                ? storage.Resources.Items.Where(r => r.Visible).ToList() : new List<Resource> { Resource.Empty };
            var keys = new List<(DateTime day, Resource res)>();
            if (groupType == SchedulerGroupType.Resource) { foreach (var r in resources) for (var d = vis.Start; d < vis.End; d = d.AddDays(1)) keys.Add((d, r)); }
            else for (var d = vis.Start; d < vis.End; d = d.AddDays(1)) foreach (var r in resources) keys.Add((d, r));
            foreach (var (day, res) in keys) {
                var g = new ListViewGroup(Caption(day, res));
                list.Groups.Add(g);
                list.Items.Add(new ListViewItem(new[] { day.ToString("d"), g.Header, res == Resource.Empty ? "" : res.Caption }, g) { Tag = new Row { Day = day, Res = res }, BackColor = SystemColors.Control, Font = new Font(list.Font, FontStyle.Bold) });
                foreach (var a in apts.Where(a => OnDay(a, day) && (res == Resource.Empty || Equals(Convert.ToString(a.ResourceId), Convert.ToString(res.Id))))) {
                    var owner = storage.Resources.GetResourceById(a.ResourceId);
                    var info = new AppointmentViewInfo(a, owner);
                    var te = new AppointmentDisplayTextEventArgs(info);
                    InitAppointmentDisplayText?.Invoke(this, te);
                    info.DisplayText = te.Text; info.Description = te.Description;
                    AppointmentViewInfoCustomizing?.Invoke(this, new AppointmentViewInfoCustomizingEventArgs(info));
                    var time = a.AllDay ? "All day" : (info.Options.ShowStartTime ? a.Start.ToString("t") : "") + (info.Options.ShowEndTime ? " - " + a.End.ToString("t") : "");
                    var item = new ListViewItem(new[] { time, info.DisplayText, owner == Resource.Empty ? "" : owner.Caption }, g) { Tag = new Row { Apt = a, Info = info, Day = day, Res = res } };
                    if (!info.Appearance.BackColor.IsEmpty) item.BackColor = info.Appearance.BackColor;
                    if (!info.Appearance.ForeColor.IsEmpty) item.ForeColor = info.Appearance.ForeColor;
                    list.Items.Add(item);
                }
            }
            // the row selected before stays selected: the same appointment (or occurrence), or the same day and resource
            foreach (ListViewItem i in list.Items) {
                var r = (Row)i.Tag;
                if (keep != null && (keep.Apt == null ? r.Apt == null && r.Day == keep.Day && r.Res == keep.Res
                    : r.Apt == keep.Apt || r.Apt != null && r.Apt.Pattern != null && r.Apt.Pattern == keep.Apt?.Pattern && r.Apt.Start == keep.Apt.Start)) { i.Selected = true; break; }
            }
            list.EndUpdate();
        }
        static bool OnDay(Appointment a, DateTime day) =>
            a.Start.Date == day || a.Start < day && (a.AllDay ? a.End.Date > day : a.End > day);

        Row Current => list.SelectedItems.Count > 0 ? (Row)list.SelectedItems[0].Tag : null;

        void OnSelectionChanged() {
            var r = Current;
            if (r == null) return;
            bool timed = viewType == SchedulerViewType.Day || viewType == SchedulerViewType.WorkWeek || viewType == SchedulerViewType.FullWeek;
            if (r.Apt != null) selectedInterval = new TimeInterval(r.Apt.Start, r.Apt.End);
            else selectedInterval = timed ? new TimeInterval(r.Day + DayView.VisibleTime.Start, DayView.TimeScale) : new TimeInterval(r.Day, r.Day.AddDays(1));
            selectedResource = r.Apt != null ? storage.Resources.GetResourceById(r.Apt.ResourceId) : r.Res ?? Resource.Empty;
            SelectionChanged?.Invoke(this, EventArgs.Empty);
        }

        /// <summary>Opens the selected appointment, or a new one for a free row.</summary>
        void EditSelected() {
            var r = Current;
            if (r == null || storage == null) return;
            if (r.Apt == null) { NewAppointment(false); return; }
            if (!Allowed(OptionsCustomization.AllowAppointmentEdit, AllowAppointmentEdit, r.Apt)) return;
            ShowEditForm(r.Apt, false);
        }

        public void ShowEditAppointmentForm(Appointment apt) => ShowEditForm(apt, false);

        void ShowEditForm(Appointment apt, bool isNew) {
            if (apt.Pattern != null) {
                var re = new EditRecurrentAppointmentFormEventArgs(apt);
                EditRecurrentAppointmentFormShowing?.Invoke(this, re);
                if (re.Handled) return;
                if (re.EditSeries) apt = apt.Pattern;
            }
            var e = new AppointmentFormEventArgs(apt);
            EditAppointmentFormShowing?.Invoke(this, e);
            if (e.Handled) return;
            using (var f = new UI.AppointmentForm(this, apt, isNew)) f.ShowDialog(FindForm());
        }

        void NewAppointment(bool allDay) {
            var apt = storage.Appointments.CreateAppointment(AppointmentType.Normal, selectedInterval.Start, selectedInterval.End);
            apt.AllDay = allDay;
            if (selectedResource != Resource.Empty) apt.ResourceId = selectedResource.Id;
            if (!Allowed(OptionsCustomization.AllowAppointmentCreate, AllowAppointmentCreate, apt)) return;
            InitNewAppointment?.Invoke(this, new AppointmentEventArgs(apt));
            ShowEditForm(apt, true);
        }

        void DeleteSelected() {
            foreach (var a in SelectedAppointments)
                if (Allowed(OptionsCustomization.AllowAppointmentDelete, AllowAppointmentDelete, a)) storage.Appointments.Remove(a);
        }

        void List_KeyDown(object sender, KeyEventArgs e) {
            var r = Current;
            if (e.KeyCode == Keys.Delete && r?.Apt != null) DeleteSelected();
            else if (e.KeyCode == Keys.Enter) EditSelected();
            else if (e.KeyCode == Keys.F2 && r?.Apt != null && Allowed(OptionsCustomization.AllowInplaceEditor, AllowInplaceEditor, r.Apt)) ShowEditForm(r.Apt, false);
            else if (e.Shift && (e.KeyCode == Keys.Up || e.KeyCode == Keys.Down) && r?.Apt != null) {
                Resize(r.Apt, e.KeyCode == Keys.Up ? -DayView.TimeScale : DayView.TimeScale); e.Handled = true;
            }
        }

        /// <summary>Moves the end of an appointment by one step (Shift+Up/Down), through AllowAppointmentResize and AppointmentResizing.</summary>
        void Resize(Appointment apt, TimeSpan by) {
            if (apt.End + by <= apt.Start || !Allowed(OptionsCustomization.AllowAppointmentResize, AllowAppointmentResize, apt)) return;
            var edited = new Appointment(apt.Type, apt.Start, apt.End + by, apt.Subject) { ResourceId = apt.ResourceId };
            var e = new AppointmentResizeEventArgs(apt, edited, ResizedSide.AtEndTime);
            AppointmentResizing?.Invoke(this, e);
            if (!e.Allow) return;
            if (!e.Handled) (apt.Pattern ?? apt).Move(apt.Pattern == null ? edited.Start : apt.Pattern.Start, apt.Pattern == null ? edited.End : apt.Pattern.End + by, edited.ResourceId);
            AppointmentResized?.Invoke(this, e);
        }

        void List_ItemDrag(object sender, ItemDragEventArgs e) {
            var r = (Row)((ListViewItem)e.Item).Tag;
            if (r.Apt == null || !Allowed(OptionsCustomization.AllowAppointmentDrag, AllowAppointmentDrag, r.Apt)) return;
            list.DoDragDrop(r, DragDropEffects.Move);
        }

        /// <summary>Drops an appointment on another day (and resource): same time of day, through AppointmentDrag.</summary>
        void List_DragDrop(object sender, DragEventArgs e) {
            var src = (Row)e.Data.GetData(typeof(Row));
            var pt = list.PointToClient(new Point(e.X, e.Y));
            var target = list.GetItemAt(pt.X, pt.Y);
            if (src?.Apt == null || target == null) return;
            var t = (Row)target.Tag;
            var apt = src.Apt.Pattern ?? src.Apt;
            var newStart = apt.Start + (t.Day - src.Apt.Start.Date);
            var res = t.Res != null && t.Res != Resource.Empty ? t.Res.Id : apt.ResourceId;
            if (!Equals(Convert.ToString(res), Convert.ToString(apt.ResourceId)) &&
                !Allowed(OptionsCustomization.AllowAppointmentDragBetweenResources, AllowAppointmentDragBetweenResources, apt)) return;
            var edited = new Appointment(apt.Type, newStart, newStart + apt.Duration, apt.Subject) { ResourceId = res };
            var de = new AppointmentDragEventArgs(apt, edited, new TimeInterval(t.Day, t.Day.AddDays(1)), t.Res);
            AppointmentDrag?.Invoke(this, de);
            if (!de.Allow) return;
            if (!de.Handled) apt.Move(edited.Start, edited.End, edited.ResourceId);
            AppointmentDrop?.Invoke(this, de);
        }

        void List_ItemMouseHover(object sender, ListViewItemMouseHoverEventArgs e) {
            var r = (Row)e.Item.Tag;
            if (r.Apt == null || OptionsView.ToolTipVisibility == ToolTipVisibility.Never) return;
            ToolTipController?.ShowHint(new ToolTipControllerShowEventArgs(r.Info, r.Info.Description) { Title = r.Info.DisplayText }, Cursor.Position);
        }

        /// <summary>Builds the default or appointment menu, lets PreparePopupMenu/PopupMenuShowing change it, and shows it.</summary>
        void ShowMenu(Point at) {
            var r = keep != null ? null : Current;
            var onApt = r?.Apt != null;
            var menu = new SchedulerPopupMenu(onApt ? SchedulerMenuItemId.AppointmentMenu : SchedulerMenuItemId.DefaultMenu);
            if (onApt) {
                menu.Items.Add(new SchedulerMenuItem("&Open", SchedulerMenuItemId.OpenAppointment));
                if (r.Apt.Pattern != null) menu.Items.Add(new SchedulerMenuItem("Edit Series", SchedulerMenuItemId.EditSeries));
                menu.Items.Add(new SchedulerMenuItem("&Delete", SchedulerMenuItemId.DeleteAppointment));
                if (r.Apt.Pattern != null) menu.Items.Add(new SchedulerMenuItem("Delete Series", SchedulerMenuItemId.DeleteSeries));
            } else {
                menu.Items.Add(new SchedulerMenuItem("New Appointment", SchedulerMenuItemId.NewAppointment));
                menu.Items.Add(new SchedulerMenuItem("New All Day Event", SchedulerMenuItemId.NewAllDayEvent));
                menu.Items.Add(new SchedulerMenuItem("Go to Today", SchedulerMenuItemId.GotoToday) { BeginGroup = true });
                var views = new SchedulerPopupMenu(SchedulerMenuItemId.SwitchViewMenu) { Caption = "Change View To", BeginGroup = true };
                views.Items.Add(new SchedulerMenuItem("Day View", SchedulerMenuItemId.SwitchToDayView));
                views.Items.Add(new SchedulerMenuItem("Work Week View", SchedulerMenuItemId.SwitchToWorkWeekView));
                views.Items.Add(new SchedulerMenuItem("Week View", SchedulerMenuItemId.SwitchToWeekView));
                views.Items.Add(new SchedulerMenuItem("Month View", SchedulerMenuItemId.SwitchToMonthView));
                views.Items.Add(new SchedulerMenuItem("Timeline View", SchedulerMenuItemId.SwitchToTimelineView));
                menu.Items.Add(views);
            }
            PreparePopupMenu?.Invoke(this, new PreparePopupMenuEventArgs(menu));
            PopupMenuShowing?.Invoke(this, new PopupMenuShowingEventArgs(menu));
            var strip = new ContextMenuStrip();
            Fill(strip.Items, menu);
            strip.Show(list, at);
        }

        void Fill(ToolStripItemCollection target, DXSubMenuItem menu) {
            foreach (DXMenuItem i in menu.Items) {
                if (!i.Visible) continue;
                if (i.BeginGroup && target.Count > 0) target.Add(new ToolStripSeparator());
                var t = new ToolStripMenuItem(i.Caption, i.Image) { Enabled = i.Enabled };
                if (i is DXSubMenuItem sub) Fill(t.DropDownItems, sub);
                else { var item = i; t.Click += (s, e) => Run(item); }
                target.Add(t);
            }
        }

        /// <summary>Runs a menu item: a built-in command by its id, then the item's own click handler.</summary>
        void Run(DXMenuItem item) {
            var id = item is SchedulerMenuItem m ? m.Id : SchedulerMenuItemId.Custom;
            switch (id) {
                case SchedulerMenuItemId.OpenAppointment: EditSelected(); break;
                case SchedulerMenuItemId.EditSeries: if (Current?.Apt?.Pattern != null) ShowEditForm(Current.Apt.Pattern, false); break;
                case SchedulerMenuItemId.DeleteAppointment: case SchedulerMenuItemId.DeleteSeries: DeleteSelected(); break;
                case SchedulerMenuItemId.NewAppointment: NewAppointment(false); break;
                case SchedulerMenuItemId.NewAllDayEvent: NewAppointment(true); break;
                case SchedulerMenuItemId.GotoToday: GoToToday(); break;
                case SchedulerMenuItemId.SwitchToDayView: ActiveViewType = SchedulerViewType.Day; break;
                case SchedulerMenuItemId.SwitchToWorkWeekView: ActiveViewType = SchedulerViewType.WorkWeek; break;
                case SchedulerMenuItemId.SwitchToWeekView: ActiveViewType = SchedulerViewType.Week; break;
                case SchedulerMenuItemId.SwitchToMonthView: ActiveViewType = SchedulerViewType.Month; break;
                case SchedulerMenuItemId.SwitchToTimelineView: ActiveViewType = SchedulerViewType.Timeline; break;
            }
            item.PerformClick();
        }

        /// <summary>The visible days and their appointments as printed lines.</summary>
        internal List<string> PrintLines() {
            var lines = new List<string>();
            foreach (ListViewItem i in list.Items) {
                var r = (Row)i.Tag;
                if (r.Apt == null) lines.Add((lines.Count > 0 ? "\n" : "") + i.Group.Header);
                else lines.Add("    " + i.SubItems[0].Text + "   " + i.SubItems[1].Text + (i.SubItems[2].Text != "" ? "   (" + i.SubItems[2].Text + ")" : ""));
            }
            return lines;
        }
        /// <summary>Prints the listed days through a printing link.</summary>
        sealed class SchedulerLink : DevExpress.XtraPrinting.LinkBase {
            readonly SchedulerControl owner;
            public SchedulerLink(SchedulerControl c) { owner = c; }
            protected override string GetText() => string.Join("\n", owner.PrintLines());
        }
        public void Print() => new SchedulerLink(this).Print();
        public void ShowPrintPreview() => new SchedulerLink(this).ShowPreviewDialog();
    }

    public partial class Appointment {
        /// <summary>Moves the appointment in one change (one AppointmentChanging, one AppointmentsChanged).</summary>
        internal void Move(DateTime newStart, DateTime newEnd, object newResource) {
            Change(() => { start = newStart; end = newEnd; resourceId = newResource; });
        }
    }
}

namespace DevExpress.XtraScheduler.UI {
    /// <summary>The built-in appointment editor: subject, location, start, end, all day and description.</summary>
    public partial class AppointmentForm : Form {
        public AppointmentForm(SchedulerControl control, Appointment apt, bool isNew) {
            Text = "Appointment"; Width = 420; Height = 330; StartPosition = FormStartPosition.CenterParent;
            var subject = new TextBox { Text = apt.Subject }; var location = new TextBox { Text = apt.Location };
            var from = new DateTimePicker { Format = DateTimePickerFormat.Custom, CustomFormat = "g", Value = Clamp(apt.Start) };
            var to = new DateTimePicker { Format = DateTimePickerFormat.Custom, CustomFormat = "g", Value = Clamp(apt.End) };
            var allDay = new CheckBox { Text = "All day", Checked = apt.AllDay };
            var descr = new TextBox { Multiline = true, Text = apt.Description, Height = 70 };
            var ok = new Button { Text = "OK", DialogResult = DialogResult.OK }; var cancel = new Button { Text = "Cancel", DialogResult = DialogResult.Cancel };
            var grid = new TableLayoutPanel { Dock = DockStyle.Fill, ColumnCount = 2 };
            void Add(string l, Control c) { grid.Controls.Add(new Label { Text = l, AutoSize = true }); c.Dock = DockStyle.Fill; grid.Controls.Add(c); }
            Add("Subject", subject); Add("Location", location); Add("Start", from); Add("End", to); Add("", allDay); Add("Description", descr);
            var buttons = new FlowLayoutPanel { Dock = DockStyle.Bottom, FlowDirection = FlowDirection.RightToLeft, Height = 36 };
            buttons.Controls.Add(cancel); buttons.Controls.Add(ok);
            Controls.Add(grid); Controls.Add(buttons);
            AcceptButton = ok; CancelButton = cancel;
            ok.Click += (s, e) => {
                if (isNew) { apt.Subject = subject.Text; apt.Location = location.Text; apt.Description = descr.Text; apt.AllDay = allDay.Checked; apt.Move(from.Value, to.Value, apt.ResourceId); control.Storage.Appointments.Add(apt); }
                else {
                    if (apt.Subject != subject.Text) apt.Subject = subject.Text;
                    if (apt.Location != location.Text) apt.Location = location.Text;
                    if (apt.Description != descr.Text) apt.Description = descr.Text;
                    if (apt.AllDay != allDay.Checked) apt.AllDay = allDay.Checked;
                    if (apt.Start != from.Value || apt.End != to.Value) apt.Move(from.Value, to.Value, apt.ResourceId);
                }
            };
        }
        static DateTime Clamp(DateTime d) => d < DateTimePicker.MinimumDateTime ? DateTime.Today : d;
    }
}
