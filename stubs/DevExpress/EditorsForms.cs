// Stand-in for DevExpress.XtraEditors forms, panels, labels, buttons and lists (see README.md): WinForms controls with the suite's members.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.LookAndFeel;
using DevExpress.XtraEditors.Controls;

namespace DevExpress.XtraEditors {
    /// <summary>A plain Form with the suite's look-and-feel settings.</summary>
    public partial class XtraForm : Form {
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public bool AllowFormSkin { get; set; } = true;
        public bool AllowMdiBar { get; set; }
        public DefaultBoolean FormBorderEffect { get; set; }
        public DefaultBoolean ShowMdiChildCaptionInParentTitle { get; set; }
        public string HtmlText { get => Text; set => Text = value; }
        public Image IconOptionsImage { get; set; }
        bool disposeAfterModal;
        /// <summary>A dialog that disposes itself while closing (after a message box of its own) leaves Mono's modal loop waiting: its disposal waits until the dialog has returned.</summary>
        protected override void Dispose(bool disposing) {
            if (disposing && Modal && IsHandleCreated) {
                if (!disposeAfterModal) { disposeAfterModal = true; EventHandler h = null; h = (s, e) => { if (Modal) return; Application.Idle -= h; Dispose(); }; Application.Idle += h; }
                return;
            }
            base.Dispose(disposing);
        }
        public new DialogResult ShowDialog() { var r = base.ShowDialog(); if (disposeAfterModal) Dispose(); return r; }
        public new DialogResult ShowDialog(IWin32Window owner) { var r = base.ShowDialog(owner); if (disposeAfterModal) Dispose(); return r; }
        /// <summary>Mono hides a window by unmapping it only; under a window manager a form hidden straight after Show was then
        /// mapped by the manager anyway, left on screen blank and active with the keys. Hiding also withdraws it (ICCCM), and
        /// when it held the activation or the focus its owner, else the application's next visible top-level form, is activated, as Windows does.</summary>
        protected override void SetVisibleCore(bool value) {
            bool held = !value && (ContainsFocus || ActiveForm == this);
            base.SetVisibleCore(value);
            if (value || !IsHandleCreated || !TopLevel) return;
            var x11 = typeof(Form).Assembly.GetType("System.Windows.Forms.XplatUIX11");
            var display = (IntPtr?)x11?.GetField("DisplayHandle", BindingFlags.Static | BindingFlags.NonPublic)?.GetValue(null) ?? IntPtr.Zero;
            if (display == IntPtr.Zero) return;
            var hwnd = typeof(Form).Assembly.GetType("System.Windows.Forms.Hwnd").GetMethod("ObjectFromHandle").Invoke(null, new object[] { Handle });
            lock (x11.GetField("XlibLock", BindingFlags.Static | BindingFlags.NonPublic).GetValue(null))
                XWithdrawWindow(display, (IntPtr)hwnd.GetType().GetProperty("WholeWindow").GetValue(hwnd), XDefaultScreen(display));
            if (!held) return;
            Form next = Owner?.Visible == true && Owner.TopLevel ? Owner : null;
            if (next == null) foreach (Form f in Application.OpenForms) if (f != this && f.Visible && f.TopLevel) next = f;
            next?.Activate();
        }
        [DllImport("libX11")] static extern int XWithdrawWindow(IntPtr display, IntPtr window, int screen);
        [DllImport("libX11")] static extern int XDefaultScreen(IntPtr display);
    }


