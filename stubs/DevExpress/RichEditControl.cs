// Stand-in for the DevExpress RichEditControl (see README.md): a RichTextBox that loads and saves RTF/text, with the document API the program uses worked on the RTF.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Printing;
using System.IO;
using System.Linq;
using System.Net;
using System.Text;
using System.Text.RegularExpressions;
using System.Windows.Forms;
using DevExpress.XtraRichEdit.API.Native;

namespace DevExpress.XtraRichEdit {
    public enum DocumentFormat { Undefined, PlainText, Rtf, Html, OpenXml, Mht, WordML, OpenDocument, Doc, ePub }
    public enum RichEditViewType { Simple, Draft, PrintLayout }
    public enum DocumentLayoutUnit { Document, Twip, Pixel }

    public partial class FieldOptions { public bool UseCurrentCultureDateTimeFormat { get; set; } = true; public bool UpdateFieldsOnPaste { get; set; } }
    public partial class MailMergeOptions { public bool KeepLastParagraph { get; set; } = true; public object DataSource { get; set; } public bool ViewMergedData { get; set; } }
    public partial class RichEditControlOptions {
        public FieldOptions Fields { get; } = new FieldOptions();
        public MailMergeOptions MailMerge { get; } = new MailMergeOptions();
    }

    public partial class RichEditControl : RichTextBox {
        string rtf; bool pushing; int updating;
        public RichEditControl() {
            Document = new Document(this);
            TextChanged += (s, e) => { if (!pushing) rtf = null; };
        }
        public Document Document { get; }
        public RichEditViewType ActiveViewType { get; set; } = RichEditViewType.PrintLayout;
        public DocumentLayoutUnit LayoutUnit { get; set; }
        public RichEditControlOptions Options { get; } = new RichEditControlOptions();
        public object MenuManager { get; set; }
        /// <summary>The file the document was last loaded from or saved to.</summary>
        public string FileName { get; private set; }

        /// <summary>The document as RTF: what was loaded, or the box's own RTF once the user has edited.</summary>
        public string RtfText {
            get => rtf ?? base.Rtf;
            set => Show(value ?? "");
        }
        public new string Rtf { get => RtfText; set => RtfText = value; }
        public override string Text {
            get => rtf != null ? RtfScanner.PlainText(rtf) : base.Text;
            set { rtf = null; pushing = true; base.Text = value; pushing = false; }
        }
        /// <summary>HTML set here is shown as its text; read back it is that text as simple HTML paragraphs.</summary>
        public string HtmlText {
            get => "<html><body>" + string.Join("", Text.Split('\n').Select(l => "<p>" + WebUtility.HtmlEncode(l.TrimEnd('\r')) + "</p>")) + "</body></html>";
            set => Text = HtmlToText(value ?? "");
        }
        internal static string HtmlToText(string html) {
            var s = Regex.Replace(html, @"<(script|style|head)[^>]*>.*?</\1>", "", RegexOptions.Singleline | RegexOptions.IgnoreCase);
            s = Regex.Replace(s, @"<br\s*/?>|</p>|</div>|</tr>|</li>", "\n", RegexOptions.IgnoreCase);
            s = Regex.Replace(s, "<[^>]+>", "");
            return WebUtility.HtmlDecode(s).TrimEnd('\n');
        }

        internal string DocRtf => RtfText;
        /// <summary>Makes <paramref name="value"/> the document and shows it in the box.</summary>
        internal void Show(string value) {
            if (!value.TrimStart().StartsWith("{\\rtf")) value = RtfScanner.FromText(value);
            rtf = value; pushing = true;
            try { base.Rtf = value; } catch (Exception) { base.Text = RtfScanner.PlainText(value); }
            pushing = false;
            if (updating == 0) Modified = false;
        }
        internal void Change(string value) { Show(value); Modified = true; }

        public void BeginUpdate() { updating++; }
        public void EndUpdate() { if (updating > 0) updating--; }
        public void CreateNewDocument() { FileName = null; Show(""); }

