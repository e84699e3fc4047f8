// Stand-in for the DevExpress report (see README.md): data source walk, bindings, summaries, groups, events and page layout.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Drawing.Printing;
using System.Globalization;
using System.Linq;
using BindingFlags = System.Reflection.BindingFlags;
using DevExpress.XtraPrinting;
using DevExpress.XtraReports.Parameters;

namespace DevExpress.XtraReports.UI {
    public partial class CalculatedField : Component {
        public CalculatedField() { }
        public CalculatedField(object dataSource, string dataMember) { DataSource = dataSource; DataMember = dataMember; }
        public string Name { get; set; } = "";
        public string Expression { get; set; } = "";
        public string DataMember { get; set; } = "";
        public object DataSource { get; set; }
        public FieldType FieldType { get; set; } = FieldType.None;
        internal object Evaluate(ReportRun run, object row) {
            object v = string.IsNullOrEmpty(Expression) ? null : new ExpressionEvaluator(run, row).Evaluate(Expression);
            return v;
        }
    }
    public partial class CalculatedFieldCollection : CollectionBase {
        public CalculatedField this[int i] => (CalculatedField)List[i];
        public CalculatedField this[string name] => List.Cast<CalculatedField>().FirstOrDefault(c => string.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase));
        public int Add(CalculatedField f) => List.Add(f);
        public void AddRange(CalculatedField[] fs) { foreach (var f in fs) Add(f); }
        public void Remove(CalculatedField f) { List.Remove(f); }
    }
    public partial class ReportPrintOptions {
        public int DetailCountOnEmptyDataSource { get; set; } = 1;
    }
    public partial class DefaultPrinterSettingsUsing {
        public bool UsePaperKind { get; set; }
    }
    /// <summary>Base of a report and of a detail report band: data source and bands.</summary>
    public partial class XtraReportBase : Band {
        public XtraReportBase() { Bands = new BandCollection(this); }
        public BandCollection Bands { get; }
        public object DataSource { get; set; }
        public string DataMember { get; set; } = "";
        public object DataAdapter { get; set; }
        public ReportPrintOptions ReportPrintOptions { get; } = new ReportPrintOptions();
        internal ReportRun CurrentRun;
        public object GetCurrentColumnValue(string columnName) => CurrentRun != null ? CurrentRun.Value(columnName) : ReportRun.ColumnOf(GetRows().FirstOrDefault(), columnName);
        public object GetCurrentRow() => CurrentRun?.Row;
        public object GetNextColumnValue(string columnName) => CurrentRun?.Neighbour(1, columnName);
        public int CurrentRowIndex => CurrentRun?.RowIndex ?? -1;
        public int RowCount => GetRows().Count;
        public override float HeightF { get => 0; set { } }
        /// <summary>Fills the data source through the data adapter where one is set and the source is empty.</summary>
        internal void FillFromAdapter() {
            if (DataAdapter == null) return;
            if (DataSource == null) DataSource = new DataSet();
            DataTable table = DataSource as DataTable;
            if (DataSource is DataSet ds) {
                table = ds.Tables.Count == 0 ? null : !string.IsNullOrEmpty(DataMember) && ds.Tables.Contains(DataMember.Split('.')[0]) ? ds.Tables[DataMember.Split('.')[0]] : ds.Tables[0];
                if (table != null && table.Rows.Count > 0) return;
                if (DataAdapter is System.Data.Common.DbDataAdapter dda) { if (table != null) dda.Fill(table); else dda.Fill(ds); return; }
                if (DataAdapter is IDataAdapter ida && table == null) { ida.Fill(ds); return; }
            }
            if (table != null && table.Rows.Count > 0) return;
            if (table != null && DataAdapter is System.Data.Common.DbDataAdapter da2) { da2.Fill(table); return; }
            // a typed table adapter: its Fill(table) method
            var fill = DataAdapter.GetType().GetMethods().FirstOrDefault(m => m.Name == "Fill" && m.GetParameters().Length == 1 && table != null && m.GetParameters()[0].ParameterType.IsInstanceOfType(table));
            if (fill != null) fill.Invoke(DataAdapter, new object[] { table });
        }
        /// <summary>The rows of DataSource/DataMember: DataRowViews for tables, items for lists.</summary>
        public List<object> GetRows() {
            FillFromAdapter();
            object src = DataSource; string member = DataMember ?? "";
            if (src is DataSet ds) {
                string t = member.Split('.')[0];
                src = ds.Tables.Count == 0 ? null : (!string.IsNullOrEmpty(t) && ds.Tables.Contains(t) ? ds.Tables[t] : ds.Tables[0]);
            }
            if (src is IListSource ls && !(src is DataTable)) src = ls.GetList();
            if (src is DataTable dt) src = new DataView(dt);
            if (src == null || src is string) return new List<object>();
            if (src is IEnumerable en) return en.Cast<object>().ToList();
            return new List<object> { src };
        }
    }


    /// <summary>A report: bands of XR controls bound to a data source, laid out on pages.</summary>
    public partial class XtraReport : XtraReportBase, ISupportInitialize {
        public XtraReport() {
            PrintingSystem = new PrintingSystem();
            // page settings changed in the preview lay the report out again, unless other reports' pages were appended to it
            PrintingSystem.Rebuild = () => { if (built && PrintingSystem.Pages.Count == ownPages) { if (building) rebuildAfter = true; else BuildDocument(); } };
            PrintingSystem.EnsureDocument = () => EnsureDocument(true);
            // a report built without asking still shows its visible parameters in the preview's panel, to change and submit
            PrintingSystem.OfferParameters = pc => { if (!RequestParameters && Parameters.Cast<Parameter>().Any(p => p.Visible)) ((XtraPrinting.Control.PrintControl)pc).RequestParameters(this); };
        }
        bool built, building, rebuildAfter; int ownPages;
        public PrintingSystem PrintingSystem { get; }
        public ParameterCollection Parameters { get; } = new ParameterCollection();
        public CalculatedFieldCollection CalculatedFields { get; } = new CalculatedFieldCollection();
        public FormattingRuleSheet FormattingRuleSheet { get; } = new FormattingRuleSheet();
        public bool RequestParameters { get; set; } = true;
        public string Version { get; set; } = "";
        public string ScriptsSource { get; set; } = "";
        public ScriptLanguage ScriptLanguage { get; set; } = ScriptLanguage.CSharp;
        public float SnapGridSize { get; set; } = 12.5f;
        public bool ShowPrintMarginsWarning { get; set; } = true;
        public bool ShowPrintStatusDialog { get; set; } = true;
        public string PrinterName { get => PrintingSystem.PageSettings.PrinterName; set => PrintingSystem.PageSettings.PrinterName = value ?? ""; }
        public DefaultPrinterSettingsUsing DefaultPrinterSettingsUsing { get; } = new DefaultPrinterSettingsUsing();
        public Watermark Watermark { get; } = new Watermark();
        public List<Page> Pages => PrintingSystem.Pages;
        ReportUnit unit = ReportUnit.HundredthsOfAnInch;
        public ReportUnit ReportUnit { get => unit; set { unit = value; Dpi = value == ReportUnit.TenthsOfAMillimeter ? 254f : value == ReportUnit.Pixels ? 96f : 100f; } }
        public Margins Margins { get => PrintingSystem.PageSettings.Margins; set => PrintingSystem.PageSettings.Margins = value; }
        bool landscape; PaperKind paperKind = PaperKind.Letter; int pageWidth = 850, pageHeight = 1100;
        public bool Landscape { get => landscape; set { landscape = value; PrintingSystem.PageSettings.SetQuiet(value, paperKind); } }
        public PaperKind PaperKind { get => paperKind; set { paperKind = value; PrintingSystem.PageSettings.SetQuiet(landscape, value); } }
        public int PageWidth { get => paperKind == PaperKind.Custom ? pageWidth : (int)(PrintingSystemBase.PaperSizeOf(paperKind, landscape).Width * Dpi / 100f); set => pageWidth = value; }
        public int PageHeight { get => paperKind == PaperKind.Custom ? pageHeight : (int)(PrintingSystemBase.PaperSizeOf(paperKind, landscape).Height * Dpi / 100f); set => pageHeight = value; }
        public Size PageSize { get => new Size(PageWidth, PageHeight); set { PageWidth = value.Width; PageHeight = value.Height; } }
        public override XRControlScripts Scripts { get; } = new XRControlScripts();

        public event ParametersRequestEventHandler ParametersRequestBeforeShow;
        public event ParametersRequestEventHandler ParametersRequestSubmit;
        public event EventHandler DataSourceDemanded;

        internal void OnDataSourceDemanded() { RaiseScript(DataSourceDemanded, Scripts.OnDataSourceDemanded, EventArgs.Empty); }
        public new void BeginInit() { }
        public new void EndInit() { }

        // ---------- parameters ----------
        internal bool NeedsParameters => RequestParameters && Parameters.Cast<Parameter>().Any(p => p.Visible);
        /// <summary>Makes an editor for each visible parameter and raises ParametersRequestBeforeShow.</summary>
        public ParameterInfo[] BeginParametersRequest() {
            var infos = Parameters.Cast<Parameter>().Where(p => p.Visible).Select(p => new ParameterInfo(p, ParameterInfo.DefaultEditor(p))).ToArray();
            var e = new ParametersRequestEventArgs(infos);
            RaiseScript(ParametersRequestBeforeShow, Scripts.OnParametersRequestBeforeShow, e);
            foreach (var i in infos) i.ShowValue();
            return infos;
        }
        /// <summary>Takes the editors' values into the parameters, raises ParametersRequestSubmit and builds the pages.</summary>
        public void SubmitParameters(ParameterInfo[] infos) {
            foreach (var i in infos) i.TakeValue();
            RaiseScript(ParametersRequestSubmit, Scripts.OnParametersRequestSubmit, new ParametersRequestEventArgs(infos));
            BuildDocument();
        }
        /// <summary>Asks for the parameters in a small modal window; false when cancelled.</summary>
        internal bool AskParameters() {
            var infos = BeginParametersRequest();
            using (var f = new System.Windows.Forms.Form { Text = "Parameters", StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen, Width = 380, AutoScroll = true }) {
                var panel = new ParametersPanel(infos) { Dock = System.Windows.Forms.DockStyle.Fill };
                bool ok = false;
                panel.Submitted += (s, e) => { ok = true; f.Close(); };
                f.Controls.Add(panel); f.Height = Math.Min(600, panel.PreferredHeight + 60);
                f.ShowDialog();
                if (!ok) return false;
            }
            foreach (var i in infos) i.TakeValue();
            RaiseScript(ParametersRequestSubmit, Scripts.OnParametersRequestSubmit, new ParametersRequestEventArgs(infos));
            return true;
        }

        // ---------- document ----------
        /// <summary>Builds the pages; with RequestParameters and a preview control attached, the control asks for the parameters first.</summary>
        public void CreateDocument() {
            if (NeedsParameters && PrintingSystem.Control is XtraPrinting.Control.PrintControl pc) { built = true; pc.RequestParameters(this); return; }
            BuildDocument();
        }
        public void CreateDocument(bool buildPagesInBackground) { CreateDocument(); }
        internal void BuildDocument() {
            if (building) { rebuildAfter = true; return; }
            building = true;
            try {
                do {
                    rebuildAfter = false;
                    var ps = PrintingSystem;
                    ps.Document.Name = Name;
                    if (ps.Watermark.Text == "" && ps.Watermark.Image == null) ps.Watermark.CopyFrom(Watermark);
                    ps.Pages.Clear();
                    landscape = ps.PageSettings.Landscape; paperKind = ps.PageSettings.PaperKind; ps.PageSettings.MarginUnits = Dpi / 100f;
                    var run = new ReportRun(this);
                    ps.Pages.AddRange(run.Build());
                    built = true; ownPages = ps.Pages.Count;
                    ps.OnDocumentChanged();
                } while (rebuildAfter);
            } finally { building = false; }
        }
        void EnsureDocument(bool ask) {
            if (ask && NeedsParameters) { if (!AskParameters()) return; BuildDocument(); }
            else if (!built || PrintingSystem.Pages.Count == 0) BuildDocument();
        }
        /// <summary>Lays this report out below (x, y) inside another report's page (a subreport); returns its height.</summary>
        internal float RenderInto(List<PageItem> items, float x, float y) {
            var run = new ReportRun(this);
            return run.BuildInline(items, x, y);
        }

        public void ShowPreview() { EnsureDocument(true); PrintingSystem.ShowPreviewDialog(null, false); }
        public void ShowPreview(object lookAndFeel) { ShowPreview(); }
        public void ShowPreviewDialog() { EnsureDocument(true); PrintingSystem.ShowPreviewDialog(null, true); }
        public void ShowPreviewDialog(object lookAndFeel) { ShowPreviewDialog(); }
        public void Print() { EnsureDocument(true); PrintingSystem.Print(PrinterName); }
        public void Print(string printerName) { EnsureDocument(true); PrintingSystem.Print(printerName); }
        public System.Windows.Forms.DialogResult PrintDialog() { EnsureDocument(true); return PrintingSystem.PrintDialog(); }
        public void ExportToPdf(string path) { EnsureDocument(false); PrintingSystem.ExportToPdf(path); }
        public void ExportToPdf(System.IO.Stream s) { EnsureDocument(false); PrintingSystem.ExportToPdf(s); }
        public void ExportToXls(string path) { EnsureDocument(false); PrintingSystem.ExportToXls(path); }
        public void ExportToXlsx(string path) { EnsureDocument(false); PrintingSystem.ExportToXlsx(path); }
        public void ExportToRtf(string path) { EnsureDocument(false); PrintingSystem.ExportToRtf(path); }
        public void ExportToHtml(string path) { EnsureDocument(false); PrintingSystem.ExportToHtml(path); }
        public void ExportToMht(string path) { EnsureDocument(false); PrintingSystem.ExportToMht(path); }
        public void ExportToCsv(string path) { EnsureDocument(false); PrintingSystem.ExportToCsv(path); }
        public void ExportToText(string path) { EnsureDocument(false); PrintingSystem.ExportToText(path); }
        public void ExportToImage(string path) { EnsureDocument(false); PrintingSystem.ExportToImage(path); }
        public void ExportToImage(string path, System.Drawing.Imaging.ImageFormat format) { EnsureDocument(false); using (var f = System.IO.File.Create(path)) PrintingSystem.ExportToImage(f, format); }
        public void ExportToImage(System.IO.Stream s, System.Drawing.Imaging.ImageFormat format) { EnsureDocument(false); PrintingSystem.ExportToImage(s, format); }

        public void SaveLayout(string fileName) { using (var f = System.IO.File.Create(fileName)) SaveLayout(f); }
        public void SaveLayout(System.IO.Stream stream) { ReportLayout.Save(this, stream); }
        public void LoadLayout(string fileName) { using (var f = System.IO.File.OpenRead(fileName)) LoadLayout(f); }
        public void LoadLayout(System.IO.Stream stream) { ReportLayout.Load(this, stream); built = false; }
    }

    /// <summary>One run of a report over its data: events, bindings, summaries, groups and pages.</summary>
    internal partial class ReportRun {
        readonly XtraReportBase report;
        readonly XtraReport root;
        public object Row; public int RowIndex = -1;
        public bool BreakAfterBand;
        List<object> allRows = new List<object>();
        readonly Dictionary<int, List<object>> groupRows = new Dictionary<int, List<object>>();
        int groupDepthLevel = -1;
        List<object> pageRows = new List<object>();
        List<Page> pages = new List<Page>();
        Page page; float y, limit, contentTop;
        float scale = 1f, pageW, pageH;
        Band currentBand;
        readonly List<GroupHeaderBand> openHeaders = new List<GroupHeaderBand>();
        public ReportRun(XtraReportBase report) { this.report = report; root = report as XtraReport ?? report.RootReport; }

        // ----- values -----
        public static object ColumnOf(object row, string name) {
            if (row == null || string.IsNullOrEmpty(name)) return null;
            if (row is DataRowView drv) {
                var cols = drv.Row.Table.Columns;
                if (cols.Contains(name)) return drv[name];
                int dot = name.LastIndexOf('.'); if (dot >= 0 && cols.Contains(name.Substring(dot + 1))) return drv[name.Substring(dot + 1)];
                return null;
            }
            if (row is DataRow dr) return dr.Table.Columns.Contains(name) ? dr[name] : null;
            if (row is IDictionary d) return d.Contains(name) ? d[name] : null;
            var p = TypeDescriptor.GetProperties(row).Find(name.Substring(name.LastIndexOf('.') + 1), true);
            return p?.GetValue(row);
        }
        public object Value(string member) => ValueOf(member, Row);
        /// <summary>A column of the row before (-1) or after (+1) the current one in print order.</summary>
        public object Neighbour(int step, string member) { int i = allRows.IndexOf(Row) + step; return i >= 0 && i < allRows.Count ? ValueOf(member, allRows[i]) : null; }
        public object ValueOf(string member, object row) {
            if (string.IsNullOrEmpty(member)) return null;
            if (member.StartsWith("Parameters.", StringComparison.OrdinalIgnoreCase) && root != null) return root.Parameters[member.Substring(11)]?.Value;
            string shortName = member.Substring(member.LastIndexOf('.') + 1);
            var cf = root?.CalculatedFields[member] ?? root?.CalculatedFields[shortName];
            if (cf != null) return cf.Evaluate(this, row);
            return ColumnOf(row, member);
        }
        static string Format(object v, string format) {
            if (v is DBNull) v = null;
            if (string.IsNullOrEmpty(format)) return v == null ? "" : Convert.ToString(v, CultureInfo.CurrentCulture);
            try { return string.Format(format, v); } catch (FormatException) { return Convert.ToString(v); }
        }
        public PageItem Item(XRControl c, RectangleF b) => new PageItem {
            Bounds = b, Source = c, Font = c.Font, ForeColor = c.ForeColor, BackColor = c.BackColor, Borders = c.Borders, BorderColor = c.BorderColor, BorderWidth = c.BorderWidth
        };

        /// <summary>Fills the control from its bindings and summary, raises BeforePrint; false when it is not to print.</summary>
        /// <summary>Texts holding [field] references, as they were when first printed in this run; put back when the run ends.</summary>
        readonly Dictionary<XRControl, string> templates = new Dictionary<XRControl, string>();
        static readonly System.Text.RegularExpressions.Regex fieldRef = new System.Text.RegularExpressions.Regex(@"\[([^\[\]]+)\]");
        public void RestoreTemplates() { foreach (var t in templates) t.Key.Text = t.Value; templates.Clear(); }
        /// <summary>Replaces each [field] (or [Parameters.name]) in the control's text by its value for the current row.</summary>
        void Merge(XRControl c) {
            if (!templates.TryGetValue(c, out var tpl)) {
                if (c.DataBindings["Text"] != null || c is XRPageInfo || c.Text.IndexOf('[') < 0 || !fieldRef.IsMatch(c.Text)) return;
                templates[c] = tpl = c.Text;
            }
            var single = fieldRef.Match(tpl);
            if (c.Summary != null && c.Summary.Running != SummaryRunning.None && single.Success) {
                var v = c.Summary.Calculate(SummaryRows(c).Select(r => ValueOf(single.Groups[1].Value, r)).ToList());
                c.Text = Format(v, !string.IsNullOrEmpty(c.Summary.FormatString) ? c.Summary.FormatString : (c as XRLabel)?.TextFormatString);
                return;
            }
            string fmt = (c as XRLabel)?.TextFormatString;
            if (single.Success && single.Value == tpl && !string.IsNullOrEmpty(fmt)) { c.Text = Format(Value(single.Groups[1].Value), fmt); return; }
            c.Text = fieldRef.Replace(tpl, m => Format(Value(m.Groups[1].Value), ""));
        }
        /// <summary>Fills a band and all its controls from the current row, then raises the band's BeforePrint; false when it is not to print.</summary>
        public bool Prepare(XRControl c) {
            if (c is Band) { Bind(c); foreach (var d in c.AllControls()) Bind(d); }
            var e2 = new PrintEventArgs();
            c.OnBeforePrint(e2);
            return !e2.Cancel && c.Visible;
        }
        /// <summary>Sets the control's text and bound properties from its bindings, [field] references, summary and formatting rules.</summary>
        void Bind(XRControl c) {
            Merge(c);
            foreach (XRBinding b in c.DataBindings) {
                object v = b.Parameter != null ? b.Parameter.Value : b.DataSource is Parameter bp ? bp.Value : Value(b.DataMember);
                if (c.Summary != null && c.Summary.Running != SummaryRunning.None && b.PropertyName == "Text") {
                    v = c.Summary.Calculate(SummaryRows(c).Select(r => ValueOf(b.DataMember, r)).ToList());
                    c.Text = Format(v, !string.IsNullOrEmpty(c.Summary.FormatString) ? c.Summary.FormatString : b.FormatString);
                    continue;
                }
                SetProperty(c, b.PropertyName, v, b.FormatString);
            }
            foreach (var eb in c.ExpressionBindings.Where(e => e.EventName == "BeforePrint"))
                SetProperty(c, eb.PropertyName, new ExpressionEvaluator(this, Row).Evaluate(eb.Expression), "");
        }
        public void After(XRControl c) { c.OnAfterPrint(EventArgs.Empty); }
        static void SetProperty(XRControl c, string prop, object v, string format) {
            if (prop == "Text") { c.Text = Format(v, format); return; }
            var p = c.GetType().GetProperty(prop, BindingFlags.Public | BindingFlags.Instance);
            if (p == null || !p.CanWrite) return;
            try {
                if (v is DBNull) v = null;
                if (p.PropertyType == typeof(string)) v = Format(v, format);
                else if (p.PropertyType == typeof(Image) && v is byte[] bytes) v = bytes.Length == 0 ? null : Image.FromStream(new System.IO.MemoryStream(bytes));
                else if (v != null && !p.PropertyType.IsInstanceOfType(v)) v = Convert.ChangeType(v, p.PropertyType);
                else if (v == null && p.PropertyType.IsValueType) v = Activator.CreateInstance(p.PropertyType);
                p.SetValue(c, v);
            } catch (Exception) { }
        }
        IEnumerable<object> SummaryRows(XRControl c) {
            var band = c.Band;
            switch (c.Summary.Running) {
                case SummaryRunning.Page: return band is DetailBand ? pageRows.Concat(new[] { Row }) : pageRows;
                case SummaryRunning.Report: return band is DetailBand ? allRows.Take(RowIndex + 1) : allRows;
                default:
                    List<object> g = null;
                    if (band is GroupBand gb) groupRows.TryGetValue(gb.Level, out g);
                    else if (groupDepthLevel >= 0) groupRows.TryGetValue(groupDepthLevel, out g);
                    g = g ?? allRows;
                    if (band is DetailBand) { int i = g.IndexOf(Row); return g.Take(i + 1); }
                    return g;
            }
        }

        // ----- rows, groups -----
        static int Compare(object a, object b) {
            if (a is DBNull) a = null; if (b is DBNull) b = null;
            if (a == null || b == null) return a == null ? (b == null ? 0 : -1) : 1;
            if (a.GetType() == b.GetType() && a is IComparable ca) return ca.CompareTo(b);
            if (IsNumber(a) && IsNumber(b)) return Convert.ToDouble(a).CompareTo(Convert.ToDouble(b));
            return string.Compare(a.ToString(), b.ToString(), StringComparison.CurrentCulture);
        }
        static bool IsNumber(object o) => o is int || o is long || o is short || o is double || o is float || o is decimal || o is byte;
        List<GroupHeaderBand> Headers() => report.Bands.Cast<Band>().OfType<GroupHeaderBand>().OrderByDescending(h => h.Level).ToList();
        List<object> SortRows(List<object> rows) {
            var keys = new List<GroupField>();
            foreach (var h in Headers()) keys.AddRange(h.GroupFields.Cast<GroupField>());
            var detail = report.Bands.Cast<Band>().OfType<DetailBand>().FirstOrDefault();
            if (detail != null) keys.AddRange(detail.SortFields.Cast<GroupField>());
            keys = keys.Where(k => !string.IsNullOrEmpty(k.FieldName) && k.SortOrder != XRColumnSortOrder.None).ToList();
            if (keys.Count == 0) return rows;
            var idx = rows.Select((r, i) => Tuple.Create(r, i)).ToList();
            idx.Sort((p, q) => {
                foreach (var k in keys) {
                    int c = Compare(ValueOf(k.FieldName, p.Item1), ValueOf(k.FieldName, q.Item1));
                    if (c != 0) return k.SortOrder == XRColumnSortOrder.Descending ? -c : c;
                }
                return p.Item2.CompareTo(q.Item2);
            });
            return idx.Select(t => t.Item1).ToList();
        }

        // ----- pages -----
        float Sc(float v) => v * scale;
        /// <summary>Report units per hundredth of an inch (text is measured in hundredths).</summary>
        public float K => 1f / scale;
        void StartPage() {
            page = new Page(new SizeF(Sc(pageW), Sc(pageH)));
            pages.Add(page); pageRows = new List<object>();
            var m = root.Margins;
            var top = report.Bands[BandKind.TopMargin];
            if (top != null && top.Visible) PlaceAt(top, 0, m.Left);
            contentTop = y = m.Top;
            var foot = report.Bands[BandKind.PageFooter] as PageBand;
            limit = pageH - m.Bottom - (foot != null && foot.Visible ? foot.HeightF : 0);
            var head = report.Bands[BandKind.PageHeader] as PageBand;
            if (head != null && head.Visible && !(pages.Count == 1 && (head.PrintOn == PrintOnPages.NotWithReportHeader || head.PrintOn == PrintOnPages.NotWithReportHeaderAndReportFooter) && report.Bands[BandKind.ReportHeader] != null))
                y += PlaceAt(head, y, m.Left);
            if (pages.Count > 1) foreach (var h in openHeaders.Where(h => h.RepeatEveryPage)) y += PlaceAt(h, y, m.Left);
            contentTop = y;
        }
        void EndPage(bool last) {
            var m = root.Margins;
            var foot = report.Bands[BandKind.PageFooter] as PageBand;
            if (foot != null && foot.Visible && !(last && (foot.PrintOn == PrintOnPages.NotWithReportFooter || foot.PrintOn == PrintOnPages.NotWithReportHeaderAndReportFooter) && report.Bands[BandKind.ReportFooter] != null))
                PlaceAt(foot, pageH - m.Bottom - foot.HeightF, m.Left);
            var bottom = report.Bands[BandKind.BottomMargin];
            if (bottom != null && bottom.Visible) PlaceAt(bottom, pageH - m.Bottom, m.Left);
        }
        /// <summary>Prints a band at (x, y) of the current page; returns its height.</summary>
        float PlaceAt(Band band, float at, float x) {
            if (!Prepare(band)) return 0;
            var items = new List<PageItem>();
            float h = band.RenderBand(this, items, x, at);
            foreach (var it in items) Scale(it);
            page.Items.AddRange(items);
            After(band);
            return h;
        }
        void Scale(PageItem it) {
            if (scale == 1f) return;
            it.Bounds = new RectangleF(it.Bounds.X * scale, it.Bounds.Y * scale, it.Bounds.Width * scale, it.Bounds.Height * scale);
            it.LineStart = new PointF(it.LineStart.X * scale, it.LineStart.Y * scale); it.LineEnd = new PointF(it.LineEnd.X * scale, it.LineEnd.Y * scale);
            ScaleLines(it);
        }
        void ScaleLines(PageItem it) {
            if (scale == 1f) return;
            for (int i = 0; i < it.Lines.Count; i++) it.Lines[i] = Tuple.Create(it.Lines[i].Item1, new PointF(it.Lines[i].Item2.X * scale, it.Lines[i].Item2.Y * scale));
        }
        float columnX; int column;
        /// <summary>Prints a content band in the flow, starting a new page when it does not fit or a page break asks for one.</summary>
        Action<Band> inlineSink;
        void Flow(Band band) {
            if (band == null || !band.Visible) return;
            if (inlineSink != null) { inlineSink(band); return; }
            if ((band.PageBreak == PageBreak.BeforeBand || (band.PageBreak == PageBreak.BeforeBandExceptFirstEntry && y > contentTop + 0.5f)) && y > contentTop + 0.5f) NewPage();
            if (!Prepare(band)) return;
            var m = root.Margins;
            var items = new List<PageItem>();
            BreakAfterBand = false;
            var mc = (band as DetailBand)?.MultiColumn;
            float colW = 0; int cols = 1;
            if (mc != null && mc.Mode != MultiColumnMode.None) {
                float usable = pageW - m.Left - m.Right;
                colW = mc.Mode == MultiColumnMode.UseColumnWidth && mc.ColumnWidth > 0 ? mc.ColumnWidth + mc.ColumnSpacing : usable / Math.Max(1, mc.ColumnCount);
                cols = Math.Max(1, mc.Mode == MultiColumnMode.UseColumnCount ? mc.ColumnCount : (int)((usable + mc.ColumnSpacing) / colW));
            }
            float h = band.RenderBand(this, items, m.Left + (cols > 1 ? column * colW : 0), 0);
            if (y + h > limit + 0.5f && y > contentTop + 0.5f) { NewPage(); column = 0; if (cols > 1) { items.Clear(); h = band.RenderBand(this, items, m.Left, 0); } }
            if (y + h > limit + 0.5f && cols == 1) { SplitAcrossPages(items, h); After(band); return; }
            foreach (var it in items) { Shift(it, y); Scale(it); }
            page.Items.AddRange(items);
            if (band is DetailBand && Row != null) pageRows.Add(Row);
            if (cols > 1 && ++column < cols) { } else { y += h; column = 0; }
            After(band);
            if (band.PageBreak == PageBreak.AfterBand || BreakAfterBand) NewPage();
        }
        void NewPage() { EndPage(false); StartPage(); }
        static void Shift(PageItem it, float dy) {
            it.Bounds.Offset(0, dy);
            it.LineStart = new PointF(it.LineStart.X, it.LineStart.Y + dy); it.LineEnd = new PointF(it.LineEnd.X, it.LineEnd.Y + dy);
            for (int i = 0; i < it.Lines.Count; i++) it.Lines[i] = Tuple.Create(it.Lines[i].Item1, new PointF(it.Lines[i].Item2.X, it.Lines[i].Item2.Y + dy));
        }
        /// <summary>Places a band taller than the room left over as many pages as it needs, breaking texts between their lines.</summary>
        void SplitAcrossPages(List<PageItem> items, float h) {
            var parts = new List<PageItem>();
            foreach (var it in items) {
                if (it.Lines.Count < 2) { parts.Add(it); continue; }
                float lh = (it.Lines[1].Item2.Y - it.Lines[0].Item2.Y);
                foreach (var l in it.Lines) {
                    var li = new PageItem { Font = it.Font, ForeColor = it.ForeColor, Source = it.Source, Text = l.Item1, Bounds = new RectangleF(it.Bounds.X, l.Item2.Y, it.Bounds.Width, lh) };
                    li.Lines.Add(l); parts.Add(li);
                }
            }
            float cut = 0;
            while (true) {
                float avail = limit - y;
                var now = parts.Where(it => it.Bounds.Bottom - cut <= avail + 0.5f || (it.Bounds.Top - cut < 0.5f)).ToList();
                foreach (var it in now) { Shift(it, y - cut); Scale(it); parts.Remove(it); }
                page.Items.AddRange(now);
                if (parts.Count == 0) { y += h - cut; return; }
                NewPage(); cut = parts.Min(it => it.Bounds.Top);
            }
        }

        void Walk(List<GroupHeaderBand> headers, int k, List<object> rows) {
            if (k >= headers.Count) {
                var detail = report.Bands[BandKind.Detail];
                // without any data source the detail prints DetailCountOnEmptyDataSource times; an empty one prints none
                int n = rows.Count == 0 && report == root && report.DataSource == null && report.DataAdapter == null ? Math.Max(1, report.ReportPrintOptions.DetailCountOnEmptyDataSource) : 0;
                if (rows.Count == 0) { for (int i = 0; i < n; i++) { Row = null; RowIndex = i; Flow(detail); } return; }
                foreach (var r in rows) {
                    Row = r; RowIndex = allRows.IndexOf(r);
                    Flow(detail);
                }
                return;
            }
            var h = headers[k];
            var footer = report.Bands.Cast<Band>().OfType<GroupFooterBand>().FirstOrDefault(f => f.Level == h.Level);
            var fields = h.GroupFields.Cast<GroupField>().Where(f => !string.IsNullOrEmpty(f.FieldName)).ToList();
            var parts = new List<List<object>>();
            foreach (var r in rows) {
                var last = parts.LastOrDefault();
                if (last != null && fields.All(f => Compare(ValueOf(f.FieldName, last[0]), ValueOf(f.FieldName, r)) == 0)) last.Add(r);
                else parts.Add(new List<object> { r });
            }
            if (parts.Count == 0) { Walk(headers, k + 1, rows); return; }
            foreach (var part in parts) {
                groupRows[h.Level] = part; int saved = groupDepthLevel; groupDepthLevel = h.Level;
                Row = part.FirstOrDefault(); RowIndex = allRows.IndexOf(Row);
                if (h.PageBreak == PageBreak.BeforeBandExceptFirstEntry && part == parts[0]) { var pb = h.PageBreak; h.PageBreak = PageBreak.None; Flow(h); h.PageBreak = pb; } else Flow(h);
                openHeaders.Add(h);
                Walk(headers, k + 1, part);
                openHeaders.Remove(h);
                Row = part.LastOrDefault(); RowIndex = allRows.IndexOf(Row);
                Flow(footer);
                groupDepthLevel = saved;
            }
        }

        /// <summary>Group footers with no group header of their level: printed once, after all the rows, inner level first.</summary>
        List<GroupFooterBand> LoneFooters() { var hs = Headers(); return report.Bands.Cast<Band>().OfType<GroupFooterBand>().Where(f => !hs.Any(h => h.Level == f.Level)).OrderBy(f => f.Level).ToList(); }
        /// <summary>Runs the report over its rows and returns the laid-out pages.</summary>
        public List<Page> Build() {
            var rep = (XtraReport)report;
            var e = new PrintEventArgs();
            report.CurrentRun = this;
            try {
                rep.OnDataSourceDemanded();
                allRows = report.GetRows();
                Row = allRows.FirstOrDefault(); RowIndex = Row == null ? -1 : 0;
                rep.OnBeforePrint(e);
                if (e.Cancel) return pages;
                allRows = SortRows(report.GetRows());
                Row = allRows.FirstOrDefault(); RowIndex = Row == null ? -1 : 0;
                scale = 100f / (rep.Dpi == 0 ? 100f : rep.Dpi);
                pageW = rep.PageWidth; pageH = rep.PageHeight;
                StartPage();
                Flow(report.Bands[BandKind.ReportHeader]);
                Walk(Headers(), 0, allRows);
                foreach (var f in LoneFooters()) { Row = allRows.LastOrDefault(); RowIndex = allRows.Count - 1; Flow(f); }
                Flow(report.Bands[BandKind.ReportFooter]);
                EndPage(true);
                for (int i = 0; i < pages.Count; i++)
                    foreach (var it in pages[i].Items.Where(x => x.PageText != null)) { it.PageText(i + 1, pages.Count); ScaleLines(it); }
                foreach (var c in AllWithPrintOnPage(report)) for (int i = 0; i < pages.Count; i++) c.OnPrintOnPage(new PrintOnPageEventArgs(i, pages.Count));
                rep.OnAfterPrint(EventArgs.Empty);
                return pages;
            } finally { report.CurrentRun = null; RestoreTemplates(); }
        }
        static IEnumerable<XRControl> AllWithPrintOnPage(XtraReportBase r) => r.Bands.Cast<Band>().SelectMany(b => new XRControl[] { b }.Concat(b.AllControls())).Where(c => c.HasPrintOnPage);
        /// <summary>Lays the report's header, rows and footer out one under the other at (x, y): the body of a subreport.</summary>
        public float BuildInline(List<PageItem> items, float x, float y0) {
            report.CurrentRun = this;
            try {
                allRows = SortRows(report.GetRows());
                var e = new PrintEventArgs(); report.OnBeforePrint(e);
                if (e.Cancel) return 0;
                float yy = y0;
                Action<Band> put = b => { if (b == null || !b.Visible || !Prepare(b)) return; yy += b.RenderBand(this, items, x, yy); After(b); };
                inlineSink = put;
                Row = allRows.FirstOrDefault(); RowIndex = Row == null ? -1 : 0;
                put(report.Bands[BandKind.ReportHeader]);
                Walk(Headers(), 0, allRows);
                foreach (var f in LoneFooters()) { Row = allRows.LastOrDefault(); RowIndex = allRows.Count - 1; put(f); }
                put(report.Bands[BandKind.ReportFooter]);
                report.OnAfterPrint(EventArgs.Empty);
                return yy - y0;
            } finally { report.CurrentRun = null; RestoreTemplates(); }
        }
    }

    /// <summary>Evaluates the report expression language: [field], 'text', numbers, + - * /, comparisons, And/Or/Not, Iif and a few functions.</summary>
    internal partial class ExpressionEvaluator {
        readonly ReportRun run; readonly object row; string s; int p;
        public ExpressionEvaluator(ReportRun run, object row) { this.run = run; this.row = row; }
        public object Evaluate(string expr) { s = expr; p = 0; var v = Or(); return v; }
        public static bool Truth(object v) => v is bool b ? b : v != null && !(v is DBNull) && !(v is string str && str.Length == 0) && !(IsNum(v) && Convert.ToDouble(v) == 0);
        static bool IsNum(object o) => o is int || o is long || o is short || o is double || o is float || o is decimal || o is byte;
        void Ws() { while (p < s.Length && char.IsWhiteSpace(s[p])) p++; }
        bool Eat(string t) {
            Ws();
            if (string.Compare(s, p, t, 0, t.Length, StringComparison.OrdinalIgnoreCase) != 0) return false;
            if (char.IsLetter(t[0]) && p + t.Length < s.Length && char.IsLetterOrDigit(s[p + t.Length])) return false;
            p += t.Length; return true;
        }
        object Or() { var a = And(); while (Eat("||") || Eat("Or")) { var b = And(); a = Truth(a) || Truth(b); } return a; }
        object And() { var a = Not(); while (Eat("&&") || Eat("And")) { var b = Not(); a = Truth(a) && Truth(b); } return a; }
        object Not() { if (Eat("!") && !Eat("=")) return !Truth(Not()); if (Eat("Not")) return !Truth(Not()); return Cmp(); }
        object Cmp() {
            var a = Add();
            while (true) {
                if (Eat("==")) a = Eq(a, Add()); else if (Eat("!=") || Eat("<>")) a = !Eq(a, Add());
                else if (Eat("<=")) a = Cm(a, Add()) <= 0; else if (Eat(">=")) a = Cm(a, Add()) >= 0;
                else if (Eat("<")) a = Cm(a, Add()) < 0; else if (Eat(">")) a = Cm(a, Add()) > 0;
                else if (Eat("=")) a = Eq(a, Add());
                else return a;
            }
        }
        static int Cm(object a, object b) {
            if (a is DBNull) a = null; if (b is DBNull) b = null;
            if (a == null || b == null) return a == null ? (b == null ? 0 : -1) : 1;
            if (IsNum(a) && IsNum(b)) return Convert.ToDecimal(a).CompareTo(Convert.ToDecimal(b));
            if (a is DateTime da && b is DateTime db) return da.CompareTo(db);
            return string.Compare(Convert.ToString(a), Convert.ToString(b), StringComparison.CurrentCulture);
        }
        static bool Eq(object a, object b) => Cm(a, b) == 0;
        object Add() {
            var a = Mul();
            while (true) {
                if (Eat("+")) { var b = Mul(); a = a is string || b is string ? Convert.ToString(Nn(a)) + Convert.ToString(Nn(b)) : a is DateTime d && b is TimeSpan t ? d + t : (object)(Dec(a) + Dec(b)); }
                else if (Eat("-")) { var b = Mul(); a = a is DateTime d1 && b is DateTime d2 ? (object)(d1 - d2) : Dec(a) - Dec(b); }
                else return a;
            }
        }
        static object Nn(object o) => o is DBNull ? null : o;
        static decimal Dec(object o) { o = Nn(o); if (o == null) return 0; if (o is bool b) return b ? 1 : 0; try { return Convert.ToDecimal(o, CultureInfo.CurrentCulture); } catch { return 0; } }
        object Mul() {
            var a = Unary();
            while (true) {
                if (Eat("*")) a = Dec(a) * Dec(Unary());
                else if (Eat("/")) { var b = Dec(Unary()); a = b == 0 ? (object)null : Dec(a) / b; }
                else if (Eat("%")) { var b = Dec(Unary()); a = b == 0 ? (object)null : Dec(a) % b; }
                else return a;
            }
        }
        object Unary() { if (Eat("-")) return -Dec(Unary()); Eat("+"); return Primary(); }
        object Primary() {
            Ws();
            if (p >= s.Length) return null;
            char c = s[p];
            if (c == '(') { p++; var v = Or(); Eat(")"); return v; }
            if (c == '[') {
                int e = s.IndexOf(']', p); string name = s.Substring(p + 1, e - p - 1); p = e + 1;
                if (name.StartsWith("Parameters.", StringComparison.OrdinalIgnoreCase) || name.StartsWith("?")) return run?.ValueOf("Parameters." + name.Substring(name.IndexOf('.') + 1).TrimStart('?'), row);
                return run == null ? ReportRun.ColumnOf(row, name) : run.ValueOf(name, row);
            }
            if (c == '?') { p++; int st = p; while (p < s.Length && (char.IsLetterOrDigit(s[p]) || s[p] == '_')) p++; return run?.ValueOf("Parameters." + s.Substring(st, p - st), row); }
            if (c == '\'') {
                var sb = new System.Text.StringBuilder(); p++;
                while (p < s.Length) { if (s[p] == '\'') { if (p + 1 < s.Length && s[p + 1] == '\'') { sb.Append('\''); p += 2; continue; } p++; break; } sb.Append(s[p++]); }
                return sb.ToString();
            }
            if (c == '#') { int e = s.IndexOf('#', p + 1); var d = DateTime.Parse(s.Substring(p + 1, e - p - 1), CultureInfo.InvariantCulture); p = e + 1; return d; }
            if (char.IsDigit(c) || c == '.') {
                int st = p; while (p < s.Length && (char.IsDigit(s[p]) || s[p] == '.')) p++;
                var t = s.Substring(st, p - st); if (p < s.Length && "mMfFdD".IndexOf(s[p]) >= 0) p++;
                return t.Contains(".") ? (object)decimal.Parse(t, CultureInfo.InvariantCulture) : int.Parse(t, CultureInfo.InvariantCulture);
            }
            int s0 = p; while (p < s.Length && (char.IsLetterOrDigit(s[p]) || s[p] == '_')) p++;
            string id = s.Substring(s0, p - s0);
            if (id.Equals("True", StringComparison.OrdinalIgnoreCase)) return true;
            if (id.Equals("False", StringComparison.OrdinalIgnoreCase)) return false;
            if (id.Equals("Null", StringComparison.OrdinalIgnoreCase)) return null;
            var args = new List<object>();
            if (Eat("(")) { if (!Eat(")")) { do args.Add(Or()); while (Eat(",")); Eat(")"); } }
            return Call(id, args);
        }
        static object Call(string f, List<object> a) {
            Func<int, object> A = i => i < a.Count ? Nn(a[i]) : null;
            switch (f.ToLowerInvariant()) {
                case "iif": for (int i = 0; i + 1 < a.Count; i += 2) if (Truth(a[i])) return a[i + 1]; return a.Count % 2 == 1 ? a[a.Count - 1] : null;
                case "isnull": return a.Count == 1 ? A(0) == null : A(0) ?? A(1);
                case "isnullorempty": return A(0) == null || Convert.ToString(A(0)) == "";
                case "today": return DateTime.Today;
                case "now": return DateTime.Now;
                case "tostr": return Convert.ToString(A(0));
                case "len": return Convert.ToString(A(0)).Length;
                case "upper": return Convert.ToString(A(0)).ToUpper();
                case "lower": return Convert.ToString(A(0)).ToLower();
                case "trim": return Convert.ToString(A(0)).Trim();
                case "concat": return string.Concat(a.Select(x => Convert.ToString(Nn(x))));
                case "substring": { var t = Convert.ToString(A(0)); int st = (int)Dec(A(1)); int n = a.Count > 2 ? (int)Dec(A(2)) : t.Length - st; return st >= t.Length ? "" : t.Substring(st, Math.Min(n, t.Length - st)); }
                case "abs": return Math.Abs(Dec(A(0)));
                case "round": return Math.Round(Dec(A(0)), a.Count > 1 ? (int)Dec(A(1)) : 0);
                case "toint": return (int)Dec(A(0));
                case "todecimal": return Dec(A(0));
                case "todouble": return (double)Dec(A(0));
                case "getyear": return Convert.ToDateTime(A(0)).Year;
                case "getmonth": return Convert.ToDateTime(A(0)).Month;
                case "getday": return Convert.ToDateTime(A(0)).Day;
                case "getdate": return Convert.ToDateTime(A(0)).Date;
                case "adddays": return Convert.ToDateTime(A(0)).AddDays((double)Dec(A(1)));
                case "datediffday": return (Convert.ToDateTime(A(1)).Date - Convert.ToDateTime(A(0)).Date).Days;
                case "format": return string.Format(Convert.ToString(A(0)), a.Skip(1).ToArray());
                default: return null;
            }
        }
    }
}
