// Stand-in for DevExpress (no registry serves it): BaseEdit, the base of the editors. An editor holds its EditValue,
// shows it in a hosted WinForms control and raises EditValueChanging (which may cancel) and EditValueChanged when
// the user or the code changes it, except while its Properties are between BeginInit and EndInit.
using System;
using System.ComponentModel;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraEditors
{
    [DefaultEvent("EditValueChanged")]
    public class BaseEdit : Control
    {
        RepositoryItem properties;
        object editValue;
        string toolTip;
        int showing;

        public BaseEdit()
        {
            SetStyle(ControlStyles.Selectable, false);
            UseProperties(CreateRepositoryItem());
        }

        public event EventHandler EditValueChanged;
        public event ChangingEventHandler EditValueChanging;
        /// <summary>Lets a handler change the text the value shows.</summary>
        public event CustomDisplayTextEventHandler CustomDisplayText;

        protected virtual RepositoryItem CreateRepositoryItem() { return new RepositoryItem(); }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public RepositoryItem Properties { get { return properties; } }

        /// <summary>Makes the editor show and follow the given settings.</summary>
        internal void UseProperties(RepositoryItem item)
        {
            if (properties != null) properties.Changed -= OnPropertiesChanged;
            properties = item;
            properties.Changed += OnPropertiesChanged;
            OnPropertiesChanged(item, EventArgs.Empty);
        }

        void OnPropertiesChanged(object sender, EventArgs e) { ApplyProperties(); }

        /// <summary>Puts the settings and the value on the hosted control.</summary>
        protected virtual void ApplyProperties()
        {
            if (Inner != null) properties.Appearance.ApplyTo(Inner);
            ShowValue();
        }

        /// <summary>The WinForms control that shows the value.</summary>
        protected Control Inner { get; private set; }

        protected void Host(Control control)
        {
            Inner = control;
            control.Dock = DockStyle.Fill;
            control.KeyDown += (s, e) => OnKeyDown(e);
            control.KeyPress += (s, e) => OnKeyPress(e);
            control.KeyUp += (s, e) => OnKeyUp(e);
            control.Click += (s, e) => OnClick(e);
            control.DoubleClick += (s, e) => OnDoubleClick(e);
            control.MouseDown += (s, e) => OnMouseDown(e);
            control.MouseUp += (s, e) => OnMouseUp(e);
            Controls.Add(control);
            control.BringToFront();
        }

        /// <summary>True while the stand-in itself puts a value on the hosted control.</summary>
        protected bool Showing { get { return showing > 0; } }

        /// <summary>Shows the current value on the hosted control.</summary>
        protected void ShowValue()
        {
            showing++;
            try { ShowValueCore(); }
            finally { showing--; }
        }

        protected virtual void ShowValueCore() { }

        [Bindable(true)]
        public virtual object EditValue
        {
            get { return editValue; }
            set { SetEditValue(value); }
        }

        /// <summary>Sets the value, raising EditValueChanging and EditValueChanged; false when a handler cancels.</summary>
        protected bool SetEditValue(object value)
        {
            if (Equals(editValue, value)) return true;
            if (!properties.IsLoading && EditValueChanging != null)
            {
                var e = new ChangingEventArgs(editValue, value);
                EditValueChanging(this, e);
                if (e.Cancel) { ShowValue(); return false; }
                value = e.NewValue;
            }
            editValue = value;
            ShowValue();
            OnEditValueChanged();
            return true;
        }

        /// <summary>Raises EditValueChanged and what a change of value means in the editor.</summary>
        protected virtual void OnEditValueChanged()
        {
            if (!properties.IsLoading) EditValueChanged?.Invoke(this, EventArgs.Empty);
            OnTextChanged(EventArgs.Empty);
        }

        /// <summary>True while no events are raised.</summary>
        protected bool Loading { get { return properties.IsLoading; } }

        /// <summary>The text the value shows, as a CustomDisplayText handler leaves it.</summary>
        protected string DisplayText
        {
            get
            {
                string text = properties.GetDisplayText(editValue);
                if (CustomDisplayText == null || Loading) return text;
                var e = new CustomDisplayTextEventArgs(editValue, text);
                CustomDisplayText(this, e);
                return e.DisplayText;
            }
        }

        public override string Text
        {
            get { return properties == null ? "" : DisplayText; }
            set { if (properties != null) EditValue = value; }
        }

        public bool ReadOnly
        {
            get { return properties.ReadOnly; }
            set { properties.ReadOnly = value; }
        }

        public object StyleController { get; set; }
        public object MenuManager { get; set; }
        public bool AutoSizeInLayoutControl { get; set; }
        public bool EnterMoveNextControl { get; set; }
        public string ToolTipTitle { get; set; }
        public ToolTipIconType ToolTipIconType { get; set; }

        public string ToolTip
        {
            get { return toolTip; }
            set { toolTip = value; ToolTips.Set(Inner ?? this, value); }
        }

        protected override void OnKeyDown(KeyEventArgs e)
        {
            base.OnKeyDown(e);
            if (!e.Handled && EnterMoveNextControl && e.KeyCode == Keys.Enter && Parent != null)
            {
                Parent.SelectNextControl(this, true, true, true, true);
                e.Handled = true;
            }
        }

        protected override void OnGotFocus(EventArgs e)
        {
            base.OnGotFocus(e);
            if (Inner != null && Inner.CanFocus) Inner.Focus();
        }

        protected override void Select(bool directed, bool forward)
        {
            if (Inner != null && Inner.CanSelect) Inner.Select();
            else base.Select(directed, forward);
        }
    }
}
