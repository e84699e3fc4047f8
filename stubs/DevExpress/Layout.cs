// Stand-in for DevExpress.XtraLayout (see README.md): LayoutControl places each item's control at the item's bounds, widths scaled to fit.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraLayout.Utils {
    public enum LayoutVisibility { Always, Never, OnlyInCustomization, OnlyInRuntime }
    public partial struct Padding {
        public Padding(int all) : this(all, all, all, all) { }
        public Padding(int left, int right, int top, int bottom) { Left = left; Right = right; Top = top; Bottom = bottom; }
        public int Left { get; set; }
        public int Right { get; set; }
        public int Top { get; set; }
        public int Bottom { get; set; }
        public int All { get => Left; set { Left = Right = Top = Bottom = value; } }
        public int Width => Left + Right;
        public int Height => Top + Bottom;
        public static readonly Padding Empty = new Padding(0);
    }
}

namespace DevExpress.XtraLayout {
    using DevExpress.XtraLayout.Utils;
    public enum SizeConstraintsType { Default, SupportHorzAlignment, Custom }

    /// <summary>An area of a layout at Location with Size.</summary>
    public partial class BaseLayoutItem : Component, ISupportInitialize {
        public string Name { get; set; } = "";
        public string Text { get; set; } = "";
        public string CustomizationFormText { get; set; } = "";
        public Point Location { get; set; }
        public Size Size { get; set; }
        public int Width { get => Size.Width; set => Size = new Size(value, Size.Height); }
        public int Height { get => Size.Height; set => Size = new Size(Size.Width, value); }
        public Rectangle Bounds => new Rectangle(Location, Size);
        public Utils.Padding Padding { get; set; } = new Utils.Padding(2);
        public Utils.Padding Spacing { get; set; }
        public bool TextVisible { get; set; } = true;
        public Size TextSize { get; set; }
        public int TextToControlDistance { get; set; } = 5;
        public bool ShowInCustomizationForm { get; set; } = true;
        public bool AllowHotTrack { get; set; }
        public Size MinSize { get; set; }
        public Size MaxSize { get; set; }
        public SizeConstraintsType SizeConstraintsType { get; set; }
        LayoutVisibility visibility;
        public LayoutVisibility Visibility { get => visibility; set { visibility = value; Owner?.PerformLayout(); } }
        public bool Visible => visibility == LayoutVisibility.Always || visibility == LayoutVisibility.OnlyInRuntime;
        public AppearanceObject AppearanceItemCaption { get; } = new AppearanceObject();
        public LayoutGroup Parent { get; internal set; }
        public LayoutControl Owner { get; internal set; }
        public object Tag { get; set; }
        public void BeginInit() { }
        public void EndInit() { }
    }

    /// <summary>An item holding one control; the control fills the item less its padding and caption.</summary>
    public partial class LayoutControlItem : BaseLayoutItem {
        public LayoutControlItem() { }
        public LayoutControlItem(LayoutControl layout, Control control) { Control = control; layout?.Root.Items.Add(this); }
        public Control Control { get; set; }
        public Size ControlMaxSize { get; set; }
        public Size ControlMinSize { get; set; }
        public bool FillControlToClientArea { get; set; } = true;
    }
    /// <summary>An item showing only its text.</summary>
    public partial class SimpleLabelItem : BaseLayoutItem { internal Label View; }

    public partial class LayoutGroupItemCollection : DXCollection<BaseLayoutItem> {
        internal LayoutGroup Group;
        protected override void InsertItem(int index, BaseLayoutItem item) { item.Parent = Group; item.Owner = Group.Owner; base.InsertItem(index, item); }
    }

    public partial class LayoutGroup : BaseLayoutItem {
        public LayoutGroup() { Items = new LayoutGroupItemCollection { Group = this }; }
        public LayoutGroupItemCollection Items { get; }
        public bool GroupBordersVisible { get; set; } = true;
        public DefaultBoolean EnableIndentsWithoutBorders { get; set; }
        public bool ExpandButtonVisible { get; set; }
        public bool Expanded { get; set; } = true;
        public LayoutControlItem AddItem(string text, Control control) { var i = new LayoutControlItem { Text = text, Control = control }; Items.Add(i); return i; }
        public LayoutControlItem AddItem() { var i = new LayoutControlItem(); Items.Add(i); return i; }
        public LayoutControlGroup AddGroup(string text) { var g = new LayoutControlGroup { Text = text }; Items.Add(g); return g; }
    }
    public partial class LayoutControlGroup : LayoutGroup { }

