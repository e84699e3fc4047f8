// Stand-in for DevExpress.XtraTab (see README.md): a TabControl and its pages, with the suite's page events.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraTab {
    public enum TabHeaderLocation { Top, Bottom, Left, Right }
    public enum TabOrientation { Default, Horizontal, Vertical }

    public partial class TabPageChangedEventArgs : EventArgs {
        public TabPageChangedEventArgs(XtraTabPage prevPage, XtraTabPage page) { PrevPage = prevPage; Page = page; }
        public XtraTabPage PrevPage { get; }
        public XtraTabPage Page { get; }
    }
    public delegate void TabPageChangedEventHandler(object sender, TabPageChangedEventArgs e);

    public partial class TabPageChangingEventArgs : TabPageChangedEventArgs {
        public TabPageChangingEventArgs(XtraTabPage prevPage, XtraTabPage page) : base(prevPage, page) { }
        public bool Cancel { get; set; }
    }
    public delegate void TabPageChangingEventHandler(object sender, TabPageChangingEventArgs e);

    public partial class TabPageImageOptions {
        public Image Image { get; set; }
        public int ImageIndex { get; set; } = -1;
        public object ImageList { get; set; }
    }

    /// <summary>A tab page; PageVisible false takes it out of the tab strip until it is set again.</summary>
    public partial class XtraTabPage : TabPage {
        bool pageVisible = true, pageEnabled = true;
        public XtraTabPage() { }
        public XtraTabPage(string text) : base(text) { }
        internal XtraTabControl Owner;
        internal int Order = -1;
        public bool PageVisible { get => pageVisible; set { if (pageVisible == value) return; pageVisible = value; Owner?.ShowPage(this, value); } }
        public bool PageEnabled { get => pageEnabled; set { pageEnabled = value; foreach (Control c in Controls) c.Enabled = value; } }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public TabPageImageOptions ImageOptions { get; } = new TabPageImageOptions();
        public Image Image { get => ImageOptions.Image; set => ImageOptions.Image = value; }
        public string Tooltip { get => ToolTipText; set => ToolTipText = value; }
        public DefaultBoolean ShowCloseButton { get; set; }
        public int TabPageWidth { get; set; }
        public XtraTabControl TabControl => Owner;
    }

    /// <summary>All pages of a tab control, shown or hidden (PageVisible false), in their order.</summary>
    public partial class XtraTabPageCollection : System.Collections.Generic.IEnumerable<XtraTabPage> {
        readonly XtraTabControl owner;
        internal XtraTabPageCollection(XtraTabControl owner) { this.owner = owner; }
        internal readonly List<XtraTabPage> All = new List<XtraTabPage>();
        public int Count => All.Count;
        public XtraTabPage this[int index] => All[index];
        public XtraTabPage Add(string text) { var p = new XtraTabPage(text); Add(p); return p; }
        public void Add(XtraTabPage page) { owner.BaseTabPages.Add(page); }
        public void AddRange(XtraTabPage[] pages) { foreach (var p in pages) Add(p); }
        public void Insert(int index, XtraTabPage page) { owner.Register(page, index); if (page.PageVisible) owner.ShowPage(page, true); }
        public void Remove(XtraTabPage page) { All.Remove(page); owner.BaseTabPages.Remove(page); }
        public void RemoveAt(int index) => Remove(All[index]);
        public void Clear() { All.Clear(); owner.BaseTabPages.Clear(); }
        public int IndexOf(XtraTabPage page) => All.IndexOf(page);
        public bool Contains(XtraTabPage page) => All.Contains(page);
        public System.Collections.Generic.IEnumerator<XtraTabPage> GetEnumerator() => All.GetEnumerator();
        System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator() => All.GetEnumerator();
    }

    /// <summary>A TabControl of XtraTabPages raising SelectedPageChanging (which may cancel) and SelectedPageChanged.</summary>
    public partial class XtraTabControl : TabControl, ISupportInitialize {
        readonly XtraTabPageCollection pages;
        XtraTabPage current;
        public XtraTabControl() { pages = new XtraTabPageCollection(this); }
        /// <summary>All pages, hidden ones included.</summary>
        public new XtraTabPageCollection TabPages => pages;
        internal TabPageCollection BaseTabPages => base.TabPages;
        internal void Register(XtraTabPage p, int index) {
            p.Owner = this;
            if (pages.All.Contains(p)) return;
            if (index < 0 || index > pages.All.Count) index = pages.All.Count;
            pages.All.Insert(index, p);
            for (int i = 0; i < pages.All.Count; i++) pages.All[i].Order = i;
        }
        protected override void OnControlAdded(ControlEventArgs e) {
            base.OnControlAdded(e);
            if (e.Control is XtraTabPage p) { Register(p, -1); if (current == null) current = p; }
        }
        internal void ShowPage(XtraTabPage page, bool visible) {
            var shown = base.TabPages;
            if (!visible) { if (shown.Contains(page)) shown.Remove(page); return; }
            if (shown.Contains(page)) return;
            int index = 0;
            foreach (TabPage t in shown) if (t is XtraTabPage x && x.Order < page.Order) index++;
            shown.Insert(index, page);
        }
        protected override void OnSelecting(TabControlCancelEventArgs e) {
            base.OnSelecting(e);
            var next = e.TabPage as XtraTabPage;
            if (next != null && !next.PageEnabled) { e.Cancel = true; return; }
            var args = new TabPageChangingEventArgs(current, next);
            SelectedPageChanging?.Invoke(this, args);
            if (args.Cancel) e.Cancel = true;
        }
        protected override void OnSelectedIndexChanged(EventArgs e) {
            base.OnSelectedIndexChanged(e);
            var prev = current; current = SelectedTab as XtraTabPage;
            if (prev != current) SelectedPageChanged?.Invoke(this, new TabPageChangedEventArgs(prev, current));
        }
        public XtraTabPage SelectedTabPage { get => SelectedTab as XtraTabPage; set { if (value != null && !base.TabPages.Contains(value)) ShowPage(value, true); SelectedTab = value; } }
        public int SelectedTabPageIndex { get => pages.IndexOf(SelectedTabPage); set => SelectedTabPage = value >= 0 && value < pages.Count ? pages[value] : null; }
        public event TabPageChangedEventHandler SelectedPageChanged;
        public event TabPageChangingEventHandler SelectedPageChanging;
        TabHeaderLocation headerLocation;
        public TabHeaderLocation HeaderLocation {
            get => headerLocation;
            set { headerLocation = value; Alignment = value == TabHeaderLocation.Bottom ? TabAlignment.Bottom : value == TabHeaderLocation.Left ? TabAlignment.Left : value == TabHeaderLocation.Right ? TabAlignment.Right : TabAlignment.Top; }
        }
        public TabOrientation HeaderOrientation { get; set; }
        DefaultBoolean multiLine;
        public DefaultBoolean MultiLine { get => multiLine; set { multiLine = value; Multiline = value == DefaultBoolean.True; } }
        DefaultBoolean showTabHeader = DefaultBoolean.Default;
        public DefaultBoolean ShowTabHeader { get => showTabHeader; set { showTabHeader = value; if (value == DefaultBoolean.False) { Appearance = TabAppearance.FlatButtons; ItemSize = new Size(0, 1); SizeMode = TabSizeMode.Fixed; } } }
        public bool HeaderAutoFill { get; set; }
        public int TabPageWidth { get; set; }
        public object Images { get; set; }
        public AppearanceObject AppearancePage { get; } = new AppearanceObject();
        public DevExpress.LookAndFeel.UserLookAndFeel LookAndFeel { get; } = new DevExpress.LookAndFeel.UserLookAndFeel();
        public string PaintStyleName { get; set; }
        public void BeginInit() { }
        public void EndInit() { }
        public void MakePageVisible(XtraTabPage page) => SelectedTabPage = page;
    }
}
