// Stand-in for DevExpress (no registry serves it): ImageCollection, a list of images with key names.
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;

namespace DevExpress.Utils
{
    public class ImageCollection : Component, ISupportInitialize
    {
        public ImageCollection() { Images = new ImageCollectionImages(); }
        public ImageCollection(IContainer container) : this() { container?.Add(this); }

        public ImageCollectionImages Images { get; private set; }

        /// <summary>The designer's serialized images; their content is not read by the stand-in.</summary>
        public ImageCollectionStreamer ImageStream { get; set; }

        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }

    public class ImageCollectionImages : List<Image>
    {
        /// <summary>Names an image for the designer; the stand-in finds images by index only.</summary>
        public void SetKeyName(int index, string name) { }
    }

    public class ImageCollectionStreamer
    {
    }
}
