// Stand-in for DevExpress (no registry serves it): GridControl. It shows its MainView's columns over a DataGridView
// in virtual mode, reading the rows of its DataSource (DataTable, DataSet with DataMember, DataView, IList or any
// list of objects) through a BindingSource whose position is the focused row. Above the rows it shows a find box
// (the view's find panel or auto-filter row), below them the footer summaries and the embedded navigator. It sorts
// on a header click, exports its rows to an .xlsx file and prints them as a plain table.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Drawing.Printing;
using System.Globalization;
using System.IO;
using System.IO.Compression;
using System.Linq;
using System.Security;
using System.Text;
using System.Windows.Forms;
using DevExpress.Data;
using DevExpress.Utils;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.Grid;
using DevExpress.XtraGrid.Views.Printing;
using DevExpress.XtraPrinting;

namespace DevExpress.XtraGrid
{
    /// <summary>
    /// Bind turns DataSource and DataMember into the BindingSource's list, wrapping a DataTable in
    /// a DataView, and ShowView rebuilds the DataGridView's columns from the main view, generating
    /// GridColumns from the list's properties when the view has none. Cells are read and written
    /// through ICellOwner, which hands each request to the main view by the GridColumn kept in the
    /// shown column's Tag. The BindingSource's Position and the grid's current cell are kept
    /// together: Quietly raises the syncing counter so changes made by code are not taken as focus
    /// moves, and a row the view refuses to post sends the grid back through SyncCurrentCell.
    /// BeginInit/EndInit and the showing counter hold off rebuilding until initialization ends and
    /// keep ShowView from re-entering itself.
    /// </summary>
    public class ControlNavigator
    {
        public NavigatorButtons Buttons { get; } = new NavigatorButtons();
        /// <summary>The record text: {0} the focused record, {1} the record count.</summary>
        public string TextStringFormat { get; set; } = "Record {0} of {1}";
    }

    public class ViewRepositoryCollection : Collection<BaseView>
    {
        public void AddRange(BaseView[] views) { foreach (BaseView view in views) Add(view); }
    }

    public class GridControl : Control, ISupportInitialize, ICellOwner
    {
        const string Sheet = "http://schemas.openxmlformats.org/spreadsheetml/2006/main";
        const string Relations = "http://schemas.openxmlformats.org/officeDocument/2006/relationships";
        const string PackageRelations = "http://schemas.openxmlformats.org/package/2006/relationships";

        readonly CellGrid grid;
        readonly BindingSource source = new BindingSource();
        readonly TextBox findBox = new TextBox { Dock = DockStyle.Top, Visible = false };
        readonly Panel footer = new Panel { Dock = DockStyle.Bottom, Visible = false };
        ToolStrip navigator;
        ToolStripLabel record;
        object dataSource;
        string dataMember = "";
        BaseView mainView;
        bool useEmbeddedNavigator;
        int initCount, syncing, showing, rowCount, focused = DataController.InvalidRow;
        object focusedRow;

        public GridControl()
        {
            grid = new CellGrid(this);
            Size = new Size(400, 200);
            Controls.Add(grid);
            Controls.Add(findBox);
            Controls.Add(footer);
            EmbeddedNavigator = new ControlNavigator();
            ViewCollection = new ViewRepositoryCollection();
            RepositoryItems = new RepositoryItemCollection();
            source.ListChanged += (s, e) => RefreshRows();
            source.CurrentChanged += (s, e) => OnCurrentChanged();
            grid.CurrentCellChanged += (s, e) => OnGridCurrentCellChanged();
            grid.SelectionChanged += (s, e) => { if (View != null) View.OnSelectionChanged(); };
            grid.CellFormatting += OnCellFormatting;
            grid.CellDoubleClick += (s, e) => { if (e.RowIndex >= 0 && mainView != null) mainView.OnRowDoubleClick(e.RowIndex); };
            grid.Click += (s, e) => OnClick(e);
            grid.DoubleClick += (s, e) => OnDoubleClick(e);
            grid.ColumnHeaderMouseClick += OnHeaderClick;
            grid.Scroll += (s, e) => footer.Invalidate();
            grid.ColumnWidthChanged += (s, e) => footer.Invalidate();
            footer.Paint += (s, e) => grid.PaintFooter(footer, e, c => FooterText((GridColumn)c));
            findBox.TextChanged += (s, e) => ApplySortAndFilter();
        }

