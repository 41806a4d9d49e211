// Stand-in for DevExpress XtraBars.Docking (no registry serves it): dock panels as panels docked to a side of the
// form that host their controls under a caption. An auto-hidden panel waits in an AutoHideContainer, a strip on
// its side that shows a tab per panel; a click on the tab (or the panel's Show) slides the panel out over the form.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraBars.Docking
{
    public enum DockingStyle { Float, Top, Bottom, Left, Right, Fill }
    public enum DockVisibility { Visible, Hidden, AutoHide }
    public enum VerticalTextOrientation { Default, BottomToTop, TopToBottom, FarToNear, FollowDock, Horizontal, HorizontalRotated, HorizontalText, LeftToRight, UseLayoutRightToLeftSetting, VerticalRotated90 }

    public class DockPanelOptions
    {
        public bool AllowDockAsTabbedDocument { get; set; }
        public bool AllowDockBottom { get; set; }
        public bool AllowDockFill { get; set; }
        public bool AllowDockLeft { get; set; }
        public bool AllowDockTop { get; set; }
        public bool AllowFloating { get; set; }
        public bool FloatOnDblClick { get; set; }
        public bool ShowAutoHideButton { get; set; }
        public bool ShowCloseButton { get; set; }
        public bool ShowMaximizeButton { get; set; }
    }

    public class DockingOptions
    {
        public VerticalTextOrientation AutoHidePanelVerticalTextOrientation { get; set; }
    }

    public class DockManagerAppearances
    {
        public AppearanceObject PanelCaption { get; } = new AppearanceObject();
        public AppearanceObject PanelCaptionActive { get; } = new AppearanceObject();
    }

    public class AutoHideContainerCollection : IEnumerable
    {
        readonly List<AutoHideContainer> containers = new List<AutoHideContainer>();
        public void AddRange(AutoHideContainer[] containers) { this.containers.AddRange(containers); }
        public IEnumerator GetEnumerator() { return containers.GetEnumerator(); }
    }

    public class TopZIndexControlCollection : IEnumerable
    {
        readonly List<string> names = new List<string>();
        public void AddRange(string[] names) { this.names.AddRange(names); }
        public IEnumerator GetEnumerator() { return names.GetEnumerator(); }
    }

    public class DockManager : Component, ISupportInitialize
    {
        public DockManager() { }
        public DockManager(IContainer container) { container.Add(this); }

        public Control Form { get; set; }
        public AutoHideContainerCollection AutoHideContainers { get; } = new AutoHideContainerCollection();
        public TopZIndexControlCollection TopZIndexControls { get; } = new TopZIndexControlCollection();
        public DockingOptions DockingOptions { get; } = new DockingOptions();
        public BarAndDockingController Controller { get; set; }
        public bool AllowGlyphSkinning { get; set; }
        public void BeginInit() { }
        public void EndInit() { }
    }

    /// <summary>The area of a dock panel that holds its controls.</summary>
    public class ControlContainer : Panel
    {
        public ControlContainer() { Dock = DockStyle.Fill; }
    }

    /// <summary>A strip on one side of the form holding auto-hidden panels, drawn as one tab per panel.</summary>
    public class AutoHideContainer : Panel
    {
        readonly List<KeyValuePair<Rectangle, DockPanel>> tabs = new List<KeyValuePair<Rectangle, DockPanel>>();
        /// <summary>The panels auto-hidden here, also while one is slid out.</summary>
        internal readonly List<DockPanel> Panels = new List<DockPanel>();

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            tabs.Clear();
            bool vertical = Dock == DockStyle.Left || Dock == DockStyle.Right;
            int at = 0;
            foreach (var panel in Panels)
            {
                int length = TextRenderer.MeasureText(panel.Text, Font).Width + 20;
                var tab = vertical ? new Rectangle(0, at, Width - 1, length) : new Rectangle(at, 0, length, Height - 1);
                at += length + 2;
                e.Graphics.DrawRectangle(SystemPens.ControlDark, tab);
                var state = e.Graphics.Save();
                e.Graphics.TranslateTransform(tab.Left, tab.Top);
                if (vertical) { e.Graphics.TranslateTransform(tab.Width, 0); e.Graphics.RotateTransform(90); }
                TextRenderer.DrawText(e.Graphics, panel.Text, Font, new Rectangle(0, 0, length, vertical ? tab.Width : tab.Height), ForeColor,
                    TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter);
                e.Graphics.Restore(state);
                tabs.Add(new KeyValuePair<Rectangle, DockPanel>(tab, panel));
            }
        }

        protected override void OnMouseClick(MouseEventArgs e)
        {
            base.OnMouseClick(e);
            var hit = tabs.FirstOrDefault(t => t.Key.Contains(e.Location));
            if (hit.Value == null) return;
            // Only a click slides a panel out here. In DevExpress, resting the mouse on the tab
            // does so as well.
            if (hit.Value.Parent == this) hit.Value.SlideOut(); else hit.Value.SlideIn();
        }
    }

    /// <summary>A captioned panel docked to a side of its form, shown, hidden or auto-hidden by Visibility.</summary>
    public class DockPanel : Panel
    {
        const int HeaderHeight = 22;
        DockingStyle dock;
        DockVisibility visibility;
        AutoHideContainer slidFrom;
        bool moving;

        public DockPanel() { Padding = new System.Windows.Forms.Padding(2, HeaderHeight, 2, 2); }

        public new DockingStyle Dock
        {
            get { return dock; }
            set { dock = value; ApplyVisibility(); }
        }

        public DockVisibility Visibility
        {
            get { return visibility; }
            set { visibility = value; ApplyVisibility(); }
        }

        public Guid ID { get; set; }
        /// <summary>
        /// The image is not drawn here. DevExpress shows it in the panel's caption and tab.
        /// </summary>
        public Image Image { get; set; }
        public DockPanelOptions Options { get; } = new DockPanelOptions();
        public Size OriginalSize { get; set; }
        public DockingStyle SavedDock { get; set; }
        public int SavedIndex { get; set; }
        public string TabText { get; set; }
        public string Header { get; set; }
        public string Hint { get; set; }
        public DefaultBoolean AllowGlyphSkinning { get; set; }
        public AppearanceObject Appearance { get; } = new AppearanceObject();

        DockStyle Side
        {
            get { return dock == DockingStyle.Left ? DockStyle.Left : dock == DockingStyle.Top ? DockStyle.Top : dock == DockingStyle.Bottom ? DockStyle.Bottom : DockStyle.Right; }
        }

        /// <summary>Shows the panel: an auto-hidden one slides out, any other becomes visible.</summary>
        public new void Show()
        {
            if (visibility != DockVisibility.AutoHide) Visibility = DockVisibility.Visible;
            else if (Parent is AutoHideContainer) SlideOut();
        }

        void Move(Control parent, int index)
        {
            moving = true;
            parent.Controls.Add(this);
            if (index >= 0) parent.Controls.SetChildIndex(this, index);
            moving = false;
        }

        protected override void OnParentChanged(EventArgs e)
        {
            base.OnParentChanged(e);
            if (!moving && visibility == DockVisibility.AutoHide) ApplyVisibility();
        }

        /// <summary>Docks the panel on its form, hides it, or moves it into the auto-hide strip on its side.</summary>
        void ApplyVisibility()
        {
            if (slidFrom != null) SlideIn();
            var container = Parent as AutoHideContainer;
            if (visibility == DockVisibility.AutoHide)
            {
                if (container == null && Parent != null)
                {
                    var form = Parent;
                    container = form.Controls.OfType<AutoHideContainer>().FirstOrDefault(c => c.Dock == Side);
                    if (container == null)
                    {
                        container = new AutoHideContainer { Dock = Side, Size = new Size(24, 24) };
                        form.Controls.Add(container);
                        form.Controls.SetChildIndex(container, form.Controls.GetChildIndex(this));
                    }
                    Move(container, -1);
                }
                base.Dock = DockStyle.None;
                Visible = false;
                if (container != null && !container.Panels.Contains(this)) { container.Panels.Add(this); container.Invalidate(); }
                return;
            }
            if (container != null && container.Parent != null)
            {
                container.Panels.Remove(this);
                container.Invalidate();
                Move(container.Parent, container.Parent.Controls.GetChildIndex(container));
            }
            // Float only undocks the panel inside its form here. DevExpress moves a floating panel
            // into a separate window.
            base.Dock = dock == DockingStyle.Fill ? DockStyle.Fill : dock == DockingStyle.Float ? DockStyle.None : Side;
            Visible = visibility == DockVisibility.Visible;
        }

        /// <summary>Shows an auto-hidden panel over the form beside its strip until it loses focus.</summary>
        internal void SlideOut()
        {
            var container = Parent as AutoHideContainer;
            if (container == null || container.Parent == null) return;
            Move(container.Parent, 0);
            int width = OriginalSize.Width > 0 ? OriginalSize.Width : Width, height = OriginalSize.Height > 0 ? OriginalSize.Height : Height;
            var c = container.Bounds;
            Bounds = Side == DockStyle.Right ? new Rectangle(c.Left - width, c.Top, width, c.Height)
                : Side == DockStyle.Left ? new Rectangle(c.Right, c.Top, width, c.Height)
                : Side == DockStyle.Top ? new Rectangle(c.Left, c.Bottom, c.Width, height)
                : new Rectangle(c.Left, c.Top - height, c.Width, height);
            slidFrom = container;
            Visible = true;
            BringToFront();
            Focus();
        }

        internal void SlideIn()
        {
            if (slidFrom == null) return;
            var container = slidFrom;
            slidFrom = null;
            Visible = false;
            Move(container, -1);
        }

        protected override void OnLeave(EventArgs e)
        {
            base.OnLeave(e);
            SlideIn();
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            // The caption shows only Text. DevExpress also draws the close, auto-hide and maximize
            // buttons that Options allow, so none of these can be used here.
            e.Graphics.FillRectangle(SystemBrushes.ActiveCaption, 0, 0, Width, HeaderHeight);
            TextRenderer.DrawText(e.Graphics, Text, Font, new Rectangle(4, 0, Width - 8, HeaderHeight), SystemColors.ActiveCaptionText,
                TextFormatFlags.VerticalCenter | (RightToLeft == RightToLeft.Yes ? TextFormatFlags.Right | TextFormatFlags.RightToLeft : 0));
        }
    }
}
