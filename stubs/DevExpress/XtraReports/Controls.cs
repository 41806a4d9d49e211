// Stand-in for DevExpress.XtraReports.UI (no registry serves it): the report controls. A control has its
// place in its band (in hundredths of an inch), its look, and a text that may be bound to a field of the data
// source; printing turns it into a brick with that text.
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using DevExpress.XtraPrinting;

namespace DevExpress.XtraReports.UI
{
    public class XRControl : Component
    {
        internal static readonly Font DefaultFont = new Font("Times New Roman", 9.75f);

        protected internal XRControlScripts fEventScripts;
        RectangleF bounds;
        float dpi = GraphicsDpi.HundredthsOfAnInch;
        Font font;

        public XRControl()
        {
            Controls = new XRControlCollection(this);
            DataBindings = new XRBindingCollection();
            bounds = new RectangleF(0, 0, DefaultWidth, DefaultHeight);
            fEventScripts = CreateScripts();
        }

        protected internal virtual int DefaultWidth { get { return 100; } }
        protected internal virtual int DefaultHeight { get { return 25; } }

        public string Name { get; set; }
        public virtual string Text { get; set; } = "";
        public XRControl Parent { get; internal set; }
        public XRControlCollection Controls { get; }
        public XRBindingCollection DataBindings { get; }
        public bool Visible { get; set; } = true;
        public bool CanGrow { get; set; } = true;
        public bool WordWrap { get; set; } = true;
        public Font Font { get { return font ?? Parent?.Font ?? DefaultFont; } set { font = value; } }
        public Color ForeColor { get; set; } = Color.Black;
        public Color BackColor { get; set; } = Color.Transparent;
        public Color BorderColor { get; set; } = Color.Black;
        public float BorderWidth { get; set; } = 1;
        public virtual BorderSide Borders { get; set; }
        public virtual BorderDashStyle BorderDashStyle { get; set; }
        public virtual PaddingInfo Padding { get; set; }
        public virtual TextAlignment TextAlignment { get; set; }
        public PointF LocationF { get { return bounds.Location; } set { bounds.Location = value; } }
        public SizeF SizeF { get { return bounds.Size; } set { bounds.Size = value; } }
        public float WidthF { get { return bounds.Width; } set { bounds.Width = value; } }
        public float HeightF { get { return bounds.Height; } set { bounds.Height = value; } }
        public RectangleF BoundsF { get { return bounds; } set { bounds = value; } }
        public float Dpi { get { return dpi; } }

        internal virtual bool UseNewAutoWidthBehavior { get { return false; } }

        protected internal virtual void SyncDpi(float dpi)
        {
            float k = dpi / this.dpi;
            bounds = new RectangleF(bounds.X * k, bounds.Y * k, bounds.Width * k, bounds.Height * k);
            this.dpi = dpi;
            foreach (XRControl child in Controls) child.SyncDpi(dpi);
        }

        protected virtual XRControlScripts CreateScripts() { return new XRControlScripts(this); }

        protected virtual VisualBrick CreateBrick(VisualBrick[] childrenBricks) { return new VisualBrick(); }

        protected virtual void PutStateToBrick(VisualBrick brick, PrintingSystemBase ps)
        {
            brick.Width = GraphicsUnitConverter.Convert(WidthF, Dpi, GraphicsDpi.Document);
        }

        protected virtual void GetStateFromBrick(VisualBrick brick) { Text = brick.Text; }

        protected void SetTextProperties(VisualBrick brick) { brick.Text = Text; }

        // The size the brick's text needs at the brick's width, in the control's units.
        protected internal virtual SizeF MeasureBrickSize(VisualBrick brick)
        {
            float padX = Padding.Left + Padding.Right, padY = Padding.Top + Padding.Bottom;
            // Measured in document units: the font is sized in them and the graphics' units are left as they are.
            using (var bitmap = new Bitmap(1, 1))
            using (Graphics g = Graphics.FromImage(bitmap))
            using (var font = new Font(Font.FontFamily, Font.SizeInPoints * GraphicsDpi.Document / 72, Font.Style, GraphicsUnit.World))
            {
                int width = (int)(brick.Width - GraphicsUnitConverter.Convert(padX, Dpi, GraphicsDpi.Document));
                SizeF size = GraphicsUnitConverter.Convert(g.MeasureString(brick.Text ?? "", font, width), GraphicsDpi.Document, Dpi);
                return new SizeF(size.Width + padX, size.Height + padY);
            }
        }

        // Prints the control: its brick, made and filled by the control's own overrides.
        internal VisualBrick Print(PrintingSystemBase ps)
        {
            VisualBrick brick = CreateBrick(new VisualBrick[0]);
            PutStateToBrick(brick, ps);
            return brick;
        }
    }

    public class XRLabel : XRControl
    {
        public virtual float Angle { get; set; }
        public virtual StringTrimming TextTrimming { get; set; } = StringTrimming.None;

        protected override void PutStateToBrick(VisualBrick brick, PrintingSystemBase ps)
        {
            base.PutStateToBrick(brick, ps);
            SetTextProperties(brick);
        }
    }

    // Report scripts are not run by this stand-in; a control's scripts are always the default (none).
    public class XRControlScripts
    {
        public XRControlScripts(XRControl control) { }

        public bool IsDefault() { return true; }
    }

    public class XRCharacterCombScripts : XRControlScripts
    {
        public XRCharacterCombScripts(XRCharacterComb control) : base(control) { }
    }

    public class XRControlCollection : Collection<XRControl>
    {
        readonly XRControl owner;

        internal XRControlCollection(XRControl owner) { this.owner = owner; }

        public void AddRange(XRControl[] controls) { foreach (XRControl c in controls) Add(c); }

        protected override void InsertItem(int index, XRControl item)
        {
            item.Parent = owner;
            base.InsertItem(index, item);
        }
    }

    // Binds a property of a control (only "Text" is printed) to a field: DataMember is "Field" or "Table.Field".
    public class XRBinding
    {
        public XRBinding(string propertyName, object dataSource, string dataMember) : this(propertyName, dataSource, dataMember, "") { }

        public XRBinding(string propertyName, object dataSource, string dataMember, string formatString)
        {
            PropertyName = propertyName; DataSource = dataSource; DataMember = dataMember; FormatString = formatString;
        }

        public string PropertyName { get; set; }
        public object DataSource { get; set; }
        public string DataMember { get; set; }
        public string FormatString { get; set; }
    }

    public class XRBindingCollection : Collection<XRBinding>
    {
        public void AddRange(XRBinding[] bindings) { foreach (XRBinding b in bindings) Add(b); }

        public XRBinding this[string propertyName]
        {
            get { foreach (XRBinding b in this) if (b.PropertyName == propertyName) return b; return null; }
        }
    }
}
