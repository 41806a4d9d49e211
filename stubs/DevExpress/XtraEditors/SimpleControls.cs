// Stand-in for DevExpress (no registry serves it): labels, buttons, panels and the list box of
// DevExpress.XtraEditors over their WinForms counterparts; each applies its Appearance.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.LookAndFeel;
using DevExpress.Utils;

namespace DevExpress.XtraEditors
{
    /// <summary>A drop-down a DropDownButton opens at a point of its own.</summary>
    public interface IDXDropDownControl
    {
        void Show(Control owner, Point location);
    }

    public class LabelControl : Label
    {
        LabelAutoSizeMode autoSizeMode;

        public LabelControl()
        {
            AutoSize = true;
            Appearance = new AppearanceObject();
            Appearance.Changed += (s, e) => ApplyAppearance();
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public AppearanceObject Appearance { get; private set; }

        /// <summary>
        /// StyleController is only stored in this stub and restyles nothing, whereas in DevExpress
        /// a style controller supplies the control's appearance and look and feel.
        /// </summary>
        public object StyleController { get; set; }

        /// <summary>Horizontal (the default) sizes to the text; Vertical keeps the width and wraps; None keeps the size.</summary>
        public new LabelAutoSizeMode AutoSizeMode
        {
            get { return autoSizeMode; }
            set { autoSizeMode = value; AutoSize = value == LabelAutoSizeMode.Default || value == LabelAutoSizeMode.Horizontal; FitHeight(); }
        }

        void ApplyAppearance()
        {
            Appearance.ApplyTo(this);
            TextAlign = Appearance.ContentAlign(TextAlign);
        }

        void FitHeight()
        {
            if (autoSizeMode == LabelAutoSizeMode.Vertical)
                Height = TextRenderer.MeasureText(Text, Font, new Size(Width, 0), TextFormatFlags.WordBreak).Height + Padding.Vertical;
        }

        protected override void OnTextChanged(EventArgs e) { base.OnTextChanged(e); FitHeight(); }
        protected override void OnFontChanged(EventArgs e) { base.OnFontChanged(e); FitHeight(); }
    }

    public class HyperlinkLabelControl : LabelControl
    {
        public HyperlinkLabelControl()
        {
            ForeColor = Color.Blue;
            Cursor = Cursors.Hand;
        }

        public event HyperlinkClickEventHandler HyperlinkClick;

        protected override void OnClick(EventArgs e)
        {
            base.OnClick(e);
            HyperlinkClick?.Invoke(this, new HyperlinkClickEventArgs(Text));
        }
    }

    public class SimpleButton : Button
    {
        ImageLocation imageLocation;
        string toolTip;

        public SimpleButton()
        {
            Appearance = new AppearanceObject();
            Appearance.Changed += (s, e) => Appearance.ApplyTo(this);
            LookAndFeel = new UserLookAndFeel();
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public AppearanceObject Appearance { get; private set; }

        public UserLookAndFeel LookAndFeel { get; private set; }
        /// <summary>
        /// Only stored, as on LabelControl; no appearance reaches the button from it in this stub,
        /// unlike DevExpress.
        /// </summary>
        public object StyleController { get; set; }

        public string ToolTip
        {
            get { return toolTip; }
            set { toolTip = value; ToolTips.Set(this, value); }
        }

        /// <summary>Where the image stands against the text.</summary>
        public ImageLocation ImageLocation
        {
            get { return imageLocation; }
            set
            {
                imageLocation = value;
                switch (value)
                {
                    case ImageLocation.MiddleLeft: TextImageRelation = TextImageRelation.ImageBeforeText; break;
                    case ImageLocation.MiddleRight: TextImageRelation = TextImageRelation.TextBeforeImage; break;
                    case ImageLocation.TopCenter: TextImageRelation = TextImageRelation.ImageAboveText; break;
                    default: TextImageRelation = TextImageRelation.Overlay; break;
                }
            }
        }

        /// <summary>Raises Click when the button is enabled, shown or not.</summary>
        public new void PerformClick() { if (Enabled) OnClick(EventArgs.Empty); }
    }

    /// <summary>A button whose arrow part opens DropDownControl; the rest raises Click.</summary>
    public class DropDownButton : SimpleButton
    {
        const int ArrowWidth = 16;

