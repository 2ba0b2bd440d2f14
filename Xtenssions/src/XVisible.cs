using DevExpress.XtraBars;
using DevExpress.XtraLayout;
using DevExpress.XtraLayout.Utils;

// Shows or hides a layout item (group or item) or a bar item from a Boolean, as the forms that
// call it pass one: frm_connect, frm_chgpsw, frm_main, UserRightsClass, SecurityMangement.
public static class XVisible
{
    public static void xVisible(this BaseLayoutItem item, bool visible)
    {
        item.Visibility = visible ? LayoutVisibility.Always : LayoutVisibility.Never;
    }

    public static void xVisible(this BarItem item, bool visible)
    {
        item.Visibility = visible ? BarItemVisibility.Always : BarItemVisibility.Never;
    }
}