        public object DataSource { get { return dataSource; } set { dataSource = value; Bind(); } }
        public string DataMember { get { return dataMember; } set { dataMember = value ?? ""; Bind(); } }

        public BaseView MainView
        {
            get { return mainView; }
            set
            {
                mainView = value;
                if (value != null && value.GridControl == null) value.GridControl = this;
                ShowView();
            }
        }

        public ViewRepositoryCollection ViewCollection { get; private set; }
        public RepositoryItemCollection RepositoryItems { get; private set; }
        public ControlNavigator EmbeddedNavigator { get; private set; }
        public bool UseEmbeddedNavigator { get { return useEmbeddedNavigator; } set { useEmbeddedNavigator = value; ShowView(); } }

        /// <summary>The rows as shown; its position is the focused row.</summary>
        internal BindingSource Source { get { return source; } }
        internal IList List { get { return source.List; } }
        ColumnView View { get { return mainView as ColumnView; } }

        public void BeginInit() { initCount++; }

        public void EndInit()
        {
            if (initCount > 0 && --initCount == 0) ShowView();
        }

        /// <summary>Shows the data source's rows again.</summary>
        public void RefreshDataSource() { source.ResetBindings(false); }

        void Bind()
        {
            if (View != null) View.CancelRow();
            grid.CloseEditor(false);
            object data = dataSource;
            var set = data as DataSet;
            // A designer's data set holds its tables only once initialized: bind to them then.
            if (set != null && !set.IsInitialized) set.Initialized += (s, e) => Bind();
            if (set != null) data = set.Tables.Contains(dataMember) ? set.Tables[dataMember] : set.Tables.Count > 0 ? set.Tables[0] : null;
            var table = data as DataTable;
            source.DataSource = table != null ? new DataView(table) : data == null || data is IList || data is IListSource ? data : Values.Rows(data);
            if (View != null && View.Columns.Count == 0) ShowView();
            ApplySortAndFilter();
            RefreshRows();
        }

        internal void OnViewChanged(BaseView view) { if (view == mainView) ShowView(); }

        /// <summary>Builds the grid's columns from the main view and shows its rows.</summary>
        void ShowView()
        {
            ColumnView view = View;
            if (initCount > 0 || showing > 0 || view != null && view.IsLoading) return;
            showing++;
            try
            {
                grid.CloseEditor(true);
                var gridView = view as GridView;
                if (view != null && view.Columns.Count == 0 && source.DataSource != null)
                    foreach (PropertyDescriptor property in ListBindingHelper.GetListItemProperties(source.List))
                        view.Columns.Add(new GridColumn { FieldName = property.Name, VisibleIndex = view.Columns.Count });
                Quietly(grid.Columns.Clear);
                grid.SelectorColumn = null;
                var columns = new List<DataGridViewColumn>();
                if (gridView != null && gridView.OptionsSelection.MultiSelect && gridView.OptionsSelection.MultiSelectMode == GridMultiSelectMode.CheckBoxRowSelect)
                {
                    int width = gridView.OptionsSelection.CheckBoxSelectorColumnWidth;
                    columns.Add(grid.SelectorColumn = new DataGridViewTextBoxColumn { AutoSizeMode = DataGridViewAutoSizeColumnMode.None, Width = width > 0 ? width : 30, SortMode = DataGridViewColumnSortMode.NotSortable });
                    grid.SelectorColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter;
                }
                if (view != null) columns.AddRange(view.ShownColumns().Select(NewColumn));
                Quietly(() => grid.ShowColumns(columns));
                if (gridView != null)
                {
                    CellGrid.Apply(gridView.Appearance.Row, grid.DefaultCellStyle);
                    CellGrid.Apply(gridView.Appearance.HeaderPanel, grid.ColumnHeadersDefaultCellStyle);
                }
                grid.MultiSelect = gridView != null && gridView.OptionsSelection.MultiSelect;
                grid.RowHeadersVisible = gridView != null && gridView.OptionsView.ShowIndicator;
                grid.AutoSizeColumnsMode = gridView == null || gridView.OptionsView.ColumnAutoWidth ? DataGridViewAutoSizeColumnsMode.Fill : DataGridViewAutoSizeColumnsMode.None;
                // One text box filters the rows against all shown columns, both for the find panel
                // and for ShowAutoFilterRow, unlike DevExpress, whose auto-filter row has a
                // separate filter cell under each column.
                findBox.Visible = gridView != null && (gridView.OptionsFind.AlwaysVisible || gridView.OptionsView.ShowAutoFilterRow);
                footer.Visible = gridView != null && gridView.OptionsView.ShowFooter;
                footer.Height = Font.Height + 8;
                ShowNavigator();
                ApplySortAndFilter();
                RefreshRows();
            }
            finally { showing--; }
        }

