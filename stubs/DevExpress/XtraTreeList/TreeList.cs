// Stand-in for DevExpress (no registry serves it): TreeList with unbound nodes. A node holds one value a column
// (in Columns' order) and may have child nodes; nodes get Ids 0, 1, 2 ... in the order they are made. The tree
// shows its expanded nodes one a line over a DataGridView: the first shown column is indented by the node's
// level, with an expand button and, when ShowCheckBoxes is set, a check box that raises AfterCheckNode.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.Linq;
using System.Windows.Forms;
using System.Windows.Forms.VisualStyles;
using DevExpress.Utils;
using DevExpress.Utils.Menu;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid;
using DevExpress.XtraTreeList.Columns;
using DevExpress.XtraTreeList.Nodes;
using DevExpress.XtraTreeList.StyleFormatConditions;

namespace DevExpress.XtraTreeList
{
    public enum DrawFocusRectStyle { None, CellFocus, RowFocus, RowFullFocus }
    public enum HitInfoType { None, Empty, Cell, Row, Column, Button, NodeCheckBox }
    public enum SummaryItemType { None, Sum, Min, Max, Count, Average, Custom }

    public class TreeList : Control, ISupportInitialize, ICellOwner
    {
        const int Step = 16;
        readonly CellGrid grid;
        readonly Panel footer = new Panel { Dock = DockStyle.Bottom, Visible = false };
        readonly List<TreeListNode> shown = new List<TreeListNode>();
        TreeListNode focusedNode;
        int initCount, loading, syncing, nextId;
        bool clickHandled;

        public TreeList()
        {
            grid = new CellGrid(this) { AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill };
            Size = new Size(400, 200);
            Controls.Add(grid);
            Controls.Add(footer);
            Nodes = new TreeListNodes(this, null);
            Columns = new TreeListColumnCollection(this);
            grid.CellPainting += PaintTreeCell;
            grid.CellMouseDown += OnCellMouseDown;
            grid.CurrentCellChanged += (s, e) => { if (syncing == 0 && grid.CurrentCell != null && grid.CurrentCell.RowIndex < shown.Count) focusedNode = shown[grid.CurrentCell.RowIndex]; };
            grid.DoubleClick += (s, e) => OnDoubleClick(e);
            grid.MouseDown += (s, e) => OnMouseDown(e);
            grid.MouseUp += OnGridMouseUp;
            footer.Paint += (s, e) => grid.PaintFooter(footer, e, c => FooterText((TreeListColumn)c));
        }

        public event NodeEventHandler AfterCheckNode;
        public event CellValueChangedEventHandler CellValueChanged;
        public event PopupMenuShowingEventHandler PopupMenuShowing;

        public TreeListNodes Nodes { get; private set; }
        public TreeListColumnCollection Columns { get; private set; }
        public TreeListOptionsView OptionsView { get; } = new TreeListOptionsView();
        public TreeListOptionsBehavior OptionsBehavior { get; } = new TreeListOptionsBehavior();
        public TreeListOptionsSelection OptionsSelection { get; } = new TreeListOptionsSelection();
        /// <summary>
        /// The find options are only stored: nothing in TreeList shows a find panel, which
        /// DevExpress does when AllowFindPanel is set.
        /// </summary>
        public TreeListOptionsFind OptionsFind { get; } = new TreeListOptionsFind();
        public TreeListAppearanceCollection Appearance { get; } = new TreeListAppearanceCollection();
        /// <summary>
        /// These rules are only kept: nothing in TreeList reads them, whereas DevExpress changes
        /// the look of matching cells or rows by them.
        /// </summary>
        public TreeListFormatRuleCollection FormatRules { get; } = new TreeListFormatRuleCollection();
        public RepositoryItemCollection RepositoryItems { get; } = new RepositoryItemCollection();

        public void BeginInit() { initCount++; }

        public void EndInit()
        {
            if (initCount > 0 && --initCount == 0) RefreshColumns();
        }

