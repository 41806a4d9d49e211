// Stand-in for DevExpress XtraLayout (no registry serves it): LayoutControl as a scrolling panel. The designer
// places every hosted control itself, so nothing is re-flowed; the panel draws the items' captions, the groups'
// frames and the tabbed groups' headers where the designer put them, right-to-left aware.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors.ButtonPanel;

namespace DevExpress.XtraLayout
{
    public class OptionsView
    {
        public bool RightToLeftMirroringApplied { get; set; }
        public bool AllowHotTrack { get; set; }
    }

    public class OptionsFocus
    {
        public MoveFocusDirection MoveFocusDirection { get; set; }
        public bool MoveFocusRightToLeft { get; set; }
    }

    public class OptionsCustomizationForm
    {
        public Rectangle? DesignTimeCustomizationFormPositionAndSize { get; set; }
    }

    public class LayoutAppearanceCollection
    {
        public AppearanceObject Control { get; } = new AppearanceObject();
    }

    public class ReadOnlyItemCollection : IEnumerable
    {
        readonly List<BaseLayoutItem> items;
        internal ReadOnlyItemCollection(List<BaseLayoutItem> items) { this.items = items; }
        public int Count { get { return items.Count; } }
        public BaseLayoutItem this[int index] { get { return items[index]; } }
        public IEnumerator GetEnumerator() { return items.GetEnumerator(); }
    }

    public class LayoutControl : Panel, ISupportInitialize
    {
        const int HeaderHeight = 22;
        LayoutControlGroup root;
        Font boldFont;
        readonly List<KeyValuePair<Rectangle, Action>> clickables = new List<KeyValuePair<Rectangle, Action>>();
        readonly HashSet<BaseButtonProperties> watched = new HashSet<BaseButtonProperties>();

        public LayoutControl()
        {
            AutoScroll = true;
            DoubleBuffered = true;
            ResizeRedraw = true;
        }

        public LayoutControlGroup Root
        {
            get { return root; }
            set
            {
                if (root != null) root.owner = null;
                root = value;
                if (root != null) root.owner = this;
                Invalidate();
            }
        }

        /// <summary>
        /// Only stored here, and nothing opens a customization menu or form; in DevExpress a true
        /// value lets the user rearrange the layout at run time through its customization form.
        /// </summary>
        public bool AllowCustomization { get; set; }
        public LayoutAppearanceCollection Appearance { get; } = new LayoutAppearanceCollection();
        /// <summary>
        /// Nothing here reads these view options; DevExpress uses AllowHotTrack to highlight the
        /// item under the mouse pointer.
        /// </summary>
        public OptionsView OptionsView { get; } = new OptionsView();
        /// <summary>
        /// Nothing here reads these focus options; in DevExpress they set the order in which focus
        /// moves between the layout's items.
        /// </summary>
        public OptionsFocus OptionsFocus { get; } = new OptionsFocus();
        public OptionsCustomizationForm OptionsCustomizationForm { get; } = new OptionsCustomizationForm();

        /// <summary>Every item of the layout, the root first.</summary>
        public ReadOnlyItemCollection Items
        {
            get { return new ReadOnlyItemCollection(root == null ? new List<BaseLayoutItem>() : root.Descendants().ToList()); }
        }

        public void BeginInit() { }

        /// <summary>Shows the controls of the shown items, as the layout decides its controls' visibility.</summary>
        public void EndInit() { Apply(true); }

        protected override void OnCreateControl()
        {
            base.OnCreateControl();
            Apply(false);
        }

        /// <summary>Hides and disables the controls of the items the designer hid or disabled; with show, shows the others
        /// and keeps each in its row, as items, not anchors, place a layout's controls.</summary>
        void Apply(bool show)
        {
            if (root == null) return;
            foreach (var item in root.Descendants().OfType<LayoutControlItem>().Where(i => i.Control != null))
            {
                if (show || !item.Shown) item.Control.Visible = item.Shown;
                if (show && (item.Control.Anchor & (AnchorStyles.Top | AnchorStyles.Bottom)) == AnchorStyles.Bottom) item.Control.Anchor ^= AnchorStyles.Bottom | AnchorStyles.Top;
                if (!item.EffectiveEnabled) item.Control.Enabled = false;
            }
            Invalidate();
        }

        bool RightToLeftShown { get { return RightToLeft == RightToLeft.Yes; } }