        public bool LoadDocument(string fileName) => LoadDocument(fileName, Path.GetExtension(fileName).ToLowerInvariant() == ".txt" ? DocumentFormat.PlainText : DocumentFormat.Undefined);
        public bool LoadDocument(string fileName, DocumentFormat format) {
            var content = File.ReadAllText(fileName, Encoding.Default);
            if (format == DocumentFormat.Html || format == DocumentFormat.Undefined && Regex.IsMatch(content, @"^\s*<(!DOCTYPE|html)", RegexOptions.IgnoreCase)) content = HtmlToText(content);
            FileName = fileName;
            Show(format == DocumentFormat.PlainText ? RtfScanner.FromText(content) : content);
            return true;
        }
        public bool LoadDocument(Stream stream, DocumentFormat format) {
            using (var r = new StreamReader(stream, Encoding.Default)) Show(format == DocumentFormat.PlainText ? RtfScanner.FromText(r.ReadToEnd()) : r.ReadToEnd());
            return true;
        }
        public void SaveDocument() { if (FileName != null) SaveDocument(FileName, DocumentFormat.Rtf); }
        public void SaveDocument(string fileName, DocumentFormat format) {
            File.WriteAllText(fileName, format == DocumentFormat.PlainText ? Text : format == DocumentFormat.Html ? HtmlText : RtfText, Encoding.Default);
            FileName = fileName; Modified = false;
        }
        public void SaveDocument(Stream stream, DocumentFormat format) {
            var b = Encoding.Default.GetBytes(format == DocumentFormat.PlainText ? Text : format == DocumentFormat.Html ? HtmlText : RtfText);
            stream.Write(b, 0, b.Length);
        }
        public bool SaveDocumentAs() {
            using (var d = new SaveFileDialog { Filter = "Rich Text Format (*.rtf)|*.rtf|Text Files (*.txt)|*.txt" }) {
                if (d.ShowDialog(FindForm()) != DialogResult.OK) return false;
                SaveDocument(d.FileName, d.FilterIndex == 2 ? DocumentFormat.PlainText : DocumentFormat.Rtf); return true;
            }
        }
        public void LoadDocument() {
            using (var d = new OpenFileDialog { Filter = "Rich Text Format (*.rtf)|*.rtf|Text Files (*.txt)|*.txt|All Files (*.*)|*.*" })
                if (d.ShowDialog(FindForm()) == DialogResult.OK) LoadDocument(d.FileName);
        }

        /// <summary>Printing goes through a printing link of this control.</summary>
        DevExpress.XtraPrinting.PrintableComponentLink Link() => new DevExpress.XtraPrinting.PrintableComponentLink(new DevExpress.XtraPrinting.PrintingSystem()) { Component = this };
        public void Print() => Link().Print();
        public void ShowPrintDialog() => Link().PrintDlg();
        public void ShowPrintPreview() => Link().ShowPreviewDialog();
    }

