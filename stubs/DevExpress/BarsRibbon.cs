// Stand-in for DevExpress.XtraBars.Ribbon and .Alerter (see README.md): a ribbon as tab pages of tool strips; alerts as small windows.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraBars.Ribbon {
    public partial class RibbonPageGroup : Component {
        public RibbonPageGroup() { ItemLinks.Owner = this; }
        public RibbonPageGroup(string text) : this() { Text = text; }
        public string Name { get; set; } = "";
        public string Text { get; set; } = "";
        public bool Visible { get; set; } = true;
        public bool ShowCaptionButton { get; set; } = true;
        public bool AllowTextClipping { get; set; } = true;
        public Image Glyph { get; set; }
        public string KeyTip { get; set; }
        public BarItemLinkCollection ItemLinks { get; } = new BarItemLinkCollection();
        public RibbonPage Page { get; internal set; }
    }
    public partial class RibbonPageGroupCollection : DXCollection<RibbonPageGroup> {
        internal RibbonPage Page;
        protected override void InsertItem(int index, RibbonPageGroup item) { item.Page = Page; base.InsertItem(index, item); }
    }
    public partial class RibbonPage : Component {
        public RibbonPage() { Groups = new RibbonPageGroupCollection { Page = this }; }
        public RibbonPage(string text) : this() { Text = text; }
        public string Name { get; set; } = "";
        public string Text { get; set; } = "";
        public bool Visible { get; set; } = true;
        public string KeyTip { get; set; }
        public object Tag { get; set; }
        public RibbonPageGroupCollection Groups { get; }
        public RibbonPageCategory Category { get; internal set; }
    }
    public partial class RibbonPageCollection : DXCollection<RibbonPage> {
        internal RibbonPageCategory Category;
        protected override void InsertItem(int index, RibbonPage item) { item.Category = Category; base.InsertItem(index, item); }
        public RibbonPage this[string text] { get { foreach (var p in this) if (p.Text == text) return p; return null; } }
    }
    public partial class RibbonPageCategory : Component {
        public RibbonPageCategory() { Pages = new RibbonPageCollection { Category = this }; }
        public string Name { get; set; } = "";
        public string Text { get; set; } = "";
        public Color Color { get; set; }
        public bool Visible { get; set; } = true;
        public object Control { get; set; }
        public RibbonPageCollection Pages { get; }
    }
    public partial class RibbonPageCategoryCollection : DXCollection<RibbonPageCategory> { }

    /// <summary>A ribbon: one tab per page, each showing its groups as tool strips of links.</summary>
    public partial class RibbonControl : Control, ISupportInitialize {
        readonly TabControl tabs = new TabControl { Dock = DockStyle.Fill };
        readonly BarManager manager = new BarManager();
        int initCount;
        public RibbonControl() {
            Controls.Add(tabs);
            Dock = DockStyle.Top;
            ExpandCollapseItem = new BarButtonItem { Caption = "", Name = "ExpandCollapseItem", Visibility = BarItemVisibility.Never };
            manager.ItemClick += (s, e) => ItemClick?.Invoke(this, e);
        }
        protected override Size DefaultSize => new Size(400, 140);
        public BarItems Items => manager.Items;
        public BarManager Manager => manager;
        public RepositoryItemCollection RepositoryItems => manager.RepositoryItems;
        public RibbonPageCollection Pages { get; } = new RibbonPageCollection();
        public RibbonPageCategoryCollection PageCategories { get; } = new RibbonPageCategoryCollection();
        public BarButtonItem ExpandCollapseItem { get; }
        public int MaxItemId { get => manager.MaxItemId; set => manager.MaxItemId = value; }
        public string ApplicationButtonText { get; set; }
        public Image ApplicationIcon { get; set; }
        public object ApplicationButtonDropDownControl { get; set; }
        public bool ShowToolbarCustomizeItem { get; set; }
        public DefaultBoolean ShowExpandCollapseButton { get; set; }
        public bool Minimized { get; set; }
        public object Images { get => manager.Images; set => manager.Images = value; }
        public object LargeImages { get => manager.LargeImages; set => manager.LargeImages = value; }
        public RibbonPage SelectedPage { get => tabs.SelectedTab?.Tag as RibbonPage; set { foreach (TabPage t in tabs.TabPages) if (t.Tag == value) tabs.SelectedTab = t; } }
        public event ItemClickEventHandler ItemClick;
        public void BeginInit() => initCount++;
        public void EndInit() { if (--initCount <= 0) { initCount = 0; Build(); } }
        protected override void OnCreateControl() { base.OnCreateControl(); if (tabs.TabPages.Count == 0) Build(); }
        /// <summary>Builds one tab per visible page (the pages of categories too), a tool strip per group.</summary>
        public void Build() {
            tabs.TabPages.Clear();
            var pages = new List<RibbonPage>(Pages);
            foreach (var c in PageCategories) if (c.Visible) pages.AddRange(c.Pages);
            foreach (var p in pages) {
                if (!p.Visible) continue;
                var tp = new TabPage(p.Text) { Tag = p };
                var flow = new FlowLayoutPanel { Dock = DockStyle.Fill, WrapContents = false, AutoScroll = true };
                foreach (var g in p.Groups) {
                    if (!g.Visible) continue;
                    foreach (var l in g.ItemLinks) if (l.Item.Manager == null) manager.Items.Add(l.Item);
                    var strip = new ToolStrip { GripStyle = ToolStripGripStyle.Hidden, Dock = DockStyle.None, AutoSize = true, Text = g.Text };
                    BarManager.FillItems(strip.Items, g.ItemLinks, false);
                    flow.Controls.Add(strip);
                }
                tp.Controls.Add(flow);
                tabs.TabPages.Add(tp);
            }
        }
    }
}