        static DataGridViewColumn NewColumn(GridColumn column)
        {
            var shown = new DataGridViewTextBoxColumn
            {
                Tag = column,
                HeaderText = column.DisplayCaption,
                Width = Math.Max(column.Width, 5),
                MinimumWidth = Math.Max(column.MinWidth, 2),
                FillWeight = Math.Max(column.Width, 1),
                SortMode = DataGridViewColumnSortMode.Programmatic
            };
            CellGrid.Apply(column.AppearanceCell, shown.DefaultCellStyle);
            CellGrid.Apply(column.AppearanceHeader, shown.HeaderCell.Style);
            if (column.ColumnEdit is RepositoryItemCheckEdit) shown.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter;
            shown.HeaderCell.SortGlyphDirection = column.SortOrder == ColumnSortOrder.Ascending ? SortOrder.Ascending
                : column.SortOrder == ColumnSortOrder.Descending ? SortOrder.Descending : SortOrder.None;
            return shown;
        }

        /// <summary>Sorts the rows by the view's grouped and sorted columns and filters them by the find text.</summary>
        void ApplySortAndFilter()
        {
            var rows = source.List as DataView;
            // Sorting and the find filter take effect only when the rows come from a DataTable,
            // DataSet or DataView, and a list of objects keeps its own order and is not filtered,
            // unlike DevExpress, which sorts and filters any data source.
            if (rows == null || View == null) return;
            DataColumnCollection fields = rows.Table.Columns;
            string sort = string.Join(", ", View.SortedColumns.Where(c => fields.Contains(c.FieldName))
                .Select(c => "[" + c.FieldName.Replace("]", "\\]") + "]" + (c.SortOrder == ColumnSortOrder.Descending ? " DESC" : "")));
            string filter = Values.RowFilter(View.ShownColumns().Where(c => fields.Contains(c.FieldName)).Select(c => fields[c.FieldName]), findBox.Visible ? findBox.Text.Trim() : "");
            if (rows.Sort != sort) rows.Sort = sort;
            if (rows.RowFilter != filter) rows.RowFilter = filter;
        }

        internal void ClearFilter() { findBox.Text = ""; }

        void OnHeaderClick(object sender, DataGridViewCellMouseEventArgs e)
        {
            var column = grid.Columns[e.ColumnIndex].Tag as GridColumn;
            if (column == null || e.Button != MouseButtons.Left || column.GroupIndex >= 0 || column.OptionsColumn.AllowSort == DefaultBoolean.False) return;
            // Modifier keys are ignored, so each click sorts by this column alone and toggles
            // between ascending and descending, whereas in DevExpress Shift+click adds the column
            // to the sort and Ctrl+click clears its sort.
            ColumnSortOrder order = column.SortOrder == ColumnSortOrder.Ascending ? ColumnSortOrder.Descending : ColumnSortOrder.Ascending;
            foreach (GridColumn other in View.Columns)
                if (other != column && other.GroupIndex < 0 && other.SortOrder != ColumnSortOrder.None) other.SortOrder = ColumnSortOrder.None;
            column.SortIndex = 0;
            column.SortOrder = order;
        }

