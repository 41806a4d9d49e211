// Stand-in for DevExpress XtraBars.Ribbon (no registry serves it): the ribbon as a tab strip, one tab per page,
// each page a row of captioned groups of item links; and the gallery of the skin chooser as a drop-down list.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraBars.Ribbon;

namespace DevExpress.XtraBars.Ribbon
{
    public class RibbonPageGroupItemLinkCollection : IEnumerable
    {
        readonly List<BarItem> items = new List<BarItem>();
        public void Add(BarItem item) { items.Add(item); }
        public IEnumerator GetEnumerator() { return items.GetEnumerator(); }
    }

    public class RibbonPageGroup : Component
    {
        public string Name { get; set; }
        public string Text { get; set; }
        public RibbonPageGroupItemLinkCollection ItemLinks { get; } = new RibbonPageGroupItemLinkCollection();
    }

    public class RibbonPageGroupCollection : IEnumerable
    {
        readonly List<RibbonPageGroup> groups = new List<RibbonPageGroup>();
        public void Add(RibbonPageGroup group) { groups.Add(group); }
        public void AddRange(RibbonPageGroup[] groups) { this.groups.AddRange(groups); }
        public IEnumerator GetEnumerator() { return groups.GetEnumerator(); }
    }

    public class RibbonPage : Component
    {
        public string Name { get; set; }
        public string Text { get; set; }
        public RibbonPageGroupCollection Groups { get; } = new RibbonPageGroupCollection();
    }

    public class RibbonPageCollection : IEnumerable
    {
        readonly List<RibbonPage> pages = new List<RibbonPage>();
        public int Count { get { return pages.Count; } }
        public RibbonPage this[int index] { get { return pages[index]; } }
        public void Add(RibbonPage page) { pages.Add(page); }
        public void AddRange(RibbonPage[] pages) { this.pages.AddRange(pages); }
        public int IndexOf(RibbonPage page) { return pages.IndexOf(page); }
        public IEnumerator GetEnumerator() { return pages.GetEnumerator(); }
    }

    /// <summary>The ribbon, docked at the top of its form. It builds its tabs when first shown.</summary>
    public class RibbonControl : Control, ISupportInitialize
    {
        readonly TabControl tabs = new TabControl { Dock = DockStyle.Fill };
        RibbonPage selectedPage;

        public RibbonControl()
        {
            Dock = DockStyle.Top;
            Height = 130;
            Controls.Add(tabs);
            tabs.SelectedIndexChanged += delegate { if (tabs.SelectedIndex >= 0) selectedPage = Pages[tabs.SelectedIndex]; };
        }

        public RibbonPageCollection Pages { get; } = new RibbonPageCollection();
        public BarItems Items { get; } = new BarItems();
        public BarButtonItem ExpandCollapseItem { get; } = new BarButtonItem();
        /// <summary>
        /// MaxItemId and ExpandCollapseItem are only kept here, and the ExpandCollapseItem is never
        /// placed on the tab strip, whereas DevExpress shows it as the button that minimizes the
        /// ribbon.
        /// </summary>
        public int MaxItemId { get; set; }

        public RibbonPage SelectedPage
        {
            get { return selectedPage; }
            set { selectedPage = value; if (tabs.TabCount > 0) tabs.SelectedIndex = Pages.IndexOf(value); }
        }

        /// <summary>
        /// Tabs are built only when the handle is first created, so pages, groups or items added
        /// afterwards never appear, unlike the DevExpress ribbon, which shows changes to its pages
        /// at run time.
        /// </summary>
        protected override void OnCreateControl()
        {
            base.OnCreateControl();
            if (tabs.TabCount > 0) return;
            foreach (RibbonPage page in Pages)
            {
                var row = new FlowLayoutPanel { Dock = DockStyle.Fill, WrapContents = false, AutoScroll = true, FlowDirection = RightToLeft == RightToLeft.Yes ? FlowDirection.RightToLeft : FlowDirection.LeftToRight };
                foreach (RibbonPageGroup group in page.Groups)
                {
                    var strip = new ToolStrip { GripStyle = ToolStripGripStyle.Hidden, Dock = DockStyle.Fill, ImageScalingSize = new Size(32, 32) };
                    foreach (BarItem item in group.ItemLinks) strip.Items.Add(item.CreateLink(false));
                    var box = new GroupBox { Text = group.Text, Size = strip.GetPreferredSize(Size.Empty) + new Size(8, 24) };
                    box.Controls.Add(strip);
                    row.Controls.Add(box);
                }
                var tab = new TabPage(page.Text);
                tab.Controls.Add(row);
                tabs.TabPages.Add(tab);
            }
            if (selectedPage != null) SelectedPage = selectedPage;
        }

