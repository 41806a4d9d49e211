// Stand-in for DevExpress (no registry serves it): the grid's views. A view holds the columns and reads its rows
// from its GridControl's data source (or, as a lookup's popup view, from the lookup's DataSource). A row handle is
// the row's place in the rows as the grid shows them, sorted and filtered. A row the user edits or adds is posted
// (ValidateRow, then RowUpdated) when the focus leaves it.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Linq;
using DevExpress.Data;
using DevExpress.Utils;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Grid;

namespace DevExpress.XtraGrid.Views.Base
{
    public enum ShowButtonModeEnum { Default, ShowAlways, ShowForFocusedRow, ShowForFocusedCell, ShowOnlyInEditor }

    /// <summary>Options whose change the grid shows.</summary>
    public class ViewBaseOptions
    {
        internal Action Changed;

        protected void Set<T>(ref T field, T value)
        {
            field = value;
            Changed?.Invoke();
        }
    }

    public class BaseView : Component, ISupportInitialize
    {
        int initCount;

        public string Name { get; set; }
        public string ViewCaption { get; set; }
        public GridControl GridControl { get; set; }

        public event EventHandler DoubleClick;

        /// <summary>True between BeginInit and EndInit.</summary>
        public bool IsLoading { get { return initCount > 0; } }

        public void BeginInit() { initCount++; }

        public void EndInit()
        {
            if (initCount == 0 || --initCount > 0) return;
            OnEndInit();
        }

        protected virtual void OnEndInit() { if (GridControl != null) GridControl.OnViewChanged(this); }

        /// <summary>Focuses the grid.</summary>
        public bool Focus() { return GridControl != null && GridControl.FocusGrid(); }

        /// <summary>Raised for a double click on a row.</summary>
        internal virtual void OnRowDoubleClick(int rowHandle) { DoubleClick?.Invoke(this, EventArgs.Empty); }
    }

    public class ColumnView : BaseView
    {
        static readonly IList none = new object[0];
        int editedRow = DataController.InvalidRow;
        int groupCount;

        public ColumnView()
        {
            Columns = new GridColumnCollection(this);
            SortInfo = new GridColumnSortInfoCollection();
        }

        public event FocusedRowChangedEventHandler FocusedRowChanged;
        public event FocusedRowObjectChangedEventHandler FocusedRowObjectChanged;
        public event CellValueChangedEventHandler CellValueChanged;
        public event CustomColumnDisplayTextEventHandler CustomColumnDisplayText;
        public event ValidateRowEventHandler ValidateRow;
        public event RowObjectEventHandler RowUpdated;
        public event InitNewRowEventHandler InitNewRow;
        public event RowDeletingEventHandler RowDeleting;
        public event RowDeletedEventHandler RowDeleted;
        public event SelectionChangedEventHandler SelectionChanged;
        public event CancelEventHandler ShowingEditor;
        public event BaseContainerValidateEditorEventHandler ValidatingEditor;
        public event EventHandler RowCountChanged;

        public GridColumnCollection Columns { get; private set; }
        public GridColumnSortInfoCollection SortInfo { get; private set; }

        /// <summary>The lookup whose drop-down this view describes.</summary>
        internal RepositoryItemLookUpEditBase LookUp { get; set; }

        /// <summary>The rows, in the order the grid shows them.</summary>
        internal IList List
        {
            get
            {
                if (GridControl != null) return GridControl.List;
                return LookUp != null ? LookUp.Rows : none;
            }
        }

        internal object Row(int rowHandle)
        {
            IList list = List;
            return rowHandle >= 0 && rowHandle < list.Count ? list[rowHandle] : null;
        }

        protected override void OnEndInit()
        {
            NormalizeVisibleIndexes();
            for (int i = 0; i < groupCount && i < SortInfo.Count; i++) SortInfo[i].Column.GroupIndex = i;
            base.OnEndInit();
        }

        // ---- rows and cells ----

        public int RowCount { get { return List.Count; } }
        /// <summary>The number of data rows, which here are all the rows: no group row takes a handle.</summary>
        public int DataRowCount { get { return RowCount; } }
        public bool IsDataRow(int rowHandle) { return rowHandle >= 0 && rowHandle < RowCount; }
        /// <summary>The handle of the row at a visible index (the same number here).</summary>
        public int GetRowHandle(int visibleIndex) { return visibleIndex; }

