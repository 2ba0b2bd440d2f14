/*
 * Shows a form as a modal dialog and reports whether it returned OK.
 */
using System.Windows.Forms;
using Xtenssions;

namespace Xtenssions {
    public static class XWindows {
        public static bool xIsOk(this Form frm, IWin32Window owner=null) {
            return frm.ShowDialog(owner) == DialogResult.OK;
        }
    }
}
