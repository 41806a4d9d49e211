// Stand-in for DevExpress (no registry serves it): DevExpress.XtraEditors.Repository, the settings of each editor.
// A repository item is an editor's Properties, or stands alone as a grid column's or bar item's editor:
// GetDisplayText gives a value's text and CreateEditor makes the matching editor over the same item.
// Between BeginInit and EndInit the editors raise no events.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Mask;

namespace DevExpress.XtraEditors.Repository
{
    public enum ExportMode { Default, Value }

    public class RepositoryItem : Component, ISupportInitialize
    {
        int initCount;
        bool readOnly;

        public RepositoryItem()
        {
            Appearance = NewAppearance();
            AppearanceFocused = NewAppearance();
            AppearanceDisabled = NewAppearance();
            AppearanceReadOnly = NewAppearance();
        }

        /// <summary>Raised when a setting the editors show changes.</summary>
        internal event EventHandler Changed;

        public string Name { get; set; }
        public bool AutoHeight { get; set; } = true;
        public bool ReadOnly { get { return readOnly; } set { readOnly = value; OnChanged(); } }
        public string NullText { get; set; } = "";

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public AppearanceObject Appearance { get; private set; }
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public AppearanceObject AppearanceFocused { get; private set; }
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public AppearanceObject AppearanceDisabled { get; private set; }
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public AppearanceObject AppearanceReadOnly { get; private set; }

        /// <summary>True between BeginInit and EndInit.</summary>
        public bool IsLoading { get { return initCount > 0; } }

        public void BeginInit() { initCount++; }

        public void EndInit()
        {
            if (initCount > 0) initCount--;
            OnChanged();
        }

        internal void OnChanged() { if (!IsLoading) Changed?.Invoke(this, EventArgs.Empty); }

        protected AppearanceObject NewAppearance()
        {
            var appearance = new AppearanceObject();
            appearance.Changed += (s, e) => OnChanged();
            return appearance;
        }

        protected EditorItemCollection<T> Follow<T>(EditorItemCollection<T> items)
        {
            items.Changed += (s, e) => OnChanged();
            return items;
        }

        /// <summary>The text that a value shows in this editor.</summary>
        public virtual string GetDisplayText(object editValue)
        {
            return Values.IsNull(editValue) ? NullText : Convert.ToString(editValue, CultureInfo.CurrentCulture);
        }

        /// <summary>A new editor of this item's kind that uses this item as its Properties.</summary>
        public virtual BaseEdit CreateEditor() { return Attach(new BaseEdit()); }

        protected BaseEdit Attach(BaseEdit editor)
        {
            editor.UseProperties(this);
            return editor;
        }
    }

    public class RepositoryItemTextEdit : RepositoryItem
    {
        int maxLength;
        char passwordChar;

        public RepositoryItemTextEdit()
        {
            Mask = new MaskProperties(OnChanged);
            DisplayFormat = new FormatInfo();
            EditFormat = new FormatInfo();
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public MaskProperties Mask { get; private set; }
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public FormatInfo DisplayFormat { get; private set; }
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public FormatInfo EditFormat { get; private set; }

        public int MaxLength { get { return maxLength; } set { maxLength = value; OnChanged(); } }
        public char PasswordChar { get { return passwordChar; } set { passwordChar = value; OnChanged(); } }
        public string NullValuePrompt { get; set; }
        public bool NullValuePromptShowForEmptyValue { get; set; }
        public bool UseReadOnlyAppearance { get; set; } = true;
        public DefaultBoolean AllowNullInput { get; set; } = DefaultBoolean.Default;

        /// <summary>True when typed text is a number.</summary>
        internal virtual bool IsNumeric { get { return Mask.MaskType == MaskType.Numeric; } }

        public override string GetDisplayText(object editValue)
        {
            if (Values.IsNull(editValue)) return NullText;
            // Only a numeric format (a standard one, or one with a digit placeholder) formats the value.
            if (IsNumeric && Mask.UseMaskAsDisplayFormat && System.Text.RegularExpressions.Regex.IsMatch(Mask.EditMask, @"^[A-Za-z]\d*$|[0#]"))
            {
                // A numeric mask shows at least one digit: zero is "0" where all the mask's digits are optional.
                string text = FormatInfo.FormatValue(Values.ToNumber(editValue) ?? editValue, Mask.EditMask);
                return text.Length == 0 && Values.ToNumber(editValue).HasValue ? "0" : text;
            }
            if (!DisplayFormat.IsEmpty) return DisplayFormat.GetDisplayText(editValue);
            return base.GetDisplayText(editValue);
        }

        /// <summary>The value that typed text stands for; false when the text is no value of this editor.</summary>
        internal virtual bool TryParseText(string text, out object value)
        {
            value = text;
            if (!IsNumeric || string.IsNullOrWhiteSpace(text)) return true;
            decimal number;
            if (!decimal.TryParse(text, NumberStyles.Any, CultureInfo.CurrentCulture, out number)) return false;
            value = number;
            return true;
        }

        public override BaseEdit CreateEditor() { return Attach(new TextEdit()); }
    }

