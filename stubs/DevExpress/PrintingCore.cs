// Stand-in for the DevExpress printing system (see README.md): a document of laid-out pages, its commands, export and print.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Printing;
using System.IO;
using System.Linq;
using System.Text;
using System.Windows.Forms;
using System.Xml.Linq;

namespace DevExpress.XtraPrinting {
    [Flags] public enum BorderSide { None = 0, Left = 1, Top = 2, Right = 4, Bottom = 8, All = 15 }
    public enum TextAlignment { TopLeft = 1, TopCenter = 2, TopRight = 4, MiddleLeft = 16, MiddleCenter = 32, MiddleRight = 64, BottomLeft = 256, BottomCenter = 512, BottomRight = 1024, TopJustify = 8, MiddleJustify = 128, BottomJustify = 2048 }
    public enum ImageSizeMode { Normal, StretchImage, ZoomImage, AutoSize, CenterImage, Squeeze, Tile }
    public enum PageInfo { None, Number, NumberOfTotal, RomanLowNumber, RomanHiNumber, DateTime, UserName, Total }
    public enum BorderDashStyle { Solid, Dash, Dot, DashDot, DashDotDot, Double }
    public enum ColumnLayout { DownThenAcross, AcrossThenDown }
    public enum CommandVisibility { None = 0, Menu = 1, Toolbar = 2, All = 3 }
    public enum MarginSide { Left, Right, Top, Bottom, All }
    public enum SaveMode { UsingSaveFileDialog, UsingDefaultPath }
    public enum PrintingSystemCommand {
        None, Parameters, PrintDirect, Print, DocumentMap, PageSetup, ExportFile, ShowMarginsWarning, ZoomOut, ZoomIn, Zoom, Watermark,
        ViewParameters, ViewFacing, ViewContinuous, View, StopPageBuilding, SendXlsx, SendXls, SendTxt, SendRtf, SendPdf, SendMht,
        SendGraphic, SendFile, SendCsv, Scale, SaveFile, PreviousPage, PageBackground, OpenFile, NextPage, MultiplePages, Margins,
        Magnifier, LastPage, HandTool, FirstPage, Find, File, ExportXlsx, ExportXls, ExportTxt, ExportRtf, ExportPdf, ExportMht,
        ExportHtm, ExportGraphic, ExportCsv, EditPageHF, Customize, ClosePreview, Background, FillBackground, SubmitParameters, Thumbnails
    }

    /// <summary>Inner spacing of a control in report units (Dpi units per inch).</summary>
    public partial struct PaddingInfo {
        public PaddingInfo(int left, int right, int top, int bottom, float dpi) : this() { Left = left; Right = right; Top = top; Bottom = bottom; Dpi = dpi; }
        public PaddingInfo(int left, int right, int top, int bottom) : this(left, right, top, bottom, 100f) { }
        public PaddingInfo(int all, float dpi) : this(all, all, all, all, dpi) { }
        public int Left { get; set; }
        public int Right { get; set; }
        public int Top { get; set; }
        public int Bottom { get; set; }
        public float Dpi { get; set; }
        public int All { get => Left; set { Left = Right = Top = Bottom = value; } }
        public static readonly PaddingInfo Empty = new PaddingInfo();
    }

    public delegate void MarginsChangeEventHandler(object sender, MarginsChangeEventArgs e);
    public partial class MarginsChangeEventArgs : EventArgs {
        public MarginsChangeEventArgs(MarginSide side, float value) { Side = side; Value = value; }
        public MarginSide Side { get; }
        public float Value { get; set; }
    }
    public delegate void PrintDocumentEventHandler(object sender, PrintDocumentEventArgs e);
    public partial class PrintDocumentEventArgs : EventArgs {
        public PrintDocumentEventArgs(PrintDocument document) { PrintDocument = document; }
        public PrintDocument PrintDocument { get; }
    }

    public partial interface IPrintControl { PrintingSystemBase PrintingSystem { get; } }
    public partial interface ICommandHandler {
        void HandleCommand(PrintingSystemCommand command, object[] args, IPrintControl printControl, ref bool handled);
        bool CanHandleCommand(PrintingSystemCommand command, IPrintControl printControl);
    }

    /// <summary>One laid-out item of a page; coordinates in hundredths of an inch from the page's top left.</summary>
    public partial class PageItem {
        public RectangleF Bounds;
        public string Text;
        public List<Tuple<string, PointF>> Lines = new List<Tuple<string, PointF>>();
        public Font Font;
        public Color ForeColor = Color.Black, BackColor = Color.Transparent, BorderColor = Color.Black;
        public BorderSide Borders;
        public float BorderWidth = 1;
        public bool IsLine; public PointF LineStart, LineEnd; public float LineWidth = 1;
        public Image Image; public ImageSizeMode Sizing;
        public object Source;
        public Func<int, int, string> PageText;
    }

    public partial class Page {
        public Page(SizeF size) { Size = size; }
        /// <summary>Page size in hundredths of an inch.</summary>
        public SizeF Size;
        public List<PageItem> Items = new List<PageItem>();
    }

