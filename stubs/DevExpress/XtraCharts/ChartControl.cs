// Stands in for DevExpress XtraCharts' ChartControl, written from the program's calls: it holds its
// series and data source and draws a plain line, stock or pie chart of their points.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.Linq;
using System.Text.RegularExpressions;
using System.Windows.Forms;

namespace DevExpress.XtraCharts
{
    public partial class ChartControl : Control, ISupportInitialize
    {
        /// <summary>
        /// Series, or pie slices, take these eight colours in turn by index modulo 8, so the ninth
        /// repeats the first; DevExpress charts take their colours from a selectable named palette
        /// instead.
        /// </summary>
        private static readonly Color[] Palette =
        {
            Color.SteelBlue, Color.IndianRed, Color.SeaGreen, Color.DarkOrange,
            Color.MediumPurple, Color.Goldenrod, Color.Teal, Color.Sienna
        };

        private object dataSource;
        private IBindingList boundList;
        private Diagram diagram;

        public ChartControl()
        {
            Series = new SeriesCollection(this);
            SeriesTemplate = new SeriesBase();
            Legend = new Legend();
            BackColor = Color.White;
            DoubleBuffered = true;
            ResizeRedraw = true;
        }

        public SeriesCollection Series { get; private set; }

        /// <summary>The series as the designers set them: setting replaces them all.</summary>
        public Series[] SeriesSerializable
        {
            get { return Series.ToArray(); }
            set
            {
                Series.Clear();
                if (value != null) Series.AddRange(value);
            }
        }

        /// <summary>Held as set; series are not made from it.</summary>
        public SeriesBase SeriesTemplate { get; private set; }

        public Legend Legend { get; private set; }

        public Diagram Diagram { get { return diagram; } set { diagram = value; Invalidate(); } }

        /// <summary>The adapter the designer names beside the data source; the program fills it itself.</summary>
        public object DataAdapter { get; set; }

        /// <summary>Held as set (the designers set it to Nothing).</summary>
        public new object DataBindings { get; set; }

        /// <summary>Rows for every series that has no data source of its own; redrawn when they change.</summary>
        public object DataSource
        {
            get { return dataSource; }
            set
            {
                if (boundList != null) boundList.ListChanged -= OnListChanged;
                dataSource = value;
                boundList = ChartData.GetList(value) as IBindingList;
                if (boundList != null) boundList.ListChanged += OnListChanged;
                Invalidate();
            }
        }

        private void OnListChanged(object sender, ListChangedEventArgs e) { Invalidate(); }

        public void BeginInit() { }
        public void EndInit() { Invalidate(); }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            if (Series.Count == 0) return;
            Series first = Series[0];
            // A Pie3DSeriesView or a SimpleDiagram3D is drawn here as a flat 2D pie, and a
            // doughnut is that pie with its centre painted over; DevExpress renders 3D pie views
            // in three dimensions.
            if (diagram is SimpleDiagram3D || (!(diagram is XYDiagram) && IsPie(first.View)))
                DrawPie(e.Graphics, first);
            else
                DrawXY(e.Graphics);
        }

        private static bool IsPie(SeriesViewBase view)
        {
            return view is DoughnutSeriesView || view is Pie3DSeriesView;
        }

