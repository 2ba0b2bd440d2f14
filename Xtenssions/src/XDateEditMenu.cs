/*
 * Extension methods create an XDateEditMenuHelper for a DateEdit or a bar edit item, passing
 * PeriodStart (default -1) and an optional BarManager to its constructor, and return it.
 */
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;    
using DevExpress.XtraBars;
using System.Windows.Forms;
using Xtenssions;

public static class XDateEditMenu
{
    public static XDateEditMenuHelper xDateEditMenu(this DateEdit ed, int PeriodStart = -1, BarManager bm = null)
    {
        return new XDateEditMenuHelper(ed, PeriodStart, bm);
    }

    public static XDateEditMenuHelper xDateEditMenu(this DevExpress.XtraBars.BarEditItem bed, int PeriodStart = -1, BarManager bm = null)
    {
        return new XDateEditMenuHelper(bed, PeriodStart, bm);
    }
}
