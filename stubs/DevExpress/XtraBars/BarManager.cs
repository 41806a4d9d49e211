// Stand-in for DevExpress XtraBars (no registry serves it): BarManager and its bars as ToolStrips in the form's
// bar dock controls, and the popups (PopupMenu, PopupControlContainer) as WinForms drop-downs.
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraBars.Docking;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraBars
{
    public enum BarDockStyle { None, Left, Top, Right, Bottom }

    public class BarOptions
    {
        public bool AllowQuickCustomization { get; set; }
        public bool DrawDragBorder { get; set; }
        public bool UseWholeRow { get; set; }
    }

    /// <summary>A toolbar: the manager shows its links in the dock control on its side of the form.</summary>
    public class Bar
    {
        public string BarName { get; set; }
        public string Text { get; set; }
        public int DockCol { get; set; }
        public int DockRow { get; set; }
        public BarDockStyle DockStyle { get; set; }
        public LinksInfo LinksPersistInfo { get; } = new LinksInfo();
        public BarOptions OptionsBar { get; } = new BarOptions();
    }

    public class Bars : IEnumerable
    {
        readonly List<Bar> bars = new List<Bar>();
        public void AddRange(Bar[] bars) { this.bars.AddRange(bars); }
        public IEnumerator GetEnumerator() { return bars.GetEnumerator(); }
    }

    /// <summary>The strip along one side of the form that holds the bars docked there.</summary>
    public class BarDockControl : Control
    {
        public BarManager Manager { get; set; }

        protected override void OnCreateControl()
        {
            base.OnCreateControl();
            Manager?.ShowBars();
        }
    }

    public class BarDockControls : IEnumerable
    {
        readonly List<BarDockControl> controls = new List<BarDockControl>();
        public void Add(BarDockControl control) { controls.Add(control); }
        public IEnumerator GetEnumerator() { return controls.GetEnumerator(); }
    }

    public class BarManagerProperties
    {
        public Size DefaultGlyphSize { get; set; }
        public Size DefaultLargeGlyphSize { get; set; }
    }

    public class BarAndDockingController : Component, ISupportInitialize
    {
        public BarAndDockingController() { }
        public BarAndDockingController(IContainer container) { container.Add(this); }
        public BarManagerProperties PropertiesBar { get; } = new BarManagerProperties();
        public DockManagerAppearances AppearancesDocking { get; } = new DockManagerAppearances();
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class DefaultBarAndDockingController : Component
    {
        public DefaultBarAndDockingController() { }
        public DefaultBarAndDockingController(IContainer container) { container.Add(this); }
        public BarAndDockingController Controller { get; } = new BarAndDockingController();
    }

    public class BarManager : Component, ISupportInitialize
    {
        bool shown;

        public BarManager() { }
        public BarManager(IContainer container) { container.Add(this); }

        public Control Form { get; set; }
        public Bars Bars { get; } = new Bars();
        public BarItems Items { get; } = new BarItems();
        public BarDockControls DockControls { get; } = new BarDockControls();
        public int MaxItemId { get; set; }
        /// <summary>
        /// This is not read, so no customization button appears. In DevExpress it adds a quick
        /// customization button to the bars.
        /// </summary>
        public bool AllowQuickCustomization { get; set; }
        /// <summary>
        /// This is not read here. In DevExpress it sets the right-to-left layout of the bars.
        /// </summary>
        public DefaultBoolean RightToLeft { get; set; }
        public RepositoryItemCollection RepositoryItems { get; } = new RepositoryItemCollection();

        public void BeginInit() { }
        public void EndInit()
        {
            if (Form == null) return;
            if (Form.IsHandleCreated) ShowBars(); else Form.HandleCreated += delegate { ShowBars(); };
        }

        /// <summary>Puts each bar, as a ToolStrip of its links, into the dock control on its side (else on the form).</summary>
        internal void ShowBars()
        {
            if (shown) return;
            shown = true;
            foreach (Bar bar in Bars)
            {
                var side = bar.DockStyle == BarDockStyle.Bottom ? DockStyle.Bottom : bar.DockStyle == BarDockStyle.Left ? DockStyle.Left
                    : bar.DockStyle == BarDockStyle.Right ? DockStyle.Right : DockStyle.Top;
                // DockRow, DockCol and OptionsBar are not read, so every bar gets a strip of its
                // own on its side. DevExpress places bars by row and column, and UseWholeRow
                // stretches a bar across its side.
                var strip = new ToolStrip { GripStyle = ToolStripGripStyle.Hidden, Dock = side == DockStyle.Left || side == DockStyle.Right ? DockStyle.Fill : side, Text = bar.Text };
                strip.Items.AddRange(bar.LinksPersistInfo.CreateLinks(false).ToArray());
                var host = DockControls.Cast<BarDockControl>().FirstOrDefault(c => c.Dock == side) ?? Form;
                host?.Controls.Add(strip);
            }
        }
    }

    /// <summary>What a drop-down button can open.</summary>
    interface IBarPopup
    {
        ToolStripDropDown DropDown { get; }
    }

    /// <summary>A menu of item links, shown as a context menu.</summary>
    public class PopupMenu : Component, ISupportInitialize, IBarPopup, IDXDropDownControl
    {
        ContextMenuStrip menu;

        public PopupMenu() { }
        public PopupMenu(IContainer container) { container.Add(this); }

        public LinksInfo LinksPersistInfo { get; } = new LinksInfo();
        public BarManager Manager { get; set; }
        public string Name { get; set; }

        public ToolStripDropDown DropDown
        {
            get
            {
                if (menu != null) return menu;
                menu = new ContextMenuStrip();
                menu.Items.AddRange(LinksPersistInfo.CreateLinks(true).ToArray());
                return menu;
            }
        }

        public void ShowPopup(Point screenPosition) { DropDown.Show(screenPosition); }
        /// <summary>Opens the menu at a point of the owner, as a DropDownButton does.</summary>
        public void Show(Control owner, Point location) { DropDown.Show(owner, location); }
        public void HidePopup() { menu?.Close(); }
        public void BeginInit() { }
        public void EndInit() { }
    }

    /// <summary>A panel of controls that a drop-down button opens as a popup.</summary>
    public class PopupControlContainer : Panel, IBarPopup
    {
        ToolStripDropDown popup;

        public BarManager Manager { get; set; }

        public ToolStripDropDown DropDown
        {
            get
            {
                if (popup != null) return popup;
                Parent?.Controls.Remove(this);
                Visible = true;
                popup = new ToolStripDropDown { Padding = System.Windows.Forms.Padding.Empty };
                popup.Items.Add(new ToolStripControlHost(this) { AutoSize = false, Size = Size, Margin = System.Windows.Forms.Padding.Empty });
                return popup;
            }
        }

        public void ShowPopup(Point screenPosition) { DropDown.Show(screenPosition); }
        public void HidePopup() { popup?.Close(); }
    }
}
