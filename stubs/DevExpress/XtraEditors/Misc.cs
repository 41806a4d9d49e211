// Stand-in for DevExpress (no registry serves it): masks, format rules, navigator buttons, header buttons and the
// enums of DevExpress.XtraEditors; holders that the designer fills.
using System;
using System.Collections.ObjectModel;
using System.Drawing;
using DevExpress.Utils;
using DevExpress.XtraEditors.ButtonPanel;

namespace DevExpress.XtraEditors
{
    public enum DropDownArrowStyle { Default, Show, Hide }
    public enum ImageLocation { Default, MiddleCenter, MiddleLeft, MiddleRight, TopCenter }
    public enum LabelAutoSizeMode { Default, None, Horizontal, Vertical }
    public enum RadioItemHorzAlignment { Default, Near }
    public enum FormatCondition { None, Expression }

    public class FormatConditionRuleBase
    {
        public AppearanceObjectEx Appearance { get; } = new AppearanceObjectEx();
    }

    public class FormatConditionRuleExpression : FormatConditionRuleBase
    {
        public string Expression { get; set; }
    }

    public class FormatConditionRuleValue : FormatConditionRuleBase
    {
        public FormatCondition Condition { get; set; }
        public string Expression { get; set; }
    }

    public class NavigatorButton
    {
        public string Hint { get; set; }
        public bool Visible { get; set; } = true;
    }

    public class NavigatorButtons
    {
        public NavigatorButton First { get; } = new NavigatorButton();
        public NavigatorButton PrevPage { get; } = new NavigatorButton();
        public NavigatorButton Prev { get; } = new NavigatorButton();
        public NavigatorButton Next { get; } = new NavigatorButton();
        public NavigatorButton NextPage { get; } = new NavigatorButton();
        public NavigatorButton Last { get; } = new NavigatorButton();
        public NavigatorButton Append { get; } = new NavigatorButton();
        public NavigatorButton Remove { get; } = new NavigatorButton();
        public NavigatorButton Edit { get; } = new NavigatorButton();
        public NavigatorButton EndEdit { get; } = new NavigatorButton();
        public NavigatorButton CancelEdit { get; } = new NavigatorButton();
    }
}

namespace DevExpress.XtraEditors.Mask
{
    public enum MaskType { None, Numeric, RegEx }

    public class MaskProperties
    {
        readonly Action changed;
        MaskType maskType;
        string editMask = "";

        internal MaskProperties(Action changed) { this.changed = changed; }

        public MaskType MaskType { get { return maskType; } set { maskType = value; changed(); } }
        public string EditMask { get { return editMask; } set { editMask = value ?? ""; changed(); } }
        public bool UseMaskAsDisplayFormat { get; set; }
        public bool IgnoreMaskBlank { get; set; } = true;
        public bool ShowPlaceHolders { get; set; } = true;
    }
}

namespace DevExpress.XtraEditors.ButtonPanel
{
    public interface IBaseButton
    {
        BaseButtonProperties Properties { get; }
    }

    public class BaseButton : IBaseButton
    {
        public BaseButtonProperties Properties { get; } = new BaseButtonProperties();
    }

    public class BaseButtonProperties
    {
        string caption;
        bool enabled = true;

        /// <summary>Raised when Caption or Enabled changes, for the group that shows the button.</summary>
        internal event EventHandler Changed;

        public string Caption { get { return caption; } set { caption = value; Changed?.Invoke(this, EventArgs.Empty); } }
        public bool Enabled { get { return enabled; } set { enabled = value; Changed?.Invoke(this, EventArgs.Empty); } }
        public Image Image { get; set; }
        public string ToolTip { get; set; }
    }

    /// <summary>A group's header buttons.</summary>
    public class BaseButtonCollection : Collection<IBaseButton>
    {
        public new BaseButton this[int index] { get { return (BaseButton)base[index]; } }

        public void AddRange(IBaseButton[] buttons) { foreach (IBaseButton button in buttons) Add(button); }
    }
}

namespace DevExpress.XtraEditors.ButtonsPanelControl
{
    public class GroupBoxButton : BaseButton
    {
        /// <summary>
        /// The stub ignores isCheckButton and isChecked, whereas DevExpress uses them to make the
        /// button a check button and set whether it starts checked.
        /// </summary>
        public GroupBoxButton(string caption, Image image, bool isCheckButton, bool isChecked, string toolTip)
        {
            Properties.Caption = caption;
            Properties.Image = image;
            Properties.ToolTip = toolTip;
        }
    }
}
