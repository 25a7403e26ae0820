// Stands in for DevExpress (DevExpress.XtraBars bar manager): each Bar becomes a WinForms
// ToolStrip inside the BarDockControl (or StandaloneBarDockControl) it docks to; the bar
// manager's status bar becomes a StatusStrip.
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils.Menu;

namespace DevExpress.XtraBars
{
    public enum BarDockStyle { None, Top, Bottom, Standalone }

    [System.Flags]
    public enum BarCanDockStyle { Bottom = 8, All = 31 }

    public partial class BarOptions
    {
        public bool AllowQuickCustomization { get; set; } = true;
        public bool DrawDragBorder { get; set; } = true;
        /// <summary>
        /// These options are only stored, and the ToolStrips built here never wrap or stretch. In
        /// DevExpress, MultiLine wraps a bar's items onto more rows and UseWholeRow makes the bar
        /// fill its dock row.
        /// </summary>
        public bool MultiLine { get; set; }
        public bool UseWholeRow { get; set; }
    }

    public partial class Bar : Component
    {
        public string BarName { get; set; } = "";
        public string Text { get; set; } = "";
        public BarCanDockStyle CanDockStyle { get; set; } = BarCanDockStyle.All;
        public int DockCol { get; set; }
        public int DockRow { get; set; }
        public BarDockStyle DockStyle { get; set; } = BarDockStyle.Top;
        public Point FloatLocation { get; set; }
        public int Offset { get; set; }
        public LinksInfo LinksPersistInfo { get; } = new LinksInfo();
        public BarOptions OptionsBar { get; } = new BarOptions();
        public StandaloneBarDockControl StandaloneBarDockControl { get; set; }
    }

    public partial class BarCollection : BarsCollection<Bar> { }

    public partial class BarDockControls : BarsCollection<BarDockControl> { }

    public partial class BarManager : Component, ISupportInitialize, IDXMenuManager
    {
        private bool initializing;

        public BarManager() { }
        public BarManager(IContainer container) { container.Add(this); }

        public BarCollection Bars { get; } = new BarCollection();
        public BarDockControls DockControls { get; } = new BarDockControls();
        public Docking.DockManager DockManager { get; set; }
        public Control Form { get; set; }
        public BarItems Items { get; } = new BarItems();
        public Bar MainMenu { get; set; }
        public Bar StatusBar { get; set; }
        public int MaxItemId { get; set; }

        public void BeginInit() { initializing = true; }

        public void EndInit()
        {
            initializing = false;
            ShowBars();
        }

        // Puts every bar into the dock control it docks to.
        private void ShowBars()
        {
            if (initializing) return;
            var targets = new List<BarDockControl>(DockControls);
            foreach (var bar in Bars)
                if (bar.StandaloneBarDockControl != null && !targets.Contains(bar.StandaloneBarDockControl))
                    targets.Add(bar.StandaloneBarDockControl);
            foreach (var dock in targets)
                dock.ShowBars(Bars.Where(b => Target(b) == dock).OrderBy(b => b.DockRow).ThenBy(b => b.DockCol), this);
        }

        private BarDockControl Target(Bar bar)
        {
            if (bar.DockStyle == BarDockStyle.Standalone) return bar.StandaloneBarDockControl;
            // A bar with BarDockStyle.None lands here and goes into the top dock control like a
            // Top bar, whereas in DevExpress it floats at FloatLocation.
            var dock = bar.DockStyle == BarDockStyle.Bottom ? DockStyle.Bottom : DockStyle.Top;
            return DockControls.FirstOrDefault(d => !(d is StandaloneBarDockControl) && d.Dock == dock);
        }
    }

    public partial class BarDockControl : Control
    {
        private readonly List<ToolStrip> strips = new List<ToolStrip>();

        public BarManager Manager { get; set; }

        internal void ShowBars(IEnumerable<Bar> bars, BarManager manager)
        {
            foreach (var old in strips) old.Dispose();
            strips.Clear();
            foreach (var bar in bars)
            {
                ToolStrip strip = bar == manager.StatusBar ? new StatusStrip { SizingGrip = false } : new ToolStrip();
                strip.Text = bar.Text;
                strip.GripStyle = ToolStripGripStyle.Hidden;
                strip.Dock = DockStyle.Top;
                BarItemLinkCollection.From(bar.LinksPersistInfo).AddViews(strip.Items, BarItemViewKind.Small);
                strip.SizeChanged += (s, e) => FitStrips();
                strips.Add(strip);
            }
            // Docking takes the last-added control first, so the first row is added last.
            for (int i = strips.Count - 1; i >= 0; i--) Controls.Add(strips[i]);
            FitStrips();
        }

        private void FitStrips()
        {
            if (Dock == DockStyle.Left || Dock == DockStyle.Right)
                Width = strips.Count == 0 ? 0 : strips.Max(s => s.Width);
            else
                Height = strips.Sum(s => s.Height);
        }
    }

    public partial class StandaloneBarDockControl : BarDockControl { }

    public partial class PopupMenu : Component, ISupportInitialize
    {
        public PopupMenu() { }
        public PopupMenu(IContainer container) { container.Add(this); }

        public string Name { get; set; } = "";
        public LinksInfo LinksPersistInfo { get; } = new LinksInfo();
        public BarManager Manager { get; set; }

        public void BeginInit() { }
        public void EndInit() { }
    }
}
