// Stands in for DevExpress XtraGauges (gauge interfaces, indicator states, points), written from the program's calls.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;

namespace DevExpress.XtraGauges.Base
{
    /// <summary>
    /// Holds the gauge model types. GaugeItemCollection runs its added callback after each insert
    /// or replace, and its changed callback after every insert, replace, removal or clear, so that
    /// the owning gauge repaints.
    /// </summary>
    public interface IGauge
    {
        string Name { get; set; }
    }

    /// <summary>A gauge's list of parts; tells its owner when it changes so the gauge is redrawn.</summary>
    public partial class GaugeItemCollection<T> : Collection<T>
    {
        private readonly Action<T> added;
        private readonly Action changed;

        internal GaugeItemCollection(Action<T> added, Action changed)
        {
            this.added = added;
            this.changed = changed;
        }

        public void AddRange(T[] items)
        {
            foreach (T item in items) Add(item);
        }

        protected override void InsertItem(int index, T item) { base.InsertItem(index, item); added(item); changed(); }
        protected override void SetItem(int index, T item) { base.SetItem(index, item); added(item); changed(); }
        protected override void RemoveItem(int index) { base.RemoveItem(index); changed(); }
        protected override void ClearItems() { base.ClearItems(); changed(); }
    }
}

namespace DevExpress.XtraGauges.Core.Base
{
    public struct PointF2D
    {
        public PointF2D(float x, float y)
        {
            X = x;
            Y = y;
        }

        public float X { get; set; }
        public float Y { get; set; }
    }
}

namespace DevExpress.XtraGauges.Core.Model
{
    public enum StateIndicatorShapeType
    {
        LedGreen, LedYellow, LedRed, LedDisabled,
        TrafficLight1, TrafficLight2, TrafficLight3, TrafficLight4
    }

    public interface IIndicatorState
    {
        string Name { get; set; }
        StateIndicatorShapeType ShapeType { get; set; }
    }

    public partial class IndicatorState : IIndicatorState
    {
        public string Name { get; set; }
        public StateIndicatorShapeType ShapeType { get; set; }
    }
}