    /// <summary>Draws and measures page items.</summary>
    public static partial class PageRenderer {
        static readonly Dictionary<string, Font> fonts = new Dictionary<string, Font>();
        static Graphics measure;
        public static Font WorldFont(Font f) {
            if (f == null) f = new Font("Arial", 9.75f);
            string key = f.Name + "|" + f.SizeInPoints + "|" + (int)f.Style;
            lock (fonts) {
                if (!fonts.TryGetValue(key, out var w)) fonts[key] = w = new Font(f.FontFamily, f.SizeInPoints * 100f / 72f, f.Style, GraphicsUnit.World);
                return w;
            }
        }
        public static SizeF Measure(string s, Font f) {
            lock (fonts) {
                if (measure == null) { measure = Graphics.FromImage(new Bitmap(1, 1)); measure.PageUnit = GraphicsUnit.Pixel; }
                var sz = measure.MeasureString(string.IsNullOrEmpty(s) ? "Ag" : s, WorldFont(f), PointF.Empty, StringFormat.GenericTypographic);
                return new SizeF(string.IsNullOrEmpty(s) ? 0 : sz.Width, sz.Height);
            }
        }
        /// <summary>Breaks the text into lines that fit the width (word wrap) and places them by the alignment.</summary>
        public static void LayoutText(PageItem it, string text, RectangleF inner, TextAlignment align, bool wrap, float k = 1f) {
            it.Text = text ?? ""; it.Lines.Clear();
            var lines = new List<string>();
            foreach (var raw in it.Text.Replace("\r\n", "\n").Split('\n')) {
                if (!wrap || Measure(raw, it.Font).Width * k <= inner.Width) { lines.Add(raw); continue; }
                string cur = "";
                foreach (var w in raw.Split(' ')) {
                    string t = cur.Length == 0 ? w : cur + " " + w;
                    if (cur.Length > 0 && Measure(t, it.Font).Width * k > inner.Width) { lines.Add(cur); cur = w; } else cur = t;
                }
                lines.Add(cur);
            }
            float lh = Measure("Ag", it.Font).Height * k, total = lh * lines.Count;
            string a = align.ToString();
            float y = a.StartsWith("Top") ? inner.Top : a.StartsWith("Middle") ? inner.Top + (inner.Height - total) / 2 : inner.Bottom - total;
            foreach (var l in lines) {
                float w = Measure(l, it.Font).Width * k;
                float x = a.EndsWith("Center") ? inner.Left + (inner.Width - w) / 2 : a.EndsWith("Right") ? inner.Right - w : inner.Left;
                it.Lines.Add(Tuple.Create(l, new PointF(x, y))); y += lh;
            }
        }
        public static float TextHeight(string text, Font f, float width, bool wrap, float k = 1f) {
            var it = new PageItem { Font = f };
            LayoutText(it, text, new RectangleF(0, 0, width, 0), TextAlignment.TopLeft, wrap, k);
            return it.Lines.Count * Measure("Ag", f).Height * k;
        }
        /// <summary>Draws a page in hundredths of an inch onto g (its transform maps those units to the device).</summary>
        public static void Draw(Graphics g, Page p, Color back, Watermark wm = null) {
            if (back != Color.Empty && back.A > 0) using (var b = new SolidBrush(back)) g.FillRectangle(b, 0, 0, p.Size.Width, p.Size.Height);
            if (wm != null && wm.Image != null) {
                var sz = new SizeF(wm.Image.Width * 100f / wm.Image.HorizontalResolution, wm.Image.Height * 100f / wm.Image.VerticalResolution);
                g.DrawImage(wm.Image, (p.Size.Width - sz.Width) / 2, (p.Size.Height - sz.Height) / 2, sz.Width, sz.Height);
            }
            if (wm != null && !string.IsNullOrEmpty(wm.Text)) {
                var f = WorldFont(wm.Font); var st = g.Save();
                g.TranslateTransform(p.Size.Width / 2, p.Size.Height / 2); g.RotateTransform(-45);
                var sz = g.MeasureString(wm.Text, f);
                using (var b = new SolidBrush(Color.FromArgb(255 - Math.Max(0, Math.Min(255, wm.TextTransparency)), wm.ForeColor))) g.DrawString(wm.Text, f, b, -sz.Width / 2, -sz.Height / 2);
                g.Restore(st);
            }
            foreach (var it in p.Items) {
                if (it.IsLine) { using (var pen = new Pen(it.ForeColor, Math.Max(it.LineWidth, 0.5f))) g.DrawLine(pen, it.LineStart, it.LineEnd); continue; }
                if (it.BackColor.A > 0 && it.BackColor != Color.Transparent) using (var b = new SolidBrush(it.BackColor)) g.FillRectangle(b, it.Bounds);
                if (it.Image != null) {
                    var r = it.Bounds;
                    if (it.Sizing == ImageSizeMode.ZoomImage || it.Sizing == ImageSizeMode.Squeeze) {
                        float s = Math.Min(r.Width / it.Image.Width, r.Height / it.Image.Height);
                        r = new RectangleF(r.X + (r.Width - it.Image.Width * s) / 2, r.Y + (r.Height - it.Image.Height * s) / 2, it.Image.Width * s, it.Image.Height * s);
                    } else if (it.Sizing == ImageSizeMode.Normal || it.Sizing == ImageSizeMode.CenterImage) {
                        var sz = new SizeF(it.Image.Width * 100f / it.Image.HorizontalResolution, it.Image.Height * 100f / it.Image.VerticalResolution);
                        r = it.Sizing == ImageSizeMode.CenterImage ? new RectangleF(r.X + (r.Width - sz.Width) / 2, r.Y + (r.Height - sz.Height) / 2, sz.Width, sz.Height) : new RectangleF(r.Location, sz);
                    }
                    var clip = g.Clip; g.SetClip(it.Bounds); g.DrawImage(it.Image, r); g.Clip = clip;
                }
                if (it.Lines.Count > 0)
                    using (var b = new SolidBrush(it.ForeColor)) { var f = WorldFont(it.Font); foreach (var l in it.Lines) g.DrawString(l.Item1, f, b, l.Item2, StringFormat.GenericTypographic); }
                if (it.Borders != BorderSide.None)
                    using (var pen = new Pen(it.BorderColor, Math.Max(it.BorderWidth, 0.5f))) {
                        var r = it.Bounds;
                        if ((it.Borders & BorderSide.Left) != 0) g.DrawLine(pen, r.Left, r.Top, r.Left, r.Bottom);
                        if ((it.Borders & BorderSide.Top) != 0) g.DrawLine(pen, r.Left, r.Top, r.Right, r.Top);
                        if ((it.Borders & BorderSide.Right) != 0) g.DrawLine(pen, r.Right, r.Top, r.Right, r.Bottom);
                        if ((it.Borders & BorderSide.Bottom) != 0) g.DrawLine(pen, r.Left, r.Bottom, r.Right, r.Bottom);
                    }
            }
        }
        public static Bitmap ToBitmap(Page p, float zoom, Color back, Watermark wm = null) {
            var bmp = new Bitmap(Math.Max(1, (int)(p.Size.Width * 0.96f * zoom)), Math.Max(1, (int)(p.Size.Height * 0.96f * zoom)));
            using (var g = Graphics.FromImage(bmp)) {
                g.Clear(Color.White); g.PageUnit = GraphicsUnit.Pixel; g.ScaleTransform(0.96f * zoom, 0.96f * zoom);
                g.TextRenderingHint = System.Drawing.Text.TextRenderingHint.AntiAlias;
                Draw(g, p, back, wm);
            }
            return bmp;
        }
    }

    public partial class PrintingDocument : IDisposable {
        readonly PrintingSystemBase ps;
        internal PrintingDocument(PrintingSystemBase ps) { this.ps = ps; }
        public string Name { get; set; } = "Document";
        public int AutoFitToPagesWidth { get; set; }
        public float ScaleFactor { get; set; } = 1f;
        public bool IsEmpty => ps.Pages.Count == 0;
        public int PageCount => ps.Pages.Count;
        public void Dispose() { ps.Pages.Clear(); ps.OnDocumentChanged(); }
    }

    public partial class XtraPageSettings {
        readonly PrintingSystemBase ps;
        internal XtraPageSettings(PrintingSystemBase ps) { this.ps = ps; }
        bool landscape; PaperKind paperKind = PaperKind.Letter;
        public bool Landscape { get => landscape; set { if (landscape != value) { landscape = value; ps.OnPageSettingsChanged(); } } }
        public PaperKind PaperKind { get => paperKind; set { if (paperKind != value) { paperKind = value; ps.OnPageSettingsChanged(); } } }
        public Margins Margins { get; set; } = new Margins(100, 100, 100, 100);
        /// <summary>Margin units per hundredth of an inch (the report's Dpi / 100).</summary>
        internal float MarginUnits = 1f;
        public string PrinterName { get; set; } = "";
        public Size PaperSize => PrintingSystemBase.PaperSizeOf(paperKind, landscape);
        /// <summary>Takes the report's page settings without raising PageSettingsChanged.</summary>
        internal void SetQuiet(bool landscape, PaperKind kind) { this.landscape = landscape; paperKind = kind; }
    }

