// Stand-in for the DevExpress report controls and bands (see README.md): what they hold and how each lays itself out.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Printing;
using System.Linq;
using DevExpress.Utils;
using DevExpress.XtraPrinting;

namespace DevExpress.XtraReports {
    public enum ScriptLanguage { CSharp, VisualBasic, JScript }
}

namespace DevExpress.XtraReports.UI {
    public enum XRColumnSortOrder { None = 0, Ascending = 1, Descending = 2 }
    public enum SummaryRunning { None, Group, Report, Page }
    public enum SummaryFunc { Sum, Avg, Count, Min, Max, Median, Var, VarP, StdDev, StdDevP, DCount, RecordNumber, Percentage, Custom }
    public enum PageBreak { None, BeforeBand, AfterBand, BeforeBandExceptFirstEntry, AfterBandExceptLastEntry }
    public enum PrintOnPages { AllPages, NotWithReportHeader, NotWithReportFooter, NotWithReportHeaderAndReportFooter }
    public enum VerticalAnchorStyles { None = 0, Top = 1, Bottom = 2, Both = 3 }
    public enum GroupUnion { None, WholePage, WithFirstDetail }
    public enum MultiColumnMode { None, UseColumnCount, UseColumnWidth }
    public enum ReportUnit { HundredthsOfAnInch, TenthsOfAMillimeter, Pixels }
    public enum FieldType { None, String, DateTime, TimeSpan, Char, Boolean, Byte, Int16, Int32, Float, Double, Decimal, Guid }
    public enum BandKind { TopMargin, ReportHeader, PageHeader, GroupHeader, Detail, GroupFooter, ReportFooter, PageFooter, BottomMargin }

    public delegate void PreviewMouseEventHandler(object sender, PreviewMouseEventArgs e);
    public partial class PreviewMouseEventArgs : EventArgs {
        public PreviewMouseEventArgs(object brick, System.Windows.Forms.MouseButtons button) { Brick = brick; MouseButton = button; }
        public object Brick { get; }
        public System.Windows.Forms.MouseButtons MouseButton { get; }
        public bool Handled { get; set; }
    }
    public delegate void PrintOnPageEventHandler(object sender, PrintOnPageEventArgs e);
    public partial class PrintOnPageEventArgs : EventArgs {
        public PrintOnPageEventArgs(int pageIndex, int pageCount) { PageIndex = pageIndex; PageCount = pageCount; }
        public int PageIndex { get; }
        public int PageCount { get; }
        public bool Cancel { get; set; }
    }

    /// <summary>Which appearance properties a control uses itself rather than taking them from its parent.</summary>
    public partial class StylePriority {
        public bool UseFont { get; set; } = true;
        public bool UseForeColor { get; set; } = true;
        public bool UseBackColor { get; set; } = true;
        public bool UseBorders { get; set; } = true;
        public bool UseBorderColor { get; set; } = true;
        public bool UseBorderWidth { get; set; } = true;
        public bool UseBorderDashStyle { get; set; } = true;
        public bool UsePadding { get; set; } = true;
        public bool UseTextAlignment { get; set; } = true;
    }

    /// <summary>Names of the report's own methods that run on each event (the script handlers).</summary>
    public partial class XRControlScripts {
        public string OnBeforePrint { get; set; } = "";
        public string OnAfterPrint { get; set; } = "";
        public string OnPreviewClick { get; set; } = "";
        public string OnParentChanged { get; set; } = "";
        public string OnPrintOnPage { get; set; } = "";
        public string OnParametersRequestSubmit { get; set; } = "";
        public string OnParametersRequestBeforeShow { get; set; } = "";
        public string OnDataSourceDemanded { get; set; } = "";
    }

    public partial class XRControlCollection : CollectionBase {
        readonly XRControl owner;
        public XRControlCollection(XRControl owner) { this.owner = owner; }
        public XRControl this[int i] => (XRControl)List[i];
        public XRControl this[string name] => List.Cast<XRControl>().FirstOrDefault(c => c.Name == name);
        public int Add(XRControl c) { return List.Add(c); }
        public void AddRange(XRControl[] cs) { foreach (var c in cs) Add(c); }
        public void Remove(XRControl c) { List.Remove(c); }
        public bool Contains(XRControl c) => List.Contains(c);
        public int IndexOf(XRControl c) => List.IndexOf(c);
        protected override void OnInsertComplete(int index, object value) { ((XRControl)value).SetParent(owner); }
        protected override void OnRemoveComplete(int index, object value) { ((XRControl)value).SetParent(null); }
        protected override void OnClear() { foreach (XRControl c in List) c.SetParent(null); }
    }

