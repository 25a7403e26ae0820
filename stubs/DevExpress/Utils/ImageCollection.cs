// Stands in for DevExpress (DevExpress.Utils): ImageCollection, its image list and the stored image stream.
// Written from the program's calls.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;

namespace DevExpress.Utils.Drawing
{
    public enum ImageLayoutMode { Default, Stretch }
}

namespace DevExpress.Utils
{
    /// <summary>A list of images, each of which may carry a key name.</summary>
    public partial class Images : Collection<Image>
    {
        private readonly Dictionary<int, string> keys = new Dictionary<int, string>();

        internal event EventHandler Changed;

        public void SetKeyName(int index, string name) { keys[index] = name; }

        protected override void InsertItem(int index, Image item) { base.InsertItem(index, item); OnChanged(); }
        protected override void SetItem(int index, Image item) { base.SetItem(index, item); OnChanged(); }
        protected override void RemoveItem(int index) { base.RemoveItem(index); OnChanged(); }
        protected override void ClearItems() { base.ClearItems(); keys.Clear(); OnChanged(); }

        private void OnChanged()
        {
            var h = Changed;
            if (h != null) h(this, EventArgs.Empty);
        }
    }

    /// <summary>The images of an ImageCollection as a designer stores them in resources.</summary>
    [Serializable]
    public partial class ImageCollectionStreamer
    {
        private readonly List<Image> images = new List<Image>();

        internal List<Image> StoredImages { get { return images; } }
    }

    public partial class ImageCollection : Component, ISupportInitialize
    {
        private readonly Images images = new Images();

        public ImageCollection() { }

        public ImageCollection(IContainer container) { if (container != null) container.Add(this); }

        public Images Images { get { return images; } }

        /// <summary>Setting a stored stream loads its images.</summary>
        public ImageCollectionStreamer ImageStream
        {
            get
            {
                var s = new ImageCollectionStreamer();
                s.StoredImages.AddRange(images);
                return s;
            }
            set
            {
                images.Clear();
                if (value != null) foreach (var i in value.StoredImages) images.Add(i);
            }
        }

        public void BeginInit() { }
        public void EndInit() { }
    }
}