    public partial class Watermark {
        public string Text { get; set; } = "";
        public Image Image { get; set; }
        public Color ForeColor { get; set; } = Color.LightGray;
        public Font Font { get; set; } = new Font("Verdana", 36f);
        public int TextTransparency { get; set; } = 50;
        public void CopyFrom(Watermark w) { Text = w.Text; Image = w.Image; ForeColor = w.ForeColor; Font = w.Font; TextTransparency = w.TextTransparency; }
        public void SaveToXml(string file) {
            string img = null;
            if (Image != null) using (var ms = new MemoryStream()) { Image.Save(ms, System.Drawing.Imaging.ImageFormat.Png); img = Convert.ToBase64String(ms.ToArray()); }
            new XElement("Watermark", new XAttribute("Text", Text ?? ""), new XAttribute("ForeColor", ForeColor.ToArgb()), new XAttribute("TextTransparency", TextTransparency),
                img == null ? null : new XElement("Image", img)).Save(file);
        }
        public void RestoreFromXml(string file) {
            var x = XElement.Load(file);
            Text = (string)x.Attribute("Text") ?? ""; ForeColor = Color.FromArgb((int?)x.Attribute("ForeColor") ?? Color.LightGray.ToArgb());
            TextTransparency = (int?)x.Attribute("TextTransparency") ?? 50;
            var i = x.Element("Image"); Image = i == null ? null : Image.FromStream(new MemoryStream(Convert.FromBase64String(i.Value)));
        }
    }

    public partial class BrickGraphics { public Color PageBackColor { get; set; } = Color.White; }

    public partial class PrintPreviewExportOptions {
        public bool ShowOptionsBeforeExport { get; set; } = true;
        public string DefaultDirectory { get; set; } = "";
        public string DefaultFileName { get; set; } = "";
        public SaveMode SaveMode { get; set; } = SaveMode.UsingSaveFileDialog;
    }
    public partial class ImageExportOptions { public System.Drawing.Imaging.ImageFormat Format { get; set; } = System.Drawing.Imaging.ImageFormat.Png; }
    public partial class Recipient {
        public Recipient(string address) { Address = address; }
        public Recipient(string address, string name) { Address = address; Name = name; }
        public string Address { get; set; }
        public string Name { get; set; }
    }
    public partial class EmailOptions {
        public string RecipientAddress { get; set; } = "";
        public string RecipientName { get; set; } = "";
        public string Subject { get; set; } = "";
        public string Body { get; set; } = "";
        public List<Recipient> AdditionalRecipients { get; } = new List<Recipient>();
        public void AddRecipient(Recipient r) { AdditionalRecipients.Add(r); }
    }
    public partial class ExportOptions {
        public PrintPreviewExportOptions PrintPreview { get; } = new PrintPreviewExportOptions();
        public ImageExportOptions Image { get; } = new ImageExportOptions();
        public EmailOptions Email { get; } = new EmailOptions();
    }

    /// <summary>Holds the pages of a document and carries out its commands.</summary>
    public partial class PrintingSystemBase : Component {
        public PrintingSystemBase() { Document = new PrintingDocument(this); PageSettings = new XtraPageSettings(this); }
        public List<Page> Pages { get; } = new List<Page>();
        public PrintingDocument Document { get; }
        public XtraPageSettings PageSettings { get; }
        public Watermark Watermark { get; } = new Watermark();
        public BrickGraphics Graph { get; } = new BrickGraphics();
        public ExportOptions ExportOptions { get; } = new ExportOptions();
        public bool ShowPrintStatusDialog { get; set; } = true;
        public bool ShowMarginsWarning { get; set; } = true;
        public event MarginsChangeEventHandler AfterMarginsChange;
        public event EventHandler PageSettingsChanged;
        public event PrintDocumentEventHandler StartPrint;
        public event EventHandler DocumentChanged;
        readonly List<ICommandHandler> handlers = new List<ICommandHandler>();
        readonly Dictionary<PrintingSystemCommand, CommandVisibility> visibility = new Dictionary<PrintingSystemCommand, CommandVisibility>();
        /// <summary>The report (or link) that builds the pages again when settings change.</summary>
        public Action Rebuild;
        /// <summary>Shows or hides the parameters panel of the control hosting this system.</summary>
        public Action<bool> ShowParameters;
        /// <summary>Builds the pages when a print or export command finds none.</summary>
        public Action EnsureDocument;
        /// <summary>Fills the parameters panel of the preview control given, for a report that did not ask for them.</summary>
        public Action<IPrintControl> OfferParameters;
        internal IPrintControl Control;

        internal void OnPageSettingsChanged() { PageSettingsChanged?.Invoke(this, EventArgs.Empty); Rebuild?.Invoke(); }
        public void OnMarginsChanged(MarginSide side, float value) { AfterMarginsChange?.Invoke(this, new MarginsChangeEventArgs(side, value)); }
        public void OnDocumentChanged() { DocumentChanged?.Invoke(this, EventArgs.Empty); }

