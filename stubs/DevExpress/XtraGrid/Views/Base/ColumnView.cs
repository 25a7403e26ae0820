// Stands in for DevExpress XtraGrid views (DevExpress.XtraGrid.Views.Base), written from the program's calls.
// A view holds the rows of its grid's data source in its sort order (a row handle is a position in that
// order), its columns, the focused row and the selection; GridControl shows them on a DataGridView.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Globalization;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Data;
using DevExpress.Utils;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Columns;

namespace DevExpress.XtraGrid.Views.Base
{
    public partial class BaseView : Component, ISupportInitialize
    {
        public string Name { get; set; } = "";
        public GridControl GridControl { get; set; }
        public virtual void BeginInit() { }
        public virtual void EndInit() { }
        internal virtual void SetList(IList list) { }
        internal virtual void Detach() { }
        internal virtual void EnsureRows() { }
    }

    public partial class ColumnView : BaseView
    {
        IList list;
        IBindingList hooked;
        PropertyDescriptorCollection props;
        int[] order = new int[0];
        bool dirty, keepFocusedPosition, userSorting;
        int focused = GridControl.InvalidRowHandle;
        object focusedKey;
        readonly HashSet<int> selected = new HashSet<int>();
        readonly Dictionary<GridColumn, DataTable> expressionTables = new Dictionary<GridColumn, DataTable>();
        internal bool ColumnsDirty = true;

        public ColumnView()
        {
            Columns = new GridColumnCollection(this);
            SortInfo = new GridColumnSortInfoCollection();
        }

        public GridColumnCollection Columns { get; }
        public GridColumnSortInfoCollection SortInfo { get; }
        public bool ActiveFilterEnabled { get; set; } = true;

        public event FocusedRowChangedEventHandler FocusedRowChanged;
        public event CellValueChangedEventHandler CellValueChanged;
        public event CustomColumnDataEventHandler CustomUnboundColumnData;

        internal virtual bool Editable => true;
        internal virtual bool MultiSelect => false;
        internal virtual bool AllowRowSizing => false;
        internal virtual bool ShowsRowCaption => false;
        internal virtual string RowCaption(int rowHandle) => null;
        internal virtual void OnCellShown(int rowHandle, GridColumn column, object value) { }
        internal virtual void RaiseCustomDraw(RowCellCustomDrawEventArgs e) { }
        internal virtual void RaiseSelectionChanged() { }

        // ---- data ----

        internal override void SetList(IList newList)
        {
            bool fresh = !ReferenceEquals(newList, list);
            if (fresh)
            {
                if (hooked != null) hooked.ListChanged -= OnListChanged;
                list = newList;
                hooked = newList as IBindingList;
                if (hooked != null) hooked.ListChanged += OnListChanged;
            }
            Reload(fresh);
        }

        internal override void Detach()
        {
            if (hooked != null) hooked.ListChanged -= OnListChanged;
            hooked = null;
            list = null;
            order = new int[0];
            focused = GridControl.InvalidRowHandle;
            focusedKey = null;
            selected.Clear();
            dirty = false;
        }

        // The rows follow the data source as it changes, so a later read raises nothing; only a row added
        // beside a focused row, which keeps its focus, waits for the next read to be put in place.
        void OnListChanged(object sender, ListChangedEventArgs e)
        {
            if (e.ListChangedType == ListChangedType.ItemChanged) { GridControl?.InvalidateRows(); return; }
            if (e.ListChangedType == ListChangedType.ItemAdded && focused >= 0) { dirty = true; GridControl?.DataChanged(); return; }
            Reload(false);
        }

        internal override void EnsureRows() { if (dirty) Reload(false); }

