// Stands in for DevExpress (DevExpress.XtraBars.Helpers): the skin gallery lists skin names and
// picking one makes it the default look and feel's skin. Skins paint nothing in this stand-in;
// the names offered are the current skin and the one the program names for its MFS look.
using System.Collections.Generic;
using DevExpress.LookAndFeel;

namespace DevExpress.XtraBars.Helpers
{
    public static partial class SkinHelper
    {
        public static void InitSkinGallery(RibbonGalleryBarItem galleryItem, bool useDefaultCustomization, bool useDefaultEventHandler)
        {
            galleryItem.Entries = SkinNames;
            galleryItem.Current = () => UserLookAndFeel.Default.SkinName;
            if (useDefaultEventHandler) galleryItem.Pick = name => UserLookAndFeel.Default.SkinName = name;
        }

        private static IEnumerable<string> SkinNames()
        {
            var names = new List<string>();
            if (!string.IsNullOrEmpty(UserLookAndFeel.Default.SkinName)) names.Add(UserLookAndFeel.Default.SkinName);
            if (!names.Contains("London Liquid Sky")) names.Add("London Liquid Sky");
            return names;
        }
    }
}