        /// <summary>
        /// Here a row counts as new when it is a DataRowView that is still new. DevExpress instead
        /// compares the handle with the grid's special new-item row handle.
        /// </summary>
        public bool IsNewItemRow(int rowHandle)
        {
            var view = Row(rowHandle) as DataRowView;
            return view != null && view.IsNew;
        }

        public DataRow GetDataRow(int rowHandle)
        {
            object row = Row(rowHandle);
            var view = row as DataRowView;
            return view != null ? view.Row : row as DataRow;
        }

        public object GetFocusedRow() { return Row(FocusedRowHandle); }

        public object GetRowCellValue(int rowHandle, string fieldName) { return Values.Field(Row(rowHandle), fieldName); }
        public object GetRowCellValue(int rowHandle, GridColumn column) { return column == null ? null : GetRowCellValue(rowHandle, column.FieldName); }
        public object GetFocusedRowCellValue(string fieldName) { return GetRowCellValue(FocusedRowHandle, fieldName); }
        public object GetFocusedRowCellValue(GridColumn column) { return GetRowCellValue(FocusedRowHandle, column); }

        public string GetRowCellDisplayText(int rowHandle, GridColumn column)
        {
            if (column == null) return "";
            object value = GetRowCellValue(rowHandle, column);
            string text = CellGrid.DisplayText(value, column.ColumnEdit, column.DisplayFormat);
            if (CustomColumnDisplayText == null) return text;
            var e = new CustomColumnDisplayTextEventArgs(column, value, text);
            CustomColumnDisplayText(this, e);
            return e.DisplayText;
        }

        public string GetRowCellDisplayText(int rowHandle, string fieldName)
        {
            GridColumn column = Columns[fieldName];
            return column != null ? GetRowCellDisplayText(rowHandle, column) : CellGrid.DisplayText(GetRowCellValue(rowHandle, fieldName), null, null);
        }

        public string GetFocusedRowCellDisplayText(GridColumn column) { return GetRowCellDisplayText(FocusedRowHandle, column); }

        public void SetRowCellValue(int rowHandle, GridColumn column, object value) { if (column != null) SetRowCellValue(rowHandle, column.FieldName, value, column); }
        public void SetRowCellValue(int rowHandle, string fieldName, object value) { SetRowCellValue(rowHandle, fieldName, value, Columns[fieldName]); }

        /// <summary>Sets a field of a row (converted to the field's type) and raises CellValueChanged.</summary>
        void SetRowCellValue(int rowHandle, string fieldName, object value, GridColumn column)
        {
            object row = Row(rowHandle);
            if (row == null) return;
            var view = row as DataRowView;
            DataRow dataRow = view != null ? view.Row : row as DataRow;
            if (dataRow != null)
            {
                if (!dataRow.Table.Columns.Contains(fieldName)) return;
                object converted = CellGrid.ConvertTo(value, dataRow.Table.Columns[fieldName].DataType, true);
                if (view != null) view[fieldName] = converted;
                else dataRow[fieldName] = converted;
            }
            else
            {
                PropertyDescriptor property = TypeDescriptor.GetProperties(row).Find(fieldName, true);
                if (property == null || property.IsReadOnly) return;
                property.SetValue(row, CellGrid.ConvertTo(value, property.PropertyType, false));
            }
            CellValueChanged?.Invoke(this, new CellValueChangedEventArgs(rowHandle, column, value));
            if (GridControl != null) GridControl.RefreshRow(rowHandle);
        }

        public void SetFocusedRowCellValue(GridColumn column, object value) { SetRowCellValue(FocusedRowHandle, column, value); }

        /// <summary>The first row whose field holds the value, or DataController.InvalidRow.</summary>
        public int LocateByValue(string fieldName, object value)
        {
            for (int i = 0; i < RowCount; i++)
                if (Values.Same(GetRowCellValue(i, fieldName), value)) return i;
            return DataController.InvalidRow;
        }

        // ---- focus and selection ----

