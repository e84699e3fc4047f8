// Stand-in for the DevExpress skin manager (see README.md): keeps the registered skin names and which one is
// current. A skin's data is an embedded resource "<prefix><name>..." of the registering assembly.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;

namespace DevExpress.Skins.Info {
    public partial class SkinXmlCreator {
        public SkinXmlCreator(string skinName) { SkinName = skinName; }
        public string SkinName { get; }
        /// <summary>True when the skin's data can be read.</summary>
        public virtual bool HasData => true;
    }

    public partial class SkinBlobXmlCreator : SkinXmlCreator {
        readonly string prefix; readonly Assembly assembly;
        public SkinBlobXmlCreator(string skinName, string skinResourceName, Assembly skinAssembly) : base(skinName) {
            prefix = skinResourceName; assembly = skinAssembly;
        }
        public override bool HasData =>
            assembly.GetManifestResourceNames().Any(n => n.StartsWith(prefix + SkinName + ".", StringComparison.Ordinal));
    }
}

namespace DevExpress.Skins {
    using DevExpress.Skins.Info;

    public static partial class SkinStyle {
        public const string Coffee = "Coffee", LiquidSky = "LiquidSky", LondonLiquidSky = "LondonLiquidSky",
            GlassOceans = "GlassOceans", Stardust = "Stardust", Xmas2008Blue = "Xmas2008Blue", Valentine = "Valentine",
            McSkin = "McSkin", Summer2008 = "Summer2008", Pumpkin = "Pumpkin", DarkSide = "DarkSide",
            Springtime = "Springtime", Foggy = "Foggy", HighContrast = "HighContrast", Seven = "Seven", Sharp = "Sharp",
            SharpPlus = "SharpPlus", TheAsphaltWorld = "TheAsphaltWorld", Whiteprint = "Whiteprint", Caramel = "Caramel",
            MoneyTwins = "MoneyTwins", Lilian = "Lilian", iMaginary = "iMaginary", Black = "Black",
            Office2007Blue = "Office2007Blue", Office2007Black = "Office2007Black", Office2007Silver = "Office2007Silver",
            Office2007Green = "Office2007Green", Office2007Pink = "Office2007Pink", Blue = "Blue", Darkroom = "Darkroom",
            Blueprint = "Blueprint", MetropolisDark = "MetropolisDark", Metropolis = "Metropolis";
    }

    public partial class SkinManager {
        public const string DefaultSkinName = "Default";
        public static SkinManager Default { get; } = new SkinManager();
        readonly List<SkinXmlCreator> skins = new List<SkinXmlCreator> { new SkinXmlCreator(DefaultSkinName) };

        /// <summary>The registered skins; a name registered again replaces the earlier one.</summary>
        public IList<SkinXmlCreator> Skins => skins.AsReadOnly();

        public void RegisterSkin(SkinXmlCreator creator) {
            skins.RemoveAll(s => s.SkinName == creator.SkinName);
            skins.Add(creator);
        }

        /// <summary>Registers every skin whose data the assembly holds under "SkinData.".</summary>
        public void RegisterAssembly(Assembly assembly) {
            foreach (var name in assembly.GetManifestResourceNames().Where(n => n.StartsWith("SkinData.", StringComparison.Ordinal))) {
                var rest = name.Substring("SkinData.".Length);
                var skinName = rest.Contains(".") ? rest.Substring(0, rest.IndexOf('.')) : rest;
                if (!skins.Any(s => s.SkinName == skinName)) RegisterSkin(new SkinBlobXmlCreator(skinName, "SkinData.", assembly));
            }
        }

        public SkinXmlCreator GetSkin(string name) => skins.FirstOrDefault(s => s.SkinName == name);
    }
}

namespace DevExpress.LookAndFeel {
    using DevExpress.Skins;

    public partial class UserLookAndFeel {
        public static UserLookAndFeel Default { get; } = new UserLookAndFeel();
        public string SkinName { get; private set; } = SkinManager.DefaultSkinName;
        public string ActiveSkinName => SkinName;
        public event EventHandler StyleChanged;

        /// <summary>Makes a registered skin whose data can be read current; any other name leaves the current skin.</summary>
        public void SetSkinStyle(string skinName) {
            var skin = SkinManager.Default.GetSkin(skinName);
            if (skin == null || !skin.HasData || skinName == SkinName) return;
            SkinName = skinName;
            StyleChanged?.Invoke(this, EventArgs.Empty);
        }
    }
}

namespace DevExpress.Skins {
    using DevExpress.Skins.Info;
    using DevExpress.LookAndFeel;

    /// <summary>A registered skin as the skin list hands it out (its name).</summary>
    public partial class SkinContainer {
        public SkinContainer(SkinXmlCreator creator) { Creator = creator; }
        public SkinXmlCreator Creator { get; }
        public string SkinName => Creator.SkinName;
        public static implicit operator SkinContainer(SkinXmlCreator creator) => creator == null ? null : new SkinContainer(creator);
        public override string ToString() => SkinName;
    }

    /// <summary>A skin's image element; the placeholder skins carry no images.</summary>
    public partial class SkinImage {
        public System.Drawing.Image Image { get; set; }
        public DevExpress.Utils.ImageCollection GetImages() {
            var c = new DevExpress.Utils.ImageCollection();
            if (Image != null) c.Images.Add(Image);
            return c;
        }
    }
    public partial class SkinElement {
        public SkinElement(string name) { ElementName = name; }
        public string ElementName { get; }
        public SkinImage Image { get; } = new SkinImage();
        public System.Drawing.Color Color { get; set; }
    }
    /// <summary>The elements of the current skin, by name.</summary>
    public partial class Skin {
        readonly System.Collections.Generic.Dictionary<string, SkinElement> elements = new System.Collections.Generic.Dictionary<string, SkinElement>();
        public Skin(string name) { Name = name; }
        public string Name { get; }
        public SkinElement this[string elementName] { get { if (!elements.TryGetValue(elementName, out var e)) elements[elementName] = e = new SkinElement(elementName); return e; } }
    }
    public partial class GridSkins {
        public const string SkinHeader = "Header", SkinGridRow = "GridRow", SkinFooterPanel = "FooterPanel";
        public static Skin GetSkin(UserLookAndFeel lookAndFeel) => new Skin((lookAndFeel ?? UserLookAndFeel.Default).SkinName);
    }
}
