// Stand-in for DevExpress (no registry serves it): the DataGridView that the grid and the tree list of this
// stand-in show their rows in. It runs in virtual mode: its owner gives each cell's text, and the cells are never
// edited by the DataGridView itself. An editable cell is edited in the editor that its column's repository item
// makes (a text editor where there is none), placed over the cell; a check cell toggles on a click or Space.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraGrid
{
    /// <summary>What the cell grid asks of the control that shows it.</summary>
    internal interface ICellOwner
    {
        string CellText(int row, int column);
        object CellValue(int row, int column);
        /// <summary>The repository item that edits the cell, or null where the cell is not edited now.</summary>
        RepositoryItem EditorFor(int row, int column);
        /// <summary>Takes a value the user entered; false, with the error to show, when it is refused.</summary>
        bool PutCellValue(int row, int column, object value, out string error);
    }

    internal class CellGrid : DataGridView
    {
        readonly ICellOwner owner;
        readonly Dictionary<RepositoryItem, BaseEdit> editors = new Dictionary<RepositoryItem, BaseEdit>();
        BaseEdit editor;
        int editRow, editColumn;

        public CellGrid(ICellOwner owner)
        {
            this.owner = owner;
            VirtualMode = true;
            ReadOnly = true;
            AllowUserToAddRows = false;
            AllowUserToDeleteRows = false;
            AllowUserToResizeRows = false;
            AutoGenerateColumns = false;
            RowHeadersVisible = false;
            SelectionMode = DataGridViewSelectionMode.FullRowSelect;
            MultiSelect = false;
            BackgroundColor = SystemColors.Window;
            BorderStyle = BorderStyle.None;
            Dock = DockStyle.Fill;
            StandardTab = true;
        }

        /// <summary>The editor of an editable cell whose column names none.</summary>
        internal RepositoryItemTextEdit TextItem { get; } = new RepositoryItemTextEdit();

        /// <summary>The column of row check boxes that select rows, or null.</summary>
        internal DataGridViewColumn SelectorColumn { get; set; }

        /// <summary>The DataGridView column that shows a stand-in column (its Tag).</summary>
        internal DataGridViewColumn ColumnOf(object tag)
        {
            foreach (DataGridViewColumn column in Columns)
                if (column.Tag == tag) return column;
            return null;
        }

        internal bool IsEditing { get { return editor != null; } }

        /// <summary>Shows the columns in the given order; where right-to-left, in reverse order and right-aligned, as Mono's
        /// DataGridView does not mirror them itself. The first one given stays the first shown.</summary>
        internal void ShowColumns(IEnumerable<DataGridViewColumn> columns)
        {
            bool mirror = RightToLeft == RightToLeft.Yes && Type.GetType("Mono.Runtime") != null;
            FirstColumn = null; // the columns are shown anew (Mono's Columns.Clear tells no column of its removal)
            foreach (DataGridViewColumn column in columns)
            {
                if (mirror) Columns.Insert(0, column);
                else Columns.Add(column);
                if (FirstColumn == null) FirstColumn = column;
                int align = (int)column.DefaultCellStyle.Alignment;
                if (mirror && (align & 0x111) != 0) column.DefaultCellStyle.Alignment = (DataGridViewContentAlignment)(align * 4);
                else if (mirror && (align & 0x444) != 0) column.DefaultCellStyle.Alignment = (DataGridViewContentAlignment)(align / 4);
            }
            if (mirror) DefaultCellStyle.Alignment = ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
        }

        /// <summary>The column shown first.</summary>
        internal DataGridViewColumn FirstColumn { get; private set; }

        protected override void OnColumnRemoved(DataGridViewColumnEventArgs e)
        {
            base.OnColumnRemoved(e);
            if (e.Column == FirstColumn) FirstColumn = null;
        }

        protected override void OnCellValueNeeded(DataGridViewCellValueEventArgs e)
        {
            base.OnCellValueNeeded(e);
            if (e.RowIndex >= RowCount) return;
            e.Value = Columns[e.ColumnIndex] == SelectorColumn ? (Rows.SharedRow(e.RowIndex).State & DataGridViewElementStates.Selected) != 0 ? "\u2611" : "\u2610"
                : owner.CellText(e.RowIndex, e.ColumnIndex);
        }

        /// <summary>True while rows are chosen by a click or by the view's own calls: with row check boxes, moving the
        /// current row alone selects none, as in DevExpress's check box selection.</summary>
        internal bool Choosing { get; set; }

        protected override void SetSelectedRowCore(int rowIndex, bool selected)
        {
            if (!selected || SelectorColumn == null || Choosing) base.SetSelectedRowCore(rowIndex, selected);
        }

        protected override void OnMouseDown(MouseEventArgs e)
        {
            Choosing = true;
            try { base.OnMouseDown(e); }
            finally { Choosing = false; }
        }

        protected override void OnCellMouseDown(DataGridViewCellMouseEventArgs e)
        {
            if (e.RowIndex < 0 || e.ColumnIndex < 0 || Columns[e.ColumnIndex] != SelectorColumn) { base.OnCellMouseDown(e); return; }
            Rows[e.RowIndex].Selected = !Rows[e.RowIndex].Selected;
            InvalidateRow(e.RowIndex);
        }

        protected override void OnCellClick(DataGridViewCellEventArgs e)
        {
            base.OnCellClick(e);
            if (e.RowIndex >= 0 && e.ColumnIndex >= 0 && Columns[e.ColumnIndex] != SelectorColumn) ShowEditor(e.RowIndex, e.ColumnIndex, null);
        }

        protected override void OnKeyDown(KeyEventArgs e)
        {
            if (CurrentCell != null && !IsEditing && (e.KeyCode == Keys.F2 || e.KeyCode == Keys.Space && !e.Control))
            {
                e.Handled = ShowEditor(CurrentCell.RowIndex, CurrentCell.ColumnIndex, null);
                if (e.Handled) return;
            }
            base.OnKeyDown(e);
        }

        protected override void OnKeyPress(KeyPressEventArgs e)
        {
            base.OnKeyPress(e);
            if (!e.Handled && CurrentCell != null && !IsEditing && !char.IsControl(e.KeyChar) && e.KeyChar != ' ')
                e.Handled = ShowEditor(CurrentCell.RowIndex, CurrentCell.ColumnIndex, e.KeyChar.ToString());
        }

        protected override void OnScroll(ScrollEventArgs e)
        {
            CloseEditor(true);
            base.OnScroll(e);
        }

        protected override void OnColumnWidthChanged(DataGridViewColumnEventArgs e)
        {
            CloseEditor(true);
            base.OnColumnWidthChanged(e);
        }

        /// <summary>Edits a cell: a check cell toggles, any other opens its editor (with the typed text, if any).</summary>
        internal bool ShowEditor(int row, int column, string typed)
        {
            if (IsEditing || row < 0 || row >= RowCount) return false;
            RepositoryItem item = owner.EditorFor(row, column);
            if (item == null || item.ReadOnly) return false;
            if (item is RepositoryItemCheckEdit)
            {
                if (typed == null) Put(row, column, !Values.IsTrue(owner.CellValue(row, column)));
                return typed == null;
            }
            BaseEdit edit = Editor(item);
            object value = owner.CellValue(row, column);
            edit.EditValue = value is DBNull ? null : value;
            if (typed != null) edit.Text = typed;
            editRow = row;
            editColumn = column;
            editor = edit;
            edit.Bounds = GetCellDisplayRectangle(column, row, false);
            edit.Visible = true;
            edit.BringToFront();
            edit.Focus();
            return true;
        }

        /// <summary>Closes the open editor, first putting its value in the cell when post is true; the grid takes the
        /// focus the editor had, unless the editor is losing it to another control.</summary>
        internal void CloseEditor(bool post, bool leaving = false)
        {
            BaseEdit edit = editor;
            if (edit == null) return;
            editor = null;
            if (post && editRow < RowCount) Put(editRow, editColumn, edit.EditValue);
            bool focused = edit.ContainsFocus;
            edit.Visible = false;
            if (focused && !leaving) Focus();
        }

        void Put(int row, int column, object value)
        {
            string error;
            bool taken = owner.PutCellValue(row, column, value, out error);
            Rows[row].Cells[column].ErrorText = taken ? "" : error;
            InvalidateRow(row);
        }

        BaseEdit Editor(RepositoryItem item)
        {
            BaseEdit edit;
            if (editors.TryGetValue(item, out edit)) return edit;
            edit = item.CreateEditor();
            edit.Visible = false;
            edit.Leave += (s, e) => { if (editor == s) CloseEditor(true, true); };
            edit.KeyDown += (s, e) =>
            {
                if (editor != s || (e.KeyCode != Keys.Enter && e.KeyCode != Keys.Escape)) return;
                CloseEditor(e.KeyCode == Keys.Enter);
                e.Handled = true;
            };
            Controls.Add(edit);
            editors.Add(item, edit);
            return edit;
        }

        /// <summary>Sizes the columns to their contents (their share of the width where the columns fill it).</summary>
        internal void BestFit()
        {
            DataGridViewAutoSizeColumnMode mode = RowCount > 1000 ? DataGridViewAutoSizeColumnMode.DisplayedCells : DataGridViewAutoSizeColumnMode.AllCells;
            foreach (DataGridViewColumn column in Columns)
            {
                if (column == SelectorColumn) continue;
                int width = column.GetPreferredWidth(mode, true);
                if (AutoSizeColumnsMode == DataGridViewAutoSizeColumnsMode.Fill) column.FillWeight = Math.Max(width, 1);
                else column.Width = Math.Max(width, column.MinimumWidth);
            }
        }

        /// <summary>Paints a footer below the grid: under each column the text given for its Tag.</summary>
        internal void PaintFooter(Control footer, PaintEventArgs e, Func<object, string> text)
        {
            TextFormatFlags flags = TextFormatFlags.VerticalCenter | TextFormatFlags.EndEllipsis
                | (RightToLeft == RightToLeft.Yes ? TextFormatFlags.Right | TextFormatFlags.RightToLeft : TextFormatFlags.Left);
            foreach (DataGridViewColumn column in Columns)
            {
                Rectangle r = GetColumnDisplayRectangle(column.Index, false);
                if (column.Tag != null && r.Width > 0) TextRenderer.DrawText(e.Graphics, text(column.Tag), footer.Font, new Rectangle(r.X, 0, r.Width, footer.Height), footer.ForeColor, flags);
            }
        }

        /// <summary>The text a cell value shows under a column's editor and display format.</summary>
        internal static string DisplayText(object value, RepositoryItem edit, FormatInfo format)
        {
            string plain = Values.IsNull(value) ? "" : Convert.ToString(value, CultureInfo.CurrentCulture);
            string text = edit == null ? plain : edit.GetDisplayText(value);
            return format != null && !format.IsEmpty && text == plain ? format.GetDisplayText(value) : text;
        }

        /// <summary>Puts an appearance's settings on a cell style.</summary>
        internal static void Apply(AppearanceObject appearance, DataGridViewCellStyle style)
        {
            if (appearance.Font != null) style.Font = appearance.Font;
            if (!appearance.ForeColor.IsEmpty) style.ForeColor = appearance.ForeColor;
            if (!appearance.BackColor.IsEmpty) style.BackColor = appearance.BackColor;
            ContentAlignment align = appearance.ContentAlign(0);
            if (align != 0) style.Alignment = (DataGridViewContentAlignment)align;
        }

        /// <summary>A value converted to a field's type: null for an empty value, DBNull where the field is a DataRow's.</summary>
        internal static object ConvertTo(object value, Type type, bool dataRow)
        {
            if (Values.IsNull(value) || value is string && ((string)value).Length == 0 && type != typeof(string))
                return dataRow ? (object)DBNull.Value : null;
            type = Nullable.GetUnderlyingType(type) ?? type;
            if (type == typeof(object) || type.IsInstanceOfType(value)) return value;
            if (type == typeof(bool) && !(value is string)) return Values.IsTrue(value);
            if (type.IsEnum) return Enum.ToObject(type, Convert.ToInt64(value, CultureInfo.CurrentCulture));
            return Convert.ChangeType(value, type, CultureInfo.CurrentCulture);
        }
    }
}
