// Stand-in for DevExpress (no registry serves it): the check, toggle, radio, picture, track-bar and progress
// editors over their WinForms counterparts.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.IO;
using System.Windows.Forms;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraEditors
{
    public class CheckEdit : BaseEdit
    {
        readonly CheckBox box = new CheckBox();
        bool lastChecked;

        public CheckEdit()
        {
            Host(box);
            box.CheckedChanged += (s, e) => { if (!Showing) SetEditValue(box.Checked); };
            ApplyProperties();
        }

        protected override RepositoryItem CreateRepositoryItem() { return new RepositoryItemCheckEdit(); }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemCheckEdit Properties { get { return (RepositoryItemCheckEdit)base.Properties; } }

        public event EventHandler CheckedChanged;

        /// <summary>
        /// Checked has only two states in this stub, since the hosted CheckBox is never three-state
        /// and IsTrue reads any other value as false; DevExpress's CheckEdit can also show an
        /// indeterminate state when the repository item's AllowGrayed is set.
        /// </summary>
        public bool Checked
        {
            get { return Values.IsTrue(EditValue); }
            set { EditValue = value; }
        }

        public override string Text
        {
            get { return Properties == null ? "" : Properties.Caption; }
            set { if (Properties != null) Properties.Caption = value; }
        }

        protected override void ApplyProperties()
        {
            box.AutoCheck = !Properties.ReadOnly;
            base.ApplyProperties();
        }

        protected override void ShowValueCore()
        {
            box.Checked = Checked;
            box.Text = Properties.Caption;
        }

        protected override void OnEditValueChanged()
        {
            base.OnEditValueChanged();
            if (Checked == lastChecked) return;
            lastChecked = Checked;
            if (!Loading) CheckedChanged?.Invoke(this, EventArgs.Empty);
        }
    }

    /// <summary>An on/off switch, shown as a check box with OnText or OffText.</summary>
    public class ToggleSwitch : BaseEdit
    {
        readonly CheckBox box = new CheckBox();
        bool lastOn;

        public ToggleSwitch()
        {
            Host(box);
            box.CheckedChanged += (s, e) => { if (!Showing) SetEditValue(box.Checked); };
            ApplyProperties();
        }

        protected override RepositoryItem CreateRepositoryItem() { return new RepositoryItemToggleSwitch(); }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemToggleSwitch Properties { get { return (RepositoryItemToggleSwitch)base.Properties; } }

        public event EventHandler Toggled;

        public bool IsOn
        {
            get { return Values.IsTrue(EditValue); }
            set { EditValue = value; }
        }

        protected override void ApplyProperties()
        {
            box.AutoCheck = !Properties.ReadOnly;
            base.ApplyProperties();
        }

        protected override void ShowValueCore()
        {
            box.Checked = IsOn;
            box.Text = Properties.GetDisplayText(IsOn);
        }

        protected override void OnEditValueChanged()
        {
            base.OnEditValueChanged();
            if (IsOn == lastOn) return;
            lastOn = IsOn;
            if (!Loading) Toggled?.Invoke(this, EventArgs.Empty);
        }
    }

    /// <summary>Radio buttons for Properties.Items, Columns to a row; EditValue is the chosen item's Value.</summary>
    public class RadioGroup : BaseEdit
    {
        readonly Panel panel = new Panel();
        readonly List<RadioButton> buttons = new List<RadioButton>();
        int selectedIndex = -1, lastIndex = -1;

        public RadioGroup()
        {
            Host(panel);
            panel.Resize += (s, e) => PlaceButtons();
            RightToLeftChanged += (s, e) => PlaceButtons();
            ApplyProperties();
        }

        protected override RepositoryItem CreateRepositoryItem() { return new RepositoryItemRadioGroup(); }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemRadioGroup Properties { get { return (RepositoryItemRadioGroup)base.Properties; } }

        public event EventHandler SelectedIndexChanged;

        /// <summary>The chosen item, kept apart from EditValue because several items may share a value.</summary>
        public int SelectedIndex
        {
            get { return selectedIndex; }
            set
            {
                RadioGroupItemCollection items = Properties.Items;
                if (value < -1 || value >= items.Count || value == selectedIndex) return;
                int old = selectedIndex;
                selectedIndex = value;
                if (!SetEditValue(value < 0 ? null : items[value].Value)) { selectedIndex = old; ShowValue(); return; }
                ShowValue();
                RaiseSelectedIndexChanged();
            }
        }

        protected override void OnEditValueChanged()
        {
            FindIndex();
            base.OnEditValueChanged();
            RaiseSelectedIndexChanged();
        }

        /// <summary>Points SelectedIndex at the first item holding EditValue, unless the chosen one holds it.</summary>
        void FindIndex()
        {
            RadioGroupItemCollection items = Properties.Items;
            if (selectedIndex >= 0 && selectedIndex < items.Count && Values.Same(items[selectedIndex].Value, EditValue)) return;
            selectedIndex = -1;
            for (int i = 0; i < items.Count && selectedIndex < 0; i++)
                if (Values.Same(items[i].Value, EditValue)) selectedIndex = i;
            ShowValue();
        }

        void RaiseSelectedIndexChanged()
        {
            if (selectedIndex == lastIndex) return;
            lastIndex = selectedIndex;
            if (!Loading) SelectedIndexChanged?.Invoke(this, EventArgs.Empty);
        }

        protected override void ApplyProperties()
        {
            RadioGroupItemCollection items = Properties.Items;
            if (items.Count != buttons.Count)
            {
                foreach (RadioButton old in buttons) { panel.Controls.Remove(old); old.Dispose(); }
                buttons.Clear();
                for (int i = 0; i < items.Count; i++)
                {
                    int index = i;
                    var button = new RadioButton { AutoCheck = false };
                    button.Click += (s, e) => { if (!Properties.ReadOnly) SelectedIndex = index; };
                    buttons.Add(button);
                    panel.Controls.Add(button);
                }
            }
            for (int i = 0; i < items.Count; i++)
            {
                buttons[i].Text = items[i].Description;
                buttons[i].Enabled = items[i].Enabled;
            }
            FindIndex();
            lastIndex = selectedIndex;
            PlaceButtons();
            base.ApplyProperties();
        }

        void PlaceButtons()
        {
            if (buttons.Count == 0) return;
            int columns = Properties.Columns > 0 ? Math.Min(Properties.Columns, buttons.Count) : buttons.Count;
            int rows = (buttons.Count + columns - 1) / columns;
            int width = Math.Max(1, panel.ClientSize.Width / columns), height = Math.Max(1, panel.ClientSize.Height / rows);
            for (int i = 0; i < buttons.Count; i++)
            {
                int column = i % columns;
                if (RightToLeft == RightToLeft.Yes) column = columns - 1 - column;
                buttons[i].Bounds = new Rectangle(column * width, i / columns * height, width, height);
            }
        }

        protected override void ShowValueCore()
        {
            for (int i = 0; i < buttons.Count; i++) buttons[i].Checked = i == selectedIndex;
        }
    }

    /// <summary>Shows an Image, or image bytes, held as EditValue.</summary>
    public class PictureEdit : BaseEdit
    {
        readonly PictureBox box = new PictureBox();

        public PictureEdit()
        {
            Host(box);
            ApplyProperties();
        }

        protected override RepositoryItem CreateRepositoryItem() { return new RepositoryItemPictureEdit(); }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemPictureEdit Properties { get { return (RepositoryItemPictureEdit)base.Properties; } }

        public Image Image
        {
            get { return box.Image; }
            set { EditValue = value; }
        }

        protected override void ApplyProperties()
        {
            // Only Zoom is carried over in this stub; every other size mode, such as Stretch or
            // Squeeze, is shown as PictureBoxSizeMode.Normal, unlike DevExpress, where each
            // PictureSizeMode scales the image its own way.
            box.SizeMode = Properties.SizeMode == PictureSizeMode.Zoom ? PictureBoxSizeMode.Zoom : PictureBoxSizeMode.Normal;
            base.ApplyProperties();
        }

        protected override void ShowValueCore()
        {
            var bytes = EditValue as byte[];
            box.Image = bytes != null && bytes.Length > 0 ? Image.FromStream(new MemoryStream(bytes)) : EditValue as Image;
        }
    }

    public class TrackBarControl : BaseEdit, ISupportInitialize
    {
        readonly TrackBar bar = new TrackBar();

        public TrackBarControl()
        {
            Host(bar);
            bar.ValueChanged += (s, e) => { if (!Showing && !SetEditValue(bar.Value)) ShowValue(); };
            ApplyProperties();
        }

        protected override RepositoryItem CreateRepositoryItem() { return new RepositoryItemTrackBar(); }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemTrackBar Properties { get { return (RepositoryItemTrackBar)base.Properties; } }

        public int Value
        {
            get { return Values.IsNull(EditValue) ? 0 : Convert.ToInt32(EditValue); }
            set { EditValue = value; }
        }

        protected override void ApplyProperties()
        {
            RepositoryItemTrackBar p = Properties;
            // Only the maximum is copied, so the bar's Minimum stays at TrackBar's default of 0 in
            // this stub, unlike DevExpress, whose track bar takes its minimum from the repository
            // item; ShowValueCore then clamps any lower value up to 0 on screen.
            bar.Maximum = p.Maximum;
            bar.SmallChange = p.SmallChange;
            bar.LargeChange = p.LargeChange;
            bar.TickFrequency = p.TickFrequency;
            bar.TickStyle = p.TickStyle;
            base.ApplyProperties();
        }

        protected override void ShowValueCore() { bar.Value = Math.Max(bar.Minimum, Math.Min(bar.Maximum, Value)); }

        /// <summary>
        /// BeginInit and EndInit do nothing in this stub, so each property set during designer
        /// initialization takes effect at once, unlike DevExpress, whose editors hold back updates
        /// until EndInit.
        /// </summary>
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }

    public class MarqueeProgressBarControl : BaseEdit
    {
        readonly ProgressBar bar = new ProgressBar { Style = ProgressBarStyle.Marquee };

        public MarqueeProgressBarControl()
        {
            Host(bar);
            ApplyProperties();
        }

        protected override RepositoryItem CreateRepositoryItem() { return new RepositoryItemMarqueeProgressBar(); }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Content)]
        public new RepositoryItemMarqueeProgressBar Properties { get { return (RepositoryItemMarqueeProgressBar)base.Properties; } }

        protected override void ApplyProperties()
        {
            bar.MarqueeAnimationSpeed = Properties.Stopped ? 0 : Properties.MarqueeAnimationSpeed;
            base.ApplyProperties();
        }
    }
}
