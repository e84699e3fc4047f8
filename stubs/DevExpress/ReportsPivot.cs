// Stand-in for the DevExpress report pivot grid (see README.md): its data cross-tabulated by row and column fields, printed as a table.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Linq;
using DevExpress.Utils;
using DevExpress.XtraPivotGrid;
using DevExpress.XtraPrinting;
using DevExpress.XtraReports.UI.PivotGrid;

namespace DevExpress.XtraReports.UI.PivotGrid {
    public partial class XRPivotGridField : PivotGridField {
        public XRPivotGridField() { }
        public XRPivotGridField(string fieldName, PivotArea area) { FieldName = fieldName; Area = area; }
        public FormatInfo ValueFormat { get; } = new FormatInfo();
        public FormatInfo CellFormat { get; } = new FormatInfo();
        public string GrandTotalText { get; set; } = "";
        public bool RunningTotal { get; set; }
    }
    public partial class XRPivotGridFieldCollection : Collection<XRPivotGridField> {
        public void AddRange(XRPivotGridField[] fields) { foreach (var f in fields) Add(f); }
    }
    public partial class PrintAppearanceObject {
        public Font Font { get; set; }
        public Color ForeColor { get; set; } = Color.Empty;
        public Color BackColor { get; set; } = Color.Empty;
        public Color BorderColor { get; set; } = Color.Empty;
    }
    public partial class XRPivotGridAppearances {
        public PrintAppearanceObject Cell { get; } = new PrintAppearanceObject();
        public PrintAppearanceObject CustomTotalCell { get; } = new PrintAppearanceObject();
        public PrintAppearanceObject FieldHeader { get; } = new PrintAppearanceObject();
        public PrintAppearanceObject FieldValue { get; } = new PrintAppearanceObject();
        public PrintAppearanceObject FieldValueGrandTotal { get; } = new PrintAppearanceObject();
        public PrintAppearanceObject FieldValueTotal { get; } = new PrintAppearanceObject();
        public PrintAppearanceObject GrandTotalCell { get; } = new PrintAppearanceObject();
        public PrintAppearanceObject Lines { get; } = new PrintAppearanceObject();
        public PrintAppearanceObject TotalCell { get; } = new PrintAppearanceObject();
    }
    public partial class XRPivotGridOptionsPrint {
        public int FilterSeparatorBarPadding { get; set; }
        public bool PrintHeadersOnEveryPage { get; set; }
    }
    public partial class XRPivotGridOptionsView {
        public bool ShowColumnHeaders { get; set; } = true;
        public bool ShowDataHeaders { get; set; } = true;
        public bool ShowRowHeaders { get; set; } = true;
        public bool ShowColumnGrandTotals { get; set; } = true;
        public bool ShowRowGrandTotals { get; set; } = true;
    }
    public delegate void PivotFieldDisplayTextEventHandler(object sender, PivotFieldDisplayTextEventArgs e);
    public partial class PivotFieldDisplayTextEventArgs : EventArgs {
        public PivotFieldDisplayTextEventArgs(XRPivotGridField field, object value, bool isColumn, PivotGridValueType valueType, string displayText) {
            Field = field; Value = value; IsColumn = isColumn; ValueType = valueType; DisplayText = displayText;
        }
        public XRPivotGridField Field { get; }
        public object Value { get; }
        public bool IsColumn { get; }
        public PivotGridValueType ValueType { get; }
        public string DisplayText { get; set; }
    }
}

namespace DevExpress.XtraReports.UI {
    /// <summary>Row-field values down, column-field values across, data-field sums in the cells, grand totals last.</summary>
    public partial class XRPivotGrid : XRControl {
        public object DataSource { get; set; }
        public string DataMember { get; set; } = "";
        public XRPivotGridFieldCollection Fields { get; } = new XRPivotGridFieldCollection();
        public XRPivotGridAppearances Appearance { get; } = new XRPivotGridAppearances();
        public XRPivotGridOptionsPrint OptionsPrint { get; } = new XRPivotGridOptionsPrint();
        public XRPivotGridOptionsView OptionsView { get; } = new XRPivotGridOptionsView();
        public event PivotFieldDisplayTextEventHandler FieldValueDisplayText;
        internal override string PrintText(ReportRun run) => null;