    /// <summary>Binds a property of a control to a data field (with an optional format string).</summary>
    public partial class XRBinding {
        public XRBinding(string propertyName, object dataSource, string dataMember) : this(propertyName, dataSource, dataMember, "") { }
        public XRBinding(string propertyName, object dataSource, string dataMember, string formatString) {
            PropertyName = propertyName; DataSource = dataSource; DataMember = dataMember ?? ""; FormatString = formatString ?? "";
        }
        public XRBinding(Parameters.Parameter parameter, string propertyName, string formatString) : this(propertyName, parameter, "", formatString) { Parameter = parameter; }
        public string PropertyName { get; set; }
        public object DataSource { get; set; }
        public string DataMember { get; set; }
        public string FormatString { get; set; }
        public Parameters.Parameter Parameter { get; set; }
        public XRControl Control { get; internal set; }
    }
    public partial class XRBindingCollection : CollectionBase {
        readonly XRControl owner;
        public XRBindingCollection(XRControl owner) { this.owner = owner; }
        public XRBinding this[int i] => (XRBinding)List[i];
        public XRBinding this[string propertyName] => List.Cast<XRBinding>().FirstOrDefault(b => b.PropertyName == propertyName);
        public int Add(XRBinding b) {
            var old = this[b.PropertyName]; if (old != null) List.Remove(old);
            b.Control = owner; return List.Add(b);
        }
        public int Add(string propertyName, object dataSource, string dataMember) => Add(new XRBinding(propertyName, dataSource, dataMember));
        public int Add(string propertyName, object dataSource, string dataMember, string formatString) => Add(new XRBinding(propertyName, dataSource, dataMember, formatString));
        public void AddRange(XRBinding[] bs) { foreach (var b in bs) Add(b); }
        public void Remove(XRBinding b) { List.Remove(b); }
    }

    public partial class ExpressionBinding {
        public ExpressionBinding() { }
        public ExpressionBinding(string eventName, string propertyName, string expression) { EventName = eventName; PropertyName = propertyName; Expression = expression; }
        public ExpressionBinding(string propertyName, string expression) : this("BeforePrint", propertyName, expression) { }
        public string EventName { get; set; } = "BeforePrint";
        public string PropertyName { get; set; }
        public string Expression { get; set; }
    }
    public partial class ExpressionBindingCollection : List<ExpressionBinding> { }

    /// <summary>How a control totals its bound field over a group, the report or a page.</summary>
    public partial class XRSummary {
        public XRSummary() { }
        public XRSummary(SummaryRunning running, SummaryFunc func, string formatString) { Running = running; Func = func; FormatString = formatString; }
        public SummaryRunning Running { get; set; } = SummaryRunning.None;
        public SummaryFunc Func { get; set; } = SummaryFunc.Sum;
        public string FormatString { get; set; } = "";
        public bool IgnoreNullValues { get; set; }
        public void Reset() { }
        /// <summary>Applies the summary function to the values.</summary>
        public object Calculate(IList<object> values) {
            var vals = values.Where(v => v != null && !(v is DBNull)).ToList();
            Func<IEnumerable<double>> nums = () => vals.Select(v => { try { return Convert.ToDouble(v); } catch { return 0d; } });
            switch (Func) {
                case SummaryFunc.Count: return vals.Count;
                case SummaryFunc.DCount: return vals.Select(v => v.ToString()).Distinct().Count();
                case SummaryFunc.RecordNumber: return values.Count;
                case SummaryFunc.Avg: return vals.Count == 0 ? 0d : nums().Average();
                case SummaryFunc.Min: return vals.Count == 0 ? null : vals.All(v => v is IConvertible && !(v is string)) ? (object)nums().Min() : vals.Min(v => v.ToString());
                case SummaryFunc.Max: return vals.Count == 0 ? null : vals.All(v => v is IConvertible && !(v is string)) ? (object)nums().Max() : vals.Max(v => v.ToString());
                case SummaryFunc.Median: { var l = nums().OrderBy(x => x).ToList(); return l.Count == 0 ? 0d : l.Count % 2 == 1 ? l[l.Count / 2] : (l[l.Count / 2 - 1] + l[l.Count / 2]) / 2; }
                case SummaryFunc.Var: case SummaryFunc.VarP: case SummaryFunc.StdDev: case SummaryFunc.StdDevP: {
                        var l = nums().ToList(); if (l.Count < 2) return 0d;
                        double m = l.Average(), ss = l.Sum(x => (x - m) * (x - m));
                        double v = Func == SummaryFunc.Var || Func == SummaryFunc.StdDev ? ss / (l.Count - 1) : ss / l.Count;
                        return Func == SummaryFunc.StdDev || Func == SummaryFunc.StdDevP ? Math.Sqrt(v) : v;
                    }
                default:
                    if (vals.Count > 0 && vals.All(v => v is decimal)) return vals.Sum(v => (decimal)v);
                    return nums().Sum();
            }
        }
    }