        public int FocusedRowHandle
        {
            get
            {
                int position = GridControl == null ? -1 : GridControl.Source.Position;
                return position >= 0 && position < RowCount ? position : DataController.InvalidRow;
            }
            // A handle outside 0 to RowCount - 1 leaves the focus where it was, and so does a
            // ValidateRow that refuses to post the edited row. DevExpress also accepts its special
            // handles, such as a group row's or the new-item row's.
            set { if (GridControl != null && IsDataRow(value) && PostRow()) GridControl.Source.Position = value; }
        }

        public GridColumn FocusedColumn
        {
            get { return GridControl == null ? null : GridControl.FocusedColumn; }
            set { if (GridControl != null) GridControl.FocusedColumn = value; }
        }

        public GridColumn GetNearestCanFocusedColumn(GridColumn column)
        {
            List<GridColumn> shown = ShownColumns();
            return shown.Contains(column) ? column : shown.FirstOrDefault();
        }

        public int[] GetSelectedRows() { return GridControl == null ? new int[0] : GridControl.SelectedRows(); }
        public int SelectedRowsCount { get { return GetSelectedRows().Length; } }
        public bool IsRowSelected(int rowHandle) { return GetSelectedRows().Contains(rowHandle); }
        public void SelectRow(int rowHandle) { if (GridControl != null) GridControl.Select(rowHandle, true); }
        public void SelectAll() { if (GridControl != null) GridControl.Select(-1, true); }
        public void ClearSelection() { if (GridControl != null) GridControl.Select(-1, false); }

        internal void OnFocusedRowChanged(int previous, int focused)
        {
            FocusedRowChanged?.Invoke(this, new FocusedRowChangedEventArgs(previous, focused));
            FocusedRowObjectChanged?.Invoke(this, new FocusedRowObjectChangedEventArgs(focused, Row(focused)));
        }

        internal void OnSelectionChanged() { SelectionChanged?.Invoke(this, new SelectionChangedEventArgs()); }
        internal void OnRowCountChanged() { RowCountChanged?.Invoke(this, EventArgs.Empty); }

        // ---- editing ----

        /// <summary>False where the view takes no edits.</summary>
        internal virtual bool Editable { get { return true; } }

        /// <summary>The editor of a cell the user may edit now (ShowingEditor may refuse), or null.</summary>
        internal RepositoryItem EditorFor(GridColumn column, RepositoryItem textEditor)
        {
            if (!Editable || !column.OptionsColumn.AllowEdit || column.OptionsColumn.ReadOnly) return null;
            var e = new CancelEventArgs();
            ShowingEditor?.Invoke(this, e);
            return e.Cancel ? null : column.ColumnEdit ?? textEditor;
        }

        /// <summary>Takes a value the user entered in a cell, after ValidatingEditor.</summary>
        internal bool PutCellValue(int rowHandle, GridColumn column, object value, out string error)
        {
            error = null;
            if (Values.Same(value, GetRowCellValue(rowHandle, column)) || (Values.IsNull(value) || "".Equals(value)) && Values.IsNull(GetRowCellValue(rowHandle, column))) return true;
            var e = new BaseContainerValidateEditorEventArgs(value);
            ValidatingEditor?.Invoke(this, e);
            if (!e.Valid) { error = string.IsNullOrEmpty(e.ErrorText) ? "Invalid value" : e.ErrorText; return false; }
            if (editedRow != rowHandle && !PostRow()) return false;
            var editable = Row(rowHandle) as IEditableObject;
            if (editable != null) editable.BeginEdit();
            editedRow = rowHandle;
            try { SetRowCellValue(rowHandle, column, e.Value); }
            catch (Exception ex) when (ex is FormatException || ex is InvalidCastException || ex is OverflowException || ex is ArgumentException)
            {
                error = ex.Message;
                return false;
            }
            return true;
        }

        /// <summary>Posts the row the user changed: ValidateRow, then its edit ends and RowUpdated follows. False when refused.</summary>
        internal bool PostRow()
        {
            int handle = editedRow;
            if (!IsDataRow(handle)) { editedRow = DataController.InvalidRow; return true; }
            object row = Row(handle);
            var e = new ValidateRowEventArgs(handle, row);
            ValidateRow?.Invoke(this, e);
            if (!e.Valid) return false;
            editedRow = DataController.InvalidRow;
            var editable = row as IEditableObject;
            if (editable != null) editable.EndEdit();
            if (GridControl != null) GridControl.ClearErrors(handle);
            RowUpdated?.Invoke(this, new RowObjectEventArgs(List.IndexOf(row), row));
            return true;
        }

