// Stand-in for DevExpress XtraBars.Alerter (no registry serves it): an alert shows as a small window in the
// screen's lower corner that closes itself after a few seconds, or when clicked.
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace DevExpress.XtraBars.Alerter
{
    public class AlertControl : Component
    {
        const int Width = 320, Height = 110;

        public AlertControl() { }
        public AlertControl(IContainer container) { container.Add(this); }

        /// <summary>Shows an alert with a caption and a text; later alerts stack above the earlier ones.</summary>
        public void Show(Form owner, string caption, string text)
        {
            var area = Screen.PrimaryScreen.WorkingArea;
            int open = Application.OpenForms.OfType<Form>().Count(f => f.Tag == this);
            var alert = new Form
            {
                FormBorderStyle = FormBorderStyle.FixedToolWindow, ShowInTaskbar = false, TopMost = true, Tag = this,
                StartPosition = FormStartPosition.Manual, Text = caption, RightToLeft = owner?.RightToLeft ?? RightToLeft.Yes,
                Bounds = new Rectangle(area.Right - Width - 8, area.Bottom - (Height + 8) * (open + 1), Width, Height),
            };
            var label = new Label { Dock = DockStyle.Fill, Text = text, Padding = new Padding(8) };
            alert.Controls.Add(label);
            var timer = new Timer { Interval = 7000 };
            timer.Tick += delegate { timer.Dispose(); alert.Close(); };
            label.Click += delegate { alert.Close(); };
            alert.Show();
            timer.Start();
        }
    }
}