        // ---- nodes ----

        internal int NewId() { return nextId++; }

        /// <summary>Adds a node with the values (one a column, in Columns' order) under a parent, or at the root for -1.</summary>
        public TreeListNode AppendNode(object nodeData, int parentNodeId) { return AppendNode(nodeData, FindNodeByID(parentNodeId)); }

        public TreeListNode AppendNode(object nodeData, TreeListNode parentNode)
        {
            return (parentNode == null ? Nodes : parentNode.Nodes).Add(nodeData as object[] ?? new[] { nodeData });
        }

        public void BeginUnboundLoad() { loading++; }

        public void EndUnboundLoad()
        {
            if (loading > 0) loading--;
            RefreshNodes();
        }

        public void ClearNodes()
        {
            loading++;
            Nodes.Clear();
            loading--;
            nextId = 0;
            focusedNode = null;
            RefreshNodes();
        }

        /// <summary>Every node, parents before their children.</summary>
        internal IEnumerable<TreeListNode> AllNodes() { return Descendants(Nodes); }

        static IEnumerable<TreeListNode> Descendants(TreeListNodes nodes)
        {
            foreach (TreeListNode node in nodes)
            {
                yield return node;
                foreach (TreeListNode child in Descendants(node.Nodes)) yield return child;
            }
        }

        public int AllNodesCount { get { return AllNodes().Count(); } }
        public TreeListNode FindNodeByID(int nodeID) { return AllNodes().FirstOrDefault(n => n.Id == nodeID); }

        /// <summary>The first node whose value in the column with that FieldName equals the value.</summary>
        public TreeListNode FindNodeByFieldValue(string fieldName, object cellValue)
        {
            TreeListColumn column = Columns.FirstOrDefault(c => c.FieldName == fieldName);
            return column == null ? null : AllNodes().FirstOrDefault(n => Values.Same(n.GetValue(column), cellValue));
        }

        /// <summary>
        /// Neither setting the focused node nor moving the grid's current cell raises a
        /// FocusedNodeChanged event, which DevExpress does raise.
        /// </summary>
        public TreeListNode FocusedNode
        {
            get { return focusedNode; }
            set
            {
                focusedNode = value;
                for (TreeListNode parent = value == null ? null : value.ParentNode; parent != null; parent = parent.ParentNode) parent.expanded = true;
                RefreshNodes();
            }
        }

        public void ExpandAll()
        {
            foreach (TreeListNode node in AllNodes()) node.expanded = true;
            RefreshNodes();
        }

        // ---- checks ----

        public List<TreeListNode> GetAllCheckedNodes() { return AllNodes().Where(n => n.Checked).ToList(); }
        public void CheckAll() { SetAllChecks(CheckState.Checked); }
        public void UncheckAll() { SetAllChecks(CheckState.Unchecked); }

        void SetAllChecks(CheckState state)
        {
            foreach (TreeListNode node in AllNodes()) node.checkState = state;
            grid.Invalidate();
        }

        public void SetNodeCheckState(TreeListNode node, CheckState state)
        {
            if (node != null) node.CheckState = state;
        }

        // ---- showing ----

        public void BestFitColumns() { grid.BestFit(); }

        /// <summary>Shows the visible columns again.</summary>
        internal void RefreshColumns()
        {
            if (initCount > 0) return;
            grid.CloseEditor(true);
            grid.Columns.Clear();
            grid.ShowColumns(Columns.Where(c => c.Visible).OrderBy(c => c.VisibleIndex).Select(column =>
            {
                // Columns are made NotSortable, so clicking a header never sorts, unlike
                // DevExpress, where a user can sort by a column that allows it; only a SortOrder
                // set in code orders the nodes.
                var shownColumn = new DataGridViewTextBoxColumn
                {
                    Tag = column, HeaderText = column.Caption, Width = Math.Max(column.Width, 5), MinimumWidth = Math.Max(column.MinWidth, 2),
                    FillWeight = Math.Max(column.Width, 1), SortMode = DataGridViewColumnSortMode.NotSortable
                };
                CellGrid.Apply(column.AppearanceCell, shownColumn.DefaultCellStyle);
                CellGrid.Apply(column.AppearanceHeader, shownColumn.HeaderCell.Style);
                return (DataGridViewColumn)shownColumn;
            }).ToList());
            RefreshNodes();
        }

