// Stand-in for DevExpress (no registry serves it): DXMenuItem and its kin (DevExpress.Utils.Menu): a caption and
// its click handler, for whoever shows the menu.
using System;
using System.Collections.Generic;

namespace DevExpress.Utils.Menu
{
    public class DXMenuItem
    {
        public DXMenuItem(string caption, EventHandler click)
        {
            Caption = caption;
            Click = click;
        }

        public string Caption { get; set; }
        public EventHandler Click { get; private set; }
    }

    public class DXSubMenuItem : DXMenuItem
    {
        public DXSubMenuItem(string caption) : base(caption, null) { Items = new DXMenuItemCollection(); }

        public DXMenuItemCollection Items { get; private set; }
    }

    public class DXMenuItemCollection : List<DXMenuItem>
    {
        public new int Add(DXMenuItem item)
        {
            base.Add(item);
            return Count - 1;
        }
    }
}
