// Stand-in for the DevExpress report layout files (see README.md): the stand-in's own XML of a report's bands, controls, bindings and parameters.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Xml.Linq;
using DevExpress.Utils;
using DevExpress.XtraPrinting;
using DevExpress.XtraReports.Parameters;

namespace DevExpress.XtraReports.UI {
    internal static partial class ReportLayout {
        static readonly string[] props = {
            "Name", "Text", "Tag", "Visible", "LeftF", "TopF", "WidthF", "HeightF", "Font", "ForeColor", "BackColor", "BorderColor", "Borders", "BorderWidth",
            "TextAlignment", "Multiline", "WordWrap", "CanGrow", "CanShrink", "KeepTogether", "Weight", "PageInfo", "Format", "TextFormatString", "Sizing",
            "LineWidth", "LineStyle", "PageBreak", "Level", "RepeatEveryPage", "PrintOn", "Checked", "Rtf", "AnchorVertical"
        };
        static readonly string[] reportProps = { "Name", "PaperKind", "Landscape", "PageWidth", "PageHeight", "ReportUnit", "DataMember", "RequestParameters", "ScriptsSource", "Version", "PrinterName" };
        static string Str(object v) => v is Font || v is Color ? TypeDescriptor.GetConverter(v).ConvertToInvariantString(v) : Convert.ToString(v, CultureInfo.InvariantCulture);
        static object Parse(string s, Type t) {
            if (t == typeof(string)) return s;
            if (t == typeof(object)) return s;
            if (t.IsEnum) return Enum.Parse(t, s);
            if (t == typeof(Font) || t == typeof(Color)) return TypeDescriptor.GetConverter(t).ConvertFromInvariantString(s);
            return Convert.ChangeType(s, t, CultureInfo.InvariantCulture);
        }
        static void Write(XElement x, object o, string[] names) {
            foreach (var n in names) {
                var p = o.GetType().GetProperty(n);
                if (p == null || !p.CanWrite || !p.CanRead) continue;
                if (p.DeclaringType == typeof(XtraReportBase) && n == "HeightF") continue;
                var v = p.GetValue(o);
                if (v == null || (v is string s && s.Length == 0)) continue;
                if (n == "Tag" && !(v is string)) continue;
                x.SetAttributeValue(n, Str(v));
            }
        }
        static void Read(XElement x, object o, string[] names) {
            foreach (var n in names) {
                var a = x.Attribute(n); var p = o.GetType().GetProperty(n);
                if (a == null || p == null || !p.CanWrite) continue;
                try { p.SetValue(o, Parse(a.Value, p.PropertyType)); } catch (Exception) { }
            }
        }
        static XElement Scripts(XRControlScripts s) {
            var x = new XElement("Scripts");
            foreach (var p in typeof(XRControlScripts).GetProperties()) { var v = (string)p.GetValue(s); if (!string.IsNullOrEmpty(v)) x.SetAttributeValue(p.Name, v); }
            return x.HasAttributes ? x : null;
        }
        static void ReadScripts(XElement x, XRControlScripts s) {
            if (x == null) return;
            foreach (var a in x.Attributes()) typeof(XRControlScripts).GetProperty(a.Name.LocalName)?.SetValue(s, a.Value);
        }
        static XElement Control(XRControl c) {
            var x = new XElement(c is Band ? "Band" : "Control", new XAttribute("Type", c.GetType().Name));
            var t = c.GetType(); while (t.Assembly != typeof(XRControl).Assembly) t = t.BaseType;
            x.SetAttributeValue("Type", t.Name);
            Write(x, c, props);
            var pad = c.Padding; x.SetAttributeValue("Padding", string.Join(",", pad.Left, pad.Right, pad.Top, pad.Bottom, pad.Dpi.ToString(CultureInfo.InvariantCulture)));
            if (c is XRPictureBox pb && pb.Image != null) using (var ms = new MemoryStream()) { new Bitmap(pb.Image).Save(ms, System.Drawing.Imaging.ImageFormat.Png); x.Add(new XElement("Image", Convert.ToBase64String(ms.ToArray()))); }
            x.Add(Scripts(c.Scripts));
            foreach (XRBinding b in c.DataBindings) x.Add(new XElement("Binding", new XAttribute("PropertyName", b.PropertyName), new XAttribute("DataMember", b.DataMember ?? ""), new XAttribute("FormatString", b.FormatString ?? ""),
                b.Parameter != null ? new XAttribute("Parameter", b.Parameter.Name) : null));
            foreach (var e in c.ExpressionBindings) x.Add(new XElement("ExpressionBinding", new XAttribute("EventName", e.EventName ?? ""), new XAttribute("PropertyName", e.PropertyName ?? ""), new XAttribute("Expression", e.Expression ?? "")));
            if (c.Summary != null && c.Summary.Running != SummaryRunning.None) x.Add(new XElement("Summary", new XAttribute("Running", c.Summary.Running), new XAttribute("Func", c.Summary.Func), new XAttribute("FormatString", c.Summary.FormatString ?? "")));
            if (c is GroupHeaderBand gh) foreach (GroupField f in gh.GroupFields) x.Add(new XElement("GroupField", new XAttribute("FieldName", f.FieldName), new XAttribute("SortOrder", f.SortOrder)));
            if (c is DetailBand db) foreach (GroupField f in db.SortFields) x.Add(new XElement("SortField", new XAttribute("FieldName", f.FieldName), new XAttribute("SortOrder", f.SortOrder)));
            if (c is XRSubreport sr && sr.ReportSource != null) { var ms = new MemoryStream(); sr.ReportSource.SaveLayout(ms); x.Add(new XElement("ReportSource", XElement.Parse(System.Text.Encoding.UTF8.GetString(ms.ToArray()).TrimStart('\uFEFF')))); }
            foreach (XRControl ch in c.Controls) x.Add(Control(ch));
            return x;
        }
        public static void Save(XtraReport r, Stream s) {
            var x = new XElement("XtraReport", new XAttribute("Format", "stand-in report layout 1"));
            Write(x, r, reportProps);
            var m = r.Margins; x.SetAttributeValue("Margins", string.Join(",", m.Left, m.Right, m.Top, m.Bottom));
            x.Add(Scripts(r.Scripts));
            x.Add(new XElement("Parameters", r.Parameters.Cast<Parameter>().Select(p => new XElement("Parameter", new XAttribute("Name", p.Name), new XAttribute("Description", p.Description ?? ""),
                new XAttribute("Type", p.Type?.FullName ?? "System.String"), new XAttribute("Visible", p.Visible), new XAttribute("Value", Convert.ToString(p.Value, CultureInfo.InvariantCulture) ?? "")))));
            x.Add(new XElement("CalculatedFields", r.CalculatedFields.Cast<CalculatedField>().Select(f => new XElement("CalculatedField", new XAttribute("Name", f.Name), new XAttribute("Expression", f.Expression ?? ""),
                new XAttribute("DataMember", f.DataMember ?? ""), new XAttribute("FieldType", f.FieldType)))));
            x.Add(new XElement("Bands", r.Bands.Cast<Band>().Select(Control)));
            // a layout file opens with "///" comment lines, as Report setup's import checks
            var w = new StreamWriter(s, new System.Text.UTF8Encoding(false)); w.Write("/// " + r.Name + "\n" + x.ToString()); w.Flush();
        }
        static XRControl Make(XElement x) {
            var t = typeof(XRControl).Assembly.GetType("DevExpress.XtraReports.UI." + (string)x.Attribute("Type")) ?? typeof(XRLabel);
            var c = (XRControl)Activator.CreateInstance(t);
            Read(x, c, props);
            var pad = ((string)x.Attribute("Padding"))?.Split(',');
            if (pad != null && pad.Length == 5) c.Padding = new PaddingInfo(int.Parse(pad[0]), int.Parse(pad[1]), int.Parse(pad[2]), int.Parse(pad[3]), float.Parse(pad[4], CultureInfo.InvariantCulture));
            var img = x.Element("Image"); if (img != null && c is XRPictureBox pb) pb.Image = Image.FromStream(new MemoryStream(Convert.FromBase64String(img.Value)));
            ReadScripts(x.Element("Scripts"), c.Scripts);
            foreach (var b in x.Elements("Binding")) c.DataBindings.Add(new XRBinding((string)b.Attribute("PropertyName"), null, (string)b.Attribute("DataMember"), (string)b.Attribute("FormatString")) { Tag = (string)b.Attribute("Parameter") });
            foreach (var e in x.Elements("ExpressionBinding")) c.ExpressionBindings.Add(new ExpressionBinding((string)e.Attribute("EventName"), (string)e.Attribute("PropertyName"), (string)e.Attribute("Expression")));
            var sm = x.Element("Summary");
            if (sm != null) c.Summary = new XRSummary((SummaryRunning)Enum.Parse(typeof(SummaryRunning), (string)sm.Attribute("Running")), (SummaryFunc)Enum.Parse(typeof(SummaryFunc), (string)sm.Attribute("Func")), (string)sm.Attribute("FormatString"));
            foreach (var g in x.Elements("GroupField")) ((GroupHeaderBand)c).GroupFields.Add(new GroupField((string)g.Attribute("FieldName"), (XRColumnSortOrder)Enum.Parse(typeof(XRColumnSortOrder), (string)g.Attribute("SortOrder"))));
            foreach (var g in x.Elements("SortField")) ((DetailBand)c).SortFields.Add(new GroupField((string)g.Attribute("FieldName"), (XRColumnSortOrder)Enum.Parse(typeof(XRColumnSortOrder), (string)g.Attribute("SortOrder"))));
            var rs = x.Element("ReportSource");
            if (rs != null && c is XRSubreport sr) { sr.ReportSource = new XtraReport(); Load(sr.ReportSource, rs.Elements().First()); }
            foreach (var ch in x.Elements("Control")) c.Controls.Add(Make(ch));
            return c;
        }
        /// <summary>Reads a layout; the "//" comment lines a layout file starts with (Report setup's import looks for them) are skipped.</summary>
        public static void Load(XtraReport r, Stream s) {
            var t = new StreamReader(s).ReadToEnd().TrimStart('\uFEFF');
            while (t.StartsWith("//")) { int n = t.IndexOf('\n'); t = n < 0 ? "" : t.Substring(n + 1); }
            Load(r, XElement.Parse(t));
        }
        static void Load(XtraReport r, XElement x) {
            r.Bands.Clear(); r.Parameters.Clear(); r.CalculatedFields.Clear();
            Read(x, r, reportProps);
            var m = ((string)x.Attribute("Margins"))?.Split(',');
            if (m != null && m.Length == 4) r.Margins = new System.Drawing.Printing.Margins(int.Parse(m[0]), int.Parse(m[1]), int.Parse(m[2]), int.Parse(m[3]));
            ReadScripts(x.Element("Scripts"), r.Scripts);
            foreach (var p in x.Element("Parameters")?.Elements() ?? Enumerable.Empty<XElement>()) {
                var par = new Parameter { Name = (string)p.Attribute("Name"), Description = (string)p.Attribute("Description"), Type = Type.GetType((string)p.Attribute("Type")) ?? typeof(string), Visible = (bool?)p.Attribute("Visible") ?? true };
                par.ValueInfo = (string)p.Attribute("Value");
                r.Parameters.Add(par);
            }
            foreach (var f in x.Element("CalculatedFields")?.Elements() ?? Enumerable.Empty<XElement>())
                r.CalculatedFields.Add(new CalculatedField { Name = (string)f.Attribute("Name"), Expression = (string)f.Attribute("Expression"), DataMember = (string)f.Attribute("DataMember"), FieldType = (FieldType)Enum.Parse(typeof(FieldType), (string)f.Attribute("FieldType") ?? "None") });
            foreach (var b in x.Element("Bands")?.Elements() ?? Enumerable.Empty<XElement>()) r.Bands.Add((Band)Make(b));
            foreach (var c in r.Bands.Cast<Band>().SelectMany(b => b.AllControls()))
                foreach (XRBinding b in c.DataBindings) if (b.Tag is string pn && pn.Length > 0) b.Parameter = r.Parameters[pn];
        }
    }
    public partial class XRBinding { internal object Tag; }
}