        void RefreshRows()
        {
            int count = source.Count;
            if (grid.RowCount != count && grid.ColumnCount > 0)
            {
                grid.CloseEditor(false);
                Quietly(() => grid.RowCount = count);
            }
            grid.Invalidate();
            footer.Invalidate();
            UpdateRecord();
            SyncCurrentCell();
            if (count == rowCount) return;
            rowCount = count;
            if (View != null) View.OnRowCountChanged();
        }

        internal void RefreshRow(int rowHandle)
        {
            if (rowHandle >= 0 && rowHandle < grid.RowCount) grid.InvalidateRow(rowHandle);
            footer.Invalidate();
        }

        // ---- focus ----

        void OnCurrentChanged()
        {
            SyncCurrentCell();
            UpdateRecord();
            if (View == null) return;
            int handle = View.FocusedRowHandle;
            object row = View.GetFocusedRow();
            if (handle == focused && row == focusedRow) return;
            int previous = focused;
            focused = handle;
            focusedRow = row;
            View.OnFocusedRowChanged(previous, handle);
        }

        /// <summary>Puts the grid's current row on the focused row.</summary>
        void SyncCurrentCell()
        {
            int position = source.Position;
            if (position < 0 || position >= grid.RowCount || grid.CurrentCell != null && grid.CurrentCell.RowIndex == position) return;
            DataGridViewColumn column = grid.CurrentCell != null ? grid.CurrentCell.OwningColumn : grid.FirstColumn ?? grid.Columns[0];
            try { Quietly(() => grid.CurrentCell = grid.Rows[position].Cells[column.Index]); }
            catch (InvalidOperationException) { } // the grid is changing its current cell itself
            catch (ArgumentOutOfRangeException) { } // a column was hidden after binding: the row has fewer cells now
        }

        /// <summary>Changes the grid without taking its current row as the focused row.</summary>
        void Quietly(Action change)
        {
            syncing++;
            try { change(); }
            finally { syncing--; }
        }

        void OnGridCurrentCellChanged()
        {
            if (syncing > 0 || grid.CurrentCell == null || grid.CurrentCell.RowIndex == source.Position) return;
            int row = grid.CurrentCell.RowIndex;
            if (View != null && !View.PostRow())
            {
                if (IsHandleCreated) BeginInvoke((Action)SyncCurrentCell);
                return;
            }
            source.Position = row;
        }

        internal GridColumn FocusedColumn
        {
            get { return grid.CurrentCell == null ? null : grid.CurrentCell.OwningColumn.Tag as GridColumn; }
            set
            {
                DataGridViewColumn column = grid.ColumnOf(value);
                if (column != null && source.Position >= 0 && source.Position < grid.RowCount) grid.CurrentCell = grid.Rows[source.Position].Cells[column.Index];
            }
        }

        internal bool FocusGrid() { return grid.Focus(); }

        protected override void OnLeave(EventArgs e)
        {
            base.OnLeave(e);
            grid.CloseEditor(true, true);
            if (View != null) View.PostRow();
        }

        // ---- selection and errors ----

        internal int[] SelectedRows()
        {
            int[] rows = grid.SelectedRows.Cast<DataGridViewRow>().Select(r => r.Index).Where(i => i < source.Count).OrderBy(i => i).ToArray();
            if (rows.Length == 0 && !grid.MultiSelect && View != null && View.FocusedRowHandle >= 0) rows = new[] { View.FocusedRowHandle };
            return rows;
        }

        /// <summary>Selects or unselects a row, or every row for a negative handle.</summary>
        internal void Select(int rowHandle, bool selected)
        {
            grid.Choosing = true;
            if (rowHandle >= 0) { if (rowHandle < grid.RowCount) grid.Rows[rowHandle].Selected = selected; }
            else if (selected) grid.SelectAll();
            else grid.ClearSelection();
            grid.Choosing = false;
        }

