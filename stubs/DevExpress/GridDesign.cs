// Stand-in for the DevExpress grid's style schemes (see README.md): reads a scheme file, if there is one, and applies
// a named scheme's colours and fonts to a grid view's appearances.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Xml.Linq;
using DevExpress.Utils;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.Grid;

namespace DevExpress.XtraGrid.Design {
    /// <summary>
    /// Style schemes read from an XML file: each element with a name attribute is a scheme; its child elements
    /// name a view appearance (Row, EvenRow, HeaderPanel…) and carry BackColor, ForeColor and Font as
    /// attributes or child elements.
    /// </summary>
    public partial class XAppearances {
        readonly Dictionary<string, XElement> schemes = new Dictionary<string, XElement>(StringComparer.OrdinalIgnoreCase);

        public XAppearances(string fileName) {
            FileName = fileName;
            if (!File.Exists(fileName)) return;
            foreach (var e in XDocument.Load(fileName).Root.Descendants()) {
                var name = (string)e.Attribute("name") ?? (string)e.Attribute("Name");
                if (name != null && !schemes.ContainsKey(name)) schemes[name] = e;
            }
        }
        public string FileName { get; }
        public string[] FormatNames => schemes.Keys.ToArray();

        /// <summary>Applies the named scheme to the view's appearances; an unknown name leaves them as they are.</summary>
        public void LoadScheme(string name, BaseView view) {
            var grid = view as GridView;
            if (grid == null || name == null || !schemes.TryGetValue(name, out var scheme)) return;
            foreach (var part in scheme.Elements()) {
                var prop = typeof(GridViewAppearances).GetProperty(part.Name.LocalName);
                if (prop == null || !(prop.GetValue(grid.Appearance) is AppearanceObject app)) continue;
                Func<string, string> read = n => (string)part.Attribute(n) ?? (string)part.Element(n);
                var conv = new ColorConverter();
                if (read("BackColor") != null) app.BackColor = (Color)conv.ConvertFromInvariantString(read("BackColor"));
                if (read("ForeColor") != null) app.ForeColor = (Color)conv.ConvertFromInvariantString(read("ForeColor"));
                if (read("Font") != null) app.Font = (Font)new FontConverter().ConvertFromInvariantString(read("Font"));
            }
            grid.LayoutChanged();
        }
    }
}