        /// <summary>Drops the changes of the row the user changed (a new row goes away).</summary>
        internal void CancelRow()
        {
            var editable = Row(editedRow) as IEditableObject;
            if (GridControl != null) GridControl.ClearErrors(editedRow);
            editedRow = DataController.InvalidRow;
            if (editable != null) editable.CancelEdit();
        }

        /// <summary>Adds a row at the end, focuses it and raises InitNewRow.</summary>
        internal void AddNewRow()
        {
            if (GridControl == null || !Editable || !PostRow()) return;
            object row = GridControl.Source.AddNew();
            editedRow = List.IndexOf(row);
            GridControl.Source.Position = editedRow;
            InitNewRow?.Invoke(this, new InitNewRowEventArgs(editedRow));
            GridControl.RefreshRow(editedRow);
        }

        /// <summary>Deletes a row unless a RowDeleting handler cancels, then raises RowDeleted.</summary>
        public void DeleteRow(int rowHandle)
        {
            object row = Row(rowHandle);
            if (row == null || GridControl == null) return;
            var e = new RowDeletingEventArgs(rowHandle, row);
            RowDeleting?.Invoke(this, e);
            if (e.Cancel) return;
            if (rowHandle == editedRow) editedRow = DataController.InvalidRow;
            var view = row as DataRowView;
            if (view != null) view.Delete();
            else GridControl.Source.RemoveAt(rowHandle);
            RowDeleted?.Invoke(this, new RowDeletedEventArgs());
        }

        public void SetColumnError(GridColumn column, string errorText)
        {
            if (GridControl != null) GridControl.SetError(FocusedRowHandle, column, errorText);
        }

        // ---- columns, sorting and grouping ----

        /// <summary>The visible columns in their order.</summary>
        internal List<GridColumn> VisibleColumns()
        {
            return Columns.Where(c => c.VisibleIndex >= 0).OrderBy(c => c.VisibleIndex).ToList();
        }

        /// <summary>The columns the grid shows: the grouped ones first (the stand-in shows no group rows), then the visible ones.</summary>
        internal virtual List<GridColumn> ShownColumns()
        {
            List<GridColumn> grouped = GroupedColumns();
            return grouped.Concat(VisibleColumns().Except(grouped)).ToList();
        }

        List<GridColumn> GroupedColumns() { return Columns.Where(c => c.GroupIndex >= 0).OrderBy(c => c.GroupIndex).ToList(); }

        void NormalizeVisibleIndexes()
        {
            List<GridColumn> shown = VisibleColumns();
            for (int i = 0; i < shown.Count; i++) shown[i].SetVisibleIndex(i);
        }

        internal void MoveColumn(GridColumn column, int visibleIndex)
        {
            List<GridColumn> shown = VisibleColumns();
            shown.Remove(column);
            column.SetVisibleIndex(-1);
            if (visibleIndex >= 0) shown.Insert(Math.Min(visibleIndex, shown.Count), column);
            for (int i = 0; i < shown.Count; i++) shown[i].SetVisibleIndex(i);
            OnColumnChanged();
        }

        /// <summary>Shows the columns again after one of them changed.</summary>
        internal void OnColumnChanged() { if (!IsLoading && GridControl != null) GridControl.OnViewChanged(this); }

        /// <summary>Grouped columns first, then the sorted ones by SortIndex.</summary>
        public GridColumnReadOnlyCollection SortedColumns
        {
            get
            {
                List<GridColumn> grouped = GroupedColumns();
                return new GridColumnReadOnlyCollection(grouped.Concat(Columns.Where(c => c.SortOrder != ColumnSortOrder.None && !grouped.Contains(c)).OrderBy(c => c.SortIndex)).ToList());
            }
        }

        public int GroupCount
        {
            get { return IsLoading ? groupCount : GroupedColumns().Count; }
            set { groupCount = value; }
        }

        public void ClearSorting() { foreach (GridColumn column in Columns) if (column.GroupIndex < 0) column.SortOrder = ColumnSortOrder.None; }
        public void ClearGrouping() { foreach (GridColumn column in Columns) column.GroupIndex = -1; }

