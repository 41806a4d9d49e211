// Stand-in for DevExpress XtraLayout (no registry serves it): the layout items, groups and tabbed groups the
// program's forms build. Items keep the designer's geometry; Visibility and Enabled reach the hosted controls.
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraBars.Docking2010;
using DevExpress.XtraEditors.ButtonPanel;
using DevExpress.XtraLayout.Utils;
using DevExpress.XtraTab.ViewInfo;

namespace DevExpress.XtraLayout.Utils
{
    public enum LayoutVisibility { Always, Never, OnlyInCustomization }

    public struct Padding
    {
        public Padding(int left, int right, int top, int bottom) { Left = left; Right = right; Top = top; Bottom = bottom; }
        public int Left { get; set; }
        public int Right { get; set; }
        public int Top { get; set; }
        public int Bottom { get; set; }
    }
}

namespace DevExpress.XtraLayout
{
    public enum SizeConstraintsType { Default, Custom }
    public enum TextAlignModeItem { UseParentOptions, AutoSize, CustomSize }
    public enum MoveFocusDirection { AcrossThenDown, DownThenAcross }

    public class BaseLayoutItemOptionsToolTip
    {
        public string ToolTip { get; set; }
    }

    /// <summary>An item of a layout: its place within its group, caption and state.</summary>
    public class BaseLayoutItem : Component, ISupportInitialize
    {
        LayoutVisibility visibility = LayoutVisibility.Always;
        bool enabled = true;
        string text;

        public string Name { get; set; }
        public Point Location { get; set; }
        public Size Size { get; set; }
        public Size TextSize { get; set; }
        /// <summary>
        /// MinSize, MaxSize and SizeConstraintsType are only stored, and nothing here resizes
        /// items; DevExpress keeps a Custom-constrained item within these sizes when the layout
        /// resizes.
        /// </summary>
        public Size MinSize { get; set; }
        public Size MaxSize { get; set; }
        public SizeConstraintsType SizeConstraintsType { get; set; }
        public TextAlignModeItem TextAlignMode { get; set; }
        public Locations TextLocation { get; set; }
        public Utils.Padding Padding { get { return PaddingSet ?? new Utils.Padding(); } set { PaddingSet = value; } }
        internal Utils.Padding? PaddingSet { get; private set; }
        public Utils.Padding Spacing { get; set; }
        public string CustomizationFormText { get; set; }
        public bool AllowHotTrack { get; set; }
        public bool TextVisible { get; set; } = true;
        /// <summary>
        /// The tooltip text is stored but never shown here; DevExpress shows it when the pointer
        /// rests on the item.
        /// </summary>
        public BaseLayoutItemOptionsToolTip OptionsToolTip { get; } = new BaseLayoutItemOptionsToolTip();
        /// <summary>The caption's look; a group's applies to its items' captions where theirs sets nothing.</summary>
        public AppearanceObject AppearanceItemCaption { get; } = new AppearanceObject();

        /// <summary>The group holding this item; Nothing for a root group.</summary>
        public BaseLayoutItem Parent { get; internal set; }

        /// <summary>The layout control whose Root this item's group chain ends in.</summary>
        public LayoutControl Owner
        {
            get { var root = this; while (root.Parent != null) root = root.Parent; return root.owner; }
        }
        internal LayoutControl owner;

        public string Text
        {
            get { return text ?? ""; }
            set { text = value; Owner?.Invalidate(); }
        }

        public LayoutVisibility Visibility
        {
            get { return visibility; }
            set { visibility = value; ApplyState(true); }
        }

        public bool Enabled
        {
            get { return enabled; }
            set { enabled = value; ApplyState(false); }
        }

        /// <summary>Whether the item takes part in the layout: it and every group above it are shown.</summary>
        public bool Visible
        {
            get { return visibility == LayoutVisibility.Always && (Parent == null || Parent.Visible); }
        }

        /// <summary>Whether the item is on screen now: visible and, inside a tabbed group, on the selected page.</summary>
        internal bool Shown
        {
            get
            {
                if (visibility != LayoutVisibility.Always) return false;
                var tabbed = Parent as TabbedGroup;
                if (tabbed != null && tabbed.SelectedTabPage != this) return false;
                return Parent == null || Parent.Shown;
            }
        }

        internal bool EffectiveEnabled
        {
            get { return enabled && (Parent == null || Parent.EffectiveEnabled); }
        }

        /// <summary>The items inside this one (groups' items, tabbed groups' pages).</summary>
        internal virtual IEnumerable<BaseLayoutItem> Children { get { yield break; } }

        /// <summary>Hands the item's state on to the controls of it and the items inside it.</summary>
        internal void ApplyState(bool visibility)
        {
            foreach (var item in Descendants())
            {
                var control = (item as LayoutControlItem)?.Control;
                if (control == null) continue;
                if (visibility) control.Visible = item.Shown; else control.Enabled = item.EffectiveEnabled;
            }
            Owner?.Invalidate();
        }

        internal IEnumerable<BaseLayoutItem> Descendants()
        {
            yield return this;
            foreach (var child in Children)
                foreach (var item in child.Descendants()) yield return item;
        }

