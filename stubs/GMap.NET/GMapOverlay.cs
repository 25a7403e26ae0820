// Stands in for GMap.NET.WindowsForms.GMapOverlay: a layer of markers and routes on a map control.
// Adding or removing an item repaints the map (from any thread).
using System.Collections.ObjectModel;

namespace GMap.NET.WindowsForms
{
    public class GMapOverlay
    {
        public GMapOverlay(string id)
        {
            Id = id;
            Markers = new OverlayItems<GMapMarker>(this);
            Routes = new OverlayItems<GMapRoute>(this);
        }

        public string Id { get; set; }

        /// <summary>The map this overlay is on, or null.</summary>
        public GMapControl Control { get; internal set; }

        public OverlayItems<GMapMarker> Markers { get; private set; }
        public OverlayItems<GMapRoute> Routes { get; private set; }

        internal void Invalidate()
        {
            if (Control != null) Control.RequestRepaint();
        }
    }

    /// <summary>An overlay's markers or routes; each item learns its overlay, and changes repaint the map.</summary>
    public class OverlayItems<T> : Collection<T> where T : class, IOverlayItem
    {
        private readonly GMapOverlay _overlay;

        internal OverlayItems(GMapOverlay overlay)
        {
            _overlay = overlay;
        }

        /// <summary>Held while the list changes, and by the map while it copies the list to paint it.</summary>
        internal readonly object SyncRoot = new object();

        internal T[] Snapshot()
        {
            lock (SyncRoot)
            {
                T[] items = new T[Count];
                CopyTo(items, 0);
                return items;
            }
        }

        protected override void InsertItem(int index, T item)
        {
            lock (SyncRoot) base.InsertItem(index, item);
            if (item != null) item.Overlay = _overlay;
            _overlay.Invalidate();
        }

        protected override void SetItem(int index, T item)
        {
            lock (SyncRoot) base.SetItem(index, item);
            if (item != null) item.Overlay = _overlay;
            _overlay.Invalidate();
        }

        protected override void RemoveItem(int index)
        {
            lock (SyncRoot) base.RemoveItem(index);
            _overlay.Invalidate();
        }

        protected override void ClearItems()
        {
            lock (SyncRoot) base.ClearItems();
            _overlay.Invalidate();
        }
    }

    /// <summary>What a marker or a route shares: the overlay it is on.</summary>
    public interface IOverlayItem
    {
        GMapOverlay Overlay { get; set; }
    }
}
