// Stands in for DevExpress XtraGrid's GridView (DevExpress.XtraGrid.Views.Grid), written from the program's calls.
using System;
using DevExpress.Data;
using DevExpress.Utils;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;

namespace DevExpress.XtraGrid.Views.Grid
{
    public partial class GridView : ColumnView
    {
        public GridOptionsBehavior OptionsBehavior { get; } = new GridOptionsBehavior();
        public GridOptionsCustomization OptionsCustomization { get; } = new GridOptionsCustomization();
        public GridOptionsSelection OptionsSelection { get; } = new GridOptionsSelection();
        public GridOptionsView OptionsView { get; } = new GridOptionsView();

        public event RowCellCustomDrawEventHandler CustomDrawCell;
        public event CustomRowCellEditEventHandler CustomRowCellEdit;
        public event RowEventHandler GroupRowExpanded;
        public event EventHandler<SelectionChangedEventArgs> SelectionChanged;

        internal override bool Editable => OptionsBehavior.Editable;
        internal override bool MultiSelect => OptionsSelection.MultiSelect;
        internal override bool AllowRowSizing => OptionsCustomization.AllowRowSizing;

        internal override void OnCellShown(int rowHandle, GridColumn column, object value)
        {
            // The arguments are dropped after the handlers run, so a RepositoryItem a handler
            // assigns changes nothing in this stub, whereas the library uses it as that cell's
            // editor.
            CustomRowCellEdit?.Invoke(this, new CustomRowCellEditEventArgs(rowHandle, column, value, column.ColumnEdit));
        }

        internal override void RaiseCustomDraw(RowCellCustomDrawEventArgs e) => CustomDrawCell?.Invoke(this, e);
        internal override void RaiseSelectionChanged() => SelectionChanged?.Invoke(this, new SelectionChangedEventArgs());

        // Widens each shown column to fit its caption and cells.
        public void BestFitColumns() => GridControl?.BestFit(this);
    }

    public delegate void CustomRowCellEditEventHandler(object sender, CustomRowCellEditEventArgs e);

    public partial class CustomRowCellEditEventArgs : EventArgs
    {
        public CustomRowCellEditEventArgs(int rowHandle, GridColumn column, object cellValue, RepositoryItem repositoryItem)
        {
            RowHandle = rowHandle;
            Column = column;
            CellValue = cellValue;
            RepositoryItem = repositoryItem;
        }
        public int RowHandle { get; }
        public GridColumn Column { get; }
        public object CellValue { get; }
        public RepositoryItem RepositoryItem { get; set; }
    }

    public partial class GridOptionsBehavior
    {
        public bool Editable { get; set; } = true;
        public DefaultBoolean AllowAddRows { get; set; } = DefaultBoolean.Default;
        public DefaultBoolean AllowDeleteRows { get; set; } = DefaultBoolean.Default;
        public bool KeepFocusedRowOnUpdate { get; set; } = true;
    }

    public partial class GridOptionsCustomization
    {
        public bool AllowRowSizing { get; set; }
        public bool AllowFilter { get; set; } = true;
    }

    public partial class GridOptionsSelection
    {
        public bool MultiSelect { get; set; }
        public bool EnableAppearanceFocusedCell { get; set; } = true;
    }

    public partial class GridOptionsView
    {
        public bool RowAutoHeight { get; set; }
        public bool ShowGroupPanel { get; set; } = true;
        public ShowFilterPanelMode ShowFilterPanelMode { get; set; }
    }
}
