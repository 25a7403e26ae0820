// Stands in for GMap.NET.WindowsForms.GMapOverlay: a layer of markers and routes on a map control.
// Adding or removing an item repaints the map (from any thread).
using System;
using System.Collections.ObjectModel;

namespace GMap.NET.WindowsForms
{
    public class GMapOverlay
    {
        public GMapOverlay(string id)
        {
            Id = id;
            // A marker or route keeps its overlay after removal.
            Markers = new MapItems<GMapMarker>(m => m.Overlay = this, null, Invalidate);
            Routes = new MapItems<GMapRoute>(r => r.Overlay = this, null, Invalidate);
        }

        public string Id { get; set; }

        /// <summary>The map this overlay is on, or null.</summary>
        public GMapControl Control { get; internal set; }

        public MapItems<GMapMarker> Markers { get; private set; }
        public MapItems<GMapRoute> Routes { get; private set; }

        internal void Invalidate()
        {
            if (Control != null) Control.RequestRepaint();
        }
    }

    /// <summary>A map's overlays, or an overlay's markers or routes: each item learns where it is as it
    /// is added (and, given removed, forgets as it is removed), and every change repaints the map.</summary>
    public class MapItems<T> : Collection<T> where T : class
    {
        private readonly Action<T> _added;
        private readonly Action<T> _removed;
        private readonly Action _changed;

        internal MapItems(Action<T> added, Action<T> removed, Action changed)
        {
            _added = added;
            _removed = removed;
            _changed = changed;
        }

        /// <summary>Held while the list changes, and by the map while it copies the list to paint it.</summary>
        private readonly object _sync = new object();

        internal T[] Snapshot()
        {
            lock (_sync)
            {
                T[] items = new T[Count];
                CopyTo(items, 0);
                return items;
            }
        }

        protected override void InsertItem(int index, T item)
        {
            lock (_sync) base.InsertItem(index, item);
            if (item != null) _added(item);
            _changed();
        }

        protected override void SetItem(int index, T item)
        {
            lock (_sync) base.SetItem(index, item);
            if (item != null) _added(item);
            _changed();
        }

        protected override void RemoveItem(int index)
        {
            T old = this[index];
            lock (_sync) base.RemoveItem(index);
            if (old != null && _removed != null) _removed(old);
            _changed();
        }

        protected override void ClearItems()
        {
            if (_removed != null) foreach (T item in this) if (item != null) _removed(item);
            lock (_sync) base.ClearItems();
            _changed();
        }
    }
}
