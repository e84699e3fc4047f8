// Stand-in for DevExpress.UserSkins.OfficeSkins (see README.md): registers the Office skins whose placeholder data this assembly holds.
using DevExpress.Skins;
using DevExpress.Skins.Info;

namespace DevExpress.UserSkins {
    public partial class OfficeSkins {
        public const string Office2010Blue = "Office2010Blue", Office2010Black = "Office2010Black", Office2010Silver = "Office2010Silver", Office2013 = "Office2013";
        /// <summary>Registers each Office skin with its "SkinData." placeholder in this assembly.</summary>
        public static void Register() {
            foreach (var name in new[] { Office2010Blue, Office2010Black, Office2010Silver, Office2013 })
                SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(name, "SkinData.", typeof(OfficeSkins).Assembly));
        }
    }
}
