// Stands in for DevExpress XtraGrid's CardView (DevExpress.XtraGrid.Views.Card), written from the program's calls.
// The cards are shown plainly as rows, each headed by its card caption.
using System;
using System.Globalization;
using System.Linq;
using DevExpress.Utils;
using DevExpress.XtraGrid.Views.Base;

namespace DevExpress.XtraGrid.Views.Card
{
    public partial class CardView : ColumnView
    {
        public CardViewAppearances Appearance { get; } = new CardViewAppearances();
        public string CardCaptionFormat { get; set; } = "";
        public int CardWidth { get; set; }
        public int FocusedCardTopFieldIndex { get; set; }
        public CardOptionsBehavior OptionsBehavior { get; } = new CardOptionsBehavior();
        public CardOptionsLayout OptionsLayout { get; } = new CardOptionsLayout();
        public CardOptionsView OptionsView { get; } = new CardOptionsView();
        public ScrollVisibility VertScrollVisibility { get; set; } = ScrollVisibility.Auto;

        public event CardCaptionCustomDrawEventHandler CustomDrawCardCaption;

        internal override bool Editable => OptionsBehavior.Editable;
        internal override bool ShowsRowCaption => true;

        // The caption is CardCaptionFormat filled with the card's number and then its column values,
        // unless a CustomDrawCardCaption handler sets its own.
        internal override string RowCaption(int rowHandle)
        {
            string caption;
            try
            {
                var args = new object[] { rowHandle + 1 }.Concat(Columns.Select(c => RawValue(rowHandle, c))).ToArray();
                caption = string.Format(CultureInfo.CurrentCulture, CardCaptionFormat, args);
            }
            catch (FormatException) { caption = CardCaptionFormat; }
            var e = new CardCaptionCustomDrawEventArgs(rowHandle, caption);
            // In this stub the handler gets only the row handle and caption text, no Graphics or
            // Handled flag as in the library's custom draw arguments; whatever it leaves in
            // CardCaption is shown as plain text.
            CustomDrawCardCaption?.Invoke(this, e);
            return e.CardCaption;
        }
    }

    public delegate void CardCaptionCustomDrawEventHandler(object sender, CardCaptionCustomDrawEventArgs e);

    public partial class CardCaptionCustomDrawEventArgs : EventArgs
    {
        public CardCaptionCustomDrawEventArgs(int rowHandle, string cardCaption)
        {
            RowHandle = rowHandle;
            CardCaption = cardCaption;
        }
        public int RowHandle { get; }
        public string CardCaption { get; set; }
    }

    public partial class CardViewAppearances
    {
        public AppearanceObject FieldCaption { get; } = new AppearanceObject();
    }

    public partial class CardOptionsBehavior
    {
        public bool Editable { get; set; } = true;
        public bool FieldAutoHeight { get; set; }
    }

    public partial class CardOptionsLayout
    {
        public CardOptionsLayoutColumns Columns { get; } = new CardOptionsLayoutColumns();
    }

    public partial class CardOptionsLayoutColumns
    {
        public bool AddNewColumns { get; set; } = true;
    }

    public partial class CardOptionsView
    {
        public ShowButtonModeEnum ShowButtonMode { get; set; }
        public ShowFilterPanelMode ShowFilterPanelMode { get; set; }
        public bool ShowQuickCustomizeButton { get; set; } = true;
    }
}
