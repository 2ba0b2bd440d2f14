// Stand-in for DevExpress.XtraEditors.DXErrorProvider: validation rules checked against a control's
// value, a validation provider that runs them and marks failing controls with a WinForms
// ErrorProvider icon (inside the control) and the rule's ErrorText, and a plain error provider.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Globalization;
using System.Windows.Forms;

namespace DevExpress.XtraEditors.DXErrorProvider
{
    public enum ErrorType { None, Default, Information, Warning, Critical, User1, User2, User3, User4, User5, User6, User7, User8, User9 }
    public enum ConditionOperator { None, Equals, NotEquals, Between, NotBetween, Less, Greater, GreaterOrEqual, LessOrEqual, BeginsWith, EndsWith, Contains, NotContains, Like, NotLike, IsBlank, IsNotBlank, AnyOf, NotAnyOf }
    public enum CompareControlOperator { None, Equals, NotEquals, Less, Greater, GreaterOrEqual, LessOrEqual }

    public abstract class ValidationRuleBase
    {
        public string ErrorText { get; set; }
        public ErrorType ErrorType { get; set; } = ErrorType.Default;
        /// <summary>True when the value of the control passes the rule.</summary>
        public abstract bool Validate(Control control, object value);
    }

    public abstract class ValidationRule : ValidationRuleBase { }

    /// <summary>Compares the value with Value1/Value2 by ConditionOperator.</summary>
    public class ConditionValidationRule : ValidationRule
    {
        public ConditionOperator ConditionOperator { get; set; }
        public object Value1 { get; set; }
        public object Value2 { get; set; }
        public override bool Validate(Control control, object value)
            => ValidationHelper.Validate(value, ConditionOperator, Value1, Value2, null, false);
    }

    /// <summary>Compares the value with the value of another control.</summary>
    public class CompareAgainstControlValidationRule : ValidationRule
    {
        public Control Control { get; set; }
        public CompareControlOperator CompareControlOperator { get; set; }

        public override bool Validate(Control control, object value)
        {
            if (Control == null) return true;
            var other = DXValidationProvider.GetValue(Control);
            switch (CompareControlOperator)
            {
                case CompareControlOperator.Equals: return ValidationHelper.Validate(value, ConditionOperator.Equals, other, null, null, false);
                case CompareControlOperator.NotEquals: return ValidationHelper.Validate(value, ConditionOperator.NotEquals, other, null, null, false);
                case CompareControlOperator.Less: return ValidationHelper.Validate(value, ConditionOperator.Less, other, null, null, false);
                case CompareControlOperator.Greater: return ValidationHelper.Validate(value, ConditionOperator.Greater, other, null, null, false);
                case CompareControlOperator.GreaterOrEqual: return ValidationHelper.Validate(value, ConditionOperator.GreaterOrEqual, other, null, null, false);
                case CompareControlOperator.LessOrEqual: return ValidationHelper.Validate(value, ConditionOperator.LessOrEqual, other, null, null, false);
                default: return true;
            }
        }
    }

    public static class ValidationHelper
    {
        static bool IsBlank(object v) => v == null || v is DBNull || (v is string s && s.Trim().Length == 0);

        /// <summary>Compares two values as numbers, dates or text (-1, 0, 1).</summary>
        static int Compare(object a, object b, bool caseSensitive)
        {
            if (IsBlank(a) || IsBlank(b)) return IsBlank(a) == IsBlank(b) ? 0 : IsBlank(a) ? -1 : 1;
            if (a is DateTime || b is DateTime)
                return Convert.ToDateTime(a, CultureInfo.CurrentCulture).CompareTo(Convert.ToDateTime(b, CultureInfo.CurrentCulture));
            if (TryNumber(a, out var x) && TryNumber(b, out var y)) return x.CompareTo(y);
            return string.Compare(Convert.ToString(a), Convert.ToString(b), !caseSensitive, CultureInfo.CurrentCulture);
        }

        static bool TryNumber(object o, out decimal d)
        {
            if (o is IConvertible && !(o is string) && !(o is bool) && !(o is char))
            {
                try { d = Convert.ToDecimal(o, CultureInfo.CurrentCulture); return true; } catch (FormatException) { } catch (InvalidCastException) { }
            }
            return decimal.TryParse(Convert.ToString(o), NumberStyles.Number, CultureInfo.CurrentCulture, out d);
        }

        static string Text(object o, bool caseSensitive) { var s = Convert.ToString(o) ?? ""; return caseSensitive ? s : s.ToLower(CultureInfo.CurrentCulture); }

        public static bool Validate(object value, ConditionOperator conditionOperator, object value1, object value2, ICollection values, bool caseSensitive)
        {
            switch (conditionOperator)
            {
                case ConditionOperator.IsBlank: return IsBlank(value);
                case ConditionOperator.IsNotBlank: return !IsBlank(value);
                case ConditionOperator.Equals: return Compare(value, value1, caseSensitive) == 0;
                case ConditionOperator.NotEquals: return Compare(value, value1, caseSensitive) != 0;
                case ConditionOperator.Less: return !IsBlank(value) && Compare(value, value1, caseSensitive) < 0;
                case ConditionOperator.LessOrEqual: return !IsBlank(value) && Compare(value, value1, caseSensitive) <= 0;
                case ConditionOperator.Greater: return !IsBlank(value) && Compare(value, value1, caseSensitive) > 0;
                case ConditionOperator.GreaterOrEqual: return !IsBlank(value) && Compare(value, value1, caseSensitive) >= 0;
                case ConditionOperator.Between: return !IsBlank(value) && Compare(value, value1, caseSensitive) >= 0 && Compare(value, value2, caseSensitive) <= 0;
                case ConditionOperator.NotBetween: return IsBlank(value) || Compare(value, value1, caseSensitive) < 0 || Compare(value, value2, caseSensitive) > 0;
                case ConditionOperator.BeginsWith: return Text(value, caseSensitive).StartsWith(Text(value1, caseSensitive));
                case ConditionOperator.EndsWith: return Text(value, caseSensitive).EndsWith(Text(value1, caseSensitive));
                case ConditionOperator.Contains: return Text(value, caseSensitive).Contains(Text(value1, caseSensitive));
                case ConditionOperator.NotContains: return !Text(value, caseSensitive).Contains(Text(value1, caseSensitive));
                case ConditionOperator.AnyOf:
                case ConditionOperator.NotAnyOf:
                    var any = false;
                    if (values != null) foreach (var v in values) if (Compare(value, v, caseSensitive) == 0) { any = true; break; }
                    return any == (conditionOperator == ConditionOperator.AnyOf);
                // Like and NotLike fall to this branch and pass every value in this stub, whereas
                // the library matches the value against the pattern in Value1.
                default: return true;
            }
        }
    }