        /// <summary>Where a group's items are measured from, in client coordinates. Taken from the hosted
        /// controls the designer placed (the nearest to the group's corner), else from the group's own place.</summary>
        Point Origin(BaseLayoutItem group)
        {
            var placed = group.Children.OfType<LayoutControlItem>().Where(i => i.Control != null && i.Control.Parent == this).ToList();
            if (placed.Count > 0)
            {
                Func<LayoutControlItem, int> padLeft = i => i.PaddingSet.HasValue ? i.Padding.Left : 2;
                Func<LayoutControlItem, int> padTop = i => i.PaddingSet.HasValue ? i.Padding.Top : 2;
                return new Point(placed.Min(i => i.Control.Left - i.Location.X - padLeft(i)),
                                 placed.Min(i => i.Control.Top - i.Location.Y - padTop(i)));
            }
            if (group.Parent == null)
            {
                var pad = group.PaddingSet ?? new Utils.Padding(10, 10, 10, 10);
                return new Point(AutoScrollPosition.X + pad.Left, AutoScrollPosition.Y + pad.Top);
            }
            var place = Bounds(group).Location;
            if (group is TabbedGroup) return new Point(place.X + 4, place.Y + HeaderHeight + 4);
            var layoutGroup = (LayoutGroup)group;
            if (!layoutGroup.GroupBordersVisible || group.Parent is TabbedGroup)
                return new Point(place.X + group.Padding.Left, place.Y + group.Padding.Top);
            return new Point(place.X + 4, place.Y + (group.TextVisible ? HeaderHeight : 4));
        }

        Rectangle Bounds(BaseLayoutItem item)
        {
            var origin = Origin(item.Parent);
            return new Rectangle(origin.X + item.Location.X, origin.Y + item.Location.Y, item.Size.Width, item.Size.Height);
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            clickables.Clear();
            if (root != null) Paint(e.Graphics, root);
        }

        void Paint(Graphics g, BaseLayoutItem item)
        {
            if (!item.Shown) return;
            if (item.Parent != null) PaintItem(g, item, Bounds(item));
            foreach (var child in item.Children) Paint(g, child);
        }

        /// <summary>The nearest caption appearance, up the item's groups, that sets a value.</summary>
        static T Caption<T>(BaseLayoutItem item, Func<AppearanceObject, bool> sets, Func<AppearanceObject, T> value, T otherwise)
        {
            for (var each = item; each != null; each = each.Parent)
                if (sets(each.AppearanceItemCaption)) return value(each.AppearanceItemCaption);
            return otherwise;
        }

        void PaintItem(Graphics g, BaseLayoutItem item, Rectangle r)
        {
            var align = Caption(item, a => a.TextOptions.HAlignment != HorzAlignment.Default, a => a.TextOptions.HAlignment, HorzAlignment.Near);
            var flags = TextFormatFlags.VerticalCenter | TextFormatFlags.EndEllipsis | (RightToLeftShown ? TextFormatFlags.RightToLeft : 0)
                | (align == HorzAlignment.Center ? TextFormatFlags.HorizontalCenter : (align == HorzAlignment.Far) == RightToLeftShown ? TextFormatFlags.Left : TextFormatFlags.Right);
            var font = Caption(item, a => a.Font != null, a => a.Font, Font);
            var color = item.EffectiveEnabled ? Caption(item, a => !a.ForeColor.IsEmpty, a => a.ForeColor, ForeColor) : SystemColors.GrayText;
            var control = (item as LayoutControlItem)?.Control;
            if (control != null)
            {
                if (!item.TextVisible || item.Text == "" || item.TextSize.Width == 0) return;
                var c = control.Bounds;
                int left = c.Left - r.Left, right = r.Right - c.Right, top = c.Top - r.Top;
                int gap = ((LayoutControlItem)item).TextToControlDistance;
                Rectangle caption;
                // The caption goes on whichever side of the control the designer left room on,
                // because TextLocation is never read here; DevExpress places the caption by the
                // item's TextLocation instead.
                if (top >= item.TextSize.Height && top > Math.Max(left, right))
                    caption = new Rectangle(c.Left, r.Top, c.Width, top);
                else if (right >= left)
                    caption = new Rectangle(c.Right + gap, c.Top, right - gap, c.Height);
                else
                    caption = new Rectangle(r.Left, c.Top, left - gap, c.Height);
                TextRenderer.DrawText(g, item.Text, font, caption, color, flags);
            }
            else if (item is SimpleLabelItem)
                TextRenderer.DrawText(g, item.Text, font, r, color, flags);
            else if (item is SimpleSeparator)
                g.DrawLine(SystemPens.ControlDark, r.Left, r.Top + r.Height / 2, r.Right, r.Top + r.Height / 2);
            else if (item is TabbedGroup)
                PaintTabs(g, (TabbedGroup)item, r);
            else if (item is LayoutGroup && ((LayoutGroup)item).GroupBordersVisible && !(item.Parent is TabbedGroup))
            {
                var group = (LayoutGroup)item;
                var header = new Rectangle(r.Left + 6, r.Top, r.Width - 12, HeaderHeight);
                g.DrawRectangle(SystemPens.ControlDark, r.Left, r.Top, r.Width - 1, r.Height - 1);
                if (item.TextVisible)
                    TextRenderer.DrawText(g, item.Text, group.AppearanceGroup.Font ?? boldFont ?? (boldFont = new Font(Font, FontStyle.Bold)), header, color,
                        TextFormatFlags.VerticalCenter | (RightToLeftShown ? TextFormatFlags.Right | TextFormatFlags.RightToLeft : 0));
                PaintHeaderButtons(g, group.CustomHeaderButtons, header, group.OnCustomButtonClick);
            }
        }

