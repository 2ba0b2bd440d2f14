/*
 * Helpers for delete confirmation dialogs, OLE DB connection tests and DevExpress validation
 * providers. The validation helpers build on one another: xIsValid runs Validate and counts the
 * invalid controls, and xIfValidOk uses that result to close a dialog form with OK.
 * xSetValidationRule attaches a CustomValidationRule that wraps a delegate.
 */
using System;
using System.Linq;
using System.Windows.Forms;
using Xtenssions;
using Xtenssions.Properties;
using DevExpress.XtraEditors;

public static class XValidation
{
    public static DialogResult xShowDelConfirmMsg(this string msg, string cap = "")
    {
        // A null or empty message switches to the resource texts and also replaces any caption the
        // caller passed.
        if (String.IsNullOrEmpty(msg))
        {
            msg = Resources.do_delete;
            cap = Resources.del_caption;
        }
        return XtraMessageBox.Show(msg, cap, MessageBoxButtons.OKCancel, MessageBoxIcon.Question);
    }

    public static bool xDelMsgConfirmed(this string msg, string cap = "")
    {
        return msg.xShowDelConfirmMsg(cap) == DialogResult.OK;
    }

    /// <summary>
    /// test ole driver database connection for access and excel
    /// </summary>
    public static bool xTestOleDbConnection(this String cs, bool ShowResultMessage = false, bool ShowErrorMessage = false)
    {
        var result = false;

        var Conn = new System.Data.OleDb.OleDbConnection(cs);
        try
        {
            // Success means Open completed without an exception; any failure leaves result false
            // and shows the message only when asked.
            Conn.Open();
            result = true;
        }
        catch (Exception ex)
        {
            if (ShowErrorMessage)
            {
                XtraMessageBox.Show(ex.Message);
            }
        }
        finally
        {
            Conn.Close();
            Conn.Dispose();
        }

        if (ShowResultMessage)
        {
            XtraMessageBox.Show(result ? "Connection Succeeded" : "Connection Failed",
                               "Test Connection",
                               MessageBoxButtons.OK,
                               result ? MessageBoxIcon.Information : MessageBoxIcon.Warning);
        }

        return result;
    }

    #region DXValidationProvider extensions

    public static bool xIsValid(this DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider vp)
    {
        vp.Validate();
        return vp.GetInvalidControls().Count == 0;
    }

    public static void xIfValidOk(this DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider vp, Form frm)
    {
        if (vp.xIsValid())
        {
            // Setting DialogResult on a modally shown form closes it; an invalid provider leaves
            // the form open.
            frm.DialogResult = System.Windows.Forms.DialogResult.OK;
        }
    }

    public static void xReset(this DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider vp)
    {
        // The invalid list is read again on each pass, so the loop ends once every error has been
        // removed.
        while (vp.GetInvalidControls().Count > 0 )
        {
            vp.RemoveControlError(vp.GetInvalidControls().ElementAt(0));
        }
    }

    public static CustomValidationRule xSetValidationRule(this DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider vp, Control ed, Func<Control, object ,bool> f)
    {
        var cvr = new CustomValidationRule(f);
        vp.SetValidationRule(ed, cvr );
        // Returns the rule read back from the provider, cast to the custom type.
        return (CustomValidationRule)vp.GetValidationRule(ed);
    }
    #endregion
}