        public void BeginInit() { }
        public void EndInit() { }
    }

    /// <summary>An item that hosts one control beside its caption.</summary>
    public class LayoutControlItem : BaseLayoutItem
    {
        Control control;

        public Control Control
        {
            get { return control; }
            set
            {
                control = value;
                if (control == null) return;
                if (!Shown && Owner != null) control.Visible = false;
                if (!EffectiveEnabled) control.Enabled = false;
            }
        }
        public ContentAlignment ControlAlignment { get; set; }
        /// <summary>
        /// Never drawn here; in DevExpress the image shows beside the item's caption.
        /// </summary>
        public Image Image { get; set; }
        public int TextToControlDistance { get; set; } = 5;
        public bool TrimClientAreaToControl { get; set; }
    }

    public class EmptySpaceItem : BaseLayoutItem { }
    public class SimpleLabelItem : BaseLayoutItem { }
    public class SimpleSeparator : BaseLayoutItem { }
    /// <summary>
    /// Draws nothing here and cannot be dragged; in DevExpress the user drags a splitter to resize
    /// the items on either side of it.
    /// </summary>
    public class SplitterItem : BaseLayoutItem { }

    public class LayoutGroupItemCollection : IEnumerable
    {
        readonly BaseLayoutItem group;
        readonly List<BaseLayoutItem> items = new List<BaseLayoutItem>();
        internal LayoutGroupItemCollection(BaseLayoutItem group) { this.group = group; }

        public int Count { get { return items.Count; } }
        public BaseLayoutItem this[int index] { get { return items[index]; } }

        public void Add(BaseLayoutItem item)
        {
            item.Parent = group;
            items.Add(item);
        }

        public void AddRange(BaseLayoutItem[] items)
        {
            foreach (var item in items) Add(item);
        }

        public int IndexOf(BaseLayoutItem item) { return items.IndexOf(item); }
        public IEnumerator GetEnumerator() { return items.GetEnumerator(); }
        internal IEnumerable<BaseLayoutItem> Items { get { return items; } }
    }

    public class LayoutGroup : BaseLayoutItem
    {
        public LayoutGroup() { Items = new LayoutGroupItemCollection(this); }
        public LayoutGroupItemCollection Items { get; }
        public bool GroupBordersVisible { get; set; } = true;
        public DefaultBoolean EnableIndentsWithoutBorders { get; set; }
        /// <summary>
        /// Never drawn here; DevExpress shows this image in the group's header.
        /// </summary>
        public Image CaptionImage { get; set; }
        public GroupElementLocation HeaderButtonsLocation { get; set; }
        public AppearanceObject AppearanceGroup { get; } = new AppearanceObject();
        /// <summary>Buttons in the group's header; a click on an enabled one raises CustomButtonClick.</summary>
        public BaseButtonCollection CustomHeaderButtons { get; } = new BaseButtonCollection();
        public event BaseButtonEventHandler CustomButtonClick;
        internal void OnCustomButtonClick(IBaseButton button) { CustomButtonClick?.Invoke(this, new BaseButtonEventArgs(button)); }
        internal override IEnumerable<BaseLayoutItem> Children { get { return Items.Items; } }
    }

    public class LayoutControlGroup : LayoutGroup { }

    public class TabbedGroupsCollection : LayoutGroupItemCollection
    {
        internal TabbedGroupsCollection(BaseLayoutItem group) : base(group) { }
    }

    /// <summary>Pages (groups) of which only the selected one shows.</summary>
    public class TabbedGroup : BaseLayoutItem
    {
        LayoutGroup selected;
        int selectedIndex;

        public TabbedGroup() { TabPages = new TabbedGroupsCollection(this); }
        public TabbedGroupsCollection TabPages { get; }
        /// <summary>
        /// Ignored here, so each tab keeps the width of its text; in DevExpress True stretches the
        /// tab headers to fill the group's width.
        /// </summary>
        public DefaultBoolean HeaderAutoFill { get; set; }
        /// <summary>Buttons beside the tabs; a click on an enabled one raises CustomHeaderButtonClick.</summary>
        public BaseButtonCollection CustomHeaderButtons { get; } = new BaseButtonCollection();
        public event CustomHeaderButtonEventHandler CustomHeaderButtonClick;
        internal void OnCustomHeaderButtonClick(IBaseButton button) { CustomHeaderButtonClick?.Invoke(this, new CustomHeaderButtonEventArgs(button)); }

        public LayoutGroup SelectedTabPage
        {
            get
            {
                if (selected != null || TabPages.Count == 0) return selected;
                return (LayoutGroup)TabPages[selectedIndex < TabPages.Count ? selectedIndex : 0];
            }
            set { selected = value; ApplyState(true); }
        }

        public int SelectedTabPageIndex
        {
            get { return TabPages.IndexOf(SelectedTabPage); }
            set
            {
                selectedIndex = value;
                selected = value >= 0 && value < TabPages.Count ? (LayoutGroup)TabPages[value] : null;
                ApplyState(true);
            }
        }

        internal override IEnumerable<BaseLayoutItem> Children { get { return TabPages.Items; } }
    }

    public class TabbedControlGroup : TabbedGroup { }
}
