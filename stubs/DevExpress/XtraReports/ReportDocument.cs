// Stand-in for DevExpress's report printing (no registry serves it): lays a report's bands out on pages, draws
// the pages with GDI+ for the preview and the printer, and shows them in a plain preview window.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Drawing.Printing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraPrinting;
using DevExpress.XtraReports.UI;

namespace DevExpress.XtraReports.Printing
{
    // One control as printed on a page: its place (hundredths of an inch from the page's corner) and text.
    internal class PrintedItem
    {
        public RectangleF Bounds;
        public string Text;
        public XRControl Control;
    }

    internal class ReportDocument
    {
        // A data row and the rows of the reports around it, searched from the inside out for a bound field.
        class Row
        {
            public object Item;
            public Row Outer;
        }

        public readonly List<List<PrintedItem>> Pages = new List<List<PrintedItem>>();
        public float PageWidth, PageHeight;
        public string Watermark;

        readonly XtraReport report;
        readonly PrintingSystemBase printingSystem = new PrintingSystemBase();
        List<PrintedItem> page;
        float y, top, bottom;

        ReportDocument(XtraReport report)
        {
            this.report = report;
            PageWidth = report.Landscape ? report.PageHeight : report.PageWidth;
            PageHeight = report.Landscape ? report.PageWidth : report.PageHeight;
            Watermark = report.Watermark.Text;
        }

        public static ReportDocument Build(XtraReport report)
        {
            var document = new ReportDocument(report);
            IList rows = document.Rows(report, null);
            document.NewPage(new Row { Item = rows != null && rows.Count > 0 ? rows[0] : null });
            document.PrintReport(report, null);
            return document;
        }

        void PrintReport(XtraReportBase part, Row outer)
        {
            DetailBand detail = part.Band<DetailBand>();
            IList rows = Rows(part, outer);
            List<object> items = rows == null ? new List<object> { null } : Sort(rows.Cast<object>(), detail);
            Place(part.Band<ReportHeaderBand>(), new Row { Item = items.FirstOrDefault(), Outer = outer });
            foreach (object item in items)
            {
                var row = new Row { Item = item, Outer = outer };
                Place(detail, row);
                foreach (DetailReportBand nested in part.Bands.OfType<DetailReportBand>()) PrintReport(nested, row);
            }
            Place(part.Band<ReportFooterBand>(), new Row { Item = items.LastOrDefault(), Outer = outer });
        }

        // The rows a report prints over, or null when neither it nor the report around it has a data source.
        IList Rows(XtraReportBase part, Row outer)
        {
            string member = part.DataMember ?? "";
            if (outer != null && outer.Item != null && member.Contains("."))
            {
                PropertyDescriptor relation = TypeDescriptor.GetProperties(outer.Item).Find(member.Substring(member.LastIndexOf('.') + 1), true);
                if (relation != null) return ToList(relation.GetValue(outer.Item));
            }
            object source = part.DataSource ?? (part is DetailReportBand ? report.DataSource : null);
            if (source == null) return null;
            var dataSet = source as DataSet;
            if (dataSet != null && member == "" && dataSet.Tables.Count > 0) member = dataSet.Tables[0].TableName;
            return ToList(ListBindingHelper.GetList(source, member));
        }

        static IList ToList(object list)
        {
            var source = list as IListSource;
            if (source != null) return source.GetList();
            return list as IList ?? ((list as IEnumerable) ?? new object[0]).Cast<object>().ToList();
        }

        static List<object> Sort(IEnumerable<object> rows, DetailBand detail)
        {
            IOrderedEnumerable<object> sorted = null;
            foreach (GroupField field in detail == null ? new GroupFieldCollection() : detail.SortFields)
            {
                if (field.SortOrder == XRColumnSortOrder.None) continue;
                Func<object, object> key = item => Field(new Row { Item = item }, field.FieldName);
                bool descending = field.SortOrder == XRColumnSortOrder.Descending;
                sorted = sorted == null
                    ? (descending ? rows.OrderByDescending(key, ValueComparer.Instance) : rows.OrderBy(key, ValueComparer.Instance))
                    : (descending ? sorted.ThenByDescending(key, ValueComparer.Instance) : sorted.ThenBy(key, ValueComparer.Instance));
            }
            return (sorted ?? rows).ToList();
        }

        // Compares field values; an empty value (null or DBNull) comes before any other.
        class ValueComparer : IComparer<object>
        {
            public static readonly ValueComparer Instance = new ValueComparer();

            public int Compare(object a, object b)
            {
                bool emptyA = a == null || a is DBNull, emptyB = b == null || b is DBNull;
                if (emptyA || emptyB) return emptyA == emptyB ? 0 : (emptyA ? -1 : 1);
                return Comparer.Default.Compare(a, b);
            }
        }