        public void AddCommandHandler(ICommandHandler handler) { handlers.Add(handler); }
        /// <summary>Shows or hides a command; the preview control's bars follow at once.</summary>
        public void SetCommandVisibility(PrintingSystemCommand command, CommandVisibility v) { visibility[command] = v; OnDocumentChanged(); }
        public CommandVisibility GetCommandVisibility(PrintingSystemCommand command) => visibility.TryGetValue(command, out var v) ? v : CommandVisibility.All;
        public void ExecCommand(PrintingSystemCommand command) { ExecCommand(command, new object[0]); }
        /// <summary>Offers the command to the registered handlers first, then does the plain work itself.</summary>
        public virtual void ExecCommand(PrintingSystemCommand command, object[] args) {
            bool handled = false;
            foreach (var h in handlers.ToArray())
                if (h.CanHandleCommand(command, Control)) { h.HandleCommand(command, args, Control, ref handled); if (handled) return; }
            string ext = null;
            // a command given the single argument false is switched off, not run (ShowMarginsWarning, Margins, PageSetup ... {false})
            if (args != null && args.Length == 1 && args[0] is bool on && !on && command != PrintingSystemCommand.Parameters && command != PrintingSystemCommand.Print) return;
            if (Pages.Count == 0 && command != PrintingSystemCommand.Parameters) EnsureDocument?.Invoke();
            switch (command) {
                case PrintingSystemCommand.Parameters: ShowParameters?.Invoke(args != null && args.Length > 0 ? Convert.ToBoolean(args[0]) : true); return;
                case PrintingSystemCommand.Print: PrintDialog(); return;
                case PrintingSystemCommand.PrintDirect: Print(PageSettings.PrinterName); return;
                case PrintingSystemCommand.PageSetup: PageSetup(); return;
                case PrintingSystemCommand.Watermark: {
                        var text = Microsoft.VisualBasic.Interaction.InputBox("Watermark text (empty for none):", "Watermark", Watermark.Text);
                        Watermark.Text = text; OnDocumentChanged(); return;
                    }
                case PrintingSystemCommand.PageBackground: case PrintingSystemCommand.FillBackground:
                    using (var d = new ColorDialog { Color = Graph.PageBackColor }) if (d.ShowDialog() == DialogResult.OK) { Graph.PageBackColor = d.Color; OnDocumentChanged(); }
                    return;
                case PrintingSystemCommand.ExportFile: case PrintingSystemCommand.SendFile: FormatMenu(command == PrintingSystemCommand.SendFile).Show(Cursor.Position); return;
                case PrintingSystemCommand.ExportPdf: case PrintingSystemCommand.SendPdf: ext = "pdf"; break;
                case PrintingSystemCommand.ExportHtm: ext = "html"; break;
                case PrintingSystemCommand.ExportMht: case PrintingSystemCommand.SendMht: ext = "mht"; break;
                case PrintingSystemCommand.ExportRtf: case PrintingSystemCommand.SendRtf: ext = "rtf"; break;
                case PrintingSystemCommand.ExportXls: case PrintingSystemCommand.SendXls: ext = "xls"; break;
                case PrintingSystemCommand.ExportXlsx: case PrintingSystemCommand.SendXlsx: ext = "xlsx"; break;
                case PrintingSystemCommand.ExportCsv: case PrintingSystemCommand.SendCsv: ext = "csv"; break;
                case PrintingSystemCommand.ExportTxt: case PrintingSystemCommand.SendTxt: ext = "txt"; break;
                case PrintingSystemCommand.ExportGraphic: case PrintingSystemCommand.SendGraphic: ext = "png"; break;
                default: return;
            }
            var o = ExportOptions.PrintPreview;
            string file = Path.Combine(o.DefaultDirectory ?? "", (string.IsNullOrEmpty(o.DefaultFileName) ? Document.Name : o.DefaultFileName) + "." + ext);
            if (o.SaveMode == SaveMode.UsingSaveFileDialog)
                using (var d = new SaveFileDialog { FileName = Path.GetFileName(file), Filter = ext.ToUpper() + "|*." + ext }) {
                    if (d.ShowDialog() != DialogResult.OK) return;
                    file = d.FileName;
                }
            Export(ext, file);
            if (command.ToString().StartsWith("Send")) SendMail(file);
        }
        /// <summary>The export (or send) formats as a menu, each running its command.</summary>
        ContextMenuStrip FormatMenu(bool send) {
            var m = new ContextMenuStrip();
            foreach (var f in new[] { "Pdf:PDF File", "Htm:HTML File", "Mht:MHT File", "Rtf:RTF File", "Xls:XLS File", "Xlsx:XLSX File", "Csv:CSV File", "Txt:Text File", "Graphic:Image File" }) {
                var c = f.Split(':'); if (send && c[0] == "Htm") continue;
                var cmd = (PrintingSystemCommand)Enum.Parse(typeof(PrintingSystemCommand), (send ? "Send" : "Export") + c[0]);
                if (GetCommandVisibility(cmd) != CommandVisibility.None) m.Items.Add(c[1], null, (s, e) => ExecCommand(cmd));
            }
            return m;
        }
        /// <summary>Opens a new mail in the desktop's mail program (xdg-email) to the e-mail options' recipients, with the file attached.</summary>
        void SendMail(string file) {
            var e = ExportOptions.Email; Func<string, string> q = v => "\"" + (v ?? "").Replace("\"", "\\\"") + "\"";
            var to = new[] { e.RecipientAddress }.Concat(e.AdditionalRecipients.Select(r => r.Address)).Where(a => !string.IsNullOrEmpty(a));
            try { System.Diagnostics.Process.Start("xdg-email", (string.IsNullOrEmpty(e.Subject) ? "" : "--subject " + q(e.Subject)) + (string.IsNullOrEmpty(e.Body) ? "" : " --body " + q(e.Body)) + " --attach " + q(Path.GetFullPath(file)) + " " + string.Join(" ", to.Select(q))); }
            catch (Exception ex) { MessageBox.Show(ex.Message, "Send via E-Mail"); }
        }
        internal void Export(string ext, string file) {
            switch (ext) {
                case "pdf": ExportToPdf(file); break;
                case "html": ExportToHtml(file); break;
                case "mht": ExportToMht(file); break;
                case "rtf": ExportToRtf(file); break;
                case "xls": ExportToXls(file); break;
                case "xlsx": ExportToXlsx(file); break;
                case "csv": ExportToCsv(file); break;
                case "txt": ExportToText(file); break;
                default: ExportToImage(file); break;
            }
        }

        /// <summary>The page setup dialog: paper, orientation and margins; changed margins raise AfterMarginsChange.</summary>
        void PageSetup() {
            var pd = MakePrintDocument(); var old = PageSettings.Margins; float u = PageSettings.MarginUnits;
            pd.DefaultPageSettings.Margins = new Margins((int)(old.Left / u), (int)(old.Right / u), (int)(old.Top / u), (int)(old.Bottom / u));
            using (var d = new PageSetupDialog { Document = pd, EnableMetric = true }) {
                if (d.ShowDialog() != DialogResult.OK) return;
                var m = pd.DefaultPageSettings.Margins;
                var now = new Margins((int)(m.Left * u), (int)(m.Right * u), (int)(m.Top * u), (int)(m.Bottom * u));
                bool changed = !now.Equals(old);
                PageSettings.Margins = now;
                if (now.Left != old.Left) OnMarginsChanged(MarginSide.Left, now.Left);
                if (now.Right != old.Right) OnMarginsChanged(MarginSide.Right, now.Right);
                if (now.Top != old.Top) OnMarginsChanged(MarginSide.Top, now.Top);
                if (now.Bottom != old.Bottom) OnMarginsChanged(MarginSide.Bottom, now.Bottom);
                if (PageSettings.Landscape == pd.DefaultPageSettings.Landscape && PageSettings.PaperKind == pd.DefaultPageSettings.PaperSize.Kind) { if (changed) OnPageSettingsChanged(); return; }
                PageSettings.SetQuiet(pd.DefaultPageSettings.Landscape, pd.DefaultPageSettings.PaperSize.Kind);
                OnPageSettingsChanged();
            }
        }

        public static Size PaperSizeOf(PaperKind kind, bool landscape) {
            Size s;
            switch (kind) {
                case PaperKind.A4: s = new Size(827, 1169); break;
                case PaperKind.A5: s = new Size(583, 827); break;
                case PaperKind.A3: s = new Size(1169, 1654); break;
                case PaperKind.Legal: s = new Size(850, 1400); break;
                case PaperKind.Executive: s = new Size(725, 1050); break;
                default: s = new Size(850, 1100); break;
            }
            return landscape ? new Size(s.Height, s.Width) : s;
        }

