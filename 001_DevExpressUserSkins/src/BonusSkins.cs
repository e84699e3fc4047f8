/*
 * Makes a fixed set of 34 skin styles known to the shared default SkinManager. One static method
 * builds a SkinBlobXmlCreator for each style and hands it to SkinManager.Default.RegisterSkin.
 * Every creator gets the same resource prefix and the assembly that defines this class. The class
 * keeps no state of its own; all of the effect lives in the global manager, so Register has to run
 * before any code asks for one of these skins.
 */
using DevExpress.Skins;
using DevExpress.Skins.Info;
using DevExpress.LookAndFeel;

namespace DevExpress.UserSkins {
    /// <summary>
    /// Holds only the static Register method and is never instantiated here. Its type serves as the
    /// anchor for finding the assembly that holds the skin data.
    /// </summary>
    public class BonusSkins {
        /// <summary>
        /// Runs the 34 registrations in sequence, with no checks and no return value. If a creator
        /// constructor or RegisterSkin throws, the skins on the lines after the failing one are not
        /// registered.
        /// </summary>
        public static void Register() {
            // typeof(BonusSkins).Assembly resolves to the assembly that defines this class, not
            // the one that calls Register. The skin data is therefore looked up in the same
            // assembly, whichever program starts the registration. Every line below shares the
            // "SkinData." prefix.
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.Coffee, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.LiquidSky, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.LondonLiquidSky, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.GlassOceans, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.Stardust, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.Xmas2008Blue, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.Valentine, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.McSkin, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.Summer2008, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.Pumpkin, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.DarkSide, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.Springtime, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.Foggy, "SkinData.", typeof(BonusSkins).Assembly));
            // Only the SkinStyle argument changes from line to line. To add a style, copy one of
            // these calls and keep the prefix and assembly arguments identical.
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.HighContrast, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.Seven, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.Sharp, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.SharpPlus, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.TheAsphaltWorld, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.Whiteprint, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.Caramel, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.MoneyTwins, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.Lilian, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.iMaginary, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.Black, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.Office2007Blue, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.Office2007Black, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.Office2007Silver, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.Office2007Green, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.Office2007Pink, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.Blue, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.Darkroom, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.Blueprint, "SkinData.", typeof(BonusSkins).Assembly));
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.MetropolisDark, "SkinData.", typeof(BonusSkins).Assembly));
            // Last of the 34 registrations. Once it returns, every style listed above has been
            // passed to SkinManager.Default.
            SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator(SkinStyle.Metropolis, "SkinData.", typeof(BonusSkins).Assembly));
        }
    }
}
