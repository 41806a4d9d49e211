// Stand-in for DevExpress's PDF export (no registry serves it): writes a report's pages to a PDF file through
// cairo's PDF surface, with the text laid out by pango (both come with Mono's libgdiplus), so Persian text is
// shaped and the file's text can be read back.
using System;
using System.Drawing;
using System.IO;
using System.Runtime.InteropServices;
using System.Text;
using DevExpress.XtraPrinting;
using DevExpress.XtraReports.UI;

namespace DevExpress.XtraReports.Printing
{
    internal static class PdfExport
    {
        const string Cairo = "libcairo.so.2", Pango = "libpango-1.0.so.0", PangoCairo = "libpangocairo-1.0.so.0";
        const int PangoScale = 1024;

        delegate int WriteFunc(IntPtr closure, IntPtr data, uint length);

        [DllImport(Cairo)] static extern IntPtr cairo_pdf_surface_create_for_stream(WriteFunc write, IntPtr closure, double width, double height);
        [DllImport(Cairo)] static extern IntPtr cairo_create(IntPtr surface);
        [DllImport(Cairo)] static extern void cairo_scale(IntPtr cr, double sx, double sy);
        [DllImport(Cairo)] static extern void cairo_translate(IntPtr cr, double tx, double ty);
        [DllImport(Cairo)] static extern void cairo_rotate(IntPtr cr, double angle);
        [DllImport(Cairo)] static extern void cairo_save(IntPtr cr);
        [DllImport(Cairo)] static extern void cairo_restore(IntPtr cr);
        [DllImport(Cairo)] static extern void cairo_set_source_rgba(IntPtr cr, double r, double g, double b, double a);
        [DllImport(Cairo)] static extern void cairo_set_line_width(IntPtr cr, double width);
        [DllImport(Cairo)] static extern void cairo_rectangle(IntPtr cr, double x, double y, double width, double height);
        [DllImport(Cairo)] static extern void cairo_move_to(IntPtr cr, double x, double y);
        [DllImport(Cairo)] static extern void cairo_line_to(IntPtr cr, double x, double y);
        [DllImport(Cairo)] static extern void cairo_fill(IntPtr cr);
        [DllImport(Cairo)] static extern void cairo_stroke(IntPtr cr);
        [DllImport(Cairo)] static extern void cairo_show_page(IntPtr cr);
        [DllImport(Cairo)] static extern void cairo_destroy(IntPtr cr);
        [DllImport(Cairo)] static extern void cairo_surface_finish(IntPtr surface);
        [DllImport(Cairo)] static extern void cairo_surface_destroy(IntPtr surface);
        [DllImport(PangoCairo)] static extern IntPtr pango_cairo_create_layout(IntPtr cr);
        [DllImport(PangoCairo)] static extern void pango_cairo_show_layout(IntPtr cr, IntPtr layout);
        [DllImport(Pango)] static extern void pango_layout_set_text(IntPtr layout, byte[] text, int length);
        [DllImport(Pango)] static extern void pango_layout_set_width(IntPtr layout, int width);
        [DllImport(Pango)] static extern void pango_layout_set_wrap(IntPtr layout, int wrap);
        [DllImport(Pango)] static extern void pango_layout_set_alignment(IntPtr layout, int alignment);
        [DllImport(Pango)] static extern void pango_layout_set_auto_dir(IntPtr layout, bool autoDir);
        [DllImport(Pango)] static extern void pango_layout_set_font_description(IntPtr layout, IntPtr description);
        [DllImport(Pango)] static extern void pango_layout_get_size(IntPtr layout, out int width, out int height);
        [DllImport(Pango)] static extern IntPtr pango_font_description_new();
        [DllImport(Pango)] static extern void pango_font_description_set_family(IntPtr description, byte[] family);
        [DllImport(Pango)] static extern void pango_font_description_set_absolute_size(IntPtr description, double size);
        [DllImport(Pango)] static extern void pango_font_description_set_weight(IntPtr description, int weight);
        [DllImport(Pango)] static extern void pango_font_description_set_style(IntPtr description, int style);
        [DllImport(Pango)] static extern void pango_font_description_free(IntPtr description);
        [DllImport("libgobject-2.0.so.0")] static extern void g_object_unref(IntPtr instance);