    /// <summary>Reads RTF: its plain text and where each text character sits in the RTF.</summary>
    static class RtfScanner {
        static readonly Encoding Ansi = AnsiEncoding();
        static Encoding AnsiEncoding() { try { return Encoding.GetEncoding(1252); } catch (Exception) { return Encoding.GetEncoding(28591); } }
        static readonly HashSet<string> Skip = new HashSet<string> { "fonttbl", "colortbl", "stylesheet", "info", "pict", "header", "footer", "listtable", "listoverridetable", "rsidtbl", "generator", "xmlnstbl", "themedata", "datastore", "latentstyles" };
        /// <summary>For each text character, its offset in the RTF; the last entry is the end of the body.</summary>
        internal static List<int> Map(string rtf, StringBuilder text) {
            var map = new List<int>(); var skip = new Stack<bool>(); bool skipping = false; int uc = 1, drop = 0;
            int lastBody = rtf.LastIndexOf('}'); if (lastBody < 0) lastBody = rtf.Length;
            for (int i = 0; i < rtf.Length; i++) {
                char c = rtf[i];
                if (c == '{') { skip.Push(skipping); if (i + 2 < rtf.Length && rtf[i + 1] == '\\' && rtf[i + 2] == '*') skipping = true; continue; }
                if (c == '}') { skipping = skip.Count > 0 && skip.Pop(); if (skip.Count == 0) lastBody = i; continue; }
                if (c == '\r' || c == '\n') continue;
                if (c == '\\' && i + 1 < rtf.Length) {
                    char n = rtf[i + 1];
                    if (n == '\\' || n == '{' || n == '}') { i++; Emit(n, i - 1); continue; }
                    if (n == '\'') { var hex = rtf.Substring(i + 2, Math.Min(2, rtf.Length - i - 2)); int at = i; i += 3; if (drop > 0) { drop--; continue; } try { Emit(Ansi.GetString(new[] { Convert.ToByte(hex, 16) })[0], at); } catch (Exception) { } continue; }
                    if (!char.IsLetter(n)) { i++; if (n == '~') Emit(' ', i - 1); continue; }
                    int j = i + 1; while (j < rtf.Length && char.IsLetter(rtf[j])) j++;
                    var word = rtf.Substring(i + 1, j - i - 1); int k = j;
                    if (k < rtf.Length && (rtf[k] == '-' || char.IsDigit(rtf[k]))) { k++; while (k < rtf.Length && char.IsDigit(rtf[k])) k++; }
                    var arg = rtf.Substring(j, k - j);
                    if (k < rtf.Length && rtf[k] == ' ') k++;
                    int start = i; i = k - 1;
                    if (Skip.Contains(word)) skipping = true;
                    else if (word == "par" || word == "line") Emit('\n', start);
                    else if (word == "tab") Emit('\t', start);
                    else if (word == "uc") int.TryParse(arg, out uc);
                    else if (word == "u" && int.TryParse(arg, out int code)) { Emit((char)(code < 0 ? code + 65536 : code), start); drop = uc; }
                    continue;
                }
                if (drop > 0) { drop--; continue; }
                Emit(c, i);
            }
            map.Add(lastBody);
            return map;
            void Emit(char ch, int at) { if (skipping || skip.Count == 0) return; map.Add(at); text.Append(ch); }
        }
        internal static string PlainText(string rtf) { var sb = new StringBuilder(); Map(rtf, sb); return sb.ToString().TrimEnd('\n'); }
        internal static string Escape(string text) {
            var sb = new StringBuilder();
            foreach (var ch in text) {
                if (ch == '\\' || ch == '{' || ch == '}') sb.Append('\\').Append(ch);
                else if (ch == '\n') sb.Append("\\par\r\n");
                else if (ch == '\r') continue;
                else if (ch == '\t') sb.Append("\\tab ");
                else if (ch > 127) sb.Append("\\u").Append((int)(short)ch).Append('?');
                else sb.Append(ch);
            }
            return sb.ToString();
        }
        internal static string FromText(string text) =>
            "{\\rtf1\\ansi\\deff0{\\fonttbl{\\f0 Arial;}}\\viewkind4\\uc1\\pard\\f0\\fs20 " + Escape(text) + "\\par\r\n}";
        /// <summary>The body of an RTF document: what lies between its header tables and its closing brace.</summary>
        internal static string Body(string rtf) {
            var sb = new StringBuilder(); var map = Map(rtf, sb);
            int start = map.Count > 1 ? map[0] : map[map.Count - 1];
            var firstPict = rtf.IndexOf("{\\pict", StringComparison.Ordinal); if (firstPict >= 0 && firstPict < start) start = firstPict;
            var pard = rtf.IndexOf("\\pard", StringComparison.Ordinal); if (pard >= 0 && pard < start) start = pard;
            return rtf.Substring(start, map[map.Count - 1] - start);
        }
    }
}

namespace DevExpress.XtraRichEdit.API.Native {
    /// <summary>A place in the document; kept as an offset into its RTF.</summary>
    public partial class DocumentPosition {
        internal readonly int Offset; internal readonly int TextIndex;
        internal DocumentPosition(int offset, int textIndex) { Offset = offset; TextIndex = textIndex; }
        public int ToInt() => TextIndex;
        public override string ToString() => TextIndex.ToString();
    }
    public partial class DocumentRange {
        internal DocumentRange(DocumentPosition start, DocumentPosition end) { Start = start; End = end; }
        public DocumentPosition Start { get; }
        public DocumentPosition End { get; }
        public int Length => End.TextIndex - Start.TextIndex;
    }
    public partial class DocumentImageSize { public DocumentImageSize(Size px) { SizeInPixels = px; } public Size SizeInPixels { get; } }
    /// <summary>A picture of the document: its RTF group, pixel size and shown size (in document units, 1/300 inch).</summary>
    public partial class DocumentImage {
        readonly Document document;
        internal DocumentImage(Document doc, DocumentRange range, Size px, SizeF size) { document = doc; Range = range; Image = new DocumentImageSize(px); size0 = size; }
        SizeF size0;
        public DocumentRange Range { get; internal set; }
        public DocumentImageSize Image { get; }
        public SizeF Size { get => size0; set { size0 = value; document.Resize(this, value); } }
        public float ScaleX { get; set; } = 100;
        public float ScaleY { get; set; } = 100;
    }
    public partial class ReadOnlyDocumentImageCollection : List<DocumentImage> {
        readonly Document document;
        internal ReadOnlyDocumentImageCollection(Document doc) { document = doc; }
        /// <summary>The pictures that lie in the range, in document order.</summary>
        public List<DocumentImage> Get(DocumentRange range) =>
            document.ScanImages().Where(i => i.Range.Start.Offset >= range.Start.Offset && i.Range.End.Offset <= range.End.Offset).ToList();
    }
    public partial class DocumentImageCollection : ReadOnlyDocumentImageCollection {
        readonly Document document;
        internal DocumentImageCollection(Document doc) : base(doc) { document = doc; }
        /// <summary>Puts the picture into the document at the position, as a PNG group.</summary>
        public DocumentImage Insert(DocumentPosition pos, Image image) => document.InsertImage(pos, image);
        public DocumentImage Append(Image image) => document.InsertImage(document.Range.End, image);
    }
    public partial class SectionPage {
        public PaperKind PaperKind { get; set; } = PaperKind.A4;
        public bool Landscape { get; set; }
        public float Width { get; set; }
        public float Height { get; set; }
    }
    public partial class SectionMargins { public float Left { get; set; } public float Right { get; set; } public float Top { get; set; } public float Bottom { get; set; } }
    public partial class Section {
        public SectionPage Page { get; } = new SectionPage();
        public SectionMargins Margins { get; } = new SectionMargins();
    }
    public partial class SectionCollection : List<Section> { }