        void Reload(bool fresh)
        {
            dirty = false;
            ReadSchema();
            int prev = focused;
            object prevKey = focusedKey;
            BuildOrder();
            selected.Clear();
            int next;
            if (order.Length == 0) next = GridControl.InvalidRowHandle;
            else if (fresh || prev < 0) next = 0;
            else
            {
                next = keepFocusedPosition ? -1 : HandleOfKey(prevKey);
                if (next < 0) next = Math.Min(prev, order.Length - 1);
            }
            keepFocusedPosition = false;
            focused = next;
            focusedKey = KeyAt(next);
            if (next >= 0) selected.Add(next);
            GridControl?.RowsChanged(this);
            if ((fresh && next >= 0) || !Equals(prevKey, focusedKey))
                FocusedRowChanged?.Invoke(this, new FocusedRowChangedEventArgs(next));
        }

        // The source's fields; a view without columns of its own gets one per field.
        void ReadSchema()
        {
            props = list == null ? null : ListBindingHelper.GetListItemProperties(list);
            expressionTables.Clear();
            EnsureColumns();
        }

        void EnsureColumns()
        {
            if (props == null) return;
            if (Columns.Any(c => !c.AutoMade)) return;
            var fields = new List<string>();
            foreach (PropertyDescriptor pd in props)
                if (!typeof(IList).IsAssignableFrom(pd.PropertyType) || pd.PropertyType.IsArray) fields.Add(pd.Name);
            foreach (var c in Columns.ToList())
                if (!fields.Contains(c.FieldName)) Columns.Remove(c);
            foreach (var f in fields)
            {
                if (Columns[f] != null) continue;
                var name = new string(f.Where(ch => char.IsLetterOrDigit(ch) || ch == '_').ToArray());
                var c = new GridColumn { FieldName = f, Name = "col" + name, AutoMade = true };
                Columns.Add(c);
                c.Visible = true;
            }
        }

        /// <summary>
        /// Every list row goes into the order, so no filter ever hides a row here. In DevExpress,
        /// an enabled active filter leaves out the rows it does not match.
        /// </summary>
        void BuildOrder()
        {
            int n = list?.Count ?? 0;
            var idx = Enumerable.Range(0, n).ToList();
            var sorts = Columns.Where(c => c.SortOrder != ColumnSortOrder.None).OrderBy(c => c.SortSequence).ToList();
            if (sorts.Count > 0 && n > 1)
            {
                var keys = sorts.Select(c => idx.Select(i => ValueAt(i, c, c.FieldName)).ToArray()).ToList();
                idx.Sort((a, b) =>
                {
                    for (int s = 0; s < sorts.Count; s++)
                    {
                        int r = CompareValues(keys[s][a], keys[s][b]);
                        if (r != 0) return sorts[s].SortOrder == ColumnSortOrder.Descending ? -r : r;
                    }
                    return a.CompareTo(b);
                });
            }
            order = idx.ToArray();
        }

        static int CompareValues(object x, object y)
        {
            bool xn = x == null || x is DBNull, yn = y == null || y is DBNull;
            if (xn || yn) return xn == yn ? 0 : xn ? -1 : 1;
            if (x.GetType() == y.GetType() && x is IComparable cx) return cx.CompareTo(y);
            if (x is IConvertible && y is IConvertible && !(x is string) && !(y is string))
            {
                try { return Convert.ToDouble(x).CompareTo(Convert.ToDouble(y)); } catch (Exception) { }
            }
            return string.Compare(Convert.ToString(x), Convert.ToString(y), StringComparison.CurrentCulture);
        }

        object KeyAt(int handle)
        {
            if (handle < 0 || handle >= order.Length) return null;
            var item = list[order[handle]];
            return item is DataRowView drv ? drv.Row : item;
        }

        int HandleOfKey(object key)
        {
            if (key == null) return -1;
            for (int h = 0; h < order.Length; h++) if (Equals(KeyAt(h), key)) return h;
            return -1;
        }

        internal int RowCountRaw => order.Length;
        internal int FocusedRaw => focused;

        internal PropertyDescriptor Property(string field) => props?.Find(field ?? "", false);

        internal Type FieldType(GridColumn column)
        {
            if (column.IsUnbound)
            {
                return column.UnboundType == UnboundColumnType.Decimal ? typeof(decimal) : typeof(object);
            }
            var pd = Property(column.FieldName);
            return pd == null ? typeof(object) : Nullable.GetUnderlyingType(pd.PropertyType) ?? pd.PropertyType;
        }