    public partial class FormattingRule : Component {
        public string Name { get; set; }
        public string Condition { get; set; } = "";
        public string DataMember { get; set; } = "";
        public object DataSource { get; set; }
    }
    public partial class FormattingRuleSheet : List<FormattingRule> { }

    /// <summary>Base of every report element: position, appearance, bindings, events.</summary>
    [DesignerCategory("Code")]
    public partial class XRControl : Component, ISupportInitialize {
        public XRControl() { Controls = new XRControlCollection(this); DataBindings = new XRBindingCollection(this); }
        string text = "";
        Font font; Color? foreColor, backColor, borderColor; BorderSide? borders; float? borderWidth; BorderDashStyle? dashStyle;
        PaddingInfo? padding; TextAlignment? textAlignment;
        public string Name { get; set; } = "";
        public virtual string Text { get => text; set => text = value ?? ""; }
        public object Tag { get; set; }
        public bool Visible { get; set; } = true;
        public XRControlCollection Controls { get; }
        public bool HasChildren => Controls.Count > 0;
        public XRControl Parent { get; private set; }
        internal virtual void SetParent(XRControl p) { Parent = p; }
        public Band Band { get { var c = this; while (c != null && !(c is Band)) c = c.Parent; return (Band)c; } }
        public XtraReportBase Report { get { var c = Parent; while (c != null && !(c is XtraReportBase)) c = c.Parent; return (XtraReportBase)c; } }
        internal XtraReport RootReport { get { XRControl c = this; XtraReport last = this as XtraReport; while (c != null) { if (c is XtraReport r) last = r; c = c.Parent; } return last; } }

        public PointFloat LocationFloat { get; set; } = new PointFloat(0, 0);
        public PointF LocationF { get => new PointF(LocationFloat.X, LocationFloat.Y); set => LocationFloat = new PointFloat(value.X, value.Y); }
        public Point Location { get => Point.Round(LocationF); set => LocationF = value; }
        public virtual SizeF SizeF { get; set; } = new SizeF(100, 23);
        public Size Size { get => System.Drawing.Size.Round(SizeF); set => SizeF = value; }
        public float WidthF { get => SizeF.Width; set => SizeF = new SizeF(value, SizeF.Height); }
        public virtual float HeightF { get => SizeF.Height; set => SizeF = new SizeF(SizeF.Width, value); }
        public float LeftF { get => LocationFloat.X; set => LocationFloat = new PointFloat(value, LocationFloat.Y); }
        public float TopF { get => LocationFloat.Y; set => LocationFloat = new PointFloat(LocationFloat.X, value); }
        public float RightF => LeftF + WidthF;
        public float BottomF => TopF + HeightF;
        public int Width { get => (int)WidthF; set => WidthF = value; }
        public int Height { get => (int)HeightF; set => HeightF = value; }
        public int Left { get => (int)LeftF; set => LeftF = value; }
        public int Top { get => (int)TopF; set => TopF = value; }
        public int Right => (int)RightF;
        public int Bottom => (int)BottomF;
        public RectangleF BoundsF { get => new RectangleF(LocationF, SizeF); set { LocationF = value.Location; SizeF = value.Size; } }
        public Rectangle Bounds { get => Rectangle.Round(BoundsF); set => BoundsF = value; }

