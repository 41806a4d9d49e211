// Stand-in for DevExpress XtraBars (no registry serves it): the bar items. Each item can show in several places
// (toolbars, ribbon groups, popup menus) as a WinForms ToolStripItem, its "link"; Caption, Enabled and Visibility
// reach every link, and a click on one raises the item's ItemClick.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraBars
{
    public enum BarItemVisibility { Always, Never, OnlyInCustomizing, OnlyInRuntime }
    public enum BarItemPaintStyle { Standard, Caption, CaptionInMenu, CaptionGlyph }
    public enum BarItemLinkAlignment { Default, Left, Right }
    public enum BarButtonStyle { Default, DropDown, Check }

    [Flags]
    public enum BarLinkUserDefines { None = 0, PaintStyle = 1, Width = 2 }

    public class ItemClickEventArgs : EventArgs
    {
        public ItemClickEventArgs(BarItem item) { Item = item; }
        public BarItem Item { get; }
    }

    public delegate void ItemClickEventHandler(object sender, ItemClickEventArgs e);

    public class BarShortcut
    {
        public BarShortcut(Keys key) { Key = key; }
        public Keys Key { get; }
    }

    public class BarItemImageOptions
    {
        public Image Image { get; set; }
    }

    public class BarItem : Component
    {
        string caption;
        bool enabled = true;
        BarItemVisibility visibility;
        readonly List<ToolStripItem> links = new List<ToolStripItem>();

        public string Caption { get { return caption; } set { caption = value; UpdateLinks(); } }
        public bool Enabled { get { return enabled; } set { enabled = value; UpdateLinks(); } }
        public BarItemVisibility Visibility { get { return visibility; } set { visibility = value; UpdateLinks(); } }
        public int Id { get; set; }
        public string Name { get; set; }
        /// <summary>
        /// The shortcut is only stored, so no key press raises ItemClick in this stub. In
        /// DevExpress, the BarManager runs an item when its shortcut is pressed.
        /// </summary>
        public BarShortcut ItemShortcut { get; set; }
        public BarItemImageOptions ImageOptions { get; } = new BarItemImageOptions();

        public event ItemClickEventHandler ItemClick;

        public void PerformClick() { OnClick(); }

        internal void OnClick()
        {
            ItemClick?.Invoke(this, new ItemClickEventArgs(this));
        }

        /// <summary>A new on-screen link to this item, for a toolbar or ribbon (inMenu False) or a menu.</summary>
        internal ToolStripItem CreateLink(bool inMenu)
        {
            var link = NewLink(inMenu);
            links.Add(link);
            UpdateLink(link);
            return link;
        }

        internal virtual ToolStripItem NewLink(bool inMenu)
        {
            ToolStripItem link = inMenu ? (ToolStripItem)new ToolStripMenuItem() : new ToolStripButton { TextImageRelation = TextImageRelation.ImageAboveText };
            link.Click += delegate { OnClick(); };
            return link;
        }

        void UpdateLinks()
        {
            foreach (var link in links) UpdateLink(link);
        }

        internal virtual void UpdateLink(ToolStripItem link)
        {
            link.Text = caption;
            link.Image = ImageOptions.Image;
            link.Enabled = enabled;
            // Only Never hides a link here. DevExpress also hides OnlyInCustomizing items while
            // the bars are not being customized.
            link.Available = visibility != BarItemVisibility.Never;
        }
    }

    public class BarButtonItem : BarItem
    {
        /// <summary>
        /// A Check style gives the button no pressed state here. In DevExpress, such a button
        /// toggles its Down state on each click.
        /// </summary>
        public BarButtonStyle ButtonStyle { get; set; }
        /// <summary>The PopupMenu or PopupControlContainer that a DropDown-style button opens.</summary>
        public Component DropDownControl { get; set; }
        /// <summary>When set, a click opens the drop-down instead of raising ItemClick.</summary>
        public bool ActAsDropDown { get; set; }

        internal override ToolStripItem NewLink(bool inMenu)
        {
            var popup = DropDownControl as IBarPopup;
            if (ButtonStyle != BarButtonStyle.DropDown || popup == null || inMenu) return base.NewLink(inMenu);
            if (ActAsDropDown) return new ToolStripDropDownButton { DropDown = popup.DropDown, TextImageRelation = TextImageRelation.ImageAboveText };
            var split = new ToolStripSplitButton { DropDown = popup.DropDown, TextImageRelation = TextImageRelation.ImageAboveText };
            split.ButtonClick += delegate { OnClick(); };
            return split;
        }
    }

    /// <summary>A menu of further items.</summary>
    public class BarSubItem : BarItem
    {
        public LinksInfo LinksPersistInfo { get; } = new LinksInfo();

        internal override ToolStripItem NewLink(bool inMenu)
        {
            ToolStripDropDownItem link = inMenu ? (ToolStripDropDownItem)new ToolStripMenuItem() : new ToolStripDropDownButton { TextImageRelation = TextImageRelation.ImageAboveText };
            foreach (var item in LinksPersistInfo.CreateLinks(true)) link.DropDownItems.Add(item);
            return link;
        }
    }

    /// <summary>A caption only.</summary>
    public class BarStaticItem : BarItem
    {
        internal override ToolStripItem NewLink(bool inMenu) { return new ToolStripLabel(); }
    }

    public class BarHeaderItem : BarStaticItem { }

    /// <summary>An item that holds a value, shown with its caption in an editor made from Edit.</summary>
    public class BarEditItem : BarItem
    {
        object editValue;
        readonly List<BaseEdit> editors = new List<BaseEdit>();

        public BarItemLinkAlignment Alignment { get; set; }
        public Utils.HorzAlignment CaptionAlignment { get; set; }
        public RepositoryItem Edit { get; set; }

        public object EditValue
        {
            get { return editValue; }
            set
            {
                if (Equals(editValue, value)) return;
                editValue = value;
                foreach (var editor in editors) editor.EditValue = value;
                EditValueChanged?.Invoke(this, EventArgs.Empty);
            }
        }

        public event EventHandler EditValueChanged;

        internal override ToolStripItem NewLink(bool inMenu)
        {
            var row = new Panel();
            var label = new Label { Text = Caption, AutoSize = true };
            row.Controls.Add(label);
            int width = label.PreferredWidth + 4;
            if (Edit != null)
            {
                var editor = Edit.CreateEditor();
                editor.Size = new Size(120, 22);
                editor.EditValue = editValue;
                editor.EditValueChanged += delegate { EditValue = editor.EditValue; };
                editors.Add(editor);
                row.Controls.Add(editor);
                width += editor.Width;
            }
            row.Size = new Size(width, 24);
            row.Layout += delegate
            {
                foreach (Control part in row.Controls)
                    part.Location = new Point(row.RightToLeft == RightToLeft.Yes ^ part == label ? 0 : width - part.Width, (24 - part.Height) / 2);
            };
            return new ToolStripControlHost(row) { AutoSize = false, Size = row.Size, Alignment = Alignment == BarItemLinkAlignment.Right ? ToolStripItemAlignment.Right : ToolStripItemAlignment.Left };
        }
    }

    /// <summary>How a bar or menu shows an item, as the designer writes it; the item is what counts here.</summary>
    public class LinkPersistInfo
    {
        public LinkPersistInfo(BarItem item) { Item = item; }
        public LinkPersistInfo(BarLinkUserDefines userDefines, BarItem item, BarItemPaintStyle paintStyle) : this(item) { }
        /// <summary>
        /// Of these arguments only item and visible are kept. In DevExpress, caption and width
        /// override the item's for this link and beginGroup puts a separator before it; none of
        /// this happens here.
        /// </summary>
        public LinkPersistInfo(BarLinkUserDefines userDefines, BarItem item, string caption, bool beginGroup, bool mostRecentlyUsed,
            bool visible, int width, object keyTip, BarItemPaintStyle paintStyle) : this(item) { Visible = visible; }
        public BarItem Item { get; }
        public bool Visible { get; } = true;
    }

    public class LinksInfo : IEnumerable
    {
        readonly List<LinkPersistInfo> links = new List<LinkPersistInfo>();
        public void AddRange(LinkPersistInfo[] links) { this.links.AddRange(links); }
        public IEnumerator GetEnumerator() { return links.GetEnumerator(); }

        /// <summary>New links to the items shown, for a toolbar or ribbon (inMenu False) or a menu.</summary>
        internal IEnumerable<ToolStripItem> CreateLinks(bool inMenu)
        {
            foreach (var info in links)
                if (info.Visible) yield return info.Item.CreateLink(inMenu);
        }
    }

    public class BarItems : IEnumerable
    {
        readonly List<BarItem> items = new List<BarItem>();
        public void AddRange(BarItem[] items) { this.items.AddRange(items); }
        public IEnumerator GetEnumerator() { return items.GetEnumerator(); }
    }
}