        object ValueAt(int listIndex, GridColumn column, string field)
        {
            if (listIndex < 0 || list == null || listIndex >= list.Count) return null;
            if (column != null && column.IsUnbound) return UnboundValue(column, listIndex);
            var pd = Property(field);
            return pd?.GetValue(list[listIndex]);
        }

        internal object RawValue(int rowHandle, GridColumn column)
        {
            if (rowHandle < 0 || rowHandle >= order.Length) return null;
            return ValueAt(order[rowHandle], column, column.FieldName);
        }

        object UnboundValue(GridColumn column, int listIndex)
        {
            if (column.UnboundExpression.Length > 0) return Evaluate(column, list[listIndex]);
            var e = new CustomColumnDataEventArgs(column, listIndex, null);
            CustomUnboundColumnData?.Invoke(this, e);
            return e.Value;
        }

        // An unbound expression ("[A] - [B]") is worked out by a one-row DataTable holding the row's values.
        object Evaluate(GridColumn column, object item)
        {
            try
            {
                // The expression is parsed by DataColumn.Expression, not by the DevExpress
                // criteria language that DevExpress uses for unbound expressions. An expression
                // that only DevExpress understands, or one that names a field missing from the
                // source, makes the column Add or the row read throw, and the catch below turns
                // that into null.
                if (!expressionTables.TryGetValue(column, out var table))
                {
                    table = new DataTable();
                    foreach (PropertyDescriptor pd in props)
                    {
                        var t = Nullable.GetUnderlyingType(pd.PropertyType) ?? pd.PropertyType;
                        if (!typeof(IList).IsAssignableFrom(t) && table.Columns[pd.Name] == null) table.Columns.Add(pd.Name, t);
                    }
                    var type = FieldType(column);
                    table.Columns.Add("\u0001expr", type == typeof(object) ? typeof(string) : type, column.UnboundExpression);
                    expressionTables[column] = table;
                }
                table.Rows.Clear();
                var row = table.NewRow();
                foreach (DataColumn dc in table.Columns)
                    if (dc.Expression.Length == 0) row[dc] = props.Find(dc.ColumnName, false)?.GetValue(item) ?? DBNull.Value;
                table.Rows.Add(row);
                return row["\u0001expr"];
            }
            catch (Exception) { return null; }
        }

        internal string DisplayText(GridColumn column, object value)
        {
            if (value == null || value is DBNull) return "";
            var fs = column.DisplayFormat.FormatString;
            if (column.DisplayFormat.FormatType != FormatType.None && !string.IsNullOrEmpty(fs))
            {
                try
                {
                    if (fs.Contains("{")) return string.Format(CultureInfo.CurrentCulture, fs, value);
                    if (value is IFormattable f && !(value is string)) return f.ToString(fs, CultureInfo.CurrentCulture);
                }
                catch (FormatException) { }
            }
            return Convert.ToString(value, CultureInfo.CurrentCulture);
        }

        internal IEnumerable<GridColumn> VisibleColumns()
        {
            var cols = Columns.ToList();
            return cols.Where(c => c.Visible).OrderBy(c => c.VisibleIndex).ThenBy(c => cols.IndexOf(c)).ToList();
        }

        internal void ColumnsChanged()
        {
            ColumnsDirty = true;
            GridControl?.ViewChanged(this);
        }

        // A sort the program sets keeps the focused position; a sort the user clicks keeps the focused row.
        internal void SortChanged()
        {
            keepFocusedPosition = !userSorting;
            Reload(false);
        }

        internal void SortByUser(GridColumn column)
        {
            var next = column.SortOrder == ColumnSortOrder.Ascending ? ColumnSortOrder.Descending : ColumnSortOrder.Ascending;
            userSorting = true;
            try
            {
                foreach (var c in Columns) if (c != column && c.SortOrder != ColumnSortOrder.None) c.SortOrder = ColumnSortOrder.None;
                column.SortOrder = next;
            }
            finally { userSorting = false; }
        }