        public Font Font { get => font ?? Parent?.Font ?? DefaultFont; set => font = value; }
        static readonly Font DefaultFont = new Font("Times New Roman", 9.75f);
        public Color ForeColor { get => foreColor ?? Parent?.ForeColor ?? Color.Black; set => foreColor = value; }
        public Color BackColor { get => backColor ?? (this is Band ? Color.Transparent : Parent?.BackColor ?? Color.Transparent); set => backColor = value; }
        public Color BorderColor { get => borderColor ?? Parent?.BorderColor ?? Color.Black; set => borderColor = value; }
        public BorderSide Borders { get => borders ?? Parent?.Borders ?? BorderSide.None; set => borders = value; }
        public float BorderWidth { get => borderWidth ?? Parent?.BorderWidth ?? 1f; set => borderWidth = value; }
        public BorderDashStyle BorderDashStyle { get => dashStyle ?? Parent?.BorderDashStyle ?? BorderDashStyle.Solid; set => dashStyle = value; }
        public PaddingInfo Padding { get => padding ?? Parent?.Padding ?? new PaddingInfo(0, 0, 0, 0, 100f); set => padding = value; }
        public TextAlignment TextAlignment { get => textAlignment ?? Parent?.TextAlignment ?? TextAlignment.TopLeft; set => textAlignment = value; }
        public StylePriority StylePriority { get; } = new StylePriority();
        public virtual bool Multiline { get; set; }
        public bool WordWrap { get; set; } = true;
        public virtual bool CanGrow { get; set; } = true;
        public bool CanShrink { get; set; }
        public bool KeepTogether { get; set; }
        public float Angle { get; set; }
        public VerticalAnchorStyles AnchorVertical { get; set; }
        public float Dpi { get; set; } = 100f;
        public virtual XRControlScripts Scripts { get; } = new XRControlScripts();
        public XRBindingCollection DataBindings { get; }
        public ExpressionBindingCollection ExpressionBindings { get; } = new ExpressionBindingCollection();
        public XRSummary Summary { get; set; } = new XRSummary();

        public event PrintEventHandler BeforePrint;
        public event EventHandler AfterPrint;
        public event PrintOnPageEventHandler PrintOnPage;
        public event PreviewMouseEventHandler PreviewClick;
        public event PreviewMouseEventHandler PreviewDoubleClick;

        /// <summary>Raises the event, then runs the report method that the script slot names (unless that method already handled it).</summary>
        protected void RaiseScript(Delegate handler, string method, object e) {
            handler?.DynamicInvoke(this, e);
            if (string.IsNullOrEmpty(method)) return;
            var rep = (object)RootReport ?? this;
            if (handler != null && handler.GetInvocationList().Any(d => d.Target == rep && string.Equals(d.Method.Name, method, StringComparison.OrdinalIgnoreCase))) return;
            var m = rep.GetType().GetMethods(System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.Public | System.Reflection.BindingFlags.NonPublic)
                .FirstOrDefault(x => string.Equals(x.Name, method, StringComparison.OrdinalIgnoreCase) && x.GetParameters().Length == 2 && x.GetParameters()[1].ParameterType.IsInstanceOfType(e));
            if (m != null) m.Invoke(rep, new object[] { this, e });
        }
        protected internal virtual void OnBeforePrint(PrintEventArgs e) { RaiseScript(BeforePrint, Scripts.OnBeforePrint, e); }
        protected internal virtual void OnAfterPrint(EventArgs e) { RaiseScript(AfterPrint, Scripts.OnAfterPrint, e); }
        protected internal virtual void OnPrintOnPage(PrintOnPageEventArgs e) { RaiseScript(PrintOnPage, Scripts.OnPrintOnPage, e); }
        protected internal virtual void OnPreviewClick(PreviewMouseEventArgs e) { RaiseScript(PreviewClick, Scripts.OnPreviewClick, e); }
        protected internal virtual void OnPreviewDoubleClick(PreviewMouseEventArgs e) { RaiseScript(PreviewDoubleClick, null, e); }
        internal bool HasPrintOnPage => PrintOnPage != null || !string.IsNullOrEmpty(Scripts.OnPrintOnPage);
        internal bool HasPreviewHandlers => PreviewClick != null || PreviewDoubleClick != null || !string.IsNullOrEmpty(Scripts.OnPreviewClick);

        public IEnumerable<XRControl> AllControls() { foreach (XRControl c in Controls) { yield return c; foreach (var d in c.AllControls()) yield return d; } }
        public void BeginInit() { }
        public void EndInit() { }

        /// <summary>The control's printed text: its text, or the value of its Text binding.</summary>
        internal virtual string PrintText(ReportRun run) => Text;