        internal PrintDocument MakePrintDocument() {
            var pd = new PrintDocument { DocumentName = Document.Name };
            if (!string.IsNullOrEmpty(PageSettings.PrinterName)) pd.PrinterSettings.PrinterName = PageSettings.PrinterName;
            pd.DefaultPageSettings.Landscape = PageSettings.Landscape;
            var sz = PaperSizeOf(PageSettings.PaperKind, false);
            pd.DefaultPageSettings.PaperSize = new PaperSize(PageSettings.PaperKind.ToString(), sz.Width, sz.Height);
            pd.DefaultPageSettings.Margins = new Margins(0, 0, 0, 0);
            pd.OriginAtMargins = false;
            int i = 0;
            pd.BeginPrint += (s, e) => { i = pd.PrinterSettings.PrintRange == PrintRange.SomePages ? Math.Max(0, pd.PrinterSettings.FromPage - 1) : 0; };
            pd.PrintPage += (s, e) => {
                if (i >= Pages.Count) { e.HasMorePages = false; return; }
                // hundredths of an inch as points scaled by 0.72 (libgdiplus draws text in Display units as if they were points)
                e.Graphics.PageUnit = GraphicsUnit.Point; e.Graphics.ScaleTransform(0.72f, 0.72f);
                var hm = e.PageSettings.HardMarginX; var vm = e.PageSettings.HardMarginY;
                e.Graphics.TranslateTransform(-hm, -vm);
                PageRenderer.Draw(e.Graphics, Pages[i], Graph.PageBackColor, Watermark);
                i++;
                int last = pd.PrinterSettings.PrintRange == PrintRange.SomePages ? Math.Min(Pages.Count, pd.PrinterSettings.ToPage) : Pages.Count;
                e.HasMorePages = i < last;
            };
            return pd;
        }
        /// <summary>Sends the pages to the named printer (or the default one) without a dialog.</summary>
        public void Print(string printerName) {
            var pd = MakePrintDocument();
            if (!string.IsNullOrEmpty(printerName)) pd.PrinterSettings.PrinterName = printerName;
            pd.PrintController = new StandardPrintController();
            StartPrint?.Invoke(this, new PrintDocumentEventArgs(pd));
            pd.Print();
        }
        public void Print() { Print(PageSettings.PrinterName); }
        public DialogResult PrintDialog() {
            var pd = MakePrintDocument();
            using (var d = new System.Windows.Forms.PrintDialog { Document = pd, AllowSomePages = true, UseEXDialog = true }) {
                d.PrinterSettings.MaximumPage = Pages.Count; d.PrinterSettings.ToPage = Pages.Count;
                var r = d.ShowDialog();
                if (r == DialogResult.OK) { pd.PrintController = new StandardPrintController(); StartPrint?.Invoke(this, new PrintDocumentEventArgs(pd)); pd.Print(); }
                return r;
            }
        }
        /// <summary>Shows the pages in a preview window whose bar runs the print, page setup, export and send commands.</summary>
        public void ShowPreviewDialog(IWin32Window owner, bool modal) {
            var dlg = new Form { Text = Document.Name, Width = 900, Height = 700, StartPosition = FormStartPosition.CenterScreen };
            var bar = new ToolStrip { Dock = DockStyle.Top };
            foreach (var c in new[] { Tuple.Create(PrintingSystemCommand.Print, "Print..."), Tuple.Create(PrintingSystemCommand.PrintDirect, "Print"), Tuple.Create(PrintingSystemCommand.PageSetup, "Page Setup..."),
                                      Tuple.Create(PrintingSystemCommand.ExportFile, "Export Document..."), Tuple.Create(PrintingSystemCommand.SendFile, "Send via E-Mail...") })
                if (GetCommandVisibility(c.Item1) != CommandVisibility.None) bar.Items.Add(c.Item2, null, (s, e) => ExecCommand(c.Item1));
            bar.Items.Add("Close", null, (s, e) => dlg.Close());
            var pc = new Control.PrintControl { Dock = DockStyle.Fill, PrintingSystem = this };
            dlg.Controls.Add(pc);
            if (GetCommandVisibility(PrintingSystemCommand.Parameters) != CommandVisibility.None) OfferParameters?.Invoke(pc);
            dlg.Controls.Add(bar);
            if (modal) { dlg.ShowDialog(owner); dlg.Dispose(); } else dlg.Show(owner);
        }