    /// <summary>Message boxes shown through the WinForms MessageBox.</summary>
    public static partial class XtraMessageBox {
        public static bool AllowHtmlText { get; set; }
        public static DialogResult Show(string text) => MessageBox.Show(text);
        public static DialogResult Show(string text, string caption) => MessageBox.Show(text, caption);
        public static DialogResult Show(string text, string caption, MessageBoxButtons buttons) => MessageBox.Show(text, caption, buttons);
        public static DialogResult Show(string text, string caption, MessageBoxButtons buttons, MessageBoxIcon icon) => MessageBox.Show(text, caption, buttons, icon);
        public static DialogResult Show(string text, string caption, MessageBoxButtons buttons, MessageBoxIcon icon, MessageBoxDefaultButton defaultButton) => MessageBox.Show(text, caption, buttons, icon, defaultButton);
        public static DialogResult Show(IWin32Window owner, string text) => MessageBox.Show(owner, text);
        public static DialogResult Show(IWin32Window owner, string text, string caption) => MessageBox.Show(owner, text, caption);
        public static DialogResult Show(IWin32Window owner, string text, string caption, MessageBoxButtons buttons) => MessageBox.Show(owner, text, caption, buttons);
        public static DialogResult Show(IWin32Window owner, string text, string caption, MessageBoxButtons buttons, MessageBoxIcon icon) => MessageBox.Show(owner, text, caption, buttons, icon);
        public static DialogResult Show(IWin32Window owner, string text, string caption, MessageBoxButtons buttons, MessageBoxIcon icon, MessageBoxDefaultButton defaultButton) => MessageBox.Show(owner, text, caption, buttons, icon, defaultButton);
        public static DialogResult Show(UserLookAndFeel lookAndFeel, string text, string caption, MessageBoxButtons buttons, MessageBoxIcon icon) => MessageBox.Show(text, caption, buttons, icon);
    }

    /// <summary>A panel; its border follows BorderStyle (NoBorder, Simple…).</summary>
    public partial class PanelControl : Panel, ISupportInitialize {
        public PanelControl() { Appearance.Changed += (s, e) => Appearance.ApplyTo(this); base.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle; }
        BorderStyles borderStyle;
        public new BorderStyles BorderStyle {
            get => borderStyle;
            set { borderStyle = value; base.BorderStyle = value == BorderStyles.NoBorder ? System.Windows.Forms.BorderStyle.None : value == BorderStyles.Style3D ? System.Windows.Forms.BorderStyle.Fixed3D : System.Windows.Forms.BorderStyle.FixedSingle; }
        }
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public Image ContentImage { get; set; }
        public ContentAlignment ContentImageAlignment { get; set; }
        public bool AllowTouchScroll { get; set; }
        public void BeginInit() { }
        public void EndInit() { }
    }

    /// <summary>A panel with a caption line at its top.</summary>
    public partial class GroupControl : PanelControl {
        bool showCaption = true;
        public GroupControl() { AppearanceCaption.Changed += (s, e) => Invalidate(); SetStyle(ControlStyles.ResizeRedraw, true); UpdatePadding(); }
        public AppearanceObject AppearanceCaption { get; } = new AppearanceObject();
        public bool ShowCaption { get => showCaption; set { showCaption = value; UpdatePadding(); Invalidate(); } }
        public Locations CaptionLocation { get; set; }
        public HorzAlignment CaptionImageLocation { get; set; }
        public Image CaptionImage { get; set; }
        public GroupStyle GroupStyle { get; set; }
        int CaptionHeight => showCaption ? AppearanceCaption.Font.Height + 6 : 0;
        void UpdatePadding() { Padding = new Padding(2, CaptionHeight + 1, 2, 2); }
        protected override void OnTextChanged(EventArgs e) { base.OnTextChanged(e); Invalidate(); }
        protected override void OnPaint(PaintEventArgs e) {
            base.OnPaint(e);
            if (!showCaption) return;
            var r = new Rectangle(0, 0, Width, CaptionHeight);
            using (var b = new SolidBrush(AppearanceCaption.BackColor.IsEmpty ? SystemColors.ControlLight : AppearanceCaption.BackColor)) e.Graphics.FillRectangle(b, r);
            TextRenderer.DrawText(e.Graphics, Text, AppearanceCaption.Font, new Rectangle(4, 0, Width - 8, CaptionHeight),
                AppearanceCaption.ForeColor.IsEmpty ? SystemColors.ControlText : AppearanceCaption.ForeColor, TextFormatFlags.VerticalCenter | TextFormatFlags.Left | TextFormatFlags.EndEllipsis);
        }
    }
    public enum Locations { Default, Top, Bottom, Left, Right }
    public enum GroupStyle { Default, Title, Light, Card, Inherited }