        /// <summary>Shows the expanded nodes again, keeping the focused one focused.</summary>
        internal void RefreshNodes()
        {
            if (initCount > 0 || loading > 0) return;
            grid.CloseEditor(false);
            shown.Clear();
            AddShown(Nodes);
            footer.Visible = OptionsView.ShowSummaryFooter;
            footer.Height = Font.Height + 8;
            if (grid.ColumnCount == 0) return;
            syncing++;
            try
            {
                grid.RowCount = shown.Count;
                if (!shown.Contains(focusedNode)) focusedNode = shown.Count == 0 ? null : shown[Math.Min(grid.CurrentCell == null ? 0 : grid.CurrentCell.RowIndex, shown.Count - 1)];
                if (focusedNode != null) grid.CurrentCell = grid.Rows[shown.IndexOf(focusedNode)].Cells[grid.CurrentCell == null ? grid.FirstColumn.Index : grid.CurrentCell.ColumnIndex];
            }
            catch (InvalidOperationException) { } // the grid is changing its current cell itself
            finally { syncing--; }
            grid.Invalidate();
            footer.Invalidate();
        }

        void AddShown(TreeListNodes nodes)
        {
            IEnumerable<TreeListNode> ordered = nodes;
            // Only the first column with a SortOrder is used, and each level is sorted among its
            // own siblings; DevExpress can sort by several columns at once.
            TreeListColumn sorted = Columns.FirstOrDefault(c => c.SortOrder != SortOrder.None);
            if (sorted != null)
            {
                Comparison<object> compare = (a, b) => a != null && b != null && a.GetType() == b.GetType() ? Comparer.Default.Compare(a, b)
                    : string.Compare(Convert.ToString(a, CultureInfo.CurrentCulture), Convert.ToString(b, CultureInfo.CurrentCulture), StringComparison.CurrentCulture);
                var comparer = Comparer<object>.Create(compare);
                ordered = sorted.SortOrder == SortOrder.Ascending ? nodes.OrderBy(n => n.GetValue(sorted), comparer) : nodes.OrderByDescending(n => n.GetValue(sorted), comparer);
            }
            foreach (TreeListNode node in ordered)
            {
                shown.Add(node);
                if (node.expanded) AddShown(node.Nodes);
            }
        }

        string FooterText(TreeListColumn column)
        {
            if (column.SummaryFooter == SummaryItemType.None) return "";
            // Every summary type except None and Count gives a sum, so Min, Max, Average and
            // Custom also show the sum, and both Count and the sums take all nodes at every level;
            // DevExpress computes each type itself, over root nodes only unless AllNodesSummary is
            // set.
            object value = column.SummaryFooter == SummaryItemType.Count ? AllNodesCount : (object)AllNodes().Sum(n => Values.ToDecimal(n.GetValue(column)));
            return string.IsNullOrEmpty(column.SummaryFooterStrFormat) ? Convert.ToString(value, CultureInfo.CurrentCulture)
                : string.Format(CultureInfo.CurrentCulture, column.SummaryFooterStrFormat, value);
        }

        /// <summary>The expand button, check box and text places in a node's first cell.</summary>
        void Layout(TreeListNode node, Rectangle cell, out Rectangle button, out Rectangle check, out Rectangle text)
        {
            int indent = (node.Level + (OptionsView.ShowRoot ? 1 : 0)) * Step;
            int checkWidth = OptionsView.ShowCheckBoxes ? Step : 0;
            Func<int, int, Rectangle> place = (x, width) => new Rectangle(grid.RightToLeft == RightToLeft.Yes ? cell.Right - x - width : cell.Left + x, cell.Top, width, cell.Height);
            button = place(indent - Step, Step);
            check = place(indent + 2, checkWidth);
            text = place(indent + checkWidth + 4, Math.Max(0, cell.Width - indent - checkWidth - 4));
        }