        // ---- rows and cells ----

        public int RowCount { get { EnsureRows(); return order.Length; } }

        public int FocusedRowHandle
        {
            get { EnsureRows(); return focused; }
            set { EnsureRows(); SetFocus(value, false); }
        }

        internal void SetFocus(int rowHandle, bool fromSurface)
        {
            int next = rowHandle < 0 || order.Length == 0 ? GridControl.InvalidRowHandle : Math.Min(rowHandle, order.Length - 1);
            if (next == focused) return;
            focused = next;
            focusedKey = KeyAt(next);
            if (!fromSurface)
            {
                if (MultiSelect) { selected.Clear(); if (next >= 0) selected.Add(next); }
                GridControl?.FocusChanged(this);
            }
            FocusedRowChanged?.Invoke(this, new FocusedRowChangedEventArgs(next));
        }

        public void MoveFirst() { FocusedRowHandle = 0; }

        // A field the view has no column for is still read from (and written to) the data source.
        object FieldValue(int rowHandle, string fieldName)
        {
            EnsureRows();
            var column = Columns[fieldName];
            if (column != null) return RawValue(rowHandle, column);
            return rowHandle < 0 || rowHandle >= order.Length ? null : ValueAt(order[rowHandle], null, fieldName);
        }

        public object GetRowCellValue(int rowHandle, string fieldName) => FieldValue(rowHandle, fieldName);
        public object GetRowCellValue(int rowHandle, GridColumn column) { EnsureRows(); return RawValue(rowHandle, column); }
        public object GetFocusedRowCellValue(string fieldName) => GetRowCellValue(FocusedRowHandle, fieldName);
        public object GetFocusedRowCellValue(GridColumn column) => GetRowCellValue(FocusedRowHandle, column);

        public string GetFocusedRowCellDisplayText(string fieldName)
        {
            var value = GetFocusedRowCellValue(fieldName);
            var column = Columns[fieldName];
            return column != null ? DisplayText(column, value) : Convert.ToString(value is DBNull ? null : value, CultureInfo.CurrentCulture);
        }

        public DataRow GetDataRow(int rowHandle)
        {
            EnsureRows();
            if (rowHandle < 0 || rowHandle >= order.Length) return null;
            return (list[order[rowHandle]] as DataRowView)?.Row;
        }

        public DataRow GetFocusedDataRow() => GetDataRow(FocusedRowHandle);

        public void SetRowCellValue(int rowHandle, string fieldName, object value) => SetCell(rowHandle, Columns[fieldName], fieldName, value);
        public void SetRowCellValue(int rowHandle, GridColumn column, object value) => SetCell(rowHandle, column, column.FieldName, value);

        void SetCell(int rowHandle, GridColumn column, string fieldName, object value)
        {
            EnsureRows();
            if (rowHandle < 0 || rowHandle >= order.Length) return;
            int listIndex = order[rowHandle];
            var item = list[listIndex];
            if (column != null && column.IsUnbound)
            {
                CustomUnboundColumnData?.Invoke(this, new CustomColumnDataEventArgs(column, listIndex, value));
            }
            else if (item is DataRowView drv && drv.Row.Table.Columns.Contains(fieldName))
            {
                drv.Row[fieldName] = value ?? DBNull.Value;
            }
            else
            {
                var pd = Property(fieldName);
                if (pd == null || pd.IsReadOnly) return;
                pd.SetValue(item, value);
            }
            GridControl?.InvalidateRows();
            CellValueChanged?.Invoke(this, new CellValueChangedEventArgs(column, value));
        }

        public void SetFocusedRowCellValue(string fieldName, object value) => SetRowCellValue(FocusedRowHandle, fieldName, value);

        public void DeleteRow(int rowHandle)
        {
            EnsureRows();
            if (rowHandle < 0 || rowHandle >= order.Length) return;
            int listIndex = order[rowHandle];
            if (list[listIndex] is DataRowView drv) drv.Delete();
            else if (!list.IsReadOnly && !list.IsFixedSize) list.RemoveAt(listIndex);
            else return;
            dirty = true;
            EnsureRows();
        }