        internal void SetError(int rowHandle, GridColumn column, string errorText)
        {
            if (rowHandle < 0 || rowHandle >= grid.RowCount) return;
            DataGridViewColumn shown = grid.ColumnOf(column);
            if (column == null) grid.Rows[rowHandle].ErrorText = errorText ?? "";
            else if (shown != null) grid.Rows[rowHandle].Cells[shown.Index].ErrorText = errorText ?? "";
        }

        internal void ClearErrors(int rowHandle)
        {
            if (rowHandle < 0 || rowHandle >= grid.RowCount) return;
            grid.Rows[rowHandle].ErrorText = "";
            foreach (DataGridViewCell cell in grid.Rows[rowHandle].Cells) cell.ErrorText = "";
        }

        internal void BestFit() { grid.BestFit(); }

        // ---- cells ----

        GridColumn ColumnAt(int column) { return grid.Columns[column].Tag as GridColumn; }

        string ICellOwner.CellText(int row, int column)
        {
            GridColumn shown = ColumnAt(column);
            return shown == null || View == null ? "" : View.GetRowCellDisplayText(row, shown);
        }

        object ICellOwner.CellValue(int row, int column)
        {
            GridColumn shown = ColumnAt(column);
            return shown == null || View == null ? null : View.GetRowCellValue(row, shown);
        }

        RepositoryItem ICellOwner.EditorFor(int row, int column)
        {
            GridColumn shown = ColumnAt(column);
            return shown == null || View == null ? null : View.EditorFor(shown, grid.TextItem);
        }

        bool ICellOwner.PutCellValue(int row, int column, object value, out string error)
        {
            error = null;
            GridColumn shown = ColumnAt(column);
            return shown == null || View == null || View.PutCellValue(row, shown, value, out error);
        }

        void OnCellFormatting(object sender, DataGridViewCellFormattingEventArgs e)
        {
            var view = mainView as GridView;
            GridColumn column = e.ColumnIndex >= 0 ? ColumnAt(e.ColumnIndex) : null;
            if (view != null && column != null && view.HasRowCellStyle && e.RowIndex >= 0) view.OnRowCellStyle(e.RowIndex, column);
        }

        // ---- footer and navigator ----

        static string FooterText(GridColumn column)
        {
            return string.Join("  ", column.Summary.Where(i => i.SummaryType != SummaryItemType.None).Select(i => i.Text(i.SummaryValue)));
        }

        void ShowNavigator()
        {
            if (navigator == null && useEmbeddedNavigator)
            {
                navigator = new ToolStrip { Dock = DockStyle.Bottom, GripStyle = ToolStripGripStyle.Hidden };
                NavigatorButtons b = EmbeddedNavigator.Buttons;
                Func<int> page = () => Math.Max(1, grid.DisplayedRowCount(false));
                AddButton(b.First, "|\u25C0", () => MoveTo(0));
                AddButton(b.PrevPage, "\u25C0\u25C0", () => MoveTo(source.Position - page()));
                AddButton(b.Prev, "\u25C0", () => MoveTo(source.Position - 1));
                AddButton(b.Next, "\u25B6", () => MoveTo(source.Position + 1));
                AddButton(b.NextPage, "\u25B6\u25B6", () => MoveTo(source.Position + page()));
                AddButton(b.Last, "\u25B6|", () => MoveTo(source.Count - 1));
                AddButton(b.Append, "+", () => { if (View != null) View.AddNewRow(); });
                AddButton(b.Remove, "\u2212", () => { if (View != null) View.DeleteRow(View.FocusedRowHandle); });
                AddButton(b.Edit, "\u270E", () => { if (grid.CurrentCell != null) grid.ShowEditor(grid.CurrentCell.RowIndex, grid.CurrentCell.ColumnIndex, null); });
                AddButton(b.EndEdit, "\u2714", () => { grid.CloseEditor(true); if (View != null) View.PostRow(); });
                AddButton(b.CancelEdit, "\u2716", () => { grid.CloseEditor(false); if (View != null) View.CancelRow(); });
                navigator.Items.Add(record = new ToolStripLabel());
                Controls.Add(navigator);
                UpdateRecord();
            }
            if (navigator != null) navigator.Visible = useEmbeddedNavigator;
        }

