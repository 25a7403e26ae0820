// Stands in for DevExpress (DevExpress.XtraEditors, DevExpress.XtraEditors.Controls): the editors' enums.
// Written from the program's calls; the zero member is the value an editor starts with.
namespace DevExpress.XtraEditors
{
    public enum SplitFixedPanel { Panel1, None, Panel2 }
    public enum LabelAutoSizeMode { Default, None, Horizontal, Vertical }
    public enum ImageLocation { Default, MiddleCenter, MiddleRight, TopCenter }
    public enum TileControlScrollMode { Default, ScrollButtons }
    public enum TileItemContentAlignment { Default, BottomLeft, MiddleRight }
    public enum TileItemSize { Default, Wide }
}

namespace DevExpress.XtraEditors.Controls
{
    public enum ButtonPredefines { Default, Close, Combo, Delete, Glyph }
    public enum PictureSizeMode { Clip, Stretch, Zoom, Squeeze }
    public enum BorderStyles { Default, NoBorder, Simple, UltraFlat }
    public enum CameraMenuItemVisibility { Auto }
    public enum CheckStyles { Standard, Radio, Style1, UserDefined }
    public enum ProgressViewStyle { Broken, Solid }
    public enum TextEditStyles { Standard, DisableTextEditor, HideTextEditor }
}
