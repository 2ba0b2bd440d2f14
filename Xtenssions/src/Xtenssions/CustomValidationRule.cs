/*
 * A validation rule that hands the check to a caller-supplied function and reports a critical
 * error with a fixed message when that function returns false; a null function makes Validate
 * throw.
 */
using DevExpress.XtraEditors.DXErrorProvider;
using System;
using System.Windows.Forms;

namespace Xtenssions
{
    public class CustomValidationRule : ValidationRule
    {
        public Func<Control,object,bool> ValidationFunction { get; set; }

        public CustomValidationRule(Func<Control,object,bool> f)
        {
            this.ValidationFunction = f;
            this.ErrorType = DevExpress.XtraEditors.DXErrorProvider.ErrorType.Critical;
            this.ErrorText = "Invalid Value!";
        }

        public override bool Validate(Control ed, object v)
        {
            return this.ValidationFunction(ed,v);
        }
    }
}
