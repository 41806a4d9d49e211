// Stand-in for DevExpress (no registry serves it): the drop-down window the stand-in's popup editors open
// (DevExpress.Utils.Win), and the IPopupControl that gives it to the program.
using System;
using System.Drawing;
using System.Windows.Forms;

namespace DevExpress.Utils.Win
{
    public interface IPopupControl
    {
        Form PopupWindow { get; }
    }

    /// <summary>A borderless window shown below its owner; it hides on Escape or when another window is activated.</summary>
    internal class PopupForm : Form
    {
        public PopupForm()
        {
            FormBorderStyle = FormBorderStyle.None;
            ShowInTaskbar = false;
            StartPosition = FormStartPosition.Manual;
            KeyPreview = true;
            Padding = new Padding(1);
            BackColor = SystemColors.ControlDark;
        }

        /// <summary>Raised each time the shown window hides.</summary>
        public event EventHandler PopupClosed;

        public void ShowBelow(Control owner, Control content, Size size)
        {
            if (content.Parent != this)
            {
                content.Dock = DockStyle.Fill;
                Controls.Add(content);
            }
            content.Visible = true;
            Rectangle r = owner.RectangleToScreen(owner.ClientRectangle);
            Rectangle screen = Screen.FromControl(owner).WorkingArea;
            int x = owner.RightToLeft == RightToLeft.Yes ? r.Right - size.Width : r.Left;
            int y = r.Bottom + size.Height > screen.Bottom ? r.Top - size.Height : r.Bottom;
            x = Math.Max(screen.Left, Math.Min(x, screen.Right - size.Width));
            Bounds = new Rectangle(x, Math.Max(screen.Top, y), size.Width, size.Height);
            RightToLeft = owner.RightToLeft;
            Form ownerForm = owner.FindForm();
            if (ownerForm != null && Owner != ownerForm) Owner = ownerForm;
            Show();
            Activate();
        }

        public void ClosePopup()
        {
            if (!Visible) return;
            Hide();
            if (Owner != null) Owner.Activate();
            PopupClosed?.Invoke(this, EventArgs.Empty);
        }

        protected override void OnDeactivate(EventArgs e)
        {
            base.OnDeactivate(e);
            ClosePopup();
        }

        protected override void OnKeyDown(KeyEventArgs e)
        {
            if (e.KeyCode == Keys.Escape) { ClosePopup(); e.Handled = true; }
            base.OnKeyDown(e);
        }

        protected override void OnFormClosing(FormClosingEventArgs e)
        {
            if (e.CloseReason == CloseReason.UserClosing) { e.Cancel = true; ClosePopup(); }
            base.OnFormClosing(e);
        }
    }
}
