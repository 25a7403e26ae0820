// Stands in for DevExpress XtraGrid's GridControl (DevExpress.XtraGrid), written from the program's calls.
// The control binds its DataSource/DataMember (a DataTable, DataView, DataSet table, BindingSource or list)
// to its MainView and shows the view's shown columns and rows on a DataGridView in virtual mode.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Views.Base;

namespace DevExpress.XtraGrid
{
    public partial class GridControl : Control, ISupportInitialize
    {
        /// <summary>
        /// Binds DataSource and DataMember to the main view and shows that view through an inner
        /// surface control. A change only marks a render as pending. The render is posted to the
        /// message loop once the handle exists and no BeginInit or BeginUpdate is open. EndInit,
        /// EndUpdate, ForceInitialize and handle creation render at once when nothing holds them
        /// back. The rendering flag keeps a render or a focus update from re-entering while the
        /// view loads its list or rows.
        /// </summary>
        public const int InvalidRowHandle = int.MinValue;

        readonly GridSurface surface;
        object dataSource;
        string dataMember = "";
        BaseView mainView;
        int initCount, updateCount;
        bool renderPending, renderPosted, rendering;

        public GridControl()
        {
            surface = new GridSurface(this) { Dock = DockStyle.Fill };
            Controls.Add(surface);
            ViewCollection = new GridViewCollection(this);
        }

        public object DataSource
        {
            get { return dataSource; }
            set { if (ReferenceEquals(value, dataSource)) return; dataSource = value; Bind(); }
        }

        public string DataMember
        {
            get { return dataMember; }
            set { value = value ?? ""; if (value == dataMember) return; dataMember = value; Bind(); }
        }

        public BaseView MainView
        {
            get { return mainView; }
            set
            {
                if (value == mainView) return;
                mainView?.Detach();
                mainView = value;
                if (value != null) value.GridControl = this;
                Bind();
            }
        }

        public GridViewCollection ViewCollection { get; }
        public GridRepositoryItemCollection RepositoryItems { get; } = new GridRepositoryItemCollection();
        public GridLevelNode LevelTree { get; } = new GridLevelNode();
        public GridEmbeddedNavigator EmbeddedNavigator { get; } = new GridEmbeddedNavigator();
        public object MenuManager { get; set; }

        public void BeginInit() { initCount++; }

        public void EndInit()
        {
            if (initCount > 0 && --initCount == 0) { Bind(); RenderNow(); }
        }

        public void ForceInitialize()
        {
            if (initCount == 0) RenderNow();
        }

        public void BeginUpdate() { updateCount++; }

        public void EndUpdate()
        {
            if (updateCount > 0 && --updateCount == 0) RenderNow();
        }

        bool Locked => initCount > 0 || updateCount > 0;

        // An unknown DataMember falls back to the source itself, so a table bound where a data set's
        // member was named still shows.
        IList ResolveList()
        {
            if (dataSource == null) return null;
            try { return ListBindingHelper.GetList(dataSource, dataMember) as IList; }
            catch (Exception) { }
            try { return ListBindingHelper.GetList(dataSource) as IList; }
            catch (Exception) { return null; }
        }

        void Bind()
        {
            if (initCount > 0) return;
            rendering = true;
            try { mainView?.SetList(ResolveList()); }
            finally { rendering = false; }
            RequestRender();
        }

        // ---- called by the views ----

        internal void ViewChanged(ColumnView view) { if (view == mainView) RequestRender(); }
        internal void RowsChanged(ColumnView view) { if (view == mainView) RequestRender(); }
        internal void FocusChanged(ColumnView view) { if (view == mainView && !Locked && !rendering) surface.ShowFocusAndSelection(view); }
        internal void InvalidateRows() { surface.Invalidate(); }

        // The view's rows, columns or data source changed: the DataGridView shows them once the program is
        // idle, or when an update ends (EndUpdate, EndInit, ForceInitialize).
        internal void DataChanged() => RequestRender();

        void RequestRender()
        {
            if (rendering) return;
            renderPending = true;
            if (Locked || !IsHandleCreated || IsDisposed || renderPosted) return;
            renderPosted = true;
            BeginInvoke((Action)(() => { renderPosted = false; if (renderPending) RenderNow(); }));
        }

        void RenderNow()
        {
            if (Locked || rendering) { renderPending = true; return; }
            var view = mainView as ColumnView;
            rendering = true;
            try
            {
                view?.EnsureRows();
                renderPending = false;
                surface.Render(view);
            }
            finally { rendering = false; }
        }

        internal void BestFit(ColumnView view)
        {
            if (view != mainView) return;
            if (Locked || renderPending) { surface.BestFitPending = true; return; }
            surface.BestFit();
        }

