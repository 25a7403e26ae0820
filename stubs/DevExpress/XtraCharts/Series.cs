// Stands in for DevExpress XtraCharts (series, their points, views and labels), written from the program's calls.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;

namespace DevExpress.XtraCharts
{
    public enum ViewType { Line, Stock, CandleStick, Doughnut3D }

    public enum ScaleType { Auto, Numerical, DateTime }

    /// <summary>What a series and the chart's series template share.</summary>
    public partial class SeriesBase : ISupportInitialize
    {
        private SeriesViewBase view;
        private SeriesLabelBase label;
        private ScaleType argumentScaleType = ScaleType.Auto;
        private ScaleType valueScaleType = ScaleType.Numerical;
        private string argumentDataMember = "";

        public SeriesBase()
        {
            ValueDataMembers = new ValueDataMemberCollection(this);
        }

        public SeriesViewBase View { get { return view; } set { view = value; OnChanged(); } }
        public SeriesLabelBase Label { get { return label; } set { label = value; OnChanged(); } }
        public ScaleType ArgumentScaleType { get { return argumentScaleType; } set { argumentScaleType = value; OnChanged(); } }
        public ScaleType ValueScaleType { get { return valueScaleType; } set { valueScaleType = value; OnChanged(); } }
        public string ArgumentDataMember { get { return argumentDataMember; } set { argumentDataMember = value ?? ""; OnChanged(); } }
        public ValueDataMemberCollection ValueDataMembers { get; private set; }

        /// <summary>The value members as one string, separated by ';' (as the designers write them).</summary>
        public string ValueDataMembersSerializable
        {
            get { return string.Join(";", ValueDataMembers); }
            set
            {
                ValueDataMembers.Clear();
                if (!string.IsNullOrEmpty(value))
                    ValueDataMembers.AddRange(value.Split(';'));
            }
        }

        internal virtual void OnChanged() { }

        public void BeginInit() { }
        public void EndInit() { OnChanged(); }
    }

    public partial class Series : SeriesBase
    {
        private object dataSource;
        private IBindingList boundList;
        private readonly SeriesPointCollection points = new SeriesPointCollection();

        public Series() { Name = ""; }

        public Series(string name, ViewType viewType) : this()
        {
            Name = name;
            switch (viewType)
            {
                // In this stub, CandleStick gives a StockSeriesView with Candles set and
                // Doughnut3D gives a flat DoughnutSeriesView; DevExpress creates separate
                // CandleStickSeriesView and Doughnut3DSeriesView classes for these.
                case ViewType.Stock: View = new StockSeriesView(); break;
                case ViewType.CandleStick: View = new StockSeriesView { Candles = true }; break;
                case ViewType.Doughnut3D: View = new DoughnutSeriesView(); break;
                default: View = new LineSeriesView(); break;
            }
        }

        public string Name { get; set; }

        internal ChartControl Owner { get; set; }

        /// <summary>The series' own data; without one it takes the chart's.</summary>
        public object DataSource
        {
            get { return dataSource; }
            set
            {
                if (boundList != null) boundList.ListChanged -= OnListChanged;
                dataSource = value;
                boundList = ChartData.GetList(value) as IBindingList;
                if (boundList != null) boundList.ListChanged += OnListChanged;
                OnChanged();
            }
        }

        /// <summary>
        /// The points: read afresh from the data source (the series' own, else the chart's) whenever
        /// one is bound; otherwise whatever was added.
        /// </summary>
        public SeriesPointCollection Points
        {
            get
            {
                object source = dataSource ?? (Owner != null ? Owner.DataSource : null);
                if (source != null && ArgumentDataMember.Length > 0 && ValueDataMembers.Count > 0)
                    FillPoints(ChartData.GetList(source));
                return points;
            }
        }

        private void FillPoints(IList list)
        {
            points.Clear();
            if (list == null) return;
            foreach (object item in list)
            {
                PropertyDescriptorCollection props = TypeDescriptor.GetProperties(item);
                object argument = ChartData.Read(item, props, ArgumentDataMember);
                if (argument == null) continue;
                double[] values = new double[ValueDataMembers.Count];
                bool ok = true;
                for (int i = 0; i < values.Length && ok; i++)
                {
                    object v = ChartData.Read(item, props, ValueDataMembers[i]);
                    ok = v != null && ChartData.TryDouble(v, out values[i]);
                }
                if (!ok) continue;
                try
                {
                    if (ArgumentScaleType == ScaleType.DateTime) argument = Convert.ToDateTime(argument);
                    else if (ArgumentScaleType == ScaleType.Numerical) argument = Convert.ToDouble(argument);
                }
                catch (Exception e) when (e is FormatException || e is InvalidCastException || e is OverflowException) { continue; }
                points.Add(new SeriesPoint(argument, values));
            }
        }