        // ---- exports: files holding the laid-out content ----
        /// <summary>The text items of a page grouped into rows by their top position, left to right.</summary>
        public static List<List<PageItem>> Rows(Page p) {
            var rows = new List<List<PageItem>>();
            foreach (var it in p.Items.Where(i => !i.IsLine && i.Image == null && i.Text != null).OrderBy(i => Math.Round(i.Bounds.Top)).ThenBy(i => i.Bounds.Left)) {
                var row = rows.LastOrDefault();
                if (row != null && Math.Abs(row[0].Bounds.Top - it.Bounds.Top) < 2) row.Add(it); else rows.Add(new List<PageItem> { it });
            }
            foreach (var r in rows) r.Sort((a, b) => a.Bounds.Left.CompareTo(b.Bounds.Left));
            return rows;
        }
        static string Csv(string s) => s.IndexOfAny(new[] { ',', '"', '\n', '\r' }) >= 0 ? "\"" + s.Replace("\"", "\"\"") + "\"" : s;
        public void ExportToPdf(string path) { using (var f = File.Create(path)) ExportToPdf(f); }
        public void ExportToPdf(Stream stream) { PdfWriter.Write(stream, Pages, Document.Name); }
        public void ExportToText(string path) { File.WriteAllText(path, TextOf(false), Encoding.UTF8); }
        public void ExportToText(Stream s) { var b = Encoding.UTF8.GetBytes(TextOf(false)); s.Write(b, 0, b.Length); }
        public void ExportToCsv(string path) { File.WriteAllText(path, TextOf(true), Encoding.UTF8); }
        public void ExportToCsv(Stream s) { var b = Encoding.UTF8.GetBytes(TextOf(true)); s.Write(b, 0, b.Length); }
        string TextOf(bool csv) {
            var sb = new StringBuilder();
            foreach (var p in Pages) foreach (var r in Rows(p))
                    sb.AppendLine(string.Join(csv ? "," : "\t", r.Select(i => csv ? Csv(i.Text) : i.Text.Replace("\r\n", " ").Replace("\n", " "))));
            return sb.ToString();
        }
        public void ExportToHtml(string path) { File.WriteAllText(path, HtmlOf(), Encoding.UTF8); }
        public void ExportToHtml(Stream s) { var b = Encoding.UTF8.GetBytes(HtmlOf()); s.Write(b, 0, b.Length); }
        string HtmlOf() {
            var sb = new StringBuilder("<html><head><meta charset=\"utf-8\"><title>" + System.Net.WebUtility.HtmlEncode(Document.Name) + "</title></head><body>\n");
            foreach (var p in Pages) {
                sb.AppendFormat("<div style=\"position:relative;width:{0}in;height:{1}in;border:1px solid #ccc;margin:8px\">\n", p.Size.Width / 100f, p.Size.Height / 100f);
                foreach (var it in p.Items) {
                    if (it.IsLine) {
                        sb.AppendFormat("<div style=\"position:absolute;left:{0}in;top:{1}in;width:{2}in;height:{3}in;background:#000\"></div>\n",
                            Math.Min(it.LineStart.X, it.LineEnd.X) / 100f, Math.Min(it.LineStart.Y, it.LineEnd.Y) / 100f, Math.Max(1, Math.Abs(it.LineEnd.X - it.LineStart.X)) / 100f, Math.Max(1, Math.Abs(it.LineEnd.Y - it.LineStart.Y)) / 100f);
                        continue;
                    }
                    if (it.Lines.Count == 0) continue;
                    var f = it.Font ?? SystemFonts.DefaultFont;
                    sb.AppendFormat("<div style=\"position:absolute;left:{0}in;top:{1}in;width:{2}in;font-family:{3};font-size:{4}pt;{5}{6}\">{7}</div>\n",
                        it.Bounds.Left / 100f, it.Bounds.Top / 100f, it.Bounds.Width / 100f, f.Name, f.SizeInPoints, f.Bold ? "font-weight:bold;" : "",
                        it.Borders != BorderSide.None ? "border-bottom:" + ((it.Borders & BorderSide.Bottom) != 0 ? "1px solid black" : "none") + ";" : "",
                        string.Join("<br>", it.Lines.Select(l => System.Net.WebUtility.HtmlEncode(l.Item1))));
                }
                sb.Append("</div>\n");
            }
            return sb.Append("</body></html>\n").ToString();
        }
        public void ExportToMht(string path) { using (var f = File.Create(path)) ExportToMht(f); }
        public void ExportToMht(Stream s) {
            string html = HtmlOf();
            var sb = new StringBuilder();
            sb.Append("MIME-Version: 1.0\r\nContent-Type: multipart/related; boundary=\"----=_NextPart_000\"; type=\"text/html\"\r\n\r\n");
            sb.Append("------=_NextPart_000\r\nContent-Type: text/html; charset=\"utf-8\"\r\nContent-Transfer-Encoding: base64\r\nContent-Location: file:///report.html\r\n\r\n");
            sb.Append(Convert.ToBase64String(Encoding.UTF8.GetBytes(html), Base64FormattingOptions.InsertLineBreaks)).Append("\r\n\r\n------=_NextPart_000--\r\n");
            var b = Encoding.ASCII.GetBytes(sb.ToString()); s.Write(b, 0, b.Length);
        }
        public void ExportToRtf(string path) { File.WriteAllText(path, RtfOf(), Encoding.ASCII); }
        public void ExportToRtf(Stream s) { var b = Encoding.ASCII.GetBytes(RtfOf()); s.Write(b, 0, b.Length); }
        static string RtfText(string s) {
            var sb = new StringBuilder();
            foreach (char c in s) {
                if (c == '\\' || c == '{' || c == '}') sb.Append('\\').Append(c);
                else if (c == '\n') sb.Append("\\line ");
                else if (c == '\r') { }
                else if (c > 127) sb.Append("\\u").Append((int)(short)c).Append('?');
                else sb.Append(c);
            }
            return sb.ToString();
        }
        string RtfOf() {
            var sb = new StringBuilder("{\\rtf1\\ansi\\deff0{\\fonttbl{\\f0 Arial;}}\\fs20\n");
            for (int i = 0; i < Pages.Count; i++) {
                if (i > 0) sb.Append("\\page\n");
                foreach (var r in Rows(Pages[i])) {
                    sb.Append("\\pard");
                    foreach (var it in r) sb.Append("\\tx").Append((int)(it.Bounds.Left * 14.4f));
                    sb.Append(' ');
                    sb.Append(string.Join("\\tab ", r.Select(it => RtfText(it.Text)))).Append("\\par\n");
                }
            }
            return sb.Append("}").ToString();
        }
        string SheetXml() {
            var sb = new StringBuilder();
            foreach (var p in Pages) foreach (var r in Rows(p)) {
                    sb.Append("<Row>");
                    foreach (var it in r) {
                        bool num = double.TryParse(it.Text, System.Globalization.NumberStyles.Float, System.Globalization.CultureInfo.InvariantCulture, out _);
                        sb.AppendFormat("<Cell><Data ss:Type=\"{0}\">{1}</Data></Cell>", num ? "Number" : "String", System.Security.SecurityElement.Escape(it.Text));
                    }
                    sb.Append("</Row>\n");
                }
            return sb.ToString();
        }
        /// <summary>An XML spreadsheet (the 2003 SpreadsheetML format) of the rows of text.</summary>
        public void ExportToXls(string path) { File.WriteAllText(path, XlsOf(), Encoding.UTF8); }
        public void ExportToXls(Stream s) { var b = Encoding.UTF8.GetBytes(XlsOf()); s.Write(b, 0, b.Length); }
        string XlsOf() => "<?xml version=\"1.0\"?>\n<?mso-application progid=\"Excel.Sheet\"?>\n<Workbook xmlns=\"urn:schemas-microsoft-com:office:spreadsheet\" xmlns:ss=\"urn:schemas-microsoft-com:office:spreadsheet\">\n<Worksheet ss:Name=\"Sheet1\"><Table>\n"
            + SheetXml() + "</Table></Worksheet></Workbook>\n";
        public void ExportToXlsx(string path) { using (var f = File.Create(path)) ExportToXlsx(f); }
        public void ExportToXlsx(Stream s) {
            var rows = new StringBuilder(); int n = 0;
            foreach (var p in Pages) foreach (var r in Rows(p)) {
                    n++; rows.Append("<row r=\"" + n + "\">");
                    int c = 0;
                    foreach (var it in r) {
                        string cell = ColName(c++) + n;
                        if (double.TryParse(it.Text, System.Globalization.NumberStyles.Float, System.Globalization.CultureInfo.InvariantCulture, out var d))
                            rows.Append("<c r=\"" + cell + "\"><v>" + d.ToString(System.Globalization.CultureInfo.InvariantCulture) + "</v></c>");
                        else rows.Append("<c r=\"" + cell + "\" t=\"inlineStr\"><is><t>" + System.Security.SecurityElement.Escape(it.Text) + "</t></is></c>");
                    }
                    rows.Append("</row>");
                }
            var files = new List<Tuple<string, string>> {
                Tuple.Create("[Content_Types].xml", "<?xml version=\"1.0\" encoding=\"UTF-8\"?><Types xmlns=\"http://schemas.openxmlformats.org/package/2006/content-types\"><Default Extension=\"rels\" ContentType=\"application/vnd.openxmlformats-package.relationships+xml\"/><Default Extension=\"xml\" ContentType=\"application/xml\"/><Override PartName=\"/xl/workbook.xml\" ContentType=\"application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml\"/><Override PartName=\"/xl/worksheets/sheet1.xml\" ContentType=\"application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml\"/></Types>"),
                Tuple.Create("_rels/.rels", "<?xml version=\"1.0\" encoding=\"UTF-8\"?><Relationships xmlns=\"http://schemas.openxmlformats.org/package/2006/relationships\"><Relationship Id=\"rId1\" Type=\"http://schemas.openxmlformats.org/officeDocument/2006/relationships/officeDocument\" Target=\"xl/workbook.xml\"/></Relationships>"),
                Tuple.Create("xl/workbook.xml", "<?xml version=\"1.0\" encoding=\"UTF-8\"?><workbook xmlns=\"http://schemas.openxmlformats.org/spreadsheetml/2006/main\" xmlns:r=\"http://schemas.openxmlformats.org/officeDocument/2006/relationships\"><sheets><sheet name=\"Sheet1\" sheetId=\"1\" r:id=\"rId1\"/></sheets></workbook>"),
                Tuple.Create("xl/_rels/workbook.xml.rels", "<?xml version=\"1.0\" encoding=\"UTF-8\"?><Relationships xmlns=\"http://schemas.openxmlformats.org/package/2006/relationships\"><Relationship Id=\"rId1\" Type=\"http://schemas.openxmlformats.org/officeDocument/2006/relationships/worksheet\" Target=\"worksheets/sheet1.xml\"/></Relationships>"),
                Tuple.Create("xl/worksheets/sheet1.xml", "<?xml version=\"1.0\" encoding=\"UTF-8\"?><worksheet xmlns=\"http://schemas.openxmlformats.org/spreadsheetml/2006/main\"><sheetData>" + rows + "</sheetData></worksheet>")
            };
            StoredZip.Write(s, files.Select(f => Tuple.Create(f.Item1, Encoding.UTF8.GetBytes(f.Item2))));
        }
        static string ColName(int i) => i < 26 ? ((char)('A' + i)).ToString() : ColName(i / 26 - 1) + (char)('A' + i % 26);
        /// <summary>All pages one under the other in one picture of ExportOptions.Image.Format.</summary>
        public void ExportToImage(string path) { using (var f = File.Create(path)) ExportToImage(f); }
        public void ExportToImage(Stream s) { ExportToImage(s, ExportOptions.Image.Format); }
        public void ExportToImage(Stream s, System.Drawing.Imaging.ImageFormat format) {
            var bmps = Pages.Select(p => PageRenderer.ToBitmap(p, 1f, Graph.PageBackColor, Watermark)).ToList();
            int w = Math.Max(1, bmps.Select(b => b.Width).DefaultIfEmpty(1).Max()), h = Math.Max(1, bmps.Sum(b => b.Height));
            using (var all = new Bitmap(w, h)) {
                using (var g = Graphics.FromImage(all)) { g.Clear(Color.White); int y = 0; foreach (var b in bmps) { g.DrawImage(b, 0, y); y += b.Height; b.Dispose(); } }
                all.Save(s, format);
            }
        }
    }

