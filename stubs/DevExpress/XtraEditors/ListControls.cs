// Stands in for DevExpress (DevExpress.XtraEditors): the list box controls, a ListBox and a
// CheckedListBox. Written from the program's calls.
using System;
using System.ComponentModel;
using System.Windows.Forms;
using DevExpress.XtraEditors.Controls;

namespace DevExpress.XtraEditors
{
    public partial class ListBoxControl : ListBox, ISupportInitialize
    {
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }

    /// <summary>A CheckedListBox whose items are CheckedListBoxItems (a value and its check state). A
    /// click toggles an item; ItemCheck is raised once the item's state has changed.</summary>
    public partial class CheckedListBoxControl : CheckedListBox, ISupportInitialize
    {
        private readonly CheckedListBoxItemCollection items;

        public CheckedListBoxControl()
        {
            CheckOnClick = true;
            items = new CheckedListBoxItemCollection(this);
        }

        public new event DevExpress.XtraEditors.Controls.ItemCheckEventHandler ItemCheck;

        public new CheckedListBoxItemCollection Items { get { return items; } }

        internal ObjectCollection BaseItems { get { return base.Items; } }

        /// <summary>CheckedListBox raises its own ItemCheck before the state changes; this raises
        /// the editor's ItemCheck after it.</summary>
        protected override void OnItemCheck(System.Windows.Forms.ItemCheckEventArgs ice)
        {
            base.OnItemCheck(ice);
            if (IsHandleCreated) BeginInvoke((MethodInvoker)RaiseItemCheck);
            else RaiseItemCheck();
        }

        private void RaiseItemCheck()
        {
            var h = ItemCheck;
            if (h != null) h(this, new DevExpress.XtraEditors.Controls.ItemCheckEventArgs());
        }

        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }
}

namespace DevExpress.XtraEditors.Controls
{
    /// <summary>An item of a CheckedListBoxControl: shown as its value's text.</summary>
    public partial class CheckedListBoxItem
    {
        internal CheckedListBoxControl Owner;

        public CheckedListBoxItem(object value) { Value = value; }

        public object Value { get; private set; }

        public CheckState CheckState
        {
            get
            {
                int i = Owner == null ? -1 : Owner.BaseItems.IndexOf(this);
                return i < 0 ? CheckState.Unchecked : Owner.GetItemCheckState(i);
            }
            set
            {
                int i = Owner == null ? -1 : Owner.BaseItems.IndexOf(this);
                if (i >= 0) Owner.SetItemCheckState(i, value);
            }
        }

        public override string ToString() { return Convert.ToString(Value); }
    }

    public partial class CheckedListBoxItemCollection
    {
        private readonly CheckedListBoxControl owner;

        internal CheckedListBoxItemCollection(CheckedListBoxControl owner) { this.owner = owner; }

        public int Count { get { return owner.BaseItems.Count; } }

        public CheckedListBoxItem this[int index] { get { return (CheckedListBoxItem)owner.BaseItems[index]; } }

        /// <summary>Adds a value (wrapped in a CheckedListBoxItem unless it is one).</summary>
        public int Add(object value)
        {
            var item = value as CheckedListBoxItem ?? new CheckedListBoxItem(value);
            item.Owner = owner;
            return owner.BaseItems.Add(item);
        }
    }
}
