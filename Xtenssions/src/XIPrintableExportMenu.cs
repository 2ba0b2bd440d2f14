/*
 * Extension methods wrap an IPrintable in a new IPrintableExportMenu, attach it to a bar button or
 * drop-down button through IniDropDownButton, and return its result.
 */
using DevExpress.XtraBars;
using DevExpress.XtraEditors;
using DevExpress.XtraPrinting;
using System.Windows.Forms;
using Xtenssions;

public static class XIPrintableExportMenu {
    public static IPrintableExportMenu xXportMenu(this BarButtonItem BarButtonItem, IPrintable IPrintable) {
        return new IPrintableExportMenu(IPrintable).IniDropDownButton(BarButtonItem);
    }
    public static IPrintableExportMenu xXportMenu(this DropDownButton DropDownButton, IPrintable IPrintable) {
        return new IPrintableExportMenu(IPrintable).IniDropDownButton(DropDownButton);
    }
}
