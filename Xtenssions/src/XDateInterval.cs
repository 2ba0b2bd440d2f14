/*
 * Adds an extension on DateEdit that pairs it with a second DateEdit in a new XDateIntervalEditor.
 */
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Repository;
using Xtenssions;

public static class XDateInterval
{
    public static XDateIntervalEditor xDateInterval(this DateEdit ed1, DateEdit ed2, bool WithFormatting = true)
    {
        return new XDateIntervalEditor(ed1, ed2, WithFormatting);
    }
}
