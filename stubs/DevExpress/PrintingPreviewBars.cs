// Stand-in for the DevExpress print preview bars (see README.md): bar items that run their printing-system command on the bar manager's print control.
using System;
using System.ComponentModel;
using DevExpress.XtraBars;
using DevExpress.XtraPrinting.Control;

namespace DevExpress.XtraPrinting.Preview {
    /// <summary>A bar manager whose command items act on its PrintControl.</summary>
    public partial class PrintBarManager : BarManager {
        public PrintBarManager() { ItemClick += OnCommandClick; }
        public PrintBarManager(IContainer container) : base(container) { ItemClick += OnCommandClick; }
        PrintControl control;
        /// <summary>The control the items act on; its document enables them, its printing system's command visibility shows or hides them.</summary>
        public PrintControl PrintControl {
            get => control;
            set { if (control != null) control.DocumentShown -= UpdateItems; control = value; if (control != null) control.DocumentShown += UpdateItems; UpdateItems(this, EventArgs.Empty); }
        }
        public PreviewBar PreviewBar { get; set; }
        void UpdateItems(object sender, EventArgs e) {
            var ps = control?.PrintingSystem; bool doc = ps != null && ps.Pages.Count > 0;
            foreach (BarItem item in Items) {
                var cmd = item is PrintPreviewBarItem b ? b.Command : item is PrintPreviewBarCheckItem c ? c.Command : item is PrintPreviewSubItem s ? s.Command : PrintingSystemCommand.None;
                if (cmd != PrintingSystemCommand.None) {
                    item.Enabled = doc || cmd == PrintingSystemCommand.Parameters || item is PrintPreviewSubItem;
                    // the printing system's command visibility decides, over the item's own (Stop shows only while pages build, which here is never seen)
                    if (ps != null) item.Visibility = ps.GetCommandVisibility(cmd) == CommandVisibility.None || cmd == PrintingSystemCommand.StopPageBuilding ? BarItemVisibility.Never : BarItemVisibility.Always;
                }
                if (item is ZoomBarEditItem z) { z.Enabled = doc; z.EditValue = Math.Round(control.Zoom * 100) + "%"; }
                if (item is PrintPreviewStaticItem st && doc) {
                    if (st.Type == "PageOfPages") st.Caption = "Page " + (control.SelectedPageIndex + 1) + " of " + ps.Pages.Count;
                    else if (st.Type == "ZoomFactor") st.Caption = Math.Round(control.Zoom * 100) + "%";
                }
            }
        }
        void OnCommandClick(object sender, ItemClickEventArgs e) {
            var cmd = e.Item is PrintPreviewBarItem b ? b.Command : e.Item is PrintPreviewBarCheckItem c ? c.Command : e.Item is PrintPreviewSubItem s ? s.Command : PrintingSystemCommand.None;
            if (cmd != PrintingSystemCommand.None) PrintControl?.ExecCommand(cmd);
        }
    }
    public partial class PreviewBar : Bar { }
    public partial class PrintPreviewBarItem : BarButtonItem { public PrintingSystemCommand Command { get; set; } }
    public partial class PrintPreviewBarCheckItem : BarCheckItem { public PrintingSystemCommand Command { get; set; } }
    public partial class PrintPreviewSubItem : BarSubItem { public PrintingSystemCommand Command { get; set; } }
    public partial class PrintPreviewStaticItem : BarStaticItem { public string Type { get; set; } = ""; }
    public partial class ZoomBarEditItem : BarEditItem { }
    public partial class ProgressBarEditItem : BarEditItem { }
    public partial class PrintPreviewRepositoryItemComboBox : DevExpress.XtraEditors.Repository.RepositoryItemComboBox { }
}