    /// <summary>The document of a RichEditControl, worked on through its RTF.</summary>
    public partial class Document {
        readonly XtraRichEdit.RichEditControl owner;
        internal Document(XtraRichEdit.RichEditControl control) { owner = control; Images = new DocumentImageCollection(this); }
        public DocumentImageCollection Images { get; }
        public string Text => owner.Text;
        public string RtfText { get => owner.RtfText; set => owner.RtfText = value; }
        List<int> Map(out string rtf) { rtf = owner.DocRtf; return XtraRichEdit.RtfScanner.Map(rtf, new StringBuilder()); }
        internal DocumentPosition Position(int textIndex) {
            var map = Map(out _); textIndex = Math.Max(0, Math.Min(textIndex, map.Count - 1));
            return new DocumentPosition(map[textIndex], textIndex);
        }
        public DocumentRange Range { get { var map = Map(out _); return new DocumentRange(new DocumentPosition(0, 0), new DocumentPosition(map[map.Count - 1], map.Count - 1)); } }
        public DocumentPosition CaretPosition => Position(owner.SelectionStart);
        public DocumentRange Selection {
            get => new DocumentRange(Position(owner.SelectionStart), Position(owner.SelectionStart + owner.SelectionLength));
            set { owner.SelectionStart = value.Start.TextIndex; owner.SelectionLength = value.Length; }
        }
        public DocumentPosition CreatePosition(int start) => Position(start);
        public DocumentRange CreateRange(int start, int length) => new DocumentRange(Position(start), Position(start + length));
        public string GetText(DocumentRange range) => owner.Text.Substring(range.Start.TextIndex, Math.Max(0, Math.Min(range.Length, owner.Text.Length - range.Start.TextIndex)));

        /// <summary>The section set-up from the RTF: paper size, orientation and margins (twips shown in document units).</summary>
        public SectionCollection Sections {
            get {
                var rtf = owner.DocRtf; var s = new Section();
                int Tw(string word, int def) { var m = Regex.Match(rtf, "\\\\" + word + "(-?\\d+)"); return m.Success ? int.Parse(m.Groups[1].Value) : def; }
                float Doc(int twips) => twips * 300f / 1440f;
                int w = Tw("paperw", 11906), h = Tw("paperh", 16838);
                s.Page.Landscape = Regex.IsMatch(rtf, @"\\landscape(?![a-z])") || w > h;
                s.Page.Width = Doc(w); s.Page.Height = Doc(h);
                int sw = Math.Min(w, h), sh = Math.Max(w, h);
                s.Page.PaperKind = Math.Abs(sw - 12240) < 60 && Math.Abs(sh - 15840) < 60 ? PaperKind.Letter : Math.Abs(sw - 12240) < 60 && Math.Abs(sh - 20160) < 60 ? PaperKind.Legal
                    : Math.Abs(sw - 8391) < 60 && Math.Abs(sh - 11906) < 60 ? PaperKind.A5 : Math.Abs(sw - 11906) < 60 && Math.Abs(sh - 16838) < 60 ? PaperKind.A4 : PaperKind.Custom;
                s.Margins.Left = Doc(Tw("margl", 1800)); s.Margins.Right = Doc(Tw("margr", 1800));
                s.Margins.Top = Doc(Tw("margt", 1440)); s.Margins.Bottom = Doc(Tw("margb", 1440));
                return new SectionCollection { s };
            }
        }