        public void BeginInit() { }
        public void EndInit() { }
    }

    public class GalleryItem
    {
        public string Caption { get; set; }
        public string Hint { get; set; }
        public Image Image { get; set; }
        public Image HoverImage { get; set; }
    }

    public class GalleryItemCollection : IEnumerable
    {
        readonly List<GalleryItem> items = new List<GalleryItem>();
        public void Add(GalleryItem item) { items.Add(item); }
        public IEnumerator GetEnumerator() { return items.GetEnumerator(); }
    }

    public class GalleryItemGroup
    {
        public string Caption { get; set; }
        public GalleryItemCollection Items { get; } = new GalleryItemCollection();
    }

    public class GalleryItemGroupCollection : IEnumerable
    {
        readonly List<GalleryItemGroup> groups = new List<GalleryItemGroup>();
        public GalleryItemGroup this[int index] { get { return groups[index]; } }
        public int Count { get { return groups.Count; } }
        public void Add(GalleryItemGroup group) { groups.Add(group); }
        public void AddRange(GalleryItemGroup[] groups) { this.groups.AddRange(groups); }
        public IEnumerator GetEnumerator() { return groups.GetEnumerator(); }
    }

    public class BaseGallery
    {
        public GalleryItemGroupCollection Groups { get; } = new GalleryItemGroupCollection();
        /// <summary>
        /// ShowItemText, ShowGroupCaption, AllowHoverImages, ColumnCount and ImageSize are only
        /// stored. The drop-down lists every item as a plain menu entry with its caption and image,
        /// where DevExpress lays out the gallery by these settings.
        /// </summary>
        public bool ShowItemText { get; set; }
        public bool ShowGroupCaption { get; set; }
        public bool AllowHoverImages { get; set; }
        public int ColumnCount { get; set; }
        public Size ImageSize { get; set; }
    }

    /// <summary>
    /// In DevExpress this gallery shows its items inside the ribbon itself, but in this stub
    /// nothing is drawn there. Its items appear only in the drop-down of RibbonGalleryBarItem.
    /// </summary>
    public class InRibbonGallery : BaseGallery { }

    /// <summary>The gallery a ribbon gallery item drops down.</summary>
    public class StandaloneGallery : BaseGallery
    {
        public bool AllowFilter { get; set; }

        /// <summary>Takes the groups and items of another gallery.</summary>
        public void CreateFrom(BaseGallery gallery)
        {
            foreach (GalleryItemGroup group in gallery.Groups) Groups.Add(group);
        }
    }

    public class GalleryItemClickEventArgs : EventArgs
    {
        public GalleryItemClickEventArgs(GalleryItem item) { Item = item; }
        public GalleryItem Item { get; }
    }

    public class InplaceGalleryEventArgs : EventArgs
    {
        public InplaceGalleryEventArgs(StandaloneGallery popupGallery) { PopupGallery = popupGallery; }
        public StandaloneGallery PopupGallery { get; }
    }

    public delegate void GalleryItemClickEventHandler(object sender, GalleryItemClickEventArgs e);
    public delegate void InplaceGalleryEventHandler(object sender, InplaceGalleryEventArgs e);
}

namespace DevExpress.XtraBars
{
    /// <summary>A ribbon item that drops down its gallery: InitDropDownGallery prepares the list, a click on an
    /// entry raises GalleryItemClick.</summary>
    public class RibbonGalleryBarItem : BarItem
    {
        public InRibbonGallery Gallery { get; } = new InRibbonGallery();

        public event GalleryItemClickEventHandler GalleryItemClick;
        public event InplaceGalleryEventHandler InitDropDownGallery;

        internal override ToolStripItem NewLink(bool inMenu)
        {
            ToolStripDropDownItem link = inMenu ? (ToolStripDropDownItem)new ToolStripMenuItem() : new ToolStripDropDownButton { TextImageRelation = TextImageRelation.ImageAboveText };
            link.DropDownItems.Add(new ToolStripSeparator());
            link.DropDownOpening += delegate
            {
                var popup = new StandaloneGallery();
                InitDropDownGallery?.Invoke(this, new InplaceGalleryEventArgs(popup));
                if (popup.Groups.Count == 0) popup.CreateFrom(Gallery);
                link.DropDownItems.Clear();
                foreach (GalleryItemGroup group in popup.Groups)
                    foreach (GalleryItem item in group.Items)
                    {
                        var entry = item;
                        link.DropDownItems.Add(new ToolStripMenuItem(item.Caption, item.Image,
                            delegate { GalleryItemClick?.Invoke(this, new GalleryItemClickEventArgs(entry)); }) { ToolTipText = item.Hint });
                    }
            };
            return link;
        }
    }
}