    public partial class PrintingSystem : PrintingSystemBase, ISupportInitialize {
        public PrintingSystem() { }
        public PrintingSystem(IContainer container) { container?.Add(this); }
        public void BeginInit() { }
        public void EndInit() { }
    }

    /// <summary>Writes a zip archive whose entries are stored uncompressed.</summary>
    static partial class StoredZip {
        static uint[] table;
        static uint Crc(byte[] d) {
            if (table == null) { table = new uint[256]; for (uint n = 0; n < 256; n++) { uint c = n; for (int k = 0; k < 8; k++) c = (c & 1) != 0 ? 0xEDB88320 ^ (c >> 1) : c >> 1; table[n] = c; } }
            uint crc = 0xFFFFFFFF; foreach (var b in d) crc = table[(crc ^ b) & 0xFF] ^ (crc >> 8); return crc ^ 0xFFFFFFFF;
        }
        public static void Write(Stream s, IEnumerable<Tuple<string, byte[]>> files) {
            var w = new BinaryWriter(s, Encoding.UTF8, true); var central = new MemoryStream(); var cw = new BinaryWriter(central); int count = 0;
            foreach (var f in files) {
                uint off = (uint)s.Position, crc = Crc(f.Item2); var name = Encoding.UTF8.GetBytes(f.Item1);
                w.Write(0x04034b50u); w.Write((ushort)20); w.Write((ushort)0); w.Write((ushort)0); w.Write(0u); w.Write(crc); w.Write((uint)f.Item2.Length); w.Write((uint)f.Item2.Length);
                w.Write((ushort)name.Length); w.Write((ushort)0); w.Write(name); w.Write(f.Item2);
                cw.Write(0x02014b50u); cw.Write((ushort)20); cw.Write((ushort)20); cw.Write((ushort)0); cw.Write((ushort)0); cw.Write(0u); cw.Write(crc); cw.Write((uint)f.Item2.Length); cw.Write((uint)f.Item2.Length);
                cw.Write((ushort)name.Length); cw.Write((ushort)0); cw.Write((ushort)0); cw.Write((ushort)0); cw.Write((ushort)0); cw.Write(0u); cw.Write(off); cw.Write(name);
                count++;
            }
            uint cdOff = (uint)s.Position; w.Write(central.ToArray());
            w.Write(0x06054b50u); w.Write((ushort)0); w.Write((ushort)0); w.Write((ushort)count); w.Write((ushort)count); w.Write((uint)central.Length); w.Write(cdOff); w.Write((ushort)0); w.Flush();
        }
    }

