// Stand-in for DevExpress (no registry serves it): DevExpress.XtraEditors.Controls, the editors' buttons, item
// lists, event arguments and enums. Each list raises Changed so that the editors showing it follow it.
using System;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using DevExpress.Utils;

namespace DevExpress.XtraEditors.Controls
{
    public enum BorderStyles { Default, NoBorder }
    // Up is 4: the designer writes CType(4, ButtonPredefines) for the button that the Up test picks.
    public enum ButtonPredefines { Glyph = -1, Ellipsis = 0, Combo = 1, Clear = 2, Delete = 3, Up = 4, DropDown = 5, OK = 6, Plus = 7, Redo = 8, Search = 10, Close = 11 }
    public enum CameraMenuItemVisibility { Auto }
    public enum PictureSizeMode { Clip, Zoom }
    public enum PictureStoreMode { Default, Image }
    public enum TextEditStyles { Standard, DisableTextEditor, HideTextEditor }

    /// <summary>A list of an editor's items or buttons; Changed follows every change.</summary>
    public class EditorItemCollection<T> : Collection<T>
    {
        int updating;

        public event EventHandler Changed;

        public new int Add(T item)
        {
            base.Add(item);
            return Count - 1;
        }

        public void AddRange(T[] items)
        {
            updating++;
            try { foreach (T item in items) base.Add(item); }
            finally { updating--; }
            OnChanged();
        }

        internal void OnChanged() { if (updating == 0) Changed?.Invoke(this, EventArgs.Empty); }

        protected override void InsertItem(int index, T item) { base.InsertItem(index, item); OnChanged(); }
        protected override void SetItem(int index, T item) { base.SetItem(index, item); OnChanged(); }
        protected override void RemoveItem(int index) { base.RemoveItem(index); OnChanged(); }
        protected override void ClearItems() { base.ClearItems(); OnChanged(); }
    }

    public class ComboBoxItemCollection : EditorItemCollection<object>
    {
    }

    public class ImageComboBoxItemCollection : EditorItemCollection<ImageComboBoxItem>
    {
        public int Add(object description, object value, int imageIndex) { return Add(new ImageComboBoxItem(description, value, imageIndex)); }
    }

    public class RadioGroupItemCollection : EditorItemCollection<RadioGroupItem>
    {
        protected override void InsertItem(int index, RadioGroupItem item) { item.Owner = this; base.InsertItem(index, item); }
    }

    public class EditorButtonCollection : EditorItemCollection<EditorButton>
    {
        protected override void InsertItem(int index, EditorButton item) { item.Owner = this; base.InsertItem(index, item); }
    }

    public class ImageComboBoxItem
    {
        public ImageComboBoxItem() { ImageIndex = -1; }
        public ImageComboBoxItem(object description, object value) : this(description, value, -1) { }
        public ImageComboBoxItem(object description, object value, int imageIndex)
        {
            Description = Convert.ToString(description);
            Value = value;
            ImageIndex = imageIndex;
        }

        public string Description { get; set; }
        public object Value { get; set; }
        public int ImageIndex { get; set; }

        public override string ToString() { return Description; }
    }

    public class RadioGroupItem
    {
        bool enabled = true;

        public RadioGroupItem(object value, string description) { Value = value; Description = description; }
        public RadioGroupItem(object value, string description, bool enabled) : this(value, description) { this.enabled = enabled; }

        internal RadioGroupItemCollection Owner { get; set; }

        public object Value { get; set; }
        public string Description { get; set; }
        public bool Enabled { get { return enabled; } set { enabled = value; Owner?.OnChanged(); } }
    }

    public class EditorButton
    {
        ButtonPredefines kind;
        string caption = "";
        bool enabled = true, visible = true;

        public EditorButton() { }
        public EditorButton(ButtonPredefines kind) { this.kind = kind; }
        /// <summary>
        /// The image location, shortcut, appearance, super tip and image transparency arguments are
        /// dropped here, whereas DevExpress stores them in the button's matching settings.
        /// </summary>
        public EditorButton(ButtonPredefines kind, string caption, int width, bool enabled, bool visible, bool isLeft, ImageLocation imageLocation,
            Image image, KeyShortcut shortcut, AppearanceObject appearance, string toolTip, object tag, object superTip, bool enableImageTransparency)
        {
            this.kind = kind;
            this.caption = caption ?? "";
            this.enabled = enabled;
            this.visible = visible;
            Width = width;
            IsLeft = isLeft;
            Image = image;
            ToolTip = toolTip;
            Tag = tag;
        }

        internal EditorButtonCollection Owner { get; set; }

        public ButtonPredefines Kind { get { return kind; } set { kind = value; Owner?.OnChanged(); } }
        public string Caption { get { return caption; } set { caption = value ?? ""; Owner?.OnChanged(); } }
        public bool Enabled { get { return enabled; } set { enabled = value; Owner?.OnChanged(); } }
        public bool Visible { get { return visible; } set { visible = value; Owner?.OnChanged(); } }
        public int Width { get; set; } = -1;
        public bool IsLeft { get; set; }
        public Image Image { get; set; }
        public string ToolTip { get; set; }
        public object Tag { get; set; }

        /// <summary>The button's place in its editor's Buttons.</summary>
        public int Index { get { return Owner == null ? -1 : Owner.IndexOf(this); } }
    }

    public class ButtonPressedEventArgs : EventArgs
    {
        public ButtonPressedEventArgs(EditorButton button) { Button = button; }
        public EditorButton Button { get; private set; }
    }

    public class ChangingEventArgs : CancelEventArgs
    {
        public ChangingEventArgs(object oldValue, object newValue) { OldValue = oldValue; NewValue = newValue; }
        public object OldValue { get; private set; }
        public object NewValue { get; set; }
    }

    public class CustomDisplayTextEventArgs : EventArgs
    {
        public CustomDisplayTextEventArgs(object value, string displayText) { Value = value; DisplayText = displayText; }
        public object Value { get; private set; }
        public string DisplayText { get; set; }
    }

    /// <summary>
    /// This stub's arguments carry nothing, whereas DevExpress's ClosedEventArgs reports how the
    /// popup was closed through CloseMode.
    /// </summary>
    public class ClosedEventArgs : EventArgs
    {
    }

    public class OpenLinkEventArgs : EventArgs
    {
        public OpenLinkEventArgs(object editValue) { EditValue = editValue; }
        public object EditValue { get; private set; }
    }

    public class RemovingMRUItemEventArgs : CancelEventArgs
    {
        public RemovingMRUItemEventArgs(object item) { Item = item; }
        public object Item { get; private set; }
    }

    public class BaseContainerValidateEditorEventArgs : EventArgs
    {
        public BaseContainerValidateEditorEventArgs(object value) { Value = value; Valid = true; }
        public object Value { get; set; }
        public bool Valid { get; set; }
        public string ErrorText { get; set; }
    }

    public delegate void ButtonPressedEventHandler(object sender, ButtonPressedEventArgs e);
    public delegate void ChangingEventHandler(object sender, ChangingEventArgs e);
    public delegate void CustomDisplayTextEventHandler(object sender, CustomDisplayTextEventArgs e);
    public delegate void ClosedEventHandler(object sender, ClosedEventArgs e);
    public delegate void OpenLinkEventHandler(object sender, OpenLinkEventArgs e);
    public delegate void RemovingMRUItemEventHandler(object sender, RemovingMRUItemEventArgs e);
    public delegate void BaseContainerValidateEditorEventHandler(object sender, BaseContainerValidateEditorEventArgs e);
}
