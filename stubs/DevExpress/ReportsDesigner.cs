// Stand-in for the DevExpress report designer (see README.md): a plain window listing a report's bands and controls that can open and save its layout.
using System;
using System.ComponentModel;
using System.Windows.Forms;
using DevExpress.XtraReports.UI;

namespace DevExpress.XtraReports.UserDesigner {
    [DesignerCategory("Code")]
    public partial class XRDesignForm : Form {
        readonly TreeView tree = new TreeView { Dock = DockStyle.Fill };
        readonly PropertyGrid grid = new PropertyGrid { Dock = DockStyle.Right, Width = 300 };
        public XRDesignForm() {
            Text = "Report Designer"; Width = 900; Height = 650;
            var bar = new ToolStrip();
            bar.Items.Add("Open...", null, (s, e) => { using (var d = new OpenFileDialog { Filter = "Report layout|*.repx|All files|*.*" }) if (d.ShowDialog(this) == DialogResult.OK) { var r = new XtraReport(); r.LoadLayout(d.FileName); OpenReport(r); FileName = d.FileName; } });
            bar.Items.Add("Save", null, (s, e) => SaveReport());
            bar.Items.Add("Save As...", null, (s, e) => SaveReportAs());
            bar.Items.Add("Preview", null, (s, e) => Report?.ShowPreviewDialog());
            tree.AfterSelect += (s, e) => grid.SelectedObject = e.Node.Tag;
            Controls.Add(tree); Controls.Add(grid); Controls.Add(bar);
        }
        public XtraReport Report { get; private set; }
        public string FileName { get; set; } = "";
        public XRDesignPanel DesignPanel { get; } = new XRDesignPanel();
        public void OpenReport(XtraReport report) { Report = report; DesignPanel.Report = report; Fill(); }
        public void OpenReport(string fileName) { var r = new XtraReport(); r.LoadLayout(fileName); FileName = fileName; OpenReport(r); }
        void Fill() {
            tree.Nodes.Clear();
            if (Report == null) return;
            var root = tree.Nodes.Add(string.IsNullOrEmpty(Report.Name) ? "Report" : Report.Name); root.Tag = Report;
            foreach (Band b in Report.Bands) Add(root.Nodes, b);
            var pars = root.Nodes.Add("Parameters");
            foreach (Parameters.Parameter p in Report.Parameters) pars.Nodes.Add(p.Name).Tag = p;
            tree.ExpandAll();
        }
        static void Add(TreeNodeCollection nodes, XRControl c) {
            var n = nodes.Add(c.GetType().Name + " " + c.Name + (string.IsNullOrEmpty(c.Text) || c is Band ? "" : " \"" + c.Text + "\""));
            n.Tag = c;
            foreach (XRBinding b in c.DataBindings) n.Nodes.Add("binding " + b.PropertyName + " = " + b.DataMember + (string.IsNullOrEmpty(b.FormatString) ? "" : " " + b.FormatString));
            foreach (XRControl ch in c.Controls) Add(n.Nodes, ch);
        }
        public void SaveReport() { if (string.IsNullOrEmpty(FileName)) SaveReportAs(); else Report?.SaveLayout(FileName); }
        public void SaveReportAs() {
            if (Report == null) return;
            using (var d = new SaveFileDialog { Filter = "Report layout|*.repx", FileName = string.IsNullOrEmpty(FileName) ? "Report.repx" : FileName })
                if (d.ShowDialog(this) == DialogResult.OK) { FileName = d.FileName; Report.SaveLayout(FileName); }
        }
    }
    public partial class XRDesignPanel : Panel {
        public XtraReport Report { get; internal set; }
        public void OpenReport(XtraReport report) { Report = report; }
        public void SaveReport(string fileName) { Report?.SaveLayout(fileName); }
    }
}
