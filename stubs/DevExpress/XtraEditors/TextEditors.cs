// Stands in for DevExpress (DevExpress.XtraEditors): the text-based editors, each a WinForms kin
// (TextEdit and MemoEdit a TextBox, ComboBoxEdit and LookUpEdit a ComboBox, SpinEdit and CalcEdit a
// NumericUpDown, TimeEdit a DateTimePicker). Written from the program's calls: EditValue, the
// value-changed events and the Properties settings act on the control.
using System;
using System.ComponentModel;
using System.Globalization;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraEditors
{
    public partial class TextEdit : TextBox
    {
        private readonly RepositoryItemTextEdit properties;

        public TextEdit() : this(new RepositoryItemTextEdit()) { }

        internal TextEdit(RepositoryItemTextEdit properties)
        {
            this.properties = properties;
            properties.PropertiesChanged += delegate { ApplyProperties(); };
        }

        public event EventHandler EditValueChanged;

        public RepositoryItemTextEdit Properties { get { return properties; } }
        public object MenuManager { get; set; }

        /// <summary>The text in the box.</summary>
        public object EditValue
        {
            get { return Text; }
            set { Text = value == null || value is DBNull ? "" : Convert.ToString(value, CultureInfo.CurrentCulture); }
        }

        private void ApplyProperties()
        {
            properties.Appearance.ApplyTo(this);
            ReadOnly = properties.ReadOnly;
            PasswordChar = properties.PasswordChar;
            int max = properties.MaxLength;
            if (max <= 0 && properties.Mask.IsNumeric && properties.Mask.EditMask.Trim("#0".ToCharArray()).Length == 0)
                max = properties.Mask.EditMask.Length;
            if (max > 0) MaxLength = max;
        }

        /// <summary>A numeric mask lets only digits (and the separators the mask has) be typed.</summary>
        protected override void OnKeyPress(KeyPressEventArgs e)
        {
            var mask = properties.Mask;
            if (mask.IsNumeric && !char.IsControl(e.KeyChar) && !char.IsDigit(e.KeyChar))
            {
                var nf = CultureInfo.CurrentCulture.NumberFormat;
                bool sep = (mask.EditMask.IndexOf('.') >= 0 && e.KeyChar.ToString() == nf.NumberDecimalSeparator)
                    || (mask.EditMask.IndexOf(',') >= 0 && e.KeyChar.ToString() == nf.NumberGroupSeparator);
                if (!sep) e.Handled = true;
            }
            base.OnKeyPress(e);
        }

        protected override void OnTextChanged(EventArgs e)
        {
            // Designers set values between BeginInit and EndInit; no change event is raised then.
            if (properties.IsInitializing) return;
            base.OnTextChanged(e);
            var h = EditValueChanged;
            if (h != null) h(this, EventArgs.Empty);
        }
    }

    public partial class MemoEdit : TextEdit
    {
        public MemoEdit() : base(new RepositoryItemMemoEdit())
        {
            Multiline = true;
            AcceptsReturn = true;
            ScrollBars = ScrollBars.Vertical;
        }

        public new RepositoryItemMemoEdit Properties { get { return (RepositoryItemMemoEdit)base.Properties; } }
        public bool UseOptimizedRendering { get; set; }
    }

    public partial class ComboBoxEdit : ComboBox
    {
        private readonly RepositoryItemComboBox properties;

        protected override void OnSelectedIndexChanged(EventArgs e)
        {
            if (properties.IsInitializing) return;
            base.OnSelectedIndexChanged(e);
        }

        public ComboBoxEdit()
        {
            properties = new RepositoryItemComboBox(this);
            properties.PropertiesChanged += delegate { ApplyProperties(); };
        }

        public RepositoryItemComboBox Properties { get { return properties; } }
        public object MenuManager { get; set; }

        /// <summary>The chosen item's index; an index past the items (as 0 on an empty list) chooses
        /// none (-1), which the program's callers then check for.</summary>
        public new int SelectedIndex
        {
            get { return base.SelectedIndex; }
            set { base.SelectedIndex = value >= 0 && value < Items.Count ? value : -1; }
        }

        /// <summary>The chosen item, or the typed text when it is not one of the items.</summary>
        public object EditValue
        {
            get { return SelectedIndex >= 0 ? SelectedItem : Text; }
            set
            {
                int i = value == null ? -1 : Items.IndexOf(value);
                if (i < 0 && value != null) i = FindStringExact(Convert.ToString(value, CultureInfo.CurrentCulture));
                if (i >= 0) SelectedIndex = i;
                else
                {
                    SelectedIndex = -1;
                    Text = value == null || value is DBNull ? "" : Convert.ToString(value, CultureInfo.CurrentCulture);
                }
            }
        }

        private void ApplyProperties()
        {
            properties.Appearance.ApplyTo(this);
            var style = properties.TextEditStyle == TextEditStyles.Standard ? ComboBoxStyle.DropDown : ComboBoxStyle.DropDownList;
            if (DropDownStyle != style) DropDownStyle = style;
        }
    }

    public partial class LookUpEdit : ComboBox
    {
        private readonly RepositoryItemLookUpEdit properties = new RepositoryItemLookUpEdit();

        protected override void OnSelectedIndexChanged(EventArgs e)
        {
            if (properties.IsInitializing) return;
            base.OnSelectedIndexChanged(e);
        }

        public LookUpEdit()
        {
            DropDownStyle = ComboBoxStyle.DropDownList;
            properties.PropertiesChanged += delegate { ApplyProperties(); };
        }

        public RepositoryItemLookUpEdit Properties { get { return properties; } }

        /// <summary>The value (ValueMember) of the chosen row, or the row itself when there is no ValueMember.</summary>
        public object EditValue
        {
            get
            {
                if (SelectedIndex < 0) return null;
                return ValueMember.Length > 0 ? SelectedValue : SelectedItem;
            }
            set
            {
                if (value == null || value is DBNull) SelectedIndex = -1;
                else if (ValueMember.Length > 0) SelectedValue = value;
                else SelectedItem = value;
            }
        }

        private void ApplyProperties()
        {
            properties.Appearance.ApplyTo(this);
            if (!ReferenceEquals(DataSource, properties.DataSource) || DisplayMember != properties.DisplayMember
                || ValueMember != properties.ValueMember)
            {
                DataSource = null;
                DisplayMember = properties.DisplayMember;
                ValueMember = properties.ValueMember;
                DataSource = properties.DataSource;
            }
        }
    }

    /// <summary>A NumericUpDown that shows the editor's push buttons (such as "Max") at its right.</summary>
    public partial class SpinEdit : NumericUpDown
    {
        /// <summary>The bound used when no range is set; NumericUpDown needs one.</summary>
        internal const decimal NoLimit = 999999999999999m;

        private readonly RepositoryItemSpinEdit properties;

        public SpinEdit() : this(new RepositoryItemSpinEdit()) { }

        internal SpinEdit(RepositoryItemSpinEdit properties)
        {
            this.properties = properties;
            SetRange(-NoLimit, NoLimit);
            properties.PropertiesChanged += delegate { ApplyProperties(); };
        }

        public event EventHandler EditValueChanged;
        public event ButtonPressedEventHandler ButtonClick;
        public event ButtonPressedEventHandler ButtonPressed;

        public RepositoryItemSpinEdit Properties { get { return properties; } }
        public object MenuManager { get; set; }

        /// <summary>The value, kept within MinValue..MaxValue when those differ.</summary>
        public new decimal Value
        {
            get { return base.Value; }
            set { base.Value = Math.Max(Minimum, Math.Min(Maximum, value)); }
        }

        public object EditValue
        {
            get { return Value; }
            set { Value = value == null || value is DBNull ? 0m : Convert.ToDecimal(value, CultureInfo.CurrentCulture); }
        }

        private void ApplyProperties()
        {
            properties.Appearance.ApplyTo(this);
            ReadOnly = properties.ReadOnly;
            if (properties.MinValue == properties.MaxValue) SetRange(-NoLimit, NoLimit);
            else SetRange(Math.Min(properties.MinValue, properties.MaxValue), Math.Max(properties.MinValue, properties.MaxValue));
            string mask = properties.Mask.EditMask;
            if (properties.Mask.IsNumeric)
            {
                int dot = mask.IndexOf('.');
                DecimalPlaces = dot < 0 ? 0 : mask.TrimEnd(';').Length - dot - 1;
                ThousandsSeparator = mask.IndexOf(',') >= 0;
            }
            EditorButtonHost.Show(this, properties.Buttons, RaiseButton);
        }

        /// <summary>Changes the range without letting NumericUpDown throw on a value outside it.</summary>
        private void SetRange(decimal min, decimal max)
        {
            if (min > Maximum) { Maximum = max; Minimum = min; }
            else { Minimum = min; Maximum = max; }
        }

        /// <summary>Keeps the text box and the arrows clear of the push buttons docked at the right.</summary>
        protected override void OnLayout(LayoutEventArgs e)
        {
            base.OnLayout(e);
            EditorButtonHost.MakeRoom(this);
        }

        private void RaiseButton(EditorButton button)
        {
            var e = new ButtonPressedEventArgs(button);
            var pressed = ButtonPressed;
            if (pressed != null) pressed(this, e);
            var click = ButtonClick;
            if (click != null) click(this, e);
        }

        protected override void OnValueChanged(EventArgs e)
        {
            // Designers set values between BeginInit and EndInit; no change event is raised then.
            if (properties.IsInitializing) return;
            base.OnValueChanged(e);
            var h = EditValueChanged;
            if (h != null) h(this, EventArgs.Empty);
        }
    }

    /// <summary>A numeric editor with the calculator's precision and display format.</summary>
    public partial class CalcEdit : NumericUpDown
    {
        private readonly RepositoryItemCalcEdit properties = new RepositoryItemCalcEdit();

        public CalcEdit()
        {
            Minimum = -SpinEdit.NoLimit;
            Maximum = SpinEdit.NoLimit;
            DecimalPlaces = properties.Precision;
            properties.PropertiesChanged += delegate { ApplyProperties(); };
        }

        public event EventHandler EditValueChanged;

        public RepositoryItemCalcEdit Properties { get { return properties; } }

        public object EditValue
        {
            get { return Value; }
            set { Value = value == null || value is DBNull ? 0m : Convert.ToDecimal(value, CultureInfo.CurrentCulture); }
        }

        private void ApplyProperties()
        {
            properties.Appearance.ApplyTo(this);
            ReadOnly = properties.ReadOnly;
            DecimalPlaces = Math.Max(0, Math.Min(28, properties.Precision));
            string f = properties.DisplayFormat.FormatString.ToLowerInvariant();
            ThousandsSeparator = f.StartsWith("c") || f.StartsWith("n");
        }

        protected override void OnValueChanged(EventArgs e)
        {
            // Designers set values between BeginInit and EndInit; no change event is raised then.
            if (properties.IsInitializing) return;
            base.OnValueChanged(e);
            var h = EditValueChanged;
            if (h != null) h(this, EventArgs.Empty);
        }
    }

    /// <summary>A DateTimePicker showing the mask or display format (hours and minutes to start with).</summary>
    public partial class TimeEdit : DateTimePicker
    {
        private readonly RepositoryItemTimeEdit properties = new RepositoryItemTimeEdit();

        public TimeEdit()
        {
            Format = DateTimePickerFormat.Custom;
            CustomFormat = "HH:mm";
            ShowUpDown = true;
            properties.PropertiesChanged += delegate { ApplyProperties(); };
        }

        public RepositoryItemTimeEdit Properties { get { return properties; } }

        public object EditValue
        {
            get { return Value; }
            set { if (value != null && !(value is DBNull)) Time = Convert.ToDateTime(value, CultureInfo.CurrentCulture); }
        }

        public DateTime Time
        {
            get { return Value; }
            set { Value = value < MinDate ? MinDate : value > MaxDate ? MaxDate : value; }
        }

        private void ApplyProperties()
        {
            properties.Appearance.ApplyTo(this);
            string f = properties.Mask.EditMask.Length > 0 ? properties.Mask.EditMask : properties.DisplayFormat.FormatString;
            if (f.Length > 0) CustomFormat = f;
        }
    }

    /// <summary>Puts an editor's push buttons (the EditorButtons that are not its own arrows) at its right.</summary>
    internal static class EditorButtonHost
    {
        public static void Show(Control editor, EditorButtonCollection buttons, Action<EditorButton> click)
        {
            for (int i = editor.Controls.Count - 1; i >= 0; i--)
                if (editor.Controls[i].Tag is EditorButton) editor.Controls[i].Dispose();
            foreach (var b in buttons)
            {
                if (!b.IsPushButton) continue;
                // A label drawn as a flat button: a WinForms Button's border leaves no room for its
                // caption at an up-down box's height.
                var button = new Label { Text = b.Caption, Tag = b, Enabled = b.Enabled, Dock = DockStyle.Right,
                    BorderStyle = BorderStyle.FixedSingle, TextAlign = ContentAlignment.MiddleCenter,
                    BackColor = SystemColors.Control, ForeColor = SystemColors.ControlText, Cursor = Cursors.Hand };
                button.Width = TextRenderer.MeasureText(b.Caption.Length > 0 ? b.Caption : "...", button.Font).Width + 8;
                var captured = b;
                button.Click += delegate { click(captured); };
                editor.Controls.Add(button);
                button.BringToFront();
            }
            editor.PerformLayout();
        }

        /// <summary>Moves the editor's own parts left of its push buttons.</summary>
        public static void MakeRoom(Control editor)
        {
            int left = editor.ClientSize.Width;
            foreach (Control c in editor.Controls)
                if (c.Tag is EditorButton) left = Math.Min(left, c.Left);
            if (left >= editor.ClientSize.Width) return;
            int edge = left;
            foreach (Control c in editor.Controls)
            {
                if (c.Tag is EditorButton || c is TextBoxBase) continue;
                if (c.Right > left) c.Left = Math.Max(0, left - c.Width);
                edge = Math.Min(edge, c.Left);
            }
            foreach (Control c in editor.Controls)
                if (c is TextBoxBase && c.Right > edge) c.Width = Math.Max(0, edge - c.Left);
        }
    }
}
