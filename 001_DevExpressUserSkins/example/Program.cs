// Example: registers the bonus themes and makes one of them current.
// Usage: BonusSkinsExample.exe [theme name]
using System;
using DevExpress.LookAndFeel;
using DevExpress.Skins;
using DevExpress.UserSkins;

static class Program
{
    static void Main(string[] args)
    {
        BonusSkins.Register();
        Console.WriteLine($"{SkinManager.Default.Skins.Count} skins registered");
        UserLookAndFeel.Default.SetSkinStyle(args.Length > 0 ? args[0] : SkinStyle.Coffee);
        Console.WriteLine($"current skin: {UserLookAndFeel.Default.ActiveSkinName}");
    }
}