        private void DrawXY(Graphics g)
        {
            var lines = new List<KeyValuePair<Series, List<SeriesPoint>>>();
            var categories = new List<string>();
            bool dates = false;
            double xMin = double.MaxValue, xMax = double.MinValue, yMin = double.MaxValue, yMax = double.MinValue;
            foreach (Series s in Series)
            {
                var pts = s.Points.Where(p => p.Values.Length > 0).ToList();
                foreach (SeriesPoint p in pts)
                {
                    if (p.Argument is DateTime) dates = true;
                    double x = X(p.Argument, categories);
                    xMin = Math.Min(xMin, x); xMax = Math.Max(xMax, x);
                    foreach (double v in p.Values) { yMin = Math.Min(yMin, v); yMax = Math.Max(yMax, v); }
                }
                lines.Add(new KeyValuePair<Series, List<SeriesPoint>>(s, pts));
            }

            int legendWidth = DrawLegend(g, lines.Select(l => l.Key.Name).ToList());
            Rectangle plot = new Rectangle(60, 10, Width - 75 - legendWidth, Height - 35);
            if (plot.Width < 10 || plot.Height < 10) return;
            g.DrawRectangle(Pens.Gray, plot);
            if (xMin > xMax) return;

            XYDiagram xy = diagram as XYDiagram;
            if (xy == null || xy.AxisY.WholeRange.AlwaysShowZeroLevel)
            {
                yMin = Math.Min(yMin, 0); yMax = Math.Max(yMax, 0);
            }
            if (xMax == xMin) { xMin -= 1; xMax += 1; }
            if (yMax == yMin) { yMin -= 1; yMax += 1; }

            Func<double, float> px = x => plot.Left + (float)((x - xMin) / (xMax - xMin) * plot.Width);
            Func<double, float> py = y => plot.Bottom - (float)((y - yMin) / (yMax - yMin) * plot.Height);

            // Only the lowest and highest value and argument are written at the corners of the
            // plot, with no ticks or gridlines; DevExpress draws labelled axes with intermediate
            // ticks and gridlines.
            g.DrawString(yMax.ToString("G5"), Font, Brushes.Black, 2, plot.Top);
            g.DrawString(yMin.ToString("G5"), Font, Brushes.Black, 2, plot.Bottom - Font.Height);
            g.DrawString(XText(xMin, dates, categories), Font, Brushes.Black, plot.Left, plot.Bottom + 3);
            string last = XText(xMax, dates, categories);
            g.DrawString(last, Font, Brushes.Black, plot.Right - g.MeasureString(last, Font).Width, plot.Bottom + 3);

            for (int i = 0; i < lines.Count; i++)
            {
                Series s = lines[i].Key;
                var pts = lines[i].Value;
                using (Pen pen = new Pen(Palette[i % Palette.Length], 2))
                {
                    StockSeriesView stock = s.View as StockSeriesView;
                    if (stock != null)
                    {
                        float half = Math.Max(2, Math.Min(8, plot.Width / (2f * Math.Max(1, pts.Count))));
                        foreach (SeriesPoint p in pts)
                            DrawStockPoint(g, pen, stock.Candles, px(X(p.Argument, categories)), half, p.Values, py);
                    }
                    else
                    {
                        PointF[] poly = pts.Select(p => new PointF(px(X(p.Argument, categories)), py(p.Values[0])))
                                           .OrderBy(p => p.X).ToArray();
                        if (poly.Length > 1) g.DrawLines(pen, poly);
                        else if (poly.Length == 1) g.FillEllipse(pen.Brush, poly[0].X - 2, poly[0].Y - 2, 4, 4);
                    }
                }
            }
        }

        /// <summary>Low, High, Open, Close: a high-low bar with open/close ticks, or a candle body.</summary>
        private static void DrawStockPoint(Graphics g, Pen pen, bool candles, float x, float half, double[] v, Func<double, float> py)
        {
            g.DrawLine(pen, x, py(v[0]), x, py(v.Length > 1 ? v[1] : v[0]));
            if (v.Length < 4) return;
            float open = py(v[2]), close = py(v[3]);
            if (candles)
            {
                RectangleF body = RectangleF.FromLTRB(x - half, Math.Min(open, close), x + half, Math.Max(open, close) + 1);
                if (v[3] < v[2]) g.FillRectangle(pen.Brush, body);
                else g.DrawRectangle(pen, body.X, body.Y, body.Width, body.Height);
            }
            else
            {
                g.DrawLine(pen, x - half, open, x, open);
                g.DrawLine(pen, x, close, x + half, close);
            }
        }

