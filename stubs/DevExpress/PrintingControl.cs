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
        readonly Panel pages = new Panel { Dock = DockStyle.Fill, AutoScroll = true, BackColor = SystemColors.AppWorkspace };
        readonly Panel parameters = new Panel { Dock = DockStyle.Left, Width = 250, Visible = false, AutoScroll = true };
        PrintingSystemBase ps;
        public PrintControl() { Controls.Add(pages); Controls.Add(parameters); }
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
        void ShowPages() {
            foreach (System.Windows.Forms.Control c in pages.Controls.Cast<System.Windows.Forms.Control>().ToList()) { c.Dispose(); }
            pages.Controls.Clear();
            if (ps == null) return;
            int y = 10;
            foreach (var p in ps.Pages.ToList()) {
                var pb = new PictureBox { Image = PageRenderer.ToBitmap(p, zoom, ps.Graph.PageBackColor), SizeMode = PictureBoxSizeMode.AutoSize, Left = 10, Top = y, Tag = p, BorderStyle = BorderStyle.FixedSingle };
                pb.MouseClick += (s, e) => PreviewMouse(p, e, false);
                pb.MouseDoubleClick += (s, e) => PreviewMouse(p, e, true);
                pages.Controls.Add(pb);
                y += pb.Height + 10;
            }
            DocumentShown?.Invoke(this, EventArgs.Empty);
        }
        void PreviewMouse(Page p, MouseEventArgs e, bool dbl) {
            var pt = new PointF(e.X / (0.96f * zoom), e.Y / (0.96f * zoom));
            var hit = p.Items.LastOrDefault(i => i.Source is XRControl c && c.HasPreviewHandlers && i.Bounds.Contains(pt));
            if (hit == null) return;
            var ctl = (XRControl)hit.Source;
            var args = new PreviewMouseEventArgs(hit, e.Button);
            if (dbl) ctl.OnPreviewDoubleClick(args); else ctl.OnPreviewClick(args);
        }

        public void ExecCommand(PrintingSystemCommand command) { ExecCommand(command, new object[0]); }
        /// <summary>View commands act here; the others go to the printing system.</summary>
        public void ExecCommand(PrintingSystemCommand command, object[] args) {
            switch (command) {
                case PrintingSystemCommand.ZoomIn: Zoom = zoom * 1.25f; return;
                case PrintingSystemCommand.ZoomOut: Zoom = zoom / 1.25f; return;
                case PrintingSystemCommand.Zoom: if (args != null && args.Length > 0) Zoom = Convert.ToSingle(args[0]); return;
                case PrintingSystemCommand.FirstPage: ScrollTo(0); return;
                case PrintingSystemCommand.LastPage: ScrollTo(pages.Controls.Count - 1); return;
                case PrintingSystemCommand.NextPage: ScrollTo(SelectedPageIndex + 1); return;
                case PrintingSystemCommand.PreviousPage: ScrollTo(SelectedPageIndex - 1); return;
                case PrintingSystemCommand.ClosePreview: FindForm()?.Close(); return;
            }
            ps?.ExecCommand(command, args);
        }
        void ScrollTo(int i) {
            if (pages.Controls.Count == 0) return;
            SelectedPageIndex = Math.Max(0, Math.Min(pages.Controls.Count - 1, i));
            pages.ScrollControlIntoView(pages.Controls[SelectedPageIndex]);
            DocumentShown?.Invoke(this, EventArgs.Empty);
        }
    }
}