    public class RepositoryItemButtonEdit : RepositoryItemTextEdit
    {
        TextEditStyles textEditStyle;

        public RepositoryItemButtonEdit() { Buttons = (EditorButtonCollection)Follow(new EditorButtonCollection()); }

        public event ButtonPressedEventHandler ButtonClick;

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public EditorButtonCollection Buttons { get; private set; }

        public TextEditStyles TextEditStyle { get { return textEditStyle; } set { textEditStyle = value; OnChanged(); } }

        internal void RaiseButtonClick(object editor, EditorButton button)
        {
            if (!IsLoading) ButtonClick?.Invoke(editor, new ButtonPressedEventArgs(button));
        }

        public override BaseEdit CreateEditor() { return Attach(new ButtonEdit()); }
    }

    public class RepositoryItemHyperLinkEdit : RepositoryItemButtonEdit
    {
        public override BaseEdit CreateEditor() { return Attach(new HyperLinkEdit()); }
    }

    public class RepositoryItemSpinEdit : RepositoryItemButtonEdit
    {
        public decimal MinValue { get; set; }
        public decimal MaxValue { get; set; }
        public bool IsFloatValue { get; set; } = true;

        internal override bool IsNumeric { get { return true; } }

        public override BaseEdit CreateEditor() { return Attach(new SpinEdit()); }
    }

    public class RepositoryItemMemoEdit : RepositoryItemTextEdit
    {
        ScrollBars scrollBars;

        public ScrollBars ScrollBars { get { return scrollBars; } set { scrollBars = value; OnChanged(); } }
        public BorderStyles BorderStyle { get; set; }
        public ExportMode ExportMode { get; set; }

        public override BaseEdit CreateEditor() { return Attach(new MemoEdit()); }
    }

    public class RepositoryItemPopupBase : RepositoryItemButtonEdit
    {
        public RepositoryItemPopupBase() { AppearanceDropDown = NewAppearance(); }

        /// <summary>Raised before the popup opens; Cancel keeps it closed.</summary>
        public event CancelEventHandler QueryPopUp;
        /// <summary>Raised when the popup has opened.</summary>
        public event EventHandler Popup;

        /// <summary>The button that opens the popup.</summary>
        public int ActionButtonIndex { get; set; }
        public Size PopupFormSize { get; set; }
        public Size PopupFormMinSize { get; set; }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public AppearanceObject AppearanceDropDown { get; private set; }

        internal bool RaiseQueryPopUp(object editor)
        {
            var e = new CancelEventArgs();
            if (!IsLoading) QueryPopUp?.Invoke(editor, e);
            return !e.Cancel;
        }

        internal void RaisePopup(object editor) { if (!IsLoading) Popup?.Invoke(editor, EventArgs.Empty); }
    }

    public class RepositoryItemCalcEdit : RepositoryItemPopupBase
    {
        public int Precision { get; set; }

        internal override bool IsNumeric { get { return true; } }

        public override BaseEdit CreateEditor() { return Attach(new CalcEdit()); }
    }

    public class RepositoryItemMemoExEdit : RepositoryItemPopupBase
    {
        public bool ShowIcon { get; set; }

        public override BaseEdit CreateEditor() { return Attach(new MemoExEdit()); }
    }

    public class RepositoryItemPopupContainerEdit : RepositoryItemPopupBase
    {
        public PopupContainerControl PopupControl { get; set; }

        public override BaseEdit CreateEditor() { return Attach(new PopupContainerEdit()); }
    }

    public class RepositoryItemComboBox : RepositoryItemPopupBase
    {
        public RepositoryItemComboBox() { Items = (ComboBoxItemCollection)Follow(new ComboBoxItemCollection()); }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public ComboBoxItemCollection Items { get; private set; }

        public int DropDownRows { get; set; } = 7;
        public bool Sorted { get; set; }
        public DefaultBoolean AllowGlyphSkinning { get; set; }

        internal virtual int ItemCount { get { return Items.Count; } }
        internal virtual object ItemValue(int index) { return Items[index]; }
        internal virtual string ItemText(int index) { return Convert.ToString(Items[index], CultureInfo.CurrentCulture); }

