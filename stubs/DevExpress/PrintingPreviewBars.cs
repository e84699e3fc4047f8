// Stand-in for the DevExpress print preview bars (see README.md): bar items that run their printing-system command on the bar manager's print control.
using System.ComponentModel;
using DevExpress.XtraBars;
using DevExpress.XtraPrinting.Control;

namespace DevExpress.XtraPrinting.Preview {
    /// <summary>A bar manager whose command items act on its PrintControl.</summary>
    public partial class PrintBarManager : BarManager {
        public PrintBarManager() { ItemClick += OnCommandClick; }
        public PrintBarManager(IContainer container) : base(container) { ItemClick += OnCommandClick; }
        public PrintControl PrintControl { get; set; }
        public PreviewBar PreviewBar { get; set; }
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