        static readonly Regex Pict = new Regex(@"\{\\\*\\shppict\{\\pict|\{\\pict", RegexOptions.Compiled);
        /// <summary>Finds every picture group of the RTF with its pixel size (\picw/\pich) and shown size (\picwgoal/\pichgoal).</summary>
        internal List<DocumentImage> ScanImages() {
            var map = Map(out var rtf); var result = new List<DocumentImage>();
            int at = 0;
            while ((at = rtf.IndexOf("{\\pict", at, StringComparison.Ordinal)) >= 0) {
                int start = at, end = GroupEnd(rtf, at);
                var non = rtf.LastIndexOf("{\\nonshppict", at, StringComparison.Ordinal);
                if (non >= 0 && GroupEnd(rtf, non) > at) { at = GroupEnd(rtf, non); continue; }
                if (start >= 8 && rtf.Substring(start - 8, 8) == "\\shppict") { var outer = rtf.LastIndexOf("{\\*\\shppict", start, StringComparison.Ordinal); if (outer >= 0) { start = outer; end = GroupEnd(rtf, outer); } }
                int next = end; while (next < rtf.Length && char.IsWhiteSpace(rtf[next])) next++;
                if (string.CompareOrdinal(rtf, next, "{\\nonshppict", 0, 12) == 0) end = GroupEnd(rtf, next);
                var head = rtf.Substring(at, GroupEnd(rtf, at) - at);
                int V(string w) { var m = Regex.Match(head, "\\\\" + w + "(-?\\d+)"); return m.Success ? int.Parse(m.Groups[1].Value) : 0; }
                var px = new Size(V("picw"), V("pich"));
                int gw = V("picwgoal"), gh = V("pichgoal");
                var size = new SizeF((gw > 0 ? gw : px.Width * 15) * 300f / 1440f * (V("picscalex") > 0 ? V("picscalex") / 100f : 1), (gh > 0 ? gh : px.Height * 15) * 300f / 1440f * (V("picscaley") > 0 ? V("picscaley") / 100f : 1));
                int ti = map.FindIndex(o => o >= start); if (ti < 0) ti = map.Count - 1;
                result.Add(new DocumentImage(this, new DocumentRange(new DocumentPosition(start, ti), new DocumentPosition(end, ti)), px, size));
                at = end;
            }
            return result;
        }
        static int GroupEnd(string rtf, int open) {
            int depth = 0;
            for (int i = open; i < rtf.Length; i++) {
                if (rtf[i] == '\\') { i++; continue; }
                if (rtf[i] == '{') depth++;
                else if (rtf[i] == '}' && --depth == 0) return i + 1;
            }
            return rtf.Length;
        }

        public void Delete(DocumentRange range) {
            var rtf = owner.DocRtf;
            int a = range.Start.Offset, b = range.End.Offset;
            if (b <= a) return;
            // a text range: drop its characters; a picture range: drop its whole group
            if (range.Start.TextIndex != range.End.TextIndex) {
                var map = Map(out rtf); var cut = new StringBuilder(rtf);
                for (int i = range.End.TextIndex - 1; i >= range.Start.TextIndex; i--) {
                    int o = map[i]; int len = rtf[o] == '\\' ? TokenLength(rtf, o) : 1; cut.Remove(o, len);
                }
                owner.Change(cut.ToString());
            } else owner.Change(rtf.Remove(a, b - a));
        }
        static int TokenLength(string rtf, int o) {
            if (o + 1 < rtf.Length && !char.IsLetter(rtf[o + 1])) return rtf[o + 1] == '\'' ? 4 : 2;
            int j = o + 1; while (j < rtf.Length && char.IsLetter(rtf[j])) j++;
            while (j < rtf.Length && (char.IsDigit(rtf[j]) || rtf[j] == '-')) j++;
            if (j < rtf.Length && rtf[j] == ' ') j++;
            return j - o;
        }

