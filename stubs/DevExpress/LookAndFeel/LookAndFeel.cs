// Stands in for DevExpress (DevExpress.LookAndFeel, DevExpress.Skins, DevExpress.UserSkins).
// Written from the program's calls. A skin is art: these objects hold the skin and style they are
// given and accept the registration calls; the WinForms controls keep their own look.
using System.ComponentModel;

namespace DevExpress.LookAndFeel
{
    public enum LookAndFeelStyle { Skin, Flat }

    /// <summary>The skin name and style chosen for an application or one item.</summary>
    public partial class UserLookAndFeel
    {
        private string skinName = "";

        private static readonly UserLookAndFeel defaultLookAndFeel = new UserLookAndFeel();

        public UserLookAndFeel() { UseDefaultLookAndFeel = true; }

        /// <summary>The look of the whole program; the skin gallery and DefaultLookAndFeel share it.</summary>
        public static UserLookAndFeel Default { get { return defaultLookAndFeel; } }

        public string SkinName { get { return skinName; } set { skinName = value ?? ""; } }
        public LookAndFeelStyle Style { get; set; }
        public bool UseDefaultLookAndFeel { get; set; }
    }

    public partial class DefaultLookAndFeel : Component
    {
        public DefaultLookAndFeel() { }

        public DefaultLookAndFeel(IContainer container) { if (container != null) container.Add(this); }

        public UserLookAndFeel LookAndFeel { get { return UserLookAndFeel.Default; } }
    }

    public static partial class LookAndFeelHelper
    {
        /// <summary>Asks every control to repaint in the default look; the WinForms controls already do.</summary>
        public static void ForceDefaultLookAndFeelChanged() { }
    }
}

namespace DevExpress.Skins
{
    public static partial class SkinManager
    {
        public static void EnableFormSkins() { }
        public static void EnableMdiFormSkins() { }
    }
}

namespace DevExpress.UserSkins
{
    public static partial class BonusSkins
    {
        public static void Register() { }
    }
}
