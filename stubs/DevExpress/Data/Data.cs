// Stands in for DevExpress (DevExpress.Data): sort order, unbound column types, the data controller's
// threading switch and the selection-changed event. Written from the program's calls.
using System;

namespace DevExpress.Data
{
    public enum ColumnSortOrder { None, Ascending, Descending }

    public enum UnboundColumnType { Bound, Decimal }

    public static partial class CurrencyDataController
    {
        /// <summary>When set, bound views do not check which thread changes their data source.</summary>
        public static bool DisableThreadingProblemsDetection { get; set; }
    }

    public partial class SelectionChangedEventArgs : EventArgs
    {
    }
}