    /// <summary>A small PDF writer: the pages' text (standard Helvetica fonts), lines, borders and pictures.</summary>
    static partial class PdfWriter {
        static readonly Encoding Ansi = AnsiEncoding();
        static Encoding AnsiEncoding() { try { return Encoding.GetEncoding(1252); } catch (Exception) { return Encoding.GetEncoding(28591); } }
        static string N(float f) => f.ToString("0.##", System.Globalization.CultureInfo.InvariantCulture);
        static string Str(string s) {
            var sb = new StringBuilder("(");
            foreach (char c in s) {
                int b = Ansi.GetBytes(new[] { c })[0];
                if (c == '(' || c == ')' || c == '\\') sb.Append('\\').Append(c);
                else if (b < 32 || b > 126) sb.Append('\\').Append(Convert.ToString(b, 8).PadLeft(3, '0'));
                else sb.Append((char)b);
            }
            return sb.Append(')').ToString();
        }
        static string Rgb(Color c) => N(c.R / 255f) + " " + N(c.G / 255f) + " " + N(c.B / 255f);
        public static void Write(Stream output, IList<Page> pages, string title) {
            var objs = new List<byte[]>();
            Func<string, int> add = s => { objs.Add(Encoding.ASCII.GetBytes(s)); return objs.Count; };
            // 1 catalog, 2 pages, 3..6 fonts (regular, bold, italic, bold italic)
            add("<< /Type /Catalog /Pages 2 0 R >>"); add("");
            foreach (var f in new[] { "Helvetica", "Helvetica-Bold", "Helvetica-Oblique", "Helvetica-BoldOblique" })
                add("<< /Type /Font /Subtype /Type1 /BaseFont /" + f + " /Encoding /WinAnsiEncoding >>");
            var kids = new List<int>();
            foreach (var p in pages) {
                float H = p.Size.Height * 0.72f;
                var cs = new StringBuilder(); var xobj = new StringBuilder();
                foreach (var it in p.Items) {
                    if (it.IsLine) { cs.AppendFormat("{0} RG {1} w {2} {3} m {4} {5} l S\n", Rgb(it.ForeColor), N(Math.Max(0.5f, it.LineWidth * 0.72f)), N(it.LineStart.X * 0.72f), N(H - it.LineStart.Y * 0.72f), N(it.LineEnd.X * 0.72f), N(H - it.LineEnd.Y * 0.72f)); continue; }
                    var r = it.Bounds; float x0 = r.Left * 0.72f, y0 = H - r.Bottom * 0.72f, w = r.Width * 0.72f, h = r.Height * 0.72f;
                    if (it.BackColor.A > 0 && it.BackColor != Color.Transparent) cs.AppendFormat("{0} rg {1} {2} {3} {4} re f\n", Rgb(it.BackColor), N(x0), N(y0), N(w), N(h));
                    if (it.Image != null) {
                        byte[] jpg; int iw = it.Image.Width, ih = it.Image.Height;
                        using (var ms = new MemoryStream()) using (var bmp = new Bitmap(it.Image)) {
                            bmp.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg); jpg = ms.ToArray();
                        }
                        var head = Encoding.ASCII.GetBytes("<< /Type /XObject /Subtype /Image /Width " + iw + " /Height " + ih + " /ColorSpace /DeviceRGB /BitsPerComponent 8 /Filter /DCTDecode /Length " + jpg.Length + " >>\nstream\n");
                        var tail = Encoding.ASCII.GetBytes("\nendstream");
                        objs.Add(head.Concat(jpg).Concat(tail).ToArray()); int id = objs.Count;
                        xobj.AppendFormat("/Im{0} {0} 0 R ", id);
                        float sw = w, sh = h;
                        if (it.Sizing == ImageSizeMode.ZoomImage || it.Sizing == ImageSizeMode.Squeeze) { float s = Math.Min(w / iw, h / ih); sw = iw * s; sh = ih * s; }
                        cs.AppendFormat("q {0} 0 0 {1} {2} {3} cm /Im{4} Do Q\n", N(sw), N(sh), N(x0), N(y0 + h - sh), id);
                    }
                    if (it.Lines.Count > 0) {
                        var f = it.Font ?? SystemFonts.DefaultFont; int fi = 3 + (f.Bold ? 1 : 0) + (f.Italic ? 2 : 0);
                        float asc = f.SizeInPoints * 0.905f;
                        cs.AppendFormat("BT {0} rg /F{1} {2} Tf\n", Rgb(it.ForeColor), fi, N(f.SizeInPoints));
                        foreach (var l in it.Lines) cs.AppendFormat("1 0 0 1 {0} {1} Tm {2} Tj\n", N(l.Item2.X * 0.72f), N(H - l.Item2.Y * 0.72f - asc), Str(l.Item1));
                        cs.Append("ET\n");
                    }
                    if (it.Borders != BorderSide.None) {
                        cs.AppendFormat("{0} RG {1} w\n", Rgb(it.BorderColor), N(Math.Max(0.5f, it.BorderWidth * 0.72f)));
                        if ((it.Borders & BorderSide.Left) != 0) cs.AppendFormat("{0} {1} m {0} {2} l S\n", N(x0), N(y0), N(y0 + h));
                        if ((it.Borders & BorderSide.Right) != 0) cs.AppendFormat("{0} {1} m {0} {2} l S\n", N(x0 + w), N(y0), N(y0 + h));
                        if ((it.Borders & BorderSide.Top) != 0) cs.AppendFormat("{0} {1} m {2} {1} l S\n", N(x0), N(y0 + h), N(x0 + w));
                        if ((it.Borders & BorderSide.Bottom) != 0) cs.AppendFormat("{0} {1} m {2} {1} l S\n", N(x0), N(y0), N(x0 + w));
                    }
                }
                var content = Ansi.GetBytes(cs.ToString());
                objs.Add(Encoding.ASCII.GetBytes("<< /Length " + content.Length + " >>\nstream\n").Concat(content).Concat(Encoding.ASCII.GetBytes("\nendstream")).ToArray());
                int cid = objs.Count;
                kids.Add(add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 " + N(p.Size.Width * 0.72f) + " " + N(H) + "] /Contents " + cid + " 0 R /Resources << /Font << /F3 3 0 R /F4 4 0 R /F5 5 0 R /F6 6 0 R >> /XObject << " + xobj + ">> >> >>"));
            }
            objs[1] = Encoding.ASCII.GetBytes("<< /Type /Pages /Kids [" + string.Join(" ", kids.Select(k => k + " 0 R")) + "] /Count " + kids.Count + " >>");
            int info = add("<< /Title " + Str(title ?? "") + " /Producer (report stand-in) >>");
            var ms2 = new MemoryStream(); var head2 = Encoding.ASCII.GetBytes("%PDF-1.4\n%\xE2\xE3\xCF\xD3\n"); ms2.Write(head2, 0, head2.Length);
            var offs = new List<long>();
            for (int i = 0; i < objs.Count; i++) {
                offs.Add(ms2.Position);
                var a = Encoding.ASCII.GetBytes((i + 1) + " 0 obj\n"); ms2.Write(a, 0, a.Length); ms2.Write(objs[i], 0, objs[i].Length);
                var b = Encoding.ASCII.GetBytes("\nendobj\n"); ms2.Write(b, 0, b.Length);
            }
            long xref = ms2.Position;
            var x = new StringBuilder("xref\n0 " + (objs.Count + 1) + "\n0000000000 65535 f \n");
            foreach (var o in offs) x.Append(o.ToString("D10")).Append(" 00000 n \n");
            x.Append("trailer\n<< /Size " + (objs.Count + 1) + " /Root 1 0 R /Info " + info + " 0 R >>\nstartxref\n" + xref + "\n%%EOF\n");
            var xb = Encoding.ASCII.GetBytes(x.ToString()); ms2.Write(xb, 0, xb.Length);
            ms2.Position = 0; ms2.CopyTo(output);
        }
    }
}

namespace DevExpress.XtraPrinting.Native {
    using System.Drawing.Printing;
    using System.Windows.Forms;
    /// <summary>The print dialog of the printing system: the WinForms one.</summary>
    public partial class PrintDialog : CommonDialog {
        readonly System.Windows.Forms.PrintDialog d = new System.Windows.Forms.PrintDialog { UseEXDialog = true };
        public bool AllowCurrentPage { get => d.AllowCurrentPage; set => d.AllowCurrentPage = value; }
        public bool AllowPrintToFile { get => d.AllowPrintToFile; set => d.AllowPrintToFile = value; }
        public bool AllowSelection { get => d.AllowSelection; set => d.AllowSelection = value; }
        public bool AllowSomePages { get => d.AllowSomePages; set => d.AllowSomePages = value; }
        public PrintDocument Document { get => d.Document; set => d.Document = value; }
        public PrinterSettings PrinterSettings { get => d.PrinterSettings; set => d.PrinterSettings = value; }
        public bool PrintToFile { get => d.PrintToFile; set => d.PrintToFile = value; }
        public bool ShowHelp { get => d.ShowHelp; set => d.ShowHelp = value; }
        public bool ShowNetwork { get => d.ShowNetwork; set => d.ShowNetwork = value; }
        public bool UseEXDialog { get => d.UseEXDialog; set => d.UseEXDialog = value; }
        public override void Reset() { d.Reset(); }
        protected override bool RunDialog(IntPtr hwndOwner) => d.ShowDialog() == DialogResult.OK;
    }
}
