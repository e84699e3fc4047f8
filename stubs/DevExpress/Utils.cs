// Stand-in for DevExpress.Utils (see README.md): appearances, formats, tool tips, image collections, menus.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace DevExpress.Utils {
    public enum DefaultBoolean { True, False, Default }
    public enum HorzAlignment { Default, Near, Center, Far }
    public enum VertAlignment { Default, Top, Center, Bottom }
    public enum WordWrap { Default, Wrap, NoWrap }
    public enum Trimming { Default, None, Character, Word, EllipsisCharacter, EllipsisWord, EllipsisPath }
    public enum FormatType { None, Numeric, DateTime, Custom }
    public enum ToolTipAnchor { Default, Object, Cursor }
    public enum ToolTipIconType { None, Application, Asterisk, Error, Exclamation, Hand, Information, Question, Warning, WindLogo }

    /// <summary>A list that tells its owner when it changes, with AddRange as the designer code calls it.</summary>
    public partial class DXCollection<T> : Collection<T> {
        public event EventHandler CollectionChanged;
        public void AddRange(T[] items) { foreach (var i in items) Add(i); }
        public void AddRange(IEnumerable<T> items) { foreach (var i in items) Add(i); }
        protected override void InsertItem(int index, T item) { base.InsertItem(index, item); OnChanged(); }
        protected override void RemoveItem(int index) { base.RemoveItem(index); OnChanged(); }
        protected override void SetItem(int index, T item) { base.SetItem(index, item); OnChanged(); }
        protected override void ClearItems() { base.ClearItems(); OnChanged(); }
        protected void OnChanged() => CollectionChanged?.Invoke(this, EventArgs.Empty);
    }

    public partial class FormatInfo {
        public FormatType FormatType { get; set; }
        public string FormatString { get; set; } = "";
        public IFormatProvider Format { get; set; }
        /// <summary>The value formatted with FormatString ("{0:...}" or a plain .NET format string).</summary>
        public virtual string GetDisplayText(object val) {
            if (val == null || val is DBNull) return "";
            if (string.IsNullOrEmpty(FormatString) || FormatType == FormatType.None) return Convert.ToString(val);
            try {
                if (FormatString.Contains("{")) return string.Format(Format, FormatString, val);
                if (FormatType == FormatType.DateTime && !(val is DateTime) && DateTime.TryParse(Convert.ToString(val), out var d)) val = d;
                if (FormatType == FormatType.Numeric && !(val is IFormattable) && decimal.TryParse(Convert.ToString(val), out var n)) val = n;
                return val is IFormattable f ? f.ToString(FormatString, Format) : Convert.ToString(val);
            } catch (FormatException) { return Convert.ToString(val); }
        }
        public void Assign(FormatInfo info) { FormatType = info.FormatType; FormatString = info.FormatString; Format = info.Format; }
        public bool IsEmpty => FormatType == FormatType.None && string.IsNullOrEmpty(FormatString);
        public void Reset() { FormatType = FormatType.None; FormatString = ""; }
    }

    public partial class TextOptions {
        HorzAlignment h; VertAlignment v; WordWrap w;
        internal event EventHandler Changed;
        public HorzAlignment HAlignment { get => h; set { h = value; Changed?.Invoke(this, EventArgs.Empty); } }
        public VertAlignment VAlignment { get => v; set { v = value; Changed?.Invoke(this, EventArgs.Empty); } }
        public WordWrap WordWrap { get => w; set { w = value; Changed?.Invoke(this, EventArgs.Empty); } }
        public Trimming Trimming { get; set; }
        public StringFormat GetStringFormat() {
            var sf = new StringFormat();
            sf.Alignment = HAlignment == HorzAlignment.Center ? StringAlignment.Center : HAlignment == HorzAlignment.Far ? StringAlignment.Far : StringAlignment.Near;
            sf.LineAlignment = VAlignment == VertAlignment.Center ? StringAlignment.Center : VAlignment == VertAlignment.Bottom ? StringAlignment.Far : StringAlignment.Near;
            if (WordWrap == WordWrap.NoWrap) sf.FormatFlags |= StringFormatFlags.NoWrap;
            return sf;
        }
    }

    public partial class AppearanceOptions {
        public bool UseFont { get; set; }
        public bool UseForeColor { get; set; }
        public bool UseBackColor { get; set; }
        public bool UseBorderColor { get; set; }
        public bool UseTextOptions { get; set; }
        public bool UseImage { get; set; }
    }

    public partial class AppearanceObject : IDisposable {
        public AppearanceObject() { TextOptions.Changed += (s, e) => OnChanged(); }
        public AppearanceObject(string name) : this() { Name = name; }
        public string Name { get; set; }
        /// <summary>Raised when a colour, the font, the image or the text options change, so the owner shows them.</summary>
        public event EventHandler Changed;
        protected void OnChanged() => Changed?.Invoke(this, EventArgs.Empty);
        Font font;
        public Font Font { get { var f = font ?? Control.DefaultFont; return fontStyleDelta == FontStyle.Regular ? f : new Font(f, f.Style | fontStyleDelta); } set { font = value; Options.UseFont = value != null; OnChanged(); } }
        Color foreColor = Color.Empty, backColor = Color.Empty, backColor2 = Color.Empty;
        public Color ForeColor { get => foreColor; set { foreColor = value; Options.UseForeColor = !value.IsEmpty; OnChanged(); } }
        public Color BackColor { get => backColor; set { backColor = value; Options.UseBackColor = !value.IsEmpty; OnChanged(); } }
        public Color BackColor2 { get => backColor2; set { backColor2 = value; OnChanged(); } }
        public bool IsFontSet => font != null || fontStyleDelta != FontStyle.Regular;
        FontStyle fontStyleDelta;
        /// <summary>Styles added to the font (bold, italic…).</summary>
        public FontStyle FontStyleDelta { get => fontStyleDelta; set { fontStyleDelta = value; OnChanged(); } }
        public Color BorderColor { get; set; }
        public System.Drawing.Drawing2D.LinearGradientMode GradientMode { get; set; }
        public Image Image { get; set; }
        public TextOptions TextOptions { get; } = new TextOptions();
        public AppearanceOptions Options { get; } = new AppearanceOptions();
        public virtual void Assign(AppearanceObject source) {
            if (source == null) return;
            font = source.font; foreColor = source.foreColor; backColor = source.backColor; backColor2 = source.backColor2;
            BorderColor = source.BorderColor; Image = source.Image; GradientMode = source.GradientMode;
            TextOptions.HAlignment = source.TextOptions.HAlignment; TextOptions.VAlignment = source.TextOptions.VAlignment;
            TextOptions.WordWrap = source.TextOptions.WordWrap;
            Options.UseFont = source.Options.UseFont; Options.UseForeColor = source.Options.UseForeColor;
            Options.UseBackColor = source.Options.UseBackColor; Options.UseTextOptions = source.Options.UseTextOptions;
            OnChanged();
        }
        public virtual void Reset() { font = null; foreColor = backColor = backColor2 = Color.Empty; BorderColor = Color.Empty; Image = null; OnChanged(); }
        /// <summary>Hands the set colours and font to a WinForms control.</summary>
        public void ApplyTo(Control c) {
            if (c == null) return;
            if (!backColor.IsEmpty) { try { c.BackColor = backColor; } catch (ArgumentException) { } }
            if (!foreColor.IsEmpty) c.ForeColor = foreColor;
            if (IsFontSet) c.Font = Font;
        }
        public void Dispose() { }
        /// <summary>Fills the rectangle with BackColor.</summary>
        public void FillRectangle(Drawing.GraphicsCache cache, Rectangle bounds) {
            using (var b = new SolidBrush(BackColor.IsEmpty ? SystemColors.Window : BackColor)) cache.Graphics.FillRectangle(b, bounds);
        }
        /// <summary>Writes the text in Font and ForeColor, aligned by TextOptions.</summary>
        public void DrawString(Drawing.GraphicsCache cache, string text, Rectangle bounds) {
            using (var b = new SolidBrush(ForeColor.IsEmpty ? SystemColors.ControlText : ForeColor))
            using (var sf = TextOptions.GetStringFormat())
                cache.Graphics.DrawString(text ?? "", Font, b, bounds, sf);
        }
    }

    public partial class SerializableAppearanceObject : AppearanceObject { }

    public partial struct PointFloat {
        public PointFloat(float x, float y) { X = x; Y = y; }
        public PointFloat(PointF p) { X = p.X; Y = p.Y; }
        public float X { get; set; }
        public float Y { get; set; }
        public PointF ToPointF() => new PointF(X, Y);
        public static implicit operator PointF(PointFloat p) => new PointF(p.X, p.Y);
        public static implicit operator PointFloat(PointF p) => new PointFloat(p.X, p.Y);
    }

    public partial class KeyShortcut {
        public KeyShortcut() { }
        public KeyShortcut(Keys key) { Key = key; }
        public Keys Key { get; set; }
        public bool IsExist => Key != Keys.None;
        public static readonly KeyShortcut Empty = new KeyShortcut(Keys.None);
        public override string ToString() => Key == Keys.None ? "" : Key.ToString();
    }

    public partial class BaseToolTipItem {
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public Image Image { get; set; }
    }
    public partial class ToolTipItem : BaseToolTipItem {
        public string Text { get; set; } = "";
        public int LeftIndent { get; set; }
    }
    public partial class ToolTipTitleItem : ToolTipItem { }
    public partial class ToolTipItemCollection : DXCollection<BaseToolTipItem> {
        public ToolTipItem Add(string text) { var i = new ToolTipItem { Text = text }; Add(i); return i; }
        public ToolTipTitleItem AddTitle(string text) { var i = new ToolTipTitleItem { Text = text }; Add(i); return i; }
    }
    public partial class SuperToolTip {
        public ToolTipItemCollection Items { get; } = new ToolTipItemCollection();
        public int MaxWidth { get; set; }
        public bool AllowHtmlText { get; set; }
        /// <summary>The item texts, one a line, as a plain tool tip shows them.</summary>
        public override string ToString() {
            var lines = new List<string>();
            foreach (var i in Items) if (i is ToolTipItem t && !string.IsNullOrEmpty(t.Text)) lines.Add(t.Text);
            return string.Join(Environment.NewLine, lines);
        }
    }


    public partial class ToolTipControllerShowEventArgs : EventArgs {
        public ToolTipControllerShowEventArgs() { }
        public ToolTipControllerShowEventArgs(object selectedObject, string toolTip) { SelectedObject = selectedObject; ToolTip = toolTip; }
        public object SelectedObject { get; set; }
        public string ToolTip { get; set; }
        public string Title { get; set; }
        public SuperToolTip SuperTip { get; set; }
        public bool Show { get; set; } = true;
        public ToolTipIconType IconType { get; set; }
        public object SelectedControl { get; set; }
        public bool AllowHtmlText { get; set; }
    }
    public delegate void ToolTipControllerBeforeShowEventHandler(object sender, ToolTipControllerShowEventArgs e);

    /// <summary>Shows tool tips through a WinForms ToolTip; BeforeShow lets the caller change the text first.</summary>
    public partial class ToolTipController : Component {
        readonly ToolTip tip = new ToolTip();
        public ToolTipController() { }
        public ToolTipController(IContainer container) : this() { container?.Add(this); }
        public static ToolTipController DefaultController { get; } = new ToolTipController();
        public object ActiveObject { get; private set; }
        public int AutoPopDelay { get => tip.AutoPopDelay; set => tip.AutoPopDelay = value; }
        public int InitialDelay { get => tip.InitialDelay; set => tip.InitialDelay = value; }
        public int ReshowDelay { get => tip.ReshowDelay; set => tip.ReshowDelay = value; }
        public bool Rounded { get; set; }
        public bool ShowBeak { get; set; }
        public bool AllowHtmlText { get; set; }
        public ToolTipIconType IconType { get; set; }
        public bool Active { get => tip.Active; set => tip.Active = value; }
        public event ToolTipControllerBeforeShowEventHandler BeforeShow;
        public void SetToolTip(Control control, string text) => tip.SetToolTip(control, text);
        public string GetToolTip(Control control) => tip.GetToolTip(control);
        public void ShowHint(string text) => ShowHint(text, Cursor.Position);
        public void ShowHint(string text, Point location) => ShowHint(new ToolTipControllerShowEventArgs(null, text), location);
        public void ShowHint(ToolTipControllerShowEventArgs args, Point location) {
            ActiveObject = args.SelectedObject;
            BeforeShow?.Invoke(this, args);
            if (!args.Show) return;
            var f = Form.ActiveForm;
            var text = args.SuperTip != null ? args.SuperTip.ToString() : args.ToolTip;
            if (f != null && !string.IsNullOrEmpty(text)) tip.Show(text, f, f.PointToClient(location), AutoPopDelay > 0 ? AutoPopDelay : 5000);
        }
        public void HideHint() { var f = Form.ActiveForm; if (f != null) tip.Hide(f); ActiveObject = null; }
        protected override void Dispose(bool disposing) { if (disposing) tip.Dispose(); base.Dispose(disposing); }
    }

    [Serializable]
    public partial class ImageCollectionStreamer {
        public ImageCollectionStreamer() { }
        public ImageCollectionStreamer(ImageCollection collection) { Collection = collection; }
        public ImageCollection Collection { get; set; }
    }

    public partial class ImageCollectionImages : Collection<Image> {
        readonly Dictionary<int, string> keys = new Dictionary<int, string>();
        public void SetKeyName(int index, string name) => keys[index] = name;
        public string GetKeyName(int index) => keys.TryGetValue(index, out var k) ? k : "";
        public Image this[string key] { get { foreach (var kv in keys) if (kv.Value == key && kv.Key < Count) return this[kv.Key]; return null; } }
        public int IndexOf(string key) { foreach (var kv in keys) if (kv.Value == key) return kv.Key; return -1; }
        public void Add(Image image, string key) { Add(image); SetKeyName(Count - 1, key); }
        public void AddRange(Image[] images) { foreach (var i in images) Add(i); }
        public string[] Keys { get { var r = new string[Count]; for (int i = 0; i < Count; i++) r[i] = GetKeyName(i); return r; } }
    }

    /// <summary>A list of images with key names, the image list of bars and buttons.</summary>
    public partial class ImageCollection : Component, ISupportInitialize {
        public ImageCollection() { }
        public ImageCollection(IContainer container) : this() { container?.Add(this); }
        public ImageCollectionImages Images { get; } = new ImageCollectionImages();
        public Size ImageSize { get; set; } = new Size(16, 16);
        public Color TransparentColor { get; set; }
        public ImageCollectionStreamer ImageStream {
            get => new ImageCollectionStreamer(this);
            set { if (value?.Collection != null && value.Collection != this) foreach (var i in value.Collection.Images) Images.Add(i); }
        }
        public void AddImage(Image image) => Images.Add(image);
        public void AddImage(Image image, string key) => Images.Add(image, key);
        public void InsertImage(Image image, string key, Type resourceType, string resourceName) => Images.Add(image, key);
        public void InsertImage(Image image, string key, Type resourceType, string resourceName, int index) { Images.Insert(Math.Min(index, Images.Count), image); Images.SetKeyName(Math.Min(index, Images.Count - 1), key); }
        public void Clear() => Images.Clear();
        public void BeginInit() { }
        public void EndInit() { }
        public static Image GetImageListImage(object images, int index) {
            if (images is ImageCollection c) return index >= 0 && index < c.Images.Count ? c.Images[index] : null;
            if (images is ImageList l) return index >= 0 && index < l.Images.Count ? l.Images[index] : null;
            return null;
        }
    }


}