        /// <summary>Draws header buttons from the header's far end; a click on an enabled one hands it to click.</summary>
        void PaintHeaderButtons(Graphics g, BaseButtonCollection buttons, Rectangle header, Action<IBaseButton> click)
        {
            int x = RightToLeftShown ? header.Left : header.Right;
            foreach (IBaseButton button in buttons)
            {
                var properties = button.Properties;
                if (watched.Add(properties)) properties.Changed += delegate { Invalidate(); };
                int width = TextRenderer.MeasureText(properties.Caption ?? "", Font).Width + 12;
                var r = new Rectangle(RightToLeftShown ? x : x - width, header.Top + 2, width, header.Height - 4);
                x += RightToLeftShown ? width + 2 : -width - 2;
                ControlPaint.DrawButton(g, r, properties.Enabled ? ButtonState.Normal : ButtonState.Inactive);
                TextRenderer.DrawText(g, properties.Caption, Font, r, properties.Enabled ? ForeColor : SystemColors.GrayText,
                    TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter);
                if (properties.Enabled) clickables.Add(new KeyValuePair<Rectangle, Action>(r, () => click(button)));
            }
        }

        /// <summary>Draws a tab per shown page along the group's top; a click on one selects its page.</summary>
        void PaintTabs(Graphics g, TabbedGroup tabbed, Rectangle r)
        {
            g.DrawRectangle(SystemPens.ControlDark, r.Left, r.Top + HeaderHeight, r.Width - 1, r.Height - HeaderHeight - 1);
            int x = RightToLeftShown ? r.Right : r.Left;
            foreach (LayoutGroup page in tabbed.TabPages)
            {
                if (page.Visibility != XtraLayout.Utils.LayoutVisibility.Always) continue;
                int width = TextRenderer.MeasureText(page.Text, Font).Width + 16;
                var tab = new Rectangle(RightToLeftShown ? x - width : x, r.Top, width, HeaderHeight);
                x += RightToLeftShown ? -width : width;
                bool selected = page == tabbed.SelectedTabPage;
                using (var fill = new SolidBrush(selected ? SystemColors.Window : SystemColors.Control)) g.FillRectangle(fill, tab);
                g.DrawRectangle(SystemPens.ControlDark, tab.Left, tab.Top, tab.Width - 1, tab.Height - 1);
                TextRenderer.DrawText(g, page.Text, Font, tab, ForeColor, TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter);
                var chosen = page;
                clickables.Add(new KeyValuePair<Rectangle, Action>(tab, () => tabbed.SelectedTabPage = chosen));
            }
            var rest = RightToLeftShown ? new Rectangle(r.Left, r.Top, x - r.Left, HeaderHeight) : new Rectangle(x, r.Top, r.Right - x, HeaderHeight);
            PaintHeaderButtons(g, tabbed.CustomHeaderButtons, rest, tabbed.OnCustomHeaderButtonClick);
        }

        protected override void OnMouseClick(MouseEventArgs e)
        {
            base.OnMouseClick(e);
            foreach (var clickable in clickables.ToList())
                if (clickable.Key.Contains(e.Location)) { clickable.Value(); break; }
        }

        protected override void OnScroll(ScrollEventArgs se)
        {
            base.OnScroll(se);
            Invalidate();
        }
    }
}