        /// <summary>The first item whose value is the given value, or -1.</summary>
        internal int IndexOfValue(object value)
        {
            for (int i = 0; i < ItemCount; i++)
                if (Values.Same(ItemValue(i), value)) return i;
            return -1;
        }

        internal override bool TryParseText(string text, out object value)
        {
            for (int i = 0; i < ItemCount; i++)
                if (ItemText(i) == text) { value = ItemValue(i); return true; }
            return base.TryParseText(text, out value);
        }

        public override BaseEdit CreateEditor() { return Attach(new ComboBoxEdit()); }
    }

    public class RepositoryItemImageComboBox : RepositoryItemComboBox
    {
        public RepositoryItemImageComboBox() { Items = (ImageComboBoxItemCollection)Follow(new ImageComboBoxItemCollection()); }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new ImageComboBoxItemCollection Items { get; private set; }

        public bool ShowNullValuePromptWhenFocused { get; set; }

        internal override int ItemCount { get { return Items.Count; } }
        internal override object ItemValue(int index) { return Items[index].Value; }
        internal override string ItemText(int index) { return Items[index].Description; }

        public override string GetDisplayText(object editValue)
        {
            int index = IndexOfValue(editValue);
            return index >= 0 ? ItemText(index) : base.GetDisplayText(editValue);
        }

        public override BaseEdit CreateEditor() { return Attach(new ImageComboBoxEdit()); }
    }

    public class RepositoryItemMRUEdit : RepositoryItemComboBox
    {
        public event RemovingMRUItemEventHandler RemovingMRUItem;

        public bool ValidateOnEnterKey { get; set; }

        /// <summary>Takes an item off the list unless a RemovingMRUItem handler cancels.</summary>
        internal void RemoveItem(object editor, object item)
        {
            var e = new RemovingMRUItemEventArgs(item);
            RemovingMRUItem?.Invoke(editor, e);
            if (!e.Cancel) Items.Remove(item);
        }

        public override BaseEdit CreateEditor() { return Attach(new MRUEdit()); }
    }

    public class RepositoryItemLookUpEditBase : RepositoryItemPopupBase
    {
        object dataSource;
        string displayMember = "", valueMember = "";

        public object DataSource { get { return dataSource; } set { dataSource = value; OnChanged(); } }
        public string DisplayMember { get { return displayMember; } set { displayMember = value ?? ""; OnChanged(); } }
        public string ValueMember { get { return valueMember; } set { valueMember = value ?? ""; OnChanged(); } }

        /// <summary>The rows of the data source.</summary>
        internal IList Rows { get { return Values.Rows(dataSource); } }

        public int GetIndexByKeyValue(object keyValue)
        {
            IList rows = Rows;
            for (int i = 0; i < rows.Count; i++)
                if (Values.Same(Values.Field(rows[i], ValueMember), keyValue)) return i;
            return -1;
        }

        public object GetRowByKeyValue(object keyValue)
        {
            int index = GetIndexByKeyValue(keyValue);
            return index < 0 ? null : Rows[index];
        }

        public override string GetDisplayText(object editValue)
        {
            object row = Values.IsNull(editValue) ? null : GetRowByKeyValue(editValue);
            // NullText keeps the empty default from RepositoryItem, whereas DevExpress lookups
            // default their NullText to "[EditValue is null]".
            return row == null ? NullText : Convert.ToString(Values.Field(row, DisplayMember), CultureInfo.CurrentCulture);
        }
    }

    public partial class RepositoryItemSearchLookUpEdit : RepositoryItemLookUpEditBase
    {
        bool showClearButton = true;

        public RepositoryItemSearchLookUpEdit() { RepositoryItems = new RepositoryItemCollection(); }

        public bool ShowClearButton { get { return showClearButton; } set { showClearButton = value; OnChanged(); } }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public RepositoryItemCollection RepositoryItems { get; private set; }

        /// <summary>The popup's columns as (field name, caption); left empty, the popup shows every column.</summary>
        internal List<KeyValuePair<string, string>> PopupColumns()
        {
            var columns = new List<KeyValuePair<string, string>>();
            GetPopupColumns(columns);
            return columns;
        }

        /// <summary>Filled by the grid stand-in from View's visible columns.</summary>
        partial void GetPopupColumns(List<KeyValuePair<string, string>> columns);

        public override BaseEdit CreateEditor() { return Attach(new SearchLookUpEdit()); }
    }

    public class RepositoryItemCheckEdit : RepositoryItem
    {
        string caption = "";

