// Stands in for DevExpress (DevExpress.XtraEditors.Controls): editor buttons, masks and the editors'
// event arguments. Written from the program's calls.
using System;
using System.Collections.ObjectModel;
using System.Drawing;
using DevExpress.Utils;

namespace DevExpress.XtraEditors.Controls
{
    /// <summary>A button shown inside an editor. Default and Combo buttons are the editor's own
    /// (spin arrows, drop-down arrow); the other kinds are shown as a push button with their caption.</summary>
    public partial class EditorButton
    {
        public EditorButton() : this(ButtonPredefines.Default) { }

        public EditorButton(ButtonPredefines kind)
        {
            Kind = kind;
            Caption = "";
            Enabled = true;
            Visible = true;
        }

        public EditorButton(ButtonPredefines kind, string caption, int width, bool enabled, bool visible, bool isLeft,
            ImageLocation imageLocation, Image image, KeyShortcut shortcut, SerializableAppearanceObject appearance,
            string toolTip, object tag, object superTip, bool enableImageTransparency) : this(kind)
        {
            Caption = caption ?? "";
            Enabled = enabled;
            Visible = visible;
        }

        public string Caption { get; set; }
        internal ButtonPredefines Kind { get; private set; }
        internal bool Enabled { get; private set; }
        internal bool Visible { get; private set; }

        /// <summary>True for a button the editor draws as a separate push button.</summary>
        internal bool IsPushButton
        {
            get { return Visible && Kind != ButtonPredefines.Default && Kind != ButtonPredefines.Combo; }
        }
    }

    public partial class EditorButtonCollection : Collection<EditorButton>
    {
        internal event EventHandler Changed;

        public void AddRange(EditorButton[] buttons)
        {
            foreach (var b in buttons) Items.Add(b);
            OnChanged();
        }

        protected override void InsertItem(int index, EditorButton item) { base.InsertItem(index, item); OnChanged(); }
        protected override void RemoveItem(int index) { base.RemoveItem(index); OnChanged(); }
        protected override void ClearItems() { base.ClearItems(); OnChanged(); }

        private void OnChanged()
        {
            var h = Changed;
            if (h != null) h(this, EventArgs.Empty);
        }
    }

    /// <summary>An edit mask: for a text editor, a numeric pattern of # and 0 (digits only); for a time
    /// editor, a date format.</summary>
    public partial class MaskProperties
    {
        private string editMask = "";

        internal event EventHandler Changed;

        public string EditMask
        {
            get { return editMask; }
            set
            {
                editMask = value ?? "";
                var h = Changed;
                if (h != null) h(this, EventArgs.Empty);
            }
        }

        /// <summary>True when the mask is a pattern of digits and number separators.</summary>
        internal bool IsNumeric
        {
            get { return editMask.Length > 0 && editMask.Trim("#0,.;".ToCharArray()).Length == 0; }
        }
    }

    public delegate void ButtonPressedEventHandler(object sender, ButtonPressedEventArgs e);

    public partial class ButtonPressedEventArgs : EventArgs
    {
        public ButtonPressedEventArgs(EditorButton button) { Button = button; }

        public EditorButton Button { get; private set; }
    }

    public delegate void CustomDisplayTextEventHandler(object sender, CustomDisplayTextEventArgs e);

    public partial class CustomDisplayTextEventArgs : EventArgs
    {
        public CustomDisplayTextEventArgs(object value, string displayText)
        {
            Value = value;
            DisplayText = displayText;
        }

        public object Value { get; private set; }
        public string DisplayText { get; set; }
    }

    public delegate void ItemCheckEventHandler(object sender, ItemCheckEventArgs e);

    public partial class ItemCheckEventArgs : EventArgs
    {
    }
}
