// Stands in for DevExpress (DevExpress.Data): sort order, unbound column types, the data controller's
// threading switch and the selection-changed event. Written from the program's calls.
using System;
using System.ComponentModel;

namespace DevExpress.Data
{
    public enum ColumnSortOrder { None, Ascending, Descending }

    public enum UnboundColumnType { Bound, Decimal }

    public static partial class CurrencyDataController
    {
        /// <summary>When set, bound views do not check which thread changes their data source.</summary>
        public static bool DisableThreadingProblemsDetection { get; set; }
    }

    public delegate void SelectionChangedEventHandler(object sender, SelectionChangedEventArgs e);

    public partial class SelectionChangedEventArgs : EventArgs
    {
        public SelectionChangedEventArgs() : this(CollectionChangeAction.Refresh, -1) { }

        public SelectionChangedEventArgs(CollectionChangeAction action, int controllerRow)
        {
            Action = action;
            ControllerRow = controllerRow;
        }

        public CollectionChangeAction Action { get; private set; }
        public int ControllerRow { get; private set; }
    }
}