    /// <summary>A Label whose Appearance sets font, colours and alignment.</summary>
    public partial class LabelControl : Label {
        LabelAutoSizeMode autoSizeMode = LabelAutoSizeMode.Default;
        BorderStyles borderStyle;
        public LabelControl() { base.AutoSize = true; Appearance.Changed += (s, e) => ApplyAppearance(); }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public AppearanceObject AppearanceDisabled { get; } = new AppearanceObject();
        public AppearanceObject AppearanceHovered { get; } = new AppearanceObject();
        public AppearanceObject AppearancePressed { get; } = new AppearanceObject();
        void ApplyAppearance() {
            Appearance.ApplyTo(this);
            var t = Appearance.TextOptions;
            bool top = t.VAlignment == VertAlignment.Top, bottom = t.VAlignment == VertAlignment.Bottom;
            switch (t.HAlignment) {
                case HorzAlignment.Center: TextAlign = top ? ContentAlignment.TopCenter : bottom ? ContentAlignment.BottomCenter : ContentAlignment.MiddleCenter; break;
                case HorzAlignment.Far: TextAlign = top ? ContentAlignment.TopRight : bottom ? ContentAlignment.BottomRight : ContentAlignment.MiddleRight; break;
                default: TextAlign = top ? ContentAlignment.TopLeft : bottom ? ContentAlignment.BottomLeft : ContentAlignment.MiddleLeft; break;
            }
            ApplyAutoSize();
        }
        /// <summary>None keeps the size; Vertical wraps within the width and grows down; otherwise the label fits its text.</summary>
        public LabelAutoSizeMode AutoSizeMode { get => autoSizeMode; set { autoSizeMode = value; ApplyAutoSize(); } }
        void ApplyAutoSize() {
            switch (autoSizeMode) {
                case LabelAutoSizeMode.None: base.AutoSize = false; MaximumSize = Size.Empty; break;
                case LabelAutoSizeMode.Vertical: MinimumSize = new Size(Width, 0); MaximumSize = new Size(Width, 0); base.AutoSize = true; break;
                default: MinimumSize = Size.Empty; MaximumSize = Size.Empty; base.AutoSize = true; break;
            }
        }
        /// <summary>In Vertical mode a width given by the code is kept and the text wraps within it.</summary>
        protected override void SetBoundsCore(int x, int y, int width, int height, BoundsSpecified specified) {
            if (autoSizeMode == LabelAutoSizeMode.Vertical && (specified & BoundsSpecified.Width) != 0 && width > 0 && MaximumSize.Width != width) {
                MaximumSize = Size.Empty; MinimumSize = new Size(width, 0); MaximumSize = new Size(width, 0);
            }
            base.SetBoundsCore(x, y, width, height, specified);
        }
        public new BorderStyles BorderStyle {
            get => borderStyle;
            set { borderStyle = value; base.BorderStyle = value == BorderStyles.NoBorder || value == BorderStyles.Default ? System.Windows.Forms.BorderStyle.None : System.Windows.Forms.BorderStyle.FixedSingle; }
        }
        public bool AllowHtmlString { get; set; }
        public bool LineVisible { get; set; }
        public Color LineColor { get; set; }
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public SuperToolTip SuperTip { get; set; }
        public string ToolTip { get; set; }
        public bool ShowLineShadow { get; set; }
        public object StyleController { get; set; }
    }