        /// <summary>Lays the control out at (x, y) (in report units of the page) and returns how much taller it grew.</summary>
        internal virtual float Render(ReportRun run, List<PageItem> items, float x, float y) {
            var b = new RectangleF(x + LeftF, y + TopF, WidthF, HeightF);
            var it = run.Item(this, b);
            items.Add(it);
            float grow = 0;
            string t = PrintText(run);
            if (t != null) {
                var pad = Padding; float s = run.K * 100f / (pad.Dpi == 0 ? 100f : pad.Dpi);
                var inner = new RectangleF(b.Left + pad.Left * s, b.Top + pad.Top * s, b.Width - (pad.Left + pad.Right) * s, b.Height - (pad.Top + pad.Bottom) * s);
                bool wrap = WordWrap || Multiline;
                if (CanGrow || CanShrink) {
                    float h = PageRenderer.TextHeight(t, Font, inner.Width, wrap, run.K) + (pad.Top + pad.Bottom) * s;
                    if ((CanGrow && h > b.Height + 0.5f) || (CanShrink && h < b.Height)) { grow = h - b.Height; b.Height = h; it.Bounds = b; inner.Height = b.Height - (pad.Top + pad.Bottom) * s; }
                }
                PageRenderer.LayoutText(it, t, inner, TextAlignment, wrap, run.K);
            }
            foreach (XRControl c in Controls) if (run.Prepare(c)) { float g = c.Render(run, items, b.Left, b.Top); if (g > 0 && c.BottomF + g > HeightF) { grow = Math.Max(grow, c.BottomF + g - HeightF); } run.After(c); }
            if (grow > 0 && it.Lines.Count == 0) { b.Height = HeightF + grow; it.Bounds = b; }
            return grow;
        }
    }

    public partial class XRLabel : XRControl {
        public XRLabel() { CanGrow = true; }
        public string TextFormatString { get; set; } = "";
        internal override string PrintText(ReportRun run) => Text;
    }

    public partial class XRTableCell : XRLabel {
        public double Weight { get; set; } = 1;
        public XRTableRow Row => Parent as XRTableRow;
    }

    public partial class XRTableCellCollection : CollectionBase {
        readonly XRTableRow owner;
        public XRTableCellCollection(XRTableRow owner) { this.owner = owner; }
        public XRTableCell this[int i] => (XRTableCell)owner.Controls[i];
        public new int Count => owner.Controls.Count;
        public int Add(XRTableCell c) => owner.Controls.Add(c);
        public void AddRange(XRTableCell[] cs) { foreach (var c in cs) Add(c); }
        public void Remove(XRTableCell c) { owner.Controls.Remove(c); }
        public int IndexOf(XRTableCell c) => owner.Controls.IndexOf(c);
        public void Insert(int index, XRTableCell c) { ((IList)owner.Controls).Insert(index, c); }
        public new IEnumerator GetEnumerator() => owner.Controls.GetEnumerator();
    }
    public partial class XRTableRow : XRControl {
        public XRTableRow() { Cells = new XRTableCellCollection(this); }
        public XRTableCellCollection Cells { get; }
        public double Weight { get; set; } = 1;
        public XRTable Table => Parent as XRTable;
        public int Index => Table == null ? -1 : Table.Controls.IndexOf(this);
    }
    public partial class XRTableRowCollection : CollectionBase {
        readonly XRTable owner;
        public XRTableRowCollection(XRTable owner) { this.owner = owner; }
        public XRTableRow this[int i] => (XRTableRow)owner.Controls[i];
        public new int Count => owner.Controls.Count;
        public int Add(XRTableRow r) => owner.Controls.Add(r);
        public void AddRange(XRTableRow[] rs) { foreach (var r in rs) Add(r); }
        public void Remove(XRTableRow r) { owner.Controls.Remove(r); }
        public new IEnumerator GetEnumerator() => owner.Controls.GetEnumerator();
        public XRTableRow FirstRow => Count > 0 ? this[0] : null;
        public XRTableRow LastRow => Count > 0 ? this[Count - 1] : null;
    }
    /// <summary>A table: rows share its height by their weights, cells share a row's width by theirs.</summary>
    public partial class XRTable : XRControl, ISupportInitialize {
        public XRTable() { Rows = new XRTableRowCollection(this); }
        public XRTableRowCollection Rows { get; }
        public void BeginInit() { }
        public void EndInit() { }
        internal override float Render(ReportRun run, List<PageItem> items, float x, float y) {
            var rows = Controls.Cast<XRControl>().OfType<XRTableRow>().ToList();
            double tw = rows.Sum(r => r.Weight); if (tw <= 0) tw = 1;
            float top = y + TopF, grow = 0;
            foreach (var row in rows) {
                float rh = (float)(HeightF * row.Weight / tw);
                if (!run.Prepare(row)) continue;
                var cells = row.Controls.Cast<XRControl>().OfType<XRTableCell>().ToList();
                double cw = cells.Sum(c => c.Weight); if (cw <= 0) cw = 1;
                float left = x + LeftF, rowGrow = 0; var cellItems = new List<PageItem>();
                foreach (var cell in cells) {
                    float w = (float)(WidthF * cell.Weight / cw);
                    cell.LocationFloat = new PointFloat(0, 0); cell.SizeF = new SizeF(w, rh);
                    if (run.Prepare(cell)) {
                        var own = new List<PageItem>();
                        float g = cell.Render(run, own, left, top);
                        rowGrow = Math.Max(rowGrow, g); cellItems.AddRange(own); run.After(cell);
                    }
                    left += w;
                }
                if (rowGrow > 0) foreach (var it in cellItems.Where(i => i.Source is XRTableCell && i.Bounds.Top == top)) it.Bounds = new RectangleF(it.Bounds.X, it.Bounds.Y, it.Bounds.Width, rh + rowGrow);
                items.AddRange(cellItems);
                run.After(row);
                top += rh + rowGrow; grow += rowGrow;
            }
            return grow;
        }
    }

