// Stand-in for the DevExpress pivot grid (see README.md): its fields' areas and sort orders, and a control that
// shows the DataSource cross-tabulated by its row, column and data fields in a DataGridView.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Data;
using System.Linq;
using System.Windows.Forms;

namespace DevExpress.XtraPivotGrid {
    public enum PivotArea { RowArea, ColumnArea, FilterArea, DataArea }
    public enum PivotSortOrder { Ascending, Descending }
    public enum PivotGridValueType { Value, Total, GrandTotal, CustomTotal }
    public enum PivotSummaryType { Count, Sum, Min, Max, Average }

    public partial class PivotGridField : Component {
        public string Name { get; set; } = "";
        public string FieldName { get; set; } = "";
        public string Caption { get; set; } = "";
        public PivotArea Area { get; set; }
        public int AreaIndex { get; set; }
        public PivotSortOrder SortOrder { get; set; }
        public PivotSummaryType SummaryType { get; set; } = PivotSummaryType.Sum;
        public int Width { get; set; } = 100;
        public int MinWidth { get; set; }
        public bool Visible { get; set; } = true;
    }
    public partial class PivotGridFieldCollection : Collection<PivotGridField> {
        public void AddRange(PivotGridField[] fields) { foreach (var f in fields) Add(f); }
    }

    /// <summary>Row-field values down, column-field values across, the data fields' summaries in the cells, with grand totals.</summary>
    public partial class PivotGridControl : UserControl, ISupportInitialize {
        readonly DataGridView grid = new DataGridView { Dock = DockStyle.Fill, ReadOnly = true, AllowUserToAddRows = false, RowHeadersVisible = false };
        object dataSource;
        public PivotGridControl() { Controls.Add(grid); }
        public PivotGridFieldCollection Fields { get; } = new PivotGridFieldCollection();
        public object DataSource { get => dataSource; set { dataSource = value; RefreshData(); } }
        public void BeginInit() { }
        public void EndInit() { RefreshData(); }

        public void RefreshData() {
            var list = dataSource is IListSource ls ? ls.GetList() : dataSource as IList;
            grid.DataSource = list == null ? null : CrossTab(list, Fields);
        }

        static List<PivotGridField> In(IEnumerable<PivotGridField> fields, PivotArea area) => fields.Where(f => f.Visible && f.Area == area).OrderBy(f => f.AreaIndex).ToList();

        public static DataTable CrossTab(IList list, IEnumerable<PivotGridField> fields) {
            var props = list is ITypedList tl ? tl.GetItemProperties(null) : list.Count > 0 ? TypeDescriptor.GetProperties(list[0]) : new PropertyDescriptorCollection(null);
            Func<object, string, object> get = (r, f) => props.Find(f, true)?.GetValue(r);
            var rowF = In(fields, PivotArea.RowArea); var colF = In(fields, PivotArea.ColumnArea); var dataF = In(fields, PivotArea.DataArea);
            var rows = list.Cast<object>().ToList();
            Func<object, List<PivotGridField>, string> key = (r, fs) => string.Join(" | ", fs.Select(f => Convert.ToString(get(r, f.FieldName))));
            Func<List<PivotGridField>, IEnumerable<string>> keys = fs => {
                var ks = rows.Select(r => key(r, fs)).Distinct().ToList();
                ks.Sort(StringComparer.CurrentCulture);
                if (fs.Count > 0 && fs[0].SortOrder == PivotSortOrder.Descending) ks.Reverse();
                return ks;
            };
            var colKeys = keys(colF).ToList();
            var t = new DataTable();
            t.Columns.Add(string.Join(" | ", rowF.Select(f => f.Caption.Length > 0 ? f.Caption : f.FieldName)));
            foreach (var ck in colKeys.Concat(new[] { "Grand Total" })) foreach (var d in dataF) t.Columns.Add(dataF.Count > 1 ? ck + " " + d.Caption : ck, typeof(object));
            Func<IEnumerable<object>, PivotGridField, object> sum = (rs, d) => {
                var vs = rs.Select(r => get(r, d.FieldName)).Where(v => v != null && !(v is DBNull)).ToList();
                switch (d.SummaryType) {
                    case PivotSummaryType.Count: return vs.Count;
                    case PivotSummaryType.Min: return vs.Count == 0 ? null : vs.Min();
                    case PivotSummaryType.Max: return vs.Count == 0 ? null : vs.Max();
                    case PivotSummaryType.Average: return vs.Count == 0 ? (object)null : vs.Average(v => Convert.ToDecimal(v));
                    default: return vs.Sum(v => Convert.ToDecimal(v));
                }
            };
            foreach (var rk in keys(rowF).Concat(new[] { "Grand Total" })) {
                var inRow = rk == "Grand Total" ? rows : rows.Where(r => key(r, rowF) == rk).ToList();
                var values = new List<object> { rk };
                foreach (var ck in colKeys.Concat(new[] { "Grand Total" })) {
                    var cell = ck == "Grand Total" ? inRow : inRow.Where(r => key(r, colF) == ck).ToList();
                    foreach (var d in dataF) values.Add(sum(cell, d));
                }
                t.Rows.Add(values.ToArray());
            }
            return t;
        }
    }
}