        void PaintTreeCell(object sender, DataGridViewCellPaintingEventArgs e)
        {
            if (e.RowIndex < 0 || e.ColumnIndex != grid.FirstColumn.Index || e.RowIndex >= shown.Count) return;
            TreeListNode node = shown[e.RowIndex];
            Rectangle button, check, text;
            Layout(node, e.CellBounds, out button, out check, out text);
            e.Paint(e.ClipBounds, DataGridViewPaintParts.All & ~DataGridViewPaintParts.ContentForeground);
            if (node.HasChildren)
            {
                var box = new Rectangle(button.X + (button.Width - 9) / 2, button.Y + (button.Height - 9) / 2, 8, 8);
                e.Graphics.DrawRectangle(Pens.Gray, box);
                e.Graphics.DrawLine(Pens.Black, box.Left + 2, box.Top + 4, box.Right - 2, box.Top + 4);
                if (!node.expanded) e.Graphics.DrawLine(Pens.Black, box.Left + 4, box.Top + 2, box.Left + 4, box.Bottom - 2);
            }
            if (check.Width > 0)
            {
                CheckBoxState state = node.CheckState == CheckState.Checked ? CheckBoxState.CheckedNormal : node.CheckState == CheckState.Indeterminate ? CheckBoxState.MixedNormal : CheckBoxState.UncheckedNormal;
                CheckBoxRenderer.DrawCheckBox(e.Graphics, new Point(check.X + 1, check.Y + (check.Height - 13) / 2), state);
            }
            bool selected = (e.State & DataGridViewElementStates.Selected) != 0;
            TextRenderer.DrawText(e.Graphics, Convert.ToString(e.FormattedValue), e.CellStyle.Font, text, selected ? e.CellStyle.SelectionForeColor : e.CellStyle.ForeColor,
                TextFormatFlags.VerticalCenter | TextFormatFlags.EndEllipsis | (grid.RightToLeft == RightToLeft.Yes ? TextFormatFlags.Right | TextFormatFlags.RightToLeft : TextFormatFlags.Left));
            e.Handled = true;
        }

        /// <summary>A click on the expand button expands or collapses the node; on the check box it checks it.</summary>
        void OnCellMouseDown(object sender, DataGridViewCellMouseEventArgs e)
        {
            clickHandled = false;
            if (e.Button != MouseButtons.Left || e.RowIndex < 0 || e.ColumnIndex != grid.FirstColumn.Index || e.RowIndex >= shown.Count) return;
            TreeListNode node = shown[e.RowIndex];
            Rectangle cell = grid.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, false), button, check, text;
            Layout(node, cell, out button, out check, out text);
            var point = new Point(cell.X + e.X, cell.Y + e.Y);
            if (node.HasChildren && button.Contains(point))
            {
                node.Expanded = !node.expanded;
                clickHandled = true;
            }
            else if (check.Contains(point))
            {
                node.Checked = !node.Checked;
                AfterCheckNode?.Invoke(this, new NodeEventArgs(node));
                clickHandled = true;
            }
        }

        void OnGridMouseUp(object sender, MouseEventArgs e)
        {
            OnMouseUp(e);
            if (e.Button != MouseButtons.Right || PopupMenuShowing == null) return;
            var menu = new DXSubMenuItem("");
            PopupMenuShowing(this, new PopupMenuShowingEventArgs(menu, e.Location));
            if (menu.DropDownItems.Count > 0) menu.DropDown.Show(grid, e.Location);
        }