namespace DevExpress.Utils.Drawing {
    /// <summary>Holds the Graphics an appearance draws with.</summary>
    public partial class GraphicsCache : IDisposable {
        public GraphicsCache(Graphics g) { Graphics = g; }
        public GraphicsCache(PaintEventArgs e) { Graphics = e.Graphics; }
        public Graphics Graphics { get; }
        public void FillRectangle(Brush brush, Rectangle r) => Graphics.FillRectangle(brush, r);
        public void FillRectangle(Color color, Rectangle r) { using (var b = new SolidBrush(color)) Graphics.FillRectangle(b, r); }
        public void DrawRectangle(Pen pen, Rectangle r) => Graphics.DrawRectangle(pen, r);
        public void DrawString(string s, Font font, Brush brush, Rectangle r, StringFormat sf) => Graphics.DrawString(s, font, brush, r, sf);
        public Brush GetSolidBrush(Color color) => new SolidBrush(color);
        public Pen GetPen(Color color) => new Pen(color);
        public void Dispose() { }
    }
    public enum ObjectState { Normal = 0, Hot = 1, Pressed = 2, Disabled = 4, Selected = 8 }
    public partial class ObjectInfoArgs {
        public ObjectInfoArgs() { }
        public ObjectInfoArgs(GraphicsCache cache) { Cache = cache; }
        public Rectangle Bounds { get; set; }
        public GraphicsCache Cache { get; set; }
        public ObjectState State { get; set; }
        public Graphics Graphics => Cache?.Graphics;
    }
    public partial class ObjectPainter {
        public virtual Rectangle CalcBoundsByClientRectangle(ObjectInfoArgs e) => e.Bounds;
        public virtual Rectangle GetObjectClientRectangle(ObjectInfoArgs e) => e.Bounds;
    }
    /// <summary>Painter of a plain single-line border, one pixel each side.</summary>
    public partial class BorderPainter : ObjectPainter {
        public override Rectangle CalcBoundsByClientRectangle(ObjectInfoArgs e) { var r = e.Bounds; r.Inflate(1, 1); return new Rectangle(0, 0, r.Width, r.Height); }
        public override Rectangle GetObjectClientRectangle(ObjectInfoArgs e) { var r = e.Bounds; r.Inflate(-1, -1); return r; }
    }
}

