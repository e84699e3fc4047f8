// Stand-in for the DevExpress scheduler appointments (see README.md): appointment, recurrence, reminders and the storage with its events.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Globalization;
using System.Linq;
using System.Xml.Linq;

namespace DevExpress.XtraScheduler {
    public partial class Appointment : PersistentObject {
        internal SchedulerStorage Storage; internal bool Loading; internal Appointment Pattern;
        string subject, description, location; DateTime start, end; bool allDay; object resourceId, labelId, statusId;
        RecurrenceInfo recurrence;
        public Appointment() : this(AppointmentType.Normal) { }
        public Appointment(AppointmentType type) { Type = type; Reminders = new ReminderCollection(this); CustomFields = new CustomFieldCollection(this); }
        public Appointment(AppointmentType type, DateTime start, DateTime end) : this(type) { this.start = start; this.end = end; }
        public Appointment(AppointmentType type, DateTime start, TimeSpan duration) : this(type, start, start + duration) { }
        public Appointment(AppointmentType type, DateTime start, DateTime end, string subject) : this(type, start, end) { this.subject = subject; }
        public Appointment(AppointmentType type, DateTime start, TimeSpan duration, string subject) : this(type, start, start + duration, subject) { }

        public AppointmentType Type { get; internal set; }
        public string Subject { get => subject; set => Change(() => subject = value); }
        public string Description { get => description; set => Change(() => description = value); }
        public string Location { get => location; set => Change(() => location = value); }
        public DateTime Start { get => start; set => Change(() => { var d = end - start; start = value; if (d >= TimeSpan.Zero) end = value + d; }); }
        public DateTime End { get => end; set => Change(() => end = value); }
        public TimeSpan Duration { get => end - start; set => End = start + value; }
        public bool AllDay { get => allDay; set => Change(() => allDay = value); }
        public object ResourceId { get => resourceId; set => Change(() => resourceId = value); }
        public object LabelId { get => labelId; set => Change(() => labelId = value); }
        public object StatusId { get => statusId; set => Change(() => statusId = value); }
        public bool IsRecurring => Type != AppointmentType.Normal;
        public Appointment RecurrencePattern => Pattern;
        /// <summary>The recurrence rule of a series; Nothing for a plain appointment.</summary>
        public RecurrenceInfo RecurrenceInfo {
            get => Type == AppointmentType.Normal ? null : (Pattern ?? this).recurrence;
        }
        public ReminderCollection Reminders { get; }
        public Reminder Reminder => Reminders.Count > 0 ? Reminders[0] : null;
        public bool HasReminder { get => Reminders.Count > 0; set { if (!value) Reminders.Clear(); else if (Reminders.Count == 0) Reminders.Add(CreateNewReminder()); } }
        public CustomFieldCollection CustomFields { get; }
        public Reminder CreateNewReminder() => new Reminder(this) { TimeBeforeStart = TimeSpan.FromMinutes(15) };
        public void Delete() { if (Storage != null) Storage.Appointments.Remove(this); }
        /// <summary>A new appointment, in no storage, with the same times, texts, resource, reminders and recurrence.</summary>
        public Appointment Copy() {
            var c = new Appointment(Type == AppointmentType.Pattern ? AppointmentType.Pattern : AppointmentType.Normal, start, end, subject) {
                description = description, location = location, allDay = allDay, resourceId = resourceId, labelId = labelId, statusId = statusId, recurrence = recurrence };
            foreach (var r in Reminders) c.Reminders.Add(new Reminder(c) { TimeBeforeStart = r.TimeBeforeStart });
            return c;
        }
        public override object GetValue(SchedulerStorage storage, string columnName) =>
            Pattern != null ? Pattern.GetValue(storage, columnName) : base.GetValue(storage, columnName);
        public override void SetValue(SchedulerStorage storage, string columnName, object val) {
            if (Pattern != null) { Pattern.SetValue(storage, columnName, val); return; }
            base.SetValue(storage, columnName, val);
            if (!Loading) Storage?.OnChanged();
        }
        public void BeginUpdate() { Loading = true; }
        public void EndUpdate() { Loading = false; Change(() => { }); }

        internal string Member(string name) {
            var m = Storage?.Appointments.CustomFieldMappings.FirstOrDefault(x => string.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase));
            return m?.Member ?? name;
        }