        // ---- selection (with MultiSelect off, the focused row is the selection) ----

        public void SelectRow(int rowHandle)
        {
            EnsureRows();
            if (!MultiSelect || rowHandle < 0 || rowHandle >= order.Length || !selected.Add(rowHandle)) return;
            GridControl?.FocusChanged(this);
            RaiseSelectionChanged();
        }

        public void SelectRows(int startRowHandle, int endRowHandle)
        {
            for (int h = Math.Min(startRowHandle, endRowHandle); h <= Math.Max(startRowHandle, endRowHandle); h++) SelectRow(h);
        }

        public void ClearSelection()
        {
            if (selected.Count == 0) return;
            selected.Clear();
            GridControl?.FocusChanged(this);
            RaiseSelectionChanged();
        }

        public bool IsRowSelected(int rowHandle)
        {
            EnsureRows();
            return MultiSelect ? selected.Contains(rowHandle) : rowHandle >= 0 && rowHandle == focused;
        }

        public int[] GetSelectedRows()
        {
            EnsureRows();
            if (MultiSelect) return selected.OrderBy(h => h).ToArray();
            return focused >= 0 ? new[] { focused } : new int[0];
        }

        public int SelectedRowsCount => GetSelectedRows().Length;

        internal IEnumerable<int> SelectedRaw => MultiSelect ? (IEnumerable<int>)selected : focused >= 0 ? new[] { focused } : new int[0];

        internal void SelectionFromSurface(IEnumerable<int> rows)
        {
            if (!MultiSelect) return;
            var now = new HashSet<int>(rows);
            if (now.SetEquals(selected)) return;
            selected.Clear();
            selected.UnionWith(now);
            RaiseSelectionChanged();
        }
    }

    public enum ShowFilterPanelMode { Default, ShowAlways, Never }
    public enum ScrollVisibility { Never, Always, Auto }
    public enum ShowButtonModeEnum { Default, ShowAlways, ShowForFocusedRow, ShowForFocusedCell, ShowOnlyInEditor }

    public delegate void FocusedRowChangedEventHandler(object sender, FocusedRowChangedEventArgs e);
    public delegate void CellValueChangedEventHandler(object sender, CellValueChangedEventArgs e);
    public delegate void CustomColumnDataEventHandler(object sender, CustomColumnDataEventArgs e);
    public delegate void RowCellCustomDrawEventHandler(object sender, RowCellCustomDrawEventArgs e);
    public delegate void RowEventHandler(object sender, RowEventArgs e);

    public partial class RowEventArgs : EventArgs
    {
        public RowEventArgs(int rowHandle) { RowHandle = rowHandle; }
        public int RowHandle { get; }
    }

    public partial class FocusedRowChangedEventArgs : EventArgs
    {
        public FocusedRowChangedEventArgs(int focusedRowHandle) { FocusedRowHandle = focusedRowHandle; }
        public int FocusedRowHandle { get; }
    }

    public partial class CellValueChangedEventArgs : EventArgs
    {
        public CellValueChangedEventArgs(GridColumn column, object value)
        {
            Column = column;
            Value = value;
        }
        public GridColumn Column { get; }
        public object Value { get; }
    }

    public partial class CustomColumnDataEventArgs : EventArgs
    {
        public CustomColumnDataEventArgs(GridColumn column, int listSourceRowIndex, object value)
        {
            Column = column;
            ListSourceRowIndex = listSourceRowIndex;
            Value = value;
        }
        public GridColumn Column { get; }
        public int ListSourceRowIndex { get; }
        public object Value { get; set; }
    }

    // Raised while a cell is painted; what the handler sets on Appearance colours the cell.
    public partial class RowCellCustomDrawEventArgs : EventArgs
    {
        public RowCellCustomDrawEventArgs(int rowHandle, AppearanceObject appearance)
        {
            RowHandle = rowHandle;
            Appearance = appearance;
        }
        public int RowHandle { get; }
        public AppearanceObject Appearance { get; }
    }
}
