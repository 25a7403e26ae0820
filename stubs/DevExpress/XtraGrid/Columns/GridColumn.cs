// Stands in for DevExpress XtraGrid columns (DevExpress.XtraGrid.Columns), written from the program's calls.
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using DevExpress.Data;
using DevExpress.Utils;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Views.Base;

namespace DevExpress.XtraGrid.Columns
{
    public partial class GridColumn : Component
    {
        static int sortSequence;
        string fieldName = "", caption = "";
        int visibleIndex = -1, width;
        ColumnSortOrder sortOrder;
        RepositoryItem columnEdit;
        UnboundColumnType unboundType;
        string unboundExpression = "";

        public string Name { get; set; } = "";
        internal ColumnView View { get; set; }
        internal bool AutoMade;
        internal int SortSequence;

        public string FieldName { get { return fieldName; } set { fieldName = value ?? ""; Changed(); } }
        public string Caption { get { return caption; } set { caption = value ?? ""; Changed(); } }
        public FormatInfo DisplayFormat { get; } = new FormatInfo();
        public AppearanceObject AppearanceCell { get; } = new AppearanceObject();
        public RepositoryItem ColumnEdit { get { return columnEdit; } set { columnEdit = value; Changed(); } }
        public ColumnSortMode SortMode { get; set; }
        public string UnboundExpression { get { return unboundExpression; } set { unboundExpression = value ?? ""; Changed(); } }
        public UnboundColumnType UnboundType { get { return unboundType; } set { unboundType = value; Changed(); } }
        public int Width { get { return width; } set { width = value; Changed(); } }

        // A column shows when its VisibleIndex is 0 or more; the view orders shown columns by it.
        public int VisibleIndex { get { return visibleIndex; } set { visibleIndex = value < 0 ? -1 : value; Changed(); } }

        public bool Visible
        {
            get { return visibleIndex >= 0; }
            set
            {
                if (value == Visible) return;
                if (!value) { VisibleIndex = -1; return; }
                int next = 0;
                if (View != null)
                    foreach (GridColumn c in View.Columns)
                        if (c != this && c.visibleIndex >= next) next = c.visibleIndex + 1;
                VisibleIndex = next;
            }
        }

        public ColumnSortOrder SortOrder
        {
            get { return sortOrder; }
            set
            {
                sortOrder = value;
                SortSequence = ++sortSequence;
                View?.SortChanged();
            }
        }

        internal bool IsUnbound => unboundType != UnboundColumnType.Bound;
        internal string GetCaption() => caption.Length > 0 ? caption : fieldName;

        void Changed() => View?.ColumnsChanged();
    }

    public partial class GridColumnCollection : IEnumerable<GridColumn>
    {
        readonly List<GridColumn> items = new List<GridColumn>();
        readonly ColumnView view;

        internal GridColumnCollection(ColumnView view) { this.view = view; }

        public int Count => items.Count;
        public GridColumn this[int index] => index >= 0 && index < items.Count ? items[index] : null;

        public GridColumn this[string fieldName]
        {
            get
            {
                foreach (var c in items) if (c.FieldName == fieldName) return c;
                return null;
            }
        }

        internal GridColumn Add(GridColumn column)
        {
            column.View = view;
            items.Add(column);
            view.ColumnsChanged();
            if (column.SortOrder != ColumnSortOrder.None) view.SortChanged();
            return column;
        }

        public void AddRange(GridColumn[] columns) { foreach (var c in columns) Add(c); }

        internal void Remove(GridColumn column)
        {
            if (!items.Remove(column)) return;
            column.View = null;
            view.ColumnsChanged();
        }

        public IEnumerator<GridColumn> GetEnumerator() => items.GetEnumerator();
        IEnumerator IEnumerable.GetEnumerator() => items.GetEnumerator();
    }

    public partial class GridColumnSortInfo
    {
        public GridColumnSortInfo(GridColumn column, ColumnSortOrder sortOrder)
        {
            Column = column;
            SortOrder = sortOrder;
        }

        public GridColumn Column { get; }
        public ColumnSortOrder SortOrder { get; }
    }

    // The view's sort: adding an entry sorts its column after those already sorted.
    public partial class GridColumnSortInfoCollection
    {
        public void AddRange(GridColumnSortInfo[] infos) { foreach (var i in infos) i.Column.SortOrder = i.SortOrder; }
    }
}