        /// <summary>
        /// Never gives Button, NodeCheckBox or Empty, not even over the expand button or check box
        /// that PaintTreeCell draws, while the DevExpress hit info tells those places apart.
        /// </summary>
        public TreeListHitInfo CalcHitInfo(Point pt)
        {
            DataGridView.HitTestInfo hit = grid.HitTest(pt.X, pt.Y);
            TreeListNode node = hit.RowIndex >= 0 && hit.RowIndex < shown.Count ? shown[hit.RowIndex] : null;
            switch (hit.Type)
            {
                case DataGridViewHitTestType.Cell: return new TreeListHitInfo(HitInfoType.Cell, node);
                case DataGridViewHitTestType.RowHeader: return new TreeListHitInfo(HitInfoType.Row, node);
                case DataGridViewHitTestType.ColumnHeader: return new TreeListHitInfo(HitInfoType.Column, null);
                default: return new TreeListHitInfo(HitInfoType.None, null);
            }
        }

        // ---- cells ----

        string ICellOwner.CellText(int row, int column)
        {
            var shownColumn = (TreeListColumn)grid.Columns[column].Tag;
            return row < shown.Count ? CellGrid.DisplayText(shown[row].GetValue(shownColumn), shownColumn.ColumnEdit, shownColumn.Format) : "";
        }

        object ICellOwner.CellValue(int row, int column) { return shown[row].GetValue(grid.Columns[column].Tag); }

        RepositoryItem ICellOwner.EditorFor(int row, int column)
        {
            var shownColumn = (TreeListColumn)grid.Columns[column].Tag;
            bool handled = clickHandled;
            clickHandled = false;
            if (handled || !OptionsBehavior.Editable || !shownColumn.OptionsColumn.AllowEdit || shownColumn.OptionsColumn.ReadOnly) return null;
            return shownColumn.ColumnEdit ?? grid.TextItem;
        }

        bool ICellOwner.PutCellValue(int row, int column, object value, out string error)
        {
            error = null;
            TreeListNode node = shown[row];
            var shownColumn = (TreeListColumn)grid.Columns[column].Tag;
            node.SetValue(shownColumn, value);
            CellValueChanged?.Invoke(this, new CellValueChangedEventArgs(node, shownColumn, value));
            return true;
        }

        internal void RefreshFooter() { grid.Invalidate(); footer.Invalidate(); }
    }

    public class TreeListOptionsView
    {
        public bool ShowCheckBoxes { get; set; }
        public bool ShowRoot { get; set; } = true;
        public bool ShowSummaryFooter { get; set; }
        public bool EnableAppearanceEvenRow { get; set; }
        public bool EnableAppearanceOddRow { get; set; }
        public DrawFocusRectStyle FocusRectStyle { get; set; }
    }

    public class TreeListOptionsBehavior
    {
        public bool Editable { get; set; } = true;
    }

    public class TreeListOptionsSelection
    {
        public bool MultiSelect { get; set; }
        public bool EnableAppearanceFocusedCell { get; set; } = true;
        public bool EnableAppearanceFocusedRow { get; set; } = true;
    }

    public class TreeListOptionsFind
    {
        public bool AllowFindPanel { get; set; }
        public bool AlwaysVisible { get; set; }
        public string FindNullPrompt { get; set; }
    }

    public class TreeListAppearanceCollection
    {
        public AppearanceObject FooterPanel { get; } = new AppearanceObject();
    }

    public class TreeListHitInfo
    {
        internal TreeListHitInfo(HitInfoType hitInfoType, TreeListNode node)
        {
            HitInfoType = hitInfoType;
            Node = node;
        }

        public HitInfoType HitInfoType { get; private set; }
        public TreeListNode Node { get; private set; }
    }

    public class NodeEventArgs : EventArgs
    {
        public NodeEventArgs(TreeListNode node) { Node = node; }
        public TreeListNode Node { get; private set; }
    }

    public class CellValueChangedEventArgs : NodeEventArgs
    {
        public CellValueChangedEventArgs(TreeListNode node, TreeListColumn column, object value) : base(node)
        {
            Column = column;
            Value = value;
        }

        public TreeListColumn Column { get; private set; }
        public object Value { get; private set; }
    }

    public class PopupMenuShowingEventArgs : EventArgs
    {
        public PopupMenuShowingEventArgs(DXSubMenuItem menu, Point point)
        {
            Menu = menu;
            Point = point;
        }

        /// <summary>The menu to show; items added to it are shown at Point.</summary>
        public DXSubMenuItem Menu { get; private set; }
        public Point Point { get; private set; }
    }

    public delegate void NodeEventHandler(object sender, NodeEventArgs e);
    public delegate void CellValueChangedEventHandler(object sender, CellValueChangedEventArgs e);
    public delegate void PopupMenuShowingEventHandler(object sender, PopupMenuShowingEventArgs e);
}