        private void OnListChanged(object sender, ListChangedEventArgs e) { OnChanged(); }

        internal override void OnChanged()
        {
            if (Owner != null) Owner.Invalidate();
        }
    }

    public partial class SeriesPoint
    {
        public SeriesPoint(object argument, params double[] values)
        {
            Argument = argument;
            Values = values ?? new double[0];
        }

        public object Argument { get; set; }
        public double[] Values { get; set; }
    }

    public partial class SeriesPointCollection : Collection<SeriesPoint> { }

    public partial class ValueDataMemberCollection : Collection<string>
    {
        private readonly SeriesBase series;

        internal ValueDataMemberCollection(SeriesBase series) { this.series = series; }

        public void AddRange(string[] members)
        {
            foreach (string m in members) Items.Add(m);
            series.OnChanged();
        }

        protected override void InsertItem(int index, string item) { base.InsertItem(index, item); series.OnChanged(); }
        protected override void SetItem(int index, string item) { base.SetItem(index, item); series.OnChanged(); }
        protected override void RemoveItem(int index) { base.RemoveItem(index); series.OnChanged(); }
        protected override void ClearItems() { base.ClearItems(); series.OnChanged(); }
    }

    public partial class SeriesCollection : Collection<Series>
    {
        private readonly ChartControl owner;

        internal SeriesCollection(ChartControl owner) { this.owner = owner; }

        public void AddRange(Series[] series)
        {
            foreach (Series s in series) Add(s);
        }

        protected override void InsertItem(int index, Series item)
        {
            base.InsertItem(index, item);
            item.Owner = owner;
            owner.Invalidate();
        }

        protected override void SetItem(int index, Series item)
        {
            this[index].Owner = null;
            base.SetItem(index, item);
            item.Owner = owner;
            owner.Invalidate();
        }

        protected override void RemoveItem(int index)
        {
            this[index].Owner = null;
            base.RemoveItem(index);
            owner.Invalidate();
        }

        protected override void ClearItems()
        {
            foreach (Series s in this) s.Owner = null;
            base.ClearItems();
            owner.Invalidate();
        }
    }

    public partial class SeriesViewBase : ISupportInitialize
    {
        public void BeginInit() { }
        public void EndInit() { }
    }

    public partial class LineSeriesView : SeriesViewBase { }

    /// <summary>Values are read in the order Low, High, Open, Close.</summary>
    public partial class StockSeriesView : SeriesViewBase
    {
        /// <summary>Drawn as candles (open-close bodies) rather than open/close ticks.</summary>
        internal bool Candles { get; set; }
    }

    public partial class DoughnutSeriesView : SeriesViewBase { }

    public partial class Pie3DSeriesView : SeriesViewBase { }

    /// <summary>
    /// A point label. TextPattern knows {A} (argument), {V} (value) and {VP} (share of the series'
    /// total), each optionally with a format: {VP:P2}.
    /// </summary>
    public partial class SeriesLabelBase : ISupportInitialize
    {
        public string TextPattern { get; set; }

        public void BeginInit() { }
        public void EndInit() { }
    }

    public partial class DoughnutSeriesLabel : SeriesLabelBase { }

    public partial class Pie3DSeriesLabel : SeriesLabelBase { }

    internal static partial class ChartData
    {
        /// <summary>The rows behind a data source: a DataTable's view, a BindingSource, any list.</summary>
        internal static IList GetList(object source)
        {
            IListSource listSource = source as IListSource;
            if (listSource != null) return listSource.GetList();
            return source as IList;
        }

        internal static object Read(object item, PropertyDescriptorCollection props, string member)
        {
            PropertyDescriptor pd = props.Find(member, true);
            if (pd == null) return null;
            object value = pd.GetValue(item);
            return value is DBNull ? null : value;
        }

        internal static bool TryDouble(object value, out double result)
        {
            result = 0;
            if (value is string)
                return double.TryParse((string)value, out result);
            if (value is IConvertible && !(value is DateTime))
            {
                try { result = Convert.ToDouble(value); return true; }
                catch (Exception e) when (e is FormatException || e is InvalidCastException || e is OverflowException) { return false; }
            }
            return false;
        }
    }
}
