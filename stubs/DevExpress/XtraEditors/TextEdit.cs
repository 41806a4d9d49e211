// Stand-in for DevExpress (no registry serves it): the text editors, over a WinForms TextBox. ButtonEdit adds its
// Buttons beside the text; a popup editor opens its drop-down from the button at ActionButtonIndex. A numeric
// editor (CalcEdit, SpinEdit, a Numeric mask) takes digits only and holds a decimal.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.Utils.Win;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraEditors
{
    public class TextEdit : BaseEdit
    {
        readonly TextBox box = new TextBox();

        public TextEdit()
        {
            Host(box);
            box.TextChanged += (s, e) => OnBoxTextChanged();
            box.LostFocus += (s, e) => ShowValue();
            ApplyProperties();
        }

        protected override RepositoryItem CreateRepositoryItem() { return new RepositoryItemTextEdit(); }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemTextEdit Properties { get { return (RepositoryItemTextEdit)base.Properties; } }

        /// <summary>The TextBox that shows and takes the text.</summary>
        protected TextBox Box { get { return box; } }

        /// <summary>True where the text can only be chosen, not typed.</summary>
        protected virtual bool TextReadOnly { get { return false; } }

        protected override void ApplyProperties()
        {
            RepositoryItemTextEdit p = Properties;
            // A MaxLength of 0 or less falls back to 32767 here, so typing stops at 32767
            // characters in this stub, while in DevExpress a MaxLength of 0 means the length is
            // not limited.
            box.MaxLength = p.MaxLength > 0 ? p.MaxLength : 32767;
            box.PasswordChar = p.PasswordChar;
            box.ReadOnly = p.ReadOnly || TextReadOnly;
            box.TextAlign = p.Appearance.TextAlign(HorizontalAlignment.Left);
            base.ApplyProperties();
        }

        protected override void ShowValueCore()
        {
            string text = DisplayText;
            object typed;
            if (box.Text == text) return;
            if (box.Focused && Properties.TryParseText(box.Text, out typed) && Values.Same(typed, EditValue)) return;
            box.Text = text;
            if (box.Focused) box.SelectionStart = box.TextLength;
        }

        void OnBoxTextChanged()
        {
            object value;
            if (Showing) return;
            if (Properties.TryParseText(box.Text, out value)) SetEditValue(value);
        }

        public override string Text
        {
            get { return box.Text; }
            set
            {
                object parsed;
                if (Properties != null && Properties.TryParseText(value ?? "", out parsed)) EditValue = parsed;
            }
        }

        protected override void OnKeyPress(KeyPressEventArgs e)
        {
            base.OnKeyPress(e);
            if (e.Handled || !Properties.IsNumeric || char.IsControl(e.KeyChar) || char.IsDigit(e.KeyChar)) return;
            NumberFormatInfo f = CultureInfo.CurrentCulture.NumberFormat;
            string c = e.KeyChar.ToString();
            e.Handled = c != f.NegativeSign && c != f.NumberDecimalSeparator && c != f.NumberGroupSeparator;
        }
    }

    public class MemoEdit : TextEdit
    {
        public MemoEdit()
        {
            Box.Multiline = true;
            Box.AcceptsReturn = true;
            Box.WordWrap = true;
            ApplyProperties();
        }

        protected override RepositoryItem CreateRepositoryItem() { return new RepositoryItemMemoEdit(); }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemMemoEdit Properties { get { return (RepositoryItemMemoEdit)base.Properties; } }

        protected override void ApplyProperties()
        {
            Box.ScrollBars = Properties.ScrollBars;
            base.ApplyProperties();
        }

        public int SelectionStart { get { return Box.SelectionStart; } set { Box.SelectionStart = value; } }
        public int SelectionLength { get { return Box.SelectionLength; } set { Box.SelectionLength = value; } }
    }

    public class ButtonEdit : TextEdit
    {
        readonly List<Button> shown = new List<Button>();

        public ButtonEdit()
        {
            Box.Click += (s, e) => { if (TextReadOnly && !Properties.ReadOnly) OnTextClick(); };
            RightToLeftChanged += (s, e) => ApplyProperties();
            ApplyProperties();
        }

        protected override RepositoryItem CreateRepositoryItem() { return new RepositoryItemButtonEdit(); }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemButtonEdit Properties { get { return (RepositoryItemButtonEdit)base.Properties; } }

        public event ButtonPressedEventHandler ButtonClick
        {
            add { Properties.ButtonClick += value; }
            remove { Properties.ButtonClick -= value; }
        }

        protected override bool TextReadOnly { get { return Properties.TextEditStyle != TextEditStyles.Standard; } }

        /// <summary>Whether a button of Buttons is shown.</summary>
        protected virtual bool ShowsButton(EditorButton button) { return button.Visible; }

        /// <summary>Buttons of the stand-in's own, shown after Buttons.</summary>
        protected virtual IEnumerable<EditorButton> ExtraButtons() { yield break; }

        protected virtual void OnTextClick() { }

        /// <summary>Raises ButtonClick with the editor as sender.</summary>
        protected virtual void OnEditorButtonClick(EditorButton button) { Properties.RaiseButtonClick(this, button); }

        protected override void ApplyProperties()
        {
            Box.Visible = Properties.TextEditStyle != TextEditStyles.HideTextEditor;
            var buttons = new List<EditorButton>();
            foreach (EditorButton button in Properties.Buttons) if (ShowsButton(button)) buttons.Add(button);
            buttons.AddRange(ExtraButtons());
            SuspendLayout();
            if (buttons.Count != shown.Count)
            {
                foreach (Button old in shown) { Controls.Remove(old); old.Dispose(); }
                shown.Clear();
                foreach (EditorButton button in buttons)
                {
                    var control = new Button { TabStop = false };
                    control.Click += (s, e) => OnEditorButtonClick((EditorButton)((Control)s).Tag);
                    Controls.Add(control);
                    shown.Add(control);
                }
            }
            bool mirrored = RightToLeft == RightToLeft.Yes;
            for (int i = 0; i < buttons.Count; i++)
            {
                EditorButton b = buttons[i];
                Button control = shown[i];
                control.Tag = b;
                control.Enabled = b.Enabled;
                control.Image = b.Image;
                control.Text = b.Image == null ? Glyph(b) : "";
                control.Dock = b.IsLeft != mirrored ? DockStyle.Left : DockStyle.Right;
                control.Width = b.Width > 0 ? b.Width : b.Image != null ? b.Image.Width + 8 : Math.Max(20, TextRenderer.MeasureText(control.Text, Font).Width + 8);
                ToolTips.Set(control, b.ToolTip);
            }
            ResumeLayout();
            base.ApplyProperties();
        }

        static string Glyph(EditorButton button)
        {
            if (button.Caption.Length > 0) return button.Caption;
            switch (button.Kind)
            {
                case ButtonPredefines.Combo: case ButtonPredefines.DropDown: return "\u25BC";
                case ButtonPredefines.Up: return "\u25B2";
                case ButtonPredefines.Ellipsis: return "...";
                case ButtonPredefines.Plus: return "+";
                case ButtonPredefines.Delete: case ButtonPredefines.Clear: case ButtonPredefines.Close: return "\u2715";
                case ButtonPredefines.OK: return "\u2713";
                case ButtonPredefines.Redo: return "\u21BB";
                case ButtonPredefines.Search: return "?";
                default: return "";
            }
        }
    }

    public class HyperLinkEdit : ButtonEdit
    {
        public HyperLinkEdit()
        {
            Box.ForeColor = Color.Blue;
            Box.Cursor = Cursors.Hand;
            // This stub only raises OpenLink, on any click in the text, so the link is opened only
            // if a handler opens it, unlike DevExpress, which starts the link itself unless a
            // handler marks the event handled.
            Box.Click += (s, e) => OpenLink?.Invoke(this, new OpenLinkEventArgs(EditValue));
        }

        public event OpenLinkEventHandler OpenLink;

        protected override RepositoryItem CreateRepositoryItem() { return new RepositoryItemHyperLinkEdit(); }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemHyperLinkEdit Properties { get { return (RepositoryItemHyperLinkEdit)base.Properties; } }
    }

    public class SpinEdit : ButtonEdit
    {
        static readonly EditorButton up = new EditorButton(ButtonPredefines.Up), down = new EditorButton(ButtonPredefines.DropDown);

        public SpinEdit()
        {
            Box.MouseWheel += (s, e) => Spin(Math.Sign(e.Delta));
            ApplyProperties();
        }

        protected override RepositoryItem CreateRepositoryItem() { return new RepositoryItemSpinEdit(); }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemSpinEdit Properties { get { return (RepositoryItemSpinEdit)base.Properties; } }

        public decimal Value
        {
            get { return Values.ToDecimal(EditValue); }
            set { EditValue = value; }
        }

        protected override bool ShowsButton(EditorButton button) { return false; }

        protected override IEnumerable<EditorButton> ExtraButtons() { yield return up; yield return down; }

        protected override void OnEditorButtonClick(EditorButton button) { Spin(button == up ? 1 : -1); }

        protected override void OnKeyDown(KeyEventArgs e)
        {
            base.OnKeyDown(e);
            if (e.Handled || (e.KeyCode != Keys.Up && e.KeyCode != Keys.Down)) return;
            Spin(e.KeyCode == Keys.Up ? 1 : -1);
            e.Handled = true;
        }

        /// <summary>Steps the value by one, within MinValue and MaxValue when they are set.</summary>
        void Spin(int step)
        {
            if (Properties.ReadOnly || step == 0) return;
            // The step is always exactly one here, whereas DevExpress steps by
            // Properties.Increment. Clamping applies only when MaxValue exceeds MinValue: with
            // MinValue 0 and MaxValue 10, 10 plus 1 stays 10; with both at 0 there is no limit, as
            // in DevExpress.
            decimal value = Value + step;
            RepositoryItemSpinEdit p = Properties;
            if (p.MaxValue > p.MinValue) value = Math.Max(p.MinValue, Math.Min(p.MaxValue, value));
            Value = value;
        }
    }

    /// <summary>A text editor that opens a drop-down window.</summary>
    public class PopupBaseEdit : ButtonEdit, IPopupControl
    {
        PopupForm popup;

        protected override RepositoryItem CreateRepositoryItem() { return new RepositoryItemPopupBase(); }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemPopupBase Properties { get { return (RepositoryItemPopupBase)base.Properties; } }

        /// <summary>False where the stand-in opens no drop-down (its action button is then not shown).</summary>
        protected virtual bool HasPopup { get { return false; } }

        /// <summary>The control the drop-down shows.</summary>
        protected virtual Control PopupContent() { return null; }

        /// <summary>The drop-down's size when PopupFormSize is not set.</summary>
        protected virtual Size PopupSize(Control content) { return new Size(Math.Max(Width, content.Width), content.Height); }

        protected virtual void OnPopupClosed() { }

        public bool IsPopupOpen { get { return popup != null && popup.Visible; } }

        Form IPopupControl.PopupWindow { get { return popup; } }

        /// <summary>Opens the drop-down unless the editor is read-only or a QueryPopUp handler cancels.</summary>
        public void ShowPopup()
        {
            if (!HasPopup || Properties.ReadOnly || !Enabled || IsPopupOpen || !Properties.RaiseQueryPopUp(this)) return;
            if (popup == null)
            {
                popup = new PopupForm();
                popup.PopupClosed += (s, e) => OnPopupClosed();
            }
            Control content = PopupContent();
            Size size = Properties.PopupFormSize.IsEmpty ? PopupSize(content) : Properties.PopupFormSize;
            size = new Size(Math.Max(size.Width, Properties.PopupFormMinSize.Width), Math.Max(size.Height, Properties.PopupFormMinSize.Height));
            popup.ShowBelow(this, content, size);
            Properties.RaisePopup(this);
        }

        public void ClosePopup() { if (popup != null) popup.ClosePopup(); }

        protected override bool ShowsButton(EditorButton button)
        {
            return base.ShowsButton(button) && (HasPopup || button.Index != Properties.ActionButtonIndex);
        }

        protected override void OnEditorButtonClick(EditorButton button)
        {
            if (HasPopup && button.Index == Properties.ActionButtonIndex) ShowPopup();
            else base.OnEditorButtonClick(button);
        }

        protected override void OnTextClick() { ShowPopup(); }

        protected override void OnKeyDown(KeyEventArgs e)
        {
            base.OnKeyDown(e);
            if (!e.Handled && (e.KeyCode == Keys.F4 || (e.Alt && e.KeyCode == Keys.Down))) { ShowPopup(); e.Handled = true; }
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && popup != null) popup.Dispose();
            base.Dispose(disposing);
        }
    }

    public class CalcEdit : PopupBaseEdit
    {
        /// <summary>
        /// HasPopup stays false for this class, so a CalcEdit opens no calculator drop-down and its
        /// action button is hidden, unlike DevExpress, where that button drops down a calculator.
        /// </summary>
        protected override RepositoryItem CreateRepositoryItem() { return new RepositoryItemCalcEdit(); }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemCalcEdit Properties { get { return (RepositoryItemCalcEdit)base.Properties; } }

        public decimal Value
        {
            get { return Values.ToDecimal(EditValue); }
            set { EditValue = value; }
        }
    }

    /// <summary>A one-line text whose drop-down edits it on several lines; closing the drop-down keeps the text.</summary>
    public class MemoExEdit : PopupBaseEdit
    {
        readonly TextBox memo = new TextBox { Multiline = true, AcceptsReturn = true, ScrollBars = ScrollBars.Vertical, Size = new Size(300, 150) };

        protected override RepositoryItem CreateRepositoryItem() { return new RepositoryItemMemoExEdit(); }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemMemoExEdit Properties { get { return (RepositoryItemMemoExEdit)base.Properties; } }

        protected override bool HasPopup { get { return true; } }

        protected override Control PopupContent()
        {
            memo.MaxLength = Box.MaxLength;
            memo.Text = Convert.ToString(EditValue, CultureInfo.CurrentCulture);
            return memo;
        }

        protected override void OnPopupClosed() { EditValue = memo.Text; }
    }

    /// <summary>An editor whose drop-down is the PopupContainerControl in Properties.PopupControl.</summary>
    public class PopupContainerEdit : PopupBaseEdit
    {
        protected override RepositoryItem CreateRepositoryItem() { return new RepositoryItemPopupContainerEdit(); }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemPopupContainerEdit Properties { get { return (RepositoryItemPopupContainerEdit)base.Properties; } }

        public event ClosedEventHandler Closed;

        protected override bool HasPopup { get { return Properties.PopupControl != null; } }

        protected override Control PopupContent() { return Properties.PopupControl; }

        protected override void OnPopupClosed() { if (!Loading) Closed?.Invoke(this, new ClosedEventArgs()); }
    }

    /// <summary>The panel a PopupContainerEdit drops down; hidden where the designer puts it.</summary>
    public class PopupContainerControl : Panel, ISupportInitialize
    {
        public PopupContainerControl() { Visible = false; }

        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }
}