        static int Cmp(object a, object b) {
            if (a is DBNull) a = null; if (b is DBNull) b = null;
            if (a == null || b == null) return a == null ? (b == null ? 0 : -1) : 1;
            if (a is IComparable c && a.GetType() == b.GetType()) return c.CompareTo(b);
            return string.Compare(a.ToString(), b.ToString(), StringComparison.CurrentCulture);
        }
        static object[] KeyOf(object r, List<XRPivotGridField> fs) => fs.Select(f => ReportRun.ColumnOf(r, f.FieldName)).ToArray();
        static bool Same(object[] a, object[] b) { for (int i = 0; i < a.Length; i++) if (Cmp(a[i], b[i]) != 0) return false; return true; }
        static List<object[]> Keys(List<object> rows, List<XRPivotGridField> fs) {
            var ks = new List<object[]>();
            foreach (var r in rows) { var k = KeyOf(r, fs); if (!ks.Any(x => Same(x, k))) ks.Add(k); }
            ks.Sort((a, b) => { for (int i = 0; i < fs.Count; i++) { int c = Cmp(a[i], b[i]); if (c != 0) return fs[i].SortOrder == PivotSortOrder.Descending ? -c : c; } return 0; });
            return ks;
        }
        string Text(List<XRPivotGridField> fs, object[] key, bool isColumn) => string.Join(" ", fs.Select((f, i) => {
            var e = new PivotFieldDisplayTextEventArgs(f, key[i], isColumn, PivotGridValueType.Value, f.ValueFormat.GetDisplayText(key[i]));
            FieldValueDisplayText?.Invoke(this, e); return e.DisplayText;
        }));
        string Total(List<XRPivotGridField> fs, bool isColumn) {
            var f = fs.FirstOrDefault();
            var e = new PivotFieldDisplayTextEventArgs(f, null, isColumn, PivotGridValueType.GrandTotal, f != null && f.GrandTotalText != "" ? f.GrandTotalText : "Grand Total");
            FieldValueDisplayText?.Invoke(this, e); return e.DisplayText;
        }
        internal override float Render(ReportRun run, List<PageItem> items, float x, float y) {
            object src = DataSource;
            if (src is DataSet ds) src = ds.Tables.Count == 0 ? null : ds.Tables.Contains(DataMember ?? "") ? ds.Tables[DataMember] : ds.Tables[0];
            if (src is DataTable dt) src = dt.DefaultView;
            var rows = src is IEnumerable en ? en.Cast<object>().ToList() : new List<object>();
            Func<PivotArea, List<XRPivotGridField>> area = a => Fields.Where(f => f.Visible && f.Area == a).OrderBy(f => f.AreaIndex).ToList();
            var rowF = area(PivotArea.RowArea); var colF = area(PivotArea.ColumnArea); var dataF = area(PivotArea.DataArea);
            var rowKeys = Keys(rows, rowF); var colKeys = Keys(rows, colF);
            Func<IEnumerable<object>, XRPivotGridField, string> sum = (rs, d) => {
                var vs = rs.Select(r => ReportRun.ColumnOf(r, d.FieldName)).Where(v => v != null && !(v is DBNull)).Select(v => Convert.ToDecimal(v)).ToList();
                object v = d.SummaryType == PivotSummaryType.Count ? vs.Count : vs.Count == 0 ? (object)null : d.SummaryType == PivotSummaryType.Max ? vs.Max() : d.SummaryType == PivotSummaryType.Min ? vs.Min() : d.SummaryType == PivotSummaryType.Average ? vs.Average() : vs.Sum();
                return v == null ? "" : d.CellFormat.IsEmpty ? d.ValueFormat.GetDisplayText(v) : d.CellFormat.GetDisplayText(v);
            };
            float headW = Math.Max(60, rowF.Sum(f => (float)f.Width)), cellW = Math.Max(40, dataF.Select(f => (float)f.Width).DefaultIfEmpty(90).Max());
            float k = run.K, rh = (PageRenderer.Measure("Ag", Appearance.Cell.Font ?? Font).Height + 6) * k, top = y + TopF, left = x + LeftF;
            Action<float, float, float, string, Font, TextAlignment> cell = (cx, cy, w, t, f, a) => {
                var it = run.Item(this, new RectangleF(cx, cy, w, rh)); it.Font = f ?? Font; it.Borders = BorderSide.All; it.BorderColor = Color.Gray; it.BackColor = Color.Transparent;
                PageRenderer.LayoutText(it, t, new RectangleF(cx + 2 * k, cy + 2 * k, w - 4 * k, rh - 4 * k), a, false, k); items.Add(it);
            };
            var colHeads = colKeys.Select(k => Text(colF, k, true)).Concat(new[] { Total(colF, true) }).ToList();
            cell(left, top, headW, "", Appearance.FieldHeader.Font, TextAlignment.MiddleLeft);
            for (int i = 0; i < colHeads.Count; i++) cell(left + headW + i * cellW, top, cellW, colHeads[i], i == colHeads.Count - 1 ? Appearance.FieldValueGrandTotal.Font : Appearance.FieldValue.Font, TextAlignment.MiddleCenter);
            float cy2 = top + rh;
            foreach (var rk in rowKeys.Concat(new object[][] { null })) {
                var inRow = rk == null ? rows : rows.Where(r => Same(KeyOf(r, rowF), rk)).ToList();
                cell(left, cy2, headW, rk == null ? Total(rowF, false) : Text(rowF, rk, false), rk == null ? Appearance.FieldValueGrandTotal.Font : Appearance.FieldValue.Font, TextAlignment.MiddleLeft);
                for (int i = 0; i <= colKeys.Count; i++) {
                    var inCell = i == colKeys.Count ? inRow : inRow.Where(r => Same(KeyOf(r, colF), colKeys[i])).ToList();
                    cell(left + headW + i * cellW, cy2, cellW, string.Join(" ", dataF.Select(d => sum(inCell, d))), rk == null || i == colKeys.Count ? Appearance.GrandTotalCell.Font : Appearance.Cell.Font, TextAlignment.MiddleRight);
                }
                cy2 += rh;
            }
            return Math.Max(0, cy2 - top - HeightF);
        }
    }
}