        // The value of a bound field ("Field" or "Table.Field"): from the row, else from the rows around it.
        static object Field(Row row, string dataMember)
        {
            string field = (dataMember ?? "").Substring((dataMember ?? "").LastIndexOf('.') + 1);
            for (; row != null; row = row.Outer)
            {
                if (row.Item == null) continue;
                PropertyDescriptor property = TypeDescriptor.GetProperties(row.Item).Find(field, true);
                if (property != null) return property.GetValue(row.Item);
            }
            return null;
        }

        static string Format(object value, string formatString)
        {
            if (value == null || value is DBNull) return "";
            return string.IsNullOrEmpty(formatString) ? Convert.ToString(value) : string.Format(formatString, value);
        }

        // Prints the band's controls for the row; returns the band's height, grown to hold its controls.
        float Collect(Band band, Row row, List<PrintedItem> items)
        {
            if (band == null || !band.Visible) return 0;
            float height = band.HeightF;
            Collect(band, row, PointF.Empty, items, ref height);
            return height;
        }

        void Collect(XRControl parent, Row row, PointF offset, List<PrintedItem> items, ref float height)
        {
            foreach (XRControl control in parent.Controls)
            {
                if (!control.Visible) continue;
                // Only the Text binding is read, so a control bound through another property, such
                // as Tag or Bookmark in DevExpress, prints with its designed value.
                XRBinding binding = control.DataBindings["Text"];
                if (binding != null) control.Text = Format(Field(row, binding.DataMember), binding.FormatString);
                VisualBrick brick = control.Print(printingSystem);
                RectangleF bounds = control.BoundsF;
                bounds.Offset(offset);
                // A control that grows only makes its band taller: controls below it in the same
                // band keep their places and can be overlapped, whereas DevExpress moves them
                // down.
                if (control.CanGrow) bounds.Height = Math.Max(bounds.Height, control.MeasureBrickSize(brick).Height);
                items.Add(new PrintedItem { Bounds = bounds, Text = brick.Text, Control = control });
                height = Math.Max(height, bounds.Bottom);
                Collect(control, row, bounds.Location, items, ref height);
            }
        }

        void Put(List<PrintedItem> items, float top)
        {
            foreach (PrintedItem item in items)
            {
                item.Bounds.Offset(report.Margins.Left, top);
                page.Add(item);
            }
        }

        // Places a band below the last one, on a new page when it does not fit on this one.
        void Place(Band band, Row row)
        {
            var items = new List<PrintedItem>();
            float height = Collect(band, row, items);
            if (height == 0) return;
            // A band moves to a new page whole and is never split, so one taller than the space
            // between page header and page footer still goes on a page and runs past the footer;
            // DevExpress splits such a band across pages.
            if (y + height > bottom && y > top) NewPage(row);
            Put(items, y);
            y += height;
        }

        void NewPage(Row row)
        {
            page = new List<PrintedItem>();
            Pages.Add(page);
            var items = new List<PrintedItem>();
            Collect(report.Band<TopMarginBand>(), row, items);
            Put(items, 0);
            items.Clear();
            Collect(report.Band<BottomMarginBand>(), row, items);
            Put(items, PageHeight - report.Margins.Bottom);
            items.Clear();
            bottom = PageHeight - report.Margins.Bottom - Collect(report.Band<PageFooterBand>(), row, items);
            Put(items, bottom);
            items.Clear();
            y = report.Margins.Top;
            float header = Collect(report.Band<PageHeaderBand>(), row, items);
            Put(items, y);
            y = top = y + header;
        }

        // 0, 1, 2: left (or top), center (or middle), right (or bottom).
        internal static int Horizontal(TextAlignment alignment)
        {
            string name = alignment.ToString();
            return name.EndsWith("Center") ? 1 : name.EndsWith("Right") ? 2 : 0;
        }

        internal static int Vertical(TextAlignment alignment)
        {
            string name = alignment.ToString();
            return name.StartsWith("Middle") ? 1 : name.StartsWith("Bottom") ? 2 : 0;
        }

        internal static RectangleF Inside(PrintedItem item)
        {
            PaddingInfo padding = item.Control.Padding;
            RectangleF r = item.Bounds;
            return new RectangleF(r.X + padding.Left, r.Y + padding.Top, r.Width - padding.Left - padding.Right, r.Height - padding.Top - padding.Bottom);
        }

        // A font sized in the graphics' own units (hundredths of an inch), the only sizing libgdiplus draws right
        // under a scaled transform.
        static Font WorldFont(Font font, float points)
        {
            return new Font(font.FontFamily, points * 100 / 72, font.Style, GraphicsUnit.World);
        }