        protected override void OnHandleCreated(EventArgs e)
        {
            base.OnHandleCreated(e);
            if (renderPending) RenderNow();
        }

        // A closed grid stops listening to a data source that may outlive it.
        protected override void Dispose(bool disposing)
        {
            if (disposing) foreach (var v in ViewCollection.Concat(new[] { mainView }).Where(v => v != null)) v.Detach();
            base.Dispose(disposing);
        }

        protected override void OnContextMenuStripChanged(EventArgs e)
        {
            base.OnContextMenuStripChanged(e);
            surface.ContextMenuStrip = ContextMenuStrip;
        }

        internal void RaiseClick(EventArgs e) => OnClick(e);
        internal void RaiseDoubleClick(EventArgs e) => OnDoubleClick(e);
        internal void RaiseMouseDown(MouseEventArgs e) => OnMouseDown(e);
        internal void RaiseMouseUp(MouseEventArgs e) => OnMouseUp(e);
        internal void RaiseKeyDown(KeyEventArgs e) => OnKeyDown(e);

        // ---- export: the main view's shown columns (captions) and its rows in view order ----

        public void ExportToXlsx(string filePath) => GridExport.ToXlsx(Table(), filePath);
        /// <summary>
        /// Writes XML Spreadsheet 2003 text under the given path, whereas DevExpress writes a
        /// binary Excel workbook here.
        /// </summary>
        public void ExportToXls(string filePath) => GridExport.ToSpreadsheetXml(Table(), filePath);

        GridExport.Sheet Table()
        {
            var view = mainView as ColumnView;
            var sheet = new GridExport.Sheet();
            if (view == null) return sheet;
            view.EnsureRows();
            var columns = view.VisibleColumns().ToList();
            sheet.Captions = columns.Select(c => c.GetCaption()).ToList();
            for (int h = 0; h < view.RowCountRaw; h++)
            {
                var values = new List<object>();
                foreach (var c in columns)
                {
                    var v = view.RawValue(h, c);
                    bool number = v is sbyte || v is byte || v is short || v is ushort || v is int || v is uint
                        || v is long || v is ulong || v is float || v is double || v is decimal;
                    values.Add(number ? v : (object)view.DisplayText(c, v is byte[] || v is System.Drawing.Image ? null : v));
                }
                sheet.Rows.Add(values);
            }
            return sheet;
        }
    }

    public enum ColumnSortMode { Default, Value, DisplayText, Custom }

    public partial class GridViewCollection : IEnumerable<BaseView>
    {
        readonly List<BaseView> items = new List<BaseView>();
        readonly GridControl owner;
        internal GridViewCollection(GridControl owner) { this.owner = owner; }

        public int Count => items.Count;
        public BaseView this[int index] => items[index];

        internal void Add(BaseView view)
        {
            if (items.Contains(view)) return;
            items.Add(view);
            if (view.GridControl == null) view.GridControl = owner;
        }

        public void AddRange(BaseView[] views) { foreach (var v in views) Add(v); }
        public IEnumerator<BaseView> GetEnumerator() => items.GetEnumerator();
        IEnumerator IEnumerable.GetEnumerator() => items.GetEnumerator();
    }

    // The repository items a grid's columns use; an item is found by its Name.
    public partial class GridRepositoryItemCollection : IEnumerable<RepositoryItem>
    {
        readonly List<RepositoryItem> items = new List<RepositoryItem>();

        public int Count => items.Count;
        public RepositoryItem this[int index] => items[index];
        public RepositoryItem this[string name] => items.FirstOrDefault(i => i.Name == name);

        public int Add(RepositoryItem item) { items.Add(item); return items.Count - 1; }
        public void AddRange(RepositoryItem[] newItems) { items.AddRange(newItems); }
        public IEnumerator<RepositoryItem> GetEnumerator() => items.GetEnumerator();
        IEnumerator IEnumerable.GetEnumerator() => items.GetEnumerator();
    }

    // A level of master-detail rows (a relation name); held only, the stand-in shows the main level.
    public partial class GridLevelNode
    {
        public string RelationName { get; set; } = "";
        public GridLevelNodeCollection Nodes { get; } = new GridLevelNodeCollection();
    }

    public partial class GridLevelNodeCollection : IEnumerable<GridLevelNode>
    {
        readonly List<GridLevelNode> items = new List<GridLevelNode>();
        public int Count => items.Count;
        public GridLevelNode this[int index] => items[index];
        public void AddRange(GridLevelNode[] nodes) { items.AddRange(nodes); }
        public IEnumerator<GridLevelNode> GetEnumerator() => items.GetEnumerator();
        IEnumerator IEnumerable.GetEnumerator() => items.GetEnumerator();
    }

    public partial class GridEmbeddedNavigator
    {
        public Padding Margin { get; set; }
    }
}
