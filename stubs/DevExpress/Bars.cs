// Stand-in for DevExpress.XtraBars (see README.md): BarManager shows its Bars as a MenuStrip and ToolStrips built from their links.
using System;
using System.Collections.Generic;
using System.Collections.Specialized;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraBars {
    public enum BarItemVisibility { Always, Never, OnlyInCustomizing, OnlyInRuntime }
    public enum BarDockStyle { None, Left, Top, Right, Bottom, Standalone }
    [Flags] public enum BarCanDockStyle { None = 0, Floating = 1, Left = 2, Top = 4, Right = 8, Bottom = 16, Standalone = 32, All = 63 }
    public enum BarStaticItemSize { None, Content, Spring }
    public enum BarItemLinkAlignment { Default, Left, Right }
    public enum BarButtonStyle { Default, Check, DropDown, CheckDropDown }
    public enum BarItemPaintStyle { Standard, Caption, CaptionInMenu, CaptionGlyph }
    [Flags] public enum BarLinkUserDefines { None = 0, Caption = 1, Glyph = 2, PaintStyle = 4, Width = 8, KeyTip = 16, DropDownKeyTip = 32, EditWidth = 64, AllowGlyphSkinning = 128 }
    public enum BarMdiMenuMergeStyle { Always, WhenChildActivated, OnlyWhenChildMaximized, Never }
    public enum BarItemBorderStyle { None, Single, Lowered, Raised }

    public partial class ItemClickEventArgs : EventArgs {
        public ItemClickEventArgs(BarItem item, BarItemLink link) { Item = item; Link = link; }
        public BarItem Item { get; }
        public BarItemLink Link { get; }
    }
    public delegate void ItemClickEventHandler(object sender, ItemClickEventArgs e);

    public partial class ListItemClickEventArgs : EventArgs {
        public ListItemClickEventArgs(BarItem item, int index) { Item = item; Index = index; }
        public BarItem Item { get; }
        public int Index { get; }
    }
    public delegate void ListItemClickEventHandler(object sender, ListItemClickEventArgs e);


    public partial class BarShortcut {
        public BarShortcut() { }
        public BarShortcut(Keys key) { Key = key; }
        public BarShortcut(Keys key1, Keys key2) { Key = key1 | key2; }
        public Keys Key { get; set; }
        public bool IsExist => Key != Keys.None;
        public static readonly BarShortcut Empty = new BarShortcut();
    }

    public partial class BarManagerCategory {
        public BarManagerCategory() { }
        public BarManagerCategory(string name) { Name = name; }
        public BarManagerCategory(string name, Guid guid) : this(name) { Guid = guid; }
        public string Name { get; set; }
        public string Caption { get; set; }
        public Guid Guid { get; set; }
        public bool Visible { get; set; } = true;
    }
    public partial class BarManagerCategoryCollection : DXCollection<BarManagerCategory> {
        public BarManagerCategory this[string name] { get { foreach (var c in this) if (c.Name == name) return c; return null; } }
    }

    public partial class BarItemAppearances {
        public AppearanceObject Normal { get; } = new AppearanceObject();
        public AppearanceObject Hovered { get; } = new AppearanceObject();
        public AppearanceObject Pressed { get; } = new AppearanceObject();
        public AppearanceObject Disabled { get; } = new AppearanceObject();
    }

    public partial class BarItemImageOptions {
        internal event EventHandler Changed;
        Image image, largeImage; int imageIndex = -1;
        public Image Image { get => image; set { image = value; Changed?.Invoke(this, EventArgs.Empty); } }
        public Image LargeImage { get => largeImage; set { largeImage = value; Changed?.Invoke(this, EventArgs.Empty); } }
        public int ImageIndex { get => imageIndex; set { imageIndex = value; Changed?.Invoke(this, EventArgs.Empty); } }
        public int LargeImageIndex { get; set; } = -1;
        public Image DisabledImage { get; set; }
        public string ImageUri { get; set; }
        public bool AllowGlyphSkinning { get; set; }
        public object SvgImage { get; set; }
        public Size SvgImageSize { get; set; }
        public Image LargeImageDisabled { get; set; }
    }

    /// <summary>One appearance of an item in a bar, menu or popup.</summary>
    public partial class BarItemLink {
        public BarItemLink(BarItem item) { Item = item; }
        public BarItem Item { get; }
        public object LinkedObject { get; internal set; }
        public string Caption { get => UserCaption ?? Item.Caption; set => UserCaption = value; }
        public string UserCaption { get; set; }
        public bool BeginGroup { get; set; }
        public bool Visible { get; set; } = true;
        public int Width { get; set; }
        public string KeyTip { get; set; }
        public BarItemPaintStyle PaintStyle { get; set; }
        public bool Enabled => Item.Enabled;
        public bool IsLinkInMenu { get; internal set; }
        public BarManager Manager => Item.Manager;
        public Bar Bar => LinkedObject as Bar;
        public BarItemLinkCollection Links { get; internal set; }
        /// <summary>Acts as if the user clicked this link.</summary>
        public void PerformClick() => Item.PerformClick(this);
        public Rectangle ScreenBounds { get; internal set; }
        public void Focus() { }
    }

    public partial class BarItemLinkCollection : DXCollection<BarItemLink> {
        internal object Owner;
        internal event EventHandler<BarItemLink> LinkAdded;
        protected override void InsertItem(int index, BarItemLink item) { item.LinkedObject = Owner; item.Links = this; base.InsertItem(index, item); LinkAdded?.Invoke(this, item); }
        public BarItemLink Add(BarItem item) { var l = new BarItemLink(item); Add(l); return l; }
        public BarItemLink Add(BarItem item, bool beginGroup) { var l = new BarItemLink(item) { BeginGroup = beginGroup }; Add(l); return l; }
        public BarItemLink Add(BarItem item, string keyTip) { var l = new BarItemLink(item) { KeyTip = keyTip }; Add(l); return l; }
        public BarItemLink Add(BarItem item, bool beginGroup, string keyTip) { var l = new BarItemLink(item) { BeginGroup = beginGroup, KeyTip = keyTip }; Add(l); return l; }
        public BarItemLink Insert(int index, BarItem item) { var l = new BarItemLink(item); Insert(index, l); return l; }
        public void Remove(BarItem item) { for (int i = Count - 1; i >= 0; i--) if (this[i].Item == item) RemoveAt(i); }
        public BarItemLink this[string caption] { get { foreach (var l in this) if (l.Caption == caption) return l; return null; } }
        public BarItemLink FirstVisibleLink { get { foreach (var l in this) if (l.Visible && l.Item.Visibility != BarItemVisibility.Never) return l; return null; } }
    }

    /// <summary>A link as the designer writes it: the item, whether a group begins there, caption and width choices.</summary>
    public partial class LinkPersistInfo {
        public LinkPersistInfo() { }
        public LinkPersistInfo(BarItem item) { Item = item; }
        public LinkPersistInfo(BarItem item, bool beginGroup) : this(item) { BeginGroup = beginGroup; }
        public LinkPersistInfo(BarLinkUserDefines userDefine, BarItem item, bool beginGroup) : this(item, beginGroup) { UserDefine = userDefine; }
        public LinkPersistInfo(BarLinkUserDefines userDefine, BarItem item, string caption, bool beginGroup, bool mostRecentlyUsed, bool visible, int width)
            : this(item, beginGroup) { UserDefine = userDefine; UserCaption = caption; MostRecentlyUsed = mostRecentlyUsed; Visible = visible; Width = width; }
        public LinkPersistInfo(BarLinkUserDefines userDefine, BarItem item, string caption, bool beginGroup, bool mostRecentlyUsed, bool visible, int width, Image glyph, BarItemPaintStyle paintStyle)
            : this(userDefine, item, caption, beginGroup, mostRecentlyUsed, visible, width) { UserGlyph = glyph; UserPaintStyle = paintStyle; }
        public LinkPersistInfo(BarLinkUserDefines userDefine, BarItem item, string caption, bool beginGroup, bool mostRecentlyUsed, bool visible, int width, Image glyph, BarItemPaintStyle paintStyle, string keyTip, string dropDownKeyTip)
            : this(userDefine, item, caption, beginGroup, mostRecentlyUsed, visible, width, glyph, paintStyle) { KeyTip = keyTip; DropDownKeyTip = dropDownKeyTip; }
        public BarItem Item { get; set; }
        public bool BeginGroup { get; set; }
        public BarLinkUserDefines UserDefine { get; set; }
        public string UserCaption { get; set; } = "";
        public bool MostRecentlyUsed { get; set; } = true;
        public bool Visible { get; set; } = true;
        public int Width { get; set; }
        public Image UserGlyph { get; set; }
        public BarItemPaintStyle UserPaintStyle { get; set; }
        public string KeyTip { get; set; } = "";
        public string DropDownKeyTip { get; set; } = "";
        internal BarItemLink ToLink() => new BarItemLink(Item) {
            BeginGroup = BeginGroup, Visible = Visible, Width = Width, KeyTip = KeyTip,
            UserCaption = (UserDefine & BarLinkUserDefines.Caption) != 0 && !string.IsNullOrEmpty(UserCaption) ? UserCaption : null
        };
    }

    /// <summary>The designer's link list; each entry added becomes a live link in ItemLinks.</summary>
    public partial class LinksInfo : DXCollection<LinkPersistInfo> {
        readonly BarItemLinkCollection links;
        public LinksInfo(BarItemLinkCollection links) { this.links = links; }
        protected override void InsertItem(int index, LinkPersistInfo item) { base.InsertItem(index, item); if (item.Item != null) links.Add(item.ToLink()); }
    }

    /// <summary>A command shown by links in bars and menus; a click raises ItemClick here and on the manager.</summary>
    public partial class BarItem : Component {
        internal readonly List<ToolStripItem> Views = new List<ToolStripItem>();
        public BarItem() { ImageOptions.Changed += (s, e) => OnChanged(); Appearance.Changed += (s, e) => OnChanged(); ItemAppearance.Normal.Changed += (s, e) => OnChanged(); }
        public BarItem(BarManager manager) : this() { manager?.Items.Add(this); }
        public BarItem(BarManager manager, string caption) : this(manager) { Caption = caption; }
        string caption = "", hint = ""; bool enabled = true; BarItemVisibility visibility;
        public string Caption { get => caption; set { caption = value ?? ""; OnChanged(); } }
        public int Id { get; set; } = -1;
        public string Name { get; set; } = "";
        public BarManager Manager { get; set; }
        public object Tag { get; set; }
        public bool Enabled { get => enabled; set { enabled = value; OnChanged(); } }
        public BarItemVisibility Visibility { get => visibility; set { visibility = value; OnChanged(); } }
        public string Hint { get => hint; set { hint = value ?? ""; OnChanged(); } }
        public string Description { get; set; } = "";
        public SuperToolTip SuperTip { get; set; }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public BarItemAppearances ItemAppearance { get; } = new BarItemAppearances();
        public BarItemImageOptions ImageOptions { get; } = new BarItemImageOptions();
        public Image Glyph { get => ImageOptions.Image; set => ImageOptions.Image = value; }
        public Image LargeGlyph { get => ImageOptions.LargeImage; set => ImageOptions.LargeImage = value; }
        public int ImageIndex { get => ImageOptions.ImageIndex; set => ImageOptions.ImageIndex = value; }
        public int LargeImageIndex { get => ImageOptions.LargeImageIndex; set => ImageOptions.LargeImageIndex = value; }
        public BarShortcut ItemShortcut { get; set; } = BarShortcut.Empty;
        public string ShortcutKeyDisplayString { get; set; }
        public BarItemLinkAlignment Alignment { get; set; }
        public bool CausesValidation { get; set; }
        public BarItemPaintStyle PaintStyle { get; set; }
        public BarItemBorderStyle Border { get; set; }
        public int Width { get; set; }
        public BarManagerCategory Category { get; set; }
        public Guid CategoryGuid { get; set; }
        public bool AllowRightClickInMenu { get; set; } = true;
        public int MergeOrder { get; set; }
        public DefaultBoolean AllowHtmlText { get; set; }
        public bool ShowInCustomizationForm { get; set; } = true;
        public object RibbonStyle { get; set; }
        public Size Size { get; set; }
        /// <summary>The links showing this item in its manager's bars, menus and popups.</summary>
        public List<BarItemLink> Links {
            get {
                var r = new List<BarItemLink>();
                if (Manager != null) foreach (var l in Manager.AllLinks()) if (l.Item == this) r.Add(l);
                return r;
            }
        }
        public event ItemClickEventHandler ItemClick;
        public event ItemClickEventHandler ItemDoubleClick;
        public event EventHandler Changed;
        /// <summary>Shows a changed caption, image, state or visibility in every place the item is shown.</summary>
        protected void OnChanged() {
            Views.RemoveAll(v => v.IsDisposed);
            foreach (var v in Views.ToArray()) UpdateView(v);
            Changed?.Invoke(this, EventArgs.Empty);
        }
        public void Refresh() => OnChanged();
        public void Reset() { }
        internal Image DisplayImage => ImageOptions.Image ?? ImageCollection.GetImageListImage(Manager?.Images, ImageOptions.ImageIndex);
        protected internal virtual void UpdateView(ToolStripItem v) {
            if (!(v is ToolStripSeparator)) {
                if (!(v is ToolStripControlHost)) { v.Text = (v.Tag as BarItemLink)?.Caption ?? Caption; if (DisplayImage != null) v.Image = DisplayImage; }
                v.Enabled = Enabled;
                v.ToolTipText = SuperTip != null ? SuperTip.ToString() : Hint;
            }
            v.Visible = Visibility != BarItemVisibility.Never && Visibility != BarItemVisibility.OnlyInCustomizing && ((v.Tag as BarItemLink)?.Visible ?? true);
            if (Alignment == BarItemLinkAlignment.Right && !(v.Owner is ToolStripDropDown)) v.Alignment = ToolStripItemAlignment.Right;
            if (Appearance.IsFontSet) v.Font = Appearance.Font; else if (ItemAppearance.Normal.IsFontSet) v.Font = ItemAppearance.Normal.Font;
            if (!Appearance.ForeColor.IsEmpty) v.ForeColor = Appearance.ForeColor; else if (!ItemAppearance.Normal.ForeColor.IsEmpty) v.ForeColor = ItemAppearance.Normal.ForeColor;
            if (!Appearance.BackColor.IsEmpty) v.BackColor = Appearance.BackColor; else if (!ItemAppearance.Normal.BackColor.IsEmpty) v.BackColor = ItemAppearance.Normal.BackColor;
        }
        /// <summary>Acts as a click on the item: ItemClick here, then on the manager.</summary>
        public void PerformClick() => PerformClick(null);
        public virtual void PerformClick(BarItemLink link) {
            if (!Enabled) return;
            OnClick(link);
            var e = new ItemClickEventArgs(this, link);
            ItemClick?.Invoke(this, e);
            Manager?.RaiseItemClick(e);
        }
        protected virtual void OnClick(BarItemLink link) { }
        /// <summary>The WinForms item(s) showing a link in a menu (inMenu) or a tool bar.</summary>
        protected internal virtual IEnumerable<ToolStripItem> CreateViews(BarItemLink link, bool inMenu) {
            ToolStripItem v = inMenu ? (ToolStripItem)new ToolStripMenuItem() : new ToolStripButton();
            v.Click += (s, e) => PerformClick(link);
            yield return Register(v, link);
        }
        protected internal ToolStripItem Register(ToolStripItem v, BarItemLink link) {
            v.Tag = link;
            v.MouseEnter += (s, e) => { if (Manager != null) Manager.HighlightedLink = link; };
            v.DoubleClickEnabled = ItemDoubleClick != null;
            v.DoubleClick += (s, e) => ItemDoubleClick?.Invoke(this, new ItemClickEventArgs(this, link));
            if (v is ToolStripMenuItem) v.MouseUp += (s, e) => { if (e.Clicks == 2) ItemDoubleClick?.Invoke(this, new ItemClickEventArgs(this, link)); }; // Mono's menu item takes a double click as a click
            if (v is ToolStripMenuItem mi && ItemShortcut.IsExist) { try { mi.ShortcutKeys = ItemShortcut.Key; } catch (Exception) { } }
            Views.Add(v);
            UpdateView(v);
            return v;
        }
    }

    public partial class BarBaseButtonItem : BarItem {
        public BarBaseButtonItem() { }
        public BarBaseButtonItem(BarManager manager, string caption) : base(manager, caption) { }
        bool down;
        public int GroupIndex { get; set; }
        public bool AllowAllUp { get; set; }
        public bool Down { get => down; set { if (down == value) return; down = value; if (value) ReleaseGroup(); OnChanged(); } }
        void ReleaseGroup() {
            if (GroupIndex == 0 || Manager == null) return;
            foreach (var i in Manager.Items) if (i != this && i is BarBaseButtonItem b && b.GroupIndex == GroupIndex) b.Down = false;
        }
        protected internal override void UpdateView(ToolStripItem v) {
            base.UpdateView(v);
            if (v is ToolStripButton b) b.Checked = down; else if (v is ToolStripMenuItem m && !(this is BarSubItem)) m.Checked = down;
        }
    }

    /// <summary>A button; with ButtonStyle DropDown it opens DropDownControl (a PopupMenu).</summary>
    public partial class BarButtonItem : BarBaseButtonItem {
        public BarButtonItem() { }
        public BarButtonItem(BarManager manager, string caption) : base(manager, caption) { }
        public BarButtonItem(BarManager manager, string caption, int imageIndex) : base(manager, caption) { ImageIndex = imageIndex; }
        public BarButtonStyle ButtonStyle { get; set; }
        public bool ActAsDropDown { get; set; }
        public object DropDownControl { get; set; }
        public bool DropDownEnabled { get; set; } = true;
        public bool RememberLastCommand { get; set; }
        public bool CloseSubMenuOnClick { get; set; } = true;
        public bool AllowDrawArrow { get; set; }
        protected override void OnClick(BarItemLink link) {
            if (ButtonStyle == BarButtonStyle.Check || ButtonStyle == BarButtonStyle.CheckDropDown) Down = !Down;
        }
        protected internal override IEnumerable<ToolStripItem> CreateViews(BarItemLink link, bool inMenu) {
            if (ButtonStyle != BarButtonStyle.DropDown && ButtonStyle != BarButtonStyle.CheckDropDown || !(DropDownControl is PopupMenu pm)) {
                foreach (var v in base.CreateViews(link, inMenu)) yield return v;
                yield break;
            }
            ToolStripDropDownItem d;
            if (inMenu) d = new ToolStripMenuItem();
            else if (ActAsDropDown) d = new ToolStripDropDownButton();
            else { var sb = new ToolStripSplitButton(); sb.ButtonClick += (s, e) => PerformClick(link); d = sb; }
            if (inMenu && !ActAsDropDown) d.Click += (s, e) => PerformClick(link);
            d.DropDown = new ToolStripDropDownMenu();
            d.DropDownOpening += (s, e) => { if (Manager != null) Manager.HighlightedLink = link; pm.FillDropDown(d.DropDown); };
            d.DropDownClosed += (s, e) => pm.RaiseCloseUp();
            pm.FillDropDown(d.DropDown, false);
            yield return Register(d, link);
        }
    }


    /// <summary>A check button: a click toggles Checked.</summary>
    public partial class BarCheckItem : BarBaseButtonItem {
        public BarCheckItem() { }
        public BarCheckItem(BarManager manager) : base(manager, "") { }
        public BarCheckItem(BarManager manager, bool check) : base(manager, "") { Checked = check; }
        public bool Checked { get => Down; set { if (Down == value) return; Down = value; CheckedChanged?.Invoke(this, new ItemClickEventArgs(this, null)); } }
        public event ItemClickEventHandler CheckedChanged;
        protected override void OnClick(BarItemLink link) { if (GroupIndex == 0 || !Checked || AllowAllUp) Checked = !Checked; }
    }

    /// <summary>Text shown in a bar (a label; Spring fills the rest of a status bar).</summary>
    public partial class BarStaticItem : BarItem {
        public BarStaticItem() { }
        public StringAlignment TextAlignment { get; set; } = StringAlignment.Near;
        public BarStaticItemSize AutoSize { get; set; } = BarStaticItemSize.Content;
        public int LeftIndent { get; set; }
        public int RightIndent { get; set; }
        public bool AllowHtmlString { get; set; }
        public bool ShowImageInToolbar { get; set; } = true;
        protected internal override IEnumerable<ToolStripItem> CreateViews(BarItemLink link, bool inMenu) {
            ToolStripItem v;
            if (inMenu) v = new ToolStripMenuItem();
            else v = new ToolStripStatusLabel { Spring = AutoSize == BarStaticItemSize.Spring, AutoSize = AutoSize != BarStaticItemSize.None, BorderSides = Border != BarItemBorderStyle.None ? ToolStripStatusLabelBorderSides.All : ToolStripStatusLabelBorderSides.None,
                TextAlign = TextAlignment == StringAlignment.Center ? ContentAlignment.MiddleCenter : TextAlignment == StringAlignment.Far ? ContentAlignment.MiddleRight : ContentAlignment.MiddleLeft };
            if (AutoSize == BarStaticItemSize.None && Width > 0) v.Width = Width;
            v.Click += (s, e) => PerformClick(link);
            yield return Register(v, link);
        }
    }

    /// <summary>An editor in a bar, from the Edit repository item; EditValue is kept in step with it.</summary>
    public partial class BarEditItem : BarItem {
        object editValue;
        public BarEditItem() { }
        public BarEditItem(BarManager manager, RepositoryItem edit) : base(manager) { Edit = edit; }
        public RepositoryItem Edit { get; set; }
        public object EditValue {
            get => editValue;
            set {
                if (Equals(editValue, value)) return;
                editValue = value;
                foreach (var v in Views) if (v is ToolStripControlHost h && h.Control is BaseEdit be && !Equals(be.EditValue, value)) be.EditValue = value;
                EditValueChanged?.Invoke(this, EventArgs.Empty);
            }
        }
        public int EditHeight { get; set; } = -1;
        public bool AutoFillWidth { get; set; }
        public int EditWidth { get => Width; set => Width = value; }
        public RepositoryItem Properties => Edit;
        public event EventHandler EditValueChanged;
        public event EventHandler ShowingEditor;
        public event EventHandler HiddenEditor;
        protected internal override IEnumerable<ToolStripItem> CreateViews(BarItemLink link, bool inMenu) {
            var ed = Edit?.CreateEditor() ?? new TextEdit();
            ed.Width = Width > 0 ? Width : 100;
            ed.EditValue = editValue;
            ed.EditValueChanged += (s, e) => EditValue = ed.EditValue;
            ed.Enter += (s, e) => ShowingEditor?.Invoke(this, EventArgs.Empty);
            ed.Leave += (s, e) => HiddenEditor?.Invoke(this, EventArgs.Empty);
            var h = new DevExpress.XtraEditors.ControlHost(ed) { AutoSize = false, Width = ed.Width, Height = EditHeight > 0 ? EditHeight : 22 };
            yield return Register(h, link);
            if (!string.IsNullOrEmpty(Caption) && !inMenu) { }
        }
    }

    /// <summary>An item holding links of its own (sub-menus, link groups).</summary>
    public partial class BarCustomContainerItem : BarItem {
        public BarCustomContainerItem() {
            ItemLinks.Owner = this;
            LinksPersistInfo = new LinksInfo(ItemLinks);
            ItemLinks.LinkAdded += (s, l) => { if (l.Item.Manager == null && Manager != null) Manager.Items.Add(l.Item); };
        }
        public BarItemLinkCollection ItemLinks { get; } = new BarItemLinkCollection();
        public LinksInfo LinksPersistInfo { get; }
        public bool ShowNavigationHeader { get; set; }
        public event EventHandler Popup;
        public event EventHandler CloseUp;
        public event EventHandler GetItemData;
        public BarItemLink AddItem(BarItem item) => ItemLinks.Add(item);
        public BarItemLink InsertItem(BarItemLink beforeLink, BarItem item) { int i = beforeLink == null ? ItemLinks.Count : ItemLinks.IndexOf(beforeLink); return ItemLinks.Insert(i < 0 ? ItemLinks.Count : i, item); }
        public void AddItems(BarItem[] items) { foreach (var i in items) AddItem(i); }
        public void ClearLinks() => ItemLinks.Clear();
        public void BeginUpdate() { }
        public void EndUpdate() => OnChanged();
        protected internal void RaisePopup() { GetItemData?.Invoke(this, EventArgs.Empty); Popup?.Invoke(this, EventArgs.Empty); }
        protected internal void RaiseCloseUp() => CloseUp?.Invoke(this, EventArgs.Empty);
    }

    /// <summary>A sub-menu: its links are rebuilt each time it opens, so changes show.</summary>
    public partial class BarSubItem : BarCustomContainerItem {
        public BarSubItem() { }
        public BarSubItem(BarManager manager, string caption) : this() { manager?.Items.Add(this); Caption = caption; }
        public DefaultBoolean DrawMenuSideStrip { get; set; }
        public bool AllowDrawArrow { get; set; } = true;
        protected internal override IEnumerable<ToolStripItem> CreateViews(BarItemLink link, bool inMenu) {
            ToolStripDropDownItem d = inMenu ? (ToolStripDropDownItem)new ToolStripMenuItem() : new ToolStripDropDownButton();
            d.DropDown = new ToolStripDropDownMenu();
            d.DropDownOpening += (s, e) => { if (Manager != null) Manager.HighlightedLink = link; RaisePopup(); BarManager.FillItems(d.DropDown.Items, ItemLinks, true); };
            d.DropDownClosed += (s, e) => RaiseCloseUp();
            BarManager.FillItems(d.DropDown.Items, ItemLinks, true);
            yield return Register(d, link);
        }
    }

    /// <summary>Links shown in place of the item itself, inside the menu or bar that shows it.</summary>
    public partial class BarLinkContainerItem : BarCustomContainerItem {
        protected internal override IEnumerable<ToolStripItem> CreateViews(BarItemLink link, bool inMenu) {
            if (Visibility == BarItemVisibility.Never) yield break;
            var items = new List<ToolStripItem>();
            foreach (var l in ItemLinks) if (l.Visible) foreach (var v in l.Item.CreateViews(l, inMenu)) items.Add(v);
            foreach (var v in items) yield return v;
        }
    }
    public partial class BarButtonGroup : BarLinkContainerItem { }

    /// <summary>A list of strings shown as items in place; a click raises ListItemClick with the index.</summary>
    public partial class BarListItem : BarLinkContainerItem {
        public StringCollection Strings { get; } = new StringCollection();
        public int ItemIndex { get; set; } = -1;
        public bool ShowChecks { get; set; }
        public bool ShowNumbers { get; set; }
        public int DataIndex { get => ItemIndex; set => ItemIndex = value; }
        public BarButtonStyle ButtonStyle { get; set; }
        public bool ActAsDropDown { get; set; }
        public object DropDownControl { get; set; }
        public event ListItemClickEventHandler ListItemClick;
        /// <summary>Acts as if the user chose the string at the index.</summary>
        public void PerformListItemClick(int index) {
            ItemIndex = index;
            ListItemClick?.Invoke(this, new ListItemClickEventArgs(this, index));
            PerformClick(null);
        }
        protected internal override IEnumerable<ToolStripItem> CreateViews(BarItemLink link, bool inMenu) {
            if (Visibility == BarItemVisibility.Never) yield break;
            if (!inMenu) {
                var d = new ToolStripDropDownButton();
                d.DropDown = new ToolStripDropDownMenu();
                d.DropDownOpening += (s, e) => { RaisePopup(); FillStrings(d.DropDown.Items); };
                FillStrings(d.DropDown.Items);
                yield return Register(d, link);
                yield break;
            }
            for (int i = 0; i < Strings.Count; i++) {
                int index = i;
                var m = new ToolStripMenuItem(Strings[i]) { Checked = ShowChecks && i == ItemIndex, Enabled = Enabled, Tag = link };
                m.Click += (s, e) => PerformListItemClick(index);
                yield return m;
            }
        }
        void FillStrings(ToolStripItemCollection items) {
            items.Clear();
            for (int i = 0; i < Strings.Count; i++) { int index = i; var m = new ToolStripMenuItem(Strings[i]) { Checked = ShowChecks && i == ItemIndex }; m.Click += (s, e) => PerformListItemClick(index); items.Add(m); }
        }
    }

    /// <summary>The manager's tool bars as check items; a click shows or hides that bar.</summary>
    public partial class BarToolbarsListItem : BarLinkContainerItem {
        public bool ShowCustomizationItem { get; set; }
        public bool ShowDockPanels { get; set; }
        protected internal override IEnumerable<ToolStripItem> CreateViews(BarItemLink link, bool inMenu) {
            if (Manager == null || Visibility == BarItemVisibility.Never) yield break;
            foreach (var b in Manager.Bars) {
                if (b.IsMainMenu) continue;
                var bar = b;
                var m = new ToolStripMenuItem(b.Text) { Checked = b.Visible };
                m.Click += (s, e) => { bar.Visible = !bar.Visible; PerformClick(link); };
                yield return m;
            }
        }
    }


    public partial class BarOptions {
        public bool AllowQuickCustomization { get; set; } = true;
        public bool DrawDragBorder { get; set; } = true;
        public bool UseWholeRow { get; set; }
        public bool DisableClose { get; set; }
        public bool DisableCustomization { get; set; }
        public bool MultiLine { get; set; }
        public bool RotateWhenVertical { get; set; } = true;
        public bool DrawSizeGrip { get; set; }
        public bool AllowRename { get; set; }
        public bool AllowCollapse { get; set; }
        public bool Hidden { get; set; }
        public bool DrawBorder { get; set; } = true;
        public bool AutoPopupMode { get; set; }
    }

    /// <summary>A tool bar, main menu or status bar; its links are shown as a ToolStrip.</summary>
    public partial class Bar : IDisposable {
        internal ToolStrip Strip;
        public Bar() {
            ItemLinks.Owner = this;
            LinksPersistInfo = new LinksInfo(ItemLinks);
            ItemLinks.CollectionChanged += (s, e) => Manager?.RebuildBar(this);
            ItemLinks.LinkAdded += (s, l) => { if (l.Item.Manager == null && Manager != null) Manager.Items.Add(l.Item); };
        }
        public Bar(BarManager manager) : this() { manager?.Bars.Add(this); }
        public Bar(BarManager manager, string name) : this(manager) { BarName = name; Text = name; }
        public Bar(BarManager manager, string name, BarDockStyle dockStyle, Point location, string text) : this(manager, name) { DockStyle = dockStyle; Text = text; }
        public BarManager Manager { get; internal set; }
        public string BarName { get; set; } = "";
        public string Text { get; set; } = "";
        BarDockStyle dockStyle = BarDockStyle.Top; bool visible = true;
        public BarDockStyle DockStyle { get => dockStyle; set { dockStyle = value; Manager?.RebuildBar(this); } }
        public int DockCol { get; set; }
        public int DockRow { get; set; }
        public Point FloatLocation { get; set; }
        public Size FloatSize { get; set; }
        public Point Offset { get; set; }
        public BarOptions OptionsBar { get; } = new BarOptions();
        public BarItemLinkCollection ItemLinks { get; } = new BarItemLinkCollection();
        public LinksInfo LinksPersistInfo { get; }
        StandaloneBarDockControl standalone;
        public StandaloneBarDockControl StandaloneBarDockControl { get => standalone; set { standalone = value; Manager?.RebuildBar(this); } }
        public int BarItemHorzIndent { get; set; }
        public int BarItemVertIndent { get; set; }
        public BarCanDockStyle CanDockStyle { get; set; } = BarCanDockStyle.All;
        public bool Visible { get => visible; set { visible = value; if (Strip != null) Strip.Visible = value; } }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public bool IsMainMenu => Manager != null && Manager.MainMenu == this;
        public bool IsStatusBar => Manager != null && Manager.StatusBar == this;
        public BarItemLink AddItem(BarItem item) => ItemLinks.Add(item);
        public void AddItems(BarItem[] items) { foreach (var i in items) AddItem(i); }
        public BarItemLink InsertItem(BarItemLink beforeLink, BarItem item) { int i = beforeLink == null ? ItemLinks.Count : ItemLinks.IndexOf(beforeLink); return ItemLinks.Insert(i < 0 ? ItemLinks.Count : i, item); }
        public void ClearLinks() => ItemLinks.Clear();
        public void RemoveLink(BarItemLink link) => ItemLinks.Remove(link);
        public void ApplyDockRowCol() { }
        public void Dispose() { Strip?.Dispose(); }
    }

    public partial class Bars : DXCollection<Bar> {
        internal BarManager Manager;
        protected override void InsertItem(int index, Bar item) { item.Manager = Manager; base.InsertItem(index, item); }
        public Bar this[string barName] { get { foreach (var b in this) if (b.BarName == barName) return b; return null; } }
        public Bar Add(string name) { var b = new Bar { BarName = name, Text = name }; Add(b); return b; }
    }

    public partial class BarItems : DXCollection<BarItem> {
        internal BarManager Manager;
        protected override void InsertItem(int index, BarItem item) {
            item.Manager = Manager;
            if (item.Id < 0) item.Id = Manager.GetNewItemId();
            base.InsertItem(index, item);
        }
        public BarItem this[string name] { get { foreach (var i in this) if (i.Name == name) return i; return null; } }
        public BarItem FindById(int id) { foreach (var i in this) if (i.Id == id) return i; return null; }
    }

    public partial class BarDockControls : DXCollection<CustomBarDockControl> {
        internal BarManager Manager;
        protected override void InsertItem(int index, CustomBarDockControl item) { item.manager = Manager; base.InsertItem(index, item); }
        public CustomBarDockControl this[BarDockStyle dock] { get { foreach (var c in this) if (c.DockStyle == dock) return c; return null; } }
    }

    /// <summary>Holds the items and bars of a form and shows the bars in its dock controls.</summary>
    public partial class BarManager : Component, ISupportInitialize {
        int initCount; Control form; bool built;
        public BarManager() {
            Bars = new Bars { Manager = this };
            Items = new BarItems { Manager = this };
            DockControls = new BarDockControls { Manager = this };
            SelectionInfo = new ViewInfo.BarSelectionInfo(this);
            Bars.CollectionChanged += (s, e) => { if (built) Build(); };
        }
        public BarManager(IContainer container) : this() { container?.Add(this); }
        public Bars Bars { get; }
        public BarItems Items { get; }
        public BarDockControls DockControls { get; }
        public BarManagerCategoryCollection Categories { get; } = new BarManagerCategoryCollection();
        public RepositoryItemCollection RepositoryItems { get; } = new RepositoryItemCollection();
        internal ViewInfo.BarSelectionInfo SelectionInfo { get; }
        public Control Form { get => form; set { form = value; if (form != null && initCount == 0) { if (form.IsHandleCreated) Build(); else form.HandleCreated += (s, e) => { if (!built) Build(); }; } } }
        Bar mainMenu, statusBar;
        public Bar MainMenu { get => mainMenu; set { mainMenu = value; if (built) Build(); } }
        public Bar StatusBar { get => statusBar; set { statusBar = value; if (built) Build(); } }
        public int MaxItemId { get; set; }
        internal int GetNewItemId() => MaxItemId++;
        public bool AllowCustomization { get; set; } = true;
        public bool AllowQuickCustomization { get; set; } = true;
        public bool AllowShowToolbarsPopup { get; set; } = true;
        public bool AllowMoveBarOnToolbar { get; set; } = true;
        public bool ShowFullMenus { get; set; } = true;
        public bool ShowScreenTipsInToolbars { get; set; } = true;
        public bool ShowShortcutInScreenTips { get; set; } = true;
        public bool DockingEnabled { get; set; } = true;
        public bool CloseButtonAffectAllTabs { get; set; }
        public BarMdiMenuMergeStyle MdiMenuMergeStyle { get; set; }
        public object Images { get; set; }
        public object LargeImages { get; set; }
        public ImageCollectionStreamer ImageStream { get => (Images as ImageCollection)?.ImageStream; set { var c = new ImageCollection(); c.ImageStream = value; Images = c; } }
        public ToolTipController ToolTipController { get; set; }
        public object Controller { get; set; }
        public DevExpress.LookAndFeel.UserLookAndFeel LookAndFeel { get; } = new DevExpress.LookAndFeel.UserLookAndFeel();
        public bool IsCustomizing => false;
        public bool IsDesignMode => false;
        BarItemLink highlighted;
        /// <summary>The link the mouse is on, or the one whose drop-down opened last.</summary>
        public BarItemLink HighlightedLink {
            get => highlighted;
            internal set => highlighted = value;
        }
        public BarItemLink PressedLink { get; internal set; }
        public event ItemClickEventHandler ItemClick;
        internal void RaiseItemClick(ItemClickEventArgs e) { PressedLink = e.Link; ItemClick?.Invoke(this, e); }
        public object InternalGetService(Type serviceType) => serviceType == typeof(ViewInfo.BarSelectionInfo) ? SelectionInfo : null;
        public void BeginInit() => initCount++;
        public void EndInit() { if (--initCount <= 0) { initCount = 0; if (form != null) Build(); } }
        public void BeginUpdate() => initCount++;
        public void EndUpdate() => EndInit();
        public void ForceInitialize() => Build();
        /// <summary>Closes any open menu or popup of the bars.</summary>
        public void CloseMenus() { foreach (var b in Bars) if (b.Strip != null) foreach (ToolStripItem i in b.Strip.Items) if (i is ToolStripDropDownItem d) d.HideDropDown(); }
        public void ForceLinkCreate() { }
        public void SetPopupContextMenu(Control control, PopupMenuBase menu) {
            control.MouseUp += (s, e) => { if (e.Button == MouseButtons.Right) menu?.ShowPopup(control.PointToScreen(e.Location)); };
        }
        public PopupMenuBase GetPopupContextMenu(Control control) => null;

        internal IEnumerable<BarItemLink> AllLinks() {
            foreach (var b in Bars) foreach (var l in b.ItemLinks) yield return l;
            foreach (var i in Items) if (i is BarCustomContainerItem c) foreach (var l in c.ItemLinks) yield return l;
        }

        /// <summary>Builds a ToolStrip per bar and puts it in the dock control for its dock style.</summary>
        void Build() {
            if (form == null) return;
            built = true;
            foreach (var b in Bars) RebuildBar(b);
        }
        internal void RebuildBar(Bar bar) {
            if (!built || form == null || initCount > 0) return;
            var old = bar.Strip;
            ToolStrip strip;
            if (bar == MainMenu) strip = new MenuStrip();
            else if (bar == StatusBar) strip = new StatusStrip();
            else strip = new ToolStrip { GripStyle = ToolStripGripStyle.Hidden };
            strip.Text = bar.Text; strip.Visible = bar.Visible; strip.Tag = bar; strip.Font = form.Font;
            strip.Dock = DockStyle.Top;
            if (bar.OptionsBar.MultiLine) strip.LayoutStyle = ToolStripLayoutStyle.Flow;
            FillItems(strip.Items, bar.ItemLinks, bar == MainMenu);
            bar.Strip = strip;
            Control host = bar.DockStyle == BarDockStyle.Standalone ? (Control)bar.StandaloneBarDockControl : null;
            if (host == null) foreach (var c in DockControls) if (!(c is StandaloneBarDockControl) && c.DockStyle == bar.DockStyle) { host = c; break; }
            if (host == null) host = form;
            if (old != null) { old.Parent?.Controls.Remove(old); old.Dispose(); }
            if (bar.DockStyle == BarDockStyle.Left || bar.DockStyle == BarDockStyle.Right) { strip.LayoutStyle = ToolStripLayoutStyle.VerticalStackWithOverflow; strip.Dock = bar.DockStyle == BarDockStyle.Left ? DockStyle.Left : DockStyle.Right; }
            else if (bar.DockStyle == BarDockStyle.Bottom) { strip.Dock = DockStyle.Bottom; strip.CanOverflow = false; } // as a status strip: Mono's overflow, laid out late, put a link back over the first one
            host.Controls.Add(strip);
            if (host is CustomBarDockControl dc) dc.FitToStrips();
        }
        /// <summary>Fills a strip or menu with the views of links, separators where a group begins.</summary>
        internal static void FillItems(ToolStripItemCollection items, BarItemLinkCollection links, bool inMenu) {
            foreach (ToolStripItem old in new System.Collections.ArrayList(items)) old.Dispose();
            items.Clear();
            bool menu = inMenu || items.Count < 0;
            foreach (var l in links) {
                var views = new List<ToolStripItem>(l.Item.CreateViews(l, IsMenu(items, inMenu)));
                if (l.BeginGroup && items.Count > 0 && views.Count > 0) items.Add(new ToolStripSeparator());
                foreach (var v in views) items.Add(v);
            }
        }
        static bool IsMenu(ToolStripItemCollection items, bool inMenu) => inMenu;
    }

    /// <summary>A place on a form where bars are shown; it takes the height (or width) of its strips.</summary>
    public partial class CustomBarDockControl : Control {
        public CustomBarDockControl() { SetStyle(ControlStyles.Selectable, false); SetStyle(ControlStyles.SupportsTransparentBackColor, true); }
        internal BarManager manager;
        public BarManager Manager { get => manager; set { manager = value; if (value != null && !value.DockControls.Contains(this)) value.DockControls.Add(this); } }
        public virtual BarDockStyle DockStyle {
            get { switch (Dock) { case System.Windows.Forms.DockStyle.Top: return BarDockStyle.Top; case System.Windows.Forms.DockStyle.Bottom: return BarDockStyle.Bottom; case System.Windows.Forms.DockStyle.Left: return BarDockStyle.Left; case System.Windows.Forms.DockStyle.Right: return BarDockStyle.Right; default: return BarDockStyle.None; } }
        }
        /// <summary>Sizes itself to its strips.</summary>
        protected internal virtual void FitToStrips() {
            int h = 0, w = 0;
            foreach (Control c in Controls) if (c.Visible) { h += c.PreferredSize.Height; w += c.PreferredSize.Width; }
            if (Dock == System.Windows.Forms.DockStyle.Left || Dock == System.Windows.Forms.DockStyle.Right) Width = Controls.Count == 0 ? 0 : w; else Height = h;
        }
        protected override void OnControlAdded(ControlEventArgs e) { base.OnControlAdded(e); e.Control.VisibleChanged += (s, a) => FitToStrips(); }
    }
    public partial class BarDockControl : CustomBarDockControl {
        public BarDockControl() { }
        public BarDockControl(BarManager manager, BarDockStyle dock) { Manager = manager; }
    }
    /// <summary>A dock control placed anywhere on the form, showing the bars whose StandaloneBarDockControl it is.</summary>
    public partial class StandaloneBarDockControl : CustomBarDockControl {
        public override BarDockStyle DockStyle => BarDockStyle.Standalone;
        public bool AutoSize { get; set; } = true;
        public bool AutoSizeInLayoutControl { get; set; }
        public bool IsVertical { get; set; }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        protected internal override void FitToStrips() { if (AutoSize) base.FitToStrips(); }
    }

    /// <summary>A menu of links shown at a point as a ContextMenuStrip.</summary>
    public partial class PopupMenuBase : BarCustomContainerItem, ISupportInitialize {
        ContextMenuStrip shown;
        public PopupMenuBase() { }
        public PopupMenuBase(IContainer container) : this() { container?.Add(this); }
        public PopupMenuBase(BarManager manager) : this() { Manager = manager; }
        public new event CancelEventHandler BeforePopup;
        public new event EventHandler CloseUp;
        public bool Opened => shown != null && shown.Visible;
        public DefaultBoolean ShowCaption { get; set; }
        public string MenuCaption { get; set; } = "";
        public MenuAppearance MenuAppearance { get; } = new MenuAppearance();
        /// <summary>Raises BeforePopup (which may cancel) and fills a drop-down with the links.</summary>
        internal bool FillDropDown(ToolStripDropDown dd, bool raise = true) {
            if (raise) {
                var e = new CancelEventArgs(); BeforePopup?.Invoke(this, e);
                if (e.Cancel) { dd.Items.Clear(); return false; }
                RaisePopup();
            }
            BarManager.FillItems(dd.Items, ItemLinks, true);
            return true;
        }
        internal new void RaiseCloseUp() { CloseUp?.Invoke(this, EventArgs.Empty); base.RaiseCloseUp(); }
        public void ShowPopup(Point screenPoint) => ShowPopup(Manager, screenPoint);
        public void ShowPopup(BarManager manager, Point screenPoint) {
            if (manager != null && Manager == null) Manager = manager;
            var menu = new ContextMenuStrip();
            if (!FillDropDown(menu)) { menu.Dispose(); return; }
            menu.Closed += (s, e) => { RaiseCloseUp(); if (shown == menu) shown = null; };
            shown = menu;
            menu.Show(screenPoint);
        }
        public void HidePopup() { shown?.Close(); }
        public void BeginInit() { }
        public void EndInit() { }
    }
    public partial class PopupMenu : PopupMenuBase {
        public PopupMenu() { }
        public PopupMenu(IContainer container) : base(container) { }
        public PopupMenu(BarManager manager) : base(manager) { }
    }
    public partial class MenuAppearance {
        public AppearanceObject Menu { get; } = new AppearanceObject();
        public AppearanceObject MenuCaption { get; } = new AppearanceObject();
        public AppearanceObject HeaderItemAppearance { get; } = new AppearanceObject();
    }

}

namespace DevExpress.XtraBars.ViewInfo {
    /// <summary>The selection state of a BarManager; ClickLink acts as a click on a link.</summary>
    public partial class BarSelectionInfo {
        internal BarSelectionInfo(BarManager manager) { Manager = manager; }
        public BarManager Manager { get; }
        public BarItemLink HighlightedLink => Manager.HighlightedLink;
        public void ClickLink(BarItemLink link) { if (link != null) link.Item.PerformClick(link); }
        public void CloseAllPopups() { }
    }
}