    public partial class SimpleButtonImageOptions {
        internal SimpleButton Owner;
        Image image; object imageList; int imageIndex = -1; ImageLocation location;
        public Image Image { get => image; set { image = value; Owner?.ApplyImage(); } }
        public object ImageList { get => imageList; set { imageList = value; Owner?.ApplyImage(); } }
        public int ImageIndex { get => imageIndex; set { imageIndex = value; Owner?.ApplyImage(); } }
        public ImageLocation Location { get => location; set { location = value; Owner?.ApplyImage(); } }
        public int ImageToTextIndent { get; set; }
        public string ImageUri { get; set; }
        public bool AllowGlyphSkinning { get; set; }
        public Image SvgImage { get; set; }
        public Size SvgImageSize { get; set; }
    }

    /// <summary>A Button with the suite's image options and appearance.</summary>
    public partial class SimpleButton : Button {
        public SimpleButton() { ImageOptions.Owner = this; Appearance.Changed += (s, e) => { Appearance.ApplyTo(this); if (Appearance.Image != null) base.Image = Appearance.Image; }; }
        public SimpleButtonImageOptions ImageOptions { get; } = new SimpleButtonImageOptions();
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public AppearanceObject AppearanceDisabled { get; } = new AppearanceObject();
        public AppearanceObject AppearanceHovered { get; } = new AppearanceObject();
        public AppearanceObject AppearancePressed { get; } = new AppearanceObject();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public ImageLocation ImageLocation { get => ImageOptions.Location; set => ImageOptions.Location = value; }
        public object ImageList { get => ImageOptions.ImageList; set => ImageOptions.ImageList = value; }
        public new int ImageIndex { get => ImageOptions.ImageIndex; set => ImageOptions.ImageIndex = value; }
        public new Image Image { get => ImageOptions.Image; set => ImageOptions.Image = value; }
        bool allowFocus = true;
        public bool AllowFocus { get => allowFocus; set { allowFocus = value; SetStyle(ControlStyles.Selectable, value); TabStop = value && TabStop; } }
        BorderStyles buttonStyle;
        public BorderStyles ButtonStyle { get => buttonStyle; set { buttonStyle = value; FlatStyle = value == BorderStyles.NoBorder || value == BorderStyles.Simple || value == BorderStyles.Flat || value == BorderStyles.HotFlat || value == BorderStyles.UltraFlat ? FlatStyle.Flat : FlatStyle.Standard; if (value == BorderStyles.NoBorder) FlatAppearance.BorderSize = 0; } }
        public bool AllowHtmlDraw { get; set; }
        public bool AutoWidthInLayoutControl { get; set; }
        public string ToolTip { get => toolTips.GetToolTip(this); set => toolTips.SetToolTip(this, value); }
        static readonly ToolTip toolTips = new ToolTip();
        public SuperToolTip SuperTip { get; set; }
        public ToolTipIconType ToolTipIconType { get; set; }
        public string ToolTipTitle { get; set; }
        public bool AllowGlyphSkinning { get; set; }
        public object StyleController { get; set; }
        /// <summary>Mono draws no caption on a button lower than its text line and margins (the small "Load" and "click to refresh" buttons), so it is drawn here.</summary>
        protected override void OnPaint(PaintEventArgs e) {
            base.OnPaint(e);
            if (Text.Length > 0 && base.Image == null && ClientSize.Height < TextRenderer.MeasureText(Text, Font).Height + 8)
                TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, Enabled ? ForeColor : SystemColors.GrayText, TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter | TextFormatFlags.EndEllipsis);
        }
        /// <summary>Shows the image of ImageOptions (or of its image list) where Location puts it.</summary>
        internal void ApplyImage() {
            var img = ImageOptions.Image ?? ImageCollection.GetImageListImage(ImageOptions.ImageList, ImageOptions.ImageIndex);
            base.Image = img;
            switch (ImageOptions.Location) {
                case ImageLocation.MiddleCenter: ImageAlign = ContentAlignment.MiddleCenter; TextImageRelation = TextImageRelation.Overlay; break;
                case ImageLocation.TopCenter: ImageAlign = ContentAlignment.TopCenter; TextImageRelation = TextImageRelation.ImageAboveText; break;
                case ImageLocation.TopLeft: ImageAlign = ContentAlignment.TopLeft; TextImageRelation = TextImageRelation.ImageBeforeText; break;
                case ImageLocation.MiddleRight: ImageAlign = ContentAlignment.MiddleRight; TextImageRelation = TextImageRelation.TextBeforeImage; break;
                case ImageLocation.BottomCenter: ImageAlign = ContentAlignment.BottomCenter; TextImageRelation = TextImageRelation.TextAboveImage; break;
                default: ImageAlign = ContentAlignment.MiddleLeft; TextImageRelation = img != null ? TextImageRelation.ImageBeforeText : TextImageRelation.Overlay; break;
            }
        }
    }

    /// <summary>A button that stays down when clicked (Checked); buttons of one GroupIndex release each other.</summary>
    public partial class CheckButton : SimpleButton {
        bool isChecked;
        public bool Checked {
            get => isChecked;
            set {
                if (isChecked == value) return;
                isChecked = value;
                FlatStyle = value ? FlatStyle.Flat : FlatStyle.Standard;
                if (value && GroupIndex >= 0 && Parent != null)
                    foreach (Control c in Parent.Controls) if (c is CheckButton b && b != this && b.GroupIndex == GroupIndex) b.Checked = false;
                CheckedChanged?.Invoke(this, EventArgs.Empty);
            }
        }
        public int GroupIndex { get; set; } = -1;
        public bool AllowAllUp { get; set; }
        public event EventHandler CheckedChanged;
        protected override void OnClick(EventArgs e) { if (!(isChecked && GroupIndex >= 0 && !AllowAllUp)) Checked = !Checked; base.OnClick(e); }
    }

    /// <summary>A button with a drop-down part showing DropDownControl (a PopupMenu or a control).</summary>
    public partial class DropDownButton : SimpleButton {
        public object DropDownControl { get; set; }
        public DropDownArrowStyle DropDownArrowStyle { get; set; }
        public bool ActAsDropDown { get; set; }
        protected override void OnClick(EventArgs e) {
            if (ActAsDropDown || DropDownArrowStyle == DropDownArrowStyle.Show && DropDownControl != null) ShowDropDown();
            else base.OnClick(e);
        }
        public void ShowDropDown() {
            if (DropDownControl is DevExpress.XtraBars.PopupMenu pm) pm.ShowPopup(PointToScreen(new Point(0, Height)));
            else if (DropDownControl is Control c) { var dd = new ToolStripDropDown(); dd.Items.Add(new ControlHost(c)); dd.Show(this, new Point(0, Height)); }
        }
        public void HideDropDown() { if (DropDownControl is DevExpress.XtraBars.PopupMenu pm) pm.HidePopup(); }
    }

    /// <summary>One side of a SplitContainerControl.</summary>
    public partial class SplitGroupPanel : GroupControl {
        public SplitGroupPanel() { ShowCaption = false; BorderStyle = BorderStyles.NoBorder; Dock = DockStyle.Fill; }
        int minSize;
        public int MinSize { get => minSize; set { minSize = value; Owner?.ApplyMinSizes(); } }
        internal SplitContainerControl Owner;
    }

    /// <summary>Two panels with a splitter (a WinForms SplitContainer inside); PanelVisibility hides one side.</summary>
    public partial class SplitContainerControl : Control, ISupportInitialize {
        readonly SplitContainer split = new SplitContainer { Dock = DockStyle.Fill };
        public SplitContainerControl() {
            SetStyle(ControlStyles.SupportsTransparentBackColor, true);
            Panel1 = new SplitGroupPanel { Owner = this }; Panel2 = new SplitGroupPanel { Owner = this };
            split.Panel1.Controls.Add(Panel1); split.Panel2.Controls.Add(Panel2);
            Controls.Add(split);
        }
        protected override Size DefaultSize => new Size(200, 100);
        public SplitGroupPanel Panel1 { get; }
        public SplitGroupPanel Panel2 { get; }
        /// <summary>Horizontal (the default) puts the panels side by side.</summary>
        public bool Horizontal { get => split.Orientation == Orientation.Vertical; set => split.Orientation = value ? Orientation.Vertical : Orientation.Horizontal; }
        int position = -1;
        public int SplitterPosition {
            get => position < 0 ? split.SplitterDistance : (FixedPanel == SplitFixedPanel.Panel2 ? SizeAlong - split.SplitterDistance - split.SplitterWidth : split.SplitterDistance);
            set { position = value; ApplyPosition(); SizePanels(); }
        }
        // the panels take their size as soon as the control has one, so that the designer anchors their controls to it
        protected override void OnSizeChanged(EventArgs e) { base.OnSizeChanged(e); split.Size = ClientSize; ApplyPosition(); SizePanels(); }
        void SizePanels() { Panel1.Size = split.Panel1.ClientSize; Panel2.Size = split.Panel2.ClientSize; }
        int SizeAlong => Horizontal ? split.Width : split.Height;
        void ApplyPosition() {
            if (position < 0) return;
            int d = FixedPanel == SplitFixedPanel.Panel2 ? SizeAlong - position - split.SplitterWidth : position;
            try { if (d > 0 && d < SizeAlong) split.SplitterDistance = d; } catch (Exception) { }
        }
        internal void ApplyMinSizes() { try { split.Panel1MinSize = Panel1.MinSize; split.Panel2MinSize = Panel2.MinSize; } catch (Exception) { } }
        protected override void OnLayout(LayoutEventArgs e) { base.OnLayout(e); ApplyPosition(); }
        SplitFixedPanel fixedPanel = SplitFixedPanel.Panel1;
        public SplitFixedPanel FixedPanel { get => fixedPanel; set { fixedPanel = value; split.FixedPanel = value == SplitFixedPanel.Panel1 ? System.Windows.Forms.FixedPanel.Panel1 : value == SplitFixedPanel.Panel2 ? System.Windows.Forms.FixedPanel.Panel2 : System.Windows.Forms.FixedPanel.None; } }
        public bool IsSplitterFixed { get => split.IsSplitterFixed; set => split.IsSplitterFixed = value; }
        SplitPanelVisibility visibility;
        public SplitPanelVisibility PanelVisibility {
            get => visibility;
            set { visibility = value; split.Panel1Collapsed = value == SplitPanelVisibility.Panel2; split.Panel2Collapsed = value == SplitPanelVisibility.Panel1; }
        }
        public SplitCollapsePanel CollapsePanel { get; set; }
        public bool IsPanelCollapsed => split.Panel1Collapsed || split.Panel2Collapsed;
        public bool Collapsed {
            get => CollapsePanel == SplitCollapsePanel.Panel1 ? split.Panel1Collapsed : CollapsePanel == SplitCollapsePanel.Panel2 && split.Panel2Collapsed;
            set { if (CollapsePanel == SplitCollapsePanel.Panel1) split.Panel1Collapsed = value; else if (CollapsePanel == SplitCollapsePanel.Panel2) split.Panel2Collapsed = value; }
        }
        BorderStyles borderStyle;
        public BorderStyles BorderStyle { get => borderStyle; set { borderStyle = value; split.BorderStyle = value == BorderStyles.NoBorder ? System.Windows.Forms.BorderStyle.None : System.Windows.Forms.BorderStyle.FixedSingle; } }
        public bool ShowCaption { get; set; }
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public void BeginInit() { }
        public void EndInit() { ApplyMinSizes(); ApplyPosition(); }
    }

    /// <summary>A panel that scrolls its contents.</summary>
    public partial class XtraScrollableControl : ScrollableControl {
        public XtraScrollableControl() { AutoScroll = true; }
        public bool AlwaysScrollActiveControlIntoView { get; set; } = true;
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public bool FireScrollEventOnMouseWheel { get; set; }
    }

    /// <summary>A ListBox with the suite's item members (ItemCount, GetItemValue, Appearance…).</summary>
    public partial class ListBoxControl : ListBox, ISupportInitialize {
        public ListBoxControl() { Appearance.Changed += (s, e) => Appearance.ApplyTo(this); }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public int ItemCount => Items.Count;
        public string ToolTip { get; set; }
        public object GetItem(int index) => index >= 0 && index < Items.Count ? Items[index] : null;
        public object GetItemValue(int index) { var i = GetItem(index); if (i is ListBoxItem li) return li.Value; return string.IsNullOrEmpty(ValueMember) ? i : FilterItemOnProperty(i, ValueMember); }
        public bool HotTrackItems { get; set; }
        public bool HighlightedItemStyle { get; set; }
        SortOrder sortOrder;
        public SortOrder SortOrder { get => sortOrder; set { sortOrder = value; Sorted = value != SortOrder.None; } }
        public new BorderStyles BorderStyle { get; set; }
        public object StyleController { get; set; }
        public object MenuManager { get; set; }
        public void BeginInit() { }
        public void EndInit() { }
    }

    /// <summary>The items of a checked list: values (or CheckedListBoxItems) with check states.</summary>
    public partial class CheckedListBoxItemCollection : System.Collections.IEnumerable {
        readonly CheckedListBoxControl owner;
        internal CheckedListBoxItemCollection(CheckedListBoxControl owner) { this.owner = owner; }
        CheckedListBox.ObjectCollection Inner => owner.BaseItems;
        public int Count => Inner.Count;
        public object this[int index] { get => Inner[index]; set => Inner[index] = value; }
        // a value is held as a CheckedListBoxItem, as the suite does, so Items(i) answers Value and CheckState
        public int Add(object value) => Add(value as CheckedListBoxItem ?? new CheckedListBoxItem(value));
        public int Add(object value, bool isChecked) => Add(new CheckedListBoxItem(value, isChecked));
        public int Add(object value, CheckState state) => Add(new CheckedListBoxItem(value, state));
        public int Add(object value, CheckState state, bool enabled) => Add(new CheckedListBoxItem(value, null, state, enabled));
        public int Add(object value, string description) => Add(new CheckedListBoxItem(value, description));
        public int Add(object value, string description, CheckState state, bool enabled) => Add(new CheckedListBoxItem(value, description, state, enabled));
        public int Add(CheckedListBoxItem item) { item.Owner = owner; return Inner.Add(item, item.CheckState); }
        public void AddRange(object[] items) { foreach (var i in items) Add(i); }
        public void AddRange(CheckedListBoxItem[] items) { foreach (var i in items) Add(i); }
        public void Insert(int index, object value) => Inner.Insert(index, value);
        public void Remove(object value) => Inner.Remove(value);
        public void RemoveAt(int index) => Inner.RemoveAt(index);
        public void Clear() => Inner.Clear();
        public int IndexOf(object value) => Inner.IndexOf(value);
        public bool Contains(object value) => Inner.Contains(value);
        public void BeginUpdate() => owner.BeginUpdate();
        public void EndUpdate() => owner.EndUpdate();
        public System.Collections.IEnumerator GetEnumerator() => Inner.GetEnumerator();
    }

    /// <summary>A CheckedListBox whose ItemCheck passes the suite's arguments after the check has changed; CheckedItems gives values.</summary>
    public partial class CheckedListBoxControl : CheckedListBox, ISupportInitialize {
        bool fromCode;
        public CheckedListBoxControl() {
            CheckOnClick = true;
            Items = new CheckedListBoxItemCollection(this);
            base.ItemCheck += (s, e) => {
                if (e.Index < base.Items.Count && base.Items[e.Index] is CheckedListBoxItem ci) ci.SetState(e.NewValue);
                if (fromCode || !IsHandleCreated) return;
                int i = e.Index; var st = e.NewValue;
                BeginInvoke((Action)(() => ItemCheck?.Invoke(this, new Controls.ItemCheckEventArgs(i, st))));
            };
        }
        internal ObjectCollection BaseItems => base.Items;
        public new CheckedListBoxItemCollection Items { get; }
        public new event Controls.ItemCheckEventHandler ItemCheck;
        /// <summary>Sets the state and then raises ItemCheck, as a click does.</summary>
        public new void SetItemCheckState(int index, CheckState state) {
            if (GetItemCheckState(index) == state) return;
            fromCode = true;
            try { base.SetItemCheckState(index, state); } finally { fromCode = false; }
            ItemCheck?.Invoke(this, new Controls.ItemCheckEventArgs(index, state));
        }
        public new void SetItemChecked(int index, bool value) => SetItemCheckState(index, value ? CheckState.Checked : CheckState.Unchecked);
        /// <summary>The values of the checked items.</summary>
        public new List<object> CheckedItems { get { var r = new List<object>(); foreach (int i in CheckedIndices) r.Add(GetItemValue(i)); return r; } }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public int ItemCount => base.Items.Count;
        public int CheckedItemsCount => CheckedIndices.Count;
        public void CheckAll() { for (int i = 0; i < base.Items.Count; i++) SetItemChecked(i, true); }
        public void UnCheckAll() { for (int i = 0; i < base.Items.Count; i++) SetItemChecked(i, false); }
        public object GetItemValue(int index) { var i = index >= 0 && index < base.Items.Count ? base.Items[index] : null; return i is ListBoxItem li ? li.Value : i; }
        public string GetItemText(int index) => Convert.ToString(index >= 0 && index < base.Items.Count ? base.Items[index] : null);
        public new BorderStyles BorderStyle { get; set; }
        public bool HotTrackItems { get; set; }
        public object StyleController { get; set; }
        public void BeginInit() { }
        public void EndInit() { }
    }

    public partial class StyleController : Component {
        public StyleController() { }
        public StyleController(IContainer container) : this() { container?.Add(this); }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public BorderStyles BorderStyle { get; set; }
    }
}

