// Stand-in for DevExpress.XtraNavBar (see README.md): groups with headers and their item links; a click on a link raises LinkClicked.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraNavBar {

    public partial class NavBarLinkEventArgs : EventArgs {
        public NavBarLinkEventArgs(NavBarItemLink link) { Link = link; }
        public NavBarItemLink Link { get; }
    }
    public delegate void NavBarLinkEventHandler(object sender, NavBarLinkEventArgs e);


    public partial class NavBarImageOptions {
        public Image LargeImage { get; set; }
        public Image SmallImage { get; set; }
        public int LargeImageIndex { get; set; } = -1;
        public int SmallImageIndex { get; set; } = -1;
    }

    public partial class NavElement : Component {
        /// <summary>Raised on a change; true when the shape of the bar changes (not only a caption or state).</summary>
        internal event EventHandler<bool> Changed;
        protected void OnChanged(bool structural = true) => Changed?.Invoke(this, structural);
        string caption = ""; bool visible = true;
        public string Caption { get => caption; set { caption = value ?? ""; OnChanged(false); } }
        public string Name { get; set; } = "";
        public bool Visible { get => visible; set { visible = value; OnChanged(); } }
        public string Hint { get; set; } = "";
        public object Tag { get; set; }
        public SuperToolTip SuperTip { get; set; }
        public NavBarImageOptions ImageOptions { get; } = new NavBarImageOptions();
        public Image LargeImage { get => ImageOptions.LargeImage; set => ImageOptions.LargeImage = value; }
        public Image SmallImage { get => ImageOptions.SmallImage; set => ImageOptions.SmallImage = value; }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public AppearanceObject AppearanceHotTracked { get; } = new AppearanceObject();
        public AppearanceObject AppearancePressed { get; } = new AppearanceObject();
    }

    /// <summary>A command shown by links in groups; a click on a link raises LinkClicked.</summary>
    public partial class NavBarItem : NavElement {
        public NavBarItem() { }
        public NavBarItem(string caption) { Caption = caption; }
        bool enabled = true;
        public bool Enabled { get => enabled; set { enabled = value; OnChanged(false); } }
        public bool CanDrag { get; set; } = true;
        public NavBarControl NavBar { get; internal set; }
        public event NavBarLinkEventHandler LinkClicked;
        internal void RaiseLinkClicked(NavBarItemLink link) {
            var e = new NavBarLinkEventArgs(link);
            LinkClicked?.Invoke(this, e);
        }
    }

    public partial class NavBarItemLink {
        public NavBarItemLink(NavBarItem item) { Item = item; }
        public NavBarItem Item { get; }
        public NavBarGroup Group { get; internal set; }
        public NavBarControl NavBar => Group?.NavBar;
        public string Caption => Item.Caption;
        public bool Visible { get; set; } = true;
        public bool Enabled => Item.Enabled;
        /// <summary>Acts as a click on the link.</summary>
        public void PerformClick() => NavBar?.ClickLink(this);
    }

    public partial class NavLinkCollection : DXCollection<NavBarItemLink> {
        internal NavBarGroup Group;
        protected override void InsertItem(int index, NavBarItemLink item) { item.Group = Group; base.InsertItem(index, item); }
        public NavBarItemLink Add(NavBarItem item) { var l = new NavBarItemLink(item); Add(l); return l; }
        public void Remove(NavBarItem item) { for (int i = Count - 1; i >= 0; i--) if (this[i].Item == item) RemoveAt(i); }
    }

    /// <summary>A group: a header the user clicks (it opens or closes the group) and the links under it.</summary>
    public partial class NavBarGroup : NavElement {
        bool expanded;
        public NavBarGroup() { ItemLinks = new NavLinkCollection { Group = this }; ItemLinks.CollectionChanged += (s, e) => OnChanged(); }
        public NavBarGroup(string caption) : this() { Caption = caption; }
        public NavLinkCollection ItemLinks { get; }
        public bool Expanded { get => expanded; set { if (expanded == value) return; expanded = value; OnChanged(); } }
        public bool GroupCaptionUseImage { get; set; }
        public NavBarControl NavBar { get; internal set; }
        public AppearanceObject AppearanceBackground { get; } = new AppearanceObject();
        public event EventHandler ItemChanged;
        internal void RaiseItemChanged() => ItemChanged?.Invoke(this, EventArgs.Empty);
        public NavBarItemLink AddItem() { var i = new NavBarItem(); NavBar?.Items.Add(i); return ItemLinks.Add(i); }
    }

    public partial class NavGroupCollection : DXCollection<NavBarGroup> {
        internal NavBarControl NavBar;
        protected override void InsertItem(int index, NavBarGroup item) { item.NavBar = NavBar; item.Changed += (s, structural) => NavBar.OnElementChanged(item, structural); base.InsertItem(index, item); }
        public NavBarGroup this[string name] { get { foreach (var g in this) if (g.Name == name) return g; return null; } }
        public NavBarGroup Add(string caption) { var g = new NavBarGroup(caption); Add(g); return g; }
    }
    public partial class NavItemCollection : DXCollection<NavBarItem> {
        internal NavBarControl NavBar;
        protected override void InsertItem(int index, NavBarItem item) { item.NavBar = NavBar; item.Changed += (s, structural) => NavBar.OnElementChanged(item, structural); base.InsertItem(index, item); }
        public NavBarItem this[string name] { get { foreach (var i in this) if (i.Name == name) return i; return null; } }
        public NavBarItem Add(string caption) { var i = new NavBarItem(caption); Add(i); return i; }
    }

    public partial class OptionsNavPane {
        public int ExpandedWidth { get; set; }
        public bool ShowOverflowPanel { get; set; } = true;
        public bool ShowExpandButton { get; set; } = true;
    }

    /// <summary>A column of group headers (buttons) with their links (link labels) under the expanded ones.</summary>
    public partial class NavBarControl : Control, ISupportInitialize {
        readonly FlowLayoutPanel panel = new FlowLayoutPanel { Dock = DockStyle.Fill, FlowDirection = FlowDirection.TopDown, WrapContents = false, AutoScroll = true };
        int initCount;
        public NavBarControl() {
            SetStyle(ControlStyles.SupportsTransparentBackColor, true);
            Groups = new NavGroupCollection { NavBar = this };
            Items = new NavItemCollection { NavBar = this };
            Groups.CollectionChanged += (s, e) => Rebuild();
            Controls.Add(panel);
            panel.Resize += (s, e) => FitWidths();
        }
        protected override Size DefaultSize => new Size(140, 300);
        public NavGroupCollection Groups { get; }
        public NavItemCollection Items { get; }
        NavBarGroup activeGroup;
        public NavBarGroup ActiveGroup { get => activeGroup; set { activeGroup = value; } }
        /// <summary>The group whose header was clicked last; null after a click on a link.</summary>
        public NavBarGroup PressedGroup { get; private set; }
        public NavBarItemLink PressedLink { get; private set; }
        public NavBarItemLink SelectedLink { get; set; }
        public int ExplorerBarGroupInterval { get; set; }
        public int ExplorerBarGroupOuterIndent { get; set; }
        public bool StoreDefaultPaintStyleName { get; set; }
        public OptionsNavPane OptionsNavPane { get; } = new OptionsNavPane();
        public DevExpress.LookAndFeel.UserLookAndFeel LookAndFeel { get; } = new DevExpress.LookAndFeel.UserLookAndFeel();
        public object SmallImages { get; set; }
        public object LargeImages { get; set; }
        public bool AllowSelectedLink { get; set; }
        public object View { get; set; }
        public string PaintStyleName { get; set; }
        public event NavBarLinkEventHandler LinkClicked;
        public void BeginInit() => initCount++;
        public void EndInit() { if (--initCount <= 0) { initCount = 0; Rebuild(); } }
        public void BeginUpdate() => BeginInit();
        public void EndUpdate() => EndInit();
        protected override void OnCreateControl() { base.OnCreateControl(); Rebuild(); }

        /// <summary>A caption or state change updates the shown header or links; other changes rebuild the bar.</summary>
        internal void OnElementChanged(NavElement element, bool structural) {
            if (structural) { Rebuild(); return; }
            foreach (Control c in panel.Controls) {
                if (c.Tag == element) { c.Text = element.Caption; }
                else if (c.Tag is NavBarItemLink l && l.Item == element) { c.Text = l.Item.Caption; c.Enabled = l.Item.Enabled; }
            }
        }
        internal void Rebuild() {
            if (initCount > 0 || !IsHandleCreated && !Created) return;
            panel.SuspendLayout();
            foreach (Control c in panel.Controls) c.Dispose();
            panel.Controls.Clear();
            foreach (var g in Groups) {
                if (!g.Visible) continue;
                var group = g;
                var head = new Button { Text = g.Caption, Image = g.ImageOptions.SmallImage, TextImageRelation = TextImageRelation.ImageBeforeText, TextAlign = ContentAlignment.MiddleLeft,
                    Height = 26, Margin = new Padding(0, 0, 0, ExplorerBarGroupInterval), FlatStyle = FlatStyle.System, Tag = g };
                if (g.Appearance.IsFontSet) head.Font = g.Appearance.Font;
                head.Click += (s, e) => ClickGroup(group);
                panel.Controls.Add(head);
                if (!g.Expanded) continue;
                foreach (var l in g.ItemLinks) {
                    if (!l.Visible || !l.Item.Visible) continue;
                    var link = l;
                    var lbl = new LinkLabel { Text = l.Item.Caption, Enabled = l.Item.Enabled, AutoSize = false, Height = 20, Margin = new Padding(12, 0, 0, 0), Tag = l, TextAlign = ContentAlignment.MiddleLeft };
                    lbl.LinkClicked += (s, e) => ClickLink(link);
                    panel.Controls.Add(lbl);
                }
            }
            panel.ResumeLayout();
            FitWidths();
        }
        void FitWidths() {
            int w = panel.ClientSize.Width - (panel.VerticalScroll.Visible ? SystemInformation.VerticalScrollBarWidth : 0);
            foreach (Control c in panel.Controls) c.Width = Math.Max(10, w - c.Margin.Horizontal);
        }
        /// <summary>A header click: the group becomes pressed and active, opens or closes, and Click is raised.</summary>
        public void ClickGroup(NavBarGroup group) {
            PressedGroup = group; PressedLink = null;
            ActiveGroup = group;
            group.Expanded = !group.Expanded;
            OnClick(EventArgs.Empty);
        }
        /// <summary>A link click: LinkClicked on the item and on the control, then Click.</summary>
        public void ClickLink(NavBarItemLink link) {
            if (!link.Item.Enabled) return;
            PressedGroup = null; PressedLink = link; SelectedLink = link;
            var e = new NavBarLinkEventArgs(link);
            link.Item.RaiseLinkClicked(link);
            LinkClicked?.Invoke(this, e);
            link.Group?.RaiseItemChanged();
            OnClick(EventArgs.Empty);
        }
    }
}