        public string Caption { get { return caption; } set { caption = value ?? ""; OnChanged(); } }

        public override string GetDisplayText(object editValue) { return Values.IsTrue(editValue) ? "\u2611" : "\u2610"; }

        public override BaseEdit CreateEditor() { return Attach(new CheckEdit()); }
    }

    public class RepositoryItemToggleSwitch : RepositoryItemCheckEdit
    {
        string onText = "", offText = "";

        public string OnText { get { return onText; } set { onText = value ?? ""; OnChanged(); } }
        public string OffText { get { return offText; } set { offText = value ?? ""; OnChanged(); } }

        public override string GetDisplayText(object editValue) { return Values.IsTrue(editValue) ? OnText : OffText; }

        public override BaseEdit CreateEditor() { return Attach(new ToggleSwitch()); }
    }

    public class RepositoryItemRadioGroup : RepositoryItem
    {
        int columns;

        public RepositoryItemRadioGroup() { Items = (RadioGroupItemCollection)Follow(new RadioGroupItemCollection()); }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public RadioGroupItemCollection Items { get; private set; }

        /// <summary>Items a row; 0 puts them all in one row.</summary>
        public int Columns { get { return columns; } set { columns = value; OnChanged(); } }
        public int ColumnIndent { get; set; }
        public RadioItemHorzAlignment ItemHorzAlignment { get; set; }

        public override string GetDisplayText(object editValue)
        {
            foreach (RadioGroupItem item in Items)
                if (Values.Same(item.Value, editValue)) return item.Description;
            return base.GetDisplayText(editValue);
        }

        public override BaseEdit CreateEditor() { return Attach(new RadioGroup()); }
    }

    public class RepositoryItemPictureEdit : RepositoryItem
    {
        PictureSizeMode sizeMode;

        public RepositoryItemPictureEdit() { OptionsMask = new RepositoryItemPictureEditOptionsMask(); }

        public PictureSizeMode SizeMode { get { return sizeMode; } set { sizeMode = value; OnChanged(); } }
        public PictureStoreMode PictureStoreMode { get; set; }
        public CameraMenuItemVisibility ShowCameraMenuItem { get; set; }
        public double ZoomAccelerationFactor { get; set; }
        public BorderStyles BorderStyle { get; set; }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public RepositoryItemPictureEditOptionsMask OptionsMask { get; private set; }

        public override string GetDisplayText(object editValue) { return ""; }

        public override BaseEdit CreateEditor() { return Attach(new PictureEdit()); }
    }

    public class RepositoryItemPictureEditOptionsMask
    {
        public int RectCornerRadius { get; set; }
        public Size Size { get; set; }
    }

    public class RepositoryItemTrackBar : RepositoryItem
    {
        int maximum = 10, smallChange = 1, largeChange = 5, tickFrequency = 1;
        TickStyle tickStyle = TickStyle.BottomRight;

        public RepositoryItemTrackBar() { Labels = new TrackBarLabelCollection(); }

        public int Maximum { get { return maximum; } set { maximum = value; OnChanged(); } }
        public int SmallChange { get { return smallChange; } set { smallChange = value; OnChanged(); } }
        public int LargeChange { get { return largeChange; } set { largeChange = value; OnChanged(); } }
        public int TickFrequency { get { return tickFrequency; } set { tickFrequency = value; OnChanged(); } }
        public TickStyle TickStyle { get { return tickStyle; } set { tickStyle = value; OnChanged(); } }
        public bool ShowLabels { get; set; }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public TrackBarLabelCollection Labels { get; private set; }

        public override BaseEdit CreateEditor() { return Attach(new TrackBarControl()); }
    }

    public class TrackBarLabel
    {
        public string Label { get; set; }
        public int Value { get; set; }
    }

    public class TrackBarLabelCollection : List<TrackBarLabel>
    {
    }

    public class RepositoryItemMarqueeProgressBar : RepositoryItem
    {
        bool stopped;
        int marqueeAnimationSpeed = 100;

        public bool Stopped { get { return stopped; } set { stopped = value; OnChanged(); } }
        public int MarqueeAnimationSpeed { get { return marqueeAnimationSpeed; } set { marqueeAnimationSpeed = value; OnChanged(); } }

        public override string GetDisplayText(object editValue) { return ""; }

        public override BaseEdit CreateEditor() { return Attach(new MarqueeProgressBarControl()); }
    }

    /// <summary>The editors a grid, tree or lookup keeps for its columns.</summary>
    public class RepositoryItemCollection : List<RepositoryItem>
    {
    }
}