    public partial class XRPageInfo : XRLabel {
        public PageInfo PageInfo { get; set; } = PageInfo.NumberOfTotal;
        public string Format { get; set; } = "";
        public int StartPageNumber { get; set; } = 1;
        public bool RunningBand { get; set; }
        /// <summary>The text for page i of n (numbers, totals, the date or the user).</summary>
        public string PageText(int page, int count) {
            string f = !string.IsNullOrEmpty(TextFormatString) ? TextFormatString : Format;
            int n = page + StartPageNumber - 1;
            switch (PageInfo) {
                case PageInfo.Number: return string.IsNullOrEmpty(f) ? n.ToString() : string.Format(f, n, count);
                case PageInfo.NumberOfTotal: case PageInfo.Total: return string.IsNullOrEmpty(f) ? (PageInfo == PageInfo.Total ? count.ToString() : n + " / " + count) : string.Format(f, n, count);
                case PageInfo.RomanLowNumber: return string.IsNullOrEmpty(f) ? Roman(n).ToLower() : string.Format(f, Roman(n).ToLower());
                case PageInfo.RomanHiNumber: return string.IsNullOrEmpty(f) ? Roman(n) : string.Format(f, Roman(n));
                case PageInfo.DateTime: return string.IsNullOrEmpty(f) ? DateTime.Now.ToString() : string.Format(f, DateTime.Now);
                case PageInfo.UserName: return string.IsNullOrEmpty(f) ? Environment.UserName : string.Format(f, Environment.UserName);
                default: return Text;
            }
        }
        static string Roman(int n) {
            var v = new[] { 1000, 900, 500, 400, 100, 90, 50, 40, 10, 9, 5, 4, 1 }; var s = new[] { "M", "CM", "D", "CD", "C", "XC", "L", "XL", "X", "IX", "V", "IV", "I" };
            var r = ""; for (int i = 0; i < v.Length; i++) while (n >= v[i]) { r += s[i]; n -= v[i]; }
            return r;
        }
        internal override float Render(ReportRun run, List<PageItem> items, float x, float y) {
            var it = run.Item(this, new RectangleF(x + LeftF, y + TopF, WidthF, HeightF));
            float k = run.K; var pad = Padding; float s = k * 100f / (pad.Dpi == 0 ? 100f : pad.Dpi);
            var inner = new RectangleF(it.Bounds.Left + pad.Left * s, it.Bounds.Top + pad.Top * s, it.Bounds.Width - (pad.Left + pad.Right) * s, it.Bounds.Height - (pad.Top + pad.Bottom) * s);
            var align = TextAlignment;
            it.PageText = (p, n) => { string t = PageText(p, n); PageRenderer.LayoutText(it, t, inner, align, false, k); return t; };
            PageRenderer.LayoutText(it, PageText(1, 1), inner, align, false, k);
            items.Add(it);
            return 0;
        }
    }

