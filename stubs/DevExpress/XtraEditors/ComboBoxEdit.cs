// Stand-in for DevExpress (no registry serves it): the list editors. ComboBoxEdit and its kin drop down a list of
// Properties.Items; SearchLookUpEdit drops down a search box over the rows of Properties.DataSource and keeps the
// chosen row's ValueMember as its EditValue, showing its DisplayMember.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Globalization;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraEditors
{
    public class ComboBoxEdit : PopupBaseEdit
    {
        readonly ListBox list = new ListBox { IntegralHeight = false, BorderStyle = BorderStyle.None };
        int lastIndex = -1;

        public ComboBoxEdit()
        {
            list.Click += (s, e) => Pick();
            list.KeyDown += (s, e) => { if (e.KeyCode == Keys.Enter) Pick(); else OnListKeyDown(e); };
        }

        protected override RepositoryItem CreateRepositoryItem() { return new RepositoryItemComboBox(); }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemComboBox Properties { get { return (RepositoryItemComboBox)base.Properties; } }

        public event EventHandler SelectedIndexChanged;

        /// <summary>The item whose value is EditValue, or -1.</summary>
        public int SelectedIndex
        {
            get { return Properties.IndexOfValue(EditValue); }
            set { EditValue = value >= 0 && value < Properties.ItemCount ? Properties.ItemValue(value) : null; }
        }

        public object SelectedItem
        {
            get { int index = SelectedIndex; return index < 0 ? null : ItemAt(index); }
            set { SelectedIndex = IndexOfItem(value); }
        }

        protected virtual object ItemAt(int index) { return Properties.Items[index]; }

        protected virtual int IndexOfItem(object item) { return Properties.IndexOfValue(item); }

        protected override void OnEditValueChanged()
        {
            base.OnEditValueChanged();
            int index = SelectedIndex;
            if (index == lastIndex) return;
            lastIndex = index;
            if (!Loading) SelectedIndexChanged?.Invoke(this, EventArgs.Empty);
        }

        protected override void ApplyProperties()
        {
            base.ApplyProperties();
            lastIndex = SelectedIndex;
        }

        protected override bool HasPopup { get { return true; } }

        protected override Control PopupContent()
        {
            list.BeginUpdate();
            list.Items.Clear();
            // Items are listed in their stored order even when Properties.Sorted is true, whereas
            // DevExpress sorts the drop-down list in that case.
            for (int i = 0; i < Properties.ItemCount; i++) list.Items.Add(Properties.ItemText(i));
            list.EndUpdate();
            list.SelectedIndex = SelectedIndex;
            return list;
        }

        protected override Size PopupSize(Control content)
        {
            int rows = Math.Max(1, Math.Min(Properties.ItemCount, Properties.DropDownRows));
            return new Size(Width, rows * list.ItemHeight + 4);
        }

        protected virtual void OnListKeyDown(KeyEventArgs e) { }

        /// <summary>The item at the list's selection (the list shows Items in their order).</summary>
        protected int ListIndex { get { return list.SelectedIndex; } }

        protected void RefreshList() { PopupContent(); }

        void Pick()
        {
            int index = list.SelectedIndex;
            ClosePopup();
            if (index >= 0) SelectedIndex = index;
        }

        protected override void OnKeyDown(KeyEventArgs e)
        {
            base.OnKeyDown(e);
            if (e.Handled || e.Alt || (e.KeyCode != Keys.Up && e.KeyCode != Keys.Down) || Properties.ReadOnly || Properties.ItemCount == 0) return;
            int index = SelectedIndex + (e.KeyCode == Keys.Up ? -1 : 1);
            SelectedIndex = Math.Max(0, Math.Min(Properties.ItemCount - 1, index));
            e.Handled = true;
        }
    }

    public class ImageComboBoxEdit : ComboBoxEdit
    {
        protected override RepositoryItem CreateRepositoryItem() { return new RepositoryItemImageComboBox(); }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemImageComboBox Properties { get { return (RepositoryItemImageComboBox)base.Properties; } }

        protected override bool TextReadOnly { get { return true; } }

        protected override object ItemAt(int index) { return Properties.Items[index]; }

        protected override int IndexOfItem(object item) { return Properties.Items.IndexOf(item as ImageComboBoxItem); }
    }

    /// <summary>A combo of recently used texts; Delete in its list takes the item off, unless RemovingMRUItem cancels.</summary>
    public class MRUEdit : ComboBoxEdit
    {
        protected override RepositoryItem CreateRepositoryItem() { return new RepositoryItemMRUEdit(); }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemMRUEdit Properties { get { return (RepositoryItemMRUEdit)base.Properties; } }

        protected override void OnListKeyDown(KeyEventArgs e)
        {
            if (e.KeyCode != Keys.Delete || ListIndex < 0) return;
            Properties.RemoveItem(this, Properties.Items[ListIndex]);
            RefreshList();
        }
    }

    public class LookUpEditBase : PopupBaseEdit
    {
        protected override RepositoryItem CreateRepositoryItem() { return new RepositoryItemLookUpEditBase(); }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemLookUpEditBase Properties { get { return (RepositoryItemLookUpEditBase)base.Properties; } }

        protected override bool TextReadOnly { get { return true; } }
    }

    /// <summary>A lookup whose drop-down lists the rows of DataSource under a search box that filters them.</summary>
    public class SearchLookUpEdit : LookUpEditBase
    {
        static readonly EditorButton clear = new EditorButton(ButtonPredefines.Clear);
        readonly Panel panel = new Panel { Size = new Size(400, 300) };
        readonly TextBox search = new TextBox { Dock = DockStyle.Top };
        readonly DataGridView grid = new DataGridView
        {
            Dock = DockStyle.Fill, ReadOnly = true, AllowUserToAddRows = false, AllowUserToDeleteRows = false, RowHeadersVisible = false,
            SelectionMode = DataGridViewSelectionMode.FullRowSelect, MultiSelect = false, AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        };

        public SearchLookUpEdit()
        {
            panel.Controls.Add(grid);
            panel.Controls.Add(search);
            search.TextChanged += (s, e) => FillGrid();
            search.KeyDown += (s, e) => { if (e.KeyCode == Keys.Down) grid.Focus(); else if (e.KeyCode == Keys.Enter) Pick(); };
            grid.CellDoubleClick += (s, e) => { if (e.RowIndex >= 0) Pick(); };
            grid.KeyDown += (s, e) => { if (e.KeyCode == Keys.Enter) { Pick(); e.Handled = true; } };
            grid.DataBindingComplete += (s, e) => ShowColumns();
        }

        protected override RepositoryItem CreateRepositoryItem() { return new RepositoryItemSearchLookUpEdit(); }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemSearchLookUpEdit Properties { get { return (RepositoryItemSearchLookUpEdit)base.Properties; } }

        protected override bool HasPopup { get { return true; } }

        protected override IEnumerable<EditorButton> ExtraButtons()
        {
            if (Properties.ShowClearButton) yield return clear;
        }

        protected override void OnEditorButtonClick(EditorButton button)
        {
            if (button == clear) EditValue = null;
            else base.OnEditorButtonClick(button);
        }

        protected override Control PopupContent()
        {
            search.Text = "";
            FillGrid();
            search.Select();
            return panel;
        }

        /// <summary>
        /// The popup is 300 pixels high and at least 400 wide, or as wide as the editor if that is
        /// wider. Properties.PopupFormSize is not read here, whereas DevExpress sizes a lookup's
        /// popup from it.
        /// </summary>
        protected override Size PopupSize(Control content) { return new Size(Math.Max(Width, 400), 300); }

        /// <summary>Shows the rows that have the search text in some field.</summary>
        void FillGrid()
        {
            string text = search.Text.Trim();
            IList rows = Properties.Rows;
            var view = rows as DataView;
            if (view != null)
            {
                var filtered = new DataView(view.Table) { RowFilter = Values.RowFilter(view.Table.Columns.Cast<DataColumn>(), text) };
                grid.DataSource = filtered;
            }
            else
            {
                var found = new ArrayList();
                foreach (object row in rows)
                    if (text.Length == 0 || TypeDescriptor.GetProperties(row).Cast<PropertyDescriptor>().Any(p => Contains(p.GetValue(row), text))) found.Add(row);
                grid.DataSource = found;
            }
            SelectRow(Properties.GetRowByKeyValue(EditValue));
        }

        static bool Contains(object value, string text)
        {
            return Convert.ToString(value, CultureInfo.CurrentCulture).IndexOf(text, StringComparison.CurrentCultureIgnoreCase) >= 0;
        }

        void SelectRow(object row)
        {
            var view = row as DataRowView;
            foreach (DataGridViewRow gridRow in grid.Rows)
            {
                var bound = gridRow.DataBoundItem as DataRowView;
                if (gridRow.DataBoundItem == row || (bound != null && view != null && bound.Row == view.Row))
                {
                    gridRow.Selected = true;
                    grid.CurrentCell = gridRow.Cells.Cast<DataGridViewCell>().FirstOrDefault(c => c.Visible);
                    return;
                }
            }
        }

        /// <summary>Shows the columns the grid stand-in names for the popup (all of them when it names none).</summary>
        void ShowColumns()
        {
            List<KeyValuePair<string, string>> columns = Properties.PopupColumns();
            if (columns.Count == 0) return;
            foreach (DataGridViewColumn column in grid.Columns)
            {
                int index = columns.FindIndex(c => c.Key == column.DataPropertyName);
                column.Visible = index >= 0;
                if (index < 0) continue;
                column.HeaderText = columns[index].Value;
                column.DisplayIndex = Math.Min(index, grid.Columns.Count - 1);
            }
        }

        void Pick()
        {
            DataGridViewRow row = grid.CurrentRow ?? (grid.SelectedRows.Count > 0 ? grid.SelectedRows[0] : null);
            if (row == null) return;
            ClosePopup();
            EditValue = Values.Field(row.DataBoundItem, Properties.ValueMember);
        }
    }
}
