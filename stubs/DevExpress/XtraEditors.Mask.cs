// Stand-in for DevExpress.XtraEditors.Mask: the input mask of a text editor. A Numeric mask lets
// only a number be typed, a RegEx/Regular mask only text that matches it; the rest is stored.
using System;
using System.Globalization;
using System.Text.RegularExpressions;

namespace DevExpress.XtraEditors.Mask
{
    public enum MaskType { None, DateTime, DateTimeAdvancingCaret, Numeric, RegEx, Regular, Simple, Custom }
    public enum AutoCompleteType { Default, None, Strong, Optimistic }

    public class MaskProperties
    {
        public string EditMask { get; set; } = "";
        public MaskType MaskType { get; set; }
        public AutoCompleteType AutoComplete { get; set; }
        public bool BeepOnError { get; set; }
        public bool IgnoreMaskBlank { get; set; } = true;
        public char PlaceHolder { get; set; } = '_';
        public bool SaveLiteral { get; set; } = true;
        public bool ShowPlaceHolders { get; set; } = true;
        public bool UseMaskAsDisplayFormat { get; set; }

        /// <summary>Whether text may stand in the editor: a number for a Numeric mask, a full
        /// match for a RegEx mask; other masks take any text.</summary>
        public bool IsAcceptable(string text)
        {
            if (string.IsNullOrEmpty(text)) return true;
            switch (MaskType)
            {
                case MaskType.Numeric:
                    var nf = CultureInfo.CurrentCulture.NumberFormat;
                    if (text == nf.NegativeSign) return true;
                    // A "d" mask takes whole numbers only.
                    var whole = (EditMask ?? "").StartsWith("d", StringComparison.OrdinalIgnoreCase);
                    return decimal.TryParse(text, whole ? NumberStyles.Integer : NumberStyles.Number, CultureInfo.CurrentCulture, out _);
                case MaskType.RegEx:
                    return string.IsNullOrEmpty(EditMask) || Regex.IsMatch(text, "^(?:" + EditMask + ")$");
                default:
                    return true;
            }
        }
    }
}