    static class ErrorIcon
    {
        // The icon shows inside the control's right end, left of an editor's buttons, as the editors show it
        // (beside the control, it was cut at a dialog's right edge).
        internal static void Place(ErrorProvider provider, Control control, string errorText)
        {
            provider.SetIconAlignment(control, ErrorIconAlignment.MiddleRight);
            provider.SetIconPadding(control, -(provider.Icon.Width + 2 + (control is ButtonEdit b ? b.RightButtonsWidth : 0)));
            provider.SetError(control, errorText ?? "");
            if (control.Parent != null)
                foreach (Control w in control.Parent.Controls) if (w.GetType().DeclaringType == typeof(ErrorProvider)) w.BringToFront();
        }
    }

    /// <summary>Shows an error icon with its text inside controls.</summary>
    public class DXErrorProvider : Component, ISupportInitialize
    {
        public void BeginInit() { }
        public void EndInit() { }
        readonly ErrorProvider provider = new ErrorProvider { BlinkStyle = ErrorBlinkStyle.NeverBlink };
        readonly Dictionary<Control, string> errors = new Dictionary<Control, string>();
        public DXErrorProvider() { }
        public DXErrorProvider(IContainer container) { container?.Add(this); }
        public ContainerControl ContainerControl { get => provider.ContainerControl; set => provider.ContainerControl = value; }

        public void SetError(Control control, string errorText) { SetError(control, errorText, ErrorType.Default); }
        /// <summary>
        /// The errorType argument is ignored here, so every error shows the same ErrorProvider
        /// icon; the library chooses the icon by error type, such as information, warning or
        /// critical.
        /// </summary>
        public void SetError(Control control, string errorText, ErrorType errorType)
        {
            if (string.IsNullOrEmpty(errorText)) errors.Remove(control); else errors[control] = errorText;
            ErrorIcon.Place(provider, control, errorText);
        }

        public void ClearErrors()
        {
            foreach (var c in new List<Control>(errors.Keys)) provider.SetError(c, "");
            errors.Clear();
        }

        protected override void Dispose(bool disposing) { if (disposing) provider.Dispose(); base.Dispose(disposing); }
    }

    /// <summary>Holds a rule per control; Validate runs them, lists the controls that fail and
    /// shows each failing rule's ErrorText beside its control.</summary>
    public class DXValidationProvider : Component, ISupportInitialize
    {
        public void BeginInit() { }
        public void EndInit() { }
        readonly Dictionary<Control, ValidationRuleBase> rules = new Dictionary<Control, ValidationRuleBase>();
        readonly List<Control> invalid = new List<Control>();
        readonly ErrorProvider provider = new ErrorProvider { BlinkStyle = ErrorBlinkStyle.NeverBlink };

        public DXValidationProvider() { }
        public DXValidationProvider(IContainer container) { container?.Add(this); }

        /// <summary>False: controls that are not visible are not checked.</summary>
        public bool ValidateHiddenControls { get; set; } = true;

        public void SetValidationRule(Control control, ValidationRuleBase rule)
        {
            if (control == null) return;
            if (rule == null) { rules.Remove(control); RemoveControlError(control); }
            else rules[control] = rule;
        }

        public ValidationRuleBase GetValidationRule(Control control)
            => control != null && rules.TryGetValue(control, out var r) ? r : null;

        /// <summary>The value a rule sees: an editor's EditValue, else the control's text.</summary>
        internal static object GetValue(Control c) => c is BaseEdit e ? e.EditValue : c.Text;

        /// <summary>Checks every control with a rule; true when all pass.</summary>
        public bool Validate()
        {
            var ok = true;
            foreach (var c in new List<Control>(rules.Keys)) ok &= Validate(c);
            return ok;
        }

        /// <summary>Checks one control; true when it passes (or has no rule).</summary>
        public bool Validate(Control control)
        {
            if (control == null || !rules.TryGetValue(control, out var rule)) return true;
            if (!ValidateHiddenControls && !control.Visible) { RemoveControlError(control); return true; }
            var value = GetValue(control);
            if (rule.Validate(control, value))
            {
                RemoveControlError(control);
                return true;
            }
            if (!invalid.Contains(control)) invalid.Add(control);
            // The rule's ErrorType is not used for the icon in this stub; in the library it
            // chooses which icon marks the failing control.
            ErrorIcon.Place(provider, control, rule.ErrorText);
            return false;
        }

        public IList<Control> GetInvalidControls() => invalid.AsReadOnly();

        public void RemoveControlError(Control control)
        {
            invalid.Remove(control);
            provider.SetError(control, "");
        }

        protected override void Dispose(bool disposing) { if (disposing) provider.Dispose(); base.Dispose(disposing); }
    }
}