        public object DropDownControl { get; set; }
        public object MenuManager { get; set; }
        public DropDownArrowStyle DropDownArrowStyle { get; set; }

        bool ShowsArrow { get { return DropDownControl != null && DropDownArrowStyle != DropDownArrowStyle.Hide; } }

        Rectangle ArrowBounds
        {
            get { return RightToLeft == RightToLeft.Yes ? new Rectangle(0, 0, ArrowWidth, Height) : new Rectangle(Width - ArrowWidth, 0, ArrowWidth, Height); }
        }

        protected override void OnMouseUp(MouseEventArgs mevent)
        {
            if (ShowsArrow && ArrowBounds.Contains(mevent.Location)) ShowDropDown();
            else base.OnMouseUp(mevent);
        }

        void ShowDropDown()
        {
            var location = new Point(0, Height);
            var dropDown = DropDownControl as IDXDropDownControl;
            var menu = DropDownControl as ContextMenuStrip;
            if (dropDown != null) dropDown.Show(this, location);
            else if (menu != null) menu.Show(this, location);
        }

        protected override void OnPaint(PaintEventArgs pevent)
        {
            base.OnPaint(pevent);
            if (ShowsArrow) TextRenderer.DrawText(pevent.Graphics, "\u25BC", Font, ArrowBounds, ForeColor, TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter);
        }
    }

    public class PanelControl : Panel, ISupportInitialize
    {
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }

    /// <summary>A panel with its Text as a caption across the top.</summary>
    public class GroupControl : PanelControl
    {
        public GroupControl()
        {
            AppearanceCaption = new AppearanceObject();
            AppearanceCaption.Changed += (s, e) => Invalidate();
            ResizeRedraw = true;
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public AppearanceObject AppearanceCaption { get; private set; }

        protected override void OnTextChanged(EventArgs e) { base.OnTextChanged(e); Invalidate(); }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            Font font = AppearanceCaption.Font ?? Font;
            int height = font.Height + 6;
            ControlPaint.DrawBorder(e.Graphics, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid);
            e.Graphics.FillRectangle(SystemBrushes.ControlLight, 1, 1, Width - 2, height);
            TextFormatFlags flags = TextFormatFlags.VerticalCenter | (RightToLeft == RightToLeft.Yes ? TextFormatFlags.Right | TextFormatFlags.RightToLeft : TextFormatFlags.Left);
            Color color = AppearanceCaption.ForeColor.IsEmpty ? ForeColor : AppearanceCaption.ForeColor;
            TextRenderer.DrawText(e.Graphics, Text, font, new Rectangle(4, 1, Width - 8, height), color, flags);
        }
    }

    public class SplitGroupPanel : Panel
    {
    }

    /// <summary>Two panels side by side with a splitter between them; SplitterPosition is the first panel's width.</summary>
    public class SplitContainerControl : SplitContainer, ISupportInitialize
    {
        int splitterPosition = -1;

        public SplitContainerControl()
        {
            Panel1 = new SplitGroupPanel { Dock = DockStyle.Fill };
            Panel2 = new SplitGroupPanel { Dock = DockStyle.Fill };
            base.Panel1.Controls.Add(Panel1);
            base.Panel2.Controls.Add(Panel2);
        }

        public new SplitGroupPanel Panel1 { get; private set; }
        public new SplitGroupPanel Panel2 { get; private set; }

        public int SplitterPosition
        {
            get { return SplitterDistance; }
            set { splitterPosition = value; PlaceSplitter(); }
        }

        void PlaceSplitter()
        {
            int max = Width - Panel2MinSize - SplitterWidth;
            if (splitterPosition >= 0 && max >= Panel1MinSize) SplitterDistance = Math.Max(Panel1MinSize, Math.Min(max, splitterPosition));
        }

        protected override void OnSizeChanged(EventArgs e)
        {
            base.OnSizeChanged(e);
            PlaceSplitter();
        }

        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }

    public class ListBoxControl : ListBox, ISupportInitialize
    {
        /// <summary>
        /// Only stored here as well; the list box takes no style from it, unlike DevExpress.
        /// </summary>
        public object StyleController { get; set; }

        public int ItemCount { get { return Items.Count; } }

        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }
}
