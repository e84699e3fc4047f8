using System.Linq;
using System.Text.RegularExpressions;
using DevExpress.LookAndFeel;
using DevExpress.Skins;
using DevExpress.Skins.Info;
using DevExpress.UserSkins;
using Xunit;

public class BonusSkinsTests
{
    static readonly string[] Themes = typeof(SkinStyle).GetFields().Select(f => (string)f.GetValue(null)).ToArray();

    [Fact]
    public void EveryRegisteredThemeCanBeMadeCurrent()
    {
        BonusSkins.Register();
        Assert.Equal(34, Themes.Length);
        foreach (var theme in Themes)
        {
            UserLookAndFeel.Default.SetSkinStyle(theme);
            Assert.Equal(theme, UserLookAndFeel.Default.ActiveSkinName);
        }
    }

    [Fact]
    public void ThemeWithoutResourceCannotBeMadeCurrent()
    {
        BonusSkins.Register();
        UserLookAndFeel.Default.SetSkinStyle(SkinStyle.Coffee);
        SkinManager.Default.RegisterSkin(new SkinBlobXmlCreator("Missing", "SkinData.", typeof(BonusSkins).Assembly));
        UserLookAndFeel.Default.SetSkinStyle("Missing");
        Assert.Equal(SkinStyle.Coffee, UserLookAndFeel.Default.ActiveSkinName);
    }
}