        public static void Write(ReportDocument document, string path)
        {
            var output = new MemoryStream();
            WriteFunc write = (closure, data, length) =>
            {
                var buffer = new byte[length];
                Marshal.Copy(data, buffer, 0, buffer.Length);
                output.Write(buffer, 0, buffer.Length);
                return 0;
            };
            IntPtr surface = cairo_pdf_surface_create_for_stream(write, IntPtr.Zero, document.PageWidth * 0.72, document.PageHeight * 0.72);
            IntPtr cr = cairo_create(surface);
            cairo_scale(cr, 0.72, 0.72);
            foreach (var page in document.Pages)
            {
                foreach (PrintedItem item in page) Draw(cr, item);
                if (!string.IsNullOrEmpty(document.Watermark))
                {
                    cairo_save(cr);
                    cairo_translate(cr, document.PageWidth / 2, document.PageHeight / 2);
                    cairo_rotate(cr, -Math.PI / 4);
                    SetColor(cr, Color.FromArgb(64, Color.Gray));
                    using (var font = new Font(XRControl.DefaultFont.FontFamily, 72))
                        ShowText(cr, document.Watermark, font, RectangleF.Empty, TextAlignment.MiddleCenter, false);
                    cairo_restore(cr);
                }
                cairo_show_page(cr);
            }
            cairo_destroy(cr);
            cairo_surface_finish(surface);
            cairo_surface_destroy(surface);
            GC.KeepAlive(write);
            File.WriteAllBytes(path, output.ToArray());
        }

        static void Draw(IntPtr cr, PrintedItem item)
        {
            XRControl c = item.Control;
            RectangleF r = item.Bounds;
            if (c.BackColor.A > 0)
            {
                SetColor(cr, c.BackColor);
                cairo_rectangle(cr, r.X, r.Y, r.Width, r.Height);
                cairo_fill(cr);
            }
            SetColor(cr, c.ForeColor);
            ShowText(cr, item.Text, c.Font, ReportDocument.Inside(item), c.TextAlignment, c.WordWrap);
            if (c.Borders == BorderSide.None) return;
            SetColor(cr, c.BorderColor);
            cairo_set_line_width(cr, c.BorderWidth);
            if ((c.Borders & BorderSide.Left) != 0) Line(cr, r.Left, r.Top, r.Left, r.Bottom);
            if ((c.Borders & BorderSide.Top) != 0) Line(cr, r.Left, r.Top, r.Right, r.Top);
            if ((c.Borders & BorderSide.Right) != 0) Line(cr, r.Right, r.Top, r.Right, r.Bottom);
            if ((c.Borders & BorderSide.Bottom) != 0) Line(cr, r.Left, r.Bottom, r.Right, r.Bottom);
            cairo_stroke(cr);
        }

        static void Line(IntPtr cr, float x1, float y1, float x2, float y2)
        {
            cairo_move_to(cr, x1, y1);
            cairo_line_to(cr, x2, y2);
        }

        static void SetColor(IntPtr cr, Color color)
        {
            cairo_set_source_rgba(cr, color.R / 255.0, color.G / 255.0, color.B / 255.0, color.A / 255.0);
        }

        // Lays the text out in the box (an empty box centers it on the current origin) and draws it.
        static void ShowText(IntPtr cr, string text, Font font, RectangleF box, TextAlignment alignment, bool wordWrap)
        {
            if (string.IsNullOrEmpty(text)) return;
            IntPtr layout = pango_cairo_create_layout(cr);
            IntPtr description = pango_font_description_new();
            pango_font_description_set_family(description, Encoding.UTF8.GetBytes(font.FontFamily.Name + "\0"));
            pango_font_description_set_absolute_size(description, font.SizeInPoints * 100 / 72 * PangoScale);
            if (font.Bold) pango_font_description_set_weight(description, 700);
            if (font.Italic) pango_font_description_set_style(description, 2);
            pango_layout_set_font_description(layout, description);
            pango_font_description_free(description);
            byte[] utf8 = Encoding.UTF8.GetBytes(text);
            pango_layout_set_text(layout, utf8, utf8.Length);
            pango_layout_set_auto_dir(layout, false);
            if (!box.IsEmpty)
            {
                pango_layout_set_width(layout, (int)(box.Width * PangoScale));
                pango_layout_set_wrap(layout, wordWrap ? 2 : 0);
                pango_layout_set_alignment(layout, ReportDocument.Horizontal(alignment));
            }
            int width, height;
            pango_layout_get_size(layout, out width, out height);
            float h = (float)height / PangoScale;
            if (box.IsEmpty) cairo_move_to(cr, -(float)width / PangoScale / 2, -h / 2);
            else cairo_move_to(cr, box.X, box.Y + ReportDocument.Vertical(alignment) * (box.Height - h) / 2);
            pango_cairo_show_layout(cr, layout);
            g_object_unref(layout);
        }
    }
}