        // Draws a page; the graphics' world units must be hundredths of an inch.
        public void Draw(Graphics g, int index)
        {
            foreach (PrintedItem item in Pages[index])
            {
                XRControl c = item.Control;
                if (c.BackColor.A > 0) using (var back = new SolidBrush(c.BackColor)) g.FillRectangle(back, item.Bounds);
                using (var fore = new SolidBrush(c.ForeColor))
                using (var format = new StringFormat(StringFormatFlags.NoClip) { Alignment = (StringAlignment)Horizontal(c.TextAlignment), LineAlignment = (StringAlignment)Vertical(c.TextAlignment) })
                {
                    if (!c.WordWrap) format.FormatFlags |= StringFormatFlags.NoWrap;
                    using (Font font = WorldFont(c.Font, c.Font.SizeInPoints)) g.DrawString(item.Text, font, fore, Inside(item), format);
                }
                if (c.Borders == BorderSide.None) continue;
                RectangleF r = item.Bounds;
                using (var pen = new Pen(c.BorderColor, c.BorderWidth))
                {
                    if ((c.Borders & BorderSide.Left) != 0) g.DrawLine(pen, r.Left, r.Top, r.Left, r.Bottom);
                    if ((c.Borders & BorderSide.Top) != 0) g.DrawLine(pen, r.Left, r.Top, r.Right, r.Top);
                    if ((c.Borders & BorderSide.Right) != 0) g.DrawLine(pen, r.Right, r.Top, r.Right, r.Bottom);
                    if ((c.Borders & BorderSide.Bottom) != 0) g.DrawLine(pen, r.Left, r.Bottom, r.Right, r.Bottom);
                }
            }
            // Only the watermark's Text is drawn, always gray, at 72 points and turned 45 degrees;
            // DevExpress watermark settings such as Image, Font, ForeColor and TextDirection are
            // not read here.
            if (string.IsNullOrEmpty(Watermark)) return;
            GraphicsState state = g.Save();
            g.TranslateTransform(PageWidth / 2, PageHeight / 2);
            g.RotateTransform(-45);
            using (Font font = WorldFont(XRControl.DefaultFont, 72))
            using (var brush = new SolidBrush(Color.FromArgb(64, Color.Gray)))
            using (var format = new StringFormat { Alignment = StringAlignment.Center, LineAlignment = StringAlignment.Center })
                g.DrawString(Watermark, font, brush, 0, 0, format);
            g.Restore(state);
        }

        public PrintDocument CreatePrintDocument()
        {
            var printDocument = new PrintDocument();
            printDocument.DefaultPageSettings.PaperSize = new PaperSize("Report", (int)PageWidth, (int)PageHeight);
            int next = 0;
            printDocument.BeginPrint += (s, e) => next = 0;
            printDocument.PrintPage += (s, e) =>
            {
                Draw(e.Graphics, next++);
                e.HasMorePages = next < Pages.Count;
            };
            return printDocument;
        }
    }

    // The preview: the pages one below the other, and a button that prints them.
    internal class ReportPreviewForm : Form
    {
        const float Gap = 20;

        public ReportPreviewForm(ReportDocument document)
        {
            Text = "Print Preview";
            Size = new Size(900, 700);
            StartPosition = FormStartPosition.CenterParent;
            var pages = new PagesView(document) { Dock = DockStyle.Fill };
            var bar = new ToolStrip();
            bar.Items.Add("Print", null, (s, e) =>
            {
                using (PrintDocument printDocument = document.CreatePrintDocument())
                using (var dialog = new PrintDialog { Document = printDocument, UseEXDialog = true })
                    if (dialog.ShowDialog(this) == DialogResult.OK) printDocument.Print();
            });
            Controls.Add(pages);
            Controls.Add(bar);
        }

        class PagesView : Panel
        {
            readonly ReportDocument document;

            public PagesView(ReportDocument document)
            {
                this.document = document;
                AutoScroll = true;
                DoubleBuffered = true;
                BackColor = Color.Gray;
                using (Graphics g = CreateGraphics())
                    AutoScrollMinSize = new Size((int)((document.PageWidth + 2 * Gap) * g.DpiX / 100), (int)((document.Pages.Count * (document.PageHeight + Gap) + Gap) * g.DpiY / 100));
            }

            protected override void OnPaint(PaintEventArgs e)
            {
                Graphics g = e.Graphics;
                g.TranslateTransform(AutoScrollPosition.X, AutoScrollPosition.Y);
                g.ScaleTransform(g.DpiX / 100, g.DpiY / 100);
                for (int i = 0; i < document.Pages.Count; i++)
                {
                    GraphicsState state = g.Save();
                    g.TranslateTransform(Gap, Gap + i * (document.PageHeight + Gap));
                    g.FillRectangle(Brushes.White, 0, 0, document.PageWidth, document.PageHeight);
                    document.Draw(g, i);
                    g.Restore(state);
                }
            }
        }
    }
}
