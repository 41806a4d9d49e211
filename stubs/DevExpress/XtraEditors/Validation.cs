// Stand-in for DevExpress (no registry serves it): DXValidationProvider and its rules (DevExpress.XtraEditors
// .DXErrorProvider). Validate checks every control that has a rule, marks each failing one with its ErrorText
// through a WinForms ErrorProvider and tells whether all passed.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Globalization;
using System.Windows.Forms;

namespace DevExpress.XtraEditors.DXErrorProvider
{
    public enum ConditionOperator { IsNotBlank, Greater, NotContains }
    public enum CompareControlOperator { GreaterOrEqual, LessOrEqual }

    public abstract class ValidationRuleBase
    {
        public string ErrorText { get; set; }

        /// <summary>True when the control's value passes the rule.</summary>
        public abstract bool Validate(Control control, object value);

        /// <summary>The value a control holds: an editor's EditValue, else its Text.</summary>
        internal static object ValueOf(Control control)
        {
            var edit = control as BaseEdit;
            return edit != null ? edit.EditValue : control.Text;
        }

        internal static bool IsBlank(object value) { return Values.IsNull(value) || Convert.ToString(value, CultureInfo.CurrentCulture).Trim().Length == 0; }

        /// <summary>Compares as numbers where both are numbers, else as texts.</summary>
        internal static int Compare(object a, object b)
        {
            decimal x, y;
            NumberStyles any = NumberStyles.Any;
            CultureInfo culture = CultureInfo.CurrentCulture;
            string sa = Convert.ToString(a, culture), sb = Convert.ToString(b, culture);
            if (decimal.TryParse(sa, any, culture, out x) && decimal.TryParse(sb, any, culture, out y)) return x.CompareTo(y);
            return string.Compare(sa, sb, StringComparison.CurrentCulture);
        }
    }

    public abstract class ValidationRule : ValidationRuleBase
    {
    }

    /// <summary>A test of the value against Value1. An operator the stand-in does not know lets every value pass.</summary>
    public class ConditionValidationRule : ValidationRule
    {
        public ConditionOperator ConditionOperator { get; set; }
        public object Value1 { get; set; }

        public override bool Validate(Control control, object value)
        {
            switch (ConditionOperator)
            {
                case ConditionOperator.IsNotBlank: return !IsBlank(value);
                case ConditionOperator.Greater: return !IsBlank(value) && Compare(value, Value1) > 0;
                case ConditionOperator.NotContains:
                    return !Convert.ToString(value, CultureInfo.CurrentCulture).Contains(Convert.ToString(Value1, CultureInfo.CurrentCulture));
                default: return true;
            }
        }
    }

    /// <summary>A test of the value against the value of another control.</summary>
    public class CompareAgainstControlValidationRule : ValidationRule
    {
        public Control Control { get; set; }
        public CompareControlOperator CompareControlOperator { get; set; }

        public override bool Validate(Control control, object value)
        {
            if (Control == null) return true;
            int order = Compare(value, ValueOf(Control));
            return CompareControlOperator == CompareControlOperator.GreaterOrEqual ? order >= 0 : order <= 0;
        }
    }

    public class DXValidationProvider : Component, ISupportInitialize
    {
        readonly Dictionary<Control, ValidationRuleBase> rules = new Dictionary<Control, ValidationRuleBase>();
        readonly ErrorProvider errors = new ErrorProvider { BlinkStyle = ErrorBlinkStyle.NeverBlink };

        public DXValidationProvider() { }
        public DXValidationProvider(IContainer container) { container?.Add(this); }

        public void SetValidationRule(Control control, ValidationRuleBase rule)
        {
            if (rule == null) { rules.Remove(control); errors.SetError(control, ""); }
            else rules[control] = rule;
        }

        public ValidationRuleBase GetValidationRule(Control control)
        {
            ValidationRuleBase rule;
            return rules.TryGetValue(control, out rule) ? rule : null;
        }

        /// <summary>Checks every control that has a rule; true when all pass.</summary>
        public bool Validate()
        {
            bool valid = true;
            foreach (KeyValuePair<Control, ValidationRuleBase> pair in rules)
            {
                bool passes = pair.Value.Validate(pair.Key, ValidationRuleBase.ValueOf(pair.Key));
                errors.SetError(pair.Key, passes ? "" : pair.Value.ErrorText ?? "");
                valid &= passes;
            }
            return valid;
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing) errors.Dispose();
            base.Dispose(disposing);
        }

        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }
}