        internal DocumentImage InsertImage(DocumentPosition pos, Image image) {
            byte[] png;
            using (var ms = new MemoryStream()) { image.Save(ms, System.Drawing.Imaging.ImageFormat.Png); png = ms.ToArray(); }
            var hex = BitConverter.ToString(png).Replace("-", "").ToLowerInvariant();
            var sb = new StringBuilder();
            for (int i = 0; i < hex.Length; i += 128) sb.Append(hex, i, Math.Min(128, hex.Length - i)).Append("\r\n");
            float dx = image.HorizontalResolution > 1 ? image.HorizontalResolution : 96, dy = image.VerticalResolution > 1 ? image.VerticalResolution : 96;
            int tw = (int)(image.Width * 1440 / dx), th = (int)(image.Height * 1440 / dy);
            var group = "{\\pict\\pngblip\\picw" + image.Width + "\\pich" + image.Height + "\\picwgoal" + tw + "\\pichgoal" + th + "\r\n" + sb + "}";
            var rtf = owner.DocRtf;
            owner.Change(rtf.Insert(Math.Min(pos.Offset, rtf.Length), group));
            return ScanImages().FirstOrDefault(i => i.Range.Start.Offset == pos.Offset);
        }

        internal void Resize(DocumentImage img, SizeF size) {
            var rtf = owner.DocRtf; int a = img.Range.Start.Offset, b = img.Range.End.Offset;
            var group = rtf.Substring(a, b - a);
            group = Regex.Replace(group, @"\\pic(w|h)goal-?\d+|\\picscale(x|y)-?\d+", "");
            int i = group.IndexOf("{\\pict", StringComparison.Ordinal) + 6;
            group = group.Insert(i, "\\picwgoal" + (int)(size.Width * 1440 / 300) + "\\pichgoal" + (int)(size.Height * 1440 / 300));
            owner.Change(rtf.Substring(0, a) + group + rtf.Substring(b));
            img.Range = new DocumentRange(img.Range.Start, new DocumentPosition(a + group.Length, img.Range.End.TextIndex));
        }

        public DocumentRange InsertText(DocumentPosition pos, string text) {
            var rtf = owner.DocRtf;
            owner.Change(rtf.Insert(pos.Offset, XtraRichEdit.RtfScanner.Escape(text)));
            return new DocumentRange(pos, Position(pos.TextIndex + text.Length));
        }
        public DocumentRange AppendText(string text) => InsertText(Range.End, text);

        /// <summary>Appends the body of another document (a file) on a new page.</summary>
        public void AppendDocumentContent(string fileName, XtraRichEdit.DocumentFormat format) {
            var other = File.ReadAllText(fileName, Encoding.Default);
            var body = format == XtraRichEdit.DocumentFormat.PlainText || !other.TrimStart().StartsWith("{\\rtf") ? XtraRichEdit.RtfScanner.Escape(other) : XtraRichEdit.RtfScanner.Body(other);
            var rtf = owner.DocRtf; int end = Range.End.Offset;
            owner.Change(rtf.Substring(0, end) + "\\par\\page\r\n" + body + rtf.Substring(end));
        }
        public void AppendRtfText(string rtfText) {
            var rtf = owner.DocRtf; int end = Range.End.Offset;
            owner.Change(rtf.Substring(0, end) + XtraRichEdit.RtfScanner.Body(rtfText) + rtf.Substring(end));
        }

        /// <summary>Replaces every occurrence of the text; returns how many.</summary>
        public int ReplaceAll(string find, string replaceWith, SearchOptions options) {
            if (string.IsNullOrEmpty(find)) return 0;
            var cmp = (options & SearchOptions.CaseSensitive) != 0 ? StringComparison.Ordinal : StringComparison.OrdinalIgnoreCase;
            int count = 0, from = 0; var text = Text;
            var hits = new List<int>();
            while ((from = text.IndexOf(find, from, cmp)) >= 0) { hits.Add(from); from += find.Length; }
            for (int h = hits.Count - 1; h >= 0; h--) {
                var range = CreateRange(hits[h], find.Length);
                Delete(range); InsertText(Position(hits[h]), replaceWith); count++;
            }
            return count;
        }
        public DocumentRange[] FindAll(string find, SearchOptions options) {
            var cmp = (options & SearchOptions.CaseSensitive) != 0 ? StringComparison.Ordinal : StringComparison.OrdinalIgnoreCase;
            var list = new List<DocumentRange>(); int from = 0; var text = Text;
            while (!string.IsNullOrEmpty(find) && (from = text.IndexOf(find, from, cmp)) >= 0) { list.Add(CreateRange(from, find.Length)); from += find.Length; }
            return list.ToArray();
        }
        public void BeginUpdate() => owner.BeginUpdate();
        public void EndUpdate() => owner.EndUpdate();
    }
    [Flags] public enum SearchOptions { None = 0, CaseSensitive = 1, WholeWord = 2 }
}
