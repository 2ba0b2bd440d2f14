/*
 * Fits a spin editor's range to the signed integer type given as the type argument, and can block
 * negative input through an EditValueChanging handler. Types other than Int16, Int32 and Int64
 * leave the editor unchanged.
 */
using System;
using DevExpress.XtraEditors;
using System.Windows.Forms;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;

public static class XSpinEdit
{
    public static void xFixValue<T>(this SpinEdit ed,bool Positive = false)
    {
        ed.Properties.xFixValue<T>(Positive);
    }

    public static void xFixValue<T>(this RepositoryItemSpinEdit ed, bool Positive = false)
    {
        switch (Type.GetTypeCode(typeof(T)))
        {
            case TypeCode.Int16:
                ed.MaxValue = Int16.MaxValue;
                break;
            case TypeCode.Int32:
                ed.MaxValue = Int32.MaxValue;
                break;
            case TypeCode.Int64:
                ed.MaxValue = Int64.MaxValue;
                break;
            default:
                return;
        }

        if (Positive)
        {
            // Positive mode keeps the existing MinValue and instead cancels any change to a
            // negative value; each call adds another subscription.
            ed.EditValueChanging += xFixSpin_EditValueChanging;
        }
        else
        {
            switch (Type.GetTypeCode(typeof(T)))
            {
                case TypeCode.Int16:
                    ed.MinValue = Int16.MinValue;
                    break;
                case TypeCode.Int32:
                    ed.MinValue = Int32.MinValue;
                    break;
                case TypeCode.Int64:
                    ed.MinValue = Int64.MinValue;
                    break;
            }
        }
    }
    static void xFixSpin_EditValueChanging(object sender, ChangingEventArgs e)
    {
        // The new value is converted to decimal for the comparison, so 0 is accepted and -1
        // cancels the edit.
        if (e.NewValue.xConvertTo<decimal>() < 0)
        {
            e.Cancel = true;
        }
    }
}