        void AddButton(NavigatorButton button, string text, Action action)
        {
            if (!button.Visible) return;
            var item = new ToolStripButton(text) { ToolTipText = button.Hint };
            item.Click += (s, e) => action();
            navigator.Items.Add(item);
        }

        void MoveTo(int rowHandle)
        {
            if (View != null && source.Count > 0) View.FocusedRowHandle = Math.Max(0, Math.Min(source.Count - 1, rowHandle));
        }

        void UpdateRecord()
        {
            if (record == null) return;
            try { record.Text = string.Format(CultureInfo.CurrentCulture, EmbeddedNavigator.TextStringFormat ?? "", source.Position + 1, source.Count); }
            catch (FormatException) { record.Text = ""; }
        }

        // ---- export and print ----

        /// <summary>The shown columns' captions and the rows' display texts (numbers as numbers), as a one-sheet workbook.</summary>
        public void ExportToXlsx(string filePath)
        {
            // Only captions and cell texts are written, with no styles, column widths or footer
            // summaries, unlike DevExpress's export, which carries the grid's formatting and
            // summaries into the workbook.
            ColumnView view = View;
            List<GridColumn> columns = view == null ? new List<GridColumn>() : view.ShownColumns();
            var sheet = new StringBuilder("<?xml version=\"1.0\" encoding=\"UTF-8\"?><worksheet xmlns=\"" + Sheet + "\">");
            if (RightToLeft == RightToLeft.Yes) sheet.Append("<sheetViews><sheetView rightToLeft=\"1\" workbookViewId=\"0\"/></sheetViews>");
            sheet.Append("<sheetData>");
            AppendRow(sheet, columns.Select(c => (object)c.DisplayCaption));
            for (int row = 0; row < source.Count; row++)
            {
                int handle = row;
                AppendRow(sheet, columns.Select(c => ExportValue(view, handle, c)));
            }
            sheet.Append("</sheetData></worksheet>");
            using (var zip = new ZipArchive(File.Create(filePath), ZipArchiveMode.Create))
            {
                Entry(zip, "[Content_Types].xml", "<Types xmlns=\"http://schemas.openxmlformats.org/package/2006/content-types\">"
                    + "<Default Extension=\"rels\" ContentType=\"application/vnd.openxmlformats-package.relationships+xml\"/><Default Extension=\"xml\" ContentType=\"application/xml\"/>"
                    + "<Override PartName=\"/xl/workbook.xml\" ContentType=\"application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml\"/>"
                    + "<Override PartName=\"/xl/worksheets/sheet1.xml\" ContentType=\"application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml\"/></Types>");
                Entry(zip, "_rels/.rels", "<Relationships xmlns=\"" + PackageRelations + "\"><Relationship Id=\"rId1\" Type=\"" + Relations + "/officeDocument\" Target=\"xl/workbook.xml\"/></Relationships>");
                Entry(zip, "xl/workbook.xml", "<workbook xmlns=\"" + Sheet + "\" xmlns:r=\"" + Relations + "\"><sheets><sheet name=\"Sheet1\" sheetId=\"1\" r:id=\"rId1\"/></sheets></workbook>");
                Entry(zip, "xl/_rels/workbook.xml.rels", "<Relationships xmlns=\"" + PackageRelations + "\"><Relationship Id=\"rId1\" Type=\"" + Relations + "/worksheet\" Target=\"worksheets/sheet1.xml\"/></Relationships>");
                Entry(zip, "xl/worksheets/sheet1.xml", sheet.ToString());
            }
        }

        static object ExportValue(ColumnView view, int row, GridColumn column)
        {
            string text = view.GetRowCellDisplayText(row, column);
            decimal number;
            return Values.ToNumber(view.GetRowCellValue(row, column)).HasValue && decimal.TryParse(text, NumberStyles.Any, CultureInfo.CurrentCulture, out number) ? number : (object)text;
        }

