// Stand-in for DevExpress (no registry serves it): FlyoutPanel, a panel hidden until shown beside its OwnerControl,
// over the owner's form; with CloseOnOuterClick a click elsewhere hides it.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils.Win;

namespace DevExpress.Utils
{
    public class FlyoutPanel : UserControl, ISupportInitialize, IMessageFilter
    {
        bool filtering;

        public FlyoutPanel()
        {
            Visible = false;
            BorderStyle = BorderStyle.FixedSingle;
            Options = new FlyoutPanelOptions();
            OptionsBeakPanel = new FlyoutPanelBeakOptions();
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public FlyoutPanelOptions Options { get; private set; }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public FlyoutPanelBeakOptions OptionsBeakPanel { get; private set; }

        public Control OwnerControl { get; set; }

        public new Form ParentForm { get; set; }

        public void ShowPopup() { Show(Options.AnchorType); }

        /// <summary>Shows the panel just below (beak on top) or above its owner.</summary>
        public void ShowBeakForm()
        {
            // No beak is drawn in this stub. The panel is only placed above the owner for a bottom
            // beak and below it otherwise, while DevExpress draws a beak that points at the owner.
            Show(OptionsBeakPanel.BeakLocation == BeakPanelBeakLocation.Bottom ? PopupToolWindowAnchor.Top : PopupToolWindowAnchor.Bottom);
        }

        public void HidePopup()
        {
            Visible = false;
            if (filtering) { Application.RemoveMessageFilter(this); filtering = false; }
        }

        void Show(PopupToolWindowAnchor anchor)
        {
            Control owner = OwnerControl ?? ParentForm ?? (Control)FindForm() ?? Parent;
            if (owner == null) return;
            Form form = owner as Form ?? owner.FindForm();
            Control host = (Control)form ?? owner;
            // The panel becomes a child control of the owner's form, or of the owner itself, so it
            // can't extend past that form's client area. DevExpress shows a flyout in a window of
            // its own.
            if (Parent != host) host.Controls.Add(this);
            Rectangle o = host.RectangleToClient(owner.RectangleToScreen(owner.ClientRectangle));
            Point p;
            switch (anchor)
            {
                case PopupToolWindowAnchor.Manual: p = new Point(o.Left + Left, o.Top + Top); break;
                case PopupToolWindowAnchor.Top: p = new Point(o.Left + (o.Width - Width) / 2, o.Top - Height); break;
                case PopupToolWindowAnchor.Bottom: p = new Point(o.Left + (o.Width - Width) / 2, o.Bottom); break;
                case PopupToolWindowAnchor.Left: p = new Point(o.Left, o.Top + (o.Height - Height) / 2); break;
                case PopupToolWindowAnchor.Right: p = new Point(o.Right - Width, o.Top + (o.Height - Height) / 2); break;
                case PopupToolWindowAnchor.Center: p = new Point(o.Left + (o.Width - Width) / 2, o.Top + (o.Height - Height) / 2); break;
                case PopupToolWindowAnchor.TopRight: p = new Point(o.Right - Width, o.Top); break;
                default: p = new Point(o.Left, o.Bottom); break;
            }
            if (owner == host) p.Offset(-o.Left, -o.Top);
            p.X = Math.Max(0, Math.Min(p.X, host.ClientSize.Width - Width));
            p.Y = Math.Max(0, Math.Min(p.Y, host.ClientSize.Height - Height));
            Location = p;
            Visible = true;
            BringToFront();
            if (Options.CloseOnOuterClick && !filtering) { Application.AddMessageFilter(this); filtering = true; }
        }

        bool IMessageFilter.PreFilterMessage(ref Message m)
        {
            const int WM_LBUTTONDOWN = 0x201, WM_RBUTTONDOWN = 0x204;
            if ((m.Msg == WM_LBUTTONDOWN || m.Msg == WM_RBUTTONDOWN) && Visible && !RectangleToScreen(ClientRectangle).Contains(Cursor.Position))
                HidePopup();
            return false;
        }

        protected override void Dispose(bool disposing)
        {
            if (filtering) HidePopup();
            base.Dispose(disposing);
        }

        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }

    public class FlyoutPanelOptions
    {
        public PopupToolWindowAnchor AnchorType { get; set; }
        public bool CloseOnOuterClick { get; set; }
    }

    public class FlyoutPanelBeakOptions
    {
        public BeakPanelBeakLocation BeakLocation { get; set; }
    }
}
