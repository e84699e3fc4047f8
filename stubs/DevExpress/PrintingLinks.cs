// Stand-in for the DevExpress printing links (see README.md): pages made from a component's text, printed, previewed and exported.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Printing;
using System.Linq;

namespace DevExpress.XtraPrinting {
    public partial class LinkBase : Component {
        public LinkBase() : this(new PrintingSystem()) { }
        public LinkBase(PrintingSystemBase ps) { PrintingSystemBase = ps; ps.Rebuild = () => { if (ps.Pages.Count > 0) CreateDocument(); }; }
        public PrintingSystemBase PrintingSystemBase { get; }
        public PrintingSystemBase PrintingSystem => PrintingSystemBase;
        public bool Landscape { get => PrintingSystemBase.PageSettings.Landscape; set => PrintingSystemBase.PageSettings.SetQuiet(value, PaperKind); }
        public PaperKind PaperKind { get => PrintingSystemBase.PageSettings.PaperKind; set => PrintingSystemBase.PageSettings.SetQuiet(Landscape, value); }
        public Margins Margins { get; set; } = new Margins(100, 100, 100, 100);
        public Font Font { get; set; } = new Font("Arial", 10f);
        /// <summary>The text the link prints.</summary>
        protected virtual string GetText() => "";
        /// <summary>Lays the text out in word-wrapped lines over as many pages as it needs.</summary>
        public virtual void CreateDocument() {
            var ps = PrintingSystemBase; ps.Pages.Clear();
            var size = ps.PageSettings.PaperSize; float lh = PageRenderer.Measure("Ag", Font).Height;
            float width = size.Width - Margins.Left - Margins.Right;
            Page page = null; float y = 0;
            foreach (var para in (GetText() ?? "").Replace("\r\n", "\n").Split('\n')) {
                var it = new PageItem { Font = Font };
                PageRenderer.LayoutText(it, para, new RectangleF(0, 0, width, 0), TextAlignment.TopLeft, true);
                foreach (var l in it.Lines) {
                    if (page == null || y + lh > size.Height - Margins.Bottom) { page = new Page(size); ps.Pages.Add(page); y = Margins.Top; }
                    var li = new PageItem { Font = Font, Text = l.Item1, Bounds = new RectangleF(Margins.Left, y, width, lh) };
                    li.Lines.Add(Tuple.Create(l.Item1, new PointF(Margins.Left + l.Item2.X, y)));
                    page.Items.Add(li); y += lh;
                }
            }
            if (ps.Pages.Count == 0) ps.Pages.Add(new Page(size));
            ps.OnDocumentChanged();
        }
        void Ensure() { if (PrintingSystemBase.Pages.Count == 0) CreateDocument(); }
        public void Print(string printerName) { Ensure(); PrintingSystemBase.Print(printerName); }
        public void Print() { Ensure(); PrintingSystemBase.Print(); }
        public System.Windows.Forms.DialogResult PrintDlg() { Ensure(); return PrintingSystemBase.PrintDialog(); }
        public void ShowPreview() { Ensure(); PrintingSystemBase.ShowPreviewDialog(null, false); }
        public void ShowPreviewDialog() { Ensure(); PrintingSystemBase.ShowPreviewDialog(null, true); }
        public void ExportToPdf(string path) { Ensure(); PrintingSystemBase.ExportToPdf(path); }
        public void ExportToRtf(string path) { Ensure(); PrintingSystemBase.ExportToRtf(path); }
        public void ExportToText(string path) { Ensure(); PrintingSystemBase.ExportToText(path); }
    }

    /// <summary>Prints a component: its text (a rich text editor's plain text, or a control's Text).</summary>
    public partial class PrintableComponentLink : LinkBase {
        public PrintableComponentLink() { }
        public PrintableComponentLink(PrintingSystemBase ps) : base(ps) { }
        public object Component { get; set; }
        protected override string GetText() {
            if (Component == null) return "";
            var t = Component.GetType();
            var doc = t.GetProperty("Document")?.GetValue(Component);
            var dt = doc?.GetType().GetProperty("Text")?.GetValue(doc) as string;
            if (dt != null) return dt;
            return t.GetProperty("Text")?.GetValue(Component) as string ?? Component.ToString();
        }
    }
}