        // ---- summaries ----

        /// <summary>A summary of a field over the rows; Custom asks the CustomSummaryCalculate handlers.</summary>
        internal object CalcSummary(GridSummaryItem item, string fieldName)
        {
            IList rows = List;
            decimal sum = 0;
            int count = 0;
            object min = null, max = null;
            switch (item.SummaryType)
            {
                case SummaryItemType.None: return null;
                case SummaryItemType.Count: return rows.Count;
                // DevExpress raises CustomSummaryCalculate in stages: once to start, once for each
                // row and once to finalize. Here it is raised a single time with no row handle,
                // and whatever the handler puts in TotalValue is the result.
                case SummaryItemType.Custom:
                    var e = new CustomSummaryEventArgs(DataController.InvalidRow, false, null);
                    OnCustomSummary(e);
                    return e.TotalValue;
            }
            foreach (object row in rows)
            {
                object value = Values.Field(row, fieldName);
                if (Values.IsNull(value)) continue;
                count++;
                sum += Values.ToDecimal(value);
                if (min == null || Comparer.Default.Compare(value, min) < 0) min = value;
                if (max == null || Comparer.Default.Compare(value, max) > 0) max = value;
            }
            switch (item.SummaryType)
            {
                case SummaryItemType.Sum: return sum;
                case SummaryItemType.Average: return count == 0 ? null : (object)(sum / count);
                case SummaryItemType.Min: return min;
                default: return max;
            }
        }

        internal virtual void OnCustomSummary(CustomSummaryEventArgs e) { }
    }

    public class CellValueChangedEventArgs : EventArgs
    {
        public CellValueChangedEventArgs(int rowHandle, GridColumn column, object value)
        {
            RowHandle = rowHandle;
            Column = column;
            Value = value;
        }

        public int RowHandle { get; private set; }
        public GridColumn Column { get; private set; }
        public object Value { get; private set; }
    }

    public class CustomColumnDisplayTextEventArgs : EventArgs
    {
        public CustomColumnDisplayTextEventArgs(GridColumn column, object value, string displayText)
        {
            Column = column;
            Value = value;
            DisplayText = displayText;
        }

        public GridColumn Column { get; private set; }
        public object Value { get; private set; }
        public string DisplayText { get; set; }
    }

    public class FocusedRowChangedEventArgs : EventArgs
    {
        public FocusedRowChangedEventArgs(int prevFocusedRowHandle, int focusedRowHandle)
        {
            PrevFocusedRowHandle = prevFocusedRowHandle;
            FocusedRowHandle = focusedRowHandle;
        }

        public int PrevFocusedRowHandle { get; private set; }
        public int FocusedRowHandle { get; private set; }
    }

    public class FocusedRowObjectChangedEventArgs : EventArgs
    {
        public FocusedRowObjectChangedEventArgs(int focusedRowHandle, object row)
        {
            FocusedRowHandle = focusedRowHandle;
            Row = row;
        }

        public int FocusedRowHandle { get; private set; }
        public object Row { get; private set; }
    }

    public class RowObjectEventArgs : EventArgs
    {
        public RowObjectEventArgs(int rowHandle, object row)
        {
            RowHandle = rowHandle;
            Row = row;
        }

        public int RowHandle { get; private set; }
        public object Row { get; private set; }
    }

    public class ValidateRowEventArgs : RowObjectEventArgs
    {
        public ValidateRowEventArgs(int rowHandle, object row) : base(rowHandle, row) { Valid = true; }
        public bool Valid { get; set; }
    }

    public delegate void FocusedRowChangedEventHandler(object sender, FocusedRowChangedEventArgs e);
    public delegate void FocusedRowObjectChangedEventHandler(object sender, FocusedRowObjectChangedEventArgs e);
    public delegate void CellValueChangedEventHandler(object sender, CellValueChangedEventArgs e);
    public delegate void CustomColumnDisplayTextEventHandler(object sender, CustomColumnDisplayTextEventArgs e);
    public delegate void RowObjectEventHandler(object sender, RowObjectEventArgs e);
    public delegate void ValidateRowEventHandler(object sender, ValidateRowEventArgs e);
}
