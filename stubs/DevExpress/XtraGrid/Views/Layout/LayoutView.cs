// Stands in for DevExpress XtraGrid's LayoutView (DevExpress.XtraGrid.Views.Layout), written from the program's
// calls. The cards are shown plainly as rows; the carousel and card layout settings are held only.
using System.ComponentModel;
using System.Drawing;
using DevExpress.Utils;
using DevExpress.XtraGrid.Views.Base;

namespace DevExpress.XtraGrid.Views.Layout
{
    public partial class LayoutView : ColumnView
    {
        public int CardHorzInterval { get; set; }
        public Size CardMinSize { get; set; }
        public int CardVertInterval { get; set; }
        public LayoutViewOptionsBehavior OptionsBehavior { get; } = new LayoutViewOptionsBehavior();
        public LayoutViewOptionsCarouselMode OptionsCarouselMode { get; } = new LayoutViewOptionsCarouselMode();
        public LayoutViewOptionsCustomization OptionsCustomization { get; } = new LayoutViewOptionsCustomization();
        public LayoutViewOptionsFilter OptionsFilter { get; } = new LayoutViewOptionsFilter();
        public LayoutViewOptionsView OptionsView { get; } = new LayoutViewOptionsView();
        public LayoutViewCard TemplateCard { get; set; }
        public string ViewCaption { get; set; } = "";

        public event RowCellCustomDrawEventHandler CustomDrawCardFieldValue;

        internal override bool Editable => OptionsBehavior.Editable;
        internal override void RaiseCustomDraw(RowCellCustomDrawEventArgs e) => CustomDrawCardFieldValue?.Invoke(this, e);
    }

    public partial class LayoutViewCard : Component, ISupportInitialize
    {
        public string Name { get; set; } = "";
        public string Text { get; set; } = "";
        public string CustomizationFormText { get; set; } = "";
        public GroupElementLocation HeaderButtonsLocation { get; set; }
        public LayoutViewCardOptionsItemText OptionsItemText { get; } = new LayoutViewCardOptionsItemText();
        /// <summary>
        /// BeginInit and EndInit do nothing in this stub.
        /// </summary>
        public void BeginInit() { }
        public void EndInit() { }
    }

    public partial class LayoutViewCardOptionsItemText
    {
        public int TextToControlDistance { get; set; }
    }

    public partial class LayoutViewOptionsBehavior
    {
        public bool Editable { get; set; } = true;
        public DefaultBoolean AllowAddRows { get; set; } = DefaultBoolean.Default;
        public DefaultBoolean AllowDeleteRows { get; set; } = DefaultBoolean.Default;
        public bool AllowExpandCollapse { get; set; } = true;
    }

    public partial class LayoutViewOptionsCarouselMode
    {
        public float BottomCardAlphaLevel { get; set; }
        public float BottomCardFading { get; set; }
        public float BottomCardScale { get; set; }
        public int CardCount { get; set; }
        public int Radius { get; set; }
    }

    public partial class LayoutViewOptionsCustomization
    {
        public bool AllowFilter { get; set; } = true;
    }

    public partial class LayoutViewOptionsFilter
    {
        public bool AllowColumnMRUFilterList { get; set; } = true;
        public bool AllowFilterEditor { get; set; } = true;
        public bool AllowFilterIncrementalSearch { get; set; } = true;
        public bool AllowMRUFilterList { get; set; } = true;
        public bool AllowMultiSelectInCheckedFilterPopup { get; set; } = true;
    }

    public partial class LayoutViewOptionsView
    {
        public LayoutCardArrangeRule CardArrangeRule { get; set; }
        public CardsAlignment CardsAlignment { get; set; }
        public bool ShowCardFieldBorders { get; set; }
        public ShowFilterPanelMode ShowFilterPanelMode { get; set; }
        public bool ShowHeaderPanel { get; set; } = true;
        public bool ShowViewCaption { get; set; }
        public LayoutViewMode ViewMode { get; set; }
    }

    public enum LayoutCardArrangeRule { ShowWholeCards, AllowPartialCards }
    public enum CardsAlignment { Near, Center, Far }
    public enum LayoutViewMode { SingleRecord, Row, Column, MultiRow, MultiColumn, Carousel }
}