namespace DevExpress.XtraBars.Alerter {
    public enum AlertFormLocation { TopLeft, TopRight, BottomLeft, BottomRight }

    public partial class AlertInfo {
        public AlertInfo(string caption, string text) { Caption = caption; Text = text; }
        public AlertInfo(string caption, string text, Image image) : this(caption, text) { Image = image; }
        public string Caption { get; set; }
        public string Text { get; set; }
        public Image Image { get; set; }
        public object Tag { get; set; }
        public string HotTrackedText { get; set; }
    }

    /// <summary>Shows a small caption-and-text window near a corner of the screen; it closes itself after AutoFormDelay.</summary>
    public partial class AlertControl : Component {
        public AlertControl() { }
        public AlertControl(IContainer container) : this() { container?.Add(this); }
        public int AutoFormDelay { get; set; } = 7000;
        public bool AutoHeight { get; set; }
        public AlertFormLocation FormLocation { get; set; } = AlertFormLocation.BottomRight;
        public int FormMaxCount { get; set; }
        public bool ShowPinButton { get; set; } = true;
        public bool ShowCloseButton { get; set; } = true;
        public bool ShowToolTips { get; set; } = true;
        public bool AllowHtmlText { get; set; }
        public bool AllowHotTrack { get; set; } = true;
        public AppearanceObject AppearanceCaption { get; } = new AppearanceObject();
        public AppearanceObject AppearanceText { get; } = new AppearanceObject();
        public DevExpress.LookAndFeel.UserLookAndFeel LookAndFeel { get; } = new DevExpress.LookAndFeel.UserLookAndFeel();
        /// <summary>The windows open now.</summary>
        public List<Form> AlertFormList { get; } = new List<Form>();
        public event EventHandler FormLoad;
        public event EventHandler FormClosing;
        public void Show(Form owner, string caption, string text) => Show(owner, new AlertInfo(caption, text));
        public void Show(Form owner, string caption, string text, Image image) => Show(owner, new AlertInfo(caption, text, image));
        public void Show(Form owner, string caption, string text, string hotTrackedText) => Show(owner, new AlertInfo(caption, text) { HotTrackedText = hotTrackedText });
        public void Show(Form owner, string caption, string text, string hotTrackedText, Image image, object tag) => Show(owner, new AlertInfo(caption, text, image) { HotTrackedText = hotTrackedText, Tag = tag });
        public void Show(Form owner, AlertInfo info) {
            var f = new Form { FormBorderStyle = FormBorderStyle.FixedToolWindow, ShowInTaskbar = false, TopMost = true, StartPosition = FormStartPosition.Manual,
                Text = info.Caption ?? "", Size = new Size(320, 130), ControlBox = ShowCloseButton };
            var label = new Label { Dock = DockStyle.Fill, Text = (info.Text ?? "").Trim(), Padding = new Padding(6), AutoEllipsis = true };
            if (AppearanceText.IsFontSet) label.Font = AppearanceText.Font;
            if (info.Image != null) f.Controls.Add(new PictureBox { Image = info.Image, Dock = DockStyle.Left, Width = 40, SizeMode = PictureBoxSizeMode.CenterImage });
            f.Controls.Add(label); label.BringToFront();
            var area = owner != null && owner.IsHandleCreated ? Screen.FromControl(owner).WorkingArea : Screen.PrimaryScreen.WorkingArea;
            int offset = AlertFormList.Count * (f.Height + 4);
            int x = FormLocation == AlertFormLocation.TopLeft || FormLocation == AlertFormLocation.BottomLeft ? area.Left + 4 : area.Right - f.Width - 4;
            int y = FormLocation == AlertFormLocation.TopLeft || FormLocation == AlertFormLocation.TopRight ? area.Top + 4 + offset : area.Bottom - f.Height - 4 - offset;
            f.Location = new Point(x, y);
            var timer = new Timer { Interval = Math.Max(1, AutoFormDelay) };
            timer.Tick += (s, e) => { timer.Stop(); f.Close(); };
            f.FormClosed += (s, e) => { timer.Dispose(); AlertFormList.Remove(f); FormClosing?.Invoke(this, EventArgs.Empty); };
            AlertFormList.Add(f);
            f.Show();
            FormLoad?.Invoke(this, EventArgs.Empty);
            timer.Start();
        }
    }
}
