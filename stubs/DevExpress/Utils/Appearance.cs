// Stand-in for DevExpress (no registry serves it): appearance, format and tool-tip holders of DevExpress.Utils.
// The controls of this stand-in apply an appearance's Font, ForeColor, BackColor and HAlignment.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;

namespace DevExpress.Utils
{
    public class AppearanceObject
    {
        Font font;
        Color foreColor = Color.Empty, backColor = Color.Empty, backColor2 = Color.Empty;

        public AppearanceObject()
        {
            Options = new AppearanceOptions();
            TextOptions = new TextOptions(this);
        }

        /// <summary>Raised when a value the controls apply changes.</summary>
        public event EventHandler Changed;

        /// <summary>
        /// Setting Font here leaves Options.UseFont unchanged, unlike DevExpress, which turns
        /// UseFont on when a font is assigned; ForeColor and BackColor likewise leave their Use
        /// flags as they are.
        /// </summary>
        public Font Font { get { return font; } set { font = value; OnChanged(); } }
        public Color ForeColor { get { return foreColor; } set { foreColor = value; OnChanged(); } }
        public Color BackColor { get { return backColor; } set { backColor = value; OnChanged(); } }
        public Color BackColor2 { get { return backColor2; } set { backColor2 = value; OnChanged(); } }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public AppearanceOptions Options { get; protected set; }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public TextOptions TextOptions { get; private set; }

        internal void OnChanged() { Changed?.Invoke(this, EventArgs.Empty); }

        /// <summary>Puts the values that were set on a control.</summary>
        internal void ApplyTo(Control control)
        {
            // Each value that was set is applied even when its Use flag is off, whereas DevExpress
            // controls honour UseFont, UseForeColor and UseBackColor; BackColor2 is never applied,
            // so no gradient is drawn.
            if (font != null) control.Font = font;
            if (!foreColor.IsEmpty) control.ForeColor = foreColor;
            if (!backColor.IsEmpty) control.BackColor = backColor;
        }

        internal HorizontalAlignment TextAlign(HorizontalAlignment otherwise)
        {
            switch (TextOptions.HAlignment)
            {
                case HorzAlignment.Near: return HorizontalAlignment.Left;
                case HorzAlignment.Center: return HorizontalAlignment.Center;
                case HorzAlignment.Far: return HorizontalAlignment.Right;
                default: return otherwise;
            }
        }

        internal ContentAlignment ContentAlign(ContentAlignment otherwise)
        {
            ContentAlignment[] row;
            switch (TextOptions.VAlignment)
            {
                case VertAlignment.Top: row = new[] { ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight }; break;
                case VertAlignment.Bottom: row = new[] { ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight }; break;
                default: row = new[] { ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight }; break;
            }
            switch (TextOptions.HAlignment)
            {
                case HorzAlignment.Near: return row[0];
                case HorzAlignment.Center: return row[1];
                case HorzAlignment.Far: return row[2];
                default: return TextOptions.VAlignment == VertAlignment.Default ? otherwise : row[0];
            }
        }
    }

    public class AppearanceObjectEx : AppearanceObject
    {
        public AppearanceObjectEx() { Options = new AppearanceOptionsEx(); base.Options = Options; }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new AppearanceOptionsEx Options { get; private set; }
    }

    public class SerializableAppearanceObject : AppearanceObject
    {
    }

    public class AppearanceOptions
    {
        public bool UseFont { get; set; }
        public bool UseForeColor { get; set; }
        public bool UseBackColor { get; set; }
        public bool UseTextOptions { get; set; }
    }

    public class AppearanceOptionsEx : AppearanceOptions
    {
        public bool HighPriority { get; set; }
    }

    public class TextOptions
    {
        readonly AppearanceObject owner;
        HorzAlignment hAlignment;
        VertAlignment vAlignment;

        internal TextOptions(AppearanceObject owner) { this.owner = owner; }

        public HorzAlignment HAlignment { get { return hAlignment; } set { hAlignment = value; owner.OnChanged(); } }
        public VertAlignment VAlignment { get { return vAlignment; } set { vAlignment = value; owner.OnChanged(); } }
    }

    /// <summary>How a value is shown: FormatType with a .NET format string ("n0", "c0", or "{0:n0}").</summary>
    public class FormatInfo
    {
        public FormatType FormatType { get; set; }
        public string FormatString { get; set; } = "";

        internal bool IsEmpty { get { return FormatType == FormatType.None || string.IsNullOrEmpty(FormatString); } }

        /// <summary>The text a value shows with this format.</summary>
        internal string GetDisplayText(object value)
        {
            if (value == null || value is DBNull) return "";
            if (IsEmpty) return Convert.ToString(value, CultureInfo.CurrentCulture);
            if (FormatType == FormatType.Numeric && value is string s)
            {
                decimal d;
                if (!decimal.TryParse(s, NumberStyles.Any, CultureInfo.CurrentCulture, out d)) return s;
                value = d;
            }
            return FormatValue(value, FormatString);
        }

        internal static string FormatValue(object value, string format)
        {
            if (value == null || value is DBNull) return "";
            if (string.IsNullOrEmpty(format)) return Convert.ToString(value, CultureInfo.CurrentCulture);
            if (format.Contains("{0")) return string.Format(CultureInfo.CurrentCulture, format, value);
            var formattable = value as IFormattable;
            return formattable != null ? formattable.ToString(format, CultureInfo.CurrentCulture) : Convert.ToString(value, CultureInfo.CurrentCulture);
        }
    }

    public class ImageOptions
    {
        public Image Image { get; set; }
    }

    public class KeyShortcut
    {
        public KeyShortcut(Keys key) { Key = key; }
        public Keys Key { get; private set; }
    }

    public class ToolTipController : Component
    {
        public ToolTipController() { }
        /// <summary>
        /// This stub shows no tool tips and has no settings, unlike the DevExpress controller,
        /// which displays and styles the hints of the controls bound to it.
        /// </summary>
        public ToolTipController(IContainer container) { container?.Add(this); }
    }

    public class HyperlinkClickEventArgs : EventArgs
    {
        public HyperlinkClickEventArgs(string link) { Link = link; }
        public string Link { get; private set; }
    }

    public delegate void HyperlinkClickEventHandler(object sender, HyperlinkClickEventArgs e);

    /// <summary>One tool tip for the stand-in's controls that carry a ToolTip text.</summary>
    internal static class ToolTips
    {
        static readonly ToolTip tip = new ToolTip();
        internal static void Set(Control control, string text) { tip.SetToolTip(control, text); }
    }
}
