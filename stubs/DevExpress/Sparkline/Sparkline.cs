// Stands in for DevExpress (DevExpress.Sparkline): the sparkline views a sparkline editor is given.
// Written from the program's calls; a view only holds its kind.
namespace DevExpress.Sparkline
{
    public abstract partial class SparklineViewBase
    {
    }

    public partial class LineSparklineView : SparklineViewBase
    {
    }
}