        static void AppendRow(StringBuilder sheet, IEnumerable<object> cells)
        {
            sheet.Append("<row>");
            foreach (object cell in cells)
                sheet.Append(cell is decimal ? "<c><v>" + ((decimal)cell).ToString(CultureInfo.InvariantCulture) + "</v></c>"
                    : "<c t=\"inlineStr\"><is><t>" + SecurityElement.Escape(Convert.ToString(cell)) + "</t></is></c>");
            sheet.Append("</row>");
        }

        static void Entry(ZipArchive zip, string name, string text)
        {
            using (var writer = new StreamWriter(zip.CreateEntry(name).Open(), new UTF8Encoding(false))) writer.Write(text);
        }

        /// <summary>Shows the rows in a print preview: the view's caption, the column captions, the rows and the footer.</summary>
        public void ShowPrintPreview()
        {
            int next = 0;
            using (var printing = new PrintingSystemBase())
            using (var preview = new PagesPreviewForm(DocumentName, e => next = PrintPage(e, next, printing), NewPrintDocument))
                preview.ShowDialog(FindForm());
        }

        public void Print()
        {
            using (PrintDocument document = NewPrintDocument()) document.Print();
        }

        string DocumentName { get { return View == null ? Name : View.ViewCaption ?? Name; } }

        PrintDocument NewPrintDocument()
        {
            var document = new PrintDocument { DocumentName = DocumentName };
            int next = 0;
            var printing = new PrintingSystemBase();
            document.BeginPrint += (s, e) => next = 0;
            document.PrintPage += (s, e) => next = PrintPage(e, next, printing);
            document.Disposed += (s, e) => printing.Dispose();
            return document;
        }

        /// <summary>Prints the rows from the given one that fit the page; gives the first row left.</summary>
        int PrintPage(PrintPageEventArgs e, int row, PrintingSystemBase printing)
        {
            ColumnView view = View;
            var gridView = view as GridView;
            List<GridColumn> columns = view == null ? new List<GridColumn>() : view.ShownColumns();
            Rectangle bounds = e.MarginBounds;
            bool rtl = RightToLeft == RightToLeft.Yes;
            float total = columns.Sum(c => Math.Max(c.Width, 1));
            int line = Font.Height + 6, y = bounds.Top;
            var format = new StringFormat(rtl ? StringFormatFlags.DirectionRightToLeft | StringFormatFlags.NoWrap : StringFormatFlags.NoWrap)
            { LineAlignment = StringAlignment.Center, Trimming = StringTrimming.EllipsisCharacter };
            using (var bold = new Font(Font, FontStyle.Bold))
            {
                Action<Func<GridColumn, string>, Font> printLine = (text, font) =>
                {
                    float x = 0;
                    foreach (GridColumn column in columns)
                    {
                        float width = bounds.Width * Math.Max(column.Width, 1) / total;
                        e.Graphics.DrawString(text(column), font, Brushes.Black, new RectangleF(rtl ? bounds.Right - x - width : bounds.Left + x, y, width, line), format);
                        x += width;
                    }
                    y += line;
                };
                if (row == 0 && view != null && !string.IsNullOrEmpty(view.ViewCaption))
                {
                    e.Graphics.DrawString(view.ViewCaption, bold, Brushes.Black, new RectangleF(bounds.Left, y, bounds.Width, line), new StringFormat(format) { Alignment = StringAlignment.Center });
                    y += line;
                }
                printLine(c => c.DisplayCaption, bold);
                e.Graphics.DrawLine(Pens.Black, bounds.Left, y, bounds.Right, y);
                for (; row < source.Count && y + line <= bounds.Bottom; row++)
                {
                    int handle = row;
                    printLine(c => view.GetRowCellDisplayText(handle, c), Font);
                    if (gridView != null) gridView.OnAfterPrintRow(new PrintRowEventArgs(printing, y - bounds.Top, false));
                }
                e.HasMorePages = row < source.Count || footer.Visible && y + line > bounds.Bottom;
                if (!e.HasMorePages && footer.Visible)
                {
                    e.Graphics.DrawLine(Pens.Black, bounds.Left, y, bounds.Right, y);
                    printLine(FooterText, bold);
                }
            }
            return row;
        }
    }
}
