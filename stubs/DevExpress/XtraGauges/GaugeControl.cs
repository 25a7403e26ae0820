// Stands in for DevExpress XtraGauges' GaugeControl and state indicators, written from the program's
// calls: it holds its gauges and each indicator's states and draws the current state as a lamp.
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.XtraGauges.Base;
using DevExpress.XtraGauges.Core.Base;
using DevExpress.XtraGauges.Core.Model;
using DevExpress.XtraGauges.Win.Gauges.State;

namespace DevExpress.XtraGauges.Win
{
    public partial class GaugeControl : Control
    {
        public GaugeControl()
        {
            Gauges = new GaugeItemCollection<IGauge>(g =>
            {
                StateIndicatorGauge s = g as StateIndicatorGauge;
                if (s != null) s.Owner = this;
            }, Invalidate);
            SetStyle(ControlStyles.SupportsTransparentBackColor, true);
            DoubleBuffered = true;
            ResizeRedraw = true;
        }

        public GaugeItemCollection<IGauge> Gauges { get; private set; }

        /// <summary>Held as set; gauges keep the bounds they are given.</summary>
        public bool AutoLayout { get; set; }

        /// <summary>Held as set; no border is drawn.</summary>
        public DevExpress.XtraEditors.Controls.BorderStyles BorderStyle { get; set; }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            foreach (IGauge g in Gauges)
            {
                StateIndicatorGauge s = g as StateIndicatorGauge;
                if (s == null) continue;
                foreach (StateIndicatorComponent c in s.Indicators)
                    DrawLamp(e.Graphics, s.Bounds, c.CurrentShape);
            }
        }

        /// <summary>
        /// A lamp in the state's colour. The traffic-light shapes stand in the same places of the
        /// designers' state lists as green, yellow, red and off.
        /// </summary>
        private static void DrawLamp(Graphics g, Rectangle bounds, StateIndicatorShapeType? shape)
        {
            Color color = Color.DimGray;
            switch (shape)
            {
                case StateIndicatorShapeType.LedGreen: case StateIndicatorShapeType.TrafficLight1: color = Color.LimeGreen; break;
                case StateIndicatorShapeType.LedYellow: case StateIndicatorShapeType.TrafficLight2: color = Color.Gold; break;
                case StateIndicatorShapeType.LedRed: case StateIndicatorShapeType.TrafficLight3: color = Color.Red; break;
            }
            int d = System.Math.Min(bounds.Width, bounds.Height) - 2;
            if (d <= 0) return;
            Rectangle lamp = new Rectangle(bounds.Left + (bounds.Width - d) / 2, bounds.Top + (bounds.Height - d) / 2, d, d);
            using (Brush b = new SolidBrush(color))
                g.FillEllipse(b, lamp);
            g.DrawEllipse(Pens.Black, lamp);
        }
    }
}

namespace DevExpress.XtraGauges.Win.Gauges.State
{
    public partial class StateIndicatorGauge : IGauge, ISupportInitialize
    {
        private Rectangle bounds;

        public StateIndicatorGauge()
        {
            Indicators = new GaugeItemCollection<StateIndicatorComponent>(c => c.Gauge = this, Redraw);
        }

        public string Name { get; set; }

        /// <summary>Where the gauge sits in its GaugeControl.</summary>
        public Rectangle Bounds { get { return bounds; } set { bounds = value; Redraw(); } }

        public GaugeItemCollection<StateIndicatorComponent> Indicators { get; private set; }

        internal GaugeControl Owner { get; set; }

        internal void Redraw()
        {
            if (Owner != null) Owner.Invalidate();
        }

        public void BeginInit() { }
        public void EndInit() { Redraw(); }
    }

    /// <summary>Shows one of its states, picked by StateIndex.</summary>
    public partial class StateIndicatorComponent : ISupportInitialize
    {
        private int stateIndex;

        public StateIndicatorComponent()
        {
            States = new GaugeItemCollection<IIndicatorState>(s => { }, Redraw);
        }

        public string Name { get; set; }
        public PointF2D Center { get; set; }
        public SizeF Size { get; set; }
        public GaugeItemCollection<IIndicatorState> States { get; private set; }

        public int StateIndex { get { return stateIndex; } set { stateIndex = value; Redraw(); } }

        internal StateIndicatorGauge Gauge { get; set; }

        internal StateIndicatorShapeType? CurrentShape
        {
            get { return stateIndex >= 0 && stateIndex < States.Count ? States[stateIndex].ShapeType : (StateIndicatorShapeType?)null; }
        }

        /// <summary>Redraws the indicator now.</summary>
        public void Update()
        {
            if (Gauge != null && Gauge.Owner != null) Gauge.Owner.Refresh();
        }

        private void Redraw()
        {
            if (Gauge != null) Gauge.Redraw();
        }

        public void BeginInit() { }
        public void EndInit() { Redraw(); }
    }
}
