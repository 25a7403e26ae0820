// Stands in for DevExpress (DevExpress.XtraEditors.Repository): the editors' settings objects.
// Written from the program's calls. An editor's Properties is one of these; the editor copies the
// settings onto its WinForms control whenever one changes. A grid column can use one on its own,
// and the grid raises its events through the internal Raise methods.
using System;
using System.ComponentModel;
using System.Windows.Forms;
using DevExpress.LookAndFeel;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;

namespace DevExpress.XtraEditors.Repository
{
    public partial class RepositoryItem : Component, ISupportInitialize
    {
        private readonly AppearanceObject appearance = new AppearanceObject();
        private bool autoHeight = true, readOnly;
        private int initCount;

        /// <summary>Raised when a setting changes (not while between BeginInit and EndInit).</summary>
        internal event EventHandler PropertiesChanged;

        public RepositoryItem()
        {
            appearance.Changed += delegate { OnPropertiesChanged(); };
        }

        public string Name { get; set; }
        public AppearanceObject Appearance { get { return appearance; } }
        public bool AutoHeight { get { return autoHeight; } set { autoHeight = value; OnPropertiesChanged(); } }
        public bool ReadOnly { get { return readOnly; } set { readOnly = value; OnPropertiesChanged(); } }

        public void BeginInit() { initCount++; }

        public void EndInit()
        {
            if (initCount > 0) initCount--;
            OnPropertiesChanged();
        }

        internal bool IsInitializing { get { return initCount > 0; } }

        protected void OnPropertiesChanged()
        {
            if (initCount > 0) return;
            var h = PropertiesChanged;
            if (h != null) h(this, EventArgs.Empty);
        }
    }

    public partial class RepositoryItemTextEdit : RepositoryItem
    {
        private readonly FormatInfo displayFormat = new FormatInfo(), editFormat = new FormatInfo();
        private readonly MaskProperties mask = new MaskProperties();
        private int maxLength;
        private char passwordChar;

        public RepositoryItemTextEdit()
        {
            displayFormat.Changed += delegate { OnPropertiesChanged(); };
            editFormat.Changed += delegate { OnPropertiesChanged(); };
            mask.Changed += delegate { OnPropertiesChanged(); };
        }

        public FormatInfo DisplayFormat { get { return displayFormat; } }
        public FormatInfo EditFormat { get { return editFormat; } }
        public MaskProperties Mask { get { return mask; } }
        public int MaxLength { get { return maxLength; } set { maxLength = value; OnPropertiesChanged(); } }
        public char PasswordChar { get { return passwordChar; } set { passwordChar = value; OnPropertiesChanged(); } }
    }

    public partial class RepositoryItemMemoEdit : RepositoryItemTextEdit
    {
        public DefaultBoolean AllowHtmlDraw { get; set; }
    }

    public partial class RepositoryItemButtonEdit : RepositoryItemTextEdit
    {
        private readonly EditorButtonCollection buttons = new EditorButtonCollection();
        private TextEditStyles textEditStyle;

        public RepositoryItemButtonEdit()
        {
            buttons.Changed += delegate { OnPropertiesChanged(); };
        }

        /// <summary>Raised when the button of a grid cell that uses this item is clicked.</summary>
        public event EventHandler Click;

        public EditorButtonCollection Buttons { get { return buttons; } }
        public TextEditStyles TextEditStyle { get { return textEditStyle; } set { textEditStyle = value; OnPropertiesChanged(); } }

        internal void RaiseClick(object sender)
        {
            var h = Click;
            if (h != null) h(sender, EventArgs.Empty);
        }
    }

    public partial class RepositoryItemComboBox : RepositoryItemButtonEdit
    {
        /// <summary>
        /// In this stub, Items is the list of the owning ComboBoxEdit, so the item needs that
        /// control and has no public parameterless constructor. In DevExpress,
        /// RepositoryItemComboBox can be created on its own and keeps its own
        /// ComboBoxItemCollection.
        /// </summary>
        private readonly ComboBox.ObjectCollection items;

        /// <summary>Items live in the owning ComboBoxEdit's list.</summary>
        internal RepositoryItemComboBox(ComboBox owner) { items = owner.Items; }

        public ComboBox.ObjectCollection Items { get { return items; } }
    }

    public partial class RepositoryItemLookUpEdit : RepositoryItemButtonEdit
    {
        private object dataSource;
        private string displayMember = "", valueMember = "", nullText = "";

        public object DataSource { get { return dataSource; } set { dataSource = value; OnPropertiesChanged(); } }
        public string DisplayMember { get { return displayMember; } set { displayMember = value ?? ""; OnPropertiesChanged(); } }
        public string ValueMember { get { return valueMember; } set { valueMember = value ?? ""; OnPropertiesChanged(); } }
        public string NullText { get { return nullText; } set { nullText = value ?? ""; OnPropertiesChanged(); } }
    }

    public partial class RepositoryItemSpinEdit : RepositoryItemButtonEdit
    {
        private decimal minValue, maxValue;

        /// <summary>Equal MinValue and MaxValue (0 and 0 to start with) mean no limit.</summary>
        public decimal MinValue { get { return minValue; } set { minValue = value; OnPropertiesChanged(); } }
        public decimal MaxValue { get { return maxValue; } set { maxValue = value; OnPropertiesChanged(); } }
        public DefaultBoolean AllowNullInput { get; set; }
    }

