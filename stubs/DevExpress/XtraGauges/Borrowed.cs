// Stands in for DevExpress: the smallest versions of types other parts of this stand-in own, borrowed
// here for the charts, gauges and scheduler until the owner's versions are merged.
namespace DevExpress.XtraEditors.Controls
{
    public enum BorderStyles { NoBorder }
}
