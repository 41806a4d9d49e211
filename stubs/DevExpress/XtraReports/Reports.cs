// Stand-in for DevExpress.XtraReports.UI (no registry serves it): reports, their bands and the print tool. A
// report binds a data source; CreateDocument lays its bands out on pages (a detail band for each row of the
// data member), ReportPrintTool shows those pages or prints them, and ExportToPdf writes them to a PDF file.
using System;
using System.Collections.ObjectModel;
using System.Drawing.Printing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraPrinting.Drawing;
using DevExpress.XtraReports.Printing;

namespace DevExpress.XtraReports.UI
{
    public class Band : XRControl
    {
        protected internal override int DefaultHeight { get { return 100; } }
    }

    public class TopMarginBand : Band { }

    public class BottomMarginBand : Band { }

    public class ReportHeaderBand : Band { }

    public class PageHeaderBand : Band { }

    public class PageFooterBand : Band { }

    public class ReportFooterBand : Band { }

    public class DetailBand : Band
    {
        public GroupFieldCollection SortFields { get; } = new GroupFieldCollection();
    }

    public class BandCollection : Collection<Band>
    {
        public void AddRange(Band[] bands) { foreach (Band b in bands) Add(b); }
    }

    public enum XRColumnSortOrder { None, Ascending, Descending }

    public class GroupField
    {
        public GroupField() { }
        public GroupField(string fieldName, XRColumnSortOrder sortOrder) { FieldName = fieldName; SortOrder = sortOrder; }

        public string FieldName { get; set; }
        public XRColumnSortOrder SortOrder { get; set; } = XRColumnSortOrder.Ascending;
    }

    public class GroupFieldCollection : Collection<GroupField> { }

    // A report or a nested (detail) report: its bands print over the rows of DataMember in DataSource.
    public class XtraReportBase : Band
    {
        public object DataSource { get; set; }
        public string DataMember { get; set; } = "";
        public BandCollection Bands { get; } = new BandCollection();

        internal T Band<T>() where T : Band { return Bands.OfType<T>().FirstOrDefault(); }
    }

    // Prints once for each row of the enclosing report; DataMember is a table, or "Table.Relation" for the
    // rows related to that row. With no DataSource it takes the enclosing report's.
    public class DetailReportBand : XtraReportBase { }

    public class XtraReport : XtraReportBase
    {
        PaperKind paperKind = PaperKind.Letter;

        public int PageWidth { get; set; } = 850;
        public int PageHeight { get; set; } = 1100;
        public bool Landscape { get; set; }
        public Margins Margins { get; set; } = new Margins(100, 100, 100, 100);
        public Watermark Watermark { get; } = new Watermark();

        public PaperKind PaperKind
        {
            get { return paperKind; }
            set
            {
                paperKind = value;
                if (value == PaperKind.A4) { PageWidth = 827; PageHeight = 1169; }
                else if (value == PaperKind.A5) { PageWidth = 583; PageHeight = 827; }
                else if (value == PaperKind.Letter) { PageWidth = 850; PageHeight = 1100; }
            }
        }

        internal ReportDocument Document { get; private set; }

        public void CreateDocument() { CreateDocument(false); }

        // The pages are always built at once; buildPagesInBackground is ignored.
        public void CreateDocument(bool buildPagesInBackground) { Document = ReportDocument.Build(this); }

        public void ExportToPdf(string path)
        {
            CreateDocument();
            PdfExport.Write(Document, path);
        }

        // No .repx reader is part of this stand-in, so no report layout can be loaded from a file.
        public static XtraReport FromFile(string path, bool loadState)
        {
            throw new NotSupportedException("Report layout files (.repx) cannot be loaded: " + path);
        }
    }

    public class ReportPrintTool : IDisposable
    {
        public ReportPrintTool(XtraReport report) { Report = report; }

        // Each preview and print dialog is released as it closes, so the tool itself holds nothing.
        public void Dispose() { }

        public XtraReport Report { get; }

        ReportDocument Document
        {
            get { if (Report.Document == null) Report.CreateDocument(); return Report.Document; }
        }

        public void ShowPreviewDialog()
        {
            using (var preview = new ReportPreviewForm(Document)) preview.ShowDialog();
        }

        public bool? PrintDialog()
        {
            using (PrintDocument printDocument = Document.CreatePrintDocument())
            using (var dialog = new PrintDialog { Document = printDocument, UseEXDialog = true })
            {
                if (dialog.ShowDialog() != DialogResult.OK) return false;
                printDocument.Print();
                return true;
            }
        }
    }
}