        /// <summary>A change made while in a storage is offered to AppointmentChanging first and written to the row after.</summary>
        void Change(Action apply) {
            if (Storage == null || Loading || Pattern != null) { apply(); return; }
            if (!Storage.RaiseCancel(Storage.appointmentChanging, this)) return;
            apply();
            Save();
            Storage.RaiseObjects(Storage.appointmentsChanged, this);
            Storage.OnChanged();
        }

        internal void Save() {
            if (Row == null || Storage == null) return;
            var m = Storage.Appointments.Mappings;
            SchedulerData.Write(Row, m.Subject, subject); SchedulerData.Write(Row, m.Description, description);
            SchedulerData.Write(Row, m.Location, location); SchedulerData.Write(Row, m.Start, start); SchedulerData.Write(Row, m.End, end);
            SchedulerData.Write(Row, m.AllDay, allDay); SchedulerData.Write(Row, m.ResourceId, resourceId);
            if (labelId != null) SchedulerData.Write(Row, m.Label, labelId);
            if (statusId != null) SchedulerData.Write(Row, m.Status, statusId);
            SchedulerData.Write(Row, m.Type, (int)Type);
            if (!string.IsNullOrEmpty(m.RecurrenceInfo)) SchedulerData.Write(Row, m.RecurrenceInfo, recurrence?.ToXml());
            SaveReminders();
        }

        internal void SaveReminders() {
            if (Row == null || Storage == null || Loading || string.IsNullOrEmpty(Storage.Appointments.Mappings.ReminderInfo)) return;
            var list = new Xml.ReminderInfoCollection();
            foreach (var r in Reminders) list.Add(new Xml.ReminderInfo { AlertTime = r.AlertTime, TimeBeforeStart = r.TimeBeforeStart });
            SchedulerData.Write(Row, Storage.Appointments.Mappings.ReminderInfo, list.Count == 0 ? null : new Xml.ReminderInfoCollectionXmlPersistenceHelper(list).ToXml());
        }

        internal void Load(DataRow row, AppointmentMappingInfo m) {
            Row = row; Loading = true;
            subject = Convert.ToString(Field(m.Subject)); description = Convert.ToString(Field(m.Description));
            location = Convert.ToString(Field(m.Location));
            start = SchedulerData.ToDate(Field(m.Start)); end = SchedulerData.ToDate(Field(m.End));
            if (end < start) end = start;
            allDay = SchedulerData.ToBool(Field(m.AllDay));
            resourceId = Field(m.ResourceId); if (resourceId == DBNull.Value) resourceId = null;
            labelId = Field(m.Label); statusId = Field(m.Status);
            var rec = Convert.ToString(Field(m.RecurrenceInfo));
            recurrence = string.IsNullOrEmpty(rec) ? null : RecurrenceInfo.FromXml(rec);
            Type = recurrence != null ? AppointmentType.Pattern : AppointmentType.Normal;
            var rem = Convert.ToString(Field(m.ReminderInfo));
            Reminders.Load(string.IsNullOrEmpty(rem) ? new Reminder[0] :
                Xml.ReminderInfoCollectionXmlPersistenceHelper.FromXml(rem).Select(i => new Reminder(this) { TimeBeforeStart = i.TimeBeforeStart, AlertTime = i.AlertTime }));
            Loading = false;
        }

        /// <summary>Makes this a series with the given rule (the Pattern type).</summary>
        public void SetRecurrence(RecurrenceInfo info) { recurrence = info; Type = info == null ? AppointmentType.Normal : AppointmentType.Pattern; }