    public partial class XRPictureBox : XRControl {
        public Image Image { get; set; }
        public ImageSizeMode Sizing { get; set; } = ImageSizeMode.Normal;
        internal override string PrintText(ReportRun run) => null;
        internal override float Render(ReportRun run, List<PageItem> items, float x, float y) {
            var img = Image;
            var b = new RectangleF(x + LeftF, y + TopF, WidthF, HeightF);
            if (img != null && Sizing == ImageSizeMode.AutoSize) b.Size = new SizeF(img.Width * 100f / img.HorizontalResolution, img.Height * 100f / img.VerticalResolution);
            var it = run.Item(this, b); it.Image = img; it.Sizing = Sizing; items.Add(it);
            return 0;
        }
    }

    public partial class XRLine : XRControl {
        public System.Drawing.Drawing2D.DashStyle LineStyle { get; set; } = System.Drawing.Drawing2D.DashStyle.Solid;
        public int LineWidth { get; set; } = 1;
        internal override string PrintText(ReportRun run) => null;
        internal override float Render(ReportRun run, List<PageItem> items, float x, float y) {
            var b = new RectangleF(x + LeftF, y + TopF, WidthF, HeightF);
            var it = new PageItem { IsLine = true, Source = this, ForeColor = ForeColor, LineWidth = LineWidth, Bounds = b };
            it.LineStart = new PointF(b.Left, b.Top + b.Height / 2); it.LineEnd = new PointF(b.Right, b.Top + b.Height / 2);
            items.Add(it);
            return 0;
        }
    }

    public partial class XRPanel : XRControl {
        internal override string PrintText(ReportRun run) => null;
    }
    public partial class XRPageBreak : XRControl {
        internal override string PrintText(ReportRun run) => null;
        internal override float Render(ReportRun run, List<PageItem> items, float x, float y) { run.BreakAfterBand = true; return 0; }
    }
    public partial class XRCheckBox : XRControl {
        public bool Checked { get; set; }
        internal override string PrintText(ReportRun run) => (Checked ? "[X] " : "[  ] ") + Text;
    }

