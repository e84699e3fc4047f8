// Stand-in for the DevExpress print preview control (see README.md): shows a printing system's pages, its parameters panel, preview clicks.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraReports.Parameters;
using DevExpress.XtraReports.UI;

namespace DevExpress.XtraPrinting.Control {
    [DesignerCategory("Code")]
    public partial class PrintControl : UserControl, IPrintControl {
        readonly PageView pages;
        readonly Panel parameters = new Panel { Dock = DockStyle.Left, Width = 250, Visible = false, AutoScroll = true };
        PrintingSystemBase ps;
        public PrintControl() { pages = new PageView(this) { Dock = DockStyle.Fill }; Controls.Add(pages); Controls.Add(parameters); }
        public bool IsMetric { get; set; }
        public Font TooltipFont { get; set; }
        public float Zoom { get => zoom; set { zoom = Math.Max(0.1f, Math.Min(5f, value)); ShowPages(); } }
        float zoom = 1f;
        public int SelectedPageIndex { get; set; }
        PrintingSystemBase IPrintControl.PrintingSystem => ps;
        public PrintingSystemBase PrintingSystem {
            get => ps;
            set {
                if (ps != null) { ps.DocumentChanged -= OnDocumentChanged; ps.ShowParameters = null; }
                ps = value;
                if (ps != null) { ps.DocumentChanged += OnDocumentChanged; ps.Control = this; ps.ShowParameters = show => { parameters.Visible = show && parameters.Controls.Count > 0; }; }
                parameters.Controls.Clear(); parameters.Visible = false;
                ShowPages();
            }
        }
        void OnDocumentChanged(object sender, EventArgs e) { if (InvokeRequired) BeginInvoke((Action)ShowPages); else ShowPages(); }

        /// <summary>Shows the report's parameter editors; Submit builds the report's pages.</summary>
        internal void RequestParameters(XtraReport report) {
            var infos = report.BeginParametersRequest();
            parameters.Controls.Clear();
            var panel = new ParametersPanel(infos) { Dock = DockStyle.Fill };
            panel.Submitted += (s, e) => report.SubmitParameters(infos);
            parameters.Controls.Add(panel); parameters.Visible = true;
            ShowPages();
        }

        /// <summary>Raised when the pages shown change (a new document, zoom or page).</summary>
        public event EventHandler DocumentShown;
        const int Gap = 10;
        float Px => 0.96f * zoom;
        /// <summary>Top of each page in the view, in pixels.</summary>
        List<int> Tops() {
            var tops = new List<int>(); int y = Gap;
            if (ps != null) foreach (var p in ps.Pages) { tops.Add(y); y += (int)(p.Size.Height * Px) + Gap; }
            tops.Add(y);
            return tops;
        }
        void ShowPages() {
            var tops = Tops();
            int w = ps == null || ps.Pages.Count == 0 ? 0 : (int)(ps.Pages.Max(p => p.Size.Width) * Px) + 2 * Gap;
            pages.AutoScrollMinSize = new Size(w, tops[tops.Count - 1]);
            pages.Invalidate();
            DocumentShown?.Invoke(this, EventArgs.Empty);
        }
        /// <summary>Paints the pages that are in view.</summary>
        void PaintPages(PaintEventArgs e) {
            if (ps == null) return;
            var tops = Tops(); var scroll = pages.AutoScrollPosition;
            for (int i = 0; i < ps.Pages.Count; i++) {
                var p = ps.Pages[i];
                var r = new Rectangle(Gap + scroll.X, tops[i] + scroll.Y, (int)(p.Size.Width * Px), (int)(p.Size.Height * Px));
                if (!r.IntersectsWith(e.ClipRectangle)) continue;
                e.Graphics.FillRectangle(Brushes.White, r); e.Graphics.DrawRectangle(Pens.Black, r);
                var st = e.Graphics.Save();
                e.Graphics.SetClip(r); e.Graphics.TranslateTransform(r.X, r.Y); e.Graphics.ScaleTransform(Px, Px);
                e.Graphics.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAlias;
                PageRenderer.Draw(e.Graphics, p, ps.Graph.PageBackColor, ps.Watermark);
                e.Graphics.Restore(st);
            }
        }
        void PreviewMouse(MouseEventArgs e, bool dbl) {
            if (ps == null) return;
            var tops = Tops(); var scroll = pages.AutoScrollPosition;
            int y = e.Y - scroll.Y, i = tops.FindLastIndex(t => t <= y);
            if (i < 0 || i >= ps.Pages.Count) return;
            SelectedPageIndex = i;
            var pt = new PointF((e.X - scroll.X - Gap) / Px, (y - tops[i]) / Px);
            var hit = ps.Pages[i].Items.LastOrDefault(it => it.Source is XRControl c && c.HasPreviewHandlers && it.Bounds.Contains(pt));
            if (hit == null) return;
            var ctl = (XRControl)hit.Source;
            var args = new PreviewMouseEventArgs(hit, e.Button);
            if (dbl) ctl.OnPreviewDoubleClick(args); else ctl.OnPreviewClick(args);
        }
        [DesignerCategory("Code")]
        sealed class PageView : Panel {
            readonly PrintControl owner;
            public PageView(PrintControl owner) { this.owner = owner; AutoScroll = true; BackColor = SystemColors.AppWorkspace; DoubleBuffered = true; ResizeRedraw = true; }
            protected override void OnPaint(PaintEventArgs e) { base.OnPaint(e); owner.PaintPages(e); }
            protected override void OnScroll(ScrollEventArgs se) { base.OnScroll(se); Invalidate(); }
            protected override void OnMouseClick(MouseEventArgs e) { base.OnMouseClick(e); owner.PreviewMouse(e, false); }
            protected override void OnMouseDoubleClick(MouseEventArgs e) { base.OnMouseDoubleClick(e); owner.PreviewMouse(e, true); }
        }

        public void ExecCommand(PrintingSystemCommand command) { ExecCommand(command, new object[0]); }
        /// <summary>View commands act here; the others go to the printing system.</summary>
        public void ExecCommand(PrintingSystemCommand command, object[] args) {
            switch (command) {
                case PrintingSystemCommand.ZoomIn: Zoom = zoom * 1.25f; return;
                case PrintingSystemCommand.ZoomOut: Zoom = zoom / 1.25f; return;
                case PrintingSystemCommand.Zoom: if (args != null && args.Length > 0) Zoom = Convert.ToSingle(args[0]); return;
                case PrintingSystemCommand.FirstPage: ScrollTo(0); return;
                case PrintingSystemCommand.LastPage: ScrollTo(int.MaxValue); return;
                case PrintingSystemCommand.NextPage: ScrollTo(SelectedPageIndex + 1); return;
                case PrintingSystemCommand.PreviousPage: ScrollTo(SelectedPageIndex - 1); return;
                case PrintingSystemCommand.ClosePreview: FindForm()?.Close(); return;
            }
            ps?.ExecCommand(command, args);
        }
        void ScrollTo(int i) {
            if (ps == null || ps.Pages.Count == 0) return;
            SelectedPageIndex = Math.Max(0, Math.Min(ps.Pages.Count - 1, i));
            pages.AutoScrollPosition = new Point(0, Tops()[SelectedPageIndex]);
            pages.Invalidate();
            DocumentShown?.Invoke(this, EventArgs.Empty);
        }
    }
}
