// Stand-in for DevExpress (no registry serves it): DXMenuItem and its kin (DevExpress.Utils.Menu) over
// ToolStripMenuItem; a DXSubMenuItem's Items are its drop-down items, so DropDown.Show shows the menu.
using System;
using System.Windows.Forms;

namespace DevExpress.Utils.Menu
{
    public class DXMenuItem : ToolStripMenuItem
    {
        public DXMenuItem(string caption, EventHandler click) : base(caption, null, click) { }
    }

    public class DXSubMenuItem : DXMenuItem
    {
        public DXSubMenuItem(string caption) : base(caption, null) { Items = new DXMenuItemCollection(DropDownItems); }

        public DXMenuItemCollection Items { get; private set; }
    }

    public class DXMenuItemCollection
    {
        readonly ToolStripItemCollection items;

        internal DXMenuItemCollection(ToolStripItemCollection items) { this.items = items; }

        public int Add(DXMenuItem item) { return items.Add(item); }
    }
}