        internal Appointment Occurrence(DateTime at) {
            var o = new Appointment(AppointmentType.Occurrence, at, at + Duration, subject) { Pattern = this, Storage = Storage, description = description,
                location = location, allDay = allDay, resourceId = resourceId, labelId = labelId, statusId = statusId };
            return o;
        }
    }

    /// <summary>The rule of a recurring series, kept in the RecurrenceInfo column as one XML element.</summary>
    public partial class RecurrenceInfo {
        public RecurrenceType Type { get; set; }
        public DateTime Start { get; set; }
        public DateTime End { get; set; }
        public TimeSpan Duration { get; set; }
        public int Periodicity { get; set; } = 1;
        public RecurrenceRange Range { get; set; }
        public int OccurrenceCount { get; set; } = 1;
        public WeekDays WeekDays { get; set; } = WeekDays.Monday;
        public int DayNumber { get; set; } = 1;
        public int Month { get; set; } = 1;
        public WeekOfMonth WeekOfMonth { get; set; }
        public bool AllDay { get; set; }

        public string ToXml() => new XElement("RecurrenceInfo",
            new XAttribute("Type", Type), new XAttribute("Start", Start.ToString("o")), new XAttribute("End", End.ToString("o")),
            new XAttribute("Periodicity", Periodicity), new XAttribute("Range", Range), new XAttribute("OccurrenceCount", OccurrenceCount),
            new XAttribute("WeekDays", (int)WeekDays), new XAttribute("DayNumber", DayNumber), new XAttribute("Month", Month),
            new XAttribute("WeekOfMonth", WeekOfMonth)).ToString(SaveOptions.DisableFormatting);

        public static RecurrenceInfo FromXml(string xml) {
            try {
                var x = XElement.Parse(xml);
                string A(string n) => (string)x.Attribute(n);
                var r = new RecurrenceInfo();
                if (A("Type") != null) r.Type = (RecurrenceType)Enum.Parse(typeof(RecurrenceType), A("Type"));
                if (A("Start") != null) r.Start = DateTime.Parse(A("Start"), CultureInfo.InvariantCulture, DateTimeStyles.RoundtripKind);
                if (A("End") != null) r.End = DateTime.Parse(A("End"), CultureInfo.InvariantCulture, DateTimeStyles.RoundtripKind);
                if (A("Periodicity") != null) r.Periodicity = Math.Max(1, int.Parse(A("Periodicity")));
                if (A("Range") != null) r.Range = (RecurrenceRange)Enum.Parse(typeof(RecurrenceRange), A("Range"));
                if (A("OccurrenceCount") != null) r.OccurrenceCount = int.Parse(A("OccurrenceCount"));
                if (A("WeekDays") != null) r.WeekDays = (WeekDays)int.Parse(A("WeekDays"));
                if (A("DayNumber") != null) r.DayNumber = int.Parse(A("DayNumber"));
                if (A("Month") != null) r.Month = int.Parse(A("Month"));
                if (A("WeekOfMonth") != null) r.WeekOfMonth = (WeekOfMonth)Enum.Parse(typeof(WeekOfMonth), A("WeekOfMonth"));
                return r;
            } catch (Exception) { return null; }
        }

        static bool Has(WeekDays days, DateTime d) => (days & (WeekDays)(1 << (int)d.DayOfWeek)) != 0;

        /// <summary>Start times of the series, in order, from its start until the range ends or until <paramref name="until"/>.</summary>
        public IEnumerable<DateTime> Dates(DateTime first, DateTime until) {
            var tod = first.TimeOfDay; var day0 = first.Date; int n = 0;
            for (int step = 0; step < 20000; step++) {
                IEnumerable<DateTime> batch;
                switch (Type) {
                    case RecurrenceType.Daily: batch = new[] { day0.AddDays(step * Periodicity) }; break;
                    case RecurrenceType.Weekly: {
                        var wk = day0.AddDays(-(int)day0.DayOfWeek).AddDays(7 * step * Periodicity);
                        batch = Enumerable.Range(0, 7).Select(i => wk.AddDays(i)).Where(d => Has(WeekDays, d)); break;
                    }
                    case RecurrenceType.Monthly: batch = new[] { InMonth(new DateTime(day0.Year, day0.Month, 1).AddMonths(step * Periodicity)) }; break;
                    case RecurrenceType.Yearly: batch = new[] { InMonth(new DateTime(day0.Year + step * Periodicity, Math.Max(1, Math.Min(12, Month)), 1)) }; break;
                    case RecurrenceType.Hourly: batch = new[] { first.AddHours(step * Periodicity) - tod }; break;
                    default: batch = new[] { first.AddMinutes(step * Periodicity) - tod }; break;
                }
                foreach (var d in batch) {
                    var at = d + tod;
                    if (at < first) continue;
                    if (Range == RecurrenceRange.OccurrenceCount && n >= OccurrenceCount) yield break;
                    if (Range == RecurrenceRange.EndByDate && at.Date > End.Date) yield break;
                    if (at > until) yield break;
                    n++;
                    yield return at;
                }
            }
        }

        DateTime InMonth(DateTime month1) {
            int dim = DateTime.DaysInMonth(month1.Year, month1.Month);
            if (WeekOfMonth == WeekOfMonth.None) return month1.AddDays(Math.Min(DayNumber, dim) - 1);
            var days = Enumerable.Range(0, dim).Select(i => month1.AddDays(i)).Where(d => Has(WeekDays, d)).ToList();
            if (days.Count == 0) return month1;
            return WeekOfMonth == WeekOfMonth.Last ? days[days.Count - 1] : days[Math.Min((int)WeekOfMonth - 1, days.Count - 1)];
        }
    }

    public partial class AppointmentBaseCollection : List<Appointment> {
        public AppointmentBaseCollection() { }
        public AppointmentBaseCollection(IEnumerable<Appointment> items) : base(items) { }
    }
    public partial class AppointmentCollection : AppointmentBaseCollection { }

    public partial class PersistentObjectCollection : List<PersistentObject> {
        public PersistentObjectCollection() { }
        public PersistentObjectCollection(IEnumerable<PersistentObject> items) : base(items) { }
    }

    public partial class PersistentObjectCancelEventArgs : CancelEventArgs {
        public PersistentObjectCancelEventArgs(PersistentObject obj) { Object = obj; }
        public PersistentObject Object { get; }
    }
    public delegate void PersistentObjectCancelEventHandler(object sender, PersistentObjectCancelEventArgs e);
    public partial class PersistentObjectsEventArgs : EventArgs {
        public PersistentObjectsEventArgs(PersistentObjectCollection objects) { Objects = objects; }
        public PersistentObjectCollection Objects { get; }
    }
    public delegate void PersistentObjectsEventHandler(object sender, PersistentObjectsEventArgs e);
    public partial class FetchAppointmentsEventArgs : EventArgs {
        public FetchAppointmentsEventArgs(TimeInterval interval) { Interval = interval; }
        public TimeInterval Interval { get; }
        public bool ForceReloadAppointments { get; set; }
    }
    public delegate void FetchAppointmentsEventHandler(object sender, FetchAppointmentsEventArgs e);
    public partial class ReminderEventArgs : EventArgs {
        public ReminderEventArgs(IList<Reminder> reminders) { AlertNotifications = reminders.Select(r => new ReminderAlertNotification(r)).ToList(); }
        public IList<ReminderAlertNotification> AlertNotifications { get; }
    }
    public partial class ReminderAlertNotification {
        public ReminderAlertNotification(Reminder r) { Reminder = r; }
        public Reminder Reminder { get; }
        public bool Handled { get; set; }
        public bool Ignore { get; set; }
    }
    public delegate void ReminderEventHandler(object sender, ReminderEventArgs e);

    public partial class AppointmentStorage {
        readonly SchedulerStorage storage; object dataSource;
        readonly AppointmentCollection items = new AppointmentCollection();
        internal AppointmentStorage(SchedulerStorage owner) { storage = owner; }
        public AppointmentMappingInfo Mappings { get; } = new AppointmentMappingInfo();
        public AppointmentCustomFieldMappingCollection CustomFieldMappings { get; } = new AppointmentCustomFieldMappingCollection();
        public AppointmentCollection Items => items;
        public int Count => items.Count;
        public Appointment this[int index] => items[index];
        public string DataMember { get; set; }
        public bool AutoReload { get; set; } = true;
        public object DataSource {
            get => dataSource;
            set { dataSource = value; Load(); }
        }
        /// <summary>Reads every row of the data source into an appointment through the mappings.</summary>
        void Load() {
            items.Clear();
            foreach (var row in SchedulerData.Rows(dataSource)) {
                var a = new Appointment { Storage = storage };
                a.Load(row, Mappings);
                items.Add(a);
            }
            storage.OnChanged();
        }
        public Appointment CreateAppointment(AppointmentType type) => new Appointment(type) { Start = DateTime.Today, End = DateTime.Today.AddMinutes(30) };
        public Appointment CreateAppointment(AppointmentType type, DateTime start, DateTime end) => new Appointment(type, start, end);
        public Appointment CreateAppointment(AppointmentType type, DateTime start, TimeSpan duration) => new Appointment(type, start, duration);
        public Appointment CreateAppointment(AppointmentType type, DateTime start, DateTime end, string subject) => new Appointment(type, start, end, subject);
        public Appointment CreateAppointment(AppointmentType type, DateTime start, TimeSpan duration, string subject) => new Appointment(type, start, duration, subject);

        /// <summary>Adds the appointment (AppointmentInserting may cancel) and a row for it to a bound table.</summary>
        public int Add(Appointment apt) {
            if (!storage.RaiseCancel(storage.appointmentInserting, apt)) return -1;
            apt.Storage = storage;
            var table = SchedulerData.Table(dataSource);
            if (table != null && apt.Row == null) {
                var row = table.NewRow();
                foreach (var kv in apt.Values) SchedulerData.Write(row, kv.Key, kv.Value);
                apt.Row = row; apt.Save(); table.Rows.Add(row);
            }
            items.Add(apt);
            storage.RaiseObjects(storage.appointmentsInserted, apt);
            storage.OnChanged();
            return items.Count - 1;
        }
        public void AddRange(Appointment[] apts) { foreach (var a in apts) Add(a); }
        /// <summary>Deletes the appointment and its row (AppointmentDeleting may cancel).</summary>
        public void Remove(Appointment apt) {
            if (apt.Pattern != null) apt = apt.Pattern;
            if (!storage.RaiseCancel(storage.appointmentDeleting, apt)) return;
            items.Remove(apt);
            if (apt.Row != null && apt.Row.RowState != DataRowState.Detached && apt.Row.RowState != DataRowState.Deleted) apt.Row.Delete();
            storage.RaiseObjects(storage.appointmentsDeleted, apt);
            storage.OnChanged();
        }
        public void Clear() { items.Clear(); storage.OnChanged(); }
        public bool Contains(Appointment apt) => items.Contains(apt);
    }

    public partial class SchedulerStorage : Component, ISupportInitialize {
        readonly System.Windows.Forms.Timer reminderTimer = new System.Windows.Forms.Timer { Interval = 15000 };
        public SchedulerStorage() {
            Appointments = new AppointmentStorage(this); Resources = new ResourceStorage(this);
            reminderTimer.Tick += (s, e) => CheckReminders();
        }
        public SchedulerStorage(IContainer container) : this() { container?.Add(this); }
        public AppointmentStorage Appointments { get; }
        public ResourceStorage Resources { get; }
        public bool EnableReminders { get; set; } = true;
        public int RemindersCheckInterval { get => reminderTimer.Interval; set => reminderTimer.Interval = Math.Max(1, value); }
        public void BeginInit() { }
        public void EndInit() { }
        public void BeginUpdate() { }
        public void EndUpdate() { OnChanged(); }
        public void RefreshData() { var d = Appointments.DataSource; Appointments.DataSource = d; }

        internal PersistentObjectCancelEventHandler appointmentInserting, appointmentChanging, appointmentDeleting, filterAppointment;
        internal PersistentObjectsEventHandler appointmentsInserted, appointmentsChanged, appointmentsDeleted;
        public event PersistentObjectCancelEventHandler AppointmentInserting { add => appointmentInserting += value; remove => appointmentInserting -= value; }
        public event PersistentObjectCancelEventHandler AppointmentChanging { add => appointmentChanging += value; remove => appointmentChanging -= value; }
        public event PersistentObjectCancelEventHandler AppointmentDeleting { add => appointmentDeleting += value; remove => appointmentDeleting -= value; }
        public event PersistentObjectCancelEventHandler FilterAppointment { add => filterAppointment += value; remove => filterAppointment -= value; }
        public event PersistentObjectsEventHandler AppointmentsInserted { add => appointmentsInserted += value; remove => appointmentsInserted -= value; }
        public event PersistentObjectsEventHandler AppointmentsChanged { add => appointmentsChanged += value; remove => appointmentsChanged -= value; }
        public event PersistentObjectsEventHandler AppointmentsDeleted { add => appointmentsDeleted += value; remove => appointmentsDeleted -= value; }
        public event FetchAppointmentsEventHandler FetchAppointments;
        public event ReminderEventHandler ReminderAlert;
        /// <summary>Raised when the appointments or resources change, for the controls that show them.</summary>
        internal event EventHandler Changed;

        internal bool RaiseCancel(PersistentObjectCancelEventHandler h, PersistentObject o) {
            if (h == null) return true;
            var e = new PersistentObjectCancelEventArgs(o); h(this, e); return !e.Cancel;
        }
        internal void RaiseObjects(PersistentObjectsEventHandler h, PersistentObject o) =>
            h?.Invoke(this, new PersistentObjectsEventArgs(new PersistentObjectCollection { o }));
        internal void OnChanged() {
            reminderTimer.Enabled = EnableReminders && Appointments.Items.Any(a => a.Reminders.Count > 0);
            Changed?.Invoke(this, EventArgs.Empty);
        }

        /// <summary>The appointments of the interval: FetchAppointments first, then plain ones and the occurrences of series, less filtered ones.</summary>
        public AppointmentBaseCollection GetAppointments(DateTime start, DateTime end) => GetAppointments(new TimeInterval(start, end));
        public AppointmentBaseCollection GetAppointments(TimeInterval interval) {
            var fe = new FetchAppointmentsEventArgs(interval);
            FetchAppointments?.Invoke(this, fe);
            if (fe.ForceReloadAppointments) RefreshData();
            var list = new AppointmentBaseCollection();
            foreach (var a in Appointments.Items.ToList()) {
                if (a.Type == AppointmentType.Pattern && a.RecurrenceInfo != null) {
                    foreach (var d in a.RecurrenceInfo.Dates(a.Start, interval.End)) {
                        var o = a.Occurrence(d);
                        if (Overlaps(o, interval)) list.Add(o);
                    }
                } else if (Overlaps(a, interval)) list.Add(a);
            }
            list.RemoveAll(a => !RaiseCancel(filterAppointment, a));
            list.Sort((x, y) => x.Start.CompareTo(y.Start));
            return list;
        }
        static bool Overlaps(Appointment a, TimeInterval i) {
            var end = a.AllDay ? a.Start.Date.AddDays(Math.Max(1, (a.End.Date - a.Start.Date).Days)) : a.End;
            return a.Start < i.End && (end > i.Start || a.Start >= i.Start);
        }

        /// <summary>Raises ReminderAlert for reminders whose time has come; they are dismissed, and those not handled are listed in a window when a scheduler shows this storage.</summary>
        void CheckReminders() {
            var due = Appointments.Items.SelectMany(a => a.Reminders).Where(r => r.AlertTime <= DateTime.Now).ToList();
            if (due.Count == 0) return;
            var e = new ReminderEventArgs(due);
            ReminderAlert?.Invoke(this, e);
            var shown = e.AlertNotifications.Where(n => !n.Handled && !n.Ignore).Select(n => n.Reminder).ToList();
            foreach (var r in e.AlertNotifications.Where(n => !n.Ignore)) r.Reminder.Dismiss();
            if (shown.Count == 0 || Changed == null) return;
            var f = new System.Windows.Forms.Form { Text = "Reminders", Width = 380, Height = 220, ShowInTaskbar = false, TopMost = true };
            var list = new System.Windows.Forms.ListBox { Dock = System.Windows.Forms.DockStyle.Fill };
            foreach (var r in shown) list.Items.Add(r.AlertTime.ToString("g") + "  " + r.Subject);
            var dismiss = new System.Windows.Forms.Button { Text = "Dismiss", Dock = System.Windows.Forms.DockStyle.Bottom };
            dismiss.Click += (s, a) => f.Close();
            f.Controls.Add(list); f.Controls.Add(dismiss); f.Show();
        }
    }
}

