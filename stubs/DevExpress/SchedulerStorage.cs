// Stand-in for the DevExpress scheduler storage (see README.md): appointments and resources read from their data sources through the mappings, written back to the bound rows.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Globalization;
using System.Collections.ObjectModel;
using System.Linq;
using System.Xml.Linq;

namespace DevExpress.XtraScheduler {
    public enum AppointmentType { Normal, Pattern, Occurrence, ChangedOccurrence, DeletedOccurrence }
    public enum RecurrenceType { Daily, Weekly, Monthly, Yearly, Minutely, Hourly }
    public enum RecurrenceRange { NoEndDate, OccurrenceCount, EndByDate }
    [Flags] public enum WeekDays { Sunday = 1, Monday = 2, Tuesday = 4, Wednesday = 8, Thursday = 16, Friday = 32, Saturday = 64, WeekendDays = 65, WorkDays = 62, EveryDay = 127 }
    public enum WeekOfMonth { None, First, Second, Third, Fourth, Last }

    /// <summary>An object a storage keeps; GetValue/SetValue read and write a column of its bound row.</summary>
    public interface IPersistentObject {
        object GetValue(SchedulerStorage storage, string columnName);
        void SetValue(SchedulerStorage storage, string columnName, object val);
        object RowHandle { get; }
    }

    public partial class PersistentObject : IPersistentObject {
        internal DataRow Row;
        internal readonly Dictionary<string, object> Values = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
        public object RowHandle => Row;
        public virtual object GetValue(SchedulerStorage storage, string columnName) {
            if (Row != null && Row.RowState != DataRowState.Deleted && Row.RowState != DataRowState.Detached && Row.Table.Columns.Contains(columnName)) return Row[columnName];
            if (Row != null && Row.RowState == DataRowState.Detached && Row.Table.Columns.Contains(columnName)) return Row[columnName];
            return Values.TryGetValue(columnName, out var v) ? v : null;
        }
        public virtual void SetValue(SchedulerStorage storage, string columnName, object val) {
            Values[columnName] = val;
            if (Row != null && Row.RowState != DataRowState.Deleted && Row.Table.Columns.Contains(columnName)) SchedulerData.Write(Row, columnName, val);
        }
        internal object Field(string member) => string.IsNullOrEmpty(member) ? null : GetValue(null, member);
    }