    public partial class RepositoryItemCalcEdit : RepositoryItemButtonEdit
    {
        private int precision = 2;

        public int Precision { get { return precision; } set { precision = value; OnPropertiesChanged(); } }
        public DefaultBoolean AllowNullInput { get; set; }
    }

    public partial class RepositoryItemTimeEdit : RepositoryItemButtonEdit
    {
    }

    public partial class RepositoryItemImageEdit : RepositoryItemButtonEdit
    {
    }

    public partial class RepositoryItemCheckEdit : RepositoryItem
    {
        private string caption = "";
        private CheckStyles checkStyle;
        private int radioGroupIndex = -1;

        public string Caption { get { return caption; } set { caption = value ?? ""; OnPropertiesChanged(); } }
        public CheckStyles CheckStyle { get { return checkStyle; } set { checkStyle = value; OnPropertiesChanged(); } }

        /// <summary>Check editors with the same index (0 or more) in one container act as radio buttons.</summary>
        public int RadioGroupIndex { get { return radioGroupIndex; } set { radioGroupIndex = value; OnPropertiesChanged(); } }
    }

    public partial class RepositoryItemPictureEdit : RepositoryItem
    {
        private BorderStyles borderStyle;
        private PictureSizeMode sizeMode;
        private string nullText = "";

        /// <summary>Raised when the mouse is released over a grid cell that uses this item.</summary>
        public event MouseEventHandler MouseUp;

        public BorderStyles BorderStyle { get { return borderStyle; } set { borderStyle = value; OnPropertiesChanged(); } }
        public PictureSizeMode SizeMode { get { return sizeMode; } set { sizeMode = value; OnPropertiesChanged(); } }
        public string NullText { get { return nullText; } set { nullText = value ?? ""; OnPropertiesChanged(); } }
        public CameraMenuItemVisibility ShowCameraMenuItem { get; set; }
        public bool ShowMenu { get; set; }
        public double ZoomAccelerationFactor { get; set; }
        public int CustomHeight { get; set; }

        internal void RaiseMouseUp(object sender, MouseEventArgs e)
        {
            var h = MouseUp;
            if (h != null) h(sender, e);
        }
    }

    public partial class RepositoryItemProgressBar : RepositoryItem
    {
        private readonly UserLookAndFeel lookAndFeel = new UserLookAndFeel();
        private int minimum, maximum = 100;

        /// <summary>Lets the program replace the text shown on the bar.</summary>
        public event CustomDisplayTextEventHandler CustomDisplayText;

        public int Minimum { get { return minimum; } set { minimum = value; OnPropertiesChanged(); } }
        public int Maximum { get { return maximum; } set { maximum = value; OnPropertiesChanged(); } }
        public System.Drawing.Color StartColor { get; set; }
        public System.Drawing.Color EndColor { get; set; }
        public bool PercentView { get; set; }
        public bool ShowTitle { get; set; }
        public ProgressViewStyle ProgressViewStyle { get; set; }
        public UserLookAndFeel LookAndFeel { get { return lookAndFeel; } }

        /// <summary>The text shown for a value: the value (as a percentage of the range when PercentView
        /// is set), then whatever the CustomDisplayText handlers make of it.</summary>
        internal string RaiseCustomDisplayText(object sender, object value)
        {
            string text = Convert.ToString(value);
            if (PercentView && maximum > minimum && value != null && !(value is DBNull))
            {
                try
                {
                    decimal v = Convert.ToDecimal(value);
                    text = Math.Round((v - minimum) * 100m / (maximum - minimum)).ToString() + "%";
                }
                catch (FormatException) { }
                catch (InvalidCastException) { }
            }
            var e = new CustomDisplayTextEventArgs(value, text);
            var h = CustomDisplayText;
            if (h != null) h(sender, e);
            return e.DisplayText;
        }
    }

    public partial class RepositoryItemTrackBar : RepositoryItem
    {
        private readonly AppearanceObject labelAppearance = new AppearanceObject();
        private int minimum, maximum = 10, smallChange = 1, largeChange = 5, tickFrequency = 1;

        public AppearanceObject LabelAppearance { get { return labelAppearance; } }
        public int Minimum { get { return minimum; } set { minimum = value; OnPropertiesChanged(); } }
        public int Maximum { get { return maximum; } set { maximum = value; OnPropertiesChanged(); } }
        public int SmallChange { get { return smallChange; } set { smallChange = value; OnPropertiesChanged(); } }
        public int LargeChange { get { return largeChange; } set { largeChange = value; OnPropertiesChanged(); } }
        public int TickFrequency { get { return tickFrequency; } set { tickFrequency = value; OnPropertiesChanged(); } }
    }

    public partial class RepositoryItemRatingControl : RepositoryItem
    {
        private bool autoSize = true;

        public bool AutoSize { get { return autoSize; } set { autoSize = value; OnPropertiesChanged(); } }
    }

    public partial class RepositoryItemSparklineEdit : RepositoryItem
    {
        public DevExpress.Sparkline.SparklineViewBase View { get; set; }
    }
}