namespace DevExpress.XtraScheduler.Xml {
    public partial class ReminderInfo {
        public DateTime AlertTime { get; set; }
        public TimeSpan TimeBeforeStart { get; set; }
    }
    public partial class ReminderInfoCollection : List<ReminderInfo> { }
    /// <summary>Writes and reads a reminder list as the XML kept in the ReminderInfo column.</summary>
    public partial class ReminderInfoCollectionXmlPersistenceHelper {
        readonly ReminderInfoCollection list;
        public ReminderInfoCollectionXmlPersistenceHelper(ReminderInfoCollection list) { this.list = list; }
        public string ToXml() => new XElement("Reminders", list.Select(r => new XElement("Reminder",
            new XAttribute("AlertTime", r.AlertTime.ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture)),
            new XAttribute("TimeBeforeStart", r.TimeBeforeStart.ToString("c", CultureInfo.InvariantCulture))))).ToString(SaveOptions.DisableFormatting);
        public static ReminderInfoCollection FromXml(string xml) {
            var result = new ReminderInfoCollection();
            try {
                foreach (var x in XElement.Parse(xml).Elements("Reminder")) {
                    var ri = new ReminderInfo();
                    if (x.Attribute("AlertTime") != null) ri.AlertTime = DateTime.ParseExact((string)x.Attribute("AlertTime"), "MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture);
                    if (x.Attribute("TimeBeforeStart") != null) ri.TimeBeforeStart = TimeSpan.Parse((string)x.Attribute("TimeBeforeStart"), CultureInfo.InvariantCulture);
                    result.Add(ri);
                }
            } catch (Exception) { }
            return result;
        }
    }
}