    public partial class OptionsCustomizationForm {
        public Rectangle DesignTimeCustomizationFormPositionAndSize { get; set; }
        public bool ShowLayoutTreeView { get; set; } = true;
        public bool ShowPropertyGrid { get; set; }
    }
    public partial class OptionsView {
        public bool UseDefaultDragAndDropRendering { get; set; } = true;
        public bool AlwaysScrollActiveControlIntoView { get; set; } = true;
    }

    /// <summary>A container placing each item's control at the item's bounds (scaled to the control's width).</summary>
    public partial class LayoutControl : Control, ISupportInitialize {
        LayoutControlGroup root;
        int initCount;
        public LayoutControl() { SetStyle(ControlStyles.SupportsTransparentBackColor, true); Root = new LayoutControlGroup { Name = "Root", GroupBordersVisible = false }; }
        public LayoutControlGroup Root { get => root; set { root = value; SetOwner(value); PerformLayout(); } }
        void SetOwner(BaseLayoutItem item) {
            if (item == null) return;
            item.Owner = this;
            if (item is LayoutGroup g) foreach (var i in g.Items) SetOwner(i);
        }
        public OptionsCustomizationForm OptionsCustomizationForm { get; } = new OptionsCustomizationForm();
        public OptionsView OptionsView { get; } = new OptionsView();
        public DevExpress.LookAndFeel.UserLookAndFeel LookAndFeel { get; } = new DevExpress.LookAndFeel.UserLookAndFeel();
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public bool AllowCustomization { get; set; }
        public void BeginInit() => initCount++;
        public void EndInit() { if (--initCount <= 0) { initCount = 0; SetOwner(root); PerformLayout(); } }
        public void BeginUpdate() => BeginInit();
        public void EndUpdate() => EndInit();
        public LayoutControlItem GetItemByControl(Control control) => Find(root, control);
        static LayoutControlItem Find(BaseLayoutItem item, Control c) {
            if (item is LayoutControlItem li && li.Control == c) return li;
            if (item is LayoutGroup g) foreach (var i in g.Items) { var r = Find(i, c); if (r != null) return r; }
            return null;
        }
        public LayoutControlItem AddItem(string text, Control control) { if (control.Parent != this) Controls.Add(control); return root.AddItem(text, control); }

        protected override void OnLayout(LayoutEventArgs levent) {
            base.OnLayout(levent);
            if (initCount > 0 || root == null) return;
            int indent = root.GroupBordersVisible || root.EnableIndentsWithoutBorders == DefaultBoolean.True ? 10 : 0;
            var design = root.Size.IsEmpty ? ClientSize : root.Size;
            float sx = design.Width > 2 * indent ? (float)(ClientSize.Width - 2 * indent) / (design.Width - 2 * indent) : 1f;
            float sy = design.Height > 2 * indent ? (float)(ClientSize.Height - 2 * indent) / (design.Height - 2 * indent) : 1f;
            Place(root, new Point(indent, indent), sx, sy);
        }
        void Place(LayoutGroup group, Point origin, float sx, float sy) {
            foreach (var item in group.Items) {
                var r = new Rectangle(origin.X + (int)(item.Location.X * sx), origin.Y + (int)(item.Location.Y * sy), (int)(item.Size.Width * sx), (int)(item.Size.Height * sy));
                if (item is LayoutGroup g) { Place(g, r.Location, sx, sy); continue; }
                var p = item.Padding;
                r = new Rectangle(r.X + p.Left, r.Y + p.Top, Math.Max(0, r.Width - p.Width), Math.Max(0, r.Height - p.Height));
                if (item is SimpleLabelItem s) {
                    if (s.View == null) { s.View = new Label { AutoSize = false }; Controls.Add(s.View); }
                    s.View.Text = s.Text; s.View.Font = s.AppearanceItemCaption.Font; s.View.Bounds = r; s.View.Visible = s.Visible;
                    continue;
                }
                if (!(item is LayoutControlItem li) || li.Control == null) continue;
                if (li.TextVisible && !string.IsNullOrWhiteSpace(li.Text)) {
                    int tw = (li.TextSize.Width > 0 ? li.TextSize.Width : TextRenderer.MeasureText(li.Text, Font).Width) + li.TextToControlDistance;
                    r = new Rectangle(r.X + tw, r.Y, Math.Max(0, r.Width - tw), r.Height);
                }
                if (li.Control.Parent != this) Controls.Add(li.Control);
                li.Control.Bounds = r;
                li.Control.Visible = li.Visible;
            }
        }
    }
}