    /// <summary>Rich text: printed as its plain text.</summary>
    public partial class XRRichText : XRLabel {
        string rtf = "";
        public string Rtf { get => rtf; set { rtf = value ?? ""; base.Text = PlainText(rtf); } }
        public string SerializableRtfString { get => Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(rtf)); set { try { Rtf = System.Text.Encoding.UTF8.GetString(Convert.FromBase64String(value)); } catch (FormatException) { Rtf = value; } } }
        static string PlainText(string rtf) {
            if (!rtf.TrimStart().StartsWith("{\\rtf")) return rtf;
            using (var box = new System.Windows.Forms.RichTextBox()) { try { box.Rtf = rtf; return box.Text; } catch { return rtf; } }
        }
    }

    /// <summary>Runs its own report for the current row of the parent report and places that report's bands here.</summary>
    public partial class XRSubreport : XRControl {
        public XtraReport ReportSource { get; set; }
        public int Id { get; set; }
        internal override string PrintText(ReportRun run) => null;
        internal override float Render(ReportRun run, List<PageItem> items, float x, float y) {
            if (ReportSource == null) return 0;
            float h = ReportSource.RenderInto(items, x + LeftF, y + TopF);
            return Math.Max(0, h - HeightF);
        }
    }

    // ---------------- bands ----------------
    public partial class Band : XRControl {
        public virtual BandKind BandKind => BandKind.Detail;
        public PageBreak PageBreak { get; set; } = PageBreak.None;
        public override float HeightF { get; set; } = 100f;
        public override SizeF SizeF { get => new SizeF(0, HeightF); set => HeightF = value.Height; }
        public virtual int Level { get; set; }
        /// <summary>Lays the band's controls out with their top at y; returns the band's printed height.</summary>
        internal float RenderBand(ReportRun run, List<PageItem> items, float x, float y) {
            var ctrls = Controls.Cast<XRControl>().OrderBy(c => c.TopF).ToList();
            var done = new List<Tuple<XRControl, float>>(); float bottom = HeightF;
            foreach (var c in ctrls) {
                if (!run.Prepare(c)) continue;
                // controls below a grown control move down by its growth
                float shift = done.Where(d => d.Item2 > 0 && d.Item1.BottomF <= c.TopF + 0.5f).Select(d => d.Item2).DefaultIfEmpty(0).Max();
                var own = new List<PageItem>();
                float g = c.Render(run, own, x, y + shift);
                items.AddRange(own); done.Add(Tuple.Create(c, g + shift));
                bottom = Math.Max(bottom, c.BottomF + g + shift);
                run.After(c);
            }
            return bottom;
        }
        internal override float Render(ReportRun run, List<PageItem> items, float x, float y) => RenderBand(run, items, x, y) - HeightF;
    }
    public partial class TopMarginBand : Band { public override BandKind BandKind => BandKind.TopMargin; }
    public partial class BottomMarginBand : Band { public override BandKind BandKind => BandKind.BottomMargin; }
    public partial class ReportHeaderBand : Band { public override BandKind BandKind => BandKind.ReportHeader; }
    public partial class ReportFooterBand : Band { public override BandKind BandKind => BandKind.ReportFooter; }
    public partial class PageBand : Band { public PrintOnPages PrintOn { get; set; } = PrintOnPages.AllPages; }
    public partial class PageHeaderBand : PageBand { public override BandKind BandKind => BandKind.PageHeader; }
    public partial class PageFooterBand : PageBand { public override BandKind BandKind => BandKind.PageFooter; }
    public partial class GroupField {
        public GroupField() { }
        public GroupField(string fieldName) { FieldName = fieldName; }
        public GroupField(string fieldName, XRColumnSortOrder sortOrder) { FieldName = fieldName; SortOrder = sortOrder; }
        public string FieldName { get; set; } = "";
        public XRColumnSortOrder SortOrder { get; set; } = XRColumnSortOrder.Ascending;
    }
    public partial class GroupFieldCollection : CollectionBase {
        public GroupField this[int i] => (GroupField)List[i];
        public int Add(GroupField f) => List.Add(f);
        public void AddRange(GroupField[] fs) { foreach (var f in fs) Add(f); }
        public void Remove(GroupField f) { List.Remove(f); }
        public void Insert(int i, GroupField f) { List.Insert(i, f); }
    }
    public partial class GroupBand : Band { public bool RepeatEveryPage { get; set; } }
    public partial class GroupHeaderBand : GroupBand {
        public override BandKind BandKind => BandKind.GroupHeader;
        public GroupFieldCollection GroupFields { get; } = new GroupFieldCollection();
        public GroupUnion GroupUnion { get; set; }
    }
    public partial class GroupFooterBand : GroupBand {
        public override BandKind BandKind => BandKind.GroupFooter;
    }
    public partial class MultiColumn {
        public MultiColumnMode Mode { get; set; } = MultiColumnMode.None;
        public int ColumnCount { get; set; } = 1;
        public float ColumnWidth { get; set; }
        public float ColumnSpacing { get; set; }
        public ColumnLayout Layout { get; set; } = ColumnLayout.DownThenAcross;
    }
    public partial class DetailBand : Band {
        public override BandKind BandKind => BandKind.Detail;
        public GroupFieldCollection SortFields { get; } = new GroupFieldCollection();
        public MultiColumn MultiColumn { get; } = new MultiColumn();
    }

    public partial class BandCollection : CollectionBase {
        readonly XtraReportBase owner;
        public BandCollection(XtraReportBase owner) { this.owner = owner; }
        public Band this[int i] => (Band)List[i];
        public Band this[BandKind kind] => List.Cast<Band>().FirstOrDefault(b => b.BandKind == kind);
        public Band this[string name] => List.Cast<Band>().FirstOrDefault(b => b.Name == name);
        public int Add(Band b) => List.Add(b);
        public void AddRange(Band[] bs) { foreach (var b in bs) Add(b); }
        public void Remove(Band b) { List.Remove(b); }
        public bool Contains(Band b) => List.Contains(b);
        public Band GetBandByType(Type t) => List.Cast<Band>().FirstOrDefault(b => t.IsInstanceOfType(b));
        protected override void OnInsertComplete(int index, object value) { ((Band)value).SetParentBand(owner); }
        protected override void OnRemoveComplete(int index, object value) { ((Band)value).SetParentBand(null); }
        protected override void OnClear() { foreach (Band b in List) b.SetParentBand(null); }
    }
    public partial class Band { internal void SetParentBand(XRControl p) { SetParent(p); } }
}