namespace DevExpress.XtraEditors.Repository {
    /// <summary>Holds a DefaultBoolean setting.</summary>
}

namespace DevExpress.XtraEditors.ViewInfo {
    using DevExpress.Utils.Drawing;

    /// <summary>Can tell the height it needs for a width.</summary>
    public interface IHeightAdaptable { int CalcHeight(GraphicsCache cache, int width); }

    /// <summary>The bounds of an editor and its text area.</summary>
    public partial class BaseEditViewInfo {
        public BaseEditViewInfo(BaseEdit owner) { OwnerEdit = owner; }
        public BaseEdit OwnerEdit { get; }
        public Rectangle Bounds => new Rectangle(Point.Empty, OwnerEdit.Size);
        public Rectangle ClientRect { get { var r = Bounds; r.Inflate(-1, -1); return r; } }
        public Rectangle MaskBoxRect => OwnerEdit.Inner != null ? OwnerEdit.Inner.Bounds : ClientRect;
        public ObjectPainter BorderPainter { get; } = new BorderPainter();
        public object EditValue => OwnerEdit.EditValue;
        public string DisplayText => OwnerEdit.Text;
    }

    /// <summary>A memo's view info: CalcHeight measures its text wrapped to a width.</summary>
    public partial class MemoEditViewInfo : BaseEditViewInfo, IHeightAdaptable {
        public MemoEditViewInfo(BaseEdit owner) : base(owner) { }
        public int CalcHeight(GraphicsCache cache, int width) {
            var text = OwnerEdit.Text;
            var size = TextRenderer.MeasureText(cache.Graphics, string.IsNullOrEmpty(text) ? " " : text, OwnerEdit.Font, new Size(Math.Max(1, width), int.MaxValue), TextFormatFlags.WordBreak | TextFormatFlags.TextBoxControl);
            return size.Height + 4;
        }
    }
}