    static class SchedulerData {
        /// <summary>Rows of a DataTable, DataView or list of DataRowViews.</summary>
        internal static IEnumerable<DataRow> Rows(object source) {
            if (source is DataTable t) return t.Rows.Cast<DataRow>().Where(r => r.RowState != DataRowState.Deleted).ToList();
            if (source is DataView v) return v.Cast<DataRowView>().Select(r => r.Row).ToList();
            if (source is DataSet ds && ds.Tables.Count > 0) return Rows(ds.Tables[0]);
            if (source is IListSource ls) return Rows(ls.GetList());
            if (source is IEnumerable e) return e.OfType<DataRowView>().Select(r => r.Row).ToList();
            return new DataRow[0];
        }
        internal static DataTable Table(object source) =>
            source is DataTable t ? t : source is DataView v ? v.Table : source is DataSet ds && ds.Tables.Count > 0 ? ds.Tables[0] : null;
        internal static void Write(DataRow row, string column, object val) {
            if (string.IsNullOrEmpty(column) || !row.Table.Columns.Contains(column)) return;
            var c = row.Table.Columns[column];
            if (val == null) { row[column] = DBNull.Value; return; }
            try {
                if (c.DataType == typeof(string) && val is DateTime d) row[column] = d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture);
                else row[column] = c.DataType == val.GetType() || val == DBNull.Value ? val : Convert.ChangeType(val, c.DataType, CultureInfo.CurrentCulture);
            } catch (Exception) { if (c.DataType == typeof(string)) row[column] = Convert.ToString(val, CultureInfo.CurrentCulture); }
        }
        internal static DateTime ToDate(object v) {
            if (v == null || v == DBNull.Value) return DateTime.MinValue;
            if (v is DateTime d) return d;
            var s = Convert.ToString(v, CultureInfo.InvariantCulture).Trim().Trim('#').Trim();
            if (DateTime.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.None, out d)) return d;
            if (DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, out d)) return d;
            return DateTime.MinValue;
        }
        internal static bool ToBool(object v) {
            if (v == null || v == DBNull.Value) return false;
            if (v is bool b) return b;
            if (v is string s) return s == "1" || s.Equals("true", StringComparison.OrdinalIgnoreCase) || s == "-1";
            try { return Convert.ToDouble(v, CultureInfo.InvariantCulture) != 0; } catch (Exception) { return false; }
        }
        internal static int ToInt(object v) {
            if (v == null || v == DBNull.Value) return 0;
            try { return Convert.ToInt32(v, CultureInfo.InvariantCulture); } catch (Exception) { return 0; }
        }
    }

    public partial class TimeInterval {
        public TimeInterval() { }
        public TimeInterval(DateTime start, DateTime end) { Start = start; End = end; }
        public TimeInterval(DateTime start, TimeSpan duration) { Start = start; End = start + duration; }
        public DateTime Start { get; set; }
        public DateTime End { get; set; }
        public TimeSpan Duration { get => End - Start; set => End = Start + value; }
        public bool AllDay { get; set; }
        public bool IntersectsWith(TimeInterval other) => Start < other.End && other.Start < End || Start == other.Start;
        public bool Contains(DateTime d) => d >= Start && d < End;
        public override string ToString() => Start + " - " + End;
    }

    public partial class TimeOfDayInterval {
        public TimeOfDayInterval() { End = TimeSpan.FromDays(1); }
        public TimeOfDayInterval(TimeSpan start, TimeSpan end) { Start = start; End = end; }
        public TimeSpan Start { get; set; }
        public TimeSpan End { get; set; }
        public TimeSpan Duration => End - Start;
    }

    public partial class Resource : PersistentObject {
        public static readonly Resource Empty = new Resource(null, "(Any)");
        public Resource() { }
        public Resource(object id, string caption) { Id = id; Caption = caption; }
        public object Id { get; set; }
        public string Caption { get; set; }
        public System.Drawing.Color Color { get; set; }
        public System.Drawing.Image Image { get; set; }
        public bool Visible { get; set; } = true;
    }

    public partial class ResourceMappingInfo {
        public string Id { get; set; }
        public string Caption { get; set; }
        public string Color { get; set; }
        public string Image { get; set; }
        public string ParentId { get; set; }
    }

    public partial class ResourceCollection : List<Resource> {
        public Resource GetResourceById(object id) => this.FirstOrDefault(r => Equals(Convert.ToString(r.Id), Convert.ToString(id))) ?? Resource.Empty;
    }

    public partial class ResourceStorage {
        readonly SchedulerStorage storage; object dataSource;
        internal ResourceStorage(SchedulerStorage owner) { storage = owner; }
        public ResourceMappingInfo Mappings { get; } = new ResourceMappingInfo();
        public ResourceCollection Items { get; } = new ResourceCollection();
        public int Count => Items.Count;
        public Resource this[int index] => Items[index];
        public string DataMember { get; set; }
        public object DataSource {
            get => dataSource;
            set { dataSource = value; Load(); }
        }
        void Load() {
            Items.Clear();
            foreach (var row in SchedulerData.Rows(dataSource)) {
                var r = new Resource { Row = row };
                r.Id = r.Field(Mappings.Id);
                r.Caption = Convert.ToString(r.Field(Mappings.Caption));
                Items.Add(r);
            }
            storage.OnChanged();
        }
        public void Add(Resource r) { Items.Add(r); storage.OnChanged(); }
        public void Clear() { Items.Clear(); storage.OnChanged(); }
        public Resource GetResourceById(object id) => Items.GetResourceById(id);
    }

    public partial class AppointmentMappingInfo {
        public string AllDay { get; set; }
        public string Description { get; set; }
        public string End { get; set; }
        public string Label { get; set; }
        public string Location { get; set; }
        public string RecurrenceInfo { get; set; }
        public string ReminderInfo { get; set; }
        public string ResourceId { get; set; }
        public string Start { get; set; }
        public string Status { get; set; }
        public string Subject { get; set; }
        public string Type { get; set; }
        public string AppointmentId { get; set; }
    }

    public partial class AppointmentCustomFieldMapping {
        public AppointmentCustomFieldMapping() { }
        public AppointmentCustomFieldMapping(string name, string member) { Name = name; Member = member; }
        public AppointmentCustomFieldMapping(string name, string member, FieldValueType valueType) : this(name, member) { ValueType = valueType; }
        public string Name { get; set; }
        public string Member { get; set; }
        public FieldValueType ValueType { get; set; }
    }
    public enum FieldValueType { None, Integer, Decimal, DateTime, String, Boolean, Object }

    public partial class AppointmentCustomFieldMappingCollection : List<AppointmentCustomFieldMapping> {
        public new void Add(AppointmentCustomFieldMapping m) => base.Add(m);
        public void AddRange(AppointmentCustomFieldMapping[] items) => base.AddRange(items);
    }

    /// <summary>Custom fields of one appointment by mapping name, kept in the bound row's mapped column.</summary>
    public partial class CustomFieldCollection {
        readonly Appointment owner;
        internal CustomFieldCollection(Appointment a) { owner = a; }
        public object this[string name] {
            get => owner.GetValue(null, owner.Member(name));
            set => owner.SetValue(null, owner.Member(name), value);
        }
    }

    public partial class Reminder {
        readonly Appointment appointment;
        public Reminder(Appointment apt) { appointment = apt; }
        public Appointment Appointment => appointment;
        public TimeSpan TimeBeforeStart { get; set; }
        public DateTime AlertTime { get => alert ?? appointment.Start - TimeBeforeStart; set => alert = value; }
        DateTime? alert;
        public string Subject => appointment.Subject;
        /// <summary>Drops this reminder from its appointment.</summary>
        public void Dismiss() { appointment.Reminders.Remove(this); }
        public void Snooze(TimeSpan span) { alert = DateTime.Now + span; appointment.SaveReminders(); }
    }

    public partial class ReminderCollection : Collection<Reminder> {
        readonly Appointment owner;
        internal ReminderCollection(Appointment a) { owner = a; }
        protected override void InsertItem(int index, Reminder item) { base.InsertItem(index, item); owner.SaveReminders(); }
        protected override void RemoveItem(int index) { base.RemoveItem(index); owner.SaveReminders(); }
        protected override void ClearItems() { base.ClearItems(); owner.SaveReminders(); }
        internal void Load(IEnumerable<Reminder> items) { Items.Clear(); foreach (var r in items) Items.Add(r); }
    }
}