namespace DevExpress.Utils.Menu {
    public partial class DXMenuItemCollection : DXCollection<DXMenuItem> { }

    /// <summary>A menu command; Click runs when it is chosen.</summary>
    public partial class DXMenuItem {
        public DXMenuItem() { }
        public DXMenuItem(string caption) { Caption = caption; }
        public DXMenuItem(string caption, EventHandler click) : this(caption) { if (click != null) Click += click; }
        public DXMenuItem(string caption, EventHandler click, Image image) : this(caption, click) { Image = image; }
        public string Caption { get; set; } = "";
        public object Tag { get; set; }
        public bool Enabled { get; set; } = true;
        public bool Visible { get; set; } = true;
        public bool BeginGroup { get; set; }
        public Image Image { get; set; }
        public Image ImageDisabled { get; set; }
        public Shortcut Shortcut { get; set; }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public event EventHandler Click;
        public void PerformClick() => OnClick();
        protected virtual void OnClick() => Click?.Invoke(this, EventArgs.Empty);
        /// <summary>The WinForms menu item that shows this one.</summary>
        public virtual ToolStripItem CreateToolStripItem() {
            var t = new ToolStripMenuItem(Caption, Image, (s, e) => OnClick()) { Enabled = Enabled, Visible = Visible, Tag = this };
            return t;
        }
    }
    public partial class DXMenuCheckItem : DXMenuItem {
        public DXMenuCheckItem() { }
        public DXMenuCheckItem(string caption) : base(caption) { }
        public DXMenuCheckItem(string caption, bool check) : base(caption) { Checked = check; }
        public DXMenuCheckItem(string caption, bool check, Image image, EventHandler checkedChanged) : base(caption) { Checked = check; Image = image; if (checkedChanged != null) CheckedChanged += checkedChanged; }
        bool isChecked;
        public bool Checked { get => isChecked; set { if (isChecked == value) return; isChecked = value; CheckedChanged?.Invoke(this, EventArgs.Empty); } }
        public event EventHandler CheckedChanged;
        protected override void OnClick() { Checked = !Checked; base.OnClick(); }
        public override ToolStripItem CreateToolStripItem() { var t = (ToolStripMenuItem)base.CreateToolStripItem(); t.Checked = Checked; return t; }
    }
    public partial class DXSubMenuItem : DXMenuItem {
        public DXSubMenuItem() { }
        public DXSubMenuItem(string caption) : base(caption) { }
        public DXSubMenuItem(string caption, EventHandler click) : base(caption, click) { }
        public DXMenuItemCollection Items { get; } = new DXMenuItemCollection();
        public event EventHandler BeforePopup;
        public override ToolStripItem CreateToolStripItem() {
            BeforePopup?.Invoke(this, EventArgs.Empty);
            var t = new ToolStripMenuItem(Caption, Image) { Enabled = Enabled, Visible = Visible, Tag = this };
            foreach (var i in Items) {
                if (i.BeginGroup && t.DropDownItems.Count > 0) t.DropDownItems.Add(new ToolStripSeparator());
                t.DropDownItems.Add(i.CreateToolStripItem());
            }
            return t;
        }
    }
    /// <summary>A menu shown at a point of a control as a ContextMenuStrip.</summary>
    public partial class DXPopupMenu : DXSubMenuItem {
        public DXPopupMenu() { }
        public DXPopupMenu(EventHandler beforePopup) { if (beforePopup != null) BeforePopup += beforePopup; }
        public void ShowPopup(Control control, Point pos) {
            var strip = new ContextMenuStrip();
            foreach (var i in Items) {
                if (i.BeginGroup && strip.Items.Count > 0) strip.Items.Add(new ToolStripSeparator());
                strip.Items.Add(i.CreateToolStripItem());
            }
            strip.Show(control, pos);
        }
    }
}