namespace DevExpress.XtraTreeList.Nodes
{
    public class TreeListNode
    {
        readonly TreeList tree;
        readonly List<object> values;
        internal bool expanded;
        internal CheckState checkState;

        internal TreeListNode(TreeList tree, TreeListNode parent, object[] values)
        {
            this.tree = tree;
            this.values = new List<object>(values);
            ParentNode = parent;
            Id = tree.NewId();
            Nodes = new TreeListNodes(tree, this);
            ImageIndex = -1;
        }

        public int Id { get; private set; }
        public TreeListNode ParentNode { get; internal set; }
        public TreeListNodes Nodes { get; private set; }
        /// <summary>
        /// ImageIndex is only stored: PaintTreeCell draws no node image, whereas DevExpress shows
        /// the image at this index from the tree's image list.
        /// </summary>
        public int ImageIndex { get; set; }
        public bool HasChildren { get { return Nodes.Count > 0; } }
        public int Level { get { return ParentNode == null ? 0 : ParentNode.Level + 1; } }

        /// <summary>
        /// Expanding or collapsing raises no event such as DevExpress's BeforeExpand or
        /// AfterCollapse; the shown nodes are only built again.
        /// </summary>
        public bool Expanded
        {
            get { return expanded; }
            set { expanded = value; tree.RefreshNodes(); }
        }

        public CheckState CheckState
        {
            get { return checkState; }
            set { checkState = value; tree.RefreshFooter(); }
        }

        public bool Checked
        {
            get { return checkState == CheckState.Checked; }
            set { CheckState = value ? CheckState.Checked : CheckState.Unchecked; }
        }

        /// <summary>A column's place in the node's values: a TreeListColumn, a FieldName or an index.</summary>
        int IndexOf(object column)
        {
            var treeColumn = column as TreeListColumn;
            if (treeColumn != null) return tree.Columns.IndexOf(treeColumn);
            var fieldName = column as string;
            if (fieldName != null) return tree.Columns.ToList().FindIndex(c => c.FieldName == fieldName);
            return column is int ? (int)column : -1;
        }

        public object GetValue(object column)
        {
            int index = IndexOf(column);
            return index >= 0 && index < values.Count ? values[index] : null;
        }

        public void SetValue(object column, object value)
        {
            int index = IndexOf(column);
            if (index < 0) return;
            while (values.Count <= index) values.Add(null);
            values[index] = value;
            tree.RefreshFooter();
        }

        public object this[object column] { get { return GetValue(column); } set { SetValue(column, value); } }
    }

    /// <summary>A node's children, or the tree's root nodes.</summary>
    public class TreeListNodes : IEnumerable<TreeListNode>
    {
        readonly TreeList tree;
        readonly TreeListNode owner;
        readonly List<TreeListNode> nodes = new List<TreeListNode>();

        internal TreeListNodes(TreeList tree, TreeListNode owner)
        {
            this.tree = tree;
            this.owner = owner;
        }

        public int Count { get { return nodes.Count; } }
        public TreeListNode this[int index] { get { return nodes[index]; } }

        /// <summary>Adds a node with the values, one a column in Columns' order.</summary>
        public TreeListNode Add(params object[] nodeData)
        {
            var node = new TreeListNode(tree, owner, nodeData ?? new object[0]);
            nodes.Add(node);
            tree.RefreshNodes();
            return node;
        }