        private static double X(object argument, List<string> categories)
        {
            if (argument is DateTime) return ((DateTime)argument).ToOADate();
            double d;
            if (!(argument is string) && ChartData.TryDouble(argument, out d)) return d;
            string key = Convert.ToString(argument, CultureInfo.CurrentCulture);
            int i = categories.IndexOf(key);
            if (i < 0) { categories.Add(key); i = categories.Count - 1; }
            return i;
        }

        private static string XText(double x, bool dates, List<string> categories)
        {
            if (dates) return DateTime.FromOADate(x).ToShortDateString();
            if (categories.Count > 0) return categories[Math.Max(0, Math.Min(categories.Count - 1, (int)Math.Round(x)))];
            return x.ToString("G5");
        }

        private void DrawPie(Graphics g, Series s)
        {
            var pts = s.Points.Where(p => p.Values.Length > 0 && p.Values[0] > 0).ToList();
            int legendWidth = DrawLegend(g, pts.Select(p => Convert.ToString(p.Argument)).ToList());
            int size = Math.Min(Width - 20 - legendWidth, Height - 20);
            if (size < 10 || pts.Count == 0) return;
            Rectangle pie = new Rectangle(10, (Height - size) / 2, size, size);
            double total = pts.Sum(p => p.Values[0]);
            string pattern = s.Label != null && !string.IsNullOrEmpty(s.Label.TextPattern) ? s.Label.TextPattern : "{V}";
            float start = -90;
            for (int i = 0; i < pts.Count; i++)
            {
                float sweep = (float)(pts[i].Values[0] / total * 360);
                using (Brush b = new SolidBrush(Palette[i % Palette.Length]))
                    g.FillPie(b, pie, start, sweep);
                double mid = (start + sweep / 2) * Math.PI / 180;
                string text = LabelText(pattern, pts[i], total);
                SizeF ts = g.MeasureString(text, Font);
                float r = size * 0.36f;
                g.DrawString(text, Font, Brushes.Black,
                    pie.Left + size / 2f + r * (float)Math.Cos(mid) - ts.Width / 2,
                    pie.Top + size / 2f + r * (float)Math.Sin(mid) - ts.Height / 2);
                start += sweep;
            }
            if (s.View is DoughnutSeriesView)
            {
                int hole = size / 3;
                using (Brush b = new SolidBrush(BackColor))
                    g.FillEllipse(b, pie.Left + (size - hole) / 2, pie.Top + (size - hole) / 2, hole, hole);
            }
        }

        private static string LabelText(string pattern, SeriesPoint p, double total)
        {
            return Regex.Replace(pattern, @"\{(A|VP|V)(?::([^}]*))?\}", m =>
            {
                string format = m.Groups[2].Success ? m.Groups[2].Value : null;
                switch (m.Groups[1].Value)
                {
                    case "A": return format != null && p.Argument is IFormattable ? ((IFormattable)p.Argument).ToString(format, null) : Convert.ToString(p.Argument);
                    case "VP": return (p.Values[0] / total).ToString(format ?? "P0");
                    default: return p.Values[0].ToString(format ?? "G");
                }
            });
        }

        /// <summary>Draws the names top right, each in its series' (or slice's) colour; returns the width taken.</summary>
        private int DrawLegend(Graphics g, IList<string> names)
        {
            if (!names.Any(n => !string.IsNullOrEmpty(n))) return 0;
            int width = (int)names.Max(n => g.MeasureString(n ?? "", Font).Width) + 20;
            int x = Width - width - 5, y = 10;
            for (int i = 0; i < names.Count; i++)
            {
                if (string.IsNullOrEmpty(names[i])) continue;
                using (Brush b = new SolidBrush(Palette[i % Palette.Length]))
                    g.FillRectangle(b, x, y + 2, 10, Font.Height - 4);
                g.DrawString(names[i], Font, Brushes.Black, x + 14, y);
                y += Font.Height + 2;
            }
            return width + 5;
        }
    }
}