        public void Remove(TreeListNode node)
        {
            if (nodes.Remove(node)) tree.RefreshNodes();
        }

        public void Clear()
        {
            nodes.Clear();
            tree.RefreshNodes();
        }

        public IEnumerator<TreeListNode> GetEnumerator() { return nodes.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return nodes.GetEnumerator(); }
    }
}

namespace DevExpress.XtraTreeList.Columns
{
    public class TreeListColumn : Component
    {
        TreeList tree;
        string caption = "";
        bool visible;
        int visibleIndex = -1, width = 50;
        SortOrder sortOrder;

        public TreeListColumn()
        {
            Format = new FormatInfo();
            OptionsColumn = new TreeListOptionsColumn();
            AppearanceCell = new AppearanceObjectEx();
            AppearanceHeader = new AppearanceObjectEx();
        }

        internal void SetTree(TreeList owner) { tree = owner; }

        public string Name { get; set; }
        public string FieldName { get; set; } = "";
        public string Caption { get { return caption; } set { caption = value ?? ""; Changed(); } }
        public int Width { get { return width; } set { width = value; Changed(); } }
        public int MinWidth { get; set; } = 20;
        public RepositoryItem ColumnEdit { get; set; }
        public FormatInfo Format { get; private set; }
        public TreeListOptionsColumn OptionsColumn { get; private set; }
        public AppearanceObjectEx AppearanceCell { get; private set; }
        public AppearanceObjectEx AppearanceHeader { get; private set; }
        public ColumnSortMode SortMode { get; set; }
        public SortOrder SortOrder { get { return sortOrder; } set { sortOrder = value; if (tree != null) tree.RefreshNodes(); } }
        public SummaryItemType SummaryFooter { get; set; }
        public string SummaryFooterStrFormat { get; set; }
        /// <summary>
        /// RowFooterSummary is only stored and never shown, whereas DevExpress can show it in a
        /// footer under a node's children.
        /// </summary>
        public SummaryItemType RowFooterSummary { get; set; }

        /// <summary>Shown when true; a column made visible without a VisibleIndex goes last.</summary>
        public bool Visible
        {
            get { return visible; }
            set
            {
                visible = value;
                if (value && visibleIndex < 0) visibleIndex = int.MaxValue;
                Changed();
            }
        }

        public int VisibleIndex
        {
            get { return visibleIndex; }
            set
            {
                visibleIndex = value;
                visible = value >= 0;
                Changed();
            }
        }

        void Changed() { if (tree != null) tree.RefreshColumns(); }
    }

    public class TreeListOptionsColumn
    {
        public bool AllowEdit { get; set; } = true;
        public bool AllowFocus { get; set; } = true;
        public bool ReadOnly { get; set; }
        public bool AllowMove { get; set; } = true;
        public bool AllowMoveToCustomizationForm { get; set; } = true;
        public bool AllowSize { get; set; } = true;
        public bool AllowSort { get; set; } = true;
        public bool FixedWidth { get; set; }
    }

    public class TreeListColumnCollection : Collection<TreeListColumn>
    {
        readonly TreeList tree;

        internal TreeListColumnCollection(TreeList tree) { this.tree = tree; }

        public void AddRange(TreeListColumn[] columns) { foreach (TreeListColumn column in columns) Add(column); }

        protected override void InsertItem(int index, TreeListColumn item)
        {
            base.InsertItem(index, item);
            item.SetTree(tree);
            tree.RefreshColumns();
        }
    }
}

namespace DevExpress.XtraTreeList.StyleFormatConditions
{
    public class TreeListFormatRule
    {
        public string Name { get; set; }
        public TreeListColumn Column { get; set; }
        public bool ApplyToRow { get; set; }
        public FormatConditionRuleBase Rule { get; set; }
    }

    public class TreeListFormatRuleCollection : Collection<TreeListFormatRule>
    {
    }
}
